' Defines the XML shapes for downloadable product links and samples that are sent to and received
' from the catalog product repository SOAP service. DownloadableDataLinkInterface and
' DownloadableDataSampleInterface each describe one entry. They embed
' DownloadableDataFileContentInterface objects for file payloads and hold an extension object
' under extensionAttributes that has no properties. XmlSerializer reads and writes each public
' property in its Order sequence under the service namespace, and it checks the xxxSpecified flags
' to decide whether the id and numberOfDownloads values appear at all. Every setter stores its
' value and then raises PropertyChanged with the property's own name, so observers are told of
' each assignment.
Namespace Magento2_catalogProductRepositoryV1

    <System.SerializableAttribute(),
        System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0"),
        System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogProductRepositoryV1"),
        System.Diagnostics.DebuggerStepThroughAttribute(),
        System.ComponentModel.DesignerCategoryAttribute("code")>
    Partial Public Class DownloadableDataLinkInterface
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Backing value for id. As an Integer it cannot be Nothing and starts at 0, so an unset id
        ''' looks the same as a real id of 0 unless idFieldSpecified is checked as well.
        ''' </summary>
        Private idField As Integer

        ''' <summary>
        ''' XmlSerializer reads this flag through idSpecified. While it is False the id element is
        ''' left out of the output, so a link can be sent without an id. After a read, it is True
        ''' only if the id element was present in the XML.
        ''' </summary>
        Private idFieldSpecified As Boolean

        Private titleField As String

        ''' <summary>
        ''' sortOrder has no Specified companion, so it is always written. An unset value goes out
        ''' as 0.
        ''' </summary>
        Private sortOrderField As Integer

        ''' <summary>
        ''' Held as an Integer rather than a Boolean, so the XML carries a number. No range check is
        ''' applied, and any Integer assigned is serialized as given.
        ''' </summary>
        Private isShareableField As Integer

        ''' <summary>
        ''' A Single keeps only about seven significant digits, and it has no Specified flag, so it
        ''' is always written, as 0 if unset. For example, 123456.78 is stored as 123456.78125,
        ''' because Singles near 123456 are spaced 1/128 apart.
        ''' </summary>
        Private priceField As Single

        Private numberOfDownloadsField As Integer

        ''' <summary>
        ''' Works like idFieldSpecified. Assigning numberOfDownloads does not set this flag, so the
        ''' value is dropped from the output until numberOfDownloadsSpecified is also set to True.
        ''' </summary>
        Private numberOfDownloadsFieldSpecified As Boolean

        ''' <summary>
        ''' For this and the other String members, XmlSerializer writes no element when the value is
        ''' Nothing, while an empty string produces an empty element.
        ''' </summary>
        Private linkTypeField As String

        Private linkFileField As String

        ''' <summary>
        ''' Nested payload for the link, written as a child element with the
        ''' DownloadableDataFileContentInterface layout, or omitted when Nothing. Changes made
        ''' inside the nested object raise that object's own PropertyChanged, not this class's.
        ''' </summary>
        Private linkFileContentField As DownloadableDataFileContentInterface

        Private linkUrlField As String

        Private sampleTypeField As String

        Private sampleFileField As String

        ''' <summary>
        ''' This is a separate slot from linkFileContent, so one link can carry two file payloads.
        ''' Assigning the same instance to both writes identical content under both elements.
        ''' </summary>
        Private sampleFileContentField As DownloadableDataFileContentInterface

        Private sampleUrlField As String

        ''' <summary>
        ''' Holds the link's extension object, which has no properties and serializes as an empty
        ''' element when set. When Nothing, the element is omitted.
        ''' </summary>
        Private extensionAttributesField As DownloadableDataLinkExtensionInterface

        ''' <summary>
        ''' Order values 0 to 14 fix the element sequence on output. Once any member uses Order,
        ''' XmlSerializer requires it on every serialized member, so a new property here needs an
        ''' Order value too, and renumbering changes the XML sequence. Unqualified means child
        ''' element names carry no namespace prefix.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>
        Public Property id() As Integer
            Get
                Return Me.idField
            End Get
            Set(value As Integer)
                Me.idField = value
                ' Raised on every assignment, even when the new value equals the old one, so
                ' handlers cannot rely on the event to mean the value actually changed.
                Me.RaisePropertyChanged("id")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML, while XmlSerializer still pairs it with
        ''' id through the name pattern of the property name plus Specified. Renaming either
        ''' property breaks the pairing without any error.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property idSpecified() As Boolean
            Get
                Return Me.idFieldSpecified
            End Get
            Set(value As Boolean)
                Me.idFieldSpecified = value
                Me.RaisePropertyChanged("idSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>
        Public Property title() As String
            Get
                Return Me.titleField
            End Get
            Set(value As String)
                Me.titleField = value
                Me.RaisePropertyChanged("title")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>
        Public Property sortOrder() As Integer
            Get
                Return Me.sortOrderField
            End Get
            Set(value As Integer)
                Me.sortOrderField = value
                Me.RaisePropertyChanged("sortOrder")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>
        Public Property isShareable() As Integer
            Get
                Return Me.isShareableField
            End Get
            Set(value As Integer)
                Me.isShareableField = value
                Me.RaisePropertyChanged("isShareable")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>
        Public Property price() As Single
            Get
                Return Me.priceField
            End Get
            Set(value As Single)
                Me.priceField = value
                Me.RaisePropertyChanged("price")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>
        Public Property numberOfDownloads() As Integer
            Get
                Return Me.numberOfDownloadsField
            End Get
            Set(value As Integer)
                Me.numberOfDownloadsField = value
                Me.RaisePropertyChanged("numberOfDownloads")
            End Set
        End Property

        ''' <summary>
        ''' Paired with numberOfDownloads by name in the same way as idSpecified. XmlIgnore keeps it
        ''' out of the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property numberOfDownloadsSpecified() As Boolean
            Get
                Return Me.numberOfDownloadsFieldSpecified
            End Get
            Set(value As Boolean)
                Me.numberOfDownloadsFieldSpecified = value
                Me.RaisePropertyChanged("numberOfDownloadsSpecified")
            End Set
        End Property

        ''' <summary>
        ''' linkType, linkFile, linkFileContent and linkUrl are independent of each other. Nothing
        ''' here enforces that only one of them is filled, so every non-Nothing member is written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>
        Public Property linkType() As String
            Get
                Return Me.linkTypeField
            End Get
            Set(value As String)
                Me.linkTypeField = value
                Me.RaisePropertyChanged("linkType")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>
        Public Property linkFile() As String
            Get
                Return Me.linkFileField
            End Get
            Set(value As String)
                Me.linkFileField = value
                Me.RaisePropertyChanged("linkFile")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>
        Public Property linkFileContent() As DownloadableDataFileContentInterface
            Get
                Return Me.linkFileContentField
            End Get
            Set(value As DownloadableDataFileContentInterface)
                Me.linkFileContentField = value
                Me.RaisePropertyChanged("linkFileContent")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>
        Public Property linkUrl() As String
            Get
                Return Me.linkUrlField
            End Get
            Set(value As String)
                Me.linkUrlField = value
                Me.RaisePropertyChanged("linkUrl")
            End Set
        End Property

        ''' <summary>
        ''' The sample members from Order 10 to 13 repeat the fields of
        ''' DownloadableDataSampleInterface inside the link. They are written at these positions,
        ''' not in that class's 3 to 6 numbering.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>
        Public Property sampleType() As String
            Get
                Return Me.sampleTypeField
            End Get
            Set(value As String)
                Me.sampleTypeField = value
                Me.RaisePropertyChanged("sampleType")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>
        Public Property sampleFile() As String
            Get
                Return Me.sampleFileField
            End Get
            Set(value As String)
                Me.sampleFileField = value
                Me.RaisePropertyChanged("sampleFile")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>
        Public Property sampleFileContent() As DownloadableDataFileContentInterface
            Get
                Return Me.sampleFileContentField
            End Get
            Set(value As DownloadableDataFileContentInterface)
                Me.sampleFileContentField = value
                Me.RaisePropertyChanged("sampleFileContent")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>
        Public Property sampleUrl() As String
            Get
                Return Me.sampleUrlField
            End Get
            Set(value As String)
                Me.sampleUrlField = value
                Me.RaisePropertyChanged("sampleUrl")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>
        Public Property extensionAttributes() As DownloadableDataLinkExtensionInterface
            Get
                Return Me.extensionAttributesField
            End Get
            Set(value As DownloadableDataLinkExtensionInterface)
                Me.extensionAttributesField = value
                Me.RaisePropertyChanged("extensionAttributes")
            End Set
        End Property

        ''' <summary>
        ''' The Implements clause lets binding code subscribe through INotifyPropertyChanged without
        ''' knowing this class.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Shared by all setters. RaiseEvent does nothing when no handler is attached, so
        ''' assignments before anyone subscribes are harmless. Attached handlers run synchronously
        ''' before the setter returns, and an exception in a handler comes back out of the property
        ''' assignment.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0"),
        System.SerializableAttribute(),
        System.Diagnostics.DebuggerStepThroughAttribute(),
        System.ComponentModel.DesignerCategoryAttribute("code"),
        System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogProductRepositoryV1")>
    Partial Public Class DownloadableDataFileContentInterface
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Stored and written unchanged as the element's text. The class neither encodes nor checks
        ''' the content.
        ''' </summary>
        Private fileDataField As String

        ''' <summary>
        ''' Serialized after fileData because of its Order. Like fileData it is not checked, so an
        ''' empty name is written as an empty element.
        ''' </summary>
        Private nameField As String

        ''' <summary>
        ''' Extension holder for the file content. It has no properties and is omitted from the XML
        ''' when Nothing.
        ''' </summary>
        Private extensionAttributesField As DownloadableDataFileContentExtensionInterface

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>
        Public Property fileData() As String
            Get
                Return Me.fileDataField
            End Get
            Set(value As String)
                Me.fileDataField = value
                Me.RaisePropertyChanged("fileData")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set(value As String)
                Me.nameField = value
                Me.RaisePropertyChanged("name")
            End Set
        End Property

        ''' <summary>
        ''' Order 2 places this element after fileData and name. All three members carry an Order
        ''' value, as XmlSerializer requires once any of them does.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>
        Public Property extensionAttributes() As DownloadableDataFileContentExtensionInterface
            Get
                Return Me.extensionAttributesField
            End Get
            Set(value As DownloadableDataFileContentExtensionInterface)
                Me.extensionAttributesField = value
                Me.RaisePropertyChanged("extensionAttributes")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogProductRepositoryV1"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0"), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Partial Public Class DownloadableDataFileContentExtensionInterface
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' The class has no fields or properties, so an instance serializes as an empty element and
        ''' nothing in it raises PropertyChanged.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogProductRepositoryV1"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0"), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Partial Public Class DownloadableDataLinkExtensionInterface
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Like the other extension type, it carries no data, so it appears in the link's XML only
        ''' as an empty element when assigned.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogProductRepositoryV1"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0"), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Partial Public Class DownloadableDataSampleInterface
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Holds the sample-related members of the link class under its own Order sequence, 0 to 7.
        ''' A sample sent through this type therefore has a different element layout than the same
        ''' data inside a link.
        ''' </summary>
        Private idField As Integer

        ''' <summary>
        ''' Controls whether id is written, as in the link class. A new sample with this flag left
        ''' False goes out without an id element.
        ''' </summary>
        Private idFieldSpecified As Boolean

        Private titleField As String

        ''' <summary>
        ''' Always written, because it has no Specified flag. An unset value serializes as 0.
        ''' </summary>
        Private sortOrderField As Integer

        Private sampleTypeField As String

        Private sampleFileField As String

        ''' <summary>
        ''' Nested payload written with the DownloadableDataFileContentInterface layout. When
        ''' Nothing, the element is omitted.
        ''' </summary>
        Private sampleFileContentField As DownloadableDataFileContentInterface

        Private sampleUrlField As String

        ''' <summary>
        ''' The sample's own extension type, distinct from the link's, though both carry no data.
        ''' </summary>
        Private extensionAttributesField As DownloadableDataSampleExtensionInterface

        ''' <summary>
        ''' Order 0 puts id first. Every serialized member of this class must keep an Order value,
        ''' and the numbers set the output sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property id() As Integer
            Get
                Return Me.idField
            End Get
            Set(ByVal value As Integer)
                Me.idField = value
                Me.RaisePropertyChanged("id")
            End Set
        End Property

        ''' <summary>
        ''' Paired with id by name for XmlSerializer and itself kept out of the XML. Setting id
        ''' alone leaves this False, so the id is not written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property idSpecified() As Boolean
            Get
                Return Me.idFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.idFieldSpecified = value
                Me.RaisePropertyChanged("idSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
        Public Property title() As String
            Get
                Return Me.titleField
            End Get
            Set(ByVal value As String)
                Me.titleField = value
                Me.RaisePropertyChanged("title")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)> _
        Public Property sortOrder() As Integer
            Get
                Return Me.sortOrderField
            End Get
            Set(ByVal value As Integer)
                Me.sortOrderField = value
                Me.RaisePropertyChanged("sortOrder")
            End Set
        End Property

        ''' <summary>
        ''' As in the link class, sampleType, sampleFile, sampleFileContent and sampleUrl are not
        ''' checked against each other, and every non-Nothing one is written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)> _
        Public Property sampleType() As String
            Get
                Return Me.sampleTypeField
            End Get
            Set(ByVal value As String)
                Me.sampleTypeField = value
                Me.RaisePropertyChanged("sampleType")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)> _
        Public Property sampleFile() As String
            Get
                Return Me.sampleFileField
            End Get
            Set(ByVal value As String)
                Me.sampleFileField = value
                Me.RaisePropertyChanged("sampleFile")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)> _
        Public Property sampleFileContent() As DownloadableDataFileContentInterface
            Get
                Return Me.sampleFileContentField
            End Get
            Set(ByVal value As DownloadableDataFileContentInterface)
                Me.sampleFileContentField = value
                Me.RaisePropertyChanged("sampleFileContent")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)> _
        Public Property sampleUrl() As String
            Get
                Return Me.sampleUrlField
            End Get
            Set(ByVal value As String)
                Me.sampleUrlField = value
                Me.RaisePropertyChanged("sampleUrl")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)> _
        Public Property extensionAttributes() As DownloadableDataSampleExtensionInterface
            Get
                Return Me.extensionAttributesField
            End Get
            Set(ByVal value As DownloadableDataSampleExtensionInterface)
                Me.extensionAttributesField = value
                Me.RaisePropertyChanged("extensionAttributes")
            End Set
        End Property

        ''' <summary>
        ''' Exposed through INotifyPropertyChanged so binding code can observe sample edits the same
        ''' way as link edits.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Raises the event synchronously. With no handler attached it does nothing, so setting
            ' properties on a fresh instance is unaffected.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogProductRepositoryV1"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0"), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Partial Public Class DownloadableDataSampleExtensionInterface
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' This type has no properties, so the event is never raised from inside it.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
