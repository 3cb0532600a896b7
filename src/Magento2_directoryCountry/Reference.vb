Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Magento2_directoryCountry
    ''' <summary>
    ''' Provides a client for a SOAP country-directory service. XML-serializable classes describe a
    ''' country and the request and reply bodies, and message-contract wrappers place each body
    ''' directly in a SOAP message. A ClientBase-derived client sends those messages. A caller
    ''' builds a plain request object and passes it to one of the client's short-named methods. That
    ''' method puts the request in its ...Request1 wrapper, calls the contract operation through the
    ''' interface, which forwards to the channel, and returns the body taken from the ...Response1
    ''' wrapper. Every data class raises PropertyChanged from its setters, so bound views see
    ''' changes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=directoryCountryInformationAcquirerV1")> _
    Public Class DirectoryDataCountryInformationInterface
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        ''' <summary>
        ''' Backing fields for the four serialized country values. Each stays Nothing until a setter
        ''' or the deserializer fills it. XmlSerializer omits a Nothing string element on write
        ''' instead of writing an empty one.
        ''' </summary>
        Private idField As String
        Private twoLetterAbbreviationField As String
        Private threeLetterAbbreviationField As String
        Private fullNameEnglishField As String

        ''' <summary>
        ''' Order 0 to 3 fixes the element sequence as id, twoLetterAbbreviation,
        ''' threeLetterAbbreviation, fullNameEnglish. Unqualified form means the child elements
        ''' carry no namespace. If a reply uses another order or qualifies these elements, the
        ''' deserializer may skip them and leave the matching fields Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property id() As String
            Get
                Return Me.idField
            End Get
            Set(value As String)
                ' The field is assigned before the event is raised, so a handler that reads the
                ' property sees the new value. The event is raised even when the value assigned
                ' equals the old one.
                Me.idField = value
                Me.RaisePropertyChanged("id")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
        Public Property twoLetterAbbreviation() As String
            Get
                Return Me.twoLetterAbbreviationField
            End Get
            Set(value As String)
                Me.twoLetterAbbreviationField = value
                Me.RaisePropertyChanged("twoLetterAbbreviation")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)> _
        Public Property threeLetterAbbreviation() As String
            Get
                Return Me.threeLetterAbbreviationField
            End Get
            Set(value As String)
                Me.threeLetterAbbreviationField = value
                Me.RaisePropertyChanged("threeLetterAbbreviation")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)> _
        Public Property fullNameEnglish() As String
            Get
                Return Me.fullNameEnglishField
            End Get
            Set(value As String)
                Me.fullNameEnglishField = value
                Me.RaisePropertyChanged("fullNameEnglish")
            End Set
        End Property

        ''' <summary>
        ''' The event is Nothing until a handler subscribes. VB's RaiseEvent checks for this and
        ''' does nothing when no handler is attached, so setters are safe to call during
        ''' deserialization.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected so that derived classes can signal their own properties. The name passed must
        ''' match the property name exactly, or binding code listening for that name will not
        ''' refresh.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Represents the service's fault detail type in the same XML namespace. It declares no data
    ''' members, so a fault detail read into it keeps none of the detail's content. It only carries
    ''' the change-notification plumbing shared by the other data classes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=directoryCountryInformationAcquirerV1")> _
    Public Class GenericFault
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class


    ''' <summary>
    ''' IsWrapped False makes the single body member the entire SOAP body, so the inner request
    ''' element is written straight under Body with no extra wrapper element. EditorBrowsable
    ''' Advanced hides this type from ordinary IntelliSense listings, because callers normally use
    ''' the client's short-named method instead.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=False), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Class directoryCountryInformationAcquirerV1GetCountriesInfoRequest1

        ''' <summary>
        ''' The namespace and Order 0 decide how this member's element is named and placed in the
        ''' body. The field is Nothing when the instance was created with the parameterless
        ''' constructor.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://shop.example/default/soap/default?services=directoryCountryInformationAcquirerV1", Order:=0)> _
        Public directoryCountryInformationAcquirerV1GetCountriesInfoRequest As DirectoryCountryInformationAcquirerV1GetCountriesInfoRequest

        ''' <summary>
        ''' The message serializer needs a parameterless constructor so it can create the instance
        ''' before filling the body member.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Stores the given reference as is, without a null check. The client's short-named method
        ''' uses the parameterless constructor and assigns the field instead.
        ''' </summary>
        Public Sub New(ByVal directoryCountryInformationAcquirerV1GetCountriesInfoRequest As DirectoryCountryInformationAcquirerV1GetCountriesInfoRequest)
            MyBase.New()
            Me.directoryCountryInformationAcquirerV1GetCountriesInfoRequest = directoryCountryInformationAcquirerV1GetCountriesInfoRequest
        End Sub
    End Class


    ''' <summary>
    ''' Unwrapped reply message for the many-countries operation. The channel deserializes the SOAP
    ''' body into its single member.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=False), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Class directoryCountryInformationAcquirerV1GetCountriesInfoResponse1

        ''' <summary>
        ''' Holds the deserialized reply body. The client's short-named method returns exactly this
        ''' reference, so Nothing here reaches the caller as Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://shop.example/default/soap/default?services=directoryCountryInformationAcquirerV1", Order:=0)> _
        Public directoryCountryInformationAcquirerV1GetCountriesInfoResponse As DirectoryCountryInformationAcquirerV1GetCountriesInfoResponse

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal directoryCountryInformationAcquirerV1GetCountriesInfoResponse As DirectoryCountryInformationAcquirerV1GetCountriesInfoResponse)
            MyBase.New()
            Me.directoryCountryInformationAcquirerV1GetCountriesInfoResponse = directoryCountryInformationAcquirerV1GetCountriesInfoResponse
        End Sub
    End Class


    ''' <summary>
    ''' Unwrapped request message for the single-country operation. It is shaped the same way as the
    ''' many-countries wrapper: its body member becomes the whole SOAP body.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=False), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Class directoryCountryInformationAcquirerV1GetCountryInfoRequest1

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://shop.example/default/soap/default?services=directoryCountryInformationAcquirerV1", Order:=0)> _
        Public directoryCountryInformationAcquirerV1GetCountryInfoRequest As DirectoryCountryInformationAcquirerV1GetCountryInfoRequest

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal directoryCountryInformationAcquirerV1GetCountryInfoRequest As DirectoryCountryInformationAcquirerV1GetCountryInfoRequest)
            MyBase.New()
            Me.directoryCountryInformationAcquirerV1GetCountryInfoRequest = directoryCountryInformationAcquirerV1GetCountryInfoRequest
        End Sub
    End Class


    ''' <summary>
    ''' Unwrapped reply message for the single-country operation. Its one member receives the
    ''' deserialized body.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=False), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Class directoryCountryInformationAcquirerV1GetCountryInfoResponse1

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://shop.example/default/soap/default?services=directoryCountryInformationAcquirerV1", Order:=0)> _
        Public directoryCountryInformationAcquirerV1GetCountryInfoResponse As DirectoryCountryInformationAcquirerV1GetCountryInfoResponse

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal directoryCountryInformationAcquirerV1GetCountryInfoResponse As DirectoryCountryInformationAcquirerV1GetCountryInfoResponse)
            MyBase.New()
            Me.directoryCountryInformationAcquirerV1GetCountryInfoResponse = directoryCountryInformationAcquirerV1GetCountryInfoResponse
        End Sub
    End Class


    ''' <summary>
    ''' Each instance owns one channel through ClientBase, which opens the channel on the first
    ''' call. Every operation is offered twice: once as a contract-interface implementation on
    ''' wrapper types, and once as a short-named method on plain body types that calls the first.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")> _
    Public Class directoryCountryInformationAcquirerV1PortTypeClient
        Inherits System.ServiceModel.ClientBase(Of Magento2Sync.Magento2_directoryCountry.directoryCountryInformationAcquirerV1PortType)
        Implements Magento2Sync.Magento2_directoryCountry.directoryCountryInformationAcquirerV1PortType

        ''' <summary>
        ''' Reads the endpoint for this contract from the application configuration. ClientBase
        ''' throws if the configuration holds no endpoint, or more than one, for the contract.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Selects a configured endpoint by its name, so that several endpoints for the same
        ''' contract can coexist.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub

        ''' <summary>
        ''' Uses the named configured endpoint but replaces its address with the given string. The
        ''' string must be a valid absolute URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        ''' <summary>
        ''' Needs no configuration: the binding and address given here fully define the endpoint.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub

        ''' <summary>
        ''' Implements the contract operation by passing the wrapper straight to ClientBase.Channel.
        ''' Communication errors and SOAP faults thrown by the channel reach the caller unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function Magento2_directoryCountry_directoryCountryInformationAcquirerV1PortType_directoryCountryInformationAcquirerV1GetCountriesInfo(ByVal request As Magento2Sync.Magento2_directoryCountry.directoryCountryInformationAcquirerV1GetCountriesInfoRequest1) As Magento2Sync.Magento2_directoryCountry.directoryCountryInformationAcquirerV1GetCountriesInfoResponse1 Implements Magento2Sync.Magento2_directoryCountry.directoryCountryInformationAcquirerV1PortType.directoryCountryInformationAcquirerV1GetCountriesInfo
            Return MyBase.Channel.directoryCountryInformationAcquirerV1GetCountriesInfo(request)
        End Function

        ''' <summary>
        ''' Worked trace: a DirectoryCountryInformationAcquirerV1GetCountriesInfoRequest is placed
        ''' in a new Request1 and sent through the interface call. The result array is then read
        ''' from the Response1 body. If the reply has no body element, this returns Nothing rather
        ''' than throwing.
        ''' </summary>
        Public Function directoryCountryInformationAcquirerV1GetCountriesInfo(ByVal directoryCountryInformationAcquirerV1GetCountriesInfoRequest As Magento2Sync.Magento2_directoryCountry.DirectoryCountryInformationAcquirerV1GetCountriesInfoRequest) As Magento2Sync.Magento2_directoryCountry.DirectoryCountryInformationAcquirerV1GetCountriesInfoResponse
            Dim inValue As Magento2Sync.Magento2_directoryCountry.directoryCountryInformationAcquirerV1GetCountriesInfoRequest1 = New Magento2Sync.Magento2_directoryCountry.directoryCountryInformationAcquirerV1GetCountriesInfoRequest1()
            inValue.directoryCountryInformationAcquirerV1GetCountriesInfoRequest = directoryCountryInformationAcquirerV1GetCountriesInfoRequest
            ' The cast to the contract interface is needed because the implementing method has a
            ' different public name. Calling through the interface dispatches to the
            ' channel-forwarding method above.
            Dim retVal As Magento2Sync.Magento2_directoryCountry.directoryCountryInformationAcquirerV1GetCountriesInfoResponse1 = CType(Me, Magento2Sync.Magento2_directoryCountry.directoryCountryInformationAcquirerV1PortType).directoryCountryInformationAcquirerV1GetCountriesInfo(inValue)
            Return retVal.directoryCountryInformationAcquirerV1GetCountriesInfoResponse
        End Function

        ''' <summary>
        ''' Single-country counterpart of the forwarding method above. It passes the wrapper to the
        ''' channel and does nothing else.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function Magento2_directoryCountry_directoryCountryInformationAcquirerV1PortType_directoryCountryInformationAcquirerV1GetCountryInfo(ByVal request As Magento2Sync.Magento2_directoryCountry.directoryCountryInformationAcquirerV1GetCountryInfoRequest1) As Magento2Sync.Magento2_directoryCountry.directoryCountryInformationAcquirerV1GetCountryInfoResponse1 Implements Magento2Sync.Magento2_directoryCountry.directoryCountryInformationAcquirerV1PortType.directoryCountryInformationAcquirerV1GetCountryInfo
            Return MyBase.Channel.directoryCountryInformationAcquirerV1GetCountryInfo(request)
        End Function

        ''' <summary>
        ''' Wraps the plain request, sends it through the interface, and returns the body taken from
        ''' the reply wrapper. A reply with no body element yields Nothing.
        ''' </summary>
        Public Function directoryCountryInformationAcquirerV1GetCountryInfo(ByVal directoryCountryInformationAcquirerV1GetCountryInfoRequest As Magento2Sync.Magento2_directoryCountry.DirectoryCountryInformationAcquirerV1GetCountryInfoRequest) As Magento2Sync.Magento2_directoryCountry.DirectoryCountryInformationAcquirerV1GetCountryInfoResponse
            Dim inValue As Magento2Sync.Magento2_directoryCountry.directoryCountryInformationAcquirerV1GetCountryInfoRequest1 = New Magento2Sync.Magento2_directoryCountry.directoryCountryInformationAcquirerV1GetCountryInfoRequest1()
            inValue.directoryCountryInformationAcquirerV1GetCountryInfoRequest = directoryCountryInformationAcquirerV1GetCountryInfoRequest
            ' Goes through the interface for the same reason as the many-countries method: the
            ' implementing method carries a different public name.
            Dim retVal As Magento2Sync.Magento2_directoryCountry.directoryCountryInformationAcquirerV1GetCountryInfoResponse1 = CType(Me, Magento2Sync.Magento2_directoryCountry.directoryCountryInformationAcquirerV1PortType).directoryCountryInformationAcquirerV1GetCountryInfo(inValue)
            Return retVal.directoryCountryInformationAcquirerV1GetCountryInfoResponse
        End Function
    End Class

    ''' <summary>
    ''' Reply body for the single-country operation. It declares no data members, so nothing in the
    ''' reply body is mapped onto its fields. Callers receive only an instance that raises no
    ''' property events of its own.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=directoryCountryInformationAcquirerV1")> _
    Public Class DirectoryCountryInformationAcquirerV1GetCountryInfoResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Request body for the many-countries operation. It declares no data members, so serializing
    ''' it writes an empty request element in the SOAP body.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=directoryCountryInformationAcquirerV1")> _
    Public Class DirectoryCountryInformationAcquirerV1GetCountriesInfoRequest
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Reply body for the many-countries operation. It carries the list of countries as an array of
    ''' DirectoryDataCountryInformationInterface.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=directoryCountryInformationAcquirerV1")> _
    Public Class DirectoryCountryInformationAcquirerV1GetCountriesInfoResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        ''' <summary>
        ''' The deserializer leaves this Nothing when the result element is absent, and sets an
        ''' empty array when the element is present with no items. Callers should tell these two
        ''' cases apart before indexing.
        ''' </summary>
        Private resultField As DirectoryDataCountryInformationInterface()

        ''' <summary>
        ''' Serialized as a result element holding one item element per country, neither in a
        ''' namespace. IsNullable False means a Nothing entry in the array is skipped on write
        ''' instead of being written as a nil item.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0), _
         System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> _
        Public Property result() As DirectoryDataCountryInformationInterface()
            Get
                Return Me.resultField
            End Get
            Set(value As DirectoryDataCountryInformationInterface())
                ' Only replacing the whole array raises PropertyChanged. Changing one element
                ' inside the array raises nothing here, though each country object raises its own
                ' events when its properties change.
                Me.resultField = value
                Me.RaisePropertyChanged("result")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Request body for the single-country operation. It declares no data members, so the request
    ''' element it produces carries no child elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=directoryCountryInformationAcquirerV1")> _
    Public Class DirectoryCountryInformationAcquirerV1GetCountryInfoRequest
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
