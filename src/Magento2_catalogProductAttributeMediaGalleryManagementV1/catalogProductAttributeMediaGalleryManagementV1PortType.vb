' Declares the SOAP contract for a product's media gallery entries: getting one entry, listing all
' of them, and creating, updating and removing entries. Calls are independent: each takes a single
' request message and returns a single response message, and the contract holds nothing between
' calls. XmlSerializer handles both the messages and any GenericFault detail, which surfaces as a
' typed fault exception on the calling side.
Namespace Magento2_catalogProductAttributeMediaGalleryManagementV1
    
    ''' <summary>
    ''' ConfigurationName is split across concatenated string pieces only to keep lines short. The
    ''' joined value is the name that endpoint configuration must use.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="https://shop.example/default/soap/default?services=catalogProduct"& _ 
        "AttributeMediaGalleryManagementV1", ConfigurationName:="Magento2_catalogProductAttributeMediaGalleryManagementV1.catalogProductAttrib"& _ 
        "uteMediaGalleryManagementV1PortType")>  _
    Public Interface catalogProductAttributeMediaGalleryManagementV1PortType
        
        ''' <summary>
        ''' ReplyAction "*" lets the client accept the response whatever action header the server
        ''' puts on it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="catalogProductAttributeMediaGalleryManagementV1Get", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(GenericFault), Action:="catalogProductAttributeMediaGalleryManagementV1Get", Name:="GenericFault"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function catalogProductAttributeMediaGalleryManagementV1Get(ByVal request As catalogProductAttributeMediaGalleryManagementV1GetRequest1) As catalogProductAttributeMediaGalleryManagementV1GetResponse1
        
        ''' <summary>
        ''' Create, Update and Remove follow the same pattern as Get. The Action names the server
        ''' operation, and the fault contract reuses that string, so both must be edited together or
        ''' requests or faults stop mapping to this operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="catalogProductAttributeMediaGalleryManagementV1Create", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(GenericFault), Action:="catalogProductAttributeMediaGalleryManagementV1Create", Name:="GenericFault"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function catalogProductAttributeMediaGalleryManagementV1Create(ByVal request As catalogProductAttributeMediaGalleryManagementV1CreateRequest1) As catalogProductAttributeMediaGalleryManagementV1CreateResponse1
        
        <System.ServiceModel.OperationContractAttribute(Action:="catalogProductAttributeMediaGalleryManagementV1Update", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(GenericFault), Action:="catalogProductAttributeMediaGalleryManagementV1Update", Name:="GenericFault"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function catalogProductAttributeMediaGalleryManagementV1Update(ByVal request As catalogProductAttributeMediaGalleryManagementV1UpdateRequest1) As catalogProductAttributeMediaGalleryManagementV1UpdateResponse1
        
        <System.ServiceModel.OperationContractAttribute(Action:="catalogProductAttributeMediaGalleryManagementV1Remove", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(GenericFault), Action:="catalogProductAttributeMediaGalleryManagementV1Remove", Name:="GenericFault"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function catalogProductAttributeMediaGalleryManagementV1Remove(ByVal request As catalogProductAttributeMediaGalleryManagementV1RemoveRequest1) As catalogProductAttributeMediaGalleryManagementV1RemoveResponse1
        
        ''' <summary>
        ''' GetList has its own request and response wrapper types, separate from Get, so the two
        ''' calls are not interchangeable.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="catalogProductAttributeMediaGalleryManagementV1GetList", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(GenericFault), Action:="catalogProductAttributeMediaGalleryManagementV1GetList", Name:="GenericFault"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function catalogProductAttributeMediaGalleryManagementV1GetList(ByVal request As catalogProductAttributeMediaGalleryManagementV1GetListRequest1) As catalogProductAttributeMediaGalleryManagementV1GetListResponse1
    End Interface
End Namespace
