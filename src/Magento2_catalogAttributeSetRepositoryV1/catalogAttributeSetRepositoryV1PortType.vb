' Declares the client-side WCF service contract for the shop's SOAP attribute-set repository, with
' list, get, delete-by-id and save operations. Each operation takes a single request wrapper
' object and returns a response wrapper, both serialized with XmlSerializer. A server error
' reaches the caller as a typed GenericFault fault. A client or channel built on this contract
' finds its endpoint settings through the ConfigurationName given on the interface.
Option Strict On
Option Explicit On


Namespace Magento2_catalogAttributeSetRepositoryV1
    
    ''' <summary>
    ''' The Namespace value has to equal the service's target namespace for the SOAP messages to be
    ''' read. ConfigurationName has to match the contract name used in the endpoint configuration.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="https://store.example/default/soap/default?services=catalogAttributeS"& _ 
        "etRepositoryV1", ConfigurationName:="Magento2_catalogAttributeSetRepositoryV1.catalogAttributeSetRepositoryV1P"& _ 
        "ortType")>  _
    Public Interface catalogAttributeSetRepositoryV1PortType
        
        ''' <summary>
        ''' Action is the SOAP action header sent with the call, and ReplyAction "*" accepts a reply
        ''' carrying any action. SupportFaults lets the XmlSerializer read the GenericFault detail
        ''' out of a SOAP fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="catalogAttributeSetRepositoryV1GetList", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(GenericFault), Action:="catalogAttributeSetRepositoryV1GetList", Name:="GenericFault"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function catalogAttributeSetRepositoryV1GetList(ByVal request As catalogAttributeSetRepositoryV1GetListRequest1) As catalogAttributeSetRepositoryV1GetListResponse1
        
        <System.ServiceModel.OperationContractAttribute(Action:="catalogAttributeSetRepositoryV1Get", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(GenericFault), Action:="catalogAttributeSetRepositoryV1Get", Name:="GenericFault"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function catalogAttributeSetRepositoryV1Get(ByVal request As catalogAttributeSetRepositoryV1GetRequest1) As catalogAttributeSetRepositoryV1GetResponse1
        
        <System.ServiceModel.OperationContractAttribute(Action:="catalogAttributeSetRepositoryV1DeleteById", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(GenericFault), Action:="catalogAttributeSetRepositoryV1DeleteById", Name:="GenericFault"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function catalogAttributeSetRepositoryV1DeleteById(ByVal request As catalogAttributeSetRepositoryV1DeleteByIdRequest1) As catalogAttributeSetRepositoryV1DeleteByIdResponse1
        
        <System.ServiceModel.OperationContractAttribute(Action:="catalogAttributeSetRepositoryV1Save", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(GenericFault), Action:="catalogAttributeSetRepositoryV1Save", Name:="GenericFault"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function catalogAttributeSetRepositoryV1Save(ByVal request As catalogAttributeSetRepositoryV1SaveRequest1) As catalogAttributeSetRepositoryV1SaveResponse1
    End Interface
    
End Namespace
