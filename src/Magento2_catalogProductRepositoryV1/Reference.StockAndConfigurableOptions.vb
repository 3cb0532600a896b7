' Data holders for a SOAP catalog service: a stock item record, a configurable-product option with
' its array of option values, one option value, and two empty extension holders, all mapped to XML
' by XmlSerializer. Each class keeps private backing fields behind public properties whose setters
' store the value and then raise PropertyChanged, so any attached listener sees every assignment.
' Some value-type members that may be absent on the wire are paired with an XmlIgnore'd Specified
' flag, which XmlSerializer reads when writing and sets when reading. Options hold their values by
' array, and every record holds its extension holder by reference.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Magento2_catalogProductRepositoryV1
    
    ''' <summary>
    ''' Stock item record in the service's XML namespace, split across two string literals joined
    ''' with the line-continued concatenation. Its 27 serialized properties carry Order 0 through
    ''' 26, so XmlSerializer writes child elements in that sequence. Once any member has an Order,
    ''' every serialized member must have one, so a new property without Order makes the serializer
    ''' fail to build for this type. Unqualified form means the child elements carry no namespace.
    ''' DebuggerStepThrough makes the debugger step over these accessors, and
    ''' DesignerCategory("code") opens the class in code view rather than a designer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://webstore.example/default/soap/default?services=catalogProductRepo"& _ 
        "sitoryV1")>  _
    Public Class CatalogInventoryDataStockItemInterface
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Starts at 0 and is only written to XML when itemIdFieldSpecified is True, so 0 here is
        ''' not by itself "no id".
        ''' </summary>
        Private itemIdField As Integer

        ''' <summary>
        ''' Backs itemIdSpecified; False on a new instance, so itemId is left out of the request
        ''' until a caller sets the flag.
        ''' </summary>
        Private itemIdFieldSpecified As Boolean

        Private productIdField As Integer

        Private productIdFieldSpecified As Boolean

        Private stockIdField As Integer

        Private stockIdFieldSpecified As Boolean

        ''' <summary>
        ''' Single keeps about seven significant digits, so a quantity such as 16777217 is stored as
        ''' 16777216; fractional stock goes through the same float rounding.
        ''' </summary>
        Private qtyField As Single

        ''' <summary>
        ''' Unlike itemId, this Boolean has no Specified partner, so it is always written, and an
        ''' untouched instance sends False.
        ''' </summary>
        Private isInStockField As Boolean

        Private isQtyDecimalField As Boolean

        Private showDefaultNotificationMessageField As Boolean

        Private useConfigMinQtyField As Boolean

        Private minQtyField As Single

        ''' <summary>
        ''' An Integer, unlike the Boolean useConfig fields around it, so the XML carries a number
        ''' here, and callers must assign an Integer value.
        ''' </summary>
        Private useConfigMinSaleQtyField As Integer

        Private minSaleQtyField As Single

        Private useConfigMaxSaleQtyField As Boolean

        Private maxSaleQtyField As Single

        Private useConfigBackordersField As Boolean

        ''' <summary>
        ''' A plain Integer code with no Specified partner; it is always serialized, as 0 when never
        ''' set.
        ''' </summary>
        Private backordersField As Integer

        Private useConfigNotifyStockQtyField As Boolean

        Private notifyStockQtyField As Single

        Private useConfigQtyIncrementsField As Boolean

        Private qtyIncrementsField As Single

        Private useConfigEnableQtyIncField As Boolean

        Private enableQtyIncrementsField As Boolean

        Private useConfigManageStockField As Boolean

        Private manageStockField As Boolean

        ''' <summary>
        ''' Kept as a raw String, so no date parsing or time-zone conversion happens here; Nothing
        ''' leaves the element out of the XML entirely.
        ''' </summary>
        Private lowStockDateField As String

        Private isDecimalDividedField As Boolean

        Private stockStatusChangedAutoField As Integer

        ''' <summary>
        ''' Reference to the empty extension holder; Nothing omits the element, while an empty
        ''' instance writes an empty element.
        ''' </summary>
        Private extensionAttributesField As CatalogInventoryDataStockItemExtensionInterface

        ''' <summary>
        ''' Last-ordered element is extensionAttributes at 26; keep any inserted property's Order
        ''' consistent with the XML sequence the service expects.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property itemId() As Integer
            Get
                Return Me.itemIdField
            End Get
            Set
                ' The field is assigned before the event is raised, so a handler that reads itemId
                ' back gets the new value.
                Me.itemIdField = value
                ' Raised on every assignment, even when the value is unchanged, so setting itemId
                ' to 5 twice fires two notifications.
                Me.RaisePropertyChanged("itemId")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag itself off the wire; XmlSerializer still honours the
        ''' Name+Specified convention. When reading, it sets this to True only if an itemId element
        ''' was present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property itemIdSpecified() As Boolean
            Get
                Return Me.itemIdFieldSpecified
            End Get
            Set
                ' Setting this to True while itemId is still 0 sends an explicit 0 rather than
                ' omitting the element.
                Me.itemIdFieldSpecified = value
                Me.RaisePropertyChanged("itemIdSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property productId() As Integer
            Get
                Return Me.productIdField
            End Get
            Set
                Me.productIdField = value
                Me.RaisePropertyChanged("productId")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property productIdSpecified() As Boolean
            Get
                Return Me.productIdFieldSpecified
            End Get
            Set
                Me.productIdFieldSpecified = value
                Me.RaisePropertyChanged("productIdSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property stockId() As Integer
            Get
                Return Me.stockIdField
            End Get
            Set
                Me.stockIdField = value
                Me.RaisePropertyChanged("stockId")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property stockIdSpecified() As Boolean
            Get
                Return Me.stockIdFieldSpecified
            End Get
            Set
                Me.stockIdFieldSpecified = value
                Me.RaisePropertyChanged("stockIdSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Written at position 3 with no Specified flag, so quantity is always present in the XML,
        ''' as 0 if never assigned.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property qty() As Single
            Get
                Return Me.qtyField
            End Get
            Set
                Me.qtyField = value
                Me.RaisePropertyChanged("qty")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property isInStock() As Boolean
            Get
                Return Me.isInStockField
            End Get
            Set
                Me.isInStockField = value
                Me.RaisePropertyChanged("isInStock")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property isQtyDecimal() As Boolean
            Get
                Return Me.isQtyDecimalField
            End Get
            Set
                Me.isQtyDecimalField = value
                Me.RaisePropertyChanged("isQtyDecimal")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property showDefaultNotificationMessage() As Boolean
            Get
                Return Me.showDefaultNotificationMessageField
            End Get
            Set
                Me.showDefaultNotificationMessageField = value
                Me.RaisePropertyChanged("showDefaultNotificationMessage")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property useConfigMinQty() As Boolean
            Get
                Return Me.useConfigMinQtyField
            End Get
            Set
                Me.useConfigMinQtyField = value
                Me.RaisePropertyChanged("useConfigMinQty")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property minQty() As Single
            Get
                Return Me.minQtyField
            End Get
            Set
                Me.minQtyField = value
                Me.RaisePropertyChanged("minQty")
            End Set
        End Property

        ''' <summary>
        ''' The setter takes an Integer, so a caller treating this like the other useConfig Booleans
        ''' must convert, e.g. True to a number, before assigning.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property useConfigMinSaleQty() As Integer
            Get
                Return Me.useConfigMinSaleQtyField
            End Get
            Set
                Me.useConfigMinSaleQtyField = value
                Me.RaisePropertyChanged("useConfigMinSaleQty")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property minSaleQty() As Single
            Get
                Return Me.minSaleQtyField
            End Get
            Set
                Me.minSaleQtyField = value
                Me.RaisePropertyChanged("minSaleQty")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property useConfigMaxSaleQty() As Boolean
            Get
                Return Me.useConfigMaxSaleQtyField
            End Get
            Set
                Me.useConfigMaxSaleQtyField = value
                Me.RaisePropertyChanged("useConfigMaxSaleQty")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property maxSaleQty() As Single
            Get
                Return Me.maxSaleQtyField
            End Get
            Set
                Me.maxSaleQtyField = value
                Me.RaisePropertyChanged("maxSaleQty")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property useConfigBackorders() As Boolean
            Get
                Return Me.useConfigBackordersField
            End Get
            Set
                Me.useConfigBackordersField = value
                Me.RaisePropertyChanged("useConfigBackorders")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property backorders() As Integer
            Get
                Return Me.backordersField
            End Get
            Set
                Me.backordersField = value
                Me.RaisePropertyChanged("backorders")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property useConfigNotifyStockQty() As Boolean
            Get
                Return Me.useConfigNotifyStockQtyField
            End Get
            Set
                Me.useConfigNotifyStockQtyField = value
                Me.RaisePropertyChanged("useConfigNotifyStockQty")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property notifyStockQty() As Single
            Get
                Return Me.notifyStockQtyField
            End Get
            Set
                Me.notifyStockQtyField = value
                Me.RaisePropertyChanged("notifyStockQty")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property useConfigQtyIncrements() As Boolean
            Get
                Return Me.useConfigQtyIncrementsField
            End Get
            Set
                Me.useConfigQtyIncrementsField = value
                Me.RaisePropertyChanged("useConfigQtyIncrements")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property qtyIncrements() As Single
            Get
                Return Me.qtyIncrementsField
            End Get
            Set
                Me.qtyIncrementsField = value
                Me.RaisePropertyChanged("qtyIncrements")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property useConfigEnableQtyInc() As Boolean
            Get
                Return Me.useConfigEnableQtyIncField
            End Get
            Set
                Me.useConfigEnableQtyIncField = value
                Me.RaisePropertyChanged("useConfigEnableQtyInc")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property enableQtyIncrements() As Boolean
            Get
                Return Me.enableQtyIncrementsField
            End Get
            Set
                Me.enableQtyIncrementsField = value
                Me.RaisePropertyChanged("enableQtyIncrements")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property useConfigManageStock() As Boolean
            Get
                Return Me.useConfigManageStockField
            End Get
            Set
                Me.useConfigManageStockField = value
                Me.RaisePropertyChanged("useConfigManageStock")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property manageStock() As Boolean
            Get
                Return Me.manageStockField
            End Get
            Set
                Me.manageStockField = value
                Me.RaisePropertyChanged("manageStock")
            End Set
        End Property

        ''' <summary>
        ''' Read and written as text; whatever string the service returns is stored as-is.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)>  _
        Public Property lowStockDate() As String
            Get
                Return Me.lowStockDateField
            End Get
            Set
                Me.lowStockDateField = value
                Me.RaisePropertyChanged("lowStockDate")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)>  _
        Public Property isDecimalDivided() As Boolean
            Get
                Return Me.isDecimalDividedField
            End Get
            Set
                Me.isDecimalDividedField = value
                Me.RaisePropertyChanged("isDecimalDivided")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=25)>  _
        Public Property stockStatusChangedAuto() As Integer
            Get
                Return Me.stockStatusChangedAutoField
            End Get
            Set
                Me.stockStatusChangedAutoField = value
                Me.RaisePropertyChanged("stockStatusChangedAuto")
            End Set
        End Property

        ''' <summary>
        ''' The element is omitted when this is Nothing; assigning a new empty holder sends an empty
        ''' element instead.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=26)>  _
        Public Property extensionAttributes() As CatalogInventoryDataStockItemExtensionInterface
            Get
                Return Me.extensionAttributesField
            End Get
            Set
                Me.extensionAttributesField = value
                Me.RaisePropertyChanged("extensionAttributes")
            End Set
        End Property

        ''' <summary>
        ''' Implements INotifyPropertyChanged for data binding; VB's RaiseEvent does nothing when no
        ''' handler is attached, so records used only for SOAP calls pay no cost beyond the event
        ''' arguments.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Shared by every setter; the name passed must match the property name exactly, since
        ''' binding listeners compare the string. Protected so a derived class can reuse it for its
        ''' own properties.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Sender is this instance, so one handler attached to many records can tell which
            ' record changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Extension holder for stock items; it declares no serialized members, so XmlSerializer reads
    ''' and writes it as an empty element, and any child elements in a response are not kept.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://webstore.example/default/soap/default?services=catalogProductRepo"& _ 
        "sitoryV1"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CatalogInventoryDataStockItemExtensionInterface
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Present so the holder can be bound like the other records, even though nothing here
        ''' calls RaisePropertyChanged.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Configurable-product option in the same namespace; Order 0 through 7 fixes the element
    ''' sequence id, attributeId, label, position, isUseDefault, values, extensionAttributes,
    ''' productId.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://webstore.example/default/soap/default?services=catalogProductRepo"& _ 
        "sitoryV1"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ConfigurableProductDataOptionInterface
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Sent only when idFieldSpecified is True, so a new option without an id leaves the
        ''' element out rather than sending 0.
        ''' </summary>
        Private idField As Integer

        Private idFieldSpecified As Boolean

        ''' <summary>
        ''' A String, unlike the Integer ids, so it is omitted when Nothing and sent verbatim
        ''' otherwise; no numeric check happens here.
        ''' </summary>
        Private attributeIdField As String

        Private labelField As String

        Private positionField As Integer

        Private positionFieldSpecified As Boolean

        Private isUseDefaultField As Boolean

        Private isUseDefaultFieldSpecified As Boolean

        ''' <summary>
        ''' Array of option values; Nothing omits the values element, while a zero-length array
        ''' writes an empty values wrapper.
        ''' </summary>
        Private valuesField() As ConfigurableProductDataOptionValueInterface

        ''' <summary>
        ''' Holder type for option extensions; its contents are not defined among these classes.
        ''' </summary>
        Private extensionAttributesField As ConfigurableProductDataOptionExtensionInterface

        Private productIdField As Integer

        Private productIdFieldSpecified As Boolean

        ''' <summary>
        ''' When reading, XmlSerializer sets idSpecified to True alongside this value only if the id
        ''' element was present.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property id() As Integer
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
                Me.RaisePropertyChanged("id")
            End Set
        End Property

        ''' <summary>
        ''' Together with positionSpecified, isUseDefaultSpecified and productIdSpecified, this lets
        ''' the caller choose per field whether to send it.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property idSpecified() As Boolean
            Get
                Return Me.idFieldSpecified
            End Get
            Set
                Me.idFieldSpecified = value
                Me.RaisePropertyChanged("idSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property attributeId() As String
            Get
                Return Me.attributeIdField
            End Get
            Set
                Me.attributeIdField = value
                Me.RaisePropertyChanged("attributeId")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property label() As String
            Get
                Return Me.labelField
            End Get
            Set
                Me.labelField = value
                Me.RaisePropertyChanged("label")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property position() As Integer
            Get
                Return Me.positionField
            End Get
            Set
                Me.positionField = value
                Me.RaisePropertyChanged("position")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property positionSpecified() As Boolean
            Get
                Return Me.positionFieldSpecified
            End Get
            Set
                Me.positionFieldSpecified = value
                Me.RaisePropertyChanged("positionSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property isUseDefault() As Boolean
            Get
                Return Me.isUseDefaultField
            End Get
            Set
                Me.isUseDefaultField = value
                Me.RaisePropertyChanged("isUseDefault")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property isUseDefaultSpecified() As Boolean
            Get
                Return Me.isUseDefaultFieldSpecified
            End Get
            Set
                Me.isUseDefaultFieldSpecified = value
                Me.RaisePropertyChanged("isUseDefaultSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Serialized as a values wrapper with one item child per entry; IsNullable False means a
        ''' Nothing entry inside the array is skipped rather than written as a nil item.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5),  _
         System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
        Public Property values() As ConfigurableProductDataOptionValueInterface()
            Get
                ' Returns the stored array itself, so changing an element in place changes the
                ' option but raises no PropertyChanged.
                Return Me.valuesField
            End Get
            Set
                ' Only replacing the whole array raises the values notification; resizing or
                ' editing entries does not.
                Me.valuesField = value
                Me.RaisePropertyChanged("values")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property extensionAttributes() As ConfigurableProductDataOptionExtensionInterface
            Get
                Return Me.extensionAttributesField
            End Get
            Set
                Me.extensionAttributesField = value
                Me.RaisePropertyChanged("extensionAttributes")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property productId() As Integer
            Get
                Return Me.productIdField
            End Get
            Set
                Me.productIdField = value
                Me.RaisePropertyChanged("productId")
            End Set
        End Property

        ''' <summary>
        ''' Paired with productId at Order 7; both must be set for the product id to reach the
        ''' service.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property productIdSpecified() As Boolean
            Get
                Return Me.productIdFieldSpecified
            End Get
            Set
                Me.productIdFieldSpecified = value
                Me.RaisePropertyChanged("productIdSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Notifications are per instance; a change inside one of the values entries raises that
        ''' entry's event, not this option's.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' One option value, serialized as an item element inside an option's values wrapper, with
    ''' valueIndex first and extensionAttributes second.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://webstore.example/default/soap/default?services=catalogProductRepo"& _ 
        "sitoryV1"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ConfigurableProductDataOptionValueInterface
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Has no Specified partner, so it is always written, as 0 when never assigned.
        ''' </summary>
        Private valueIndexField As Integer

        Private extensionAttributesField As ConfigurableProductDataOptionValueExtensionInterface

        ''' <summary>
        ''' Sent on every serialization; a value built without an index still writes valueIndex 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property valueIndex() As Integer
            Get
                Return Me.valueIndexField
            End Get
            Set
                Me.valueIndexField = value
                Me.RaisePropertyChanged("valueIndex")
            End Set
        End Property

        ''' <summary>
        ''' Nothing omits the element; an empty holder writes an empty element, since its type has
        ''' no members.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property extensionAttributes() As ConfigurableProductDataOptionValueExtensionInterface
            Get
                Return Me.extensionAttributesField
            End Get
            Set
                Me.extensionAttributesField = value
                Me.RaisePropertyChanged("extensionAttributes")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Extension holder for option values with no serialized members, so it round-trips only as an
    ''' empty element.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://webstore.example/default/soap/default?services=catalogProductRepo"& _ 
        "sitoryV1"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ConfigurableProductDataOptionValueExtensionInterface
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Kept for binding; no setter exists here to raise it.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Unused by this class itself but available to subclasses that add members.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
