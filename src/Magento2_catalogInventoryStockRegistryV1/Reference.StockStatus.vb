' Defines the SOAP message types and the client proxy for a stock registry service. The file holds
' XML-serializable data classes for a search criteria tree and for a stock-status-by-SKU call,
' single-member message wrappers, and a ClientBase proxy. A caller builds a plain request object
' and passes it to one of the proxy's public convenience methods. That method wraps the request in
' the matching message class, sends it through the service channel by way of the interface
' implementation, and hands back the unwrapped response body. The three XML data classes keep
' their state in private backing fields and raise PropertyChanged on every property assignment,
' and their Order values fix the element sequence on the wire.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Magento2_catalogInventoryStockRegistryV1
    
    ''' <summary>
    ''' Search criteria node read and written by XmlSerializer. Because criteriaList holds children
    ''' of this same type, one criteria object can form a tree of nested criteria of any depth,
    ''' ending at nodes whose criteriaList is Nothing or empty.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogInventoryStockRe"& _ 
        "gistryV1")>  _
    Public Class FrameworkCriteriaInterface
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing field for mapperInterfaceName. Other code should write it through the property
        ''' so that each write raises PropertyChanged.
        ''' </summary>
        Private mapperInterfaceNameField As String
        
        ''' <summary>
        ''' Child criteria nodes. When this is Nothing, no criteriaList element is written, because
        ''' XmlArray defaults to not emitting a null array.
        ''' </summary>
        Private criteriaListField() As FrameworkCriteriaInterface
        
        ''' <summary>
        ''' Filter entries. Each one is serialized as its own unqualified "item" element inside a
        ''' filters element.
        ''' </summary>
        Private filtersField() As String
        
        ''' <summary>
        ''' Sort entries, laid out the same way as filters: a wrapper element with one "item" child
        ''' per string.
        ''' </summary>
        Private ordersField() As String
        
        ''' <summary>
        ''' Typed as a string array rather than a number, so any numeric limit has to be converted
        ''' to text by the caller before it is placed in an item element.
        ''' </summary>
        Private limitField() As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property mapperInterfaceName() As String
            Get
                Return Me.mapperInterfaceNameField
            End Get
            Set
                ' The value is stored before the event is raised, so a PropertyChanged handler
                ' that reads mapperInterfaceName sees the new value. The event fires on every
                ' assignment, even one that repeats the current value.
                Me.mapperInterfaceNameField = value
                Me.RaisePropertyChanged("mapperInterfaceName")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1),  _
         System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
        Public Property criteriaList() As FrameworkCriteriaInterface()
            Get
                ' Returns the array reference itself, not a copy. Changing its elements in place
                ' therefore alters this object without raising PropertyChanged; only assigning a
                ' whole new array does that.
                Return Me.criteriaListField
            End Get
            Set
                Me.criteriaListField = value
                Me.RaisePropertyChanged("criteriaList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2),  _
         System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
        Public Property filters() As String()
            Get
                Return Me.filtersField
            End Get
            Set
                Me.filtersField = value
                Me.RaisePropertyChanged("filters")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3),  _
         System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
        Public Property orders() As String()
            Get
                Return Me.ordersField
            End Get
            Set
                Me.ordersField = value
                Me.RaisePropertyChanged("orders")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4),  _
         System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
        Public Property limit() As String()
            Get
                Return Me.limitField
            End Get
            Set
                Me.limitField = value
                Me.RaisePropertyChanged("limit")
            End Set
        End Property
        
        ''' <summary>
        ''' Raised by RaisePropertyChanged from each property setter of this class. Subscribers
        ''' receive the property name as a plain string, spelled exactly as the property is named.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Shared by all five setters. RaiseEvent does nothing when no handler is attached, so
        ''' setters work normally before anyone subscribes.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class catalogInventoryStockRegistryV1GetLowStockItemsRequest1
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogInventoryStockRe"& _ 
            "gistryV1", Order:=0)>  _
        Public catalogInventoryStockRegistryV1GetLowStockItemsRequest As CatalogInventoryStockRegistryV1GetLowStockItemsRequest
        
        ''' <summary>
        ''' Leaves the body member Nothing until it is set; the client's convenience method fills it
        ''' before sending. With IsWrapped false, this single body member is written directly as the
        ''' SOAP body content, with no extra wrapper element around it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the body in one step. The argument is stored by reference, so later changes to that
        ''' request object are seen by this message.
        ''' </summary>
        Public Sub New(ByVal catalogInventoryStockRegistryV1GetLowStockItemsRequest As CatalogInventoryStockRegistryV1GetLowStockItemsRequest)
            MyBase.New
            Me.catalogInventoryStockRegistryV1GetLowStockItemsRequest = catalogInventoryStockRegistryV1GetLowStockItemsRequest
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class catalogInventoryStockRegistryV1GetLowStockItemsResponse1
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogInventoryStockRe"& _ 
            "gistryV1", Order:=0)>  _
        Public catalogInventoryStockRegistryV1GetLowStockItemsResponse As CatalogInventoryStockRegistryV1GetLowStockItemsResponse
        
        ''' <summary>
        ''' Used when a reply is read back. Only the single body member carries data, and the
        ''' client's convenience method returns just that member.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Wraps an existing response body, storing the reference as given.
        ''' </summary>
        Public Sub New(ByVal catalogInventoryStockRegistryV1GetLowStockItemsResponse As CatalogInventoryStockRegistryV1GetLowStockItemsResponse)
            MyBase.New
            Me.catalogInventoryStockRegistryV1GetLowStockItemsResponse = catalogInventoryStockRegistryV1GetLowStockItemsResponse
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogInventoryStockRe"& _ 
        "gistryV1")>  _
    Public Class CatalogInventoryStockRegistryV1GetStockStatusBySkuRequest
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' SKU sent as the productSku element. If it is Nothing, the element is left out of the
        ''' request.
        ''' </summary>
        Private productSkuField As String
        
        ''' <summary>
        ''' An Integer cannot be Nothing, so whether this value is sent is decided by
        ''' scopeIdFieldSpecified and not by the value itself; an unset field holds 0.
        ''' </summary>
        Private scopeIdField As Integer
        
        ''' <summary>
        ''' Companion flag for scopeId under XmlSerializer's "Specified" naming rule.
        ''' </summary>
        Private scopeIdFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property productSku() As String
            Get
                Return Me.productSkuField
            End Get
            Set
                Me.productSkuField = value
                Me.RaisePropertyChanged("productSku")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property scopeId() As Integer
            Get
                Return Me.scopeIdField
            End Get
            Set
                ' Setting scopeId does not touch scopeIdSpecified. Both must be assigned for the
                ' value to reach the service.
                Me.scopeIdField = value
                Me.RaisePropertyChanged("scopeId")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property scopeIdSpecified() As Boolean
            Get
                ' XmlIgnore keeps this flag out of the XML, and XmlSerializer reads it to decide
                ' whether to emit scopeId. For example, setting scopeId = 2 while scopeIdSpecified
                ' is still False sends no scopeId element at all; setting scopeIdSpecified = True
                ' as well sends 2. When reading, the flag becomes True only if a scopeId element
                ' was present.
                Return Me.scopeIdFieldSpecified
            End Get
            Set
                Me.scopeIdFieldSpecified = value
                Me.RaisePropertyChanged("scopeIdSpecified")
            End Set
        End Property
        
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogInventoryStockRe"& _ 
        "gistryV1")>  _
    Public Class CatalogInventoryStockRegistryV1GetStockStatusBySkuResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Stock status returned by the service. It stays Nothing when the reply has no result
        ''' element.
        ''' </summary>
        Private resultField As CatalogInventoryDataStockStatusInterface
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property result() As CatalogInventoryDataStockStatusInterface
            Get
                Return Me.resultField
            End Get
            Set
                Me.resultField = value
                Me.RaisePropertyChanged("result")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class catalogInventoryStockRegistryV1GetStockStatusBySkuRequest1
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogInventoryStockRe"& _ 
            "gistryV1", Order:=0)>  _
        Public catalogInventoryStockRegistryV1GetStockStatusBySkuRequest As CatalogInventoryStockRegistryV1GetStockStatusBySkuRequest
        
        ''' <summary>
        ''' Empty request message; the convenience method sets its body before the call.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Wraps a ready request body, keeping a reference to it.
        ''' </summary>
        Public Sub New(ByVal catalogInventoryStockRegistryV1GetStockStatusBySkuRequest As CatalogInventoryStockRegistryV1GetStockStatusBySkuRequest)
            MyBase.New
            Me.catalogInventoryStockRegistryV1GetStockStatusBySkuRequest = catalogInventoryStockRegistryV1GetStockStatusBySkuRequest
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class catalogInventoryStockRegistryV1GetStockStatusBySkuResponse1
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogInventoryStockRe"& _ 
            "gistryV1", Order:=0)>  _
        Public catalogInventoryStockRegistryV1GetStockStatusBySkuResponse As CatalogInventoryStockRegistryV1GetStockStatusBySkuResponse
        
        ''' <summary>
        ''' Filled from the reply by the channel.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Wraps an existing response body, storing the reference as given.
        ''' </summary>
        Public Sub New(ByVal catalogInventoryStockRegistryV1GetStockStatusBySkuResponse As CatalogInventoryStockRegistryV1GetStockStatusBySkuResponse)
            MyBase.New
            Me.catalogInventoryStockRegistryV1GetStockStatusBySkuResponse = catalogInventoryStockRegistryV1GetStockStatusBySkuResponse
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class catalogInventoryStockRegistryV1PortTypeClient
        Inherits System.ServiceModel.ClientBase(Of Global.Magento2Sync.Magento2_catalogInventoryStockRegistryV1.catalogInventoryStockRegistryV1PortType)
        Implements Global.Magento2Sync.Magento2_catalogInventoryStockRegistryV1.catalogInventoryStockRegistryV1PortType
        
        ''' <summary>
        ''' Takes the endpoint for this contract from application configuration.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks a named endpoint from configuration.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Uses a named endpoint from configuration, with its address replaced by the given URI
        ''' string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string form, but the replacement address is an EndpointAddress object.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client entirely in code from a binding and an address, with no configuration
        ''' lookup.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Implements the contract operation under a long name and passes the wrapped message
        ''' straight to the channel. Faults and transport errors are not caught here, so they reach
        ''' the caller.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Magento2_catalogInventoryStockRegistryV1_catalogInventoryStockRegistryV1PortType_catalogInventoryStockRegistryV1GetStockItemBySku(ByVal request As catalogInventoryStockRegistryV1GetStockItemBySkuRequest1) As catalogInventoryStockRegistryV1GetStockItemBySkuResponse1 Implements catalogInventoryStockRegistryV1PortType.catalogInventoryStockRegistryV1GetStockItemBySku
            Return MyBase.Channel.catalogInventoryStockRegistryV1GetStockItemBySku(request)
        End Function
        
        ''' <summary>
        ''' Wraps the plain request in its message class, then calls the contract method through
        ''' CType(Me, ...), because the implementing method has a different name. The cast
        ''' dispatches to the long-named method, so both entry points end in the same channel call;
        ''' the body of the reply is returned unwrapped.
        ''' </summary>
        Public Function catalogInventoryStockRegistryV1GetStockItemBySku(ByVal catalogInventoryStockRegistryV1GetStockItemBySkuRequest As CatalogInventoryStockRegistryV1GetStockItemBySkuRequest) As CatalogInventoryStockRegistryV1GetStockItemBySkuResponse
            Dim inValue As catalogInventoryStockRegistryV1GetStockItemBySkuRequest1 = New catalogInventoryStockRegistryV1GetStockItemBySkuRequest1()
            inValue.catalogInventoryStockRegistryV1GetStockItemBySkuRequest = catalogInventoryStockRegistryV1GetStockItemBySkuRequest
            Dim retVal As catalogInventoryStockRegistryV1GetStockItemBySkuResponse1 = CType(Me,catalogInventoryStockRegistryV1PortType).catalogInventoryStockRegistryV1GetStockItemBySku(inValue)
            ' If the reply carries no body element, this member is Nothing and Nothing is returned
            ' to the caller.
            Return retVal.catalogInventoryStockRegistryV1GetStockItemBySkuResponse
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Magento2_catalogInventoryStockRegistryV1_catalogInventoryStockRegistryV1PortType_catalogInventoryStockRegistryV1UpdateStockItemBySku(ByVal request As catalogInventoryStockRegistryV1UpdateStockItemBySkuRequest1) As catalogInventoryStockRegistryV1UpdateStockItemBySkuResponse1 Implements catalogInventoryStockRegistryV1PortType.catalogInventoryStockRegistryV1UpdateStockItemBySku
            Return MyBase.Channel.catalogInventoryStockRegistryV1UpdateStockItemBySku(request)
        End Function
        
        ''' <summary>
        ''' Follows the same wrap, call and unwrap sequence as the stock item lookup, here for the
        ''' update operation.
        ''' </summary>
        Public Function catalogInventoryStockRegistryV1UpdateStockItemBySku(ByVal catalogInventoryStockRegistryV1UpdateStockItemBySkuRequest As CatalogInventoryStockRegistryV1UpdateStockItemBySkuRequest) As CatalogInventoryStockRegistryV1UpdateStockItemBySkuResponse
            Dim inValue As catalogInventoryStockRegistryV1UpdateStockItemBySkuRequest1 = New catalogInventoryStockRegistryV1UpdateStockItemBySkuRequest1()
            inValue.catalogInventoryStockRegistryV1UpdateStockItemBySkuRequest = catalogInventoryStockRegistryV1UpdateStockItemBySkuRequest
            Dim retVal As catalogInventoryStockRegistryV1UpdateStockItemBySkuResponse1 = CType(Me,catalogInventoryStockRegistryV1PortType).catalogInventoryStockRegistryV1UpdateStockItemBySku(inValue)
            Return retVal.catalogInventoryStockRegistryV1UpdateStockItemBySkuResponse
        End Function
        
        ''' <summary>
        ''' Channel pass-through for the low stock query, used by the convenience method below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Magento2_catalogInventoryStockRegistryV1_catalogInventoryStockRegistryV1PortType_catalogInventoryStockRegistryV1GetLowStockItems(ByVal request As catalogInventoryStockRegistryV1GetLowStockItemsRequest1) As catalogInventoryStockRegistryV1GetLowStockItemsResponse1 Implements catalogInventoryStockRegistryV1PortType.catalogInventoryStockRegistryV1GetLowStockItems
            Return MyBase.Channel.catalogInventoryStockRegistryV1GetLowStockItems(request)
        End Function
        
        ''' <summary>
        ''' Wraps the low stock request, sends it through the interface cast, and returns the
        ''' response body; any channel exception propagates unchanged.
        ''' </summary>
        Public Function catalogInventoryStockRegistryV1GetLowStockItems(ByVal catalogInventoryStockRegistryV1GetLowStockItemsRequest As CatalogInventoryStockRegistryV1GetLowStockItemsRequest) As CatalogInventoryStockRegistryV1GetLowStockItemsResponse
            Dim inValue As catalogInventoryStockRegistryV1GetLowStockItemsRequest1 = New catalogInventoryStockRegistryV1GetLowStockItemsRequest1()
            inValue.catalogInventoryStockRegistryV1GetLowStockItemsRequest = catalogInventoryStockRegistryV1GetLowStockItemsRequest
            Dim retVal As catalogInventoryStockRegistryV1GetLowStockItemsResponse1 = CType(Me,catalogInventoryStockRegistryV1PortType).catalogInventoryStockRegistryV1GetLowStockItems(inValue)
            Return retVal.catalogInventoryStockRegistryV1GetLowStockItemsResponse
        End Function
        
        ''' <summary>
        ''' Channel pass-through for the stock status lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Magento2_catalogInventoryStockRegistryV1_catalogInventoryStockRegistryV1PortType_catalogInventoryStockRegistryV1GetStockStatusBySku(ByVal request As catalogInventoryStockRegistryV1GetStockStatusBySkuRequest1) As catalogInventoryStockRegistryV1GetStockStatusBySkuResponse1 Implements catalogInventoryStockRegistryV1PortType.catalogInventoryStockRegistryV1GetStockStatusBySku
            Return MyBase.Channel.catalogInventoryStockRegistryV1GetStockStatusBySku(request)
        End Function
        
        ''' <summary>
        ''' For example, a GetStockStatusBySkuRequest with productSku set becomes the body of a new
        ''' Request1 message. That message goes through the long-named method to the channel, and
        ''' the body of the returned Response1 is handed back; its result member holds the stock
        ''' status.
        ''' </summary>
        Public Function catalogInventoryStockRegistryV1GetStockStatusBySku(ByVal catalogInventoryStockRegistryV1GetStockStatusBySkuRequest As CatalogInventoryStockRegistryV1GetStockStatusBySkuRequest) As CatalogInventoryStockRegistryV1GetStockStatusBySkuResponse
            Dim inValue As catalogInventoryStockRegistryV1GetStockStatusBySkuRequest1 = New catalogInventoryStockRegistryV1GetStockStatusBySkuRequest1()
            inValue.catalogInventoryStockRegistryV1GetStockStatusBySkuRequest = catalogInventoryStockRegistryV1GetStockStatusBySkuRequest
            Dim retVal As catalogInventoryStockRegistryV1GetStockStatusBySkuResponse1 = CType(Me,catalogInventoryStockRegistryV1PortType).catalogInventoryStockRegistryV1GetStockStatusBySku(inValue)
            Return retVal.catalogInventoryStockRegistryV1GetStockStatusBySkuResponse
        End Function
    End Class
    
End Namespace
