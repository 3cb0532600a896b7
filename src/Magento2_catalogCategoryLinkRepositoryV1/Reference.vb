Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Magento2_catalogCategoryLinkRepositoryV1

    ''' <summary>
    ''' One product-to-category assignment, carried as productLink in a Save request.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogCategoryLinkRepositoryV1")> _
    Public Class CatalogDataCategoryProductLinkInterface
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Backing store for sku. The setter accepts any string, including Nothing, which
        ''' XmlSerializer then leaves out of the request instead of writing an empty sku element.
        ''' </summary>
        Private skuField As String

        ''' <summary>
        ''' Starts at 0 and keeps whatever the setter last stored. Whether it reaches the wire is
        ''' decided by positionFieldSpecified, not by this value.
        ''' </summary>
        Private positionField As Integer

        ''' <summary>
        ''' Kept apart from positionField so a caller can hold a position value while choosing not
        ''' to send it. On reading, it also lets code tell an absent element from a sent 0.
        ''' </summary>
        Private positionFieldSpecified As Boolean

        ''' <summary>
        ''' Held as a string, so no numeric check happens here. Whatever text is stored is written
        ''' as the categoryId element.
        ''' </summary>
        Private categoryIdField As String

        ''' <summary>
        ''' The referenced type declares no data members, so any non-Nothing value serializes as an
        ''' empty extensionAttributes element.
        ''' </summary>
        Private extensionAttributesField As CatalogDataCategoryProductLinkExtensionInterface

        ''' <summary>
        ''' Unqualified form writes the child elements without the service namespace. Only the
        ''' enclosing type carries that namespace.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property sku() As String
            Get
                ' Reading raises no event; only the setter notifies.
                Return Me.skuField
            End Get
            Set(value As String)
                ' The field is assigned before the event is raised, so a handler that reads sku
                ' inside PropertyChanged sees the new value.
                Me.skuField = value
                Me.RaisePropertyChanged("sku")
            End Set
        End Property

        ''' <summary>
        ''' The Order values fix the element sequence the service schema expects: sku, position,
        ''' categoryId, extensionAttributes. Once any member has Order, XmlSerializer requires it on
        ''' every serialized member, so a new property needs one too.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
        Public Property position() As Integer
            Get
                ' Returns the stored number even when positionSpecified is False, so a 0 here can
                ' mean "never set" as easily as position 0.
                Return Me.positionField
            End Get
            Set(value As Integer)
                Me.positionField = value
                ' Only "position" is announced. A handler that also watches positionSpecified gets
                ' a separate event when that flag is assigned.
                Me.RaisePropertyChanged("position")
            End Set
        End Property

        ''' <summary>
        ''' XmlSerializer reads positionSpecified to decide whether to write the position element,
        ''' and positionSpecified is never serialized itself. It starts False and the position
        ''' setter does not change it, so a caller must set both, or position is left out of the
        ''' request whatever its value. On reading, it turns True only when the element was present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property positionSpecified() As Boolean
            Get
                ' Reports the flag as last set, either by a caller or by deserialization.
                Return Me.positionFieldSpecified
            End Get
            Set(value As Boolean)
                Me.positionFieldSpecified = value
                ' Same store-then-notify order as the other setters, so handlers see the new flag.
                Me.RaisePropertyChanged("positionSpecified")
            End Set
        End Property

        ''' <summary>
        ''' No ElementName is given, so the XML element takes the property's name. Renaming this
        ''' property changes the element the service receives.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)> _
        Public Property categoryId() As String
            Get
                Return Me.categoryIdField
            End Get
            Set(value As String)
                Me.categoryIdField = value
                ' The notification string must match the property name, or data-bound listeners
                ' will not refresh.
                Me.RaisePropertyChanged("categoryId")
            End Set
        End Property

        ''' <summary>
        ''' A Nothing value is omitted from the request rather than sent as an empty element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)> _
        Public Property extensionAttributes() As CatalogDataCategoryProductLinkExtensionInterface
            Get
                ' Returns Nothing until a caller assigns an instance.
                Return Me.extensionAttributesField
            End Get
            Set(value As CatalogDataCategoryProductLinkExtensionInterface)
                ' The reference is stored as given, not copied, so later changes made through the
                ' caller's object show up in this link.
                Me.extensionAttributesField = value
                Me.RaisePropertyChanged("extensionAttributes")
            End Set
        End Property

        ''' <summary>
        ''' Declared with Implements so the class satisfies INotifyPropertyChanged. XmlSerializer
        ''' fills a new instance through the setters, so this event also fires during reading. This
        ''' happens before any handler can be attached to the new object, so nothing receives those
        ''' events.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Raised on every set, even when the value is unchanged. With no handlers attached,
        ''' RaiseEvent does nothing.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' A new PropertyChangedEventArgs is built on each call, and handlers run synchronously
            ' on the setter's thread. A slow handler therefore slows every property assignment.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Request body for Save. It holds a single productLink, so one call sends one
    ''' product-to-category link.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogCategoryLinkRepositoryV1")> _
    Public Class CatalogCategoryLinkRepositoryV1SaveRequest
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Nothing until set. A Nothing productLink is omitted from the XML, which leaves the
        ''' request element empty.
        ''' </summary>
        Private productLinkField As CatalogDataCategoryProductLinkInterface

        ''' <summary>
        ''' Order 0 is the only position in this type. Any member added later needs its own Order
        ''' value as well.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property productLink() As CatalogDataCategoryProductLinkInterface
            Get
                Return Me.productLinkField
            End Get
            Set(value As CatalogDataCategoryProductLinkInterface)
                Me.productLinkField = value
                ' Fires only when the whole link object is replaced. Changes made inside the link
                ' raise events on the link, not here.
                Me.RaisePropertyChanged("productLink")
            End Set
        End Property

        ''' <summary>
        ''' Same change-notification pattern as the link type, with its own event and helper.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' With IsWrapped False, the body member below is itself the element inside the SOAP body, in
    ''' the namespace set on it. No extra operation element surrounds it.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=False), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Class catalogCategoryLinkRepositoryV1SaveRequest1

        ''' <summary>
        ''' The element name is taken from this field's name, so renaming the field changes the
        ''' outer element the service must recognise.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogCategoryLinkRepositoryV1", Order:=0)> _
        Public catalogCategoryLinkRepositoryV1SaveRequest As CatalogCategoryLinkRepositoryV1SaveRequest

        ''' <summary>
        ''' Parameterless constructor for the serializer. The body member stays Nothing until it is
        ''' set.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Gives the same result as the parameterless constructor followed by setting the field,
        ''' which is what the convenience Save method does. The reference is stored without copying.
        ''' </summary>
        Public Sub New(ByVal catalogCategoryLinkRepositoryV1SaveRequest As CatalogCategoryLinkRepositoryV1SaveRequest)
            MyBase.New()
            Me.catalogCategoryLinkRepositoryV1SaveRequest = catalogCategoryLinkRepositoryV1SaveRequest
        End Sub
    End Class

    ''' <summary>
    ''' Response counterpart of the Save message. It is unwrapped in the same way and has a single
    ''' body member for the service's answer.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=False), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Class catalogCategoryLinkRepositoryV1SaveResponse1

        ''' <summary>
        ''' Filled by the channel when the reply is read. As on the request side, its element name
        ''' comes from this field's name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogCategoryLinkRepositoryV1", Order:=0)> _
        Public catalogCategoryLinkRepositoryV1SaveResponse As CatalogCategoryLinkRepositoryV1SaveResponse

        ''' <summary>
        ''' Parameterless constructor for the serializer. The body member stays Nothing until the
        ''' reply is read into it.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Lets a reply message be assembled around an existing response object, storing that
        ''' reference as given.
        ''' </summary>
        Public Sub New(ByVal catalogCategoryLinkRepositoryV1SaveResponse As CatalogCategoryLinkRepositoryV1SaveResponse)
            MyBase.New()
            Me.catalogCategoryLinkRepositoryV1SaveResponse = catalogCategoryLinkRepositoryV1SaveResponse
        End Sub
    End Class

    ''' <summary>
    ''' Request body for DeleteByIds. It names the category and the product whose link is to be
    ''' removed.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogCategoryLinkRepositoryV1")> _
    Public Class CatalogCategoryLinkRepositoryV1DeleteByIdsRequest
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Order 0 here puts categoryId first, unlike the link type, where sku comes first. Each
        ''' type follows its own element sequence.
        ''' </summary>
        Private categoryIdField As String

        ''' <summary>
        ''' The product SKU as text. Like categoryId, it is not checked before sending.
        ''' </summary>
        Private skuField As String

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property categoryId() As String
            Get
                Return Me.categoryIdField
            End Get
            Set(value As String)
                Me.categoryIdField = value
                Me.RaisePropertyChanged("categoryId")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
        Public Property sku() As String
            Get
                Return Me.skuField
            End Get
            Set(value As String)
                Me.skuField = value
                Me.RaisePropertyChanged("sku")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Each type keeps its own event and helper and inherits only from Object, so
            ' notification behaviour cannot be changed in one shared place.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Response body for DeleteByIds. It carries the service's boolean answer in result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogCategoryLinkRepositoryV1")> _
    Public Class CatalogCategoryLinkRepositoryV1DeleteByIdsResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Boolean value type, so it reads False until a setter or deserialization assigns it.
        ''' </summary>
        Private resultField As Boolean

        ''' <summary>
        ''' On reading, a missing result element leaves the default False, so False alone does not
        ''' prove the service answered.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property result() As Boolean
            Get
                Return Me.resultField
            End Get
            Set(value As Boolean)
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
    ''' Unwrapped message contract for the DeleteByIds request, built the same way as the Save
    ''' request wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=False), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Class catalogCategoryLinkRepositoryV1DeleteByIdsRequest1

        ''' <summary>
        ''' The element name follows this field's name and the namespace is set here, so both must
        ''' match what the service expects.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogCategoryLinkRepositoryV1", Order:=0)> _
        Public catalogCategoryLinkRepositoryV1DeleteByIdsRequest As CatalogCategoryLinkRepositoryV1DeleteByIdsRequest

        ''' <summary>
        ''' Used by the convenience DeleteByIds method, which assigns the body member after
        ''' construction.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Gives the same result as the parameterless constructor followed by assigning the field.
        ''' The reference is stored as given.
        ''' </summary>
        Public Sub New(ByVal catalogCategoryLinkRepositoryV1DeleteByIdsRequest As CatalogCategoryLinkRepositoryV1DeleteByIdsRequest)
            MyBase.New()
            Me.catalogCategoryLinkRepositoryV1DeleteByIdsRequest = catalogCategoryLinkRepositoryV1DeleteByIdsRequest
        End Sub
    End Class

    ''' <summary>
    ''' Unwrapped reply for DeleteByIds. Its body member holds the response that carries the result
    ''' flag.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=False), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Class catalogCategoryLinkRepositoryV1DeleteByIdsResponse1

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogCategoryLinkRepositoryV1", Order:=0)> _
        Public catalogCategoryLinkRepositoryV1DeleteByIdsResponse As CatalogCategoryLinkRepositoryV1DeleteByIdsResponse

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Stores the given response by reference.
        ''' </summary>
        Public Sub New(ByVal catalogCategoryLinkRepositoryV1DeleteByIdsResponse As CatalogCategoryLinkRepositoryV1DeleteByIdsResponse)
            MyBase.New()
            Me.catalogCategoryLinkRepositoryV1DeleteByIdsResponse = catalogCategoryLinkRepositoryV1DeleteByIdsResponse
        End Sub
    End Class

    ''' <summary>
    ''' The base class builds the channel from the endpoint chosen by the constructor overload. Each
    ''' operation exists twice: an interface member that sends the wrapped message, and a public
    ''' method that wraps the caller's object and unwraps the reply. Both public methods go through
    ''' the interface members, so any change to sending belongs there.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")> _
    Public Class catalogCategoryLinkRepositoryV1PortTypeClient
        Inherits System.ServiceModel.ClientBase(Of Magento2Sync.Magento2_catalogCategoryLinkRepositoryV1.catalogCategoryLinkRepositoryV1PortType)
        Implements Magento2Sync.Magento2_catalogCategoryLinkRepositoryV1.catalogCategoryLinkRepositoryV1PortType

        ''' <summary>
        ''' Takes the endpoint from the application configuration. It fails if the configuration has
        ''' no endpoint, or more than one, for this contract.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' endpointConfigurationName names an endpoint in the application configuration. The
        ''' overloads that also take remoteAddress keep that endpoint's binding but send to the
        ''' given address.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub

        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            ' The base class turns this string into an EndpointAddress, so a malformed URI fails
            ' at construction rather than at the first call.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        ''' <summary>
        ''' No configuration lookup. The binding and address given here fully describe the endpoint.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub

        ''' <summary>
        ''' Explicit contract implementation, hidden from IntelliSense, that passes the message
        ''' contract to the channel unchanged. After the channel faults, this client cannot be
        ''' reused and has to be aborted.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function Magento2_catalogCategoryLinkRepositoryV1_catalogCategoryLinkRepositoryV1PortType_catalogCategoryLinkRepositoryV1Save(ByVal request As Magento2Sync.Magento2_catalogCategoryLinkRepositoryV1.catalogCategoryLinkRepositoryV1SaveRequest1) As Magento2Sync.Magento2_catalogCategoryLinkRepositoryV1.catalogCategoryLinkRepositoryV1SaveResponse1 Implements Magento2Sync.Magento2_catalogCategoryLinkRepositoryV1.catalogCategoryLinkRepositoryV1PortType.catalogCategoryLinkRepositoryV1Save
            ' Channel is the typed proxy the base class creates for the chosen endpoint. The base
            ' class opens it on first use if the caller has not called Open.
            Return MyBase.Channel.catalogCategoryLinkRepositoryV1Save(request)
        End Function

        ''' <summary>
        ''' Convenience form of Save. It wraps the caller's request in the message contract, sends
        ''' it, and returns only the inner response object.
        ''' </summary>
        Public Function catalogCategoryLinkRepositoryV1Save(ByVal catalogCategoryLinkRepositoryV1SaveRequest As Magento2Sync.Magento2_catalogCategoryLinkRepositoryV1.CatalogCategoryLinkRepositoryV1SaveRequest) As Magento2Sync.Magento2_catalogCategoryLinkRepositoryV1.CatalogCategoryLinkRepositoryV1SaveResponse
            ' A fresh wrapper is built on every call, so nothing carries over between calls.
            Dim inValue As Magento2Sync.Magento2_catalogCategoryLinkRepositoryV1.catalogCategoryLinkRepositoryV1SaveRequest1 = New Magento2Sync.Magento2_catalogCategoryLinkRepositoryV1.catalogCategoryLinkRepositoryV1SaveRequest1()
            ' The caller's object goes into the wrapper by reference, so it is serialized as it
            ' stands at the moment of sending.
            inValue.catalogCategoryLinkRepositoryV1SaveRequest = catalogCategoryLinkRepositoryV1SaveRequest
            ' The cast routes the call through the interface member, which this class implements
            ' under the long name above, and that member forwards to the channel. A SOAP fault or
            ' transport error surfaces here as an exception, and this method does not catch it.
            Dim retVal As Magento2Sync.Magento2_catalogCategoryLinkRepositoryV1.catalogCategoryLinkRepositoryV1SaveResponse1 = CType(Me, Magento2Sync.Magento2_catalogCategoryLinkRepositoryV1.catalogCategoryLinkRepositoryV1PortType).catalogCategoryLinkRepositoryV1Save(inValue)
            ' The Save response type declares no data members, so success shows only as this call
            ' returning without an exception.
            Return retVal.catalogCategoryLinkRepositoryV1SaveResponse
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function Magento2_catalogCategoryLinkRepositoryV1_catalogCategoryLinkRepositoryV1PortType_catalogCategoryLinkRepositoryV1DeleteByIds(ByVal request As Magento2Sync.Magento2_catalogCategoryLinkRepositoryV1.catalogCategoryLinkRepositoryV1DeleteByIdsRequest1) As Magento2Sync.Magento2_catalogCategoryLinkRepositoryV1.catalogCategoryLinkRepositoryV1DeleteByIdsResponse1 Implements Magento2Sync.Magento2_catalogCategoryLinkRepositoryV1.catalogCategoryLinkRepositoryV1PortType.catalogCategoryLinkRepositoryV1DeleteByIds
            ' Same forwarding as the Save member. Faults and transport errors reach the caller as
            ' exceptions.
            Return MyBase.Channel.catalogCategoryLinkRepositoryV1DeleteByIds(request)
        End Function

        ''' <summary>
        ''' Same wrap, send and unwrap as Save, here to remove the link between one category and one
        ''' SKU.
        ''' </summary>
        Public Function catalogCategoryLinkRepositoryV1DeleteByIds(ByVal catalogCategoryLinkRepositoryV1DeleteByIdsRequest As Magento2Sync.Magento2_catalogCategoryLinkRepositoryV1.CatalogCategoryLinkRepositoryV1DeleteByIdsRequest) As Magento2Sync.Magento2_catalogCategoryLinkRepositoryV1.CatalogCategoryLinkRepositoryV1DeleteByIdsResponse
            ' Built with the parameterless constructor and the field set afterward, which matches
            ' what the one-argument constructor would produce.
            Dim inValue As Magento2Sync.Magento2_catalogCategoryLinkRepositoryV1.catalogCategoryLinkRepositoryV1DeleteByIdsRequest1 = New Magento2Sync.Magento2_catalogCategoryLinkRepositoryV1.catalogCategoryLinkRepositoryV1DeleteByIdsRequest1()
            inValue.catalogCategoryLinkRepositoryV1DeleteByIdsRequest = catalogCategoryLinkRepositoryV1DeleteByIdsRequest
            ' Goes through the interface member, as Save does, so any exception from the channel
            ' reaches the caller uncaught.
            Dim retVal As Magento2Sync.Magento2_catalogCategoryLinkRepositoryV1.catalogCategoryLinkRepositoryV1DeleteByIdsResponse1 = CType(Me, Magento2Sync.Magento2_catalogCategoryLinkRepositoryV1.catalogCategoryLinkRepositoryV1PortType).catalogCategoryLinkRepositoryV1DeleteByIds(inValue)
            ' Returns only the inner response. Both the request wrapper built above and the reply
            ' wrapper are dropped once this call returns.
            Return retVal.catalogCategoryLinkRepositoryV1DeleteByIdsResponse
        End Function
    End Class

    ''' <summary>
    ''' Declares no data members, so nothing from a Save reply is kept in it beyond the object
    ''' itself.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogCategoryLinkRepositoryV1")> _
    Public Class CatalogCategoryLinkRepositoryV1SaveResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Declares no data members. Written into a link, an instance produces an empty element, and on
    ''' reading, any content inside that element has no property to go into.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogCategoryLinkRepositoryV1")> _
    Public Class CatalogDataCategoryProductLinkExtensionInterface
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Declares no data members, only the change-notification event, so an instance holds no fault
    ''' details.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogCategoryLinkRepositoryV1")> _
    Public Class GenericFault
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
