Option Strict On
Option Explicit On


Namespace Magento2_catalogCategoryManagementV1
    
    ''' <summary>
    ''' Generated WCF contract. ConfigurationName must match the endpoint contract name in the
    ''' config.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="https://store.example/default/soap/default?services=catalogCategoryMa"& _ 
        "nagementV1", ConfigurationName:="Magento2_catalogCategoryManagementV1.catalogCategoryManagementV1PortType")>  _
    Public Interface catalogCategoryManagementV1PortType
        
        ''' <summary>
        ''' Action strings must match the service WSDL. Service errors surface as a GenericFault
        ''' fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="catalogCategoryManagementV1GetTree", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(GenericFault), Action:="catalogCategoryManagementV1GetTree", Name:="GenericFault"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function catalogCategoryManagementV1GetTree(ByVal request As catalogCategoryManagementV1GetTreeRequest1) As catalogCategoryManagementV1GetTreeResponse1
        
        ''' <summary>
        ''' Declares the Move operation on the same pattern as GetTree: the caller passes a
        ''' catalogCategoryManagementV1MoveRequest1 wrapper and receives a
        ''' catalogCategoryManagementV1MoveResponse1. ReplyAction "*" lets WCF accept the reply
        ''' whatever its action header, so only the request Action has to match. SupportFaults:=True
        ''' makes the XmlSerializer, not the DataContractSerializer, read fault details, which is
        ''' how the GenericFault type gets filled from the SOAP fault. The fault Name sets the
        ''' detail element name WCF expects, so it must stay in step with the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="catalogCategoryManagementV1Move", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(GenericFault), Action:="catalogCategoryManagementV1Move", Name:="GenericFault"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function catalogCategoryManagementV1Move(ByVal request As catalogCategoryManagementV1MoveRequest1) As catalogCategoryManagementV1MoveResponse1
    End Interface
    
End Namespace
