Option Strict On
Option Explicit On


Namespace Magento2_salesOrderRepositoryV1
    
    ''' <summary>
    ''' Defines the SOAP messages and the client for a sales order repository service with three
    ''' operations: get one order by id, list orders by search criteria, and save an order. The data
    ''' classes map to XML through XmlSerializer attributes, and every property setter raises
    ''' PropertyChanged. For each operation there is one message class for the request and one for
    ''' the response, and each places one data object directly in the SOAP body.
    ''' salesOrderRepositoryV1PortTypeClient takes a data object, wraps it in its request message,
    ''' sends it through the channel inherited from ClientBase, and returns the body object from the
    ''' reply. A list request nests search criteria, filter groups and filters, and its paging
    ''' values are sent only when their Specified flags are True.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://webshop.example/default/soap/default?services=salesOrderRepositoryV1")>  _
    Public Class SalesOrderRepositoryV1GetListResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the search result, the first and only body element of a list response.
        ''' </summary>
        Private resultField As SalesDataOrderSearchResultInterface
        
        ''' <summary>
        ''' The Order values fix the element sequence in the XML. Once one serialized member has an
        ''' Order, XmlSerializer requires every serialized member of the type to have one, or it
        ''' throws when the serializer is built.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property result() As SalesDataOrderSearchResultInterface
            Get
                Return Me.resultField
            End Get
            Set
                ' Every assignment raises PropertyChanged, even when the value is unchanged. This
                ' includes assignments made while a response is being deserialized.
                Me.resultField = value
                Me.RaisePropertyChanged("result")
            End Set
        End Property
        
        ''' <summary>
        ''' Each data class declares its own event, so subscribers attach per instance. The sender
        ''' passed to handlers is the object whose property was assigned.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The property name is passed as a literal string. If a property is renamed and its string
        ''' is not updated, handlers receive the old name, and bindings keyed on the new name never
        ''' refresh.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when there are no subscribers. Handlers run synchronously on
            ' the thread that called the setter.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Body of a list response. It is read from three child elements in Order 0 to 2: the orders on
    ''' the page, a searchCriteria element, and totalCount.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://webshop.example/default/soap/default?services=salesOrderRepositoryV1")>  _
    Public Class SalesDataOrderSearchResultInterface
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds orders returned for the current page of the search.
        ''' </summary>
        Private itemsField() As SalesDataOrderInterface
        
        ''' <summary>
        ''' Stays Nothing when the response has no searchCriteria element. Check for Nothing before
        ''' reading its paging values.
        ''' </summary>
        Private searchCriteriaField As FrameworkSearchCriteriaInterface
        
        ''' <summary>
        ''' Defaults to 0 until the serializer reads a totalCount element or a caller assigns one.
        ''' </summary>
        Private totalCountField As Integer
        
        ''' <summary>
        ''' If the response has no items element, this stays Nothing rather than an empty array, so
        ''' check for Nothing before iterating.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
        Public Property items() As SalesDataOrderInterface()
            Get
                Return Me.itemsField
            End Get
            Set
                Me.itemsField = value
                ' The event fires only when the whole array is replaced. Writing into an element
                ' of the existing array runs no setter and raises nothing.
                Me.RaisePropertyChanged("items")
            End Set
        End Property
        
        ''' <summary>
        ''' Uses the same type as the request criteria. After reading, its pageSizeSpecified and
        ''' currentPageSpecified flags show whether the response contained those elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property searchCriteria() As FrameworkSearchCriteriaInterface
            Get
                Return Me.searchCriteriaField
            End Get
            Set
                Me.searchCriteriaField = value
                Me.RaisePropertyChanged("searchCriteria")
            End Set
        End Property
        
        ''' <summary>
        ''' Has no Specified flag, so it is always written. A missing element reads as 0, which
        ''' looks the same as a reported count of zero.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property totalCount() As Integer
            Get
                Return Me.totalCountField
            End Get
            Set
                ' totalCount and items are read from separate elements, so nothing here ties
                ' totalCount to items.Length. Do not use one in place of the other.
                Me.totalCountField = value
                Me.RaisePropertyChanged("totalCount")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Search criteria carried inside a list request, written as filterGroups, sortOrders, pageSize
    ''' and currentPage in Order 0 to 3. The two arrays are left out when Nothing, and the two
    ''' integers are left out unless their Specified flags are True.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://webshop.example/default/soap/default?services=salesOrderRepositoryV1")>  _
    Public Class FrameworkSearchCriteriaInterface
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Nothing by default, so a new criteria object writes no filterGroups element.
        ''' </summary>
        Private filterGroupsField() As FrameworkSearchFilterGroup
        
        Private sortOrdersField() As FrameworkSortOrder
        
        ''' <summary>
        ''' Starts at 0. Because the Specified flag controls output, this 0 is never written unless
        ''' pageSizeSpecified is set True.
        ''' </summary>
        Private pageSizeField As Integer
        
        ''' <summary>
        ''' Backs pageSizeSpecified; False by default, so a new criteria object sends no page size.
        ''' </summary>
        Private pageSizeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Starts at 0. It is sent only under the same flag rule as pageSize.
        ''' </summary>
        Private currentPageField As Integer
        
        ''' <summary>
        ''' False by default, just like the page size flag. A new criteria object therefore sends no
        ''' page number.
        ''' </summary>
        Private currentPageFieldSpecified As Boolean
        
        ''' <summary>
        ''' Written as a filterGroups element with one "item" child per entry. Nothing omits the
        ''' filterGroups element; an empty array writes it with no children. IsNullable false means
        ''' Nothing entries in the array are not written.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
        Public Property filterGroups() As FrameworkSearchFilterGroup()
            Get
                Return Me.filterGroupsField
            End Get
            Set
                Me.filterGroupsField = value
                Me.RaisePropertyChanged("filterGroups")
            End Set
        End Property
        
        ''' <summary>
        ''' Same array layout as filterGroups: each sort order goes in its own "item" child.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1),  _
         System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
        Public Property sortOrders() As FrameworkSortOrder()
            Get
                Return Me.sortOrdersField
            End Get
            Set
                Me.sortOrdersField = value
                Me.RaisePropertyChanged("sortOrders")
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning pageSize does not touch pageSizeSpecified. The two setters are independent,
        ''' and each raises PropertyChanged under its own name.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property pageSize() As Integer
            Get
                Return Me.pageSizeField
            End Get
            Set
                Me.pageSizeField = value
                Me.RaisePropertyChanged("pageSize")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlSerializer writes pageSize only while this flag is True, so setting pageSize alone
        ''' leaves it out of the request. When reading a response, the serializer sets the flag True
        ''' if the element was present. XmlIgnore keeps the flag itself off the wire.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property pageSizeSpecified() As Boolean
            Get
                Return Me.pageSizeFieldSpecified
            End Get
            Set
                Me.pageSizeFieldSpecified = value
                Me.RaisePropertyChanged("pageSizeSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' To request a page, set all four members. For example, pageSize 50, currentPage 2 and
        ''' both flags True write pageSize before currentPage, because their Order values are 2 and
        ''' 3.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property currentPage() As Integer
            Get
                Return Me.currentPageField
            End Get
            Set
                ' As with pageSize, assigning the number leaves currentPageSpecified unchanged.
                Me.currentPageField = value
                Me.RaisePropertyChanged("currentPage")
            End Set
        End Property
        
        ''' <summary>
        ''' Same rule as pageSizeSpecified. For example, pageSize 50 and currentPage 3 are sent only
        ''' if both flags are also set True; otherwise neither value reaches the service.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property currentPageSpecified() As Boolean
            Get
                Return Me.currentPageFieldSpecified
            End Get
            Set
                Me.currentPageFieldSpecified = value
                Me.RaisePropertyChanged("currentPageSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for the list call. IsWrapped false means no operation wrapper element is
    ''' added, so the single body member becomes the SOAP body element itself.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class salesOrderRepositoryV1GetListRequest1
        
        ''' <summary>
        ''' This namespace sets the qualified name of the body element. Changing it changes the
        ''' element name the service must recognise.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://webshop.example/default/soap/default?services=salesOrderRepositoryV1", Order:=0)>  _
        Public salesOrderRepositoryV1GetListRequest As SalesOrderRepositoryV1GetListRequest
        
        ''' <summary>
        ''' Parameterless constructor, needed so the message can be created before its body is
        ''' assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps a reference to the given request object, not a copy. Changes made to that object
        ''' before the call are what get sent.
        ''' </summary>
        Public Sub New(ByVal salesOrderRepositoryV1GetListRequest As SalesOrderRepositoryV1GetListRequest)
            MyBase.New
            Me.salesOrderRepositoryV1GetListRequest = salesOrderRepositoryV1GetListRequest
        End Sub
    End Class
    
    ''' <summary>
    ''' Response message for the list call. Like the request message, it is unwrapped, so the body
    ''' element maps straight onto its single member.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class salesOrderRepositoryV1GetListResponse1
        
        ''' <summary>
        ''' Must match the namespace of the element the service returns. Otherwise the body is not
        ''' mapped to this member.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://webshop.example/default/soap/default?services=salesOrderRepositoryV1", Order:=0)>  _
        Public salesOrderRepositoryV1GetListResponse As SalesOrderRepositoryV1GetListResponse
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Used to build a response around an existing body, for example in tests.
        ''' </summary>
        Public Sub New(ByVal salesOrderRepositoryV1GetListResponse As SalesOrderRepositoryV1GetListResponse)
            MyBase.New
            ' Stores the given body by reference, so changes to that object show through this
            ' message.
            Me.salesOrderRepositoryV1GetListResponse = salesOrderRepositoryV1GetListResponse
        End Sub
    End Class
    
    ''' <summary>
    ''' Body of a save request. It holds one order under an unqualified entity element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://webshop.example/default/soap/default?services=salesOrderRepositoryV1")>  _
    Public Class SalesOrderRepositoryV1SaveRequest
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Starts as Nothing until an order is assigned.
        ''' </summary>
        Private entityField As SalesDataOrderInterface
        
        ''' <summary>
        ''' Nothing omits the entity element, so the service receives a save request with no order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property entity() As SalesDataOrderInterface
            Get
                Return Me.entityField
            End Get
            Set
                ' Only the reference is stored. Edits made to the same order object after this
                ' assignment are still sent if they happen before the call.
                Me.entityField = value
                Me.RaisePropertyChanged("entity")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Body of a save response. It carries one order under a result element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://webshop.example/default/soap/default?services=salesOrderRepositoryV1")>  _
    Public Class SalesOrderRepositoryV1SaveResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The order returned by a save; Nothing if the response has no result element.
        ''' </summary>
        Private resultField As SalesDataOrderInterface
        
        ''' <summary>
        ''' Order 0 on the only serialized member, so result is the sole child that is read.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property result() As SalesDataOrderInterface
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
    ''' Request message for the save call. Its one body member is written directly as the SOAP body
    ''' element, with no operation wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class salesOrderRepositoryV1SaveRequest1
        
        ''' <summary>
        ''' Order 0 on the only body member. The namespace here decides the qualified name of the
        ''' body element that is sent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://webshop.example/default/soap/default?services=salesOrderRepositoryV1", Order:=0)>  _
        Public salesOrderRepositoryV1SaveRequest As SalesOrderRepositoryV1SaveRequest
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the save request by reference for the single body member.
        ''' </summary>
        Public Sub New(ByVal salesOrderRepositoryV1SaveRequest As SalesOrderRepositoryV1SaveRequest)
            MyBase.New
            Me.salesOrderRepositoryV1SaveRequest = salesOrderRepositoryV1SaveRequest
        End Sub
    End Class
    
    ''' <summary>
    ''' Response message for the save call. The reply body is mapped onto its single member.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class salesOrderRepositoryV1SaveResponse1
        
        ''' <summary>
        ''' Stays Nothing if the reply body element does not match this member's name and namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://webshop.example/default/soap/default?services=salesOrderRepositoryV1", Order:=0)>  _
        Public salesOrderRepositoryV1SaveResponse As SalesOrderRepositoryV1SaveResponse
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Builds the message around an existing save response, storing it by reference.
        ''' </summary>
        Public Sub New(ByVal salesOrderRepositoryV1SaveResponse As SalesOrderRepositoryV1SaveResponse)
            MyBase.New
            Me.salesOrderRepositoryV1SaveResponse = salesOrderRepositoryV1SaveResponse
        End Sub
    End Class
    
    ''' <summary>
    ''' Each instance owns one channel to the service. After a fault the channel is faulted and
    ''' cannot be reused, so abort the client and create a new one.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class salesOrderRepositoryV1PortTypeClient
        Inherits System.ServiceModel.ClientBase(Of Magento2Sync.Magento2_salesOrderRepositoryV1.salesOrderRepositoryV1PortType)
        Implements Magento2Sync.Magento2_salesOrderRepositoryV1.salesOrderRepositoryV1PortType
        
        ''' <summary>
        ''' Reads the endpoint for this contract from the application configuration. Throws if the
        ''' configuration holds no endpoint for it, or more than one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks the configuration entry with this name. An unknown name throws when the client is
        ''' constructed, not later when an operation is called.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Uses the binding and settings of the named configuration entry but sends to
        ''' remoteAddress instead of the configured address.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the overload that takes a string address, but an EndpointAddress can also carry
        ''' an identity and address headers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration file; the binding and address fully define the endpoint.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Explicit implementation of the get contract method, called by salesOrderRepositoryV1Get.
        ''' The first use of Channel opens the client if the caller has not opened it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Magento2_salesOrderRepositoryV1_salesOrderRepositoryV1PortType_salesOrderRepositoryV1Get(ByVal request As Magento2Sync.Magento2_salesOrderRepositoryV1.salesOrderRepositoryV1GetRequest1) As Magento2Sync.Magento2_salesOrderRepositoryV1.salesOrderRepositoryV1GetResponse1 Implements Magento2Sync.Magento2_salesOrderRepositoryV1.salesOrderRepositoryV1PortType.salesOrderRepositoryV1Get
            ' Faults returned by the service surface here as FaultException. Transport problems
            ' surface as CommunicationException or TimeoutException.
            Return MyBase.Channel.salesOrderRepositoryV1Get(request)
        End Function
        
        ''' <summary>
        ''' Wraps the request in its message class, calls the contract method, and returns only the
        ''' inner response.
        ''' </summary>
        Public Function salesOrderRepositoryV1Get(ByVal salesOrderRepositoryV1GetRequest As Magento2Sync.Magento2_salesOrderRepositoryV1.SalesOrderRepositoryV1GetRequest) As Magento2Sync.Magento2_salesOrderRepositoryV1.SalesOrderRepositoryV1GetResponse
            ' A fresh message object is built on each call, so no message instance is shared
            ' between calls.
            Dim inValue As Magento2Sync.Magento2_salesOrderRepositoryV1.salesOrderRepositoryV1GetRequest1 = New Magento2Sync.Magento2_salesOrderRepositoryV1.salesOrderRepositoryV1GetRequest1()
            inValue.salesOrderRepositoryV1GetRequest = salesOrderRepositoryV1GetRequest
            ' Nothing here catches exceptions. Any fault or transport error from the channel
            ' reaches the caller unchanged.
            Dim retVal As Magento2Sync.Magento2_salesOrderRepositoryV1.salesOrderRepositoryV1GetResponse1 = Me.Magento2_salesOrderRepositoryV1_salesOrderRepositoryV1PortType_salesOrderRepositoryV1Get(inValue)
            ' If the reply body did not fill the response member, this returns Nothing rather than
            ' throwing. Check it before reading result.
            Return retVal.salesOrderRepositoryV1GetResponse
        End Function
        
        ''' <summary>
        ''' Explicit implementation of the list contract method. Only the message-level call reaches
        ''' the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Magento2_salesOrderRepositoryV1_salesOrderRepositoryV1PortType_salesOrderRepositoryV1GetList(ByVal request As Magento2Sync.Magento2_salesOrderRepositoryV1.salesOrderRepositoryV1GetListRequest1) As Magento2Sync.Magento2_salesOrderRepositoryV1.salesOrderRepositoryV1GetListResponse1 Implements Magento2Sync.Magento2_salesOrderRepositoryV1.salesOrderRepositoryV1PortType.salesOrderRepositoryV1GetList
            Return MyBase.Channel.salesOrderRepositoryV1GetList(request)
        End Function
        
        ''' <summary>
        ''' Paging and sorting are taken from the search criteria inside the request. If
        ''' pageSizeSpecified and currentPageSpecified are unset, no paging values are sent.
        ''' </summary>
        Public Function salesOrderRepositoryV1GetList(ByVal salesOrderRepositoryV1GetListRequest As Magento2Sync.Magento2_salesOrderRepositoryV1.SalesOrderRepositoryV1GetListRequest) As Magento2Sync.Magento2_salesOrderRepositoryV1.SalesOrderRepositoryV1GetListResponse
            ' The criteria are sent as they stand when the call is made, including any Specified
            ' flags left False.
            Dim inValue As Magento2Sync.Magento2_salesOrderRepositoryV1.salesOrderRepositoryV1GetListRequest1 = New Magento2Sync.Magento2_salesOrderRepositoryV1.salesOrderRepositoryV1GetListRequest1()
            inValue.salesOrderRepositoryV1GetListRequest = salesOrderRepositoryV1GetListRequest
            ' Goes through the interface implementation instead of the channel directly, so both
            ' entry points share one call path.
            Dim retVal As Magento2Sync.Magento2_salesOrderRepositoryV1.salesOrderRepositoryV1GetListResponse1 = Me.Magento2_salesOrderRepositoryV1_salesOrderRepositoryV1PortType_salesOrderRepositoryV1GetList(inValue)
            ' Returns the inner list response. This may be Nothing, and so may its result and
            ' items, so check each level before iterating.
            Return retVal.salesOrderRepositoryV1GetListResponse
        End Function
        
        ''' <summary>
        ''' Explicit implementation of the save contract method. Channel opens the client on first
        ''' use.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Magento2_salesOrderRepositoryV1_salesOrderRepositoryV1PortType_salesOrderRepositoryV1Save(ByVal request As Magento2Sync.Magento2_salesOrderRepositoryV1.salesOrderRepositoryV1SaveRequest1) As Magento2Sync.Magento2_salesOrderRepositoryV1.salesOrderRepositoryV1SaveResponse1 Implements Magento2Sync.Magento2_salesOrderRepositoryV1.salesOrderRepositoryV1PortType.salesOrderRepositoryV1Save
            Return MyBase.Channel.salesOrderRepositoryV1Save(request)
        End Function
        
        ''' <summary>
        ''' The response carries its own result order, separate from the entity that was sent; read
        ''' the returned order rather than the one passed in.
        ''' </summary>
        Public Function salesOrderRepositoryV1Save(ByVal salesOrderRepositoryV1SaveRequest As Magento2Sync.Magento2_salesOrderRepositoryV1.SalesOrderRepositoryV1SaveRequest) As Magento2Sync.Magento2_salesOrderRepositoryV1.SalesOrderRepositoryV1SaveResponse
            ' The save request is wrapped unchanged. Its entity may be Nothing, and then the
            ' request carries no order element.
            Dim inValue As Magento2Sync.Magento2_salesOrderRepositoryV1.salesOrderRepositoryV1SaveRequest1 = New Magento2Sync.Magento2_salesOrderRepositoryV1.salesOrderRepositoryV1SaveRequest1()
            inValue.salesOrderRepositoryV1SaveRequest = salesOrderRepositoryV1SaveRequest
            Dim retVal As Magento2Sync.Magento2_salesOrderRepositoryV1.salesOrderRepositoryV1SaveResponse1 = Me.Magento2_salesOrderRepositoryV1_salesOrderRepositoryV1PortType_salesOrderRepositoryV1Save(inValue)
            ' As with the other calls, returns Nothing if the reply body did not map onto the
            ' response member.
            Return retVal.salesOrderRepositoryV1SaveResponse
        End Function
    End Class

    ''' <summary>
    ''' Has no serialized members. An instance writes an empty element, and when reading, any child
    ''' elements are skipped rather than kept.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=salesOrderRepositoryV1")> _
    Public Class CatalogDataProductOptionInterface
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' One group of filters, written as a filters element with one item per FrameworkFilter. For
    ''' example, a group with two filters writes one filterGroups item holding filters with two item
    ''' children, each with field, value and conditionType.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=salesOrderRepositoryV1")> _
    Public Class FrameworkSearchFilterGroup
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        ''' <summary>
        ''' Nothing by default, which leaves out the filters element for this group. Entries that
        ''' are Nothing inside the array are skipped because IsNullable is False.
        ''' </summary>
        Private filtersField As FrameworkFilter()

        <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0), _
         System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> _
        Public Property filters() As FrameworkFilter()
            Get
                Return Me.filtersField
            End Get
            Set(value As FrameworkFilter())
                Me.filtersField = value
                Me.RaisePropertyChanged("filters")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Has no serialized members. Each instance in sortOrders writes an empty item element, and
    ''' child elements in a response are skipped.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=salesOrderRepositoryV1")> _
    Public Class FrameworkSortOrder
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Holds shipping assignments for an order, written as a shippingAssignments element with one
    ''' item per entry.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=salesOrderRepositoryV1")> _
    Public Class SalesDataOrderExtensionInterface
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        ''' <summary>
        ''' Nothing by default, so no shippingAssignments element is written. An empty array writes
        ''' the element with no children.
        ''' </summary>
        Private shippingAssignmentsField As SalesDataShippingAssignmentInterface()

        <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0), _
         System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> _
        Public Property shippingAssignments() As SalesDataShippingAssignmentInterface()
            Get
                Return Me.shippingAssignmentsField
            End Get
            Set(value As SalesDataShippingAssignmentInterface())
                Me.shippingAssignmentsField = value
                Me.RaisePropertyChanged("shippingAssignments")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Has no serialized members. An instance writes as an empty element, and any children that are
    ''' read are skipped.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=salesOrderRepositoryV1")> _
    Public Class SalesDataOrderItemExtensionInterface
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Body of a list request. Its only child is searchCriteria, and all paging and filtering
    ''' travels inside that object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=salesOrderRepositoryV1")> _
    Public Class SalesOrderRepositoryV1GetListRequest
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        ''' <summary>
        ''' Stays Nothing until assigned. In that case the searchCriteria element is left out and
        ''' the request carries no criteria.
        ''' </summary>
        Private searchCriteriaField As FrameworkSearchCriteriaInterface

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property searchCriteria() As FrameworkSearchCriteriaInterface
            Get
                Return Me.searchCriteriaField
            End Get
            Set(value As FrameworkSearchCriteriaInterface)
                Me.searchCriteriaField = value
                Me.RaisePropertyChanged("searchCriteria")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Body of a get request. It carries the order id as its single child element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=salesOrderRepositoryV1")> _
    Public Class SalesOrderRepositoryV1GetRequest
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        ''' <summary>
        ''' Has no Specified flag, so id is always written. A request whose id was never set sends
        ''' 0.
        ''' </summary>
        Private idField As Integer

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

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Body of a get response. It holds the order under a result element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=salesOrderRepositoryV1")> _
    Public Class SalesOrderRepositoryV1GetResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        ''' <summary>
        ''' Nothing when the reply contains no result element. Check it before reading order fields.
        ''' </summary>
        Private resultField As SalesDataOrderInterface

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property result() As SalesDataOrderInterface
            Get
                Return Me.resultField
            End Get
            Set(value As SalesDataOrderInterface)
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
    ''' Request message for the get call. It is unwrapped, so the get request object is written as
    ''' the body element itself.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=False), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Class salesOrderRepositoryV1GetRequest1

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://shop.example/default/soap/default?services=salesOrderRepositoryV1", Order:=0)> _
        Public salesOrderRepositoryV1GetRequest As SalesOrderRepositoryV1GetRequest

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal salesOrderRepositoryV1GetRequest As SalesOrderRepositoryV1GetRequest)
            MyBase.New()
            ' Stores the get request by reference as the only body member.
            Me.salesOrderRepositoryV1GetRequest = salesOrderRepositoryV1GetRequest
        End Sub
    End Class


    ''' <summary>
    ''' Response message for the get call. The body element maps onto its single member, which stays
    ''' Nothing if the names do not match.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=False), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Class salesOrderRepositoryV1GetResponse1

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://shop.example/default/soap/default?services=salesOrderRepositoryV1", Order:=0)> _
        Public salesOrderRepositoryV1GetResponse As SalesOrderRepositoryV1GetResponse

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal salesOrderRepositoryV1GetResponse As SalesOrderRepositoryV1GetResponse)
            MyBase.New()
            Me.salesOrderRepositoryV1GetResponse = salesOrderRepositoryV1GetResponse
        End Sub
    End Class

    ''' <summary>
    ''' One filter condition made of three strings, written as field, value and conditionType in
    ''' Order 0 to 2. The strings are sent exactly as given, and nothing here checks them against
    ''' allowed fields or condition types.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=salesOrderRepositoryV1")> _
    Public Class FrameworkFilter
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        ''' <summary>
        ''' A Nothing string leaves out its element entirely, while an empty string writes an empty
        ''' element. The service therefore sees these two cases differently.
        ''' </summary>
        Private fieldField As String
        Private valueField As String
        Private conditionTypeField As String

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property field() As String
            Get
                Return Me.fieldField
            End Get
            Set(value As String)
                Me.fieldField = value
                Me.RaisePropertyChanged("field")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
        Public Property value() As String
            Get
                Return Me.valueField
            End Get
            Set(value As String)
                ' Inside this setter the name value refers to the setter parameter, not the
                ' property. The assignment therefore stores the incoming string and does not read
                ' the property back.
                Me.valueField = value
                Me.RaisePropertyChanged("value")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)> _
        Public Property conditionType() As String
            Get
                Return Me.conditionTypeField
            End Get
            Set(value As String)
                Me.conditionTypeField = value
                Me.RaisePropertyChanged("conditionType")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
