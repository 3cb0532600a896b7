Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Magento2_catalogCategoryManagementV1
    ''' <summary>
    ''' One node of the category tree returned by the tree call: its id, its parent's id, its name
    ''' and its child nodes, which are nodes of this same type. XmlSerializer fills it from the
    ''' response body, matching elements by the namespace in the XmlType attribute and by the
    ''' property names below, so renaming a property or changing that namespace changes what is
    ''' read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogCategoryManagementV1")> _
    Public Class CatalogDataCategoryTreeInterface
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        ''' <summary>
        ''' Backing field for id. It is an Integer with no Specified flag, so a node read without an
        ''' id element keeps 0 here, which cannot be told apart from a real id of 0.
        ''' </summary>
        Private idField As Integer
        ''' <summary>
        ''' Backing field for parentId; the same rule applies as for id, so a missing parent element
        ''' also reads as 0.
        ''' </summary>
        Private parentIdField As Integer
        ''' <summary>
        ''' Backing field for name; it stays Nothing when the element is absent.
        ''' </summary>
        Private nameField As String
        ' Starts empty: Mono's serializer leaves the field unset for an empty childrenData element.
        Private childrenDataField As CatalogDataCategoryTreeInterface() = New CatalogDataCategoryTreeInterface(-1) {}

        ''' <summary>
        ''' Order 0 makes id the first child element. Once any member uses Order, XmlSerializer
        ''' requires it on every serialized member, so a property added here needs its own Order,
        ''' for example 4 to come after childrenData.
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
        ''' The setter below, like every setter in this class, raises PropertyChanged on each
        ''' assignment, including the ones the serializer makes while reading a response, and never
        ''' compares the old and new values first.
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
        ''' Unqualified form means this element carries no namespace of its own; only the enclosing
        ''' type is namespaced, and the same holds for the other three properties.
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
        ''' Serialized as a childrenData element that wraps one item element per child. Each item is
        ''' read as another node of this type, so the tree nests as deep as the response does.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3), _
         System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> _
        Public Property childrenData() As CatalogDataCategoryTreeInterface()
            Get
                Return Me.childrenDataField
            End Get
            Set(value As CatalogDataCategoryTreeInterface())
                ' Setting replaces the whole array. The change event names only the property, not
                ' which child changed, so a subscriber has to read the array again.
                Me.childrenDataField = value
                Me.RaisePropertyChanged("childrenData")
            End Set
        End Property

        ''' <summary>
        ''' Part of INotifyPropertyChanged; each property setter raises it with that property's own
        ''' name as the argument.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' RaiseEvent does nothing when no handler is attached, so the setters also work on
        ''' instances that nobody listens to, such as the ones the serializer creates.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Declares no data members, so a fault parameter read from a response keeps none of its
    ''' content; XmlSerializer skips child elements it has no member for.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogCategoryManagementV1")> _
    Public Class GenericFaultParameter
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Also has no data members: an error detail read into it keeps none of its values, only the
    ''' object itself.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogCategoryManagementV1")> _
    Public Class WrappedError
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class


    ''' <summary>
    ''' Message contract around the tree request. IsWrapped False writes its one body member
    ''' straight into the SOAP body, so the payload element is the body's only child, with no
    ''' wrapper named after the operation.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=False), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Class catalogCategoryManagementV1GetTreeRequest1

        ''' <summary>
        ''' The payload itself; Order 0 and the namespace fix its position and qualification in the
        ''' body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogCategoryManagementV1", Order:=0)> _
        Public catalogCategoryManagementV1GetTreeRequest As CatalogCategoryManagementV1GetTreeRequest

        ''' <summary>
        ''' Leaves the payload Nothing; the client's convenience method sets the field right after
        ''' using this constructor.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Builds the message with its payload in one step.
        ''' </summary>
        Public Sub New(ByVal catalogCategoryManagementV1GetTreeRequest As CatalogCategoryManagementV1GetTreeRequest)
            MyBase.New()
            Me.catalogCategoryManagementV1GetTreeRequest = catalogCategoryManagementV1GetTreeRequest
        End Sub
    End Class


    ''' <summary>
    ''' Message contract around the tree response; the client takes out its single body member and
    ''' returns only that.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=False), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Class catalogCategoryManagementV1GetTreeResponse1

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogCategoryManagementV1", Order:=0)> _
        Public catalogCategoryManagementV1GetTreeResponse As CatalogCategoryManagementV1GetTreeResponse

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal catalogCategoryManagementV1GetTreeResponse As CatalogCategoryManagementV1GetTreeResponse)
            MyBase.New()
            Me.catalogCategoryManagementV1GetTreeResponse = catalogCategoryManagementV1GetTreeResponse
        End Sub
    End Class


    ''' <summary>
    ''' Message contract around the move request, built on the same pattern as the tree request
    ''' above.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=False), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Class catalogCategoryManagementV1MoveRequest1

        ''' <summary>
        ''' Its payload type has no members, so the element it puts into the body has no children.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogCategoryManagementV1", Order:=0)> _
        Public catalogCategoryManagementV1MoveRequest As CatalogCategoryManagementV1MoveRequest

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal catalogCategoryManagementV1MoveRequest As CatalogCategoryManagementV1MoveRequest)
            MyBase.New()
            Me.catalogCategoryManagementV1MoveRequest = catalogCategoryManagementV1MoveRequest
        End Sub
    End Class


    ''' <summary>
    ''' Wrapper for the move reply; the payload it carries has nothing to read.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=False), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Class catalogCategoryManagementV1MoveResponse1

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogCategoryManagementV1", Order:=0)> _
        Public catalogCategoryManagementV1MoveResponse As CatalogCategoryManagementV1MoveResponse

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal catalogCategoryManagementV1MoveResponse As CatalogCategoryManagementV1MoveResponse)
            MyBase.New()
            Me.catalogCategoryManagementV1MoveResponse = catalogCategoryManagementV1MoveResponse
        End Sub
    End Class


    ''' <summary>
    ''' Client for the category management port, built on WCF's ClientBase. Each operation appears
    ''' twice: as an explicit implementation of the port interface, which exchanges the message
    ''' contract classes over the channel, and as a public method with the short name, which takes
    ''' the bare payload, wraps it, calls the first method and unwraps the result.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")> _
    Public Class catalogCategoryManagementV1PortTypeClient
        Inherits System.ServiceModel.ClientBase(Of Magento2Sync.Magento2_catalogCategoryManagementV1.catalogCategoryManagementV1PortType)
        Implements Magento2Sync.Magento2_catalogCategoryManagementV1.catalogCategoryManagementV1PortType

        ''' <summary>
        ''' Reads binding and address from the application's configuration; WCF throws when the
        ''' configuration holds no endpoint for this contract, or more than one.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Picks the configured endpoint element of that name, which settles the choice when
        ''' several exist.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub

        ''' <summary>
        ''' Uses the named configuration but sends to the given address instead of the configured
        ''' one.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        ''' <summary>
        ''' Needs no configuration entry, because the caller supplies both the binding and the
        ''' address.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub

        ''' <summary>
        ''' Explicit implementation of the port's tree operation. EditorBrowsable Advanced hides it
        ''' from IntelliSense, leaving the shorter catalogCategoryManagementV1GetTree below as the
        ''' visible entry point.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function Magento2_catalogCategoryManagementV1_catalogCategoryManagementV1PortType_catalogCategoryManagementV1GetTree(ByVal request As Magento2Sync.Magento2_catalogCategoryManagementV1.catalogCategoryManagementV1GetTreeRequest1) As Magento2Sync.Magento2_catalogCategoryManagementV1.catalogCategoryManagementV1GetTreeResponse1 Implements Magento2Sync.Magento2_catalogCategoryManagementV1.catalogCategoryManagementV1PortType.catalogCategoryManagementV1GetTree
            ' Sends the message through the client's channel. Transport errors and SOAP faults
            ' come back from here as exceptions, and nothing in this class catches them.
            Return MyBase.Channel.catalogCategoryManagementV1GetTree(request)
        End Function

        ''' <summary>
        ''' Convenience form: the caller passes the bare request payload and gets back the bare
        ''' response payload, never the message contract classes.
        ''' </summary>
        Public Function catalogCategoryManagementV1GetTree(ByVal catalogCategoryManagementV1GetTreeRequest As Magento2Sync.Magento2_catalogCategoryManagementV1.CatalogCategoryManagementV1GetTreeRequest) As Magento2Sync.Magento2_catalogCategoryManagementV1.CatalogCategoryManagementV1GetTreeResponse
            ' Wraps the payload in the message contract type that the port interface expects.
            Dim inValue As Magento2Sync.Magento2_catalogCategoryManagementV1.catalogCategoryManagementV1GetTreeRequest1 = New Magento2Sync.Magento2_catalogCategoryManagementV1.catalogCategoryManagementV1GetTreeRequest1()
            inValue.catalogCategoryManagementV1GetTreeRequest = catalogCategoryManagementV1GetTreeRequest
            ' On this class the implementing method has a longer name, so the call goes through
            ' the port interface, and the cast makes it dispatch to the explicit implementation
            ' above.
            Dim retVal As Magento2Sync.Magento2_catalogCategoryManagementV1.catalogCategoryManagementV1GetTreeResponse1 = CType(Me, Magento2Sync.Magento2_catalogCategoryManagementV1.catalogCategoryManagementV1PortType).catalogCategoryManagementV1GetTree(inValue)
            ' Unwraps the reply so that only the payload reaches the caller.
            Return retVal.catalogCategoryManagementV1GetTreeResponse
        End Function

        ''' <summary>
        ''' Explicit implementation of the move operation, hidden from IntelliSense in the same way
        ''' as the tree operation.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function Magento2_catalogCategoryManagementV1_catalogCategoryManagementV1PortType_catalogCategoryManagementV1Move(ByVal request As Magento2Sync.Magento2_catalogCategoryManagementV1.catalogCategoryManagementV1MoveRequest1) As Magento2Sync.Magento2_catalogCategoryManagementV1.catalogCategoryManagementV1MoveResponse1 Implements Magento2Sync.Magento2_catalogCategoryManagementV1.catalogCategoryManagementV1PortType.catalogCategoryManagementV1Move
            ' Sends the move message over the same channel that the tree call uses.
            Return MyBase.Channel.catalogCategoryManagementV1Move(request)
        End Function

        ''' <summary>
        ''' Convenience form of the move call, with the same wrap, call and unwrap steps as the tree
        ''' call. The request and response payloads have no data members, so the caller gets back an
        ''' object with no values to read, and a failed call shows up as an exception.
        ''' </summary>
        Public Function catalogCategoryManagementV1Move(ByVal catalogCategoryManagementV1MoveRequest As Magento2Sync.Magento2_catalogCategoryManagementV1.CatalogCategoryManagementV1MoveRequest) As Magento2Sync.Magento2_catalogCategoryManagementV1.CatalogCategoryManagementV1MoveResponse
            Dim inValue As Magento2Sync.Magento2_catalogCategoryManagementV1.catalogCategoryManagementV1MoveRequest1 = New Magento2Sync.Magento2_catalogCategoryManagementV1.catalogCategoryManagementV1MoveRequest1()
            inValue.catalogCategoryManagementV1MoveRequest = catalogCategoryManagementV1MoveRequest
            Dim retVal As Magento2Sync.Magento2_catalogCategoryManagementV1.catalogCategoryManagementV1MoveResponse1 = CType(Me, Magento2Sync.Magento2_catalogCategoryManagementV1.catalogCategoryManagementV1PortType).catalogCategoryManagementV1Move(inValue)
            Return retVal.catalogCategoryManagementV1MoveResponse
        End Function
    End Class

    ''' <summary>
    ''' Move payload with no data members; when serialized it is an empty element in the service's
    ''' namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogCategoryManagementV1")> _
    Public Class CatalogCategoryManagementV1MoveRequest
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Move reply payload with no data members; a reply read into it keeps no values.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogCategoryManagementV1")> _
    Public Class CatalogCategoryManagementV1MoveResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Payload of the tree request: the id of the category whose subtree the service is asked to
    ''' return.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogCategoryManagementV1")> _
    Public Class CatalogCategoryManagementV1GetTreeRequest
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        ''' <summary>
        ''' Backing field for rootCategoryId; it is written to the request only while the flag below
        ''' is True.
        ''' </summary>
        Private rootCategoryIdField As Integer
        Private rootCategoryIdFieldSpecified As Boolean

        ''' <summary>
        ''' Setting this leaves rootCategoryIdSpecified unchanged. A request with rootCategoryId = 5
        ''' and the flag still False goes out without a rootCategoryId element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property rootCategoryId() As Integer
            Get
                Return Me.rootCategoryIdField
            End Get
            Set(value As Integer)
                Me.rootCategoryIdField = value
                Me.RaisePropertyChanged("rootCategoryId")
            End Set
        End Property

        ''' <summary>
        ''' XmlSerializer links this flag to rootCategoryId by its name. When the flag is False,
        ''' that element is left out on writing, and on reading the serializer sets the flag to show
        ''' whether the element was there. XmlIgnore keeps the flag itself out of the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property rootCategoryIdSpecified() As Boolean
            Get
                Return Me.rootCategoryIdFieldSpecified
            End Get
            Set(value As Boolean)
                Me.rootCategoryIdFieldSpecified = value
                Me.RaisePropertyChanged("rootCategoryIdSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Raised with the property's name, so setting the id and then the flag raises it twice.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Payload of the tree response: a single node, the root of the returned subtree.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogCategoryManagementV1")> _
    Public Class CatalogCategoryManagementV1GetTreeResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        ''' <summary>
        ''' Root node of the returned tree; its childrenData holds the levels below it.
        ''' </summary>
        Private resultField As CatalogDataCategoryTreeInterface

        ''' <summary>
        ''' The only element of the response payload; it stays Nothing when the reply has no result
        ''' element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property result() As CatalogDataCategoryTreeInterface
            Get
                Return Me.resultField
            End Get
            Set(value As CatalogDataCategoryTreeInterface)
                Me.resultField = value
                Me.RaisePropertyChanged("result")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
