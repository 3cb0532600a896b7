' Defines the request and response shapes for the catalog product repository SOAP operations in
' two layers. The capitalised data classes (the GetList, DeleteById and Save requests and
' responses, plus WrappedError) are XmlSerializer types whose properties map to unqualified child
' elements in a fixed order and raise PropertyChanged on every set. The lower-case classes ending
' in 1 are WCF message contracts that each hold exactly one of those data objects as an unwrapped
' body member. A client builds a data request, places it in the matching Request1 contract, sends
' it, and reads the data response out of the Response1 contract it gets back.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Magento2_catalogProductRepositoryV1

    ''' <summary>
    ''' Request body for the list operation; its only element is searchCriteria.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://store.example/default/soap/default?services=catalogProductRepositoryV1")>  _
    Public Class CatalogProductRepositoryV1GetListRequest
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private searchCriteriaField As FrameworkSearchCriteriaInterface

        ''' <summary>
        ''' When searchCriteria is Nothing the element is omitted from the XML rather than sent
        ''' empty.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property searchCriteria() As FrameworkSearchCriteriaInterface
            Get
                Return Me.searchCriteriaField
            End Get
            Set
                Me.searchCriteriaField = value
                ' The names passed to RaisePropertyChanged in these classes are lower-case to
                ' match their property declarations; a mismatch would leave bound views stale.
                Me.RaisePropertyChanged("searchCriteria")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Same pattern in every data class here: the event is raised with Me as sender, so one
        ''' handler attached to several instances can tell them apart.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Reply of the delete operation: a single Boolean result element.
    ''' </summary>
    <System.Serializable(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://store.example/default/soap/default?services=catalogProductRepositoryV1")>  _
    Public Class CatalogProductRepositoryV1DeleteByIdResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Boolean defaults to False, so a reply that lacks the result element reads as False,
        ''' indistinguishable from an explicit False.
        ''' </summary>
        Private resultField As Boolean

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property result() As Boolean
            Get
                Return Me.resultField
            End Get
            Set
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
    ''' Delete request that identifies the product by its sku string alone.
    ''' </summary>
    <System.Serializable(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://store.example/default/soap/default?services=catalogProductRepositoryV1")>  _
    Public Class CatalogProductRepositoryV1DeleteByIdRequest
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private skuField As String

        ''' <summary>
        ''' A Nothing sku leaves the element out entirely, while an empty string is still written as
        ''' an empty sku element, so the two reach the service differently.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property sku() As String
            Get
                Return Me.skuField
            End Get
            Set
                Me.skuField = value
                Me.RaisePropertyChanged("sku")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Reply of the save operation, carrying a product object in result.
    ''' </summary>
    <System.Serializable(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://store.example/default/soap/default?services=catalogProductRepositoryV1")>  _
    Public Class CatalogProductRepositoryV1SaveResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private resultField As CatalogDataProductInterface

        ''' <summary>
        ''' Holds whatever product object is read from the reply; it stays Nothing when the result
        ''' element is absent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property result() As CatalogDataProductInterface
            Get
                Return Me.resultField
            End Get
            Set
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
    ''' One nested error inside a fault: a message plus its own parameter list, serialised the same
    ''' way as GenericFault.Parameters, with each entry as an item element.
    ''' </summary>
    <System.Serializable(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://store.example/default/soap/default?services=catalogProductRepositoryV1")>  _
    Public Class WrappedError
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private messageField As String

        Private parametersField() As GenericFaultParameter

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property message() As String
            Get
                Return Me.messageField
            End Get
            Set
                Me.messageField = value
                Me.RaisePropertyChanged("message")
            End Set
        End Property

        ''' <summary>
        ''' The two attributes are listed in the opposite order from GenericFault, which changes
        ''' nothing; Order 1 still places parameters after message.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false),  _
         System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property parameters() As GenericFaultParameter()
            Get
                Return Me.parametersField
            End Get
            Set
                Me.parametersField = value
                Me.RaisePropertyChanged("parameters")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Save request: the product element followed by an optional saveOptions flag whose presence on
    ''' the wire is controlled separately.
    ''' </summary>
    <System.Serializable(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://store.example/default/soap/default?services=catalogProductRepositoryV1")>  _
    Public Class CatalogProductRepositoryV1SaveRequest
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private productField As CatalogDataProductInterface

        ''' <summary>
        ''' Only sent when saveOptionsFieldSpecified is True; otherwise its value is ignored during
        ''' serialisation.
        ''' </summary>
        Private saveOptionsField As Boolean

        ''' <summary>
        ''' Starts False, so a freshly created request omits saveOptions unless a caller turns this
        ''' on.
        ''' </summary>
        Private saveOptionsFieldSpecified As Boolean

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property product() As CatalogDataProductInterface
            Get
                Return Me.productField
            End Get
            Set
                Me.productField = value
                Me.RaisePropertyChanged("product")
            End Set
        End Property

        ''' <summary>
        ''' XmlSerializer checks saveOptionsSpecified before writing this element, and assigning
        ''' saveOptions does not set it, so callers must set both for either True or False to be
        ''' sent. Example: saveOptions = True with saveOptionsSpecified left False sends no
        ''' saveOptions element at all; when reading XML that contains the element, the serializer
        ''' sets the flag to True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property saveOptions() As Boolean
            Get
                Return Me.saveOptionsField
            End Get
            Set
                Me.saveOptionsField = value
                Me.RaisePropertyChanged("saveOptions")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML; the serializer pairs it with saveOptions
        ''' purely by the Specified suffix on the name, so renaming either property breaks the
        ''' pairing.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property saveOptionsSpecified() As Boolean
            Get
                Return Me.saveOptionsFieldSpecified
            End Get
            Set
                Me.saveOptionsFieldSpecified = value
                Me.RaisePropertyChanged("saveOptionsSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Every property in this class, including the Specified flag, raises this event on each
        ''' set.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Message contract for the save call; IsWrapped false puts the
    ''' CatalogProductRepositoryV1SaveRequest element directly in the SOAP body with no extra
    ''' operation wrapper around it.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class catalogProductRepositoryV1SaveRequest1

        ''' <summary>
        ''' Order 0 and the namespace fix where and under which XML namespace the body element is
        ''' written; it is the contract's only body member.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://store.example/default/soap/default?services=catalogProductRepositoryV1", Order:=0)>  _
        Public catalogProductRepositoryV1SaveRequest As CatalogProductRepositoryV1SaveRequest

        ''' <summary>
        ''' Parameterless constructor lets the contract be created empty and filled in afterwards,
        ''' as deserialisation does.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Convenience constructor for callers that have already built the data request; the
        ''' argument becomes the body member as passed.
        ''' </summary>
        Public Sub New(ByVal catalogProductRepositoryV1SaveRequest As CatalogProductRepositoryV1SaveRequest)
            MyBase.New
            Me.catalogProductRepositoryV1SaveRequest = catalogProductRepositoryV1SaveRequest
        End Sub
    End Class

    ''' <summary>
    ''' Incoming counterpart of the save contract; the reply body is read into the single
    ''' catalogProductRepositoryV1SaveResponse field.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class catalogProductRepositoryV1SaveResponse1

        ''' <summary>
        ''' A public field rather than a property, so it raises no change notifications and callers
        ''' read it directly to reach the saved product.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://store.example/default/soap/default?services=catalogProductRepositoryV1", Order:=0)>  _
        Public catalogProductRepositoryV1SaveResponse As CatalogProductRepositoryV1SaveResponse

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Lets a reply be built with its body already set, with the same single-member shape used
        ''' for the incoming message.
        ''' </summary>
        Public Sub New(ByVal catalogProductRepositoryV1SaveResponse As CatalogProductRepositoryV1SaveResponse)
            MyBase.New
            Me.catalogProductRepositoryV1SaveResponse = catalogProductRepositoryV1SaveResponse
        End Sub
    End Class

    ''' <summary>
    ''' Contract for the delete call; as with save, the unwrapped body is just the data request
    ''' carrying the sku.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class catalogProductRepositoryV1DeleteByIdRequest1

        ''' <summary>
        ''' Shares its name with the data class it holds;
        ''' Me.catalogProductRepositoryV1DeleteByIdRequest in the constructor below is what
        ''' separates the field from the parameter.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://store.example/default/soap/default?services=catalogProductRepositoryV1", Order:=0)>  _
        Public catalogProductRepositoryV1DeleteByIdRequest As CatalogProductRepositoryV1DeleteByIdRequest

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal catalogProductRepositoryV1DeleteByIdRequest As CatalogProductRepositoryV1DeleteByIdRequest)
            MyBase.New
            Me.catalogProductRepositoryV1DeleteByIdRequest = catalogProductRepositoryV1DeleteByIdRequest
        End Sub
    End Class

    ''' <summary>
    ''' Reply contract of the delete call; the Boolean outcome is found at
    ''' catalogProductRepositoryV1DeleteByIdResponse.result.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class catalogProductRepositoryV1DeleteByIdResponse1

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://store.example/default/soap/default?services=catalogProductRepositoryV1", Order:=0)>  _
        Public catalogProductRepositoryV1DeleteByIdResponse As CatalogProductRepositoryV1DeleteByIdResponse

        ''' <summary>
        ''' Needed for creation without arguments; the body field stays Nothing until assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal catalogProductRepositoryV1DeleteByIdResponse As CatalogProductRepositoryV1DeleteByIdResponse)
            MyBase.New
            Me.catalogProductRepositoryV1DeleteByIdResponse = catalogProductRepositoryV1DeleteByIdResponse
        End Sub
    End Class

    ''' <summary>
    ''' Contract for the list call; its body carries the request holding searchCriteria.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class catalogProductRepositoryV1GetListRequest1

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://store.example/default/soap/default?services=catalogProductRepositoryV1", Order:=0)>  _
        Public catalogProductRepositoryV1GetListRequest As CatalogProductRepositoryV1GetListRequest

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Wraps an already built list request so it can be sent as the message body without
        ''' further setup.
        ''' </summary>
        Public Sub New(ByVal catalogProductRepositoryV1GetListRequest As CatalogProductRepositoryV1GetListRequest)
            MyBase.New
            Me.catalogProductRepositoryV1GetListRequest = catalogProductRepositoryV1GetListRequest
        End Sub
    End Class

    ''' <summary>
    ''' Reply contract of the list call, holding the list response as its single unwrapped body
    ''' member.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class catalogProductRepositoryV1GetListResponse1

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://store.example/default/soap/default?services=catalogProductRepositoryV1", Order:=0)>  _
        Public catalogProductRepositoryV1GetListResponse As CatalogProductRepositoryV1GetListResponse

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal catalogProductRepositoryV1GetListResponse As CatalogProductRepositoryV1GetListResponse)
            MyBase.New
            Me.catalogProductRepositoryV1GetListResponse = catalogProductRepositoryV1GetListResponse
        End Sub
    End Class

    ''' <summary>
    ''' Contract for the single product get call, following the same one-member, unwrapped layout as
    ''' the other requests.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class catalogProductRepositoryV1GetRequest1

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://store.example/default/soap/default?services=catalogProductRepositoryV1", Order:=0)>  _
        Public catalogProductRepositoryV1GetRequest As CatalogProductRepositoryV1GetRequest

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Stores the given get request as the body member; passing Nothing leaves the contract
        ''' with no body content.
        ''' </summary>
        Public Sub New(ByVal catalogProductRepositoryV1GetRequest As CatalogProductRepositoryV1GetRequest)
            MyBase.New
            Me.catalogProductRepositoryV1GetRequest = catalogProductRepositoryV1GetRequest
        End Sub
    End Class

    ''' <summary>
    ''' Reply contract of the get call; its single body member holds the get response.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class catalogProductRepositoryV1GetResponse1

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://store.example/default/soap/default?services=catalogProductRepositoryV1", Order:=0)>  _
        Public catalogProductRepositoryV1GetResponse As CatalogProductRepositoryV1GetResponse

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Mirrors the other Response1 constructors: the response object passed in becomes the body
        ''' member directly.
        ''' </summary>
        Public Sub New(ByVal catalogProductRepositoryV1GetResponse As CatalogProductRepositoryV1GetResponse)
            MyBase.New
            Me.catalogProductRepositoryV1GetResponse = catalogProductRepositoryV1GetResponse
        End Sub
    End Class
End Namespace
