Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Magento2_catalogProductRepositoryV1
    ''' <summary>
    ''' Product record sent to and received from the remote catalog service. XmlSerializer maps each
    ''' public property to a child element in the service's XML namespace. Every setter raises
    ''' PropertyChanged, so bound controls or other listeners see each edit, including the
    ''' assignments XmlSerializer makes through the setters while reading a reply.
    ''' CatalogProductRepositoryV1GetResponse.result carries an instance of this class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogProductRepositoryV1")> _
    Public Class CatalogDataProductInterface
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        ''' <summary>
        ''' id is an Integer with no Specified companion, so it is written on every serialization.
        ''' An instance whose id was never set sends 0 rather than leaving the element out.
        ''' </summary>
        Private idField As Integer
        ''' <summary>
        ''' String fields start as Nothing, and XmlSerializer leaves a Nothing string out of the
        ''' output. An unset sku therefore sends no sku element at all, while an empty string sends
        ''' an empty one.
        ''' </summary>
        Private skuField As String
        Private nameField As String
        ''' <summary>
        ''' attributeSetIdField and attributeSetIdFieldSpecified work as a pair. The value is
        ''' written only when the flag is True. When a message is read, the flag becomes True if the
        ''' element was present, which is the only way to tell an absent value from a real 0.
        ''' </summary>
        Private attributeSetIdField As Integer
        Private attributeSetIdFieldSpecified As Boolean
        ''' <summary>
        ''' Single holds about seven significant digits, so a price such as 19.99 is stored as the
        ''' nearest binary fraction, not exactly. Like attributeSetId, it is sent only when
        ''' priceFieldSpecified is True.
        ''' </summary>
        Private priceField As Single
        Private priceFieldSpecified As Boolean
        ''' <summary>
        ''' status follows the same pair rule. Leaving statusFieldSpecified False drops the element
        ''' even when status holds a nonzero value.
        ''' </summary>
        Private statusField As Integer
        Private statusFieldSpecified As Boolean
        Private typeIdField As String
        ''' <summary>
        ''' weight has no Specified companion, unlike price. It is written on every request, so an
        ''' unset weight goes out as 0 rather than being omitted.
        ''' </summary>
        Private weightField As Single
        ''' <summary>
        ''' When the array is Nothing, the mediaGalleryEntries wrapper element is left out entirely.
        ''' An empty array produces an empty wrapper element instead.
        ''' </summary>
        Private mediaGalleryEntriesField As CatalogDataProductAttributeMediaGalleryEntryInterface()
        Private customAttributesField As FrameworkAttributeInterface()

        ''' <summary>
        ''' The Order values 0 through 9 fix the sequence of child elements on the wire.
        ''' XmlSerializer rejects a type in which some members have Order and others do not.
        ''' Unqualified form writes the child elements without a namespace prefix.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property id() As Integer
            Get
                Return Me.idField
            End Get
            Set(value As Integer)
                Me.idField = value
                ' PropertyChanged is raised on every assignment, even when the new value equals
                ' the old one, because the setter does no comparison. Listeners must tolerate
                ' repeated notifications.
                Me.RaisePropertyChanged("id")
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
        Public Property attributeSetId() As Integer
            Get
                Return Me.attributeSetIdField
            End Get
            Set(value As Integer)
                Me.attributeSetIdField = value
                Me.RaisePropertyChanged("attributeSetId")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag itself off the wire. XmlSerializer finds the flag by the member
        ''' name plus "Specified" and uses it to decide whether attributeSetId is written. For
        ''' example, setting attributeSetId to 4 while this stays False sends no attributeSetId
        ''' element.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property attributeSetIdSpecified() As Boolean
            Get
                Return Me.attributeSetIdFieldSpecified
            End Get
            Set(value As Boolean)
                Me.attributeSetIdFieldSpecified = value
                Me.RaisePropertyChanged("attributeSetIdSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)> _
        Public Property price() As Single
            Get
                Return Me.priceField
            End Get
            Set(value As Single)
                Me.priceField = value
                Me.RaisePropertyChanged("price")
            End Set
        End Property

        ''' <summary>
        ''' To send a price, assign price and also set priceSpecified to True. Reading a message
        ''' that contains a price element sets this flag to True without any caller action.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property priceSpecified() As Boolean
            Get
                Return Me.priceFieldSpecified
            End Get
            Set(value As Boolean)
                Me.priceFieldSpecified = value
                Me.RaisePropertyChanged("priceSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)> _
        Public Property status() As Integer
            Get
                Return Me.statusField
            End Get
            Set(value As Integer)
                Me.statusField = value
                Me.RaisePropertyChanged("status")
            End Set
        End Property

        ''' <summary>
        ''' Setting status alone is not enough for it to be serialized. This flag must also be True.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property statusSpecified() As Boolean
            Get
                Return Me.statusFieldSpecified
            End Get
            Set(value As Boolean)
                Me.statusFieldSpecified = value
                Me.RaisePropertyChanged("statusSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)> _
        Public Property typeId() As String
            Get
                Return Me.typeIdField
            End Get
            Set(value As String)
                Me.typeIdField = value
                Me.RaisePropertyChanged("typeId")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)> _
        Public Property weight() As Single
            Get
                Return Me.weightField
            End Get
            Set(value As Single)
                Me.weightField = value
                Me.RaisePropertyChanged("weight")
            End Set
        End Property

        ''' <summary>
        ''' XmlArray writes a mediaGalleryEntries wrapper, and XmlArrayItem names each entry "item".
        ''' Two entries therefore go out as two item children inside the wrapper, each laid out by
        ''' the element order of CatalogDataProductAttributeMediaGalleryEntryInterface.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8), _
         System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> _
        Public Property mediaGalleryEntries() As CatalogDataProductAttributeMediaGalleryEntryInterface()
            Get
                ' The getter hands back the stored array itself. Replacing an element in place
                ' changes this object without raising PropertyChanged; only assigning a new array
                ' through the setter notifies.
                Return Me.mediaGalleryEntriesField
            End Get
            Set(value As CatalogDataProductAttributeMediaGalleryEntryInterface())
                Me.mediaGalleryEntriesField = value
                Me.RaisePropertyChanged("mediaGalleryEntries")
            End Set
        End Property

        ''' <summary>
        ''' Each item is serialized as a FrameworkAttributeInterface, whose value member is typed
        ''' Object. See that class for how such values are written and read back.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9), _
         System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> _
        Public Property customAttributes() As FrameworkAttributeInterface()
            Get
                Return Me.customAttributesField
            End Get
            Set(value As FrameworkAttributeInterface())
                Me.customAttributesField = value
                Me.RaisePropertyChanged("customAttributes")
            End Set
        End Property

        ''' <summary>
        ''' The class implements INotifyPropertyChanged and derives directly from Object, so it
        ''' declares this event itself.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' In VB, RaiseEvent with no subscribers does nothing, so no null check is needed before
        ''' raising. The method is Protected so that derived types can raise notifications for their
        ''' own members.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Response of the GetList operation, returned by the client's
    ''' catalogProductRepositoryV1GetList wrapper. It declares no properties, so XmlSerializer
    ''' ignores any child elements it reads for it, and the returned object carries no data.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogProductRepositoryV1")> _
    Public Class CatalogProductRepositoryV1GetListResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Parameters of the single-product Get call. The client's catalogProductRepositoryV1Get
    ''' wrapper places an instance inside catalogProductRepositoryV1GetRequest1 before sending.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogProductRepositoryV1")> _
    Public Class CatalogProductRepositoryV1GetRequest
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        Private skuField As String
        ''' <summary>
        ''' editModeField and forceReloadField have no Specified companions. Both are written on
        ''' every request, as false when never set.
        ''' </summary>
        Private editModeField As Boolean
        ''' <summary>
        ''' storeId is sent only when storeIdFieldSpecified is True. Setting storeId to 0 with the
        ''' flag True sends an explicit 0, while leaving the flag False sends no storeId element.
        ''' </summary>
        Private storeIdField As Integer
        Private storeIdFieldSpecified As Boolean
        Private forceReloadField As Boolean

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
        Public Property editMode() As Boolean
            Get
                Return Me.editModeField
            End Get
            Set(value As Boolean)
                Me.editModeField = value
                Me.RaisePropertyChanged("editMode")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)> _
        Public Property storeId() As Integer
            Get
                Return Me.storeIdField
            End Get
            Set(value As Integer)
                Me.storeIdField = value
                Me.RaisePropertyChanged("storeId")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property storeIdSpecified() As Boolean
            Get
                Return Me.storeIdFieldSpecified
            End Get
            Set(value As Boolean)
                Me.storeIdFieldSpecified = value
                Me.RaisePropertyChanged("storeIdSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)> _
        Public Property forceReload() As Boolean
            Get
                Return Me.forceReloadField
            End Get
            Set(value As Boolean)
                Me.forceReloadField = value
                Me.RaisePropertyChanged("forceReload")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' The client's Get wrapper returns this object. Callers reach the product through result,
    ''' which stays Nothing if the reply contained no result element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogProductRepositoryV1")> _
    Public Class CatalogProductRepositoryV1GetResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        Private resultField As CatalogDataProductInterface

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property result() As CatalogDataProductInterface
            Get
                Return Me.resultField
            End Get
            Set(value As CatalogDataProductInterface)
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
    ''' It declares no properties, so it serializes as an empty element. Any child elements in
    ''' incoming XML for this type are ignored.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogProductRepositoryV1")> _
    Public Class FrameworkSearchCriteriaInterface
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' It declares no members beyond change notification. A deserialized instance holds nothing
    ''' from the element it was read from.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogProductRepositoryV1")> _
    Public Class GenericFaultParameter
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class


    ''' <summary>
    ''' WCF client for the product port type. ClientBase supplies the channel and the configuration
    ''' lookup. Each operation appears twice: as an interface implementation that passes the message
    ''' contract straight to the channel, and as a public wrapper that builds that contract and
    ''' unwraps the reply.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")> _
    Public Class catalogProductRepositoryV1PortTypeClient
        Inherits System.ServiceModel.ClientBase(Of Magento2Sync.Magento2_catalogProductRepositoryV1.catalogProductRepositoryV1PortType)
        Implements Magento2Sync.Magento2_catalogProductRepositoryV1.catalogProductRepositoryV1PortType

        ''' <summary>
        ''' With no arguments, ClientBase takes the endpoint configured for this contract from the
        ''' application configuration. It throws if none is found, or if more than one matches.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Selects a named endpoint from the application configuration. This is needed when several
        ''' endpoints exist for the same contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub

        ''' <summary>
        ''' The binding still comes from the named configuration entry, but the address string
        ''' replaces the configured address.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        ''' <summary>
        ''' Builds the client entirely from code, with no configuration entry read. The caller
        ''' supplies both the binding and the address.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub

        ''' <summary>
        ''' The interface member is implemented under this long name so that the short name stays
        ''' free for the wrapper. EditorBrowsable Advanced hides it from IntelliSense.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function Magento2_catalogProductRepositoryV1_catalogProductRepositoryV1PortType_catalogProductRepositoryV1Save(ByVal request As Magento2Sync.Magento2_catalogProductRepositoryV1.catalogProductRepositoryV1SaveRequest1) As Magento2Sync.Magento2_catalogProductRepositoryV1.catalogProductRepositoryV1SaveResponse1 Implements Magento2Sync.Magento2_catalogProductRepositoryV1.catalogProductRepositoryV1PortType.catalogProductRepositoryV1Save
            ' Channel serializes the message contract into a SOAP request and blocks until the
            ' reply arrives. Nothing here catches exceptions, so faults and communication errors
            ' propagate to the caller.
            Return MyBase.Channel.catalogProductRepositoryV1Save(request)
        End Function

        Public Function catalogProductRepositoryV1Save(ByVal catalogProductRepositoryV1SaveRequest As Magento2Sync.Magento2_catalogProductRepositoryV1.CatalogProductRepositoryV1SaveRequest) As Magento2Sync.Magento2_catalogProductRepositoryV1.CatalogProductRepositoryV1SaveResponse
            ' The wrapper packs the caller's request into the message contract that the channel
            ' expects, then unwraps the reply. Callers therefore deal only with the inner request
            ' and response types.
            Dim inValue As Magento2Sync.Magento2_catalogProductRepositoryV1.catalogProductRepositoryV1SaveRequest1 = New Magento2Sync.Magento2_catalogProductRepositoryV1.catalogProductRepositoryV1SaveRequest1()
            inValue.catalogProductRepositoryV1SaveRequest = catalogProductRepositoryV1SaveRequest
            ' The interface member is implemented under a different name, so the cast to the port
            ' type interface is how the call reaches the Implements method above.
            Dim retVal As Magento2Sync.Magento2_catalogProductRepositoryV1.catalogProductRepositoryV1SaveResponse1 = CType(Me, Magento2Sync.Magento2_catalogProductRepositoryV1.catalogProductRepositoryV1PortType).catalogProductRepositoryV1Save(inValue)
            ' The reply's body member is returned without a null check. If the reply carried no
            ' such element, the caller receives Nothing.
            Return retVal.catalogProductRepositoryV1SaveResponse
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function Magento2_catalogProductRepositoryV1_catalogProductRepositoryV1PortType_catalogProductRepositoryV1DeleteById(ByVal request As Magento2Sync.Magento2_catalogProductRepositoryV1.catalogProductRepositoryV1DeleteByIdRequest1) As Magento2Sync.Magento2_catalogProductRepositoryV1.catalogProductRepositoryV1DeleteByIdResponse1 Implements Magento2Sync.Magento2_catalogProductRepositoryV1.catalogProductRepositoryV1PortType.catalogProductRepositoryV1DeleteById
            ' DeleteById goes straight to the channel, with the same blocking call and uncaught
            ' exceptions as Save.
            Return MyBase.Channel.catalogProductRepositoryV1DeleteById(request)
        End Function

        ''' <summary>
        ''' Same wrap, call and unwrap sequence as the Save wrapper, applied to the DeleteById
        ''' contracts.
        ''' </summary>
        Public Function catalogProductRepositoryV1DeleteById(ByVal catalogProductRepositoryV1DeleteByIdRequest As Magento2Sync.Magento2_catalogProductRepositoryV1.CatalogProductRepositoryV1DeleteByIdRequest) As Magento2Sync.Magento2_catalogProductRepositoryV1.CatalogProductRepositoryV1DeleteByIdResponse
            Dim inValue As Magento2Sync.Magento2_catalogProductRepositoryV1.catalogProductRepositoryV1DeleteByIdRequest1 = New Magento2Sync.Magento2_catalogProductRepositoryV1.catalogProductRepositoryV1DeleteByIdRequest1()
            inValue.catalogProductRepositoryV1DeleteByIdRequest = catalogProductRepositoryV1DeleteByIdRequest
            Dim retVal As Magento2Sync.Magento2_catalogProductRepositoryV1.catalogProductRepositoryV1DeleteByIdResponse1 = CType(Me, Magento2Sync.Magento2_catalogProductRepositoryV1.catalogProductRepositoryV1PortType).catalogProductRepositoryV1DeleteById(inValue)
            Return retVal.catalogProductRepositoryV1DeleteByIdResponse
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function Magento2_catalogProductRepositoryV1_catalogProductRepositoryV1PortType_catalogProductRepositoryV1GetList(ByVal request As Magento2Sync.Magento2_catalogProductRepositoryV1.catalogProductRepositoryV1GetListRequest1) As Magento2Sync.Magento2_catalogProductRepositoryV1.catalogProductRepositoryV1GetListResponse1 Implements Magento2Sync.Magento2_catalogProductRepositoryV1.catalogProductRepositoryV1PortType.catalogProductRepositoryV1GetList
            Return MyBase.Channel.catalogProductRepositoryV1GetList(request)
        End Function

        ''' <summary>
        ''' The result is a CatalogProductRepositoryV1GetListResponse, which declares no properties,
        ''' so the returned object holds no list data.
        ''' </summary>
        Public Function catalogProductRepositoryV1GetList(ByVal catalogProductRepositoryV1GetListRequest As Magento2Sync.Magento2_catalogProductRepositoryV1.CatalogProductRepositoryV1GetListRequest) As Magento2Sync.Magento2_catalogProductRepositoryV1.CatalogProductRepositoryV1GetListResponse
            Dim inValue As Magento2Sync.Magento2_catalogProductRepositoryV1.catalogProductRepositoryV1GetListRequest1 = New Magento2Sync.Magento2_catalogProductRepositoryV1.catalogProductRepositoryV1GetListRequest1()
            inValue.catalogProductRepositoryV1GetListRequest = catalogProductRepositoryV1GetListRequest
            Dim retVal As Magento2Sync.Magento2_catalogProductRepositoryV1.catalogProductRepositoryV1GetListResponse1 = CType(Me, Magento2Sync.Magento2_catalogProductRepositoryV1.catalogProductRepositoryV1PortType).catalogProductRepositoryV1GetList(inValue)
            Return retVal.catalogProductRepositoryV1GetListResponse
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function Magento2_catalogProductRepositoryV1_catalogProductRepositoryV1PortType_catalogProductRepositoryV1Get(ByVal request As Magento2Sync.Magento2_catalogProductRepositoryV1.catalogProductRepositoryV1GetRequest1) As Magento2Sync.Magento2_catalogProductRepositoryV1.catalogProductRepositoryV1GetResponse1 Implements Magento2Sync.Magento2_catalogProductRepositoryV1.catalogProductRepositoryV1PortType.catalogProductRepositoryV1Get
            Return MyBase.Channel.catalogProductRepositoryV1Get(request)
        End Function

        ''' <summary>
        ''' The caller passes a CatalogProductRepositoryV1GetRequest and receives a
        ''' CatalogProductRepositoryV1GetResponse, whose result property holds the product record.
        ''' </summary>
        Public Function catalogProductRepositoryV1Get(ByVal catalogProductRepositoryV1GetRequest As Magento2Sync.Magento2_catalogProductRepositoryV1.CatalogProductRepositoryV1GetRequest) As Magento2Sync.Magento2_catalogProductRepositoryV1.CatalogProductRepositoryV1GetResponse
            Dim inValue As Magento2Sync.Magento2_catalogProductRepositoryV1.catalogProductRepositoryV1GetRequest1 = New Magento2Sync.Magento2_catalogProductRepositoryV1.catalogProductRepositoryV1GetRequest1()
            inValue.catalogProductRepositoryV1GetRequest = catalogProductRepositoryV1GetRequest
            Dim retVal As Magento2Sync.Magento2_catalogProductRepositoryV1.catalogProductRepositoryV1GetResponse1 = CType(Me, Magento2Sync.Magento2_catalogProductRepositoryV1.catalogProductRepositoryV1PortType).catalogProductRepositoryV1Get(inValue)
            Return retVal.catalogProductRepositoryV1GetResponse
        End Function
    End Class

    ''' <summary>
    ''' One media gallery entry, written as an "item" element inside a product's
    ''' mediaGalleryEntries. The image data itself is nested in content.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogProductRepositoryV1")> _
    Public Class CatalogDataProductAttributeMediaGalleryEntryInterface
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        Private mediaTypeField As String
        Private labelField As String
        ''' <summary>
        ''' position and disabled have no Specified companions, so both are always written. An entry
        ''' created without setting them sends position 0 and disabled false.
        ''' </summary>
        Private positionField As Integer
        Private disabledField As Boolean
        ''' <summary>
        ''' The types array uses the same wrapper-and-item layout as the product's arrays. A
        ''' two-element array becomes a types element containing two item elements, each holding one
        ''' string as text.
        ''' </summary>
        Private typesField As String()
        ''' <summary>
        ''' When content is Nothing, the content element is left out of the entry.
        ''' </summary>
        Private contentField As FrameworkDataImageContentInterface

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property mediaType() As String
            Get
                Return Me.mediaTypeField
            End Get
            Set(value As String)
                Me.mediaTypeField = value
                Me.RaisePropertyChanged("mediaType")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
        Public Property label() As String
            Get
                Return Me.labelField
            End Get
            Set(value As String)
                Me.labelField = value
                Me.RaisePropertyChanged("label")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)> _
        Public Property position() As Integer
            Get
                Return Me.positionField
            End Get
            Set(value As Integer)
                Me.positionField = value
                Me.RaisePropertyChanged("position")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)> _
        Public Property disabled() As Boolean
            Get
                Return Me.disabledField
            End Get
            Set(value As Boolean)
                Me.disabledField = value
                Me.RaisePropertyChanged("disabled")
            End Set
        End Property

        <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4), _
         System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> _
        Public Property types() As String()
            Get
                Return Me.typesField
            End Get
            Set(value As String())
                Me.typesField = value
                Me.RaisePropertyChanged("types")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)> _
        Public Property content() As FrameworkDataImageContentInterface
            Get
                Return Me.contentField
            End Get
            Set(value As FrameworkDataImageContentInterface)
                Me.contentField = value
                Me.RaisePropertyChanged("content")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' A code-and-value pair, written as one "item" inside a product's customAttributes array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogProductRepositoryV1")> _
    Public Class FrameworkAttributeInterface
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        Private attributeCodeField As String
        ''' <summary>
        ''' value is typed Object, so XmlSerializer writes primitives such as String or Integer with
        ''' an xsi:type attribute. On reading, an element without xsi:type comes back as an XmlNode
        ''' array rather than a string. A custom class assigned here throws during serialization
        ''' unless the serializer knows that type.
        ''' </summary>
        Private valueField As Object

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property attributeCode() As String
            Get
                Return Me.attributeCodeField
            End Get
            Set(value As String)
                Me.attributeCodeField = value
                Me.RaisePropertyChanged("attributeCode")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
        Public Property value() As Object
            Get
                Return Me.valueField
            End Get
            Set(value As Object)
                Me.valueField = value
                Me.RaisePropertyChanged("value")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Image payload nested in a media gallery entry. All three members are strings and are omitted
    ''' when Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogProductRepositoryV1")> _
    Public Class FrameworkDataImageContentInterface
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        ''' <summary>
        ''' The serializer treats this as an ordinary string, so encoding is the caller's job, for
        ''' example with Convert.ToBase64String. Base64 turns every 3 bytes into 4 characters, so a
        ''' 300,000-byte image becomes 400,000 characters.
        ''' </summary>
        Private base64EncodedDataField As String
        Private typeField As String
        Private nameField As String

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property base64EncodedData() As String
            Get
                Return Me.base64EncodedDataField
            End Get
            Set(value As String)
                Me.base64EncodedDataField = value
                Me.RaisePropertyChanged("base64EncodedData")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
        Public Property type() As String
            Get
                Return Me.typeField
            End Get
            Set(value As String)
                Me.typeField = value
                Me.RaisePropertyChanged("type")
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

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
