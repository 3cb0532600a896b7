' Declares the client-side WCF contract for a SOAP service with two read operations: one returns
' information for many countries and one returns it for a single country. A channel or client
' proxy built on this interface sends each request object as a SOAP message tagged with that
' operation's Action string, and returns the matching response object. The calls share no
' client-side state and need no set order.
Option Strict Off
Option Explicit On

Imports System
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace Magento2_directoryCountry
    
    ''' <summary>
    ''' The endpoint's contract setting in configuration must equal ConfigurationName, and Namespace
    ''' sets the XML namespace of the contract and its messages.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="https://store.example/default/soap/default?services=directoryCountryInform"& _ 
        "ationAcquirerV1", ConfigurationName:="Magento2_directoryCountry.directoryCountryInformationAcquirerV1PortType")>  _
    Public Interface directoryCountryInformationAcquirerV1PortType
        
        <System.ServiceModel.OperationContractAttribute(Action:="directoryCountryInformationAcquirerV1GetCountriesInfo", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(GenericFault), Action:="directoryCountryInformationAcquirerV1GetCountriesInfo", Name:="GenericFault")>  _
        Function directoryCountryInformationAcquirerV1GetCountriesInfo(ByVal request As directoryCountryInformationAcquirerV1GetCountriesInfoRequest1) As directoryCountryInformationAcquirerV1GetCountriesInfoResponse1
        
        <System.ServiceModel.OperationContractAttribute(Action:="directoryCountryInformationAcquirerV1GetCountryInfo", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(GenericFault), Action:="directoryCountryInformationAcquirerV1GetCountryInfo", Name:="GenericFault")>  _
        Function directoryCountryInformationAcquirerV1GetCountryInfo(ByVal request As directoryCountryInformationAcquirerV1GetCountryInfoRequest1) As directoryCountryInformationAcquirerV1GetCountryInfoResponse1
    End Interface
    
End Namespace
