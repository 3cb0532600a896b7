' Carries the fault details that the catalog product repository SOAP messages can return, in a
' form XmlSerializer maps to and from XML: a trace string, a list of parameters and a list of
' wrapped errors, always written in that order. Each setter stores the value first and then raises
' PropertyChanged with the property's own name, so anything bound to a fault sees the new value
' when the event arrives.
Namespace Magento2_catalogProductRepositoryV1
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.syrarex-market.com/default/soap/default?services=catalogProductR"& _ 
        "epositoryV1")>  _
    Public Class GenericFault
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private traceField As String
        
        Private parametersField() As GenericFaultParameter
        
        Private wrappedErrorsField() As WrappedError
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property Trace() As String
            Get
                Return Me.traceField
            End Get
            Set
                Me.traceField = value
                ' Raised after the field is written, so a handler that reads Trace sees the new
                ' value; it fires on every assignment, even when the value is unchanged.
                Me.RaisePropertyChanged("Trace")
            End Set
        End Property
        
        ''' <summary>
        ''' Each array entry is written as an unqualified item child inside the Parameters element;
        ''' when the array is Nothing the whole Parameters element is left out.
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
        
        ''' <summary>
        ''' RaiseEvent does nothing when no handler is attached, so setters can call this
        ''' unconditionally; the name passed must match the property name exactly or bound views
        ''' will not refresh.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
