' Plain data classes that XmlSerializer maps to and from the SOAP elements describing an order
' item's tax breakdown, plus several extension types. Data nests as item, then its appliedTaxes
' array of applied taxes, then each applied tax's extensionAttributes holding a rates array, then
' each rate's own extensionAttributes. Every property setter stores the value and then raises
' PropertyChanged with the property's name, with no validation or conversion. Optional value-type
' elements are paired with a Specified flag that the serializer reads when writing and sets when
' reading. The setters never touch those flags, so callers must set both.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Magento2_salesOrderRepositoryV1
    
    ''' <summary>
    ''' One tax line for an order item: which item it belongs to, an optional associated item, and
    ''' the taxes applied to it. DebuggerStepThrough makes the debugger step over these members, so
    ''' set breakpoints inside a setter to stop there. The XmlType namespace must match the service
    ''' schema's type namespace for the serializer to bind this class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=salesOrderRepositoryV1")>  _
    Public Class TaxDataOrderTaxDetailsItemInterface
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Null means no type element is written, because reference-typed elements default to
        ''' IsNullable false.
        ''' </summary>
        Private typeField As String
        
        ''' <summary>
        ''' An Integer cannot be Nothing, so presence on the wire is tracked separately by
        ''' itemIdFieldSpecified.
        ''' </summary>
        Private itemIdField As Integer
        
        ''' <summary>
        ''' Starts False, so itemId is omitted on output until a caller sets itemIdSpecified. For
        ''' example, assigning itemId = 5 alone sends no itemId element at all. On input the
        ''' serializer sets it True only when the element was present, which tells a real 0 apart
        ''' from an absent value.
        ''' </summary>
        Private itemIdFieldSpecified As Boolean
        
        ''' <summary>
        ''' Behaves like itemId: its value is only written when associatedItemIdFieldSpecified is
        ''' True.
        ''' </summary>
        Private associatedItemIdField As Integer
        
        Private associatedItemIdFieldSpecified As Boolean
        
        ''' <summary>
        ''' Null omits the appliedTaxes wrapper entirely. An empty array writes an empty wrapper
        ''' element instead.
        ''' </summary>
        Private appliedTaxesField() As TaxDataOrderTaxDetailsAppliedTaxInterface
        
        ''' <summary>
        ''' Null omits the element. A non-null instance serializes its own nested content.
        ''' </summary>
        Private extensionAttributesField As TaxDataOrderTaxDetailsItemExtensionInterface
        
        ''' <summary>
        ''' Every serialized member of this class carries an explicit Order, as XmlSerializer
        ''' requires once any member uses Order. These numbers fix the element sequence (type,
        ''' itemId, associatedItemId, appliedTaxes, extensionAttributes), so renumber them together
        ''' or the sequence will no longer match the schema.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property type() As String
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
                ' The name passed here is a literal string. Renaming the property without updating
                ' it leaves listeners watching the old name.
                Me.RaisePropertyChanged("type")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property itemId() As Integer
            Get
                Return Me.itemIdField
            End Get
            Set
                Me.itemIdField = value
                Me.RaisePropertyChanged("itemId")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. The serializer still finds it by the
        ''' name pattern member-plus-Specified, so renaming itemId also requires renaming this
        ''' property.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property itemIdSpecified() As Boolean
            Get
                Return Me.itemIdFieldSpecified
            End Get
            Set
                Me.itemIdFieldSpecified = value
                Me.RaisePropertyChanged("itemIdSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Written in position 2 only when associatedItemIdSpecified is True, otherwise the element
        ''' is skipped and the order of the rest is unchanged.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property associatedItemId() As Integer
            Get
                Return Me.associatedItemIdField
            End Get
            Set
                Me.associatedItemIdField = value
                Me.RaisePropertyChanged("associatedItemId")
            End Set
        End Property
        
        ''' <summary>
        ''' Same convention as itemIdSpecified, linked to associatedItemId by name.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property associatedItemIdSpecified() As Boolean
            Get
                Return Me.associatedItemIdFieldSpecified
            End Get
            Set
                Me.associatedItemIdFieldSpecified = value
                Me.RaisePropertyChanged("associatedItemIdSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The array is written as an appliedTaxes element with each entry as a child element named
        ''' item, in array order.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3),  _
         System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
        Public Property appliedTaxes() As TaxDataOrderTaxDetailsAppliedTaxInterface()
            Get
                Return Me.appliedTaxesField
            End Get
            Set
                Me.appliedTaxesField = value
                Me.RaisePropertyChanged("appliedTaxes")
            End Set
        End Property
        
        ''' <summary>
        ''' The last element in the sequence. Its type holds no further tax data beyond what that
        ''' class declares.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property extensionAttributes() As TaxDataOrderTaxDetailsItemExtensionInterface
            Get
                Return Me.extensionAttributesField
            End Get
            Set
                Me.extensionAttributesField = value
                Me.RaisePropertyChanged("extensionAttributes")
            End Set
        End Property
        
        ''' <summary>
        ''' Raised by every setter in this class after the field changes, including the Specified
        ''' flags.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Reads the event's hidden backing field into a local before testing it. This way a
        ''' handler detached on another thread between the test and the call cannot turn the call
        ''' into a null invocation. With no subscribers, setters just store the value.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' One tax applied to an item: its code and title, the percent, the amount in two forms, and
    ''' extension data carrying the underlying rates.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=salesOrderRepositoryV1")>  _
    Public Class TaxDataOrderTaxDetailsAppliedTaxInterface
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private codeField As String
        
        Private titleField As String
        
        ''' <summary>
        ''' Optional on the wire, tracked by percentFieldSpecified. Unless that flag is set, a value
        ''' assigned here is not sent.
        ''' </summary>
        Private percentField As Single
        
        Private percentFieldSpecified As Boolean
        
        ''' <summary>
        ''' Has no Specified partner, so amount is always written, as 0 when never assigned. On
        ''' input a missing element simply leaves it at 0.
        ''' </summary>
        Private amountField As Single
        
        ''' <summary>
        ''' Also unconditionally written, in position 4 right after amount.
        ''' </summary>
        Private baseAmountField As Single
        
        ''' <summary>
        ''' Gives access to the rates that make up this applied tax, through the class below.
        ''' </summary>
        Private extensionAttributesField As TaxDataOrderTaxDetailsAppliedTaxExtensionInterface
        
        ''' <summary>
        ''' Order runs from 0 to 5 here: code, title, percent, amount, baseAmount,
        ''' extensionAttributes.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property code() As String
            Get
                Return Me.codeField
            End Get
            Set
                Me.codeField = value
                Me.RaisePropertyChanged("code")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property title() As String
            Get
                Return Me.titleField
            End Get
            Set
                Me.titleField = value
                Me.RaisePropertyChanged("title")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property percent() As Single
            Get
                Return Me.percentField
            End Get
            Set
                Me.percentField = value
                Me.RaisePropertyChanged("percent")
            End Set
        End Property
        
        ''' <summary>
        ''' Pairs with percent by name. Set it True together with percent, or the percent element is
        ''' dropped on output.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property percentSpecified() As Boolean
            Get
                Return Me.percentFieldSpecified
            End Get
            Set
                Me.percentFieldSpecified = value
                Me.RaisePropertyChanged("percentSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The value is written even when percent is unspecified, since only percent has an
        ''' omission flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property amount() As Single
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
                Me.RaisePropertyChanged("amount")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property baseAmount() As Single
            Get
                Return Me.baseAmountField
            End Get
            Set
                Me.baseAmountField = value
                Me.RaisePropertyChanged("baseAmount")
            End Set
        End Property
        
        ''' <summary>
        ''' Null omits the element, and with it any rate breakdown for this tax.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property extensionAttributes() As TaxDataOrderTaxDetailsAppliedTaxExtensionInterface
            Get
                Return Me.extensionAttributesField
            End Get
            Set
                Me.extensionAttributesField = value
                Me.RaisePropertyChanged("extensionAttributes")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Extension payload of an applied tax, whose only content is the list of rates that make up
    ''' that tax.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=salesOrderRepositoryV1")>  _
    Public Class TaxDataOrderTaxDetailsAppliedTaxExtensionInterface
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Null omits the rates wrapper. An empty array writes an empty one.
        ''' </summary>
        Private ratesField() As TaxDataAppliedTaxRateInterface
        
        ''' <summary>
        ''' The attribute order here differs from appliedTaxes but means the same: a rates wrapper
        ''' with one child named item per entry.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false),  _
         System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property rates() As TaxDataAppliedTaxRateInterface()
            Get
                Return Me.ratesField
            End Get
            Set
                Me.ratesField = value
                ' Raises the notification only for replacing the whole array. Changing an element
                ' inside the existing array raises nothing here.
                Me.RaisePropertyChanged("rates")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' A single tax rate inside an applied tax. It repeats the code, title and optional percent,
    ''' but has no amount fields.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=salesOrderRepositoryV1")>  _
    Public Class TaxDataAppliedTaxRateInterface
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private codeField As String
        
        Private titleField As String
        
        Private percentField As Single
        
        ''' <summary>
        ''' Same omission rule as in the applied tax: False keeps percent off the wire, and reading
        ''' sets it only when the element appears.
        ''' </summary>
        Private percentFieldSpecified As Boolean
        
        Private extensionAttributesField As TaxDataAppliedTaxRateExtensionInterface
        
        ''' <summary>
        ''' Order covers code, title, percent and extensionAttributes in that sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property code() As String
            Get
                Return Me.codeField
            End Get
            Set
                Me.codeField = value
                Me.RaisePropertyChanged("code")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property title() As String
            Get
                Return Me.titleField
            End Get
            Set
                Me.titleField = value
                Me.RaisePropertyChanged("title")
            End Set
        End Property
        
        ''' <summary>
        ''' Single is used here as in the applied tax, so values round-trip at single precision.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property percent() As Single
            Get
                Return Me.percentField
            End Get
            Set
                Me.percentField = value
                Me.RaisePropertyChanged("percent")
            End Set
        End Property
        
        ''' <summary>
        ''' Linked to percent only by its name. Keep the two names in step when renaming.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property percentSpecified() As Boolean
            Get
                Return Me.percentFieldSpecified
            End Get
            Set
                Me.percentFieldSpecified = value
                Me.RaisePropertyChanged("percentSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Points to an extension class that declares no properties, so a non-null value serializes
        ''' as an empty element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property extensionAttributes() As TaxDataAppliedTaxRateExtensionInterface
            Get
                Return Me.extensionAttributesField
            End Get
            Set
                Me.extensionAttributesField = value
                Me.RaisePropertyChanged("extensionAttributes")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' Invoked on the local copy taken just above, not on the field, so the null test
                ' and the call see the same delegate.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Extension point for a rate that declares no data members. On input the serializer skips any
    ''' child elements it does not recognise.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=salesOrderRepositoryV1")>  _
    Public Class TaxDataAppliedTaxRateExtensionInterface
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Has no setters in this class to raise it. It exists to satisfy INotifyPropertyChanged
        ''' like its sibling classes.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Shipping-assignment extension type with no data members, so instances serialize as empty
    ''' elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=salesOrderRepositoryV1")>  _
    Public Class SalesDataShippingAssignmentExtensionInterface
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Declared so the class implements INotifyPropertyChanged, although nothing in this class
        ''' raises it.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Shipping extension type, empty in the same way as the shipping-assignment extension above
    ''' it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=salesOrderRepositoryV1")>  _
    Public Class SalesDataShippingExtensionInterface
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Copies the handler to a local before testing it, the same pattern as the other classes,
        ''' so a concurrent unsubscribe cannot cause a null call.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
End Namespace
