' Holds the detail of a SOAP fault from the product media gallery service as an XML-serializable
' data class: a trace string, an array of fault parameters and an array of wrapped errors, written
' in that fixed order. Each array is sent as unqualified "item" elements, and every property
' setter stores its value and then raises PropertyChanged with the property's name.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Magento2_catalogProductAttributeMediaGalleryManagementV1
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogProductAttributeMed"& _ 
        "iaGalleryManagementV1")>  _
    Public Class GenericFault
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Trace text from the fault. It stays Nothing when the fault carries no Trace element.
        ''' </summary>
        Private traceField As String
        
        ''' <summary>
        ''' Parameter entries of the fault. Because the item attribute sets IsNullable false,
        ''' Nothing entries in this array produce no item elements.
        ''' </summary>
        Private parametersField() As GenericFaultParameter
        
        ''' <summary>
        ''' Nested errors, each as a WrappedError item, using the same wrapper-and-item layout as
        ''' Parameters.
        ''' </summary>
        Private wrappedErrorsField() As WrappedError
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        ''' Called by each setter after the backing field is updated, so handlers read the new
        ''' value; with no subscribers, the call does nothing.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
