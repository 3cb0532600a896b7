' Declares the SOAP contract for the stock registry service: getting a stock item or stock status
' by SKU, updating a stock item by SKU, and listing low-stock items. Each call wraps its input in
' one request message type and returns one response message type, both handled by XmlSerializer.
' Every operation declares GenericFault, so a SOAP fault with that detail reaches the caller as a
' typed fault exception rather than an untyped one. No operation depends on another having been
' called first.
Namespace Magento2_catalogInventoryStockRegistryV1
    
    ''' <summary>
    ''' Changing Namespace breaks matching with the remote service's messages, and changing
    ''' ConfigurationName breaks lookup of this contract in endpoint configuration.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="https://shop.example/default/soap/default?services=catalogInventor"& _ 
        "yStockRegistryV1", ConfigurationName:="Magento2_catalogInventoryStockRegistryV1.catalogInventoryStockRegistryV1PortType")>  _
    Public Interface catalogInventoryStockRegistryV1PortType
        
        ''' <summary>
        ''' The Action string is sent as the SOAP action and must equal the name the server routes
        ''' on. The fault contract repeats the same Action, so the two strings have to change
        ''' together.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="catalogInventoryStockRegistryV1GetStockItemBySku", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(GenericFault), Action:="catalogInventoryStockRegistryV1GetStockItemBySku", Name:="GenericFault"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function catalogInventoryStockRegistryV1GetStockItemBySku(ByVal request As catalogInventoryStockRegistryV1GetStockItemBySkuRequest1) As catalogInventoryStockRegistryV1GetStockItemBySkuResponse1
        
        <System.ServiceModel.OperationContractAttribute(Action:="catalogInventoryStockRegistryV1UpdateStockItemBySku", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(GenericFault), Action:="catalogInventoryStockRegistryV1UpdateStockItemBySku", Name:="GenericFault"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function catalogInventoryStockRegistryV1UpdateStockItemBySku(ByVal request As catalogInventoryStockRegistryV1UpdateStockItemBySkuRequest1) As catalogInventoryStockRegistryV1UpdateStockItemBySkuResponse1
        
        ''' <summary>
        ''' SupportFaults:=true makes XmlSerializer, not the default fault serializer, read the
        ''' GenericFault detail for this call as well as for the request and response.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="catalogInventoryStockRegistryV1GetLowStockItems", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(GenericFault), Action:="catalogInventoryStockRegistryV1GetLowStockItems", Name:="GenericFault"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function catalogInventoryStockRegistryV1GetLowStockItems(ByVal request As catalogInventoryStockRegistryV1GetLowStockItemsRequest1) As catalogInventoryStockRegistryV1GetLowStockItemsResponse1
        
        <System.ServiceModel.OperationContractAttribute(Action:="catalogInventoryStockRegistryV1GetStockStatusBySku", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(GenericFault), Action:="catalogInventoryStockRegistryV1GetStockStatusBySku", Name:="GenericFault"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function catalogInventoryStockRegistryV1GetStockStatusBySku(ByVal request As catalogInventoryStockRegistryV1GetStockStatusBySkuRequest1) As catalogInventoryStockRegistryV1GetStockStatusBySkuResponse1
    End Interface
End Namespace
