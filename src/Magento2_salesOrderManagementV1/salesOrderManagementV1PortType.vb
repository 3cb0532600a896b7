' Declares the client-side WCF contract for a SOAP order-management service. Its operations read
' an order's status, cancel an order, send a notification, hold and release an order, and add or
' list comments. Every operation is a synchronous request/reply call that takes one request object
' and returns one response object, serialized with XmlSerializer. The operations share no
' client-side state, and the interface imposes no order of calls.
Option Strict Off
Option Explicit On

Imports System
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace Magento2_salesOrderManagementV1
    
    ''' <summary>
    ''' ConfigurationName must equal the contract name given by the endpoint in configuration, or
    ''' configuration-based endpoint lookup for this contract fails.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="https://store.example/default/soap/default?services=salesOrderManagementV1", ConfigurationName:="Magento2_salesOrderManagementV1.salesOrderManagementV1PortType")>  _
    Public Interface salesOrderManagementV1PortType
        
        ''' <summary>
        ''' The Action must match the SOAPAction the server dispatches on. ReplyAction "*" lets the
        ''' reply carry any action, so the reply's action header is not checked against a fixed
        ''' value.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="salesOrderManagementV1GetStatus", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(GenericFault), Action:="salesOrderManagementV1GetStatus", Name:="GenericFault")>  _
        Function salesOrderManagementV1GetStatus(ByVal request As salesOrderManagementV1GetStatusRequest1) As salesOrderManagementV1GetStatusResponse1
        
        ''' <summary>
        ''' SupportFaults=true makes XmlSerializer also handle the fault detail. A server fault
        ''' declared as GenericFault therefore reaches the caller as FaultException(Of GenericFault)
        ''' rather than a plain FaultException, and the same pattern repeats on every operation in
        ''' this interface.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="salesOrderManagementV1Cancel", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(GenericFault), Action:="salesOrderManagementV1Cancel", Name:="GenericFault")>  _
        Function salesOrderManagementV1Cancel(ByVal request As salesOrderManagementV1CancelRequest1) As salesOrderManagementV1CancelResponse1
        
        ''' <summary>
        ''' Each fault contract reuses its own operation's Action string, so a fault returned for
        ''' this call carries the same action as the request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="salesOrderManagementV1Notify", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(GenericFault), Action:="salesOrderManagementV1Notify", Name:="GenericFault")>  _
        Function salesOrderManagementV1Notify(ByVal request As salesOrderManagementV1NotifyRequest1) As salesOrderManagementV1NotifyResponse1
        
        <System.ServiceModel.OperationContractAttribute(Action:="salesOrderManagementV1Hold", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(GenericFault), Action:="salesOrderManagementV1Hold", Name:="GenericFault")>  _
        Function salesOrderManagementV1Hold(ByVal request As salesOrderManagementV1HoldRequest1) As salesOrderManagementV1HoldResponse1
        
        <System.ServiceModel.OperationContractAttribute(Action:="salesOrderManagementV1UnHold", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(GenericFault), Action:="salesOrderManagementV1UnHold", Name:="GenericFault")>  _
        Function salesOrderManagementV1UnHold(ByVal request As salesOrderManagementV1UnHoldRequest1) As salesOrderManagementV1UnHoldResponse1
        
        ''' <summary>
        ''' Dispatch relies on the Action string rather than the method name. The method can be
        ''' renamed freely, but changing the Action breaks the call unless the server's operation
        ''' changes with it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="salesOrderManagementV1AddComment", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(GenericFault), Action:="salesOrderManagementV1AddComment", Name:="GenericFault")>  _
        Function salesOrderManagementV1AddComment(ByVal request As salesOrderManagementV1AddCommentRequest1) As salesOrderManagementV1AddCommentResponse1
        
        <System.ServiceModel.OperationContractAttribute(Action:="salesOrderManagementV1GetCommentsList", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(GenericFault), Action:="salesOrderManagementV1GetCommentsList", Name:="GenericFault")>  _
        Function salesOrderManagementV1GetCommentsList(ByVal request As salesOrderManagementV1GetCommentsListRequest1) As salesOrderManagementV1GetCommentsListResponse1
    End Interface
    
End Namespace
