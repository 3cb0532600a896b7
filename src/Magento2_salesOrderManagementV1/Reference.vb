' Declares the SOAP client side of an order-management service: a sort-order data type, two
' message-envelope types and a client class that sends calls over a WCF channel. Each public
' client method takes a plain request object and wraps it in an envelope whose only field is that
' request. It passes the envelope through the port-type interface to the channel that ClientBase
' creates, then unwraps the reply envelope and returns its inner response. FrameworkSortOrder
' raises PropertyChanged on every property set, and each serialized member's Order value fixes
' where its element appears in the XML.
Option Strict On
Option Explicit On


Namespace Magento2_salesOrderManagementV1
    
    ''' <summary>
    ''' Holds one sort criterion as a field name plus a direction, both free strings. Nothing here
    ''' checks that direction holds a recognized value, so whatever is set is serialized as is. The
    ''' XmlType namespace ties the element to the service's schema so XmlSerializer can read and
    ''' write it inside SOAP bodies.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.webstore.example/default/soap/default?services=salesOrderManagementV1")>  _
    Public Class FrameworkSortOrder
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for field. Writing it directly from inside the class would skip the
        ''' PropertyChanged notification that the setter raises.
        ''' </summary>
        Private fieldField As String
        
        Private directionField As String
        
        ''' <summary>
        ''' Order 0 puts field before direction in the XML. Unqualified means the child element is
        ''' written without the type's namespace, so changing the order or the form changes the XML
        ''' the service receives.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property field() As String
            Get
                Return Me.fieldField
            End Get
            Set
                ' The value is stored before the event is raised, so handlers that read field see
                ' the new value. The event fires on every set, even when the value is unchanged or
                ' null.
                Me.fieldField = value
                Me.RaisePropertyChanged("field")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1 keeps direction as the second child element, after field.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property direction() As String
            Get
                Return Me.directionField
            End Get
            Set
                Me.directionField = value
                Me.RaisePropertyChanged("direction")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The setters pass names that exactly match their property names, so renaming a property
        ''' means updating its string too. With no subscribers, RaiseEvent does nothing.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Envelope for the comments-list call. IsWrapped false means the SOAP body holds the inner
    ''' request element directly, without an extra element named after the operation, so this class
    ''' only carries that one body member.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class salesOrderManagementV1GetCommentsListRequest1
        
        ''' <summary>
        ''' The Order value and the service namespace decide how the single body part is named in
        ''' the outgoing message.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://shop.webstore.example/default/soap/default?services=salesOrderManagementV1", Order:=0)>  _
        Public salesOrderManagementV1GetCommentsListRequest As Magento2Sync.Magento2_salesOrderManagementV1.SalesOrderManagementV1GetCommentsListRequest
        
        ''' <summary>
        ''' The client's comments-list method uses this constructor and then assigns the field.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the request in one step. The client methods in this class do not call this
        ''' overload.
        ''' </summary>
        Public Sub New(ByVal salesOrderManagementV1GetCommentsListRequest As Magento2Sync.Magento2_salesOrderManagementV1.SalesOrderManagementV1GetCommentsListRequest)
            MyBase.New
            Me.salesOrderManagementV1GetCommentsListRequest = salesOrderManagementV1GetCommentsListRequest
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply counterpart of the request envelope. With IsWrapped false, the response element sits
    ''' directly in the SOAP body and maps to the single field below.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class salesOrderManagementV1GetCommentsListResponse1
        
        ''' <summary>
        ''' The field is matched by namespace and order when the reply body is read. The public
        ''' client method returns only this value.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://shop.webstore.example/default/soap/default?services=salesOrderManagementV1", Order:=0)>  _
        Public salesOrderManagementV1GetCommentsListResponse As Magento2Sync.Magento2_salesOrderManagementV1.SalesOrderManagementV1GetCommentsListResponse
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal salesOrderManagementV1GetCommentsListResponse As Magento2Sync.Magento2_salesOrderManagementV1.SalesOrderManagementV1GetCommentsListResponse)
            MyBase.New
            Me.salesOrderManagementV1GetCommentsListResponse = salesOrderManagementV1GetCommentsListResponse
        End Sub
    End Class
    
    ''' <summary>
    ''' Client for the order-management port. ClientBase supplies channel creation and lifetime. For
    ''' each operation, this class adds one interface method that forwards an envelope to the
    ''' channel and one public method that hides the envelope from callers.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class salesOrderManagementV1PortTypeClient
        Inherits System.ServiceModel.ClientBase(Of Magento2Sync.Magento2_salesOrderManagementV1.salesOrderManagementV1PortType)
        Implements Magento2Sync.Magento2_salesOrderManagementV1.salesOrderManagementV1PortType
        
        ''' <summary>
        ''' ClientBase reads the endpoint for this contract from application configuration. If there
        ''' is none, or more than one, it throws here rather than on the first call.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks a named endpoint element from configuration, for when several endpoints share this
        ''' contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Uses the named configuration for binding and behaviors but replaces its address with
        ''' remoteAddress. One config can then point at different hosts.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client entirely in code from a binding and an address, so no configuration
        ''' entry is needed.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Interface implementation for the status call. It hands the envelope unchanged to the
        ''' channel, which serializes it, sends it and waits for the reply. EditorBrowsable Advanced
        ''' hides it from completion lists so callers use the public method below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Magento2_salesOrderManagementV1_salesOrderManagementV1PortType_salesOrderManagementV1GetStatus(ByVal request As Magento2Sync.Magento2_salesOrderManagementV1.salesOrderManagementV1GetStatusRequest1) As Magento2Sync.Magento2_salesOrderManagementV1.salesOrderManagementV1GetStatusResponse1 Implements Magento2Sync.Magento2_salesOrderManagementV1.salesOrderManagementV1PortType.salesOrderManagementV1GetStatus
            Return MyBase.Channel.salesOrderManagementV1GetStatus(request)
        End Function
        
        ''' <summary>
        ''' Public entry point: builds a new envelope around the caller's request, sends it, and
        ''' returns only the inner response. No exception is caught, so SOAP faults and transport
        ''' errors reach the caller unchanged.
        ''' </summary>
        Public Function salesOrderManagementV1GetStatus(ByVal salesOrderManagementV1GetStatusRequest As Magento2Sync.Magento2_salesOrderManagementV1.SalesOrderManagementV1GetStatusRequest) As Magento2Sync.Magento2_salesOrderManagementV1.SalesOrderManagementV1GetStatusResponse
            Dim inValue As Magento2Sync.Magento2_salesOrderManagementV1.salesOrderManagementV1GetStatusRequest1 = New Magento2Sync.Magento2_salesOrderManagementV1.salesOrderManagementV1GetStatusRequest1()
            inValue.salesOrderManagementV1GetStatusRequest = salesOrderManagementV1GetStatusRequest
            ' The cast is required because the class implements the interface member under a
            ' longer name. On Me, this short name refers only to the public method taking the
            ' plain request, so the call would not reach the channel.
            Dim retVal As Magento2Sync.Magento2_salesOrderManagementV1.salesOrderManagementV1GetStatusResponse1 = CType(Me,Magento2Sync.Magento2_salesOrderManagementV1.salesOrderManagementV1PortType).salesOrderManagementV1GetStatus(inValue)
            ' Unwraps the reply: the envelope's single field is the value the caller sees.
            Return retVal.salesOrderManagementV1GetStatusResponse
        End Function
        
        ''' <summary>
        ''' Forwards the cancel envelope to the channel as is, hidden from completion lists like the
        ''' status forwarder.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Magento2_salesOrderManagementV1_salesOrderManagementV1PortType_salesOrderManagementV1Cancel(ByVal request As Magento2Sync.Magento2_salesOrderManagementV1.salesOrderManagementV1CancelRequest1) As Magento2Sync.Magento2_salesOrderManagementV1.salesOrderManagementV1CancelResponse1 Implements Magento2Sync.Magento2_salesOrderManagementV1.salesOrderManagementV1PortType.salesOrderManagementV1Cancel
            Return MyBase.Channel.salesOrderManagementV1Cancel(request)
        End Function
        
        ''' <summary>
        ''' Follows the same wrap, send through the interface, unwrap sequence as the status call,
        ''' using the cancel envelope types.
        ''' </summary>
        Public Function salesOrderManagementV1Cancel(ByVal salesOrderManagementV1CancelRequest As Magento2Sync.Magento2_salesOrderManagementV1.SalesOrderManagementV1CancelRequest) As Magento2Sync.Magento2_salesOrderManagementV1.SalesOrderManagementV1CancelResponse
            Dim inValue As Magento2Sync.Magento2_salesOrderManagementV1.salesOrderManagementV1CancelRequest1 = New Magento2Sync.Magento2_salesOrderManagementV1.salesOrderManagementV1CancelRequest1()
            inValue.salesOrderManagementV1CancelRequest = salesOrderManagementV1CancelRequest
            Dim retVal As Magento2Sync.Magento2_salesOrderManagementV1.salesOrderManagementV1CancelResponse1 = CType(Me,Magento2Sync.Magento2_salesOrderManagementV1.salesOrderManagementV1PortType).salesOrderManagementV1Cancel(inValue)
            Return retVal.salesOrderManagementV1CancelResponse
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Magento2_salesOrderManagementV1_salesOrderManagementV1PortType_salesOrderManagementV1Notify(ByVal request As Magento2Sync.Magento2_salesOrderManagementV1.salesOrderManagementV1NotifyRequest1) As Magento2Sync.Magento2_salesOrderManagementV1.salesOrderManagementV1NotifyResponse1 Implements Magento2Sync.Magento2_salesOrderManagementV1.salesOrderManagementV1PortType.salesOrderManagementV1Notify
            ' Sends the notify envelope on the shared channel of this client instance.
            Return MyBase.Channel.salesOrderManagementV1Notify(request)
        End Function
        
        ''' <summary>
        ''' Wraps the notify request, routes it through the interface cast to reach the forwarder
        ''' above, and returns the unwrapped response. Errors propagate uncaught.
        ''' </summary>
        Public Function salesOrderManagementV1Notify(ByVal salesOrderManagementV1NotifyRequest As Magento2Sync.Magento2_salesOrderManagementV1.SalesOrderManagementV1NotifyRequest) As Magento2Sync.Magento2_salesOrderManagementV1.SalesOrderManagementV1NotifyResponse
            Dim inValue As Magento2Sync.Magento2_salesOrderManagementV1.salesOrderManagementV1NotifyRequest1 = New Magento2Sync.Magento2_salesOrderManagementV1.salesOrderManagementV1NotifyRequest1()
            inValue.salesOrderManagementV1NotifyRequest = salesOrderManagementV1NotifyRequest
            Dim retVal As Magento2Sync.Magento2_salesOrderManagementV1.salesOrderManagementV1NotifyResponse1 = CType(Me,Magento2Sync.Magento2_salesOrderManagementV1.salesOrderManagementV1PortType).salesOrderManagementV1Notify(inValue)
            Return retVal.salesOrderManagementV1NotifyResponse
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Magento2_salesOrderManagementV1_salesOrderManagementV1PortType_salesOrderManagementV1Hold(ByVal request As Magento2Sync.Magento2_salesOrderManagementV1.salesOrderManagementV1HoldRequest1) As Magento2Sync.Magento2_salesOrderManagementV1.salesOrderManagementV1HoldResponse1 Implements Magento2Sync.Magento2_salesOrderManagementV1.salesOrderManagementV1PortType.salesOrderManagementV1Hold
            ' Sends the hold envelope on the channel without changing it.
            Return MyBase.Channel.salesOrderManagementV1Hold(request)
        End Function
        
        ''' <summary>
        ''' Hold call with the same envelope pattern. The caller supplies only the plain request and
        ''' never sees the envelope types.
        ''' </summary>
        Public Function salesOrderManagementV1Hold(ByVal salesOrderManagementV1HoldRequest As Magento2Sync.Magento2_salesOrderManagementV1.SalesOrderManagementV1HoldRequest) As Magento2Sync.Magento2_salesOrderManagementV1.SalesOrderManagementV1HoldResponse
            Dim inValue As Magento2Sync.Magento2_salesOrderManagementV1.salesOrderManagementV1HoldRequest1 = New Magento2Sync.Magento2_salesOrderManagementV1.salesOrderManagementV1HoldRequest1()
            inValue.salesOrderManagementV1HoldRequest = salesOrderManagementV1HoldRequest
            Dim retVal As Magento2Sync.Magento2_salesOrderManagementV1.salesOrderManagementV1HoldResponse1 = CType(Me,Magento2Sync.Magento2_salesOrderManagementV1.salesOrderManagementV1PortType).salesOrderManagementV1Hold(inValue)
            Return retVal.salesOrderManagementV1HoldResponse
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Magento2_salesOrderManagementV1_salesOrderManagementV1PortType_salesOrderManagementV1UnHold(ByVal request As Magento2Sync.Magento2_salesOrderManagementV1.salesOrderManagementV1UnHoldRequest1) As Magento2Sync.Magento2_salesOrderManagementV1.salesOrderManagementV1UnHoldResponse1 Implements Magento2Sync.Magento2_salesOrderManagementV1.salesOrderManagementV1PortType.salesOrderManagementV1UnHold
            ' Sends the unhold envelope on the channel without changing it.
            Return MyBase.Channel.salesOrderManagementV1UnHold(request)
        End Function
        
        ''' <summary>
        ''' Unhold call. It mirrors the hold method, differing only in the envelope types and the
        ''' interface member it reaches.
        ''' </summary>
        Public Function salesOrderManagementV1UnHold(ByVal salesOrderManagementV1UnHoldRequest As Magento2Sync.Magento2_salesOrderManagementV1.SalesOrderManagementV1UnHoldRequest) As Magento2Sync.Magento2_salesOrderManagementV1.SalesOrderManagementV1UnHoldResponse
            Dim inValue As Magento2Sync.Magento2_salesOrderManagementV1.salesOrderManagementV1UnHoldRequest1 = New Magento2Sync.Magento2_salesOrderManagementV1.salesOrderManagementV1UnHoldRequest1()
            inValue.salesOrderManagementV1UnHoldRequest = salesOrderManagementV1UnHoldRequest
            Dim retVal As Magento2Sync.Magento2_salesOrderManagementV1.salesOrderManagementV1UnHoldResponse1 = CType(Me,Magento2Sync.Magento2_salesOrderManagementV1.salesOrderManagementV1PortType).salesOrderManagementV1UnHold(inValue)
            Return retVal.salesOrderManagementV1UnHoldResponse
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Magento2_salesOrderManagementV1_salesOrderManagementV1PortType_salesOrderManagementV1AddComment(ByVal request As Magento2Sync.Magento2_salesOrderManagementV1.salesOrderManagementV1AddCommentRequest1) As Magento2Sync.Magento2_salesOrderManagementV1.salesOrderManagementV1AddCommentResponse1 Implements Magento2Sync.Magento2_salesOrderManagementV1.salesOrderManagementV1PortType.salesOrderManagementV1AddComment
            ' Sends the add-comment envelope on the channel without changing it.
            Return MyBase.Channel.salesOrderManagementV1AddComment(request)
        End Function
        
        ''' <summary>
        ''' Add-comment call. The request object is placed in the envelope by reference and sent as
        ''' is, with no checks here on its content.
        ''' </summary>
        Public Function salesOrderManagementV1AddComment(ByVal salesOrderManagementV1AddCommentRequest As Magento2Sync.Magento2_salesOrderManagementV1.SalesOrderManagementV1AddCommentRequest) As Magento2Sync.Magento2_salesOrderManagementV1.SalesOrderManagementV1AddCommentResponse
            Dim inValue As Magento2Sync.Magento2_salesOrderManagementV1.salesOrderManagementV1AddCommentRequest1 = New Magento2Sync.Magento2_salesOrderManagementV1.salesOrderManagementV1AddCommentRequest1()
            inValue.salesOrderManagementV1AddCommentRequest = salesOrderManagementV1AddCommentRequest
            Dim retVal As Magento2Sync.Magento2_salesOrderManagementV1.salesOrderManagementV1AddCommentResponse1 = CType(Me,Magento2Sync.Magento2_salesOrderManagementV1.salesOrderManagementV1PortType).salesOrderManagementV1AddComment(inValue)
            Return retVal.salesOrderManagementV1AddCommentResponse
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Magento2_salesOrderManagementV1_salesOrderManagementV1PortType_salesOrderManagementV1GetCommentsList(ByVal request As Magento2Sync.Magento2_salesOrderManagementV1.salesOrderManagementV1GetCommentsListRequest1) As Magento2Sync.Magento2_salesOrderManagementV1.salesOrderManagementV1GetCommentsListResponse1 Implements Magento2Sync.Magento2_salesOrderManagementV1.salesOrderManagementV1PortType.salesOrderManagementV1GetCommentsList
            ' Forwards the comments-list envelope defined at the top of this namespace to the
            ' channel.
            Return MyBase.Channel.salesOrderManagementV1GetCommentsList(request)
        End Function
        
        ''' <summary>
        ''' Comments-list call, using the two envelope classes declared above. Whatever sort and
        ''' filter data the request carries is serialized without local checks.
        ''' </summary>
        Public Function salesOrderManagementV1GetCommentsList(ByVal salesOrderManagementV1GetCommentsListRequest As Magento2Sync.Magento2_salesOrderManagementV1.SalesOrderManagementV1GetCommentsListRequest) As Magento2Sync.Magento2_salesOrderManagementV1.SalesOrderManagementV1GetCommentsListResponse
            Dim inValue As Magento2Sync.Magento2_salesOrderManagementV1.salesOrderManagementV1GetCommentsListRequest1 = New Magento2Sync.Magento2_salesOrderManagementV1.salesOrderManagementV1GetCommentsListRequest1()
            inValue.salesOrderManagementV1GetCommentsListRequest = salesOrderManagementV1GetCommentsListRequest
            Dim retVal As Magento2Sync.Magento2_salesOrderManagementV1.salesOrderManagementV1GetCommentsListResponse1 = CType(Me,Magento2Sync.Magento2_salesOrderManagementV1.salesOrderManagementV1PortType).salesOrderManagementV1GetCommentsList(inValue)
            Return retVal.salesOrderManagementV1GetCommentsListResponse
        End Function
    End Class
End Namespace
