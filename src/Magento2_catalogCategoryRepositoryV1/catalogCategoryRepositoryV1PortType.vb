' Declares the SOAP contract for reading, saving and deleting catalog categories through a remote
' store's web service. Each operation sends one wrapper request message and receives one wrapper
' response message, both serialized with XmlSerializer. When the server returns a fault whose
' detail is a GenericFault, the caller gets it as a typed fault exception. The three operations
' share no state and need no call order.
Namespace Magento2_catalogCategoryRepositoryV1
    
    ''' <summary>
    ''' The Namespace must match the service's XML namespace, and ConfigurationName must match the
    ''' contract name used in endpoint configuration, or messages and config will not bind to this
    ''' interface.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="https://shop.example/default/soap/default?services=catalogCateg"& _ 
        "oryRepositoryV1", ConfigurationName:="Magento2_catalogCategoryRepositoryV1.catalogCategoryRepositoryV1PortType")>  _
    Public Interface catalogCategoryRepositoryV1PortType
        
        ''' <summary>
        ''' ReplyAction "*" accepts a reply with any action header, so only the request Action has
        ''' to match the operation name the server routes on.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="catalogCategoryRepositoryV1DeleteByIdentifier", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(GenericFault), Action:="catalogCategoryRepositoryV1DeleteByIdentifier", Name:="GenericFault"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function catalogCategoryRepositoryV1DeleteByIdentifier(ByVal request As catalogCategoryRepositoryV1DeleteByIdentifierRequest1) As catalogCategoryRepositoryV1DeleteByIdentifierResponse1
        
        <System.ServiceModel.OperationContractAttribute(Action:="catalogCategoryRepositoryV1Get", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(GenericFault), Action:="catalogCategoryRepositoryV1Get", Name:="GenericFault"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function catalogCategoryRepositoryV1Get(ByVal request As catalogCategoryRepositoryV1GetRequest1) As catalogCategoryRepositoryV1GetResponse1
        
        <System.ServiceModel.OperationContractAttribute(Action:="catalogCategoryRepositoryV1Save", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(GenericFault), Action:="catalogCategoryRepositoryV1Save", Name:="GenericFault"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function catalogCategoryRepositoryV1Save(ByVal request As catalogCategoryRepositoryV1SaveRequest1) As catalogCategoryRepositoryV1SaveResponse1
    End Interface
End Namespace
