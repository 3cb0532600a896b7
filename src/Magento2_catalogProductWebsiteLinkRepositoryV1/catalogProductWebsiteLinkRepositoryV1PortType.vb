' Declares the SOAP contract for saving and deleting a link between a product and a website. Each
' call sends one request wrapper and receives one response wrapper through XmlSerializer, and a
' GenericFault detail from the server arrives as a typed fault exception.
Namespace Magento2_catalogProductWebsiteLinkRepositoryV1
    
    ''' <summary>
    ''' ConfigurationName is one string split across concatenations; its joined value must match the
    ''' name used in endpoint configuration.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="https://shop.example/default/soap/default?services=catalogProduct"& _ 
        "WebsiteLinkRepositoryV1", ConfigurationName:="Magento2_catalogProductWebsiteLinkRepositoryV1.catalogProductWebsiteLinkRepositoryV1Port"& _ 
        "Type")>  _
    Public Interface catalogProductWebsiteLinkRepositoryV1PortType
        
        <System.ServiceModel.OperationContractAttribute(Action:="catalogProductWebsiteLinkRepositoryV1Save", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(GenericFault), Action:="catalogProductWebsiteLinkRepositoryV1Save", Name:="GenericFault"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function catalogProductWebsiteLinkRepositoryV1Save(ByVal request As catalogProductWebsiteLinkRepositoryV1SaveRequest1) As catalogProductWebsiteLinkRepositoryV1SaveResponse1
        
        ''' <summary>
        ''' DeleteById and Save share no state through this contract, so they may be called in any
        ''' order.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="catalogProductWebsiteLinkRepositoryV1DeleteById", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(GenericFault), Action:="catalogProductWebsiteLinkRepositoryV1DeleteById", Name:="GenericFault"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function catalogProductWebsiteLinkRepositoryV1DeleteById(ByVal request As catalogProductWebsiteLinkRepositoryV1DeleteByIdRequest1) As catalogProductWebsiteLinkRepositoryV1DeleteByIdResponse1
    End Interface
End Namespace
