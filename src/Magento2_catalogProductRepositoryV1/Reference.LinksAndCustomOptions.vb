' Defines the XML-serializable data types exchanged with a SOAP catalog product repository
' service: product link records with their extension data, custom option records with their
' selectable values and extension data, and an empty extension type for configurable product
' options. XmlSerializer reads and writes these types through their public properties. It emits
' child elements in the Order each property declares and without namespace prefixes, while each
' type itself belongs to the service namespace. Every setter stores the value and then raises
' PropertyChanged with the property's name, so bound views see each assignment. Nested objects tie
' the types together: a link holds its extension object, and a custom option holds an array of
' value records and its own extension object.
Imports System.Xml.Serialization

Namespace Magento2_catalogProductRepositoryV1

    ''' <summary>
    ''' Has no properties, so XmlSerializer writes an instance as an empty element and reads one
    ''' back with nothing set.
    ''' </summary>
    <System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.webstore.example/default/soap/default?services=catalogProductRepositoryV1"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0"),
     System.ComponentModel.DesignerCategoryAttribute("code")>
    Public Class ConfigurableProductDataOptionExtensionInterface
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Raised only through RaisePropertyChanged; VB's RaiseEvent does nothing when no handler
        ''' is attached, so no null check is needed before raising.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected, so a derived class can raise the same event for its own properties; listeners
        ''' match on the name string passed in.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Carries one product link record: two SKU strings, two type strings, an integer position and
    ''' an optional extension object, written as elements in Order 0 through 5.
    ''' </summary>
    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0"),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.webstore.example/default/soap/default?services=catalogProductRepositoryV1")>
    Public Class CatalogDataProductLinkInterface
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' String backing fields start as Nothing, and XmlSerializer leaves out the element for a
        ''' Nothing string, so an unset sku is absent from the request rather than sent empty.
        ''' </summary>
        Private skuField As String

        Private linkTypeField As String

        Private linkedProductSkuField As String

        Private linkedProductTypeField As String

        ''' <summary>
        ''' position has no companion Specified flag, so it is always written; an instance whose
        ''' position was never assigned sends 0 rather than omitting the element.
        ''' </summary>
        Private positionField As Integer

        ''' <summary>
        ''' Stays Nothing unless assigned, and while Nothing no extensionAttributes element is
        ''' written.
        ''' </summary>
        Private extensionAttributesField As CatalogDataProductLinkExtensionInterface

        ''' <summary>
        ''' Once any member of a type uses Order, XmlSerializer requires it on every serialized
        ''' member, so a property added here without an Order would make building the serializer for
        ''' this type fail.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>
        Public Property sku() As String
            Get
                Return Me.skuField
            End Get
            Set(ByVal value As String)
                Me.skuField = value
                ' The setter never compares old and new values, so assigning the same sku twice
                ' raises the event twice.
                Me.RaisePropertyChanged("sku")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>
        Public Property linkType() As String
            Get
                Return Me.linkTypeField
            End Get
            Set(ByVal value As String)
                Me.linkTypeField = value
                Me.RaisePropertyChanged("linkType")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>
        Public Property linkedProductSku() As String
            Get
                Return Me.linkedProductSkuField
            End Get
            Set(ByVal value As String)
                Me.linkedProductSkuField = value
                Me.RaisePropertyChanged("linkedProductSku")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>
        Public Property linkedProductType() As String
            Get
                Return Me.linkedProductTypeField
            End Get
            Set(ByVal value As String)
                Me.linkedProductTypeField = value
                Me.RaisePropertyChanged("linkedProductType")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>
        Public Property position() As Integer
            Get
                Return Me.positionField
            End Get
            Set(ByVal value As Integer)
                Me.positionField = value
                Me.RaisePropertyChanged("position")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>
        Public Property extensionAttributes() As CatalogDataProductLinkExtensionInterface
            Get
                Return Me.extensionAttributesField
            End Get
            Set(ByVal value As CatalogDataProductLinkExtensionInterface)
                Me.extensionAttributesField = value
                Me.RaisePropertyChanged("extensionAttributes")
            End Set
        End Property

        ''' <summary>
        ''' Handlers attached here never reach the XML, because XmlSerializer maps only public
        ''' fields and properties, not events.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' The string must match the public property name exactly, as each setter passes it, for
        ''' binding to refresh the right member; renaming a property means changing its literal too.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Holds the optional quantity that a product link carries through its extensionAttributes
    ''' property.
    ''' </summary>
    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0"),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.webstore.example/default/soap/default?services=catalogProductRepositoryV1")>
    Public Class CatalogDataProductLinkExtensionInterface
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Single keeps about seven significant digits: 123456.789 is stored as the nearest
        ''' representable value, 123456.7890625.
        ''' </summary>
        Private qtyField As Single

        ''' <summary>
        ''' Follows XmlSerializer's Specified convention: while False, the qty element is not
        ''' written, and after a read it is True only if the element was present, which lets a
        ''' caller tell a missing quantity from an explicit 0.
        ''' </summary>
        Private qtyFieldSpecified As Boolean

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>
        Public Property qty() As Single
            Get
                Return Me.qtyField
            End Get
            Set(ByVal value As Single)
                Me.qtyField = value
                ' Setting qty leaves qtySpecified unchanged, so a caller who wants the quantity
                ' sent must also set qtySpecified to True, or the element is dropped.
                Me.RaisePropertyChanged("qty")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML; the serializer still looks it up by name
        ''' when deciding whether to emit qty.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property qtySpecified() As Boolean
            Get
                Return Me.qtyFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.qtyFieldSpecified = value
                Me.RaisePropertyChanged("qtySpecified")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Carries one custom option: identifying strings, ordering and requirement fields, optional
    ''' numbers guarded by Specified flags, an array of value records and an extension object,
    ''' written in Order 0 through 14.
    ''' </summary>
    <System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.webstore.example/default/soap/default?services=catalogProductRepositoryV1")>
    Public Class CatalogDataProductCustomOptionInterface
        Implements System.ComponentModel.INotifyPropertyChanged

        Private productSkuField As String

        ''' <summary>
        ''' optionId, price, maxCharacters, imageSizeX and imageSizeY each pair with a Specified
        ''' flag, while sortOrder and isRequire do not, so those two are always written, as 0 and
        ''' false when never assigned.
        ''' </summary>
        Private optionIdField As Integer

        Private optionIdFieldSpecified As Boolean

        Private titleField As String

        Private typeField As String

        Private sortOrderField As Integer

        Private isRequireField As Boolean

        Private priceField As Single

        Private priceFieldSpecified As Boolean

        Private priceTypeField As String

        Private skuField As String

        Private fileExtensionField As String

        Private maxCharactersField As Integer

        Private maxCharactersFieldSpecified As Boolean

        Private imageSizeXField As Integer

        Private imageSizeXFieldSpecified As Boolean

        Private imageSizeYField As Integer

        Private imageSizeYFieldSpecified As Boolean

        ''' <summary>
        ''' Nothing until assigned; a Nothing array produces no values element at all, while an
        ''' empty array produces an empty values wrapper.
        ''' </summary>
        Private valuesField() As CatalogDataProductCustomOptionValuesInterface

        Private extensionAttributesField As CatalogDataProductCustomOptionExtensionInterface

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>
        Public Property productSku() As String
            Get
                Return Me.productSkuField
            End Get
            Set(ByVal value As String)
                Me.productSkuField = value
                Me.RaisePropertyChanged("productSku")
            End Set
        End Property

        ''' <summary>
        ''' When a response has no optionId element, optionIdSpecified stays False and optionId
        ''' stays 0, so code that needs the identifier should check the flag before trusting the
        ''' number.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>
        Public Property optionId() As Integer
            Get
                Return Me.optionIdField
            End Get
            Set(ByVal value As Integer)
                Me.optionIdField = value
                Me.RaisePropertyChanged("optionId")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property optionIdSpecified() As Boolean
            Get
                Return Me.optionIdFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.optionIdFieldSpecified = value
                Me.RaisePropertyChanged("optionIdSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>
        Public Property title() As String
            Get
                Return Me.titleField
            End Get
            Set(ByVal value As String)
                Me.titleField = value
                Me.RaisePropertyChanged("title")
            End Set
        End Property

        ''' <summary>
        ''' The brackets allow the reserved word Type as a member name; the element name and the
        ''' notification name are both the plain type.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>
        Public Property [type]() As String
            Get
                Return Me.typeField
            End Get
            Set(ByVal value As String)
                Me.typeField = value
                Me.RaisePropertyChanged("type")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>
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
        ''' A Boolean with no Specified flag, so false is written explicitly in every request rather
        ''' than left out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>
        Public Property isRequire() As Boolean
            Get
                Return Me.isRequireField
            End Get
            Set(ByVal value As Boolean)
                Me.isRequireField = value
                Me.RaisePropertyChanged("isRequire")
            End Set
        End Property

        ''' <summary>
        ''' Assigning price = 9.5 without also setting priceSpecified to True sends no price element
        ''' at all.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>
        Public Property price() As Single
            Get
                Return Me.priceField
            End Get
            Set(ByVal value As Single)
                Me.priceField = value
                Me.RaisePropertyChanged("price")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property priceSpecified() As Boolean
            Get
                Return Me.priceFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.priceFieldSpecified = value
                Me.RaisePropertyChanged("priceSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>
        Public Property priceType() As String
            Get
                Return Me.priceTypeField
            End Get
            Set(ByVal value As String)
                Me.priceTypeField = value
                Me.RaisePropertyChanged("priceType")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>
        Public Property sku() As String
            Get
                Return Me.skuField
            End Get
            Set(ByVal value As String)
                Me.skuField = value
                Me.RaisePropertyChanged("sku")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>
        Public Property fileExtension() As String
            Get
                Return Me.fileExtensionField
            End Get
            Set(ByVal value As String)
                Me.fileExtensionField = value
                Me.RaisePropertyChanged("fileExtension")
            End Set
        End Property

        ''' <summary>
        ''' maxCharacters, imageSizeX and imageSizeY each depend on their own flag, and the flags
        ''' are independent, so imageSizeX can be sent while imageSizeY is left out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>
        Public Property maxCharacters() As Integer
            Get
                Return Me.maxCharactersField
            End Get
            Set(ByVal value As Integer)
                Me.maxCharactersField = value
                Me.RaisePropertyChanged("maxCharacters")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property maxCharactersSpecified() As Boolean
            Get
                Return Me.maxCharactersFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.maxCharactersFieldSpecified = value
                Me.RaisePropertyChanged("maxCharactersSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>
        Public Property imageSizeX() As Integer
            Get
                Return Me.imageSizeXField
            End Get
            Set(ByVal value As Integer)
                Me.imageSizeXField = value
                Me.RaisePropertyChanged("imageSizeX")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property imageSizeXSpecified() As Boolean
            Get
                Return Me.imageSizeXFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.imageSizeXFieldSpecified = value
                Me.RaisePropertyChanged("imageSizeXSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>
        Public Property imageSizeY() As Integer
            Get
                Return Me.imageSizeYField
            End Get
            Set(ByVal value As Integer)
                Me.imageSizeYField = value
                Me.RaisePropertyChanged("imageSizeY")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property imageSizeYSpecified() As Boolean
            Get
                Return Me.imageSizeYFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.imageSizeYFieldSpecified = value
                Me.RaisePropertyChanged("imageSizeYSpecified")
            End Set
        End Property

        ''' <summary>
        ''' XmlArray writes a values wrapper and XmlArrayItem names each entry item; with IsNullable
        ''' False a Nothing entry is skipped, so an array of three whose middle entry is Nothing
        ''' produces two item elements.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13),
         System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)>
        Public Property values() As CatalogDataProductCustomOptionValuesInterface()
            Get
                Return Me.valuesField
            End Get
            Set(ByVal value As CatalogDataProductCustomOptionValuesInterface())
                ' The array reference is stored as given, so replacing an element inside it raises
                ' no PropertyChanged; only assigning a different array does.
                Me.valuesField = value
                Me.RaisePropertyChanged("values")
            End Set
        End Property

        ''' <summary>
        ''' The referenced type has no members, so an assigned instance serializes as an empty
        ''' extensionAttributes element and Nothing leaves the element out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>
        Public Property extensionAttributes() As CatalogDataProductCustomOptionExtensionInterface
            Get
                Return Me.extensionAttributesField
            End Get
            Set(ByVal value As CatalogDataProductCustomOptionExtensionInterface)
                Me.extensionAttributesField = value
                Me.RaisePropertyChanged("extensionAttributes")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' A value and its flag raise separate names, for example optionId and optionIdSpecified,
        ''' so listeners can react to each independently.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' One selectable value of a custom option, written as an item element inside the option's
    ''' values array, with its own elements in Order 0 through 5.
    ''' </summary>
    <System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.webstore.example/default/soap/default?services=catalogProductRepositoryV1")>
    Public Class CatalogDataProductCustomOptionValuesInterface
        Implements System.ComponentModel.INotifyPropertyChanged

        Private titleField As String

        ''' <summary>
        ''' Unlike price on the option itself, sortOrder and price here have no Specified flag, so
        ''' every value record sends both, defaulting to 0.
        ''' </summary>
        Private sortOrderField As Integer

        Private priceField As Single

        Private priceTypeField As String

        Private skuField As String

        ''' <summary>
        ''' optionTypeId is the only optional number in this type: a record with optionTypeId 0 and
        ''' the flag False writes title through sku but no optionTypeId element.
        ''' </summary>
        Private optionTypeIdField As Integer

        Private optionTypeIdFieldSpecified As Boolean

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>
        Public Property title() As String
            Get
                Return Me.titleField
            End Get
            Set(ByVal value As String)
                Me.titleField = value
                Me.RaisePropertyChanged("title")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>
        Public Property sortOrder() As Integer
            Get
                Return Me.sortOrderField
            End Get
            Set(ByVal value As Integer)
                Me.sortOrderField = value
                Me.RaisePropertyChanged("sortOrder")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>
        Public Property price() As Single
            Get
                Return Me.priceField
            End Get
            Set(ByVal value As Single)
                Me.priceField = value
                Me.RaisePropertyChanged("price")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>
        Public Property priceType() As String
            Get
                Return Me.priceTypeField
            End Get
            Set(ByVal value As String)
                Me.priceTypeField = value
                Me.RaisePropertyChanged("priceType")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>
        Public Property sku() As String
            Get
                Return Me.skuField
            End Get
            Set(ByVal value As String)
                Me.skuField = value
                Me.RaisePropertyChanged("sku")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>
        Public Property optionTypeId() As Integer
            Get
                Return Me.optionTypeIdField
            End Get
            Set(ByVal value As Integer)
                Me.optionTypeIdField = value
                Me.RaisePropertyChanged("optionTypeId")
            End Set
        End Property

        ''' <summary>
        ''' Setting this to False after a read drops optionTypeId from the next write even though
        ''' the field still holds the value that was read.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property optionTypeIdSpecified() As Boolean
            Get
                Return Me.optionTypeIdFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.optionTypeIdFieldSpecified = value
                Me.RaisePropertyChanged("optionTypeIdSpecified")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Extension object for a custom option; with no members, an assigned instance round-trips as
    ''' an empty element carrying no data.
    ''' </summary>
    <System.SerializableAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.webstore.example/default/soap/default?services=catalogProductRepositoryV1")>
    Public Class CatalogDataProductCustomOptionExtensionInterface
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
