' Declares the client-side WCF contract for a SOAP order repository with three operations: fetch
' one order, fetch a list of orders, and save an order. Each is a synchronous request/reply
' exchange serialized with XmlSerializer. A server-side GenericFault reaches the caller as
' FaultException(Of GenericFault). The contract keeps no state between calls, so no order of calls
' is required.
Option Strict Off
Option Explicit On

Imports System
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace Magento2_salesOrderRepositoryV1
    
    ''' <summary>
    ''' ConfigurationName ties this contract to the matching endpoint contract entry in
    ''' configuration.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="https://store.example/default/soap/default?services=salesOrderRepositoryV1"& _ 
        "", ConfigurationName:="Magento2_salesOrderRepositoryV1.salesOrderRepositoryV1PortType")>  _
    Public Interface salesOrderRepositoryV1PortType
        
        <System.ServiceModel.OperationContractAttribute(Action:="salesOrderRepositoryV1Get", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(GenericFault), Action:="salesOrderRepositoryV1Get", Name:="GenericFault")>  _
        Function salesOrderRepositoryV1Get(ByVal request As salesOrderRepositoryV1GetRequest1) As salesOrderRepositoryV1GetResponse1
        
        <System.ServiceModel.OperationContractAttribute(Action:="salesOrderRepositoryV1GetList", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(GenericFault), Action:="salesOrderRepositoryV1GetList", Name:="GenericFault")>  _
        Function salesOrderRepositoryV1GetList(ByVal request As salesOrderRepositoryV1GetListRequest1) As salesOrderRepositoryV1GetListResponse1
        
        ''' <summary>
        ''' Save is the only operation here that sends order data to be written. Like the two reads,
        ''' its result comes back in a response object, and its faults surface as GenericFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="salesOrderRepositoryV1Save", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(GenericFault), Action:="salesOrderRepositoryV1Save", Name:="GenericFault")>  _
        Function salesOrderRepositoryV1Save(ByVal request As salesOrderRepositoryV1SaveRequest1) As salesOrderRepositoryV1SaveResponse1
    End Interface
    
End Namespace
