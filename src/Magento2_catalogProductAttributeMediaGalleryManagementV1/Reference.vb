Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Magento2_catalogProductAttributeMediaGalleryManagementV1
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogProductAttributeMediaGalleryManagementV1")> _
    Public Class CatalogProductAttributeMediaGalleryManagementV1CreateRequest
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        Private skuField As String
        Private entryField As CatalogDataProductAttributeMediaGalleryEntryInterface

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
        Public Property entry() As CatalogDataProductAttributeMediaGalleryEntryInterface
            Get
                Return Me.entryField
            End Get
            Set(value As CatalogDataProductAttributeMediaGalleryEntryInterface)
                Me.entryField = value
                Me.RaisePropertyChanged("entry")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogProductAttributeMediaGalleryManagementV1")> _
    Public Class CatalogProductAttributeMediaGalleryManagementV1CreateResponse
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogProductAttributeMediaGalleryManagementV1")> _
    Public Class CatalogProductAttributeMediaGalleryManagementV1GetRequest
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogProductAttributeMediaGalleryManagementV1")> _
    Public Class CatalogProductAttributeMediaGalleryManagementV1GetResponse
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogProductAttributeMediaGalleryManagementV1")> _
    Public Class CatalogProductAttributeMediaGalleryManagementV1RemoveRequest
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        Private skuField As String
        Private entryIdField As Integer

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
        Public Property entryId() As Integer
            Get
                Return Me.entryIdField
            End Get
            Set(value As Integer)
                Me.entryIdField = value
                Me.RaisePropertyChanged("entryId")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogProductAttributeMediaGalleryManagementV1")> _
    Public Class CatalogProductAttributeMediaGalleryManagementV1UpdateRequest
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogProductAttributeMediaGalleryManagementV1")> _
    Public Class CatalogProductAttributeMediaGalleryManagementV1UpdateResponse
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogProductAttributeMediaGalleryManagementV1")> _
    Public Class GenericFaultParameter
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogProductAttributeMediaGalleryManagementV1")> _
    Public Class WrappedError
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class


    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=False), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Class catalogProductAttributeMediaGalleryManagementV1CreateRequest1

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogProductAttributeMediaGalleryManagementV1", Order:=0)> _
        Public catalogProductAttributeMediaGalleryManagementV1CreateRequest As CatalogProductAttributeMediaGalleryManagementV1CreateRequest

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal catalogProductAttributeMediaGalleryManagementV1CreateRequest As CatalogProductAttributeMediaGalleryManagementV1CreateRequest)
            MyBase.New()
            Me.catalogProductAttributeMediaGalleryManagementV1CreateRequest = catalogProductAttributeMediaGalleryManagementV1CreateRequest
        End Sub
    End Class


    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=False), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Class catalogProductAttributeMediaGalleryManagementV1CreateResponse1

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogProductAttributeMediaGalleryManagementV1", Order:=0)> _
        Public catalogProductAttributeMediaGalleryManagementV1CreateResponse As CatalogProductAttributeMediaGalleryManagementV1CreateResponse

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal catalogProductAttributeMediaGalleryManagementV1CreateResponse As CatalogProductAttributeMediaGalleryManagementV1CreateResponse)
            MyBase.New()
            Me.catalogProductAttributeMediaGalleryManagementV1CreateResponse = catalogProductAttributeMediaGalleryManagementV1CreateResponse
        End Sub
    End Class


    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=False), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Class catalogProductAttributeMediaGalleryManagementV1GetRequest1

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogProductAttributeMediaGalleryManagementV1", Order:=0)> _
        Public catalogProductAttributeMediaGalleryManagementV1GetRequest As CatalogProductAttributeMediaGalleryManagementV1GetRequest

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal catalogProductAttributeMediaGalleryManagementV1GetRequest As CatalogProductAttributeMediaGalleryManagementV1GetRequest)
            MyBase.New()
            Me.catalogProductAttributeMediaGalleryManagementV1GetRequest = catalogProductAttributeMediaGalleryManagementV1GetRequest
        End Sub
    End Class


    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=False), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Class catalogProductAttributeMediaGalleryManagementV1GetResponse1

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogProductAttributeMediaGalleryManagementV1", Order:=0)> _
        Public catalogProductAttributeMediaGalleryManagementV1GetResponse As CatalogProductAttributeMediaGalleryManagementV1GetResponse

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal catalogProductAttributeMediaGalleryManagementV1GetResponse As CatalogProductAttributeMediaGalleryManagementV1GetResponse)
            MyBase.New()
            Me.catalogProductAttributeMediaGalleryManagementV1GetResponse = catalogProductAttributeMediaGalleryManagementV1GetResponse
        End Sub
    End Class


    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=False), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Class catalogProductAttributeMediaGalleryManagementV1UpdateRequest1

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogProductAttributeMediaGalleryManagementV1", Order:=0)> _
        Public catalogProductAttributeMediaGalleryManagementV1UpdateRequest As CatalogProductAttributeMediaGalleryManagementV1UpdateRequest

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal catalogProductAttributeMediaGalleryManagementV1UpdateRequest As CatalogProductAttributeMediaGalleryManagementV1UpdateRequest)
            MyBase.New()
            Me.catalogProductAttributeMediaGalleryManagementV1UpdateRequest = catalogProductAttributeMediaGalleryManagementV1UpdateRequest
        End Sub
    End Class


    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=False), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Class catalogProductAttributeMediaGalleryManagementV1UpdateResponse1

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogProductAttributeMediaGalleryManagementV1", Order:=0)> _
        Public catalogProductAttributeMediaGalleryManagementV1UpdateResponse As CatalogProductAttributeMediaGalleryManagementV1UpdateResponse

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal catalogProductAttributeMediaGalleryManagementV1UpdateResponse As CatalogProductAttributeMediaGalleryManagementV1UpdateResponse)
            MyBase.New()
            Me.catalogProductAttributeMediaGalleryManagementV1UpdateResponse = catalogProductAttributeMediaGalleryManagementV1UpdateResponse
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogProductAttributeMediaGalleryManagementV1")> _
    Public Class CatalogDataProductAttributeMediaGalleryEntryInterface
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        Private idField As Integer
        Private mediaTypeField As String
        Private labelField As String
        Private positionField As Integer
        Private disabledField As Boolean
        Private typesField As String()
        Private fileField As String
        Private contentField As FrameworkDataImageContentInterface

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

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
        Public Property mediaType() As String
            Get
                Return Me.mediaTypeField
            End Get
            Set(value As String)
                Me.mediaTypeField = value
                Me.RaisePropertyChanged("mediaType")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)> _
        Public Property label() As String
            Get
                Return Me.labelField
            End Get
            Set(value As String)
                Me.labelField = value
                Me.RaisePropertyChanged("label")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)> _
        Public Property position() As Integer
            Get
                Return Me.positionField
            End Get
            Set(value As Integer)
                Me.positionField = value
                Me.RaisePropertyChanged("position")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)> _
        Public Property disabled() As Boolean
            Get
                Return Me.disabledField
            End Get
            Set(value As Boolean)
                Me.disabledField = value
                Me.RaisePropertyChanged("disabled")
            End Set
        End Property

        <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5), _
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

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)> _
        Public Property file() As String
            Get
                Return Me.fileField
            End Get
            Set(value As String)
                Me.fileField = value
                Me.RaisePropertyChanged("file")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)> _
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

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogProductAttributeMediaGalleryManagementV1")> _
    Public Class FrameworkDataImageContentInterface
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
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
