' Declares the client-side WCF contract for the shop's category-link SOAP service, with a save
' operation and a delete-by-ids operation. Each call sends one request wrapper and receives one
' response wrapper through XmlSerializer, and server errors arrive as a GenericFault fault.
Option Strict On
Option Explicit On


Namespace Magento2_catalogCategoryLinkRepositoryV1
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="https://store.example/default/soap/default?services=catalogCategoryLi"& _ 
        "nkRepositoryV1", ConfigurationName:="Magento2_catalogCategoryLinkRepositoryV1.catalogCategoryLinkRepositoryV1P"& _ 
        "ortType")>  _
    Public Interface catalogCategoryLinkRepositoryV1PortType
        
        <System.ServiceModel.OperationContractAttribute(Action:="catalogCategoryLinkRepositoryV1Save", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(GenericFault), Action:="catalogCategoryLinkRepositoryV1Save", Name:="GenericFault"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function catalogCategoryLinkRepositoryV1Save(ByVal request As catalogCategoryLinkRepositoryV1SaveRequest1) As catalogCategoryLinkRepositoryV1SaveResponse1
        
        ''' <summary>
        ''' The Action string identifies the operation in the SOAP header and has to match the name
        ''' the service expects. A fault returned by the service is deserialized into GenericFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="catalogCategoryLinkRepositoryV1DeleteByIds", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(GenericFault), Action:="catalogCategoryLinkRepositoryV1DeleteByIds", Name:="GenericFault"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function catalogCategoryLinkRepositoryV1DeleteByIds(ByVal request As catalogCategoryLinkRepositoryV1DeleteByIdsRequest1) As catalogCategoryLinkRepositoryV1DeleteByIdsResponse1
    End Interface
    
End Namespace
