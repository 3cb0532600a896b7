' Declares the client-side WCF contract for a SOAP service with a single operation that lists
' stores. A proxy implementing it sends one request object per call and returns one response
' object. A GenericFault from the server is raised as FaultException(Of GenericFault).
Option Strict Off
Option Explicit On

Imports System
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace Magento2_storeStoreRepositoryV1
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="https://store.example/default/soap/default?services=storeStoreRepositoryV1"& _ 
        "", ConfigurationName:="Magento2_storeStoreRepositoryV1.storeStoreRepositoryV1PortType")>  _
    Public Interface storeStoreRepositoryV1PortType
        
        ''' <summary>
        ''' ReplyAction "*" accepts a reply carrying any action header.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="storeStoreRepositoryV1GetList", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(GenericFault), Action:="storeStoreRepositoryV1GetList", Name:="GenericFault")>  _
        Function storeStoreRepositoryV1GetList(ByVal request As storeStoreRepositoryV1GetListRequest1) As storeStoreRepositoryV1GetListResponse1
    End Interface
    
End Namespace
