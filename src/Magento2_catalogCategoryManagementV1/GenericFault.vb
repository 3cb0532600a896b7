' Holds the detail of a generic SOAP fault from the category management service, in the shape
' XmlSerializer reads and writes: a trace string, an array of parameters and an array of wrapped
' errors, in that element order. Each property setter stores its value and then raises
' PropertyChanged with the property's name, so bound views see each assignment, including those
' XmlSerializer makes while deserializing.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Magento2_catalogCategoryManagementV1

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogCategoryManagementV1")> _
    Public Class GenericFault
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private traceField As String

        Private parametersField() As GenericFaultParameter

        Private wrappedErrorsField() As WrappedError

        ''' <summary>
        ''' The Order values 0, 1 and 2 fix the element sequence, so XmlSerializer writes and
        ''' expects Trace, then Parameters, then WrappedErrors.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property Trace() As String
            Get
                Return Me.traceField
            End Get
            Set(value As String)
                Me.traceField = value
                Me.RaisePropertyChanged("Trace")
            End Set
        End Property

        ''' <summary>
        ''' The array is written as a Parameters element that wraps one unqualified "item" element
        ''' per entry.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False), _
         System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
        Public Property Parameters() As GenericFaultParameter()
            Get
                Return Me.parametersField
            End Get
            Set(value As GenericFaultParameter())
                Me.parametersField = value
                Me.RaisePropertyChanged("Parameters")
            End Set
        End Property

        ''' <summary>
        ''' Uses the same wrapper-and-item layout as Parameters, at position 2.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2), _
         System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> _
        Public Property WrappedErrors() As WrappedError()
            Get
                Return Me.wrappedErrorsField
            End Get
            Set(value As WrappedError())
                Me.wrappedErrorsField = value
                Me.RaisePropertyChanged("WrappedErrors")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Fires even when the new value equals the old one, and the name passed must match the
        ''' property name exactly for bindings to react.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
