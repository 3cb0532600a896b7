Option Strict On
Option Explicit On


Namespace Magento2_catalogInventoryStockRegistryV1
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://store.example/default/soap/default?services=catalogInventoryStock"& _ 
        "RegistryV1")>  _
    Public Class CatalogInventoryDataStockItemInterface
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds one stock record: the lookup returns it and the update sends it back.
        ''' XmlSerializer writes and reads its elements in the sequence set by the Order values 0 to
        ''' 26. A child element out of that sequence is not matched on read, and renumbering changes
        ''' the XML sent.
        ''' </summary>
        Private itemIdField As Integer
        
        ''' <summary>
        ''' Companion flag for itemId. XmlSerializer writes the itemId element only while this is
        ''' True, and sets it True when a response contains the element. It starts False, so a new
        ''' instance sends no itemId even after itemId is assigned.
        ''' </summary>
        Private itemIdFieldSpecified As Boolean
        
        ''' <summary>
        ''' Filled from the reply only when the reply has a productId element. Otherwise it stays 0,
        ''' which the element could also hold, so productIdSpecified is the only way to tell the two
        ''' cases apart.
        ''' </summary>
        Private productIdField As Integer
        
        ''' <summary>
        ''' Code that builds a fresh record and copies values from a fetched one must copy this flag
        ''' too. Otherwise productId is left out of the next request even though its value was
        ''' copied.
        ''' </summary>
        Private productIdFieldSpecified As Boolean
        
        ''' <summary>
        ''' Starts at 0 on a new instance, but that 0 is never sent by itself, because whether the
        ''' stockId element is written depends only on stockIdFieldSpecified.
        ''' </summary>
        Private stockIdField As Integer
        
        ''' <summary>
        ''' Tied to stockIdField in the same way itemIdFieldSpecified is tied to itemIdField. The
        ''' stockId setter leaves this flag unchanged.
        ''' </summary>
        Private stockIdFieldSpecified As Boolean
        
        ''' <summary>
        ''' Single keeps about 7 significant digits, so 16777217 is stored as 16777216 and 0.1 is
        ''' not exact. This field has no Specified partner, so it is always written, and an unset
        ''' instance sends 0.
        ''' </summary>
        Private qtyField As Single
        
        ''' <summary>
        ''' The Boolean fields from here on have no Specified partner either. An unset instance
        ''' therefore sends False for each, not an absent element.
        ''' </summary>
        Private isInStockField As Boolean
        
        ''' <summary>
        ''' Written as the XML boolean text true or false. A reply without this element leaves the
        ''' field False, so afterwards an absent element and an explicit false look the same.
        ''' </summary>
        Private isQtyDecimalField As Boolean
        
        ''' <summary>
        ''' Same rule as the other Booleans: it is False on a new instance, and that False is
        ''' written out on every request that includes the record.
        ''' </summary>
        Private showDefaultNotificationMessageField As Boolean
        
        ''' <summary>
        ''' Its name pairs it with minQtyField, but no code in this class links the two. Both are
        ''' serialized on every request, whichever way this flag is set.
        ''' </summary>
        Private useConfigMinQtyField As Boolean
        
        ''' <summary>
        ''' Stored as Single like qtyField, so the same precision limit applies. A minimum entered
        ''' as 0.3 reads back as roughly 0.300000012 once it is widened to Double.
        ''' </summary>
        Private minQtyField As Single
        
        ''' <summary>
        ''' Declared Integer, unlike the Boolean useConfig fields around it, so it is written as a
        ''' number. Assigning one of those Booleans to it under Option Strict needs an explicit
        ''' conversion.
        ''' </summary>
        Private useConfigMinSaleQtyField As Integer
        
        ''' <summary>
        ''' Single with no Specified partner, so a record built from scratch sends 0 here unless the
        ''' caller sets it.
        ''' </summary>
        Private minSaleQtyField As Single
        
        ''' <summary>
        ''' Unlike useConfigMinSaleQtyField just above it, this one is Boolean and is written as
        ''' true or false.
        ''' </summary>
        Private useConfigMaxSaleQtyField As Boolean
        
        ''' <summary>
        ''' Single, written every time. It sends 0 when never set, which is the same XML as an
        ''' explicit 0.
        ''' </summary>
        Private maxSaleQtyField As Single
        
        ''' <summary>
        ''' Boolean, written on every request. No link to backordersField is enforced here.
        ''' </summary>
        Private useConfigBackordersField As Boolean
        
        ''' <summary>
        ''' Integer, and its setter has no range check, so any Integer, including negative values,
        ''' is stored and sent as given.
        ''' </summary>
        Private backordersField As Integer
        
        ''' <summary>
        ''' Boolean, False by default, and written on each request that carries the record.
        ''' </summary>
        Private useConfigNotifyStockQtyField As Boolean
        
        ''' <summary>
        ''' Single, with the same precision limit as qtyField. It sends 0 when never assigned.
        ''' </summary>
        Private notifyStockQtyField As Single
        
        ''' <summary>
        ''' Boolean, False by default, always written.
        ''' </summary>
        Private useConfigQtyIncrementsField As Boolean
        
        ''' <summary>
        ''' Single. A step such as 0.5 is exact in binary, but a step such as 0.1 is not, so a value
        ''' read back may differ slightly from the decimal that was typed in.
        ''' </summary>
        Private qtyIncrementsField As Single
        
        ''' <summary>
        ''' Boolean, False by default, always written. It sits at Order 19, between the
        ''' qtyIncrements and enableQtyIncrements elements.
        ''' </summary>
        Private useConfigEnableQtyIncField As Boolean
        
        ''' <summary>
        ''' Written at Order 20, directly after useConfigEnableQtyInc. Swapping the two Order values
        ''' would swap their places in the XML.
        ''' </summary>
        Private enableQtyIncrementsField As Boolean
        
        ''' <summary>
        ''' Boolean written at Order 21. It has no Specified partner, so False goes out when it is
        ''' never set.
        ''' </summary>
        Private useConfigManageStockField As Boolean
        
        ''' <summary>
        ''' Boolean written at Order 22, after useConfigManageStock. Nothing in this class makes one
        ''' depend on the other.
        ''' </summary>
        Private manageStockField As Boolean
        
        ''' <summary>
        ''' Kept as the raw text from the XML; nothing here parses it as a date. When Nothing,
        ''' XmlSerializer writes no lowStockDate element.
        ''' </summary>
        Private lowStockDateField As String
        
        ''' <summary>
        ''' Comes after lowStockDate in the element order. It is still written when lowStockDate is
        ''' Nothing and that element is skipped.
        ''' </summary>
        Private isDecimalDividedField As Boolean
        
        ''' <summary>
        ''' Integer with no Specified partner. It is written as 0 when never set, and a reply
        ''' without this element also leaves it at 0.
        ''' </summary>
        Private stockStatusChangedAutoField As Integer
        
        ''' <summary>
        ''' When Nothing, XmlSerializer writes no extensionAttributes element.
        ''' </summary>
        Private extensionAttributesField As CatalogInventoryDataStockItemExtensionInterface
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property itemId() As Integer
            Get
                ' Returns the stored number without looking at itemIdSpecified. After reading a
                ' reply with no itemId, this still returns 0, so check itemIdSpecified first
                ' whenever 0 could be a real id.
                Return Me.itemIdField
            End Get
            Set
                ' The field is stored before the event is raised, so a handler that reads itemId
                ' sees the new value.
                Me.itemIdField = value
                ' The name passed is a literal string. If the property is renamed, this text must
                ' change with it, or handlers that filter on PropertyName stop matching.
                Me.RaisePropertyChanged("itemId")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property itemIdSpecified() As Boolean
            Get
                ' XmlIgnore keeps this flag out of the XML itself. XmlSerializer finds it by the
                ' Specified suffix on its name and uses it to decide whether itemId is written.
                Return Me.itemIdFieldSpecified
            End Get
            Set
                ' Setting itemId does not touch this flag; a caller that wants itemId sent must
                ' set both.
                Me.itemIdFieldSpecified = value
                ' Raises its own event under the name itemIdSpecified, separate from the itemId
                ' event. A handler that watches only itemId does not learn whether that value will
                ' be sent.
                Me.RaisePropertyChanged("itemIdSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property productId() As Integer
            Get
                ' Returns 0 when the reply had no productId element. productIdSpecified tells that
                ' case apart from a real 0.
                Return Me.productIdField
            End Get
            Set
                ' As with itemId, the value is only written when productIdSpecified is True.
                Me.productIdField = value
                ' Handlers run synchronously inside this setter after the field is stored. If a
                ' handler throws, the new value stays in place and the exception reaches the
                ' caller.
                Me.RaisePropertyChanged("productId")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property productIdSpecified() As Boolean
            Get
                ' Holds whatever was set last, either by the caller or by XmlSerializer while it
                ' read a reply.
                Return Me.productIdFieldSpecified
            End Get
            Set
                Me.productIdFieldSpecified = value
                Me.RaisePropertyChanged("productIdSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property stockId() As Integer
            Get
                ' As with itemId, a 0 here may mean the reply had no stockId element at all.
                Return Me.stockIdField
            End Get
            Set
                ' As with itemId, the value is only written when stockIdSpecified is True.
                Me.stockIdField = value
                Me.RaisePropertyChanged("stockId")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property stockIdSpecified() As Boolean
            Get
                Return Me.stockIdFieldSpecified
            End Get
            Set
                Me.stockIdFieldSpecified = value
                ' This string must match the property name exactly, Specified suffix included, for
                ' bound views to refresh.
                Me.RaisePropertyChanged("stockIdSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property qty() As Single
            Get
                ' The value is a Single, and widening it exposes the stored binary value: 0.1 read
                ' here becomes 0.100000001490116 after CDbl.
                Return Me.qtyField
            End Get
            Set
                ' Every property setter raises PropertyChanged, even when the value is unchanged.
                ' Binding code that reacts to the event may run again on a repeated assignment.
                Me.qtyField = value
                Me.RaisePropertyChanged("qty")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property isInStock() As Boolean
            Get
                ' Returns False both when the reply said false and when it had no isInStock
                ' element.
                Return Me.isInStockField
            End Get
            Set
                Me.isInStockField = value
                Me.RaisePropertyChanged("isInStock")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property isQtyDecimal() As Boolean
            Get
                ' Returns the stored flag only. Nothing in this class uses it to round or check
                ' qty.
                Return Me.isQtyDecimalField
            End Get
            Set
                Me.isQtyDecimalField = value
                Me.RaisePropertyChanged("isQtyDecimal")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property minQty() As Single
            Get
                ' Returns the Single as stored. When checking against a decimal threshold, compare
                ' with a tolerance rather than with =, because a value such as 0.3 is not held
                ' exactly.
                Return Me.minQtyField
            End Get
            Set
                Me.minQtyField = value
                Me.RaisePropertyChanged("minQty")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property useConfigMinSaleQty() As Integer
            Get
                ' XmlSerializer reads this element as an integer. Text that is not a valid integer
                ' makes the whole read fail with an InvalidOperationException; it does not just
                ' leave 0.
                Return Me.useConfigMinSaleQtyField
            End Get
            Set
                Me.useConfigMinSaleQtyField = value
                Me.RaisePropertyChanged("useConfigMinSaleQty")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property minSaleQty() As Single
            Get
                ' Returns 0 when the reply had no minSaleQty element, the same as a stored 0.
                Return Me.minSaleQtyField
            End Get
            Set
                Me.minSaleQtyField = value
                Me.RaisePropertyChanged("minSaleQty")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property maxSaleQty() As Single
            Get
                ' Nothing here checks that this is at least minSaleQty. Any pair of values is
                ' stored and sent as given.
                Return Me.maxSaleQtyField
            End Get
            Set
                Me.maxSaleQtyField = value
                Me.RaisePropertyChanged("maxSaleQty")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property backorders() As Integer
            Get
                ' Returns the number unchanged. Nothing in this class maps it to named modes or
                ' limits it to a set of values.
                Return Me.backordersField
            End Get
            Set
                Me.backordersField = value
                Me.RaisePropertyChanged("backorders")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property useConfigManageStock() As Boolean
            Get
                ' Returns the flag as read. Nothing here combines it with manageStock to decide
                ' whether stock is managed.
                Return Me.useConfigManageStockField
            End Get
            Set
                Me.useConfigManageStockField = value
                Me.RaisePropertyChanged("useConfigManageStock")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)>  _
        Public Property lowStockDate() As String
            Get
                ' Returns Nothing when the reply had no lowStockDate element. Code that parses
                ' this as a date must handle that case, and must handle the text format itself.
                Return Me.lowStockDateField
            End Get
            Set
                ' No format check is made here, so any text is stored and later sent exactly as
                ' given.
                Me.lowStockDateField = value
                Me.RaisePropertyChanged("lowStockDate")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=26)>  _
        Public Property extensionAttributes() As CatalogInventoryDataStockItemExtensionInterface
            Get
                ' Returns the held object itself, not a copy. Changes made through the returned
                ' reference change this record's content.
                Return Me.extensionAttributesField
            End Get
            Set
                ' Replacing or clearing this raises the event for extensionAttributes only.
                ' Changes made inside the held object raise no event on this record.
                Me.extensionAttributesField = value
                Me.RaisePropertyChanged("extensionAttributes")
            End Set
        End Property
        
        ''' <summary>
        ''' One event serves every property in this class; handlers tell the properties apart by
        ''' PropertyName.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent with no subscribers does nothing, so instances built only for
            ' serialization need no handler.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://store.example/default/soap/default?services=catalogInventoryStock"& _ 
        "RegistryV1")>  _
    Public Class CatalogInventoryStockRegistryV1GetStockItemBySkuResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Stays Nothing when the reply has no result element, so check it before reading stock
        ''' fields.
        ''' </summary>
        Private resultField As CatalogInventoryDataStockItemInterface
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property result() As CatalogInventoryDataStockItemInterface
            Get
                ' The returned record is the object that the reply filled in. It can go straight
                ' into an update request's stockItem, keeping the Specified flags set during the
                ' read.
                Return Me.resultField
            End Get
            Set
                Me.resultField = value
                Me.RaisePropertyChanged("result")
            End Set
        End Property
        
        ''' <summary>
        ''' Separate from the event of the record held in result. A change to result.qty raises only
        ''' on that record, not here.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class catalogInventoryStockRegistryV1GetStockItemBySkuRequest1
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://store.example/default/soap/default?services=catalogInventoryStock"& _ 
            "RegistryV1", Order:=0)>  _
        Public catalogInventoryStockRegistryV1GetStockItemBySkuRequest As CatalogInventoryStockRegistryV1GetStockItemBySkuRequest
        
        '''<remarks/>
        Public Sub New()
            ' WCF needs this parameterless constructor to build the message object before it fills
            ' the body member.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal catalogInventoryStockRegistryV1GetStockItemBySkuRequest As CatalogInventoryStockRegistryV1GetStockItemBySkuRequest)
            ' No check is made on the argument, and Nothing is stored as given. The request object
            ' is shared with the caller, not copied, so later edits to it change what this message
            ' carries.
            MyBase.New
            ' With IsWrapped False, this object is the whole message body, serialized in the
            ' namespace given on the field.
            Me.catalogInventoryStockRegistryV1GetStockItemBySkuRequest = catalogInventoryStockRegistryV1GetStockItemBySkuRequest
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class catalogInventoryStockRegistryV1GetStockItemBySkuResponse1
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://store.example/default/soap/default?services=catalogInventoryStock"& _ 
            "RegistryV1", Order:=0)>  _
        Public catalogInventoryStockRegistryV1GetStockItemBySkuResponse As CatalogInventoryStockRegistryV1GetStockItemBySkuResponse
        
        '''<remarks/>
        Public Sub New()
            ' WCF needs this parameterless constructor to build the reply object before it fills
            ' the body member.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal catalogInventoryStockRegistryV1GetStockItemBySkuResponse As CatalogInventoryStockRegistryV1GetStockItemBySkuResponse)
            ' The stored reply is the same instance the caller passed, so edits made through
            ' either reference are visible through both.
            MyBase.New
            ' The reply body maps directly onto this field, with no extra wrapper element around
            ' it.
            Me.catalogInventoryStockRegistryV1GetStockItemBySkuResponse = catalogInventoryStockRegistryV1GetStockItemBySkuResponse
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://store.example/default/soap/default?services=catalogInventoryStock"& _ 
        "RegistryV1")>  _
    Public Class CatalogInventoryStockRegistryV1GetStockItemBySkuRequest
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The article code is sent as the element text. When Nothing, no productSku element is
        ''' written.
        ''' </summary>
        Private productSkuField As String
        
        ''' <summary>
        ''' Integer, 0 by default. It is sent only while scopeIdFieldSpecified is True, so sending a
        ''' scope of 0 requires setting both.
        ''' </summary>
        Private scopeIdField As Integer
        
        ''' <summary>
        ''' Leave False to omit scopeId from the request. While this is False, a value assigned to
        ''' scopeId is not sent.
        ''' </summary>
        Private scopeIdFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property productSku() As String
            Get
                Return Me.productSkuField
            End Get
            Set
                ' No check of the text is made here. Whatever string the caller sets is what goes
                ' out as the productSku element.
                Me.productSkuField = value
                Me.RaisePropertyChanged("productSku")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property scopeId() As Integer
            Get
                ' Returns the last value set even while scopeIdSpecified is False. It can
                ' therefore differ from what the next request actually carries.
                Return Me.scopeIdField
            End Get
            Set
                ' Like the other setters, this does not set scopeIdSpecified.
                Me.scopeIdField = value
                Me.RaisePropertyChanged("scopeId")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property scopeIdSpecified() As Boolean
            Get
                ' Not part of the XML. XmlSerializer finds it by the name scopeIdSpecified and
                ' checks it when writing scopeId.
                Return Me.scopeIdFieldSpecified
            End Get
            Set
                Me.scopeIdFieldSpecified = value
                Me.RaisePropertyChanged("scopeIdSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Raised by every setter in this class, including scopeIdSpecified, under each property's
        ''' own name.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://store.example/default/soap/default?services=catalogInventoryStock"& _ 
        "RegistryV1")>  _
    Public Class CatalogInventoryStockRegistryV1UpdateStockItemBySkuRequest
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The article code here identifies the product for the update, separately from any id
        ''' fields inside stockItem.
        ''' </summary>
        Private productSkuField As String
        
        ''' <summary>
        ''' Same type as the lookup result, so a fetched record can be edited and sent back. Every
        ''' field without a Specified partner is then sent with its current value, including ones
        ''' the caller did not change. The itemId, productId and stockId elements go out only if
        ''' their Specified flags are still True from the read.
        ''' </summary>
        Private stockItemField As CatalogInventoryDataStockItemInterface
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property productSku() As String
            Get
                ' Returns the identifier of the product to update. Nothing here checks it against
                ' productId inside stockItem.
                Return Me.productSkuField
            End Get
            Set
                Me.productSkuField = value
                Me.RaisePropertyChanged("productSku")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property stockItem() As CatalogInventoryDataStockItemInterface
            Get
                ' Returns the held record itself, not a copy, so edits through the returned
                ' reference change what the update sends.
                Return Me.stockItemField
            End Get
            Set
                ' Assigning Nothing clears the record, and XmlSerializer then writes no stockItem
                ' element in the update.
                Me.stockItemField = value
                Me.RaisePropertyChanged("stockItem")
            End Set
        End Property
        
        ''' <summary>
        ''' Changes made inside the held stock record raise events only on that record, never on
        ''' this request.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://store.example/default/soap/default?services=catalogInventoryStock"& _ 
        "RegistryV1")>  _
    Public Class CatalogInventoryStockRegistryV1UpdateStockItemBySkuResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Only the integer from the reply is stored; nothing in this class interprets it.
        ''' </summary>
        Private resultField As Integer
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property result() As Integer
            Get
                ' Reads 0 when the reply had no result element, the same as a reply that contained
                ' 0.
                Return Me.resultField
            End Get
            Set
                ' Stored exactly as read. Nothing here relates it to any value from the request.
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
    ''' Declares no properties, so XmlSerializer writes an instance as an element with no child
    ''' elements. When reading, child elements are skipped and not stored here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogInventoryStockRegistryV1")> _
    Public Class CatalogInventoryDataStockItemExtensionInterface
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Declares no properties, so an instance carries no data through serialization in either
    ''' direction.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogInventoryStockRegistryV1")> _
    Public Class CatalogInventoryDataStockStatusInterface
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Declares no properties, so a request built from it serializes with no child elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogInventoryStockRegistryV1")> _
    Public Class CatalogInventoryStockRegistryV1GetLowStockItemsRequest
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Declares no properties, so reading a reply into it keeps none of that reply's child
    ''' elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogInventoryStockRegistryV1")> _
    Public Class CatalogInventoryStockRegistryV1GetLowStockItemsResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Declares no properties, so after reading, an instance holds none of the detail elements from
    ''' a fault body.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogInventoryStockRegistryV1")> _
    Public Class GenericFault
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class


    ''' <summary>
    ''' Wraps the update request for WCF. With IsWrapped False, the object in the body member is the
    ''' whole SOAP body, with no operation element around it.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=False), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Class catalogInventoryStockRegistryV1UpdateStockItemBySkuRequest1

        ''' <summary>
        ''' Order 0 makes this the first and only body part. The namespace given here is the one the
        ''' body element is written in.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogInventoryStockRegistryV1", Order:=0)> _
        Public catalogInventoryStockRegistryV1UpdateStockItemBySkuRequest As CatalogInventoryStockRegistryV1UpdateStockItemBySkuRequest

        ''' <summary>
        ''' Leaves the body member Nothing. WCF uses this form when it builds the message and then
        ''' fills the field itself.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Stores the caller's request object as the body. It is not copied, so edits made to it
        ''' afterwards change what is sent.
        ''' </summary>
        Public Sub New(ByVal catalogInventoryStockRegistryV1UpdateStockItemBySkuRequest As CatalogInventoryStockRegistryV1UpdateStockItemBySkuRequest)
            MyBase.New()
            Me.catalogInventoryStockRegistryV1UpdateStockItemBySkuRequest = catalogInventoryStockRegistryV1UpdateStockItemBySkuRequest
        End Sub
    End Class


    ''' <summary>
    ''' Wraps the update reply. The body is read straight into the field below, with no outer
    ''' operation element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=False), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Class catalogInventoryStockRegistryV1UpdateStockItemBySkuResponse1

        ''' <summary>
        ''' After a call, the integer the service returned is read from this field's result
        ''' property.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogInventoryStockRegistryV1", Order:=0)> _
        Public catalogInventoryStockRegistryV1UpdateStockItemBySkuResponse As CatalogInventoryStockRegistryV1UpdateStockItemBySkuResponse

        ''' <summary>
        ''' Leaves the field Nothing until WCF assigns it from the reply body.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Builds a reply object directly from a response the caller already has, storing it as the
        ''' body.
        ''' </summary>
        Public Sub New(ByVal catalogInventoryStockRegistryV1UpdateStockItemBySkuResponse As CatalogInventoryStockRegistryV1UpdateStockItemBySkuResponse)
            MyBase.New()
            Me.catalogInventoryStockRegistryV1UpdateStockItemBySkuResponse = catalogInventoryStockRegistryV1UpdateStockItemBySkuResponse
        End Sub
    End Class
End Namespace
