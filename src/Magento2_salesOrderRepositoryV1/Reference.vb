' Declares XML data types for an order-repository SOAP service: a fault description, its key/value
' parameters, nested wrapped errors and an extension type with no members. GenericFault holds a
' trace string plus two arrays. Each WrappedError in turn holds a message and its own parameter
' array, so GenericFaultParameter is reused at both levels. Every property setter stores its value
' and then raises PropertyChanged. Member Order values fix the XML element sequence that
' XmlSerializer reads and writes.
Option Strict On
Option Explicit On


Namespace Magento2_salesOrderRepositoryV1
    
    ''' <summary>
    ''' Describes a failure reported by the service, with Trace, Parameters and WrappedErrors in
    ''' that XML order. Either array may be null when its element is absent, so readers should check
    ''' before looping.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.webstore.example/default/soap/default?services=salesOrderRepositoryV1")>  _
    Public Class GenericFault
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private traceField As String
        
        ''' <summary>
        ''' Array of key/value details for the fault. The setter replaces the whole array, so
        ''' editing elements in place raises no notification.
        ''' </summary>
        Private parametersField() As GenericFaultParameter
        
        Private wrappedErrorsField() As WrappedError
        
        ''' <summary>
        ''' Order 0 makes Trace the first child element. A null value leaves the element out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property Trace() As String
            Get
                Return Me.traceField
            End Get
            Set
                Me.traceField = value
                Me.RaisePropertyChanged("Trace")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlArray with XmlArrayItem gives a Parameters element wrapping repeated item children.
        ''' IsNullable false means null entries are not written as nil item elements.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1),  _
         System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
        Public Property Parameters() As GenericFaultParameter()
            Get
                Return Me.parametersField
            End Get
            Set
                Me.parametersField = value
                Me.RaisePropertyChanged("Parameters")
            End Set
        End Property
        
        ''' <summary>
        ''' Same item layout as Parameters, with Order 2 placing it last.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2),  _
         System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
        Public Property WrappedErrors() As WrappedError()
            Get
                Return Me.wrappedErrorsField
            End Get
            Set
                Me.wrappedErrorsField = value
                Me.RaisePropertyChanged("WrappedErrors")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' One key/value pair of a fault, both plain strings. The arrays holding these do nothing to
    ''' prevent duplicate keys.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.webstore.example/default/soap/default?services=salesOrderRepositoryV1")>  _
    Public Class GenericFaultParameter
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private keyField As String
        
        Private valueField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property key() As String
            Get
                Return Me.keyField
            End Get
            Set
                Me.keyField = value
                Me.RaisePropertyChanged("key")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1 writes value after key within each item element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property value() As String
            Get
                Return Me.valueField
            End Get
            Set
                ' Inside this setter, value is the implicit setter argument and shadows the
                ' property of the same name, so the incoming value is stored rather than the
                ' property read.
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
    ''' One inner error: a message followed by its own parameter array, serialized in that order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.webstore.example/default/soap/default?services=salesOrderRepositoryV1")>  _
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
        ''' The lower-case name makes the XML element parameters, unlike Parameters on GenericFault,
        ''' so code reading both levels must use each name as it stands.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1),  _
         System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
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
    ''' Has no properties, so it serializes as an element with no children. No member here calls
    ''' RaisePropertyChanged.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.webstore.example/default/soap/default?services=salesOrderRepositoryV1")>  _
    Public Class TaxDataOrderTaxDetailsItemExtensionInterface
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
