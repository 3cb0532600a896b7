Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Magento2_storeStoreRepositoryV1
    ''' <summary>
    ''' Has no properties, so an instance serializes as an empty element. Its XmlType namespace is
    ''' the store repository service's own, not the one the order types use, so a type meant for one
    ''' service can't be dropped into the other's messages unchanged.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=storeStoreRepositoryV1")> _
    Public Class GenericFault
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Events are not fields or properties, so the XmlSerializer ignores this one and handlers
        ''' never reach the XML.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' No setter here calls it, because the class has no properties, but derived classes can
        ''' raise the event through it.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' One store record from the service's store list. Every setter raises PropertyChanged, even
    ''' when the new value equals the old one. None of the five members has a Specified partner, so
    ''' the integers are always written and an unset one goes out as 0; a string left as Nothing is
    ''' left out.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=storeStoreRepositoryV1")> _
    Public Class StoreDataStoreInterface
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        ''' <summary>
        ''' Like the other fields, it is reached only through its property, so listeners hear of
        ''' each assignment.
        ''' </summary>
        Private idField As Integer
        Private codeField As String
        Private nameField As String
        Private websiteIdField As Integer
        Private storeGroupIdField As Integer

        ''' <summary>
        ''' Order 0 to 4 fixes the sequence of child elements. The XmlSerializer needs all elements
        ''' ordered or none, so a new property here needs Order 5.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property id() As Integer
            Get
                Return Me.idField
            End Get
            Set(value As Integer)
                Me.idField = value
                ' The string must equal the property name, because listeners look the property up
                ' by it; a rename has to change both.
                Me.RaisePropertyChanged("id")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
        Public Property code() As String
            Get
                Return Me.codeField
            End Get
            Set(value As String)
                Me.codeField = value
                Me.RaisePropertyChanged("code")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)> _
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set(value As String)
                Me.nameField = value
                Me.RaisePropertyChanged("name")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)> _
        Public Property websiteId() As Integer
            Get
                Return Me.websiteIdField
            End Get
            Set(value As Integer)
                Me.websiteIdField = value
                Me.RaisePropertyChanged("websiteId")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)> _
        Public Property storeGroupId() As Integer
            Get
                Return Me.storeGroupIdField
            End Get
            Set(value As Integer)
                Me.storeGroupIdField = value
                Me.RaisePropertyChanged("storeGroupId")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class


    ''' <summary>
    ''' With IsWrapped False, the single body member is the SOAP body itself, with no extra wrapper
    ''' element around it. EditorBrowsable Advanced keeps the class out of default IntelliSense,
    ''' because callers normally use the unwrapped method on the client.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=False), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Class storeStoreRepositoryV1GetListRequest1

        ''' <summary>
        ''' Name and namespace of the body element come from this field and the service namespace.
        ''' Order 0 puts it first, and it is the only body member.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://shop.example/default/soap/default?services=storeStoreRepositoryV1", Order:=0)> _
        Public storeStoreRepositoryV1GetListRequest As StoreStoreRepositoryV1GetListRequest

        ''' <summary>
        ''' Leaves the body member Nothing so the framework can create the object and fill it in
        ''' while reading a message.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Holds the given request as the message body without copying it.
        ''' </summary>
        Public Sub New(ByVal storeStoreRepositoryV1GetListRequest As StoreStoreRepositoryV1GetListRequest)
            MyBase.New()
            Me.storeStoreRepositoryV1GetListRequest = storeStoreRepositoryV1GetListRequest
        End Sub
    End Class


    ''' <summary>
    ''' Reply counterpart of the request contract: unwrapped, with the service's response object as
    ''' its only body member.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=False), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Class storeStoreRepositoryV1GetListResponse1

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://shop.example/default/soap/default?services=storeStoreRepositoryV1", Order:=0)> _
        Public storeStoreRepositoryV1GetListResponse As StoreStoreRepositoryV1GetListResponse

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal storeStoreRepositoryV1GetListResponse As StoreStoreRepositoryV1GetListResponse)
            MyBase.New()
            Me.storeStoreRepositoryV1GetListResponse = storeStoreRepositoryV1GetListResponse
        End Sub
    End Class


    ''' <summary>
    ''' ClientBase builds a channel for the port type from either an endpoint configuration or a
    ''' binding and address. This class implements the same interface, so calls can go through the
    ''' interface or through the simpler public method.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")> _
    Public Class storeStoreRepositoryV1PortTypeClient
        Inherits System.ServiceModel.ClientBase(Of Magento2Sync.Magento2_storeStoreRepositoryV1.storeStoreRepositoryV1PortType)
        Implements Magento2Sync.Magento2_storeStoreRepositoryV1.storeStoreRepositoryV1PortType

        ''' <summary>
        ''' Uses the endpoint configuration for this contract from the application's configuration
        ''' file. ClientBase throws if it finds no such endpoint, or more than one.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub

        ''' <summary>
        ''' Takes the binding and other settings from the named configuration but sends to
        ''' remoteAddress instead of the address given there.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        ''' <summary>
        ''' Needs no configuration file: binding and address come only from code.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub

        ''' <summary>
        ''' Explicit implementation of the interface operation under a different name, so the
        ''' message contract types stay off the client's ordinary surface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function Magento2_storeStoreRepositoryV1_storeStoreRepositoryV1PortType_storeStoreRepositoryV1GetList(ByVal request As Magento2Sync.Magento2_storeStoreRepositoryV1.storeStoreRepositoryV1GetListRequest1) As Magento2Sync.Magento2_storeStoreRepositoryV1.storeStoreRepositoryV1GetListResponse1 Implements Magento2Sync.Magento2_storeStoreRepositoryV1.storeStoreRepositoryV1PortType.storeStoreRepositoryV1GetList
            ' Hands the wrapped request to the channel, which sends it to the service and returns
            ' the wrapped reply. Communication and SOAP faults surface here as exceptions.
            Return MyBase.Channel.storeStoreRepositoryV1GetList(request)
        End Function

        ''' <summary>
        ''' The method callers normally use: it wraps the plain request in the message contract,
        ''' sends it, and unwraps the reply, so callers never see the contract classes.
        ''' </summary>
        Public Function storeStoreRepositoryV1GetList(ByVal storeStoreRepositoryV1GetListRequest As Magento2Sync.Magento2_storeStoreRepositoryV1.StoreStoreRepositoryV1GetListRequest) As Magento2Sync.Magento2_storeStoreRepositoryV1.StoreStoreRepositoryV1GetListResponse
            Dim inValue As Magento2Sync.Magento2_storeStoreRepositoryV1.storeStoreRepositoryV1GetListRequest1 = New Magento2Sync.Magento2_storeStoreRepositoryV1.storeStoreRepositoryV1GetListRequest1()
            inValue.storeStoreRepositoryV1GetListRequest = storeStoreRepositoryV1GetListRequest
            ' The cast is needed because the sending method is reachable by this name only through
            ' the interface. On the class itself, this name only accepts the unwrapped request
            ' type.
            Dim retVal As Magento2Sync.Magento2_storeStoreRepositoryV1.storeStoreRepositoryV1GetListResponse1 = CType(Me, Magento2Sync.Magento2_storeStoreRepositoryV1.storeStoreRepositoryV1PortType).storeStoreRepositoryV1GetList(inValue)
            ' Only the body object goes back to the caller; the message contract around it is
            ' dropped.
            Return retVal.storeStoreRepositoryV1GetListResponse
        End Function
    End Class

    ''' <summary>
    ''' Has no properties, so the list operation sends an empty request element and passes no filter
    ''' or paging data.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=storeStoreRepositoryV1")> _
    Public Class StoreStoreRepositoryV1GetListRequest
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=storeStoreRepositoryV1")> _
    Public Class StoreStoreRepositoryV1GetListResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        ''' <summary>
        ''' Stays Nothing when the response has no result element. A result element with no items
        ''' gives an array of length 0.
        ''' </summary>
        Private resultField As StoreDataStoreInterface()

        ''' <summary>
        ''' Each store goes inside the result element as its own "item" element. For two stores the
        ''' XML is result, then item, item. With IsNullable False, a Nothing entry is skipped
        ''' instead of being written as a nil item.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0), _
         System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> _
        Public Property result() As StoreDataStoreInterface()
            Get
                Return Me.resultField
            End Get
            Set(value As StoreDataStoreInterface())
                Me.resultField = value
                ' Only replacing the whole array raises the event. Changing an element in place
                ' raises nothing on this object.
                Me.RaisePropertyChanged("result")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Handlers run in order on the thread that called the setter, before the setter
            ' returns.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
