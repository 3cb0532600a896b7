Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Magento2_customerAccountManagementV1
    
    ''' <summary>
    ''' Client-side contract for the customer-account SOAP service; channels and generated clients
    ''' are built on this interface. ConfigurationName must equal the contract attribute of the
    ''' client endpoint in the application configuration. Renaming either side alone makes endpoint
    ''' lookup fail when the channel or client is created. Namespace is the XML namespace that
    ''' qualifies every request and response element. It has to stay exactly as the service's WSDL
    ''' states it, including the services query value, or the message bodies will not match what the
    ''' server expects. The string is broken across two lines with &amp; only for width; the joined
    ''' value is what takes effect. GeneratedCode marks this file as produced by the
    ''' service-reference tooling, so hand edits are replaced when the reference is updated. Option
    ''' Strict Off applies to the whole file, so implicit narrowing conversions compile without a
    ''' cast here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.ServiceModel.ServiceContractAttribute(Namespace:="https://shop.example/default/soap/default?services=customerAccountManag"& _ 
        "ementV1", ConfigurationName:="Magento2_customerAccountManagementV1.customerAccountManagementV1PortType")>  _
    Public Interface customerAccountManagementV1PortType
        
        ''' <summary>
        ''' Creates a customer account, and its attribute stack is the pattern that each operation
        ''' below repeats. SupportFaults:=true makes the XmlSerializer read the fault detail instead
        ''' of the data-contract serializer, so GenericFault has to stay serializable by the
        ''' XmlSerializer. The fault contract uses the same Action text as the operation, so the two
        ''' change together. Each ServiceKnownType entry names a type that the serializer may meet
        ''' where a base type is declared. A derived type that is not listed cannot be written or
        ''' read in that position.
        ''' </summary>
        <System.ServiceModel.FaultContractAttribute(GetType(Global.Magento2Sync.Magento2_customerAccountManagementV1.GenericFault), Action:="customerAccountManagementV1CreateAccount", Name:="GenericFault")>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CatalogDataProductAttributeMediaGalleryEntryInterface))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ActivateByIdRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ActivateByIdResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ActivateRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ActivateResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ChangePasswordByIdRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ChangePasswordByIdResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ValidateResetPasswordLinkTokenRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ValidateResetPasswordLinkTokenResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1InitiatePasswordResetRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1InitiatePasswordResetResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1GetConfirmationStatusRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1GetConfirmationStatusResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ResendConfirmationRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ResendConfirmationResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ValidateRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ValidateResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1IsReadonlyRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1IsReadonlyResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1IsEmailAvailableRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1IsEmailAvailableResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1GetDefaultBillingAddressRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1GetDefaultBillingAddressResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1GetDefaultShippingAddressRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1GetDefaultShippingAddressResponse))>  _
        <System.ServiceModel.OperationContractAttribute(Action:="customerAccountManagementV1CreateAccount", ReplyAction:="*")>  _
        <System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function customerAccountManagementV1CreateAccount(ByVal request As customerAccountManagementV1CreateAccountRequest1) As customerAccountManagementV1CreateAccountResponse1
        
        ''' <summary>
        ''' Activates an account selected by ID. It has the same fault, serializer and known-type
        ''' setup as the create operation, with its own Action string. The call is synchronous: it
        ''' blocks until the reply arrives or the binding's timeout expires, which then throws on
        ''' the calling thread. Keep this Action distinct from the Activate operation below, because
        ''' the action header alone tells the server which of the two is meant.
        ''' </summary>
        <System.ServiceModel.FaultContractAttribute(GetType(Global.Magento2Sync.Magento2_customerAccountManagementV1.GenericFault), Action:="customerAccountManagementV1ActivateById", Name:="GenericFault")>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CatalogDataProductAttributeMediaGalleryEntryInterface))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ActivateByIdRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ActivateByIdResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ActivateRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ActivateResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ChangePasswordByIdRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ChangePasswordByIdResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ValidateResetPasswordLinkTokenRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ValidateResetPasswordLinkTokenResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1InitiatePasswordResetRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1InitiatePasswordResetResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1GetConfirmationStatusRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1GetConfirmationStatusResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ResendConfirmationRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ResendConfirmationResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ValidateRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ValidateResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1IsReadonlyRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1IsReadonlyResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1IsEmailAvailableRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1IsEmailAvailableResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1GetDefaultBillingAddressRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1GetDefaultBillingAddressResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1GetDefaultShippingAddressRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1GetDefaultShippingAddressResponse))>  _
        <System.ServiceModel.OperationContractAttribute(Action:="customerAccountManagementV1ActivateById", ReplyAction:="*")>  _
        <System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function customerAccountManagementV1ActivateById(ByVal request As customerAccountManagementV1ActivateByIdRequest1) As customerAccountManagementV1ActivateByIdResponse1
        
        ''' <summary>
        ''' Activation operation paired with the ById variant above. The two differ in Action string
        ''' and wrapper types. If the two Action strings were swapped, the server would run the
        ''' other operation and the reply would not fit the expected response wrapper. A server-side
        ''' refusal arrives as a GenericFault, so the response type describes only the success case.
        ''' </summary>
        <System.ServiceModel.FaultContractAttribute(GetType(Global.Magento2Sync.Magento2_customerAccountManagementV1.GenericFault), Action:="customerAccountManagementV1Activate", Name:="GenericFault")>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CatalogDataProductAttributeMediaGalleryEntryInterface))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ActivateByIdRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ActivateByIdResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ActivateRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ActivateResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ChangePasswordByIdRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ChangePasswordByIdResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ValidateResetPasswordLinkTokenRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ValidateResetPasswordLinkTokenResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1InitiatePasswordResetRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1InitiatePasswordResetResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1GetConfirmationStatusRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1GetConfirmationStatusResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ResendConfirmationRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ResendConfirmationResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ValidateRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ValidateResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1IsReadonlyRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1IsReadonlyResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1IsEmailAvailableRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1IsEmailAvailableResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1GetDefaultBillingAddressRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1GetDefaultBillingAddressResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1GetDefaultShippingAddressRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1GetDefaultShippingAddressResponse))>  _
        <System.ServiceModel.OperationContractAttribute(Action:="customerAccountManagementV1Activate", ReplyAction:="*")>  _
        <System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function customerAccountManagementV1Activate(ByVal request As customerAccountManagementV1ActivateRequest1) As customerAccountManagementV1ActivateResponse1
        
        ''' <summary>
        ''' Changes a password for an account selected by ID. The request wrapper is serialized with
        ''' the XmlSerializer under the contract namespace, and whatever it holds travels in the
        ''' SOAP body. Any protection of that content depends on the transport and binding settings
        ''' in configuration, not on this interface. Failures surface as FaultException(Of
        ''' GenericFault) when the detail matches, otherwise as a plain FaultException.
        ''' </summary>
        <System.ServiceModel.FaultContractAttribute(GetType(Global.Magento2Sync.Magento2_customerAccountManagementV1.GenericFault), Action:="customerAccountManagementV1ChangePasswordById", Name:="GenericFault")>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CatalogDataProductAttributeMediaGalleryEntryInterface))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ActivateByIdRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ActivateByIdResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ActivateRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ActivateResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ChangePasswordByIdRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ChangePasswordByIdResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ValidateResetPasswordLinkTokenRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ValidateResetPasswordLinkTokenResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1InitiatePasswordResetRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1InitiatePasswordResetResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1GetConfirmationStatusRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1GetConfirmationStatusResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ResendConfirmationRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ResendConfirmationResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ValidateRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ValidateResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1IsReadonlyRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1IsReadonlyResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1IsEmailAvailableRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1IsEmailAvailableResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1GetDefaultBillingAddressRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1GetDefaultBillingAddressResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1GetDefaultShippingAddressRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1GetDefaultShippingAddressResponse))>  _
        <System.ServiceModel.OperationContractAttribute(Action:="customerAccountManagementV1ChangePasswordById", ReplyAction:="*")>  _
        <System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function customerAccountManagementV1ChangePasswordById(ByVal request As customerAccountManagementV1ChangePasswordByIdRequest1) As customerAccountManagementV1ChangePasswordByIdResponse1
        
        ''' <summary>
        ''' Validates a reset-password link token. The answer to whether the token is accepted comes
        ''' back in the response wrapper. A fault means the server raised an error rather than
        ''' returning a result, so treat the two outcomes separately. The attributes are the same as
        ''' on the other operations; only the Action and wrapper types differ.
        ''' </summary>
        <System.ServiceModel.FaultContractAttribute(GetType(Global.Magento2Sync.Magento2_customerAccountManagementV1.GenericFault), Action:="customerAccountManagementV1ValidateResetPasswordLinkToken", Name:="GenericFault")>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CatalogDataProductAttributeMediaGalleryEntryInterface))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ActivateByIdRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ActivateByIdResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ActivateRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ActivateResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ChangePasswordByIdRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ChangePasswordByIdResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ValidateResetPasswordLinkTokenRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ValidateResetPasswordLinkTokenResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1InitiatePasswordResetRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1InitiatePasswordResetResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1GetConfirmationStatusRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1GetConfirmationStatusResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ResendConfirmationRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ResendConfirmationResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ValidateRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ValidateResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1IsReadonlyRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1IsReadonlyResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1IsEmailAvailableRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1IsEmailAvailableResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1GetDefaultBillingAddressRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1GetDefaultBillingAddressResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1GetDefaultShippingAddressRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1GetDefaultShippingAddressResponse))>  _
        <System.ServiceModel.OperationContractAttribute(Action:="customerAccountManagementV1ValidateResetPasswordLinkToken", ReplyAction:="*")>  _
        <System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function customerAccountManagementV1ValidateResetPasswordLinkToken(ByVal request As customerAccountManagementV1ValidateResetPasswordLinkTokenRequest1) As customerAccountManagementV1ValidateResetPasswordLinkTokenResponse1
        
        ''' <summary>
        ''' Starts a password reset. One call is one request to the server, and nothing in this
        ''' contract retries it. A caller that retries after a timeout may reach the server twice,
        ''' because a timeout does not show whether the first request was processed. Faults follow
        ''' the same GenericFault rule as the rest of the contract.
        ''' </summary>
        <System.ServiceModel.FaultContractAttribute(GetType(Global.Magento2Sync.Magento2_customerAccountManagementV1.GenericFault), Action:="customerAccountManagementV1InitiatePasswordReset", Name:="GenericFault")>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CatalogDataProductAttributeMediaGalleryEntryInterface))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ActivateByIdRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ActivateByIdResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ActivateRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ActivateResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ChangePasswordByIdRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ChangePasswordByIdResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ValidateResetPasswordLinkTokenRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ValidateResetPasswordLinkTokenResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1InitiatePasswordResetRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1InitiatePasswordResetResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1GetConfirmationStatusRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1GetConfirmationStatusResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ResendConfirmationRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ResendConfirmationResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ValidateRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ValidateResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1IsReadonlyRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1IsReadonlyResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1IsEmailAvailableRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1IsEmailAvailableResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1GetDefaultBillingAddressRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1GetDefaultBillingAddressResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1GetDefaultShippingAddressRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1GetDefaultShippingAddressResponse))>  _
        <System.ServiceModel.OperationContractAttribute(Action:="customerAccountManagementV1InitiatePasswordReset", ReplyAction:="*")>  _
        <System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function customerAccountManagementV1InitiatePasswordReset(ByVal request As customerAccountManagementV1InitiatePasswordResetRequest1) As customerAccountManagementV1InitiatePasswordResetResponse1
        
        ''' <summary>
        ''' Reads the confirmation status of an account. The status comes back inside the response
        ''' wrapper, whose element names must match the server's reply, since ReplyAction "*" skips
        ''' any check of the reply action. Errors arrive as faults, not as a status value.
        ''' </summary>
        <System.ServiceModel.FaultContractAttribute(GetType(Global.Magento2Sync.Magento2_customerAccountManagementV1.GenericFault), Action:="customerAccountManagementV1GetConfirmationStatus", Name:="GenericFault")>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CatalogDataProductAttributeMediaGalleryEntryInterface))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ActivateByIdRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ActivateByIdResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ActivateRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ActivateResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ChangePasswordByIdRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ChangePasswordByIdResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ValidateResetPasswordLinkTokenRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ValidateResetPasswordLinkTokenResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1InitiatePasswordResetRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1InitiatePasswordResetResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1GetConfirmationStatusRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1GetConfirmationStatusResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ResendConfirmationRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ResendConfirmationResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ValidateRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ValidateResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1IsReadonlyRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1IsReadonlyResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1IsEmailAvailableRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1IsEmailAvailableResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1GetDefaultBillingAddressRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1GetDefaultBillingAddressResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1GetDefaultShippingAddressRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1GetDefaultShippingAddressResponse))>  _
        <System.ServiceModel.OperationContractAttribute(Action:="customerAccountManagementV1GetConfirmationStatus", ReplyAction:="*")>  _
        <System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function customerAccountManagementV1GetConfirmationStatus(ByVal request As customerAccountManagementV1GetConfirmationStatusRequest1) As customerAccountManagementV1GetConfirmationStatusResponse1
        
        ''' <summary>
        ''' Asks the server to resend the account confirmation. Like the reset operation, each call
        ''' is a separate request, and a retry after a timeout can reach the server twice. The
        ''' Action string is the only selector the server uses, so it must match the WSDL entry
        ''' exactly.
        ''' </summary>
        <System.ServiceModel.FaultContractAttribute(GetType(Global.Magento2Sync.Magento2_customerAccountManagementV1.GenericFault), Action:="customerAccountManagementV1ResendConfirmation", Name:="GenericFault")>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CatalogDataProductAttributeMediaGalleryEntryInterface))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ActivateByIdRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ActivateByIdResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ActivateRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ActivateResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ChangePasswordByIdRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ChangePasswordByIdResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ValidateResetPasswordLinkTokenRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ValidateResetPasswordLinkTokenResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1InitiatePasswordResetRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1InitiatePasswordResetResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1GetConfirmationStatusRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1GetConfirmationStatusResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ResendConfirmationRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ResendConfirmationResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ValidateRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ValidateResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1IsReadonlyRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1IsReadonlyResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1IsEmailAvailableRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1IsEmailAvailableResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1GetDefaultBillingAddressRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1GetDefaultBillingAddressResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1GetDefaultShippingAddressRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1GetDefaultShippingAddressResponse))>  _
        <System.ServiceModel.OperationContractAttribute(Action:="customerAccountManagementV1ResendConfirmation", ReplyAction:="*")>  _
        <System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function customerAccountManagementV1ResendConfirmation(ByVal request As customerAccountManagementV1ResendConfirmationRequest1) As customerAccountManagementV1ResendConfirmationResponse1
        
        ''' <summary>
        ''' Validates customer data on the server. The outcome comes back in the response wrapper. A
        ''' fault, when raised, replaces the response entirely, so callers should not read a missing
        ''' response as a passed validation. The known-type list here is the same as elsewhere and
        ''' must be kept in step with the other operations.
        ''' </summary>
        <System.ServiceModel.FaultContractAttribute(GetType(Global.Magento2Sync.Magento2_customerAccountManagementV1.GenericFault), Action:="customerAccountManagementV1Validate", Name:="GenericFault")>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CatalogDataProductAttributeMediaGalleryEntryInterface))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ActivateByIdRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ActivateByIdResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ActivateRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ActivateResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ChangePasswordByIdRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ChangePasswordByIdResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ValidateResetPasswordLinkTokenRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ValidateResetPasswordLinkTokenResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1InitiatePasswordResetRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1InitiatePasswordResetResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1GetConfirmationStatusRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1GetConfirmationStatusResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ResendConfirmationRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ResendConfirmationResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ValidateRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ValidateResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1IsReadonlyRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1IsReadonlyResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1IsEmailAvailableRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1IsEmailAvailableResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1GetDefaultBillingAddressRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1GetDefaultBillingAddressResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1GetDefaultShippingAddressRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1GetDefaultShippingAddressResponse))>  _
        <System.ServiceModel.OperationContractAttribute(Action:="customerAccountManagementV1Validate", ReplyAction:="*")>  _
        <System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function customerAccountManagementV1Validate(ByVal request As customerAccountManagementV1ValidateRequest1) As customerAccountManagementV1ValidateResponse1
        
        ''' <summary>
        ''' Asks whether an account is read-only. The answer is a value inside the response wrapper.
        ''' A GenericFault means the question could not be answered, which is different from a
        ''' read-only result. The Action string, the fault Action and the operation name all carry
        ''' the same text and must change together.
        ''' </summary>
        <System.ServiceModel.FaultContractAttribute(GetType(Global.Magento2Sync.Magento2_customerAccountManagementV1.GenericFault), Action:="customerAccountManagementV1IsReadonly", Name:="GenericFault")>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CatalogDataProductAttributeMediaGalleryEntryInterface))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ActivateByIdRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ActivateByIdResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ActivateRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ActivateResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ChangePasswordByIdRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ChangePasswordByIdResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ValidateResetPasswordLinkTokenRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ValidateResetPasswordLinkTokenResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1InitiatePasswordResetRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1InitiatePasswordResetResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1GetConfirmationStatusRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1GetConfirmationStatusResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ResendConfirmationRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ResendConfirmationResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ValidateRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ValidateResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1IsReadonlyRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1IsReadonlyResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1IsEmailAvailableRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1IsEmailAvailableResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1GetDefaultBillingAddressRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1GetDefaultBillingAddressResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1GetDefaultShippingAddressRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1GetDefaultShippingAddressResponse))>  _
        <System.ServiceModel.OperationContractAttribute(Action:="customerAccountManagementV1IsReadonly", ReplyAction:="*")>  _
        <System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function customerAccountManagementV1IsReadonly(ByVal request As customerAccountManagementV1IsReadonlyRequest1) As customerAccountManagementV1IsReadonlyResponse1
        
        ''' <summary>
        ''' Checks whether an e-mail address is free. The result reflects the server's state at the
        ''' moment of the call. Between this check and a later create call another request can take
        ''' the address, so the create operation can still fail with a fault. Errors here arrive as
        ''' faults, not as an unavailable result.
        ''' </summary>
        <System.ServiceModel.FaultContractAttribute(GetType(Global.Magento2Sync.Magento2_customerAccountManagementV1.GenericFault), Action:="customerAccountManagementV1IsEmailAvailable", Name:="GenericFault")>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CatalogDataProductAttributeMediaGalleryEntryInterface))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ActivateByIdRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ActivateByIdResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ActivateRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ActivateResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ChangePasswordByIdRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ChangePasswordByIdResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ValidateResetPasswordLinkTokenRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ValidateResetPasswordLinkTokenResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1InitiatePasswordResetRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1InitiatePasswordResetResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1GetConfirmationStatusRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1GetConfirmationStatusResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ResendConfirmationRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ResendConfirmationResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ValidateRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ValidateResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1IsReadonlyRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1IsReadonlyResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1IsEmailAvailableRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1IsEmailAvailableResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1GetDefaultBillingAddressRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1GetDefaultBillingAddressResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1GetDefaultShippingAddressRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1GetDefaultShippingAddressResponse))>  _
        <System.ServiceModel.OperationContractAttribute(Action:="customerAccountManagementV1IsEmailAvailable", ReplyAction:="*")>  _
        <System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function customerAccountManagementV1IsEmailAvailable(ByVal request As customerAccountManagementV1IsEmailAvailableRequest1) As customerAccountManagementV1IsEmailAvailableResponse1
        
        ''' <summary>
        ''' Reads a customer's default billing address. This operation has the same shape as the
        ''' shipping-address one below, and only the Action string and wrapper types tell them
        ''' apart. Changing one Action string without the other sends the call to the wrong
        ''' operation, or fails when the reply is read into the wrong wrapper.
        ''' </summary>
        <System.ServiceModel.FaultContractAttribute(GetType(Global.Magento2Sync.Magento2_customerAccountManagementV1.GenericFault), Action:="customerAccountManagementV1GetDefaultBillingAddress", Name:="GenericFault")>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CatalogDataProductAttributeMediaGalleryEntryInterface))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ActivateByIdRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ActivateByIdResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ActivateRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ActivateResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ChangePasswordByIdRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ChangePasswordByIdResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ValidateResetPasswordLinkTokenRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ValidateResetPasswordLinkTokenResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1InitiatePasswordResetRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1InitiatePasswordResetResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1GetConfirmationStatusRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1GetConfirmationStatusResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ResendConfirmationRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ResendConfirmationResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ValidateRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ValidateResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1IsReadonlyRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1IsReadonlyResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1IsEmailAvailableRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1IsEmailAvailableResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1GetDefaultBillingAddressRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1GetDefaultBillingAddressResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1GetDefaultShippingAddressRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1GetDefaultShippingAddressResponse))>  _
        <System.ServiceModel.OperationContractAttribute(Action:="customerAccountManagementV1GetDefaultBillingAddress", ReplyAction:="*")>  _
        <System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function customerAccountManagementV1GetDefaultBillingAddress(ByVal request As customerAccountManagementV1GetDefaultBillingAddressRequest1) As customerAccountManagementV1GetDefaultBillingAddressResponse1
        
        ''' <summary>
        ''' Reads a customer's default shipping address and is the counterpart of the billing
        ''' operation above. It uses the same fault handling and serializer setup as the rest of the
        ''' contract. The Action string must stay exactly as the WSDL gives it, because the server
        ''' dispatches on it.
        ''' </summary>
        <System.ServiceModel.FaultContractAttribute(GetType(Global.Magento2Sync.Magento2_customerAccountManagementV1.GenericFault), Action:="customerAccountManagementV1GetDefaultShippingAddress", Name:="GenericFault")>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CatalogDataProductAttributeMediaGalleryEntryInterface))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ActivateByIdRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ActivateByIdResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ActivateRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ActivateResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ChangePasswordByIdRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ChangePasswordByIdResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ValidateResetPasswordLinkTokenRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ValidateResetPasswordLinkTokenResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1InitiatePasswordResetRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1InitiatePasswordResetResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1GetConfirmationStatusRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1GetConfirmationStatusResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ResendConfirmationRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ResendConfirmationResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ValidateRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1ValidateResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1IsReadonlyRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1IsReadonlyResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1IsEmailAvailableRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1IsEmailAvailableResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1GetDefaultBillingAddressRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1GetDefaultBillingAddressResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1GetDefaultShippingAddressRequest))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(CustomerAccountManagementV1GetDefaultShippingAddressResponse))>  _
        <System.ServiceModel.OperationContractAttribute(Action:="customerAccountManagementV1GetDefaultShippingAddress", ReplyAction:="*")>  _
        <System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function customerAccountManagementV1GetDefaultShippingAddress(ByVal request As customerAccountManagementV1GetDefaultShippingAddressRequest1) As customerAccountManagementV1GetDefaultShippingAddressResponse1
        
    End Interface
    
End Namespace
