Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Magento2_catalogProductAttributeMediaGalleryManagementV1
    ''' <summary>
    ''' Request body for the create call, carrying one sku and one gallery entry as unqualified
    ''' child elements under the namespace set on this type. The same namespace string sits on the
    ''' body member of the create wrapper class, so keep the two identical when either changes. Both
    ''' setters store the value first and then raise PropertyChanged, so a handler already sees the
    ''' new value when it runs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogProductAttributeMediaGalleryManagementV1")> _
    Public Class CatalogProductAttributeMediaGalleryManagementV1CreateRequest
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        ''' <summary>
        ''' Backing field for sku, Nothing until set. A Nothing value is left out of the serialized
        ''' request rather than written as an empty element.
        ''' </summary>
        Private skuField As String
        ''' <summary>
        ''' Holds a reference to the caller's entry object, not a copy. Edits made to that entry
        ''' after assignment still reach the XML, because serialization happens only when the call
        ''' is sent.
        ''' </summary>
        Private entryField As CatalogDataProductAttributeMediaGalleryEntryInterface

        ''' <summary>
        ''' Order 0 writes sku before entry. Once one member of a type uses Order, XmlSerializer
        ''' requires every serialized member of that type to carry one. A property added here
        ''' without an Order makes the serializer throw when it builds the type mapping.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property sku() As String
            Get
                Return Me.skuField
            End Get
            Set(value As String)
                ' The field changes before the event is raised. A handler that throws therefore
                ' leaves the new value stored while its exception escapes the setter.
                Me.skuField = value
                ' Raised on every set, even when the new value equals the old one, because the
                ' setter does no comparison first.
                Me.RaisePropertyChanged("sku")
            End Set
        End Property

        ''' <summary>
        ''' Order 1 writes entry after sku. A Nothing entry is left out of the XML, since the member
        ''' is not marked nullable.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
        Public Property entry() As CatalogDataProductAttributeMediaGalleryEntryInterface
            Get
                Return Me.entryField
            End Get
            Set(value As CatalogDataProductAttributeMediaGalleryEntryInterface)
                ' Only the reference is swapped here. Later changes made inside the entry raise
                ' that entry's own PropertyChanged, not this request's.
                Me.entryField = value
                Me.RaisePropertyChanged("entry")
            End Set
        End Property

        ''' <summary>
        ''' The event keeps its subscribers reachable for as long as this request object lives,
        ''' until each one detaches its handler.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' RaiseEvent does nothing when no handler is attached, so no Nothing check is needed.
        ''' Attached handlers run one after another on the calling thread before the setter returns.
        ''' The method is Protected, so a derived class can report its own property names through
        ''' the same event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Reply body for the create call. It declares no data members, so no child element of the
    ''' reply element is mapped onto it; the caller gets back only the instance itself.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogProductAttributeMediaGalleryManagementV1")> _
    Public Class CatalogProductAttributeMediaGalleryManagementV1CreateResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Request body for the get call. With no members it serializes as a single element in the
    ''' service namespace with no children.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogProductAttributeMediaGalleryManagementV1")> _
    Public Class CatalogProductAttributeMediaGalleryManagementV1GetRequest
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Reply body for the get call. With no members, any content inside the reply element is left
    ''' unmapped.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogProductAttributeMediaGalleryManagementV1")> _
    Public Class CatalogProductAttributeMediaGalleryManagementV1GetResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Request body for the remove call: sku at Order 0 and the numeric entryId at Order 1, always
    ''' written in that order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogProductAttributeMediaGalleryManagementV1")> _
    Public Class CatalogProductAttributeMediaGalleryManagementV1RemoveRequest
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        ''' <summary>
        ''' Nothing until set. A Nothing sku is omitted from the remove request instead of being
        ''' sent as an empty element.
        ''' </summary>
        Private skuField As String
        ''' <summary>
        ''' Integer defaults to 0, so a request built without setting entryId still carries a
        ''' number.
        ''' </summary>
        Private entryIdField As Integer

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property sku() As String
            Get
                Return Me.skuField
            End Get
            Set(value As String)
                Me.skuField = value
                Me.RaisePropertyChanged("sku")
            End Set
        End Property

        ''' <summary>
        ''' This value-type element has no matching Specified flag, so XmlSerializer always writes
        ''' it. An entryId that was never set goes out as 0 rather than as a missing element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
        Public Property entryId() As Integer
            Get
                Return Me.entryIdField
            End Get
            Set(value As Integer)
                Me.entryIdField = value
                Me.RaisePropertyChanged("entryId")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Request body for the update call. It has no members, so it serializes as an element with no
    ''' children.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogProductAttributeMediaGalleryManagementV1")> _
    Public Class CatalogProductAttributeMediaGalleryManagementV1UpdateRequest
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Reply body for the update call. Without members, nothing inside the reply element is mapped
    ''' onto it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogProductAttributeMediaGalleryManagementV1")> _
    Public Class CatalogProductAttributeMediaGalleryManagementV1UpdateResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Serializable type in the service namespace with no members. An instance serializes as an
    ''' element with no children and reads back with nothing set.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogProductAttributeMediaGalleryManagementV1")> _
    Public Class GenericFaultParameter
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Same empty shape as GenericFaultParameter: an element in the service namespace with no
    ''' mapped children.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogProductAttributeMediaGalleryManagementV1")> _
    Public Class WrappedError
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class


    ''' <summary>
    ''' Message contract around the create request body. EditorBrowsable Advanced keeps this type
    ''' out of default IntelliSense lists, which points callers to the client's plain create
    ''' overload that builds this wrapper for them.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=False), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Class catalogProductAttributeMediaGalleryManagementV1CreateRequest1

        ''' <summary>
        ''' Message contracts accept public fields as body members, and this single field is the
        ''' whole request body. Its namespace string must stay equal to the one on the create
        ''' request type for the element to match.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogProductAttributeMediaGalleryManagementV1", Order:=0)> _
        Public catalogProductAttributeMediaGalleryManagementV1CreateRequest As CatalogProductAttributeMediaGalleryManagementV1CreateRequest

        ''' <summary>
        ''' Leaves the body member Nothing. The client's create overload uses this form and assigns
        ''' the member right after construction.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Stores the caller's request object itself, so the wrapper and the caller share one
        ''' instance until the call is sent.
        ''' </summary>
        Public Sub New(ByVal catalogProductAttributeMediaGalleryManagementV1CreateRequest As CatalogProductAttributeMediaGalleryManagementV1CreateRequest)
            MyBase.New()
            Me.catalogProductAttributeMediaGalleryManagementV1CreateRequest = catalogProductAttributeMediaGalleryManagementV1CreateRequest
        End Sub
    End Class


    ''' <summary>
    ''' Message contract for the create reply. The client's create overload takes its one member out
    ''' and returns only that to callers.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=False), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Class catalogProductAttributeMediaGalleryManagementV1CreateResponse1

        ''' <summary>
        ''' Body member filled from the reply. Its namespace string must stay identical to the one
        ''' on the create reply type so the reply element is found.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogProductAttributeMediaGalleryManagementV1", Order:=0)> _
        Public catalogProductAttributeMediaGalleryManagementV1CreateResponse As CatalogProductAttributeMediaGalleryManagementV1CreateResponse

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Builds a reply wrapper with its member already set, for code that constructs replies
        ''' itself rather than receiving them from the channel.
        ''' </summary>
        Public Sub New(ByVal catalogProductAttributeMediaGalleryManagementV1CreateResponse As CatalogProductAttributeMediaGalleryManagementV1CreateResponse)
            MyBase.New()
            Me.catalogProductAttributeMediaGalleryManagementV1CreateResponse = catalogProductAttributeMediaGalleryManagementV1CreateResponse
        End Sub
    End Class


    ''' <summary>
    ''' Wrapper for the get request. It uses the same one-member body layout as the create wrapper,
    ''' with the get request element as the whole body.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=False), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Class catalogProductAttributeMediaGalleryManagementV1GetRequest1

        ''' <summary>
        ''' The only body member of the get request message. Order 0 is its whole position, since
        ''' nothing else is in the body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogProductAttributeMediaGalleryManagementV1", Order:=0)> _
        Public catalogProductAttributeMediaGalleryManagementV1GetRequest As CatalogProductAttributeMediaGalleryManagementV1GetRequest

        ''' <summary>
        ''' Leaves the member Nothing; the get overload fills it on the line after constructing the
        ''' wrapper.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Keeps the caller's get request as the body member, without copying it.
        ''' </summary>
        Public Sub New(ByVal catalogProductAttributeMediaGalleryManagementV1GetRequest As CatalogProductAttributeMediaGalleryManagementV1GetRequest)
            MyBase.New()
            Me.catalogProductAttributeMediaGalleryManagementV1GetRequest = catalogProductAttributeMediaGalleryManagementV1GetRequest
        End Sub
    End Class


    ''' <summary>
    ''' Reply wrapper for the get call. The get overload reads its member and hands it back
    ''' unchanged.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=False), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Class catalogProductAttributeMediaGalleryManagementV1GetResponse1

        ''' <summary>
        ''' Filled from the reply body. The namespace must stay equal to the one on the get reply
        ''' type.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogProductAttributeMediaGalleryManagementV1", Order:=0)> _
        Public catalogProductAttributeMediaGalleryManagementV1GetResponse As CatalogProductAttributeMediaGalleryManagementV1GetResponse

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal catalogProductAttributeMediaGalleryManagementV1GetResponse As CatalogProductAttributeMediaGalleryManagementV1GetResponse)
            MyBase.New()
            Me.catalogProductAttributeMediaGalleryManagementV1GetResponse = catalogProductAttributeMediaGalleryManagementV1GetResponse
        End Sub
    End Class


    ''' <summary>
    ''' Wrapper for the update request, with the update request element as its single body member.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=False), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Class catalogProductAttributeMediaGalleryManagementV1UpdateRequest1

        ''' <summary>
        ''' The whole update request body. Order 0 places it first, and it is the only member.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogProductAttributeMediaGalleryManagementV1", Order:=0)> _
        Public catalogProductAttributeMediaGalleryManagementV1UpdateRequest As CatalogProductAttributeMediaGalleryManagementV1UpdateRequest

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Stores the caller's update request object itself in the wrapper.
        ''' </summary>
        Public Sub New(ByVal catalogProductAttributeMediaGalleryManagementV1UpdateRequest As CatalogProductAttributeMediaGalleryManagementV1UpdateRequest)
            MyBase.New()
            Me.catalogProductAttributeMediaGalleryManagementV1UpdateRequest = catalogProductAttributeMediaGalleryManagementV1UpdateRequest
        End Sub
    End Class


    ''' <summary>
    ''' Reply wrapper for the update call. The update overload returns only its inner member.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=False), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Class catalogProductAttributeMediaGalleryManagementV1UpdateResponse1

        ''' <summary>
        ''' Body member read from the update reply. Its namespace string matches the one on the
        ''' update reply type.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogProductAttributeMediaGalleryManagementV1", Order:=0)> _
        Public catalogProductAttributeMediaGalleryManagementV1UpdateResponse As CatalogProductAttributeMediaGalleryManagementV1UpdateResponse

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal catalogProductAttributeMediaGalleryManagementV1UpdateResponse As CatalogProductAttributeMediaGalleryManagementV1UpdateResponse)
            MyBase.New()
            Me.catalogProductAttributeMediaGalleryManagementV1UpdateResponse = catalogProductAttributeMediaGalleryManagementV1UpdateResponse
        End Sub
    End Class

    ''' <summary>
    ''' Data for one gallery entry. It is used as the entry of a create request and as each item of
    ''' the list reply. Eight members are written in Order 0 through 7. The value-type members id,
    ''' position and disabled are always written, while Nothing strings, a Nothing types array and a
    ''' Nothing content object are left out.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogProductAttributeMediaGalleryManagementV1")> _
    Public Class CatalogDataProductAttributeMediaGalleryEntryInterface
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        ''' <summary>
        ''' Integer, 0 until set. A new entry sent without setting id therefore carries id 0.
        ''' </summary>
        Private idField As Integer
        ''' <summary>
        ''' Nothing until set, and omitted from the XML while Nothing.
        ''' </summary>
        Private mediaTypeField As String
        ''' <summary>
        ''' Nothing until set. Like the other strings here, any text assigned is written as it
        ''' stands.
        ''' </summary>
        Private labelField As String
        ''' <summary>
        ''' Integer, 0 until set and always written. Two entries both left at 0 carry the same
        ''' position value.
        ''' </summary>
        Private positionField As Integer
        ''' <summary>
        ''' Boolean, False until set. An entry is written as not disabled unless this is set to
        ''' True.
        ''' </summary>
        Private disabledField As Boolean
        ''' <summary>
        ''' String array. Nothing and an empty array serialize differently; the types property shows
        ''' how.
        ''' </summary>
        Private typesField As String()
        Private fileField As String
        ''' <summary>
        ''' Reference to a separate image content object. It is serialized as a nested element when
        ''' set and skipped when Nothing.
        ''' </summary>
        Private contentField As FrameworkDataImageContentInterface

        ''' <summary>
        ''' Order 0 puts id first. An Integer is written as plain digits, so an id of 42 becomes the
        ''' text 42 inside the id element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property id() As Integer
            Get
                Return Me.idField
            End Get
            Set(value As Integer)
                Me.idField = value
                Me.RaisePropertyChanged("id")
            End Set
        End Property

        ''' <summary>
        ''' Order 1. A Nothing mediaType is omitted from the XML rather than written empty.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
        Public Property mediaType() As String
            Get
                Return Me.mediaTypeField
            End Get
            Set(value As String)
                Me.mediaTypeField = value
                Me.RaisePropertyChanged("mediaType")
            End Set
        End Property

        ''' <summary>
        ''' Order 2. An empty string is written as an empty label element, while Nothing leaves the
        ''' element out, so the two are not the same on the wire.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)> _
        Public Property label() As String
            Get
                Return Me.labelField
            End Get
            Set(value As String)
                Me.labelField = value
                Me.RaisePropertyChanged("label")
            End Set
        End Property

        ''' <summary>
        ''' Order 3. Always written, because the Integer has no Specified companion to suppress it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)> _
        Public Property position() As Integer
            Get
                Return Me.positionField
            End Get
            Set(value As Integer)
                Me.positionField = value
                Me.RaisePropertyChanged("position")
            End Set
        End Property

        ''' <summary>
        ''' Order 4. Written as the lower-case text true or false, the xsd:boolean forms, not as
        ''' True or False.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)> _
        Public Property disabled() As Boolean
            Get
                Return Me.disabledField
            End Get
            Set(value As Boolean)
                Me.disabledField = value
                Me.RaisePropertyChanged("disabled")
            End Set
        End Property

        ''' <summary>
        ''' XmlArray wraps the list in one types element, and XmlArrayItem names each child item.
        ''' The array a, b becomes a types element holding two item children with those texts. A
        ''' Nothing array omits the types element entirely; an empty array writes it with no
        ''' children.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5), _
         System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> _
        Public Property types() As String()
            Get
                Return Me.typesField
            End Get
            Set(value As String())
                ' Stores the caller's array itself. Changing its elements later raises no
                ' PropertyChanged; only assigning a new array does.
                Me.typesField = value
                Me.RaisePropertyChanged("types")
            End Set
        End Property

        ''' <summary>
        ''' Order 6. A Nothing file is left out of the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)> _
        Public Property file() As String
            Get
                Return Me.fileField
            End Get
            Set(value As String)
                Me.fileField = value
                Me.RaisePropertyChanged("file")
            End Set
        End Property

        ''' <summary>
        ''' Order 7, the last member. The content object's own three members are written as children
        ''' of the content element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)> _
        Public Property content() As FrameworkDataImageContentInterface
            Get
                Return Me.contentField
            End Get
            Set(value As FrameworkDataImageContentInterface)
                ' Only the reference is replaced. Edits made later inside the content object raise
                ' that object's event, not this entry's.
                Me.contentField = value
                Me.RaisePropertyChanged("content")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Each property of the entry calls this with its own lower-case name, after the field has
        ''' already been updated.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Image payload attached to an entry through its content property. All three members are
    ''' strings written in Order 0 to 2. None of them is checked or converted here, so whatever text
    ''' is set is written as it stands, apart from XML escaping.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogProductAttributeMediaGalleryManagementV1")> _
    Public Class FrameworkDataImageContentInterface
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        ''' <summary>
        ''' Plain String, so this type does no encoding itself. Bytes have to be turned into text by
        ''' the caller, for example with Convert.ToBase64String, before they are assigned.
        ''' </summary>
        Private base64EncodedDataField As String
        ''' <summary>
        ''' Nothing until set, and omitted from the XML while Nothing.
        ''' </summary>
        Private typeField As String
        Private nameField As String

        ''' <summary>
        ''' Order 0. A large payload is held whole in this string and written into the message in
        ''' one piece, so memory use grows with the payload size.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property base64EncodedData() As String
            Get
                Return Me.base64EncodedDataField
            End Get
            Set(value As String)
                Me.base64EncodedDataField = value
                Me.RaisePropertyChanged("base64EncodedData")
            End Set
        End Property

        ''' <summary>
        ''' Order 1, written after the payload text and before name.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
        Public Property type() As String
            Get
                Return Me.typeField
            End Get
            Set(value As String)
                Me.typeField = value
                Me.RaisePropertyChanged("type")
            End Set
        End Property

        ''' <summary>
        ''' Order 2, the last child of the content element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)> _
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set(value As String)
                Me.nameField = value
                Me.RaisePropertyChanged("name")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Called by each of the three setters with that property's own name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Reply body for removing one gallery entry.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.syrarex-market.com/default/soap/default?services=catalogProduct"& _ 
        "AttributeMediaGalleryManagementV1")>  _
    Public Class CatalogProductAttributeMediaGalleryManagementV1RemoveResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing field for result. It is False until a reply sets it.
        ''' </summary>
        Private resultField As Boolean
        
        ''' <summary>
        ''' Boolean defaults to False. A reply without this element also reads as False, so False
        ''' alone cannot tell a failed removal from a missing value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property result() As Boolean
            Get
                Return Me.resultField
            End Get
            Set
                Me.resultField = value
                ' The name passed must match the property name exactly, lower-case "result", or
                ' bound listeners miss the change.
                Me.RaisePropertyChanged("result")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Raises the event synchronously. A handler that throws ends the setter, after the field
        ''' has already been updated.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Message wrapper for the remove call. IsWrapped false puts the single body member straight
    ''' into the SOAP body with no extra operation element around it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class catalogProductAttributeMediaGalleryManagementV1RemoveRequest1
        
        ''' <summary>
        ''' This namespace must be identical to the one on the request type, or the service will not
        ''' find the body element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://shop.syrarex-market.com/default/soap/default?services=catalogProduct"& _ 
            "AttributeMediaGalleryManagementV1", Order:=0)>  _
        Public catalogProductAttributeMediaGalleryManagementV1RemoveRequest As Magento2Sync.Magento2_catalogProductAttributeMediaGalleryManagementV1.CatalogProductAttributeMediaGalleryManagementV1RemoveRequest
        
        ''' <summary>
        ''' Needed so the serializer can create the message before filling its member.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Places the caller's remove request into the wrapper by reference, ready for the client
        ''' to send.
        ''' </summary>
        Public Sub New(ByVal catalogProductAttributeMediaGalleryManagementV1RemoveRequest As Magento2Sync.Magento2_catalogProductAttributeMediaGalleryManagementV1.CatalogProductAttributeMediaGalleryManagementV1RemoveRequest)
            MyBase.New
            Me.catalogProductAttributeMediaGalleryManagementV1RemoveRequest = catalogProductAttributeMediaGalleryManagementV1RemoveRequest
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply counterpart of the remove wrapper. Its one member is Nothing when the reply body lacks
    ''' the expected element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class catalogProductAttributeMediaGalleryManagementV1RemoveResponse1
        
        ''' <summary>
        ''' Order 0 on the only body member, so it is the first and sole element read from the
        ''' remove reply body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://shop.syrarex-market.com/default/soap/default?services=catalogProduct"& _ 
            "AttributeMediaGalleryManagementV1", Order:=0)>  _
        Public catalogProductAttributeMediaGalleryManagementV1RemoveResponse As Magento2Sync.Magento2_catalogProductAttributeMediaGalleryManagementV1.CatalogProductAttributeMediaGalleryManagementV1RemoveResponse
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Builds a remove reply wrapper with its member already set, instead of leaving it to be
        ''' filled from a reply.
        ''' </summary>
        Public Sub New(ByVal catalogProductAttributeMediaGalleryManagementV1RemoveResponse As Magento2Sync.Magento2_catalogProductAttributeMediaGalleryManagementV1.CatalogProductAttributeMediaGalleryManagementV1RemoveResponse)
            MyBase.New
            Me.catalogProductAttributeMediaGalleryManagementV1RemoveResponse = catalogProductAttributeMediaGalleryManagementV1RemoveResponse
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for all gallery entries of one product, looked up by product code.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.syrarex-market.com/default/soap/default?services=catalogProduct"& _ 
        "AttributeMediaGalleryManagementV1")>  _
    Public Class CatalogProductAttributeMediaGalleryManagementV1GetListRequest
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing field for sku, Nothing until set.
        ''' </summary>
        Private skuField As String
        
        ''' <summary>
        ''' A Nothing sku is left out of the XML entirely rather than sent as an empty element. What
        ''' the service does with a request that has no code is up to the service.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property sku() As String
            Get
                Return Me.skuField
            End Get
            Set
                Me.skuField = value
                Me.RaisePropertyChanged("sku")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply holding the gallery entries of one product.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.syrarex-market.com/default/soap/default?services=catalogProduct"& _ 
        "AttributeMediaGalleryManagementV1")>  _
    Public Class CatalogProductAttributeMediaGalleryManagementV1GetListResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Array backing field for the list result. It is Nothing until a reply or a caller sets
        ''' it.
        ''' </summary>
        Private resultField() As CatalogDataProductAttributeMediaGalleryEntryInterface
        
        ''' <summary>
        ''' Three outcomes for the caller to handle: Nothing when the reply has no result element,
        ''' an empty array when the element has no items, otherwise one entry per "item".
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
        Public Property result() As CatalogDataProductAttributeMediaGalleryEntryInterface()
            Get
                ' Returns the stored array itself. Changes one reader makes to its elements are
                ' seen by every other reader of this reply.
                Return Me.resultField
            End Get
            Set
                ' Assigning a new array raises PropertyChanged; replacing a single element inside
                ' the array does not.
                Me.resultField = value
                Me.RaisePropertyChanged("result")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Message wrapper for the list call, same layout as the remove wrapper.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class catalogProductAttributeMediaGalleryManagementV1GetListRequest1
        
        ''' <summary>
        ''' Body member of the list request message. Order 0 makes it the one element in the request
        ''' body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://shop.syrarex-market.com/default/soap/default?services=catalogProduct"& _ 
            "AttributeMediaGalleryManagementV1", Order:=0)>  _
        Public catalogProductAttributeMediaGalleryManagementV1GetListRequest As Magento2Sync.Magento2_catalogProductAttributeMediaGalleryManagementV1.CatalogProductAttributeMediaGalleryManagementV1GetListRequest
        
        ''' <summary>
        ''' Left Nothing; the list overload fills it right after constructing the wrapper.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the caller's list request as the body member, shared rather than copied.
        ''' </summary>
        Public Sub New(ByVal catalogProductAttributeMediaGalleryManagementV1GetListRequest As Magento2Sync.Magento2_catalogProductAttributeMediaGalleryManagementV1.CatalogProductAttributeMediaGalleryManagementV1GetListRequest)
            MyBase.New
            Me.catalogProductAttributeMediaGalleryManagementV1GetListRequest = catalogProductAttributeMediaGalleryManagementV1GetListRequest
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply wrapper for the list call. Its member is Nothing when the reply body lacks the
    ''' expected element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class catalogProductAttributeMediaGalleryManagementV1GetListResponse1
        
        ''' <summary>
        ''' Body member read from the list reply. Its namespace string matches the one on the list
        ''' reply type.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://shop.syrarex-market.com/default/soap/default?services=catalogProduct"& _ 
            "AttributeMediaGalleryManagementV1", Order:=0)>  _
        Public catalogProductAttributeMediaGalleryManagementV1GetListResponse As Magento2Sync.Magento2_catalogProductAttributeMediaGalleryManagementV1.CatalogProductAttributeMediaGalleryManagementV1GetListResponse
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Builds a list reply wrapper with its member already set.
        ''' </summary>
        Public Sub New(ByVal catalogProductAttributeMediaGalleryManagementV1GetListResponse As Magento2Sync.Magento2_catalogProductAttributeMediaGalleryManagementV1.CatalogProductAttributeMediaGalleryManagementV1GetListResponse)
            MyBase.New
            Me.catalogProductAttributeMediaGalleryManagementV1GetListResponse = catalogProductAttributeMediaGalleryManagementV1GetListResponse
        End Sub
    End Class
    
    ''' <summary>
    ''' Client for the gallery service. Each public method takes the plain request type, wraps it,
    ''' sends it over the channel and unwraps the reply. Once a call fails on the connection,
    ''' ClientBase leaves the client faulted, and it must then be aborted and replaced rather than
    ''' reused.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class catalogProductAttributeMediaGalleryManagementV1PortTypeClient
        Inherits System.ServiceModel.ClientBase(Of Magento2Sync.Magento2_catalogProductAttributeMediaGalleryManagementV1.catalogProductAttributeMediaGalleryManagementV1PortType)
        Implements Magento2Sync.Magento2_catalogProductAttributeMediaGalleryManagementV1.catalogProductAttributeMediaGalleryManagementV1PortType
        
        ''' <summary>
        ''' Uses the only endpoint in the configuration file for this contract. It throws when there
        ''' are none or more than one.
        ''' </summary>
        Public Sub New()
            ' Construction only reads configuration. No connection is made until the first call
            ' goes out.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks the endpoint by its name in the configuration file.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            ' The name has to match an endpoint for this contract in the configuration file, or
            ' the constructor throws.
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Takes binding settings from the named endpoint but sends to the given address instead of
        ''' the configured one.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            ' The address string is turned into an EndpointAddress, so it has to be an absolute
            ' URI. An invalid string throws here rather than on the first call.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string form, but the caller supplies a ready EndpointAddress, which can also
        ''' carry identity and headers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration file at all; binding and address come only from the caller.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' The binding's scheme has to match the address. For example, BasicHttpBinding with
            ' security mode None rejects an https address when the channel is built.
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Interface member that hands the wrapped message to the channel. It is hidden from the
        ''' editor so callers use the plain overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Magento2_catalogProductAttributeMediaGalleryManagementV1_catalogProductAttributeMediaGalleryManagementV1PortType_catalogProductAttributeMediaGalleryManagementV1Get(ByVal request As catalogProductAttributeMediaGalleryManagementV1GetRequest1) As catalogProductAttributeMediaGalleryManagementV1GetResponse1 Implements Magento2_catalogProductAttributeMediaGalleryManagementV1.catalogProductAttributeMediaGalleryManagementV1PortType.catalogProductAttributeMediaGalleryManagementV1Get
            ' Every call goes through the one channel ClientBase builds for the endpoint chosen in
            ' the constructor. ClientBase opens the client on first use if Open was not called
            ' before.
            Return MyBase.Channel.catalogProductAttributeMediaGalleryManagementV1Get(request)
        End Function
        
        ''' <summary>
        ''' Wraps the request, calls through the interface member above, and returns the inner
        ''' reply, which may be Nothing.
        ''' </summary>
        Public Function catalogProductAttributeMediaGalleryManagementV1Get(ByVal catalogProductAttributeMediaGalleryManagementV1GetRequest As Magento2Sync.Magento2_catalogProductAttributeMediaGalleryManagementV1.CatalogProductAttributeMediaGalleryManagementV1GetRequest) As Magento2Sync.Magento2_catalogProductAttributeMediaGalleryManagementV1.CatalogProductAttributeMediaGalleryManagementV1GetResponse
            ' A new wrapper is built on each call, so no message object is shared between calls on
            ' the same client.
            Dim inValue As catalogProductAttributeMediaGalleryManagementV1GetRequest1 = New catalogProductAttributeMediaGalleryManagementV1GetRequest1()
            ' Only the reference is stored. The caller's request is serialized as it stands at the
            ' moment the call is sent.
            inValue.catalogProductAttributeMediaGalleryManagementV1GetRequest = catalogProductAttributeMediaGalleryManagementV1GetRequest
            ' The cast sends the call to the interface member, which is what reaches the channel.
            ' Calling the plain method here instead would only call itself.
            Dim retVal As catalogProductAttributeMediaGalleryManagementV1GetResponse1 = CType(Me,Magento2Sync.Magento2_catalogProductAttributeMediaGalleryManagementV1.catalogProductAttributeMediaGalleryManagementV1PortType).catalogProductAttributeMediaGalleryManagementV1Get(inValue)
            ' Service faults and transport errors surface as exceptions from the line above, so
            ' this line runs only after a reply arrived.
            Return retVal.catalogProductAttributeMediaGalleryManagementV1GetResponse
        End Function
        
        ''' <summary>
        ''' Interface member for create. It passes the wrapper to the channel unchanged and returns
        ''' the channel's reply wrapper.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Magento2_catalogProductAttributeMediaGalleryManagementV1_catalogProductAttributeMediaGalleryManagementV1PortType_catalogProductAttributeMediaGalleryManagementV1Create(ByVal request As catalogProductAttributeMediaGalleryManagementV1CreateRequest1) As catalogProductAttributeMediaGalleryManagementV1CreateResponse1 Implements Magento2_catalogProductAttributeMediaGalleryManagementV1.catalogProductAttributeMediaGalleryManagementV1PortType.catalogProductAttributeMediaGalleryManagementV1Create
            ' Uses the same channel as the other four operations of this client, so all of them
            ' depend on that channel's state.
            Return MyBase.Channel.catalogProductAttributeMediaGalleryManagementV1Create(request)
        End Function
        
        ''' <summary>
        ''' Same wrap, call and unwrap steps as the get overload, for creating an entry.
        ''' </summary>
        Public Function catalogProductAttributeMediaGalleryManagementV1Create(ByVal catalogProductAttributeMediaGalleryManagementV1CreateRequest As Magento2Sync.Magento2_catalogProductAttributeMediaGalleryManagementV1.CatalogProductAttributeMediaGalleryManagementV1CreateRequest) As Magento2Sync.Magento2_catalogProductAttributeMediaGalleryManagementV1.CatalogProductAttributeMediaGalleryManagementV1CreateResponse
            ' A fresh create wrapper for each call, holding only this call's request.
            Dim inValue As catalogProductAttributeMediaGalleryManagementV1CreateRequest1 = New catalogProductAttributeMediaGalleryManagementV1CreateRequest1()
            inValue.catalogProductAttributeMediaGalleryManagementV1CreateRequest = catalogProductAttributeMediaGalleryManagementV1CreateRequest
            ' Blocks until the reply arrives. If the binding's send timeout passes first, a
            ' TimeoutException is thrown instead.
            Dim retVal As catalogProductAttributeMediaGalleryManagementV1CreateResponse1 = CType(Me,Magento2Sync.Magento2_catalogProductAttributeMediaGalleryManagementV1.catalogProductAttributeMediaGalleryManagementV1PortType).catalogProductAttributeMediaGalleryManagementV1Create(inValue)
            ' Returns the inner create reply. When the reply wrapper's member was not filled,
            ' Nothing comes back, so check it before use.
            Return retVal.catalogProductAttributeMediaGalleryManagementV1CreateResponse
        End Function
        
        ''' <summary>
        ''' Interface member for update. It hands the wrapper straight to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Magento2_catalogProductAttributeMediaGalleryManagementV1_catalogProductAttributeMediaGalleryManagementV1PortType_catalogProductAttributeMediaGalleryManagementV1Update(ByVal request As catalogProductAttributeMediaGalleryManagementV1UpdateRequest1) As catalogProductAttributeMediaGalleryManagementV1UpdateResponse1 Implements Magento2_catalogProductAttributeMediaGalleryManagementV1.catalogProductAttributeMediaGalleryManagementV1PortType.catalogProductAttributeMediaGalleryManagementV1Update
            Return MyBase.Channel.catalogProductAttributeMediaGalleryManagementV1Update(request)
        End Function
        
        ''' <summary>
        ''' Same wrap, call and unwrap steps, for updating an entry.
        ''' </summary>
        Public Function catalogProductAttributeMediaGalleryManagementV1Update(ByVal catalogProductAttributeMediaGalleryManagementV1UpdateRequest As Magento2Sync.Magento2_catalogProductAttributeMediaGalleryManagementV1.CatalogProductAttributeMediaGalleryManagementV1UpdateRequest) As Magento2Sync.Magento2_catalogProductAttributeMediaGalleryManagementV1.CatalogProductAttributeMediaGalleryManagementV1UpdateResponse
            ' A fresh update wrapper for each call.
            Dim inValue As catalogProductAttributeMediaGalleryManagementV1UpdateRequest1 = New catalogProductAttributeMediaGalleryManagementV1UpdateRequest1()
            inValue.catalogProductAttributeMediaGalleryManagementV1UpdateRequest = catalogProductAttributeMediaGalleryManagementV1UpdateRequest
            ' Goes through the interface cast as the other overloads do, and blocks until the
            ' update reply or an exception arrives.
            Dim retVal As catalogProductAttributeMediaGalleryManagementV1UpdateResponse1 = CType(Me,Magento2Sync.Magento2_catalogProductAttributeMediaGalleryManagementV1.catalogProductAttributeMediaGalleryManagementV1PortType).catalogProductAttributeMediaGalleryManagementV1Update(inValue)
            ' Returns the inner update reply. It can be Nothing if the reply wrapper's member was
            ' left unfilled.
            Return retVal.catalogProductAttributeMediaGalleryManagementV1UpdateResponse
        End Function
        
        ''' <summary>
        ''' Interface member for remove. It hands the wrapper straight to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Magento2_catalogProductAttributeMediaGalleryManagementV1_catalogProductAttributeMediaGalleryManagementV1PortType_catalogProductAttributeMediaGalleryManagementV1Remove(ByVal request As catalogProductAttributeMediaGalleryManagementV1RemoveRequest1) As catalogProductAttributeMediaGalleryManagementV1RemoveResponse1 Implements Magento2_catalogProductAttributeMediaGalleryManagementV1.catalogProductAttributeMediaGalleryManagementV1PortType.catalogProductAttributeMediaGalleryManagementV1Remove
            Return MyBase.Channel.catalogProductAttributeMediaGalleryManagementV1Remove(request)
        End Function
        
        ''' <summary>
        ''' Removes one gallery entry. The Boolean inside the returned reply is the service's
        ''' answer, read with the False caveat noted on the reply type.
        ''' </summary>
        Public Function catalogProductAttributeMediaGalleryManagementV1Remove(ByVal catalogProductAttributeMediaGalleryManagementV1RemoveRequest As Magento2Sync.Magento2_catalogProductAttributeMediaGalleryManagementV1.CatalogProductAttributeMediaGalleryManagementV1RemoveRequest) As Magento2Sync.Magento2_catalogProductAttributeMediaGalleryManagementV1.CatalogProductAttributeMediaGalleryManagementV1RemoveResponse
            ' A fresh remove wrapper for each call.
            Dim inValue As catalogProductAttributeMediaGalleryManagementV1RemoveRequest1 = New catalogProductAttributeMediaGalleryManagementV1RemoveRequest1()
            ' The request is sent with whatever entryId it holds. One that was never set goes out
            ' as 0.
            inValue.catalogProductAttributeMediaGalleryManagementV1RemoveRequest = catalogProductAttributeMediaGalleryManagementV1RemoveRequest
            Dim retVal As catalogProductAttributeMediaGalleryManagementV1RemoveResponse1 = CType(Me,Magento2Sync.Magento2_catalogProductAttributeMediaGalleryManagementV1.catalogProductAttributeMediaGalleryManagementV1PortType).catalogProductAttributeMediaGalleryManagementV1Remove(inValue)
            ' Nothing here when the reply body lacked the remove reply element, so check it before
            ' reading result.
            Return retVal.catalogProductAttributeMediaGalleryManagementV1RemoveResponse
        End Function
        
        ''' <summary>
        ''' Interface member for the list call. It passes the wrapper to the channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Magento2_catalogProductAttributeMediaGalleryManagementV1_catalogProductAttributeMediaGalleryManagementV1PortType_catalogProductAttributeMediaGalleryManagementV1GetList(ByVal request As catalogProductAttributeMediaGalleryManagementV1GetListRequest1) As catalogProductAttributeMediaGalleryManagementV1GetListResponse1 Implements Magento2_catalogProductAttributeMediaGalleryManagementV1.catalogProductAttributeMediaGalleryManagementV1PortType.catalogProductAttributeMediaGalleryManagementV1GetList
            Return MyBase.Channel.catalogProductAttributeMediaGalleryManagementV1GetList(request)
        End Function
        
        ''' <summary>
        ''' Lists the gallery entries for the code in the request. Check both the returned reply and
        ''' its result array for Nothing before looping.
        ''' </summary>
        Public Function catalogProductAttributeMediaGalleryManagementV1GetList(ByVal catalogProductAttributeMediaGalleryManagementV1GetListRequest As Magento2Sync.Magento2_catalogProductAttributeMediaGalleryManagementV1.CatalogProductAttributeMediaGalleryManagementV1GetListRequest) As Magento2Sync.Magento2_catalogProductAttributeMediaGalleryManagementV1.CatalogProductAttributeMediaGalleryManagementV1GetListResponse
            ' A fresh list wrapper for each call.
            Dim inValue As catalogProductAttributeMediaGalleryManagementV1GetListRequest1 = New catalogProductAttributeMediaGalleryManagementV1GetListRequest1()
            ' The caller's list request goes in by reference, so its sku is read when the message
            ' is serialized.
            inValue.catalogProductAttributeMediaGalleryManagementV1GetListRequest = catalogProductAttributeMediaGalleryManagementV1GetListRequest
            ' Blocks on the channel until the list reply arrives. A fault or transport error ends
            ' the call with an exception before the next line runs.
            Dim retVal As catalogProductAttributeMediaGalleryManagementV1GetListResponse1 = CType(Me,Magento2Sync.Magento2_catalogProductAttributeMediaGalleryManagementV1.catalogProductAttributeMediaGalleryManagementV1PortType).catalogProductAttributeMediaGalleryManagementV1GetList(inValue)
            ' The returned reply and its result array are the deserialized objects themselves;
            ' nothing is copied before they reach the caller.
            Return retVal.catalogProductAttributeMediaGalleryManagementV1GetListResponse
        End Function
    End Class
End Namespace
