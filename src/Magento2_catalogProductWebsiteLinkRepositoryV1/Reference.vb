Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Magento2_catalogProductWebsiteLinkRepositoryV1
    ''' <summary>
    ''' Fault type for the website-link service. It declares no properties, so any child elements it
    ''' is read from are ignored.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogProductWebsiteLinkRepositoryV1")> _
    Public Class GenericFault
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class


    ''' <summary>
    ''' Message contract for the DeleteById call. IsWrapped False puts the body member directly into
    ''' the SOAP body, with no extra element named after this class. The client's DeleteById wrapper
    ''' creates an instance and fills the field before sending.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=False), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Class catalogProductWebsiteLinkRepositoryV1DeleteByIdRequest1

        ''' <summary>
        ''' The body member is a public field rather than a notifying property, so assigning it
        ''' raises no PropertyChanged. Order 0 places it first in the body, and it is the only part.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogProductWebsiteLinkRepositoryV1", Order:=0)> _
        Public catalogProductWebsiteLinkRepositoryV1DeleteByIdRequest As CatalogProductWebsiteLinkRepositoryV1DeleteByIdRequest

        ''' <summary>
        ''' The client wrapper uses this parameterless constructor, then assigns the field directly.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Convenience constructor that sets the body member in one step. It is equivalent to the
        ''' parameterless form followed by a field assignment.
        ''' </summary>
        Public Sub New(ByVal catalogProductWebsiteLinkRepositoryV1DeleteByIdRequest As CatalogProductWebsiteLinkRepositoryV1DeleteByIdRequest)
            MyBase.New()
            Me.catalogProductWebsiteLinkRepositoryV1DeleteByIdRequest = catalogProductWebsiteLinkRepositoryV1DeleteByIdRequest
        End Sub
    End Class


    ''' <summary>
    ''' Reply contract for DeleteById. The channel fills the field from the SOAP body, and the
    ''' client wrapper reads it back out.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=False), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Class catalogProductWebsiteLinkRepositoryV1DeleteByIdResponse1

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogProductWebsiteLinkRepositoryV1", Order:=0)> _
        Public catalogProductWebsiteLinkRepositoryV1DeleteByIdResponse As CatalogProductWebsiteLinkRepositoryV1DeleteByIdResponse

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal catalogProductWebsiteLinkRepositoryV1DeleteByIdResponse As CatalogProductWebsiteLinkRepositoryV1DeleteByIdResponse)
            MyBase.New()
            Me.catalogProductWebsiteLinkRepositoryV1DeleteByIdResponse = catalogProductWebsiteLinkRepositoryV1DeleteByIdResponse
        End Sub
    End Class


    ''' <summary>
    ''' WCF client for the website-link port type, exposing two operations, Save and DeleteById.
    ''' Each public wrapper builds a message contract, calls the Implements method through the
    ''' interface, and returns the unwrapped body.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")> _
    Public Class catalogProductWebsiteLinkRepositoryV1PortTypeClient
        Inherits System.ServiceModel.ClientBase(Of Magento2Sync.Magento2_catalogProductWebsiteLinkRepositoryV1.catalogProductWebsiteLinkRepositoryV1PortType)
        Implements Magento2Sync.Magento2_catalogProductWebsiteLinkRepositoryV1.catalogProductWebsiteLinkRepositoryV1PortType

        ''' <summary>
        ''' These constructors pass straight to ClientBase. Configuration-based forms read the
        ''' endpoint from the application configuration; the binding-and-address form reads none.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub

        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        ''' <summary>
        ''' The binding and address come from code alone. This suits callers that build the endpoint
        ''' at run time.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub

        ''' <summary>
        ''' Hidden from IntelliSense and named for the interface. It sends the Save contract over
        ''' MyBase.Channel, blocking until the reply arrives, and any fault or transport error
        ''' propagates as an exception.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function Magento2_catalogProductWebsiteLinkRepositoryV1_catalogProductWebsiteLinkRepositoryV1PortType_catalogProductWebsiteLinkRepositoryV1Save(ByVal request As Magento2Sync.Magento2_catalogProductWebsiteLinkRepositoryV1.catalogProductWebsiteLinkRepositoryV1SaveRequest1) As Magento2Sync.Magento2_catalogProductWebsiteLinkRepositoryV1.catalogProductWebsiteLinkRepositoryV1SaveResponse1 Implements Magento2Sync.Magento2_catalogProductWebsiteLinkRepositoryV1.catalogProductWebsiteLinkRepositoryV1PortType.catalogProductWebsiteLinkRepositoryV1Save
            Return MyBase.Channel.catalogProductWebsiteLinkRepositoryV1Save(request)
        End Function

        ''' <summary>
        ''' The caller hands in the plain Save request, and the wrapper takes care of the message
        ''' contract on both the request and the reply side.
        ''' </summary>
        Public Function catalogProductWebsiteLinkRepositoryV1Save(ByVal catalogProductWebsiteLinkRepositoryV1SaveRequest As Magento2Sync.Magento2_catalogProductWebsiteLinkRepositoryV1.CatalogProductWebsiteLinkRepositoryV1SaveRequest) As Magento2Sync.Magento2_catalogProductWebsiteLinkRepositoryV1.CatalogProductWebsiteLinkRepositoryV1SaveResponse
            Dim inValue As Magento2Sync.Magento2_catalogProductWebsiteLinkRepositoryV1.catalogProductWebsiteLinkRepositoryV1SaveRequest1 = New Magento2Sync.Magento2_catalogProductWebsiteLinkRepositoryV1.catalogProductWebsiteLinkRepositoryV1SaveRequest1()
            inValue.catalogProductWebsiteLinkRepositoryV1SaveRequest = catalogProductWebsiteLinkRepositoryV1SaveRequest
            ' Casting Me to the port type interface is how the call reaches the long-named
            ' Implements method. No member with the short name accepts this contract type.
            Dim retVal As Magento2Sync.Magento2_catalogProductWebsiteLinkRepositoryV1.catalogProductWebsiteLinkRepositoryV1SaveResponse1 = CType(Me, Magento2Sync.Magento2_catalogProductWebsiteLinkRepositoryV1.catalogProductWebsiteLinkRepositoryV1PortType).catalogProductWebsiteLinkRepositoryV1Save(inValue)
            ' The returned CatalogProductWebsiteLinkRepositoryV1SaveResponse declares no
            ' properties and carries no data. A failed call shows up as an exception from the
            ' channel, not through this value.
            Return retVal.catalogProductWebsiteLinkRepositoryV1SaveResponse
        End Function

        ''' <summary>
        ''' Sends the DeleteById contract over the channel, with the same blocking behaviour and
        ''' unhandled exceptions as Save.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function Magento2_catalogProductWebsiteLinkRepositoryV1_catalogProductWebsiteLinkRepositoryV1PortType_catalogProductWebsiteLinkRepositoryV1DeleteById(ByVal request As Magento2Sync.Magento2_catalogProductWebsiteLinkRepositoryV1.catalogProductWebsiteLinkRepositoryV1DeleteByIdRequest1) As Magento2Sync.Magento2_catalogProductWebsiteLinkRepositoryV1.catalogProductWebsiteLinkRepositoryV1DeleteByIdResponse1 Implements Magento2Sync.Magento2_catalogProductWebsiteLinkRepositoryV1.catalogProductWebsiteLinkRepositoryV1PortType.catalogProductWebsiteLinkRepositoryV1DeleteById
            Return MyBase.Channel.catalogProductWebsiteLinkRepositoryV1DeleteById(request)
        End Function

        ''' <summary>
        ''' Wraps the caller's CatalogProductWebsiteLinkRepositoryV1DeleteByIdRequest the same way
        ''' the Save wrapper does. The reply body returned to the caller declares no properties.
        ''' </summary>
        Public Function catalogProductWebsiteLinkRepositoryV1DeleteById(ByVal catalogProductWebsiteLinkRepositoryV1DeleteByIdRequest As Magento2Sync.Magento2_catalogProductWebsiteLinkRepositoryV1.CatalogProductWebsiteLinkRepositoryV1DeleteByIdRequest) As Magento2Sync.Magento2_catalogProductWebsiteLinkRepositoryV1.CatalogProductWebsiteLinkRepositoryV1DeleteByIdResponse
            Dim inValue As Magento2Sync.Magento2_catalogProductWebsiteLinkRepositoryV1.catalogProductWebsiteLinkRepositoryV1DeleteByIdRequest1 = New Magento2Sync.Magento2_catalogProductWebsiteLinkRepositoryV1.catalogProductWebsiteLinkRepositoryV1DeleteByIdRequest1()
            inValue.catalogProductWebsiteLinkRepositoryV1DeleteByIdRequest = catalogProductWebsiteLinkRepositoryV1DeleteByIdRequest
            Dim retVal As Magento2Sync.Magento2_catalogProductWebsiteLinkRepositoryV1.catalogProductWebsiteLinkRepositoryV1DeleteByIdResponse1 = CType(Me, Magento2Sync.Magento2_catalogProductWebsiteLinkRepositoryV1.catalogProductWebsiteLinkRepositoryV1PortType).catalogProductWebsiteLinkRepositoryV1DeleteById(inValue)
            Return retVal.catalogProductWebsiteLinkRepositoryV1DeleteByIdResponse
        End Function
    End Class


    ''' <summary>
    ''' Request contract for Save, unwrapped like the DeleteById contract. The Save wrapper sets its
    ''' single body member before the call.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=False), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Class catalogProductWebsiteLinkRepositoryV1SaveRequest1

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogProductWebsiteLinkRepositoryV1", Order:=0)> _
        Public catalogProductWebsiteLinkRepositoryV1SaveRequest As CatalogProductWebsiteLinkRepositoryV1SaveRequest

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal catalogProductWebsiteLinkRepositoryV1SaveRequest As CatalogProductWebsiteLinkRepositoryV1SaveRequest)
            MyBase.New()
            Me.catalogProductWebsiteLinkRepositoryV1SaveRequest = catalogProductWebsiteLinkRepositoryV1SaveRequest
        End Sub
    End Class


    ''' <summary>
    ''' The channel populates this from the reply. The Save wrapper returns its field without
    ''' checking it for Nothing.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=False), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Class catalogProductWebsiteLinkRepositoryV1SaveResponse1

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogProductWebsiteLinkRepositoryV1", Order:=0)> _
        Public catalogProductWebsiteLinkRepositoryV1SaveResponse As CatalogProductWebsiteLinkRepositoryV1SaveResponse

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal catalogProductWebsiteLinkRepositoryV1SaveResponse As CatalogProductWebsiteLinkRepositoryV1SaveResponse)
            MyBase.New()
            Me.catalogProductWebsiteLinkRepositoryV1SaveResponse = catalogProductWebsiteLinkRepositoryV1SaveResponse
        End Sub
    End Class

    ''' <summary>
    ''' Parameters of the DeleteById call, sent as the body of
    ''' catalogProductWebsiteLinkRepositoryV1DeleteByIdRequest1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogProductWebsiteLinkRepositoryV1")> _
    Public Class CatalogProductWebsiteLinkRepositoryV1DeleteByIdRequest
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        Private skuField As String
        ''' <summary>
        ''' websiteId has no Specified companion, so it is always written. Forgetting to set it
        ''' sends 0.
        ''' </summary>
        Private websiteIdField As Integer

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property sku() As String
            Get
                Return Me.skuField
            End Get
            Set(value As String)
                Me.skuField = value
                Me.RaisePropertyChanged("sku")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
        Public Property websiteId() As Integer
            Get
                Return Me.websiteIdField
            End Get
            Set(value As Integer)
                Me.websiteIdField = value
                Me.RaisePropertyChanged("websiteId")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Reply body of DeleteById. With no properties, whatever the reply element contains is
    ''' discarded on reading.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogProductWebsiteLinkRepositoryV1")> _
    Public Class CatalogProductWebsiteLinkRepositoryV1DeleteByIdResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Body of the Save call. It holds exactly one link record, which is serialized as the
    ''' productWebsiteLink child element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogProductWebsiteLinkRepositoryV1")> _
    Public Class CatalogProductWebsiteLinkRepositoryV1SaveRequest
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        ''' <summary>
        ''' When the link is Nothing, the productWebsiteLink element is omitted and the request body
        ''' is empty.
        ''' </summary>
        Private productWebsiteLinkField As CatalogDataProductWebsiteLinkInterface

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property productWebsiteLink() As CatalogDataProductWebsiteLinkInterface
            Get
                Return Me.productWebsiteLinkField
            End Get
            Set(value As CatalogDataProductWebsiteLinkInterface)
                Me.productWebsiteLinkField = value
                Me.RaisePropertyChanged("productWebsiteLink")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Reply body of Save. It declares no properties, so a successful call yields an instance with
    ''' nothing to read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogProductWebsiteLinkRepositoryV1")> _
    Public Class CatalogProductWebsiteLinkRepositoryV1SaveResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' The link record nested in a Save request. It has the same two fields as the DeleteById
    ''' request but is a separate type, so one cannot be passed where the other is expected.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogProductWebsiteLinkRepositoryV1")> _
    Public Class CatalogDataProductWebsiteLinkInterface
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        Private skuField As String
        ''' <summary>
        ''' As in the DeleteById request, websiteId is written even when unset, as 0, because no
        ''' Specified flag controls it.
        ''' </summary>
        Private websiteIdField As Integer

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property sku() As String
            Get
                Return Me.skuField
            End Get
            Set(value As String)
                Me.skuField = value
                Me.RaisePropertyChanged("sku")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
        Public Property websiteId() As Integer
            Get
                Return Me.websiteIdField
            End Get
            Set(value As Integer)
                Me.websiteIdField = value
                Me.RaisePropertyChanged("websiteId")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
