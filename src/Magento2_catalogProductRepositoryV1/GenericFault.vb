Namespace Magento2_catalogProductRepositoryV1
    
    ''' <summary>
    ''' Carries the fault details the service sends back with an error. The XML namespace must match
    ''' the service text exactly; the split string with &amp; is only a line continuation and adds
    ''' no characters.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.syrarex-market.com/default/soap/default?services=catalogProductR"& _ 
        "epositoryV1")>  _
    Public Class GenericFault
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Trace text from the service; Nothing when the fault has no trace element.
        ''' </summary>
        Private traceField As String
        
        ''' <summary>
        ''' Parameters for the fault message; Nothing when the element is absent, an empty array
        ''' when the element is present with no entries.
        ''' </summary>
        Private parametersField() As GenericFaultParameter
        
        ''' <summary>
        ''' Nested errors reported alongside the main fault, read the same way as Parameters.
        ''' </summary>
        Private wrappedErrorsField() As WrappedError
        
        ''' <summary>
        ''' Order fixes where each element sits in the XML. Trace, Parameters and WrappedErrors must
        ''' stay 0, 1 and 2, or the XML no longer follows the service's order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property Trace() As String
            Get
                Return Me.traceField
            End Get
            Set
                ' The event is raised on every assignment, even when the value is unchanged, and
                ' also while the XML reader fills the object.
                Me.traceField = value
                Me.RaisePropertyChanged("Trace")
            End Set
        End Property
        
        ''' <summary>
        ''' Each array entry travels as an "item" element without a namespace prefix. IsNullable
        ''' false means a Nothing entry is left out rather than written as an empty nil element.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1),  _
         System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
        Public Property Parameters() As GenericFaultParameter()
            Get
                Return Me.parametersField
            End Get
            Set
                Me.parametersField = value
                Me.RaisePropertyChanged("Parameters")
            End Set
        End Property
        
        ''' <summary>
        ''' Same shape as Parameters: one "item" element per entry, Order 2 so it follows
        ''' Parameters.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2),  _
         System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
        Public Property WrappedErrors() As WrappedError()
            Get
                Return Me.wrappedErrorsField
            End Get
            Set
                Me.wrappedErrorsField = value
                Me.RaisePropertyChanged("WrappedErrors")
            End Set
        End Property
        
        ''' <summary>
        ''' Any listener runs on the thread that sets the property, before the setter returns.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so no Nothing check is needed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace

Namespace Magento2_catalogProductAttributeMediaGalleryManagementV1
    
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
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://shop.syrarex-market.com/default/soap/default?services=catalogProduct"& _ 
            "AttributeMediaGalleryManagementV1", Order:=0)>  _
        Public catalogProductAttributeMediaGalleryManagementV1RemoveResponse As Magento2Sync.Magento2_catalogProductAttributeMediaGalleryManagementV1.CatalogProductAttributeMediaGalleryManagementV1RemoveResponse
        
        Public Sub New()
            MyBase.New
        End Sub
        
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
        
        Private resultField() As CatalogDataProductAttributeMediaGalleryEntryInterface
        
        ''' <summary>
        ''' Three outcomes for the caller to handle: Nothing when the reply has no result element,
        ''' an empty array when the element has no items, otherwise one entry per "item".
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
        Public Property result() As CatalogDataProductAttributeMediaGalleryEntryInterface()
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
    
    ''' <summary>
    ''' Message wrapper for the list call, same layout as the remove wrapper.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class catalogProductAttributeMediaGalleryManagementV1GetListRequest1
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://shop.syrarex-market.com/default/soap/default?services=catalogProduct"& _ 
            "AttributeMediaGalleryManagementV1", Order:=0)>  _
        Public catalogProductAttributeMediaGalleryManagementV1GetListRequest As Magento2Sync.Magento2_catalogProductAttributeMediaGalleryManagementV1.CatalogProductAttributeMediaGalleryManagementV1GetListRequest
        
        Public Sub New()
            MyBase.New
        End Sub
        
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
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://shop.syrarex-market.com/default/soap/default?services=catalogProduct"& _ 
            "AttributeMediaGalleryManagementV1", Order:=0)>  _
        Public catalogProductAttributeMediaGalleryManagementV1GetListResponse As Magento2Sync.Magento2_catalogProductAttributeMediaGalleryManagementV1.CatalogProductAttributeMediaGalleryManagementV1GetListResponse
        
        Public Sub New()
            MyBase.New
        End Sub
        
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
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks the endpoint by its name in the configuration file.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Takes binding settings from the named endpoint but sends to the given address instead of
        ''' the configured one.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration file at all; binding and address come only from the caller.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Interface member that hands the wrapped message to the channel. It is hidden from the
        ''' editor so callers use the plain overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Magento2_catalogProductAttributeMediaGalleryManagementV1_catalogProductAttributeMediaGalleryManagementV1PortType_catalogProductAttributeMediaGalleryManagementV1Get(ByVal request As catalogProductAttributeMediaGalleryManagementV1GetRequest1) As catalogProductAttributeMediaGalleryManagementV1GetResponse1 Implements Magento2_catalogProductAttributeMediaGalleryManagementV1.catalogProductAttributeMediaGalleryManagementV1PortType.catalogProductAttributeMediaGalleryManagementV1Get
            Return MyBase.Channel.catalogProductAttributeMediaGalleryManagementV1Get(request)
        End Function
        
        ''' <summary>
        ''' Wraps the request, calls through the interface member above, and returns the inner
        ''' reply, which may be Nothing.
        ''' </summary>
        Public Function catalogProductAttributeMediaGalleryManagementV1Get(ByVal catalogProductAttributeMediaGalleryManagementV1GetRequest As Magento2Sync.Magento2_catalogProductAttributeMediaGalleryManagementV1.CatalogProductAttributeMediaGalleryManagementV1GetRequest) As Magento2Sync.Magento2_catalogProductAttributeMediaGalleryManagementV1.CatalogProductAttributeMediaGalleryManagementV1GetResponse
            Dim inValue As catalogProductAttributeMediaGalleryManagementV1GetRequest1 = New catalogProductAttributeMediaGalleryManagementV1GetRequest1()
            inValue.catalogProductAttributeMediaGalleryManagementV1GetRequest = catalogProductAttributeMediaGalleryManagementV1GetRequest
            ' The cast sends the call to the interface member, which is what reaches the channel.
            ' Calling the plain method here instead would only call itself.
            Dim retVal As catalogProductAttributeMediaGalleryManagementV1GetResponse1 = CType(Me,Magento2Sync.Magento2_catalogProductAttributeMediaGalleryManagementV1.catalogProductAttributeMediaGalleryManagementV1PortType).catalogProductAttributeMediaGalleryManagementV1Get(inValue)
            ' Service faults and transport errors surface as exceptions from the line above, so
            ' this line runs only after a reply arrived.
            Return retVal.catalogProductAttributeMediaGalleryManagementV1GetResponse
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Magento2_catalogProductAttributeMediaGalleryManagementV1_catalogProductAttributeMediaGalleryManagementV1PortType_catalogProductAttributeMediaGalleryManagementV1Create(ByVal request As catalogProductAttributeMediaGalleryManagementV1CreateRequest1) As catalogProductAttributeMediaGalleryManagementV1CreateResponse1 Implements Magento2_catalogProductAttributeMediaGalleryManagementV1.catalogProductAttributeMediaGalleryManagementV1PortType.catalogProductAttributeMediaGalleryManagementV1Create
            Return MyBase.Channel.catalogProductAttributeMediaGalleryManagementV1Create(request)
        End Function
        
        ''' <summary>
        ''' Same wrap, call and unwrap steps as the get overload, for creating an entry.
        ''' </summary>
        Public Function catalogProductAttributeMediaGalleryManagementV1Create(ByVal catalogProductAttributeMediaGalleryManagementV1CreateRequest As Magento2Sync.Magento2_catalogProductAttributeMediaGalleryManagementV1.CatalogProductAttributeMediaGalleryManagementV1CreateRequest) As Magento2Sync.Magento2_catalogProductAttributeMediaGalleryManagementV1.CatalogProductAttributeMediaGalleryManagementV1CreateResponse
            Dim inValue As catalogProductAttributeMediaGalleryManagementV1CreateRequest1 = New catalogProductAttributeMediaGalleryManagementV1CreateRequest1()
            inValue.catalogProductAttributeMediaGalleryManagementV1CreateRequest = catalogProductAttributeMediaGalleryManagementV1CreateRequest
            Dim retVal As catalogProductAttributeMediaGalleryManagementV1CreateResponse1 = CType(Me,Magento2Sync.Magento2_catalogProductAttributeMediaGalleryManagementV1.catalogProductAttributeMediaGalleryManagementV1PortType).catalogProductAttributeMediaGalleryManagementV1Create(inValue)
            Return retVal.catalogProductAttributeMediaGalleryManagementV1CreateResponse
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Magento2_catalogProductAttributeMediaGalleryManagementV1_catalogProductAttributeMediaGalleryManagementV1PortType_catalogProductAttributeMediaGalleryManagementV1Update(ByVal request As catalogProductAttributeMediaGalleryManagementV1UpdateRequest1) As catalogProductAttributeMediaGalleryManagementV1UpdateResponse1 Implements Magento2_catalogProductAttributeMediaGalleryManagementV1.catalogProductAttributeMediaGalleryManagementV1PortType.catalogProductAttributeMediaGalleryManagementV1Update
            Return MyBase.Channel.catalogProductAttributeMediaGalleryManagementV1Update(request)
        End Function
        
        ''' <summary>
        ''' Same wrap, call and unwrap steps, for updating an entry.
        ''' </summary>
        Public Function catalogProductAttributeMediaGalleryManagementV1Update(ByVal catalogProductAttributeMediaGalleryManagementV1UpdateRequest As Magento2Sync.Magento2_catalogProductAttributeMediaGalleryManagementV1.CatalogProductAttributeMediaGalleryManagementV1UpdateRequest) As Magento2Sync.Magento2_catalogProductAttributeMediaGalleryManagementV1.CatalogProductAttributeMediaGalleryManagementV1UpdateResponse
            Dim inValue As catalogProductAttributeMediaGalleryManagementV1UpdateRequest1 = New catalogProductAttributeMediaGalleryManagementV1UpdateRequest1()
            inValue.catalogProductAttributeMediaGalleryManagementV1UpdateRequest = catalogProductAttributeMediaGalleryManagementV1UpdateRequest
            Dim retVal As catalogProductAttributeMediaGalleryManagementV1UpdateResponse1 = CType(Me,Magento2Sync.Magento2_catalogProductAttributeMediaGalleryManagementV1.catalogProductAttributeMediaGalleryManagementV1PortType).catalogProductAttributeMediaGalleryManagementV1Update(inValue)
            Return retVal.catalogProductAttributeMediaGalleryManagementV1UpdateResponse
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Magento2_catalogProductAttributeMediaGalleryManagementV1_catalogProductAttributeMediaGalleryManagementV1PortType_catalogProductAttributeMediaGalleryManagementV1Remove(ByVal request As catalogProductAttributeMediaGalleryManagementV1RemoveRequest1) As catalogProductAttributeMediaGalleryManagementV1RemoveResponse1 Implements Magento2_catalogProductAttributeMediaGalleryManagementV1.catalogProductAttributeMediaGalleryManagementV1PortType.catalogProductAttributeMediaGalleryManagementV1Remove
            Return MyBase.Channel.catalogProductAttributeMediaGalleryManagementV1Remove(request)
        End Function
        
        ''' <summary>
        ''' Removes one gallery entry. The Boolean inside the returned reply is the service's
        ''' answer, read with the False caveat noted on the reply type.
        ''' </summary>
        Public Function catalogProductAttributeMediaGalleryManagementV1Remove(ByVal catalogProductAttributeMediaGalleryManagementV1RemoveRequest As Magento2Sync.Magento2_catalogProductAttributeMediaGalleryManagementV1.CatalogProductAttributeMediaGalleryManagementV1RemoveRequest) As Magento2Sync.Magento2_catalogProductAttributeMediaGalleryManagementV1.CatalogProductAttributeMediaGalleryManagementV1RemoveResponse
            Dim inValue As catalogProductAttributeMediaGalleryManagementV1RemoveRequest1 = New catalogProductAttributeMediaGalleryManagementV1RemoveRequest1()
            inValue.catalogProductAttributeMediaGalleryManagementV1RemoveRequest = catalogProductAttributeMediaGalleryManagementV1RemoveRequest
            Dim retVal As catalogProductAttributeMediaGalleryManagementV1RemoveResponse1 = CType(Me,Magento2Sync.Magento2_catalogProductAttributeMediaGalleryManagementV1.catalogProductAttributeMediaGalleryManagementV1PortType).catalogProductAttributeMediaGalleryManagementV1Remove(inValue)
            ' Nothing here when the reply body lacked the remove reply element, so check it before
            ' reading result.
            Return retVal.catalogProductAttributeMediaGalleryManagementV1RemoveResponse
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Magento2_catalogProductAttributeMediaGalleryManagementV1_catalogProductAttributeMediaGalleryManagementV1PortType_catalogProductAttributeMediaGalleryManagementV1GetList(ByVal request As catalogProductAttributeMediaGalleryManagementV1GetListRequest1) As catalogProductAttributeMediaGalleryManagementV1GetListResponse1 Implements Magento2_catalogProductAttributeMediaGalleryManagementV1.catalogProductAttributeMediaGalleryManagementV1PortType.catalogProductAttributeMediaGalleryManagementV1GetList
            Return MyBase.Channel.catalogProductAttributeMediaGalleryManagementV1GetList(request)
        End Function
        
        ''' <summary>
        ''' Lists the gallery entries for the code in the request. Check both the returned reply and
        ''' its result array for Nothing before looping.
        ''' </summary>
        Public Function catalogProductAttributeMediaGalleryManagementV1GetList(ByVal catalogProductAttributeMediaGalleryManagementV1GetListRequest As Magento2Sync.Magento2_catalogProductAttributeMediaGalleryManagementV1.CatalogProductAttributeMediaGalleryManagementV1GetListRequest) As Magento2Sync.Magento2_catalogProductAttributeMediaGalleryManagementV1.CatalogProductAttributeMediaGalleryManagementV1GetListResponse
            Dim inValue As catalogProductAttributeMediaGalleryManagementV1GetListRequest1 = New catalogProductAttributeMediaGalleryManagementV1GetListRequest1()
            inValue.catalogProductAttributeMediaGalleryManagementV1GetListRequest = catalogProductAttributeMediaGalleryManagementV1GetListRequest
            Dim retVal As catalogProductAttributeMediaGalleryManagementV1GetListResponse1 = CType(Me,Magento2Sync.Magento2_catalogProductAttributeMediaGalleryManagementV1.catalogProductAttributeMediaGalleryManagementV1PortType).catalogProductAttributeMediaGalleryManagementV1GetList(inValue)
            Return retVal.catalogProductAttributeMediaGalleryManagementV1GetListResponse
        End Function
    End Class
End Namespace
