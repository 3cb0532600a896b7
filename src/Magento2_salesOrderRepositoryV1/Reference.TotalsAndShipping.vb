' Holds the shipping part of a sales order as plain data objects that XmlSerializer maps to and
' from XML elements in the service's namespace. SalesDataShippingInterface is the outer record,
' and it points to an address, a method string, a SalesDataTotalInterface of shipping amounts and
' an extension object. The totals class pairs each Single amount with a Boolean Specified flag,
' and the serializer reads that flag to decide whether the element appears, so callers must set
' both. Every property setter stores the value and then raises PropertyChanged with the property's
' name, so bound views or other listeners can follow edits.
Namespace Magento2_salesOrderRepositoryV1
    
    ''' <summary>
    ''' Has no fields or properties, so XmlSerializer writes an instance as an empty element and
    ''' skips unknown child elements when reading. Only the change-notification members are present.
    ''' XmlType places the type in the service's XML namespace so that it matches the schema type of
    ''' the same name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.syrarex-market.com/default/soap/default?services=salesOrderRepositoryV1")>  _
    Public Class SalesDataTotalExtensionInterface
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Visual Basic backs this event with the hidden PropertyChangedEvent field, and
        ''' RaisePropertyChanged reads that field directly.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copies the delegate to a local first, so a handler removed on another thread between
            ' the null check and the call cannot leave a null delegate to invoke.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' Handlers run synchronously on the setter's thread, so an exception thrown by a
                ' handler comes out of the property setter that caused it.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds eighteen shipping amounts: nine with the base prefix at element orders 0 to 8 and nine
    ''' without it at orders 9 to 17, followed by extensionAttributes at order 18. Both groups use
    ''' the same names in the same order, so the element at order n and the one at order n+9 form a
    ''' pair, for example baseShippingTaxAmount at 7 and shippingTaxAmount at 16.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.syrarex-market.com/default/soap/default?services=salesOrderRepositoryV1")>  _
    Public Class SalesDataTotalInterface
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Single is a value type, so an unset amount reads as 0 rather than Nothing. The Specified
        ''' flag beside it is what tells an absent element apart from a real zero.
        ''' </summary>
        Private baseShippingAmountField As Single
        
        ''' <summary>
        ''' Starts False, so unless a caller or the serializer sets it, baseShippingAmount is left
        ''' out of the written XML.
        ''' </summary>
        Private baseShippingAmountFieldSpecified As Boolean
        
        Private baseShippingCanceledField As Single
        
        Private baseShippingCanceledFieldSpecified As Boolean
        
        Private baseShippingDiscountAmountField As Single
        
        Private baseShippingDiscountAmountFieldSpecified As Boolean
        
        Private baseShippingDiscountTaxCompensationAmntField As Single
        
        Private baseShippingDiscountTaxCompensationAmntFieldSpecified As Boolean
        
        Private baseShippingInclTaxField As Single
        
        Private baseShippingInclTaxFieldSpecified As Boolean
        
        Private baseShippingInvoicedField As Single
        
        Private baseShippingInvoicedFieldSpecified As Boolean
        
        Private baseShippingRefundedField As Single
        
        Private baseShippingRefundedFieldSpecified As Boolean
        
        Private baseShippingTaxAmountField As Single
        
        Private baseShippingTaxAmountFieldSpecified As Boolean
        
        Private baseShippingTaxRefundedField As Single
        
        Private baseShippingTaxRefundedFieldSpecified As Boolean
        
        Private shippingAmountField As Single
        
        Private shippingAmountFieldSpecified As Boolean
        
        Private shippingCanceledField As Single
        
        Private shippingCanceledFieldSpecified As Boolean
        
        Private shippingDiscountAmountField As Single
        
        Private shippingDiscountAmountFieldSpecified As Boolean
        
        ''' <summary>
        ''' The field name matches its element at order 12, while the base counterpart field keeps
        ''' the shorter Amnt spelling of its own element.
        ''' </summary>
        Private shippingDiscountTaxCompensationAmountField As Single
        
        Private shippingDiscountTaxCompensationAmountFieldSpecified As Boolean
        
        Private shippingInclTaxField As Single
        
        Private shippingInclTaxFieldSpecified As Boolean
        
        Private shippingInvoicedField As Single
        
        Private shippingInvoicedFieldSpecified As Boolean
        
        Private shippingRefundedField As Single
        
        Private shippingRefundedFieldSpecified As Boolean
        
        Private shippingTaxAmountField As Single
        
        Private shippingTaxAmountFieldSpecified As Boolean
        
        Private shippingTaxRefundedField As Single
        
        Private shippingTaxRefundedFieldSpecified As Boolean
        
        ''' <summary>
        ''' Unlike the amounts, this is a reference, so Nothing already means absent and no
        ''' Specified flag is needed.
        ''' </summary>
        Private extensionAttributesField As SalesDataTotalExtensionInterface
        
        ''' <summary>
        ''' XmlSerializer requires that once any member of a type uses Order, every serialized
        ''' member does. The numbers fix the element sequence the schema expects, so inserting a
        ''' property in the middle means renumbering those after it. Unqualified form writes the
        ''' element name without a namespace prefix.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property baseShippingAmount() As Single
            Get
                Return Me.baseShippingAmountField
            End Get
            Set
                ' Assigning here does not set baseShippingAmountSpecified. For example, setting
                ' 5.0 alone still leaves the element out of the output, because the flag stays
                ' False.
                Me.baseShippingAmountField = value
                ' Raised on every assignment, even when the new value equals the old one, since no
                ' comparison is made.
                Me.RaisePropertyChanged("baseShippingAmount")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer links it to
        ''' baseShippingAmount by the Specified suffix: it writes the element only while the flag is
        ''' True, and it sets the flag True when the element is read.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property baseShippingAmountSpecified() As Boolean
            Get
                Return Me.baseShippingAmountFieldSpecified
            End Get
            Set
                ' Notifies under its own name, so a listener that watches only the amount does not
                ' learn that the amount became included or excluded.
                Me.baseShippingAmountFieldSpecified = value
                Me.RaisePropertyChanged("baseShippingAmountSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property baseShippingCanceled() As Single
            Get
                Return Me.baseShippingCanceledField
            End Get
            Set
                Me.baseShippingCanceledField = value
                Me.RaisePropertyChanged("baseShippingCanceled")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property baseShippingCanceledSpecified() As Boolean
            Get
                Return Me.baseShippingCanceledFieldSpecified
            End Get
            Set
                Me.baseShippingCanceledFieldSpecified = value
                Me.RaisePropertyChanged("baseShippingCanceledSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property baseShippingDiscountAmount() As Single
            Get
                Return Me.baseShippingDiscountAmountField
            End Get
            Set
                Me.baseShippingDiscountAmountField = value
                Me.RaisePropertyChanged("baseShippingDiscountAmount")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property baseShippingDiscountAmountSpecified() As Boolean
            Get
                Return Me.baseShippingDiscountAmountFieldSpecified
            End Get
            Set
                Me.baseShippingDiscountAmountFieldSpecified = value
                Me.RaisePropertyChanged("baseShippingDiscountAmountSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The element name ends in Amnt, while the non-base counterpart at order 12 ends in
        ''' Amount. The property name is the element name, so renaming either one changes what is
        ''' read and written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property baseShippingDiscountTaxCompensationAmnt() As Single
            Get
                Return Me.baseShippingDiscountTaxCompensationAmntField
            End Get
            Set
                Me.baseShippingDiscountTaxCompensationAmntField = value
                Me.RaisePropertyChanged("baseShippingDiscountTaxCompensationAmnt")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property baseShippingDiscountTaxCompensationAmntSpecified() As Boolean
            Get
                Return Me.baseShippingDiscountTaxCompensationAmntFieldSpecified
            End Get
            Set
                Me.baseShippingDiscountTaxCompensationAmntFieldSpecified = value
                Me.RaisePropertyChanged("baseShippingDiscountTaxCompensationAmntSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property baseShippingInclTax() As Single
            Get
                Return Me.baseShippingInclTaxField
            End Get
            Set
                Me.baseShippingInclTaxField = value
                Me.RaisePropertyChanged("baseShippingInclTax")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property baseShippingInclTaxSpecified() As Boolean
            Get
                Return Me.baseShippingInclTaxFieldSpecified
            End Get
            Set
                Me.baseShippingInclTaxFieldSpecified = value
                Me.RaisePropertyChanged("baseShippingInclTaxSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property baseShippingInvoiced() As Single
            Get
                Return Me.baseShippingInvoicedField
            End Get
            Set
                Me.baseShippingInvoicedField = value
                Me.RaisePropertyChanged("baseShippingInvoiced")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property baseShippingInvoicedSpecified() As Boolean
            Get
                Return Me.baseShippingInvoicedFieldSpecified
            End Get
            Set
                Me.baseShippingInvoicedFieldSpecified = value
                Me.RaisePropertyChanged("baseShippingInvoicedSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property baseShippingRefunded() As Single
            Get
                Return Me.baseShippingRefundedField
            End Get
            Set
                Me.baseShippingRefundedField = value
                Me.RaisePropertyChanged("baseShippingRefunded")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property baseShippingRefundedSpecified() As Boolean
            Get
                Return Me.baseShippingRefundedFieldSpecified
            End Get
            Set
                Me.baseShippingRefundedFieldSpecified = value
                Me.RaisePropertyChanged("baseShippingRefundedSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property baseShippingTaxAmount() As Single
            Get
                Return Me.baseShippingTaxAmountField
            End Get
            Set
                Me.baseShippingTaxAmountField = value
                Me.RaisePropertyChanged("baseShippingTaxAmount")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property baseShippingTaxAmountSpecified() As Boolean
            Get
                Return Me.baseShippingTaxAmountFieldSpecified
            End Get
            Set
                Me.baseShippingTaxAmountFieldSpecified = value
                Me.RaisePropertyChanged("baseShippingTaxAmountSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property baseShippingTaxRefunded() As Single
            Get
                Return Me.baseShippingTaxRefundedField
            End Get
            Set
                Me.baseShippingTaxRefundedField = value
                Me.RaisePropertyChanged("baseShippingTaxRefunded")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property baseShippingTaxRefundedSpecified() As Boolean
            Get
                Return Me.baseShippingTaxRefundedFieldSpecified
            End Get
            Set
                Me.baseShippingTaxRefundedFieldSpecified = value
                Me.RaisePropertyChanged("baseShippingTaxRefundedSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Starts the second group of nine, whose orders 9 to 17 follow the same name sequence as
        ''' orders 0 to 8, without the base prefix.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property shippingAmount() As Single
            Get
                Return Me.shippingAmountField
            End Get
            Set
                Me.shippingAmountField = value
                Me.RaisePropertyChanged("shippingAmount")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property shippingAmountSpecified() As Boolean
            Get
                Return Me.shippingAmountFieldSpecified
            End Get
            Set
                Me.shippingAmountFieldSpecified = value
                Me.RaisePropertyChanged("shippingAmountSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property shippingCanceled() As Single
            Get
                Return Me.shippingCanceledField
            End Get
            Set
                Me.shippingCanceledField = value
                Me.RaisePropertyChanged("shippingCanceled")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property shippingCanceledSpecified() As Boolean
            Get
                Return Me.shippingCanceledFieldSpecified
            End Get
            Set
                Me.shippingCanceledFieldSpecified = value
                Me.RaisePropertyChanged("shippingCanceledSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property shippingDiscountAmount() As Single
            Get
                Return Me.shippingDiscountAmountField
            End Get
            Set
                Me.shippingDiscountAmountField = value
                Me.RaisePropertyChanged("shippingDiscountAmount")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property shippingDiscountAmountSpecified() As Boolean
            Get
                Return Me.shippingDiscountAmountFieldSpecified
            End Get
            Set
                Me.shippingDiscountAmountFieldSpecified = value
                Me.RaisePropertyChanged("shippingDiscountAmountSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property shippingDiscountTaxCompensationAmount() As Single
            Get
                Return Me.shippingDiscountTaxCompensationAmountField
            End Get
            Set
                Me.shippingDiscountTaxCompensationAmountField = value
                Me.RaisePropertyChanged("shippingDiscountTaxCompensationAmount")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property shippingDiscountTaxCompensationAmountSpecified() As Boolean
            Get
                Return Me.shippingDiscountTaxCompensationAmountFieldSpecified
            End Get
            Set
                Me.shippingDiscountTaxCompensationAmountFieldSpecified = value
                Me.RaisePropertyChanged("shippingDiscountTaxCompensationAmountSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property shippingInclTax() As Single
            Get
                Return Me.shippingInclTaxField
            End Get
            Set
                Me.shippingInclTaxField = value
                Me.RaisePropertyChanged("shippingInclTax")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property shippingInclTaxSpecified() As Boolean
            Get
                Return Me.shippingInclTaxFieldSpecified
            End Get
            Set
                Me.shippingInclTaxFieldSpecified = value
                Me.RaisePropertyChanged("shippingInclTaxSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property shippingInvoiced() As Single
            Get
                Return Me.shippingInvoicedField
            End Get
            Set
                Me.shippingInvoicedField = value
                Me.RaisePropertyChanged("shippingInvoiced")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property shippingInvoicedSpecified() As Boolean
            Get
                Return Me.shippingInvoicedFieldSpecified
            End Get
            Set
                Me.shippingInvoicedFieldSpecified = value
                Me.RaisePropertyChanged("shippingInvoicedSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property shippingRefunded() As Single
            Get
                Return Me.shippingRefundedField
            End Get
            Set
                Me.shippingRefundedField = value
                Me.RaisePropertyChanged("shippingRefunded")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property shippingRefundedSpecified() As Boolean
            Get
                Return Me.shippingRefundedFieldSpecified
            End Get
            Set
                Me.shippingRefundedFieldSpecified = value
                Me.RaisePropertyChanged("shippingRefundedSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property shippingTaxAmount() As Single
            Get
                Return Me.shippingTaxAmountField
            End Get
            Set
                Me.shippingTaxAmountField = value
                Me.RaisePropertyChanged("shippingTaxAmount")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property shippingTaxAmountSpecified() As Boolean
            Get
                Return Me.shippingTaxAmountFieldSpecified
            End Get
            Set
                Me.shippingTaxAmountFieldSpecified = value
                ' Set this together with shippingTaxAmount. After a read it is True only if the
                ' shippingTaxAmount element was present, so False means the amount was absent, not
                ' zero.
                Me.RaisePropertyChanged("shippingTaxAmountSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property shippingTaxRefunded() As Single
            Get
                Return Me.shippingTaxRefundedField
            End Get
            Set
                Me.shippingTaxRefundedField = value
                Me.RaisePropertyChanged("shippingTaxRefunded")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property shippingTaxRefundedSpecified() As Boolean
            Get
                Return Me.shippingTaxRefundedFieldSpecified
            End Get
            Set
                Me.shippingTaxRefundedFieldSpecified = value
                Me.RaisePropertyChanged("shippingTaxRefundedSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing by default. A null element reference without IsNullable is omitted from the
        ''' written XML. When the element is present on reading, a new
        ''' SalesDataTotalExtensionInterface is created even if the element is empty.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property extensionAttributes() As SalesDataTotalExtensionInterface
            Get
                Return Me.extensionAttributesField
            End Get
            Set
                ' Stores the reference itself, so later edits to that object are shared with
                ' whoever passed it in and raise no event on this class.
                Me.extensionAttributesField = value
                Me.RaisePropertyChanged("extensionAttributes")
            End Set
        End Property
        
        ''' <summary>
        ''' Each of the three classes declares its own event and raiser rather than sharing a base,
        ''' so a change to notification behaviour must be made in all three.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so that a subclass can announce changes to properties it adds. Pass the exact
        ''' property name, because listeners match on that string.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Groups one shipment's address, method text and totals into a single element, in that order,
    ''' followed by its extension object at order 3.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.syrarex-market.com/default/soap/default?services=salesOrderRepositoryV1")>  _
    Public Class SalesDataShippingInterface
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' All four fields are references, so each starts as Nothing, and while still Nothing it is
        ''' left out of the XML rather than written as an empty element.
        ''' </summary>
        Private addressField As SalesDataOrderAddressInterface
        
        Private methodField As String
        
        Private totalField As SalesDataTotalInterface
        
        Private extensionAttributesField As SalesDataShippingExtensionInterface
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property address() As SalesDataOrderAddressInterface
            Get
                Return Me.addressField
            End Get
            Set
                Me.addressField = value
                Me.RaisePropertyChanged("address")
            End Set
        End Property
        
        ''' <summary>
        ''' The text is stored as given with no check. An empty string is written as an empty
        ''' element, while Nothing leaves the element out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property method() As String
            Get
                Return Me.methodField
            End Get
            Set
                Me.methodField = value
                Me.RaisePropertyChanged("method")
            End Set
        End Property
        
        ''' <summary>
        ''' The totals object is held by reference, so changing its amounts afterwards changes what
        ''' this shipping record serializes but raises no total notification here. Listeners must
        ''' also subscribe to the SalesDataTotalInterface itself.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property total() As SalesDataTotalInterface
            Get
                Return Me.totalField
            End Get
            Set
                Me.totalField = value
                Me.RaisePropertyChanged("total")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property extensionAttributes() As SalesDataShippingExtensionInterface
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
            ' Same local copy as in the other two classes, so an unsubscribe racing with this call
            ' cannot cause a null invocation.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' A null delegate means no listeners are attached, so the call is skipped and setting
            ' a property costs only the assignment.
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
