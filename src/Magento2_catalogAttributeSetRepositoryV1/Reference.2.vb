Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Magento2_catalogAttributeSetRepositoryV1
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogAttributeSetRepositoryV1")> _
    Public Class EavDataAttributeSetExtensionInterface
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogAttributeSetRepositoryV1")> _
    Public Class GenericFault
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class


    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")> _
    Public Class catalogAttributeSetRepositoryV1PortTypeClient
        Inherits System.ServiceModel.ClientBase(Of Magento2Sync.Magento2_catalogAttributeSetRepositoryV1.catalogAttributeSetRepositoryV1PortType)
        Implements Magento2Sync.Magento2_catalogAttributeSetRepositoryV1.catalogAttributeSetRepositoryV1PortType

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

        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function Magento2_catalogAttributeSetRepositoryV1_catalogAttributeSetRepositoryV1PortType_catalogAttributeSetRepositoryV1GetList(ByVal request As Magento2Sync.Magento2_catalogAttributeSetRepositoryV1.catalogAttributeSetRepositoryV1GetListRequest1) As Magento2Sync.Magento2_catalogAttributeSetRepositoryV1.catalogAttributeSetRepositoryV1GetListResponse1 Implements Magento2Sync.Magento2_catalogAttributeSetRepositoryV1.catalogAttributeSetRepositoryV1PortType.catalogAttributeSetRepositoryV1GetList
            Return MyBase.Channel.catalogAttributeSetRepositoryV1GetList(request)
        End Function

        Public Function catalogAttributeSetRepositoryV1GetList(ByVal catalogAttributeSetRepositoryV1GetListRequest As Magento2Sync.Magento2_catalogAttributeSetRepositoryV1.CatalogAttributeSetRepositoryV1GetListRequest) As Magento2Sync.Magento2_catalogAttributeSetRepositoryV1.CatalogAttributeSetRepositoryV1GetListResponse
            Dim inValue As Magento2Sync.Magento2_catalogAttributeSetRepositoryV1.catalogAttributeSetRepositoryV1GetListRequest1 = New Magento2Sync.Magento2_catalogAttributeSetRepositoryV1.catalogAttributeSetRepositoryV1GetListRequest1()
            inValue.catalogAttributeSetRepositoryV1GetListRequest = catalogAttributeSetRepositoryV1GetListRequest
            Dim retVal As Magento2Sync.Magento2_catalogAttributeSetRepositoryV1.catalogAttributeSetRepositoryV1GetListResponse1 = CType(Me, Magento2Sync.Magento2_catalogAttributeSetRepositoryV1.catalogAttributeSetRepositoryV1PortType).catalogAttributeSetRepositoryV1GetList(inValue)
            Return retVal.catalogAttributeSetRepositoryV1GetListResponse
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function Magento2_catalogAttributeSetRepositoryV1_catalogAttributeSetRepositoryV1PortType_catalogAttributeSetRepositoryV1Get(ByVal request As Magento2Sync.Magento2_catalogAttributeSetRepositoryV1.catalogAttributeSetRepositoryV1GetRequest1) As Magento2Sync.Magento2_catalogAttributeSetRepositoryV1.catalogAttributeSetRepositoryV1GetResponse1 Implements Magento2Sync.Magento2_catalogAttributeSetRepositoryV1.catalogAttributeSetRepositoryV1PortType.catalogAttributeSetRepositoryV1Get
            Return MyBase.Channel.catalogAttributeSetRepositoryV1Get(request)
        End Function

        Public Function catalogAttributeSetRepositoryV1Get(ByVal catalogAttributeSetRepositoryV1GetRequest As Magento2Sync.Magento2_catalogAttributeSetRepositoryV1.CatalogAttributeSetRepositoryV1GetRequest) As Magento2Sync.Magento2_catalogAttributeSetRepositoryV1.CatalogAttributeSetRepositoryV1GetResponse
            Dim inValue As Magento2Sync.Magento2_catalogAttributeSetRepositoryV1.catalogAttributeSetRepositoryV1GetRequest1 = New Magento2Sync.Magento2_catalogAttributeSetRepositoryV1.catalogAttributeSetRepositoryV1GetRequest1()
            inValue.catalogAttributeSetRepositoryV1GetRequest = catalogAttributeSetRepositoryV1GetRequest
            Dim retVal As Magento2Sync.Magento2_catalogAttributeSetRepositoryV1.catalogAttributeSetRepositoryV1GetResponse1 = CType(Me, Magento2Sync.Magento2_catalogAttributeSetRepositoryV1.catalogAttributeSetRepositoryV1PortType).catalogAttributeSetRepositoryV1Get(inValue)
            Return retVal.catalogAttributeSetRepositoryV1GetResponse
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function Magento2_catalogAttributeSetRepositoryV1_catalogAttributeSetRepositoryV1PortType_catalogAttributeSetRepositoryV1DeleteById(ByVal request As Magento2Sync.Magento2_catalogAttributeSetRepositoryV1.catalogAttributeSetRepositoryV1DeleteByIdRequest1) As Magento2Sync.Magento2_catalogAttributeSetRepositoryV1.catalogAttributeSetRepositoryV1DeleteByIdResponse1 Implements Magento2Sync.Magento2_catalogAttributeSetRepositoryV1.catalogAttributeSetRepositoryV1PortType.catalogAttributeSetRepositoryV1DeleteById
            Return MyBase.Channel.catalogAttributeSetRepositoryV1DeleteById(request)
        End Function

        Public Function catalogAttributeSetRepositoryV1DeleteById(ByVal catalogAttributeSetRepositoryV1DeleteByIdRequest As Magento2Sync.Magento2_catalogAttributeSetRepositoryV1.CatalogAttributeSetRepositoryV1DeleteByIdRequest) As Magento2Sync.Magento2_catalogAttributeSetRepositoryV1.CatalogAttributeSetRepositoryV1DeleteByIdResponse
            Dim inValue As Magento2Sync.Magento2_catalogAttributeSetRepositoryV1.catalogAttributeSetRepositoryV1DeleteByIdRequest1 = New Magento2Sync.Magento2_catalogAttributeSetRepositoryV1.catalogAttributeSetRepositoryV1DeleteByIdRequest1()
            inValue.catalogAttributeSetRepositoryV1DeleteByIdRequest = catalogAttributeSetRepositoryV1DeleteByIdRequest
            Dim retVal As Magento2Sync.Magento2_catalogAttributeSetRepositoryV1.catalogAttributeSetRepositoryV1DeleteByIdResponse1 = CType(Me, Magento2Sync.Magento2_catalogAttributeSetRepositoryV1.catalogAttributeSetRepositoryV1PortType).catalogAttributeSetRepositoryV1DeleteById(inValue)
            Return retVal.catalogAttributeSetRepositoryV1DeleteByIdResponse
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function Magento2_catalogAttributeSetRepositoryV1_catalogAttributeSetRepositoryV1PortType_catalogAttributeSetRepositoryV1Save(ByVal request As Magento2Sync.Magento2_catalogAttributeSetRepositoryV1.catalogAttributeSetRepositoryV1SaveRequest1) As Magento2Sync.Magento2_catalogAttributeSetRepositoryV1.catalogAttributeSetRepositoryV1SaveResponse1 Implements Magento2Sync.Magento2_catalogAttributeSetRepositoryV1.catalogAttributeSetRepositoryV1PortType.catalogAttributeSetRepositoryV1Save
            Return MyBase.Channel.catalogAttributeSetRepositoryV1Save(request)
        End Function

        Public Function catalogAttributeSetRepositoryV1Save(ByVal catalogAttributeSetRepositoryV1SaveRequest As Magento2Sync.Magento2_catalogAttributeSetRepositoryV1.CatalogAttributeSetRepositoryV1SaveRequest) As Magento2Sync.Magento2_catalogAttributeSetRepositoryV1.CatalogAttributeSetRepositoryV1SaveResponse
            Dim inValue As Magento2Sync.Magento2_catalogAttributeSetRepositoryV1.catalogAttributeSetRepositoryV1SaveRequest1 = New Magento2Sync.Magento2_catalogAttributeSetRepositoryV1.catalogAttributeSetRepositoryV1SaveRequest1()
            inValue.catalogAttributeSetRepositoryV1SaveRequest = catalogAttributeSetRepositoryV1SaveRequest
            Dim retVal As Magento2Sync.Magento2_catalogAttributeSetRepositoryV1.catalogAttributeSetRepositoryV1SaveResponse1 = CType(Me, Magento2Sync.Magento2_catalogAttributeSetRepositoryV1.catalogAttributeSetRepositoryV1PortType).catalogAttributeSetRepositoryV1Save(inValue)
            Return retVal.catalogAttributeSetRepositoryV1SaveResponse
        End Function
    End Class


    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=False), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Class catalogAttributeSetRepositoryV1SaveRequest1

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogAttributeSetRepositoryV1", Order:=0)> _
        Public catalogAttributeSetRepositoryV1SaveRequest As CatalogAttributeSetRepositoryV1SaveRequest

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal catalogAttributeSetRepositoryV1SaveRequest As CatalogAttributeSetRepositoryV1SaveRequest)
            MyBase.New()
            Me.catalogAttributeSetRepositoryV1SaveRequest = catalogAttributeSetRepositoryV1SaveRequest
        End Sub
    End Class


    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=False), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Class catalogAttributeSetRepositoryV1SaveResponse1

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogAttributeSetRepositoryV1", Order:=0)> _
        Public catalogAttributeSetRepositoryV1SaveResponse As CatalogAttributeSetRepositoryV1SaveResponse

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal catalogAttributeSetRepositoryV1SaveResponse As CatalogAttributeSetRepositoryV1SaveResponse)
            MyBase.New()
            Me.catalogAttributeSetRepositoryV1SaveResponse = catalogAttributeSetRepositoryV1SaveResponse
        End Sub
    End Class
End Namespace
