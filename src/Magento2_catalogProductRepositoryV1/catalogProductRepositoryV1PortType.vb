' Declares the SOAP contract for product records: saving, getting one product, listing products
' and deleting by ID. Unlike the other contracts in this document, each operation also lists
' ServiceKnownType entries. These name the six unwrapped request and response types of Get,
' GetList and DeleteById, so the serializer recognizes all of them whichever operation is called.
' Every call sends one request wrapper and receives one response wrapper, it may fail with a
' GenericFault detail, and the operations need no order.
Namespace Magento2_catalogProductRepositoryV1
    
    ''' <summary>
    ''' Namespace ties the contract to the service's XML namespace and ConfigurationName ties it to
    ''' endpoint configuration; both must match exactly.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="https://shop.example/default/soap/default?services=catalogProductR"& _ 
        "epositoryV1", ConfigurationName:="Magento2_catalogProductRepositoryV1.catalogProductRepositoryV1PortType")>  _
    Public Interface catalogProductRepositoryV1PortType
        
        ''' <summary>
        ''' Save lists the same six known types as each of the other three operations, in a
        ''' different order. A related type added here should be added to the other three as well,
        ''' so the lists stay equal.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="catalogProductRepositoryV1Save", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CatalogProductRepositoryV1DeleteByIdResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CatalogProductRepositoryV1GetResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CatalogProductRepositoryV1GetRequest)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CatalogProductRepositoryV1DeleteByIdRequest)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CatalogProductRepositoryV1GetListRequest)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CatalogProductRepositoryV1GetListResponse)),  _
         System.ServiceModel.FaultContractAttribute(GetType(GenericFault), Action:="catalogProductRepositoryV1Save", Name:="GenericFault"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function catalogProductRepositoryV1Save(ByVal request As catalogProductRepositoryV1SaveRequest1) As catalogProductRepositoryV1SaveResponse1
        
        ''' <summary>
        ''' DeleteById sends the wrapper type ending in 1. The
        ''' CatalogProductRepositoryV1DeleteByIdRequest listed as a known type is a separate class
        ''' with a different name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="catalogProductRepositoryV1DeleteById", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CatalogProductRepositoryV1GetResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CatalogProductRepositoryV1DeleteByIdRequest)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CatalogProductRepositoryV1GetListRequest)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CatalogProductRepositoryV1GetListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CatalogProductRepositoryV1GetRequest)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CatalogProductRepositoryV1DeleteByIdResponse)),  _
         System.ServiceModel.FaultContractAttribute(GetType(GenericFault), Action:="catalogProductRepositoryV1DeleteById", Name:="GenericFault"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function catalogProductRepositoryV1DeleteById(ByVal request As catalogProductRepositoryV1DeleteByIdRequest1) As catalogProductRepositoryV1DeleteByIdResponse1
        
        ''' <summary>
        ''' ReplyAction "*" accepts any reply action header, so only the request Action must match
        ''' the server's operation name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="catalogProductRepositoryV1GetList", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CatalogProductRepositoryV1DeleteByIdResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CatalogProductRepositoryV1GetListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CatalogProductRepositoryV1DeleteByIdRequest)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CatalogProductRepositoryV1GetListRequest)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CatalogProductRepositoryV1GetRequest)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CatalogProductRepositoryV1GetResponse)),  _
         System.ServiceModel.FaultContractAttribute(GetType(GenericFault), Action:="catalogProductRepositoryV1GetList", Name:="GenericFault"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function catalogProductRepositoryV1GetList(ByVal request As catalogProductRepositoryV1GetListRequest1) As catalogProductRepositoryV1GetListResponse1
        
        ''' <summary>
        ''' SupportFaults:=true makes XmlSerializer read the GenericFault detail instead of the
        ''' default fault serializer. The fault type must therefore stay serializable by
        ''' XmlSerializer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="catalogProductRepositoryV1Get", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CatalogProductRepositoryV1DeleteByIdResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CatalogProductRepositoryV1GetRequest)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CatalogProductRepositoryV1GetResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CatalogProductRepositoryV1DeleteByIdRequest)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CatalogProductRepositoryV1GetListRequest)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CatalogProductRepositoryV1GetListResponse)),  _
         System.ServiceModel.FaultContractAttribute(GetType(GenericFault), Action:="catalogProductRepositoryV1Get", Name:="GenericFault"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function catalogProductRepositoryV1Get(ByVal request As catalogProductRepositoryV1GetRequest1) As catalogProductRepositoryV1GetResponse1
    End Interface
End Namespace
