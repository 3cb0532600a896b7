Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Magento2_catalogCategoryRepositoryV1
    ''' <summary>
    ''' Fault detail type with no data members. A fault read into it keeps none of its content,
    ''' because XmlSerializer skips child elements it has no member for.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogCategoryRepositoryV1")> _
    Public Class GenericFault
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Part of INotifyPropertyChanged; this class has no properties, so nothing in it raises
        ''' the event.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Raises PropertyChanged; it does nothing when no handler is attached.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class


    ''' <summary>
    ''' Message contract around the delete request. IsWrapped False writes the one body member
    ''' directly into the SOAP body, without a wrapper element named after the operation.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=False), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Class catalogCategoryRepositoryV1DeleteByIdentifierRequest1

        ''' <summary>
        ''' The delete payload, the first and only member of the body, qualified by the repository
        ''' service's namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogCategoryRepositoryV1", Order:=0)> _
        Public catalogCategoryRepositoryV1DeleteByIdentifierRequest As CatalogCategoryRepositoryV1DeleteByIdentifierRequest

        ''' <summary>
        ''' Leaves the payload Nothing; the client's delete method fills it right after
        ''' construction.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Builds the message and sets its payload in one step.
        ''' </summary>
        Public Sub New(ByVal catalogCategoryRepositoryV1DeleteByIdentifierRequest As CatalogCategoryRepositoryV1DeleteByIdentifierRequest)
            MyBase.New()
            Me.catalogCategoryRepositoryV1DeleteByIdentifierRequest = catalogCategoryRepositoryV1DeleteByIdentifierRequest
        End Sub
    End Class


    ''' <summary>
    ''' Message contract around the delete reply; the client unwraps its single member for the
    ''' caller.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=False), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Class catalogCategoryRepositoryV1DeleteByIdentifierResponse1

        ''' <summary>
        ''' Set from the reply's body when the response is read.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogCategoryRepositoryV1", Order:=0)> _
        Public catalogCategoryRepositoryV1DeleteByIdentifierResponse As CatalogCategoryRepositoryV1DeleteByIdentifierResponse

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal catalogCategoryRepositoryV1DeleteByIdentifierResponse As CatalogCategoryRepositoryV1DeleteByIdentifierResponse)
            MyBase.New()
            Me.catalogCategoryRepositoryV1DeleteByIdentifierResponse = catalogCategoryRepositoryV1DeleteByIdentifierResponse
        End Sub
    End Class


    ''' <summary>
    ''' Message contract around the get request, on the same pattern as the delete request.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=False), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Class catalogCategoryRepositoryV1GetRequest1

        ''' <summary>
        ''' The get payload declares no properties, so this element is sent empty.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogCategoryRepositoryV1", Order:=0)> _
        Public catalogCategoryRepositoryV1GetRequest As CatalogCategoryRepositoryV1GetRequest

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal catalogCategoryRepositoryV1GetRequest As CatalogCategoryRepositoryV1GetRequest)
            MyBase.New()
            Me.catalogCategoryRepositoryV1GetRequest = catalogCategoryRepositoryV1GetRequest
        End Sub
    End Class


    ''' <summary>
    ''' Message contract around the get reply.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=False), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Class catalogCategoryRepositoryV1GetResponse1

        ''' <summary>
        ''' The get reply payload declares no properties, so values the service sends inside it are
        ''' not bound to anything.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogCategoryRepositoryV1", Order:=0)> _
        Public catalogCategoryRepositoryV1GetResponse As CatalogCategoryRepositoryV1GetResponse

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal catalogCategoryRepositoryV1GetResponse As CatalogCategoryRepositoryV1GetResponse)
            MyBase.New()
            Me.catalogCategoryRepositoryV1GetResponse = catalogCategoryRepositoryV1GetResponse
        End Sub
    End Class


    ''' <summary>
    ''' Client for the category repository port, with three operations: delete, get and save. Each
    ''' comes as an explicit implementation of the port interface that exchanges message contract
    ''' objects over the channel, plus a public method with the short name that wraps the bare
    ''' payload, calls that implementation through the interface and returns only the reply payload.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")> _
    Public Class catalogCategoryRepositoryV1PortTypeClient
        Inherits System.ServiceModel.ClientBase(Of Magento2Sync.Magento2_catalogCategoryRepositoryV1.catalogCategoryRepositoryV1PortType)
        Implements Magento2Sync.Magento2_catalogCategoryRepositoryV1.catalogCategoryRepositoryV1PortType

        ''' <summary>
        ''' The endpoint comes from the application configuration; WCF throws when the configuration
        ''' has no endpoint for this contract, or more than one.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Selects the configured endpoint of that name.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub

        ''' <summary>
        ''' Uses the named endpoint configuration, with the address replaced by the given string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        ''' <summary>
        ''' Uses the named endpoint configuration, with the address given as an EndpointAddress.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        ''' <summary>
        ''' Binding and address come from code, and no configuration entry is read.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub

        ''' <summary>
        ''' Explicit implementation of the delete operation. EditorBrowsable Advanced hides it from
        ''' IntelliSense, so callers see the short-named method instead.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function Magento2_catalogCategoryRepositoryV1_catalogCategoryRepositoryV1PortType_catalogCategoryRepositoryV1DeleteByIdentifier(ByVal request As Magento2Sync.Magento2_catalogCategoryRepositoryV1.catalogCategoryRepositoryV1DeleteByIdentifierRequest1) As Magento2Sync.Magento2_catalogCategoryRepositoryV1.catalogCategoryRepositoryV1DeleteByIdentifierResponse1 Implements Magento2Sync.Magento2_catalogCategoryRepositoryV1.catalogCategoryRepositoryV1PortType.catalogCategoryRepositoryV1DeleteByIdentifier
            ' Sends the message through the client's channel; transport errors and SOAP faults
            ' reach the caller as exceptions and are not caught here.
            Return MyBase.Channel.catalogCategoryRepositoryV1DeleteByIdentifier(request)
        End Function

        ''' <summary>
        ''' Takes the bare delete payload and returns the bare reply payload. Get and save below
        ''' follow the same steps: wrap, call through the interface, unwrap.
        ''' </summary>
        Public Function catalogCategoryRepositoryV1DeleteByIdentifier(ByVal catalogCategoryRepositoryV1DeleteByIdentifierRequest As Magento2Sync.Magento2_catalogCategoryRepositoryV1.CatalogCategoryRepositoryV1DeleteByIdentifierRequest) As Magento2Sync.Magento2_catalogCategoryRepositoryV1.CatalogCategoryRepositoryV1DeleteByIdentifierResponse
            ' A new message contract whose payload stays Nothing until the next line sets it.
            Dim inValue As Magento2Sync.Magento2_catalogCategoryRepositoryV1.catalogCategoryRepositoryV1DeleteByIdentifierRequest1 = New Magento2Sync.Magento2_catalogCategoryRepositoryV1.catalogCategoryRepositoryV1DeleteByIdentifierRequest1()
            inValue.catalogCategoryRepositoryV1DeleteByIdentifierRequest = catalogCategoryRepositoryV1DeleteByIdentifierRequest
            ' On this class the implementing method has a longer name, so the call goes through
            ' the port interface, which dispatches to the explicit implementation above.
            Dim retVal As Magento2Sync.Magento2_catalogCategoryRepositoryV1.catalogCategoryRepositoryV1DeleteByIdentifierResponse1 = CType(Me, Magento2Sync.Magento2_catalogCategoryRepositoryV1.catalogCategoryRepositoryV1PortType).catalogCategoryRepositoryV1DeleteByIdentifier(inValue)
            ' Only the payload leaves this method; the wrapper is discarded.
            Return retVal.catalogCategoryRepositoryV1DeleteByIdentifierResponse
        End Function

        ''' <summary>
        ''' Explicit implementation of the get operation, hidden from IntelliSense like delete.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function Magento2_catalogCategoryRepositoryV1_catalogCategoryRepositoryV1PortType_catalogCategoryRepositoryV1Get(ByVal request As Magento2Sync.Magento2_catalogCategoryRepositoryV1.catalogCategoryRepositoryV1GetRequest1) As Magento2Sync.Magento2_catalogCategoryRepositoryV1.catalogCategoryRepositoryV1GetResponse1 Implements Magento2Sync.Magento2_catalogCategoryRepositoryV1.catalogCategoryRepositoryV1PortType.catalogCategoryRepositoryV1Get
            ' The same channel call as for delete, carrying the get message.
            Return MyBase.Channel.catalogCategoryRepositoryV1Get(request)
        End Function

        ''' <summary>
        ''' Get with the bare payload. Neither the request type nor the reply type has data members,
        ''' so the object returned carries no values, and a failed call is seen only as an
        ''' exception.
        ''' </summary>
        Public Function catalogCategoryRepositoryV1Get(ByVal catalogCategoryRepositoryV1GetRequest As Magento2Sync.Magento2_catalogCategoryRepositoryV1.CatalogCategoryRepositoryV1GetRequest) As Magento2Sync.Magento2_catalogCategoryRepositoryV1.CatalogCategoryRepositoryV1GetResponse
            Dim inValue As Magento2Sync.Magento2_catalogCategoryRepositoryV1.catalogCategoryRepositoryV1GetRequest1 = New Magento2Sync.Magento2_catalogCategoryRepositoryV1.catalogCategoryRepositoryV1GetRequest1()
            inValue.catalogCategoryRepositoryV1GetRequest = catalogCategoryRepositoryV1GetRequest
            ' Dispatches through the interface to the explicit get implementation.
            Dim retVal As Magento2Sync.Magento2_catalogCategoryRepositoryV1.catalogCategoryRepositoryV1GetResponse1 = CType(Me, Magento2Sync.Magento2_catalogCategoryRepositoryV1.catalogCategoryRepositoryV1PortType).catalogCategoryRepositoryV1Get(inValue)
            Return retVal.catalogCategoryRepositoryV1GetResponse
        End Function

        ''' <summary>
        ''' Explicit implementation of the save operation.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function Magento2_catalogCategoryRepositoryV1_catalogCategoryRepositoryV1PortType_catalogCategoryRepositoryV1Save(ByVal request As Magento2Sync.Magento2_catalogCategoryRepositoryV1.catalogCategoryRepositoryV1SaveRequest1) As Magento2Sync.Magento2_catalogCategoryRepositoryV1.catalogCategoryRepositoryV1SaveResponse1 Implements Magento2Sync.Magento2_catalogCategoryRepositoryV1.catalogCategoryRepositoryV1PortType.catalogCategoryRepositoryV1Save
            ' Sends the save message, whose payload is the only one in this service that carries
            ' data: the category to store.
            Return MyBase.Channel.catalogCategoryRepositoryV1Save(request)
        End Function

        ''' <summary>
        ''' Save with the bare payload: the caller builds a CatalogCategoryRepositoryV1SaveRequest
        ''' with its category set and receives the reply payload, which has no members to read.
        ''' </summary>
        Public Function catalogCategoryRepositoryV1Save(ByVal catalogCategoryRepositoryV1SaveRequest As Magento2Sync.Magento2_catalogCategoryRepositoryV1.CatalogCategoryRepositoryV1SaveRequest) As Magento2Sync.Magento2_catalogCategoryRepositoryV1.CatalogCategoryRepositoryV1SaveResponse
            Dim inValue As Magento2Sync.Magento2_catalogCategoryRepositoryV1.catalogCategoryRepositoryV1SaveRequest1 = New Magento2Sync.Magento2_catalogCategoryRepositoryV1.catalogCategoryRepositoryV1SaveRequest1()
            ' The caller's payload object goes into the message as it is, so its category and that
            ' category's Specified flags decide which elements are sent.
            inValue.catalogCategoryRepositoryV1SaveRequest = catalogCategoryRepositoryV1SaveRequest
            ' The cast to the interface reaches the explicit save implementation.
            Dim retVal As Magento2Sync.Magento2_catalogCategoryRepositoryV1.catalogCategoryRepositoryV1SaveResponse1 = CType(Me, Magento2Sync.Magento2_catalogCategoryRepositoryV1.catalogCategoryRepositoryV1PortType).catalogCategoryRepositoryV1Save(inValue)
            ' Discards the wrapper and returns the reply payload.
            Return retVal.catalogCategoryRepositoryV1SaveResponse
        End Function
    End Class


    ''' <summary>
    ''' Message contract around the save request; with IsWrapped False the
    ''' CatalogCategoryRepositoryV1SaveRequest element is the body's only child.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=False), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Class catalogCategoryRepositoryV1SaveRequest1

        ''' <summary>
        ''' Holds the save payload; Order 0 puts it first in the body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogCategoryRepositoryV1", Order:=0)> _
        Public catalogCategoryRepositoryV1SaveRequest As CatalogCategoryRepositoryV1SaveRequest

        ''' <summary>
        ''' The parameterless form that the client's save method uses before it sets the payload.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Sets the payload at construction.
        ''' </summary>
        Public Sub New(ByVal catalogCategoryRepositoryV1SaveRequest As CatalogCategoryRepositoryV1SaveRequest)
            MyBase.New()
            Me.catalogCategoryRepositoryV1SaveRequest = catalogCategoryRepositoryV1SaveRequest
        End Sub
    End Class


    ''' <summary>
    ''' Message contract around the save reply.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=False), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Class catalogCategoryRepositoryV1SaveResponse1

        ''' <summary>
        ''' The save reply payload, which the client unwraps and returns to the caller.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogCategoryRepositoryV1", Order:=0)> _
        Public catalogCategoryRepositoryV1SaveResponse As CatalogCategoryRepositoryV1SaveResponse

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal catalogCategoryRepositoryV1SaveResponse As CatalogCategoryRepositoryV1SaveResponse)
            MyBase.New()
            Me.catalogCategoryRepositoryV1SaveResponse = catalogCategoryRepositoryV1SaveResponse
        End Sub
    End Class

    ''' <summary>
    ''' Delete payload with no data members; when written, it is an empty element in the repository
    ''' namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogCategoryRepositoryV1")> _
    Public Class CatalogCategoryRepositoryV1DeleteByIdentifierRequest
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' This class has no properties, so nothing in it raises the event.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Delete reply payload. It declares no members, so a reply read into it binds no values.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogCategoryRepositoryV1")> _
    Public Class CatalogCategoryRepositoryV1DeleteByIdentifierResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Get payload with no data members, serialized as an empty element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogCategoryRepositoryV1")> _
    Public Class CatalogCategoryRepositoryV1GetRequest
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Get reply payload with no data members, so any category data the reply carries is skipped
    ''' when it is read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogCategoryRepositoryV1")> _
    Public Class CatalogCategoryRepositoryV1GetResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Save payload: wraps the one category to be stored.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogCategoryRepositoryV1")> _
    Public Class CatalogCategoryRepositoryV1SaveRequest
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        ''' <summary>
        ''' Backing field for category; it is Nothing until set.
        ''' </summary>
        Private categoryField As CatalogDataCategoryInterface

        ''' <summary>
        ''' When category is Nothing, XmlSerializer leaves the element out and the request payload
        ''' goes out empty.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property category() As CatalogDataCategoryInterface
            Get
                Return Me.categoryField
            End Get
            Set(value As CatalogDataCategoryInterface)
                ' Replaces the category object. PropertyChanged reports this property, not changes
                ' made later inside the category.
                Me.categoryField = value
                Me.RaisePropertyChanged("category")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Save reply payload with no data members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogCategoryRepositoryV1")> _
    Public Class CatalogCategoryRepositoryV1SaveResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Category data sent with a save. Each value-type field has a Specified flag that
    ''' XmlSerializer finds by its name: a value is written only while its flag is True, and none of
    ''' the value setters sets a flag. Only name, a string, goes out whenever it is not Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogCategoryRepositoryV1")> _
    Public Class CatalogDataCategoryInterface
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        ''' <summary>
        ''' Category id; it is 0 until set and is not written unless idFieldSpecified is True.
        ''' </summary>
        Private idField As Integer
        ''' <summary>
        ''' Flag for id, False on a new object.
        ''' </summary>
        Private idFieldSpecified As Boolean
        ''' <summary>
        ''' Parent category id, written only while parentIdFieldSpecified is True.
        ''' </summary>
        Private parentIdField As Integer
        Private parentIdFieldSpecified As Boolean
        ''' <summary>
        ''' Name has no flag: it is written when not Nothing and left out when Nothing.
        ''' </summary>
        Private nameField As String
        ''' <summary>
        ''' Backing field for isActive; it defaults to False, which is also a meaningful value.
        ''' </summary>
        Private isActiveField As Boolean
        ''' <summary>
        ''' While this flag is False, an isActive of False cannot be told apart from one never set,
        ''' because both are left out of the request.
        ''' </summary>
        Private isActiveFieldSpecified As Boolean
        ''' <summary>
        ''' Backing field for includeInMenu, False by default.
        ''' </summary>
        Private includeInMenuField As Boolean
        ''' <summary>
        ''' Plays the same role for includeInMenu that isActiveFieldSpecified plays for isActive.
        ''' </summary>
        Private includeInMenuFieldSpecified As Boolean

        ''' <summary>
        ''' Setting id, say to 12, leaves idSpecified False, and the request carries no id element
        ''' until the caller also sets idSpecified to True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property id() As Integer
            Get
                Return Me.idField
            End Get
            Set(value As Integer)
                Me.idField = value
                Me.RaisePropertyChanged("id")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag out of the XML. The serializer pairs it with id through the
        ''' name idSpecified and, on reading, sets it True when an id element was present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property idSpecified() As Boolean
            Get
                Return Me.idFieldSpecified
            End Get
            Set(value As Boolean)
                Me.idFieldSpecified = value
                Me.RaisePropertyChanged("idSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 1 makes parentId follow id whenever both are written; an element whose flag is off
        ''' is skipped without changing the order of the others.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
        Public Property parentId() As Integer
            Get
                Return Me.parentIdField
            End Get
            Set(value As Integer)
                Me.parentIdField = value
                Me.RaisePropertyChanged("parentId")
            End Set
        End Property

        ''' <summary>
        ''' Paired with parentId by name: True sends the parent id and False omits it.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property parentIdSpecified() As Boolean
            Get
                Return Me.parentIdFieldSpecified
            End Get
            Set(value As Boolean)
                Me.parentIdFieldSpecified = value
                Me.RaisePropertyChanged("parentIdSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 2. As a reference type, name needs no flag, and assigning Nothing removes the
        ''' element from the request.
        ''' </summary>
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

        ''' <summary>
        ''' Order 3. To send isActive = False, set isActive to False and isActiveSpecified to True;
        ''' while the flag is False the element is omitted whatever the value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)> _
        Public Property isActive() As Boolean
            Get
                Return Me.isActiveField
            End Get
            Set(value As Boolean)
                Me.isActiveField = value
                Me.RaisePropertyChanged("isActive")
            End Set
        End Property

        ''' <summary>
        ''' The serializer leaves this out of the XML and uses it only as the on/off switch for
        ''' isActive.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property isActiveSpecified() As Boolean
            Get
                Return Me.isActiveFieldSpecified
            End Get
            Set(value As Boolean)
                Me.isActiveFieldSpecified = value
                Me.RaisePropertyChanged("isActiveSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 4, the last element; it follows the same flag rule as isActive.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)> _
        Public Property includeInMenu() As Boolean
            Get
                Return Me.includeInMenuField
            End Get
            Set(value As Boolean)
                Me.includeInMenuField = value
                Me.RaisePropertyChanged("includeInMenu")
            End Set
        End Property

        ''' <summary>
        ''' Switch for includeInMenu. Setting the value and then the flag raises PropertyChanged
        ''' twice, once for each property.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property includeInMenuSpecified() As Boolean
            Get
                Return Me.includeInMenuFieldSpecified
            End Get
            Set(value As Boolean)
                Me.includeInMenuFieldSpecified = value
                Me.RaisePropertyChanged("includeInMenuSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Raised by every setter, flags included, with the property's name, and without comparing
        ''' the old and new values.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Raising with no handler attached does nothing, so the setters work the same on objects
        ''' that have no subscribers.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
