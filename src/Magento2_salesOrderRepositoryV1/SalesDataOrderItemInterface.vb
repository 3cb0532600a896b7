' Holds the data of one order item as a plain object that XmlSerializer turns into XML and back,
' for the SOAP service named in the type's XmlType namespace. Each private field backs one public
' property, and each property's XmlElement Order fixes where its element sits in the sequence 0 to
' 94. Every Single or Integer value has a companion Specified flag. The serializer reads that flag
' to decide whether to write the element, and sets it when the element was present on input.
' String and object properties are simply left out when they are Nothing. Every setter stores its
' value and then calls RaisePropertyChanged, so listeners on PropertyChanged hear about each
' assignment.
Option Strict On
Option Explicit On


Namespace Magento2_salesOrderRepositoryV1
    
    ''' <summary>
    ''' SerializableAttribute lets runtime formatters copy the private fields directly.
    ''' DebuggerStepThrough makes the debugger step over these trivial accessors instead of into
    ''' them. XmlType places the type in the service namespace, while each child element is marked
    ''' Unqualified and so is written without that namespace. The class is not sealed, and
    ''' RaisePropertyChanged is Protected, so a subclass can add members that raise the same
    ''' notifications.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.store.example/default/soap/default?services=salesOrderRepositoryV1")>  _
    Public Class SalesDataOrderItemInterface
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' String fields such as this one have no Specified partner. A Nothing value is what keeps
        ''' the element out of the XML, and any element that is present, even an empty one, fills
        ''' the field on reading.
        ''' </summary>
        Private additionalDataField As String
        
        ''' <summary>
        ''' Numeric fields start at 0 on a new instance, so the number alone cannot tell an absent
        ''' element from a real zero. The Boolean field declared right after each one records
        ''' presence instead.
        ''' </summary>
        Private amountRefundedField As Single
        
        ''' <summary>
        ''' This presence flag for amountRefundedField is False by default, so a freshly built item
        ''' sends no amountRefunded element until a caller sets the flag to True.
        ''' </summary>
        Private amountRefundedFieldSpecified As Boolean
        
        Private appliedRuleIdsField As String
        
        Private baseAmountRefundedField As Single
        
        Private baseAmountRefundedFieldSpecified As Boolean
        
        Private baseCostField As Single
        
        Private baseCostFieldSpecified As Boolean
        
        Private baseDiscountAmountField As Single
        
        Private baseDiscountAmountFieldSpecified As Boolean
        
        Private baseDiscountInvoicedField As Single
        
        Private baseDiscountInvoicedFieldSpecified As Boolean
        
        Private baseDiscountRefundedField As Single
        
        Private baseDiscountRefundedFieldSpecified As Boolean
        
        Private baseDiscountTaxCompensationAmountField As Single
        
        Private baseDiscountTaxCompensationAmountFieldSpecified As Boolean
        
        Private baseDiscountTaxCompensationInvoicedField As Single
        
        Private baseDiscountTaxCompensationInvoicedFieldSpecified As Boolean
        
        Private baseDiscountTaxCompensationRefundedField As Single
        
        Private baseDiscountTaxCompensationRefundedFieldSpecified As Boolean
        
        Private baseOriginalPriceField As Single
        
        Private baseOriginalPriceFieldSpecified As Boolean
        
        Private basePriceField As Single
        
        Private basePriceFieldSpecified As Boolean
        
        Private basePriceInclTaxField As Single
        
        Private basePriceInclTaxFieldSpecified As Boolean
        
        Private baseRowInvoicedField As Single
        
        Private baseRowInvoicedFieldSpecified As Boolean
        
        Private baseRowTotalField As Single
        
        Private baseRowTotalFieldSpecified As Boolean
        
        Private baseRowTotalInclTaxField As Single
        
        Private baseRowTotalInclTaxFieldSpecified As Boolean
        
        Private baseTaxAmountField As Single
        
        Private baseTaxAmountFieldSpecified As Boolean
        
        Private baseTaxBeforeDiscountField As Single
        
        Private baseTaxBeforeDiscountFieldSpecified As Boolean
        
        Private baseTaxInvoicedField As Single
        
        Private baseTaxInvoicedFieldSpecified As Boolean
        
        Private baseTaxRefundedField As Single
        
        Private baseTaxRefundedFieldSpecified As Boolean
        
        Private baseWeeeTaxAppliedAmountField As Single
        
        Private baseWeeeTaxAppliedAmountFieldSpecified As Boolean
        
        Private baseWeeeTaxAppliedRowAmntField As Single
        
        Private baseWeeeTaxAppliedRowAmntFieldSpecified As Boolean
        
        Private baseWeeeTaxDispositionField As Single
        
        Private baseWeeeTaxDispositionFieldSpecified As Boolean
        
        Private baseWeeeTaxRowDispositionField As Single
        
        Private baseWeeeTaxRowDispositionFieldSpecified As Boolean
        
        ''' <summary>
        ''' Timestamps are kept as raw text: nothing in this class parses or checks them, so
        ''' whatever string is read is written back out unchanged.
        ''' </summary>
        Private createdAtField As String
        
        Private descriptionField As String
        
        Private discountAmountField As Single
        
        Private discountAmountFieldSpecified As Boolean
        
        Private discountInvoicedField As Single
        
        Private discountInvoicedFieldSpecified As Boolean
        
        Private discountPercentField As Single
        
        Private discountPercentFieldSpecified As Boolean
        
        Private discountRefundedField As Single
        
        Private discountRefundedFieldSpecified As Boolean
        
        ''' <summary>
        ''' Identifier and flag fields are 32-bit Integers rather than Single, so they hold whole
        ''' numbers up to 2147483647 exactly, with no float rounding.
        ''' </summary>
        Private eventIdField As Integer
        
        Private eventIdFieldSpecified As Boolean
        
        Private extOrderItemIdField As String
        
        ''' <summary>
        ''' This field is held as an Integer, not a Boolean, and no setter restricts it, so any
        ''' Int32 value such as 2 or -1 is stored and sent as given.
        ''' </summary>
        Private freeShippingField As Integer
        
        Private freeShippingFieldSpecified As Boolean
        
        Private gwBasePriceField As Single
        
        Private gwBasePriceFieldSpecified As Boolean
        
        Private gwBasePriceInvoicedField As Single
        
        Private gwBasePriceInvoicedFieldSpecified As Boolean
        
        Private gwBasePriceRefundedField As Single
        
        Private gwBasePriceRefundedFieldSpecified As Boolean
        
        Private gwBaseTaxAmountField As Single
        
        Private gwBaseTaxAmountFieldSpecified As Boolean
        
        Private gwBaseTaxAmountInvoicedField As Single
        
        Private gwBaseTaxAmountInvoicedFieldSpecified As Boolean
        
        Private gwBaseTaxAmountRefundedField As Single
        
        Private gwBaseTaxAmountRefundedFieldSpecified As Boolean
        
        Private gwIdField As Integer
        
        Private gwIdFieldSpecified As Boolean
        
        Private gwPriceField As Single
        
        Private gwPriceFieldSpecified As Boolean
        
        Private gwPriceInvoicedField As Single
        
        Private gwPriceInvoicedFieldSpecified As Boolean
        
        Private gwPriceRefundedField As Single
        
        Private gwPriceRefundedFieldSpecified As Boolean
        
        Private gwTaxAmountField As Single
        
        Private gwTaxAmountFieldSpecified As Boolean
        
        Private gwTaxAmountInvoicedField As Single
        
        Private gwTaxAmountInvoicedFieldSpecified As Boolean
        
        Private gwTaxAmountRefundedField As Single
        
        Private gwTaxAmountRefundedFieldSpecified As Boolean
        
        Private discountTaxCompensationAmountField As Single
        
        Private discountTaxCompensationAmountFieldSpecified As Boolean
        
        Private discountTaxCompensationCanceledField As Single
        
        Private discountTaxCompensationCanceledFieldSpecified As Boolean
        
        Private discountTaxCompensationInvoicedField As Single
        
        Private discountTaxCompensationInvoicedFieldSpecified As Boolean
        
        Private discountTaxCompensationRefundedField As Single
        
        Private discountTaxCompensationRefundedFieldSpecified As Boolean
        
        ''' <summary>
        ''' Like the other is- and locked- fields, this is an Integer, so the class itself never
        ''' limits it to 0 or 1. Reading it as a flag is up to callers.
        ''' </summary>
        Private isQtyDecimalField As Integer
        
        Private isQtyDecimalFieldSpecified As Boolean
        
        Private isVirtualField As Integer
        
        Private isVirtualFieldSpecified As Boolean
        
        Private itemIdField As Integer
        
        Private itemIdFieldSpecified As Boolean
        
        Private lockedDoInvoiceField As Integer
        
        Private lockedDoInvoiceFieldSpecified As Boolean
        
        Private lockedDoShipField As Integer
        
        Private lockedDoShipFieldSpecified As Boolean
        
        Private nameField As String
        
        Private noDiscountField As Integer
        
        Private noDiscountFieldSpecified As Boolean
        
        Private orderIdField As Integer
        
        Private orderIdFieldSpecified As Boolean
        
        Private originalPriceField As Single
        
        Private originalPriceFieldSpecified As Boolean
        
        Private parentItemIdField As Integer
        
        Private parentItemIdFieldSpecified As Boolean
        
        Private priceField As Single
        
        Private priceFieldSpecified As Boolean
        
        Private priceInclTaxField As Single
        
        Private priceInclTaxFieldSpecified As Boolean
        
        Private productIdField As Integer
        
        Private productIdFieldSpecified As Boolean
        
        Private productTypeField As String
        
        ''' <summary>
        ''' Quantities are Single, so fractional values such as 2.5 fit. Whole numbers above
        ''' 16777216 (2^24) lose exactness, however: 16777217 is stored as 16777216.
        ''' </summary>
        Private qtyBackorderedField As Single
        
        Private qtyBackorderedFieldSpecified As Boolean
        
        Private qtyCanceledField As Single
        
        Private qtyCanceledFieldSpecified As Boolean
        
        Private qtyInvoicedField As Single
        
        Private qtyInvoicedFieldSpecified As Boolean
        
        Private qtyOrderedField As Single
        
        Private qtyOrderedFieldSpecified As Boolean
        
        Private qtyRefundedField As Single
        
        Private qtyRefundedFieldSpecified As Boolean
        
        Private qtyReturnedField As Single
        
        Private qtyReturnedFieldSpecified As Boolean
        
        Private qtyShippedField As Single
        
        Private qtyShippedFieldSpecified As Boolean
        
        Private quoteItemIdField As Integer
        
        Private quoteItemIdFieldSpecified As Boolean
        
        Private rowInvoicedField As Single
        
        Private rowInvoicedFieldSpecified As Boolean
        
        Private rowTotalField As Single
        
        Private rowTotalFieldSpecified As Boolean
        
        Private rowTotalInclTaxField As Single
        
        Private rowTotalInclTaxFieldSpecified As Boolean
        
        Private rowWeightField As Single
        
        Private rowWeightFieldSpecified As Boolean
        
        Private skuField As String
        
        Private storeIdField As Integer
        
        Private storeIdFieldSpecified As Boolean
        
        Private taxAmountField As Single
        
        Private taxAmountFieldSpecified As Boolean
        
        Private taxBeforeDiscountField As Single
        
        Private taxBeforeDiscountFieldSpecified As Boolean
        
        Private taxCanceledField As Single
        
        Private taxCanceledFieldSpecified As Boolean
        
        Private taxInvoicedField As Single
        
        Private taxInvoicedFieldSpecified As Boolean
        
        Private taxPercentField As Single
        
        Private taxPercentFieldSpecified As Boolean
        
        Private taxRefundedField As Single
        
        Private taxRefundedFieldSpecified As Boolean
        
        Private updatedAtField As String
        
        Private weeeTaxAppliedField As String
        
        Private weeeTaxAppliedAmountField As Single
        
        Private weeeTaxAppliedAmountFieldSpecified As Boolean
        
        Private weeeTaxAppliedRowAmountField As Single
        
        Private weeeTaxAppliedRowAmountFieldSpecified As Boolean
        
        Private weeeTaxDispositionField As Single
        
        Private weeeTaxDispositionFieldSpecified As Boolean
        
        Private weeeTaxRowDispositionField As Single
        
        Private weeeTaxRowDispositionFieldSpecified As Boolean
        
        Private weightField As Single
        
        Private weightFieldSpecified As Boolean
        
        ''' <summary>
        ''' This reference has the class's own type, so an item can point at another item and form a
        ''' chain that the serializer walks when writing. A chain that loops back to an earlier item
        ''' makes XmlSerializer fail with a circular-reference error.
        ''' </summary>
        Private parentItemField As SalesDataOrderItemInterface
        
        ''' <summary>
        ''' Object-typed fields have no Specified partner. Nothing omits the element, and an element
        ''' on input makes the serializer create a new instance of the declared type and store it
        ''' here.
        ''' </summary>
        Private productOptionField As CatalogDataProductOptionInterface
        
        ''' <summary>
        ''' This follows the same rule as the other object fields: Nothing means no element is
        ''' written, and reading an element builds a fresh instance of the declared type.
        ''' </summary>
        Private extensionAttributesField As SalesDataOrderItemExtensionInterface
        
        ''' <summary>
        ''' Because members here set Order, XmlSerializer requires an Order on every serialized
        ''' member of the class. A new property must get its own number, or building a serializer
        ''' for the type throws InvalidOperationException. This element is written first, before all
        ''' others.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property additionalData() As String
            Get
                ' Getters only hand back the backing field: nothing is computed or defaulted, so
                ' an unset String returns Nothing and an unset number returns 0.
                Return Me.additionalDataField
            End Get
            Set
                ' The field is written before the event is raised, so a handler that reads the
                ' property inside PropertyChanged already sees the new value.
                Me.additionalDataField = value
                ' The event fires on every assignment, even when the new value equals the old one.
                ' Handlers that need to skip redundant work must compare values themselves.
                Me.RaisePropertyChanged("additionalData")
            End Set
        End Property
        
        ''' <summary>
        ''' With Option Strict On, a Double literal cannot be assigned here: item.amountRefunded =
        ''' 5.25 does not compile, while 5.25F or CSng(5.25) does. Setting the amount leaves
        ''' amountRefundedSpecified untouched, so the value is not written until that flag is also
        ''' set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property amountRefunded() As Single
            Get
                Return Me.amountRefundedField
            End Get
            Set
                Me.amountRefundedField = value
                Me.RaisePropertyChanged("amountRefunded")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML itself. XmlSerializer finds it by name, the
        ''' element name plus Specified, and checks it before writing amountRefunded. On reading,
        ''' the serializer sets it to True whenever an amountRefunded element is present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property amountRefundedSpecified() As Boolean
            Get
                Return Me.amountRefundedFieldSpecified
            End Get
            Set
                ' The setter stores the flag first, so handlers that read it during the event see
                ' the updated presence state.
                Me.amountRefundedFieldSpecified = value
                ' Presence changes get their own notification, so a listener can react when an
                ' amount is switched on or off for output even if the number itself stays the
                ' same.
                Me.RaisePropertyChanged("amountRefundedSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' This String element has no presence flag: Nothing omits it, and the text passes through
        ''' as received, without being split into separate rule values or checked.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property appliedRuleIds() As String
            Get
                Return Me.appliedRuleIdsField
            End Get
            Set
                Me.appliedRuleIdsField = value
                Me.RaisePropertyChanged("appliedRuleIds")
            End Set
        End Property
        
        ''' <summary>
        ''' This base-prefixed twin of amountRefunded is not linked to it in code. Neither value is
        ''' recomputed from the other, so a caller that changes one must set the other, and both
        ''' Specified flags, itself.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property baseAmountRefunded() As Single
            Get
                Return Me.baseAmountRefundedField
            End Get
            Set
                Me.baseAmountRefundedField = value
                Me.RaisePropertyChanged("baseAmountRefunded")
            End Set
        End Property
        
        ''' <summary>
        ''' This flag works the same way as amountRefundedSpecified, but for baseAmountRefunded. It
        ''' stays False unless code sets it or an element is read.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property baseAmountRefundedSpecified() As Boolean
            Get
                Return Me.baseAmountRefundedFieldSpecified
            End Get
            Set
                Me.baseAmountRefundedFieldSpecified = value
                Me.RaisePropertyChanged("baseAmountRefundedSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Single keeps about seven significant decimal digits. Storing 99999.99 actually holds
        ''' 99999.9921875, because at that size neighbouring Single values are 0.0078125 apart.
        ''' Rounding for display or comparison is left to callers.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property baseCost() As Single
            Get
                Return Me.baseCostField
            End Get
            Set
                Me.baseCostField = value
                Me.RaisePropertyChanged("baseCost")
            End Set
        End Property
        
        ''' <summary>
        ''' If baseCost is 0 and this flag is False, no element is written at all. Set the flag to
        ''' True to send an explicit zero.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property baseCostSpecified() As Boolean
            Get
                Return Me.baseCostFieldSpecified
            End Get
            Set
                Me.baseCostFieldSpecified = value
                Me.RaisePropertyChanged("baseCostSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Discount amounts are plain Single values. No setter checks sign or range, so negative
        ''' values or values larger than the price are stored and sent unchanged.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property baseDiscountAmount() As Single
            Get
                Return Me.baseDiscountAmountField
            End Get
            Set
                Me.baseDiscountAmountField = value
                Me.RaisePropertyChanged("baseDiscountAmount")
            End Set
        End Property
        
        ''' <summary>
        ''' After reading XML that lacked baseDiscountAmount, this flag stays False and the amount
        ''' stays 0, which is how a consumer can tell the value never arrived.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property baseDiscountAmountSpecified() As Boolean
            Get
                Return Me.baseDiscountAmountFieldSpecified
            End Get
            Set
                Me.baseDiscountAmountFieldSpecified = value
                Me.RaisePropertyChanged("baseDiscountAmountSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The invoiced part of the base discount is kept separately from the amount above. The
        ''' class does not enforce that one stays at or below the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property baseDiscountInvoiced() As Single
            Get
                Return Me.baseDiscountInvoicedField
            End Get
            Set
                Me.baseDiscountInvoicedField = value
                Me.RaisePropertyChanged("baseDiscountInvoiced")
            End Set
        End Property
        
        ''' <summary>
        ''' When copying values from one item to another, copy this flag too. Otherwise the copy
        ''' drops baseDiscountInvoiced the next time it is serialized.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property baseDiscountInvoicedSpecified() As Boolean
            Get
                Return Me.baseDiscountInvoicedFieldSpecified
            End Get
            Set
                Me.baseDiscountInvoicedFieldSpecified = value
                Me.RaisePropertyChanged("baseDiscountInvoicedSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The refunded base discount is a separate stored Single. Nothing subtracts it from, or
        ''' compares it with, the invoiced or total discount.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property baseDiscountRefunded() As Single
            Get
                Return Me.baseDiscountRefundedField
            End Get
            Set
                Me.baseDiscountRefundedField = value
                Me.RaisePropertyChanged("baseDiscountRefunded")
            End Set
        End Property
        
        ''' <summary>
        ''' This flag is tested only when writing. Leaving it True while baseDiscountRefunded is 0
        ''' writes an element holding 0.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property baseDiscountRefundedSpecified() As Boolean
            Get
                Return Me.baseDiscountRefundedFieldSpecified
            End Get
            Set
                Me.baseDiscountRefundedFieldSpecified = value
                Me.RaisePropertyChanged("baseDiscountRefundedSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' This property starts a group of three base discount-tax-compensation values: amount,
        ''' invoiced and refunded. They sit at consecutive Order positions, and each has its own
        ''' flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property baseDiscountTaxCompensationAmount() As Single
            Get
                Return Me.baseDiscountTaxCompensationAmountField
            End Get
            Set
                Me.baseDiscountTaxCompensationAmountField = value
                Me.RaisePropertyChanged("baseDiscountTaxCompensationAmount")
            End Set
        End Property
        
        ''' <summary>
        ''' This flag is independent of the other discount-tax-compensation flags, so each of the
        ''' three elements can be present or absent on its own.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property baseDiscountTaxCompensationAmountSpecified() As Boolean
            Get
                Return Me.baseDiscountTaxCompensationAmountFieldSpecified
            End Get
            Set
                Me.baseDiscountTaxCompensationAmountFieldSpecified = value
                Me.RaisePropertyChanged("baseDiscountTaxCompensationAmountSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The invoiced share is another stored Single with no computed link to the amount or
        ''' refunded values in this group.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property baseDiscountTaxCompensationInvoiced() As Single
            Get
                Return Me.baseDiscountTaxCompensationInvoicedField
            End Get
            Set
                Me.baseDiscountTaxCompensationInvoicedField = value
                Me.RaisePropertyChanged("baseDiscountTaxCompensationInvoiced")
            End Set
        End Property
        
        ''' <summary>
        ''' Set this flag to True alongside baseDiscountTaxCompensationInvoiced whenever that value
        ''' should reach the service. Without it, the value is silently omitted.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property baseDiscountTaxCompensationInvoicedSpecified() As Boolean
            Get
                Return Me.baseDiscountTaxCompensationInvoicedFieldSpecified
            End Get
            Set
                Me.baseDiscountTaxCompensationInvoicedFieldSpecified = value
                Me.RaisePropertyChanged("baseDiscountTaxCompensationInvoicedSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' This is the last of the three base discount-tax-compensation values. The element after
        ''' it in the sequence is baseOriginalPrice.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property baseDiscountTaxCompensationRefunded() As Single
            Get
                Return Me.baseDiscountTaxCompensationRefundedField
            End Get
            Set
                Me.baseDiscountTaxCompensationRefundedField = value
                Me.RaisePropertyChanged("baseDiscountTaxCompensationRefunded")
            End Set
        End Property
        
        ''' <summary>
        ''' Reading an element named baseDiscountTaxCompensationRefunded turns this flag on. An item
        ''' built in code starts with it off.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property baseDiscountTaxCompensationRefundedSpecified() As Boolean
            Get
                Return Me.baseDiscountTaxCompensationRefundedFieldSpecified
            End Get
            Set
                Me.baseDiscountTaxCompensationRefundedFieldSpecified = value
                Me.RaisePropertyChanged("baseDiscountTaxCompensationRefundedSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The property name doubles as the element name, because XmlElement gives no ElementName.
        ''' Renaming the property therefore changes the XML element the serializer writes and
        ''' expects.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property baseOriginalPrice() As Single
            Get
                Return Me.baseOriginalPriceField
            End Get
            Set
                Me.baseOriginalPriceField = value
                Me.RaisePropertyChanged("baseOriginalPrice")
            End Set
        End Property
        
        ''' <summary>
        ''' This flag is False by default, so a zero original base price is never sent unless the
        ''' flag is set explicitly.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property baseOriginalPriceSpecified() As Boolean
            Get
                Return Me.baseOriginalPriceFieldSpecified
            End Get
            Set
                Me.baseOriginalPriceFieldSpecified = value
                Me.RaisePropertyChanged("baseOriginalPriceSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' basePrice and price are stored independently. The class performs no currency conversion
        ''' or copying between them.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property basePrice() As Single
            Get
                Return Me.basePriceField
            End Get
            Set
                Me.basePriceField = value
                Me.RaisePropertyChanged("basePrice")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore on this flag means it never appears as an element itself; it only decides
        ''' whether basePrice is emitted.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property basePriceSpecified() As Boolean
            Get
                Return Me.basePriceFieldSpecified
            End Get
            Set
                Me.basePriceFieldSpecified = value
                Me.RaisePropertyChanged("basePriceSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The tax-inclusive base price is stored as given, not derived from basePrice and a tax
        ''' value, so keeping them consistent is the caller's job.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property basePriceInclTax() As Single
            Get
                Return Me.basePriceInclTaxField
            End Get
            Set
                Me.basePriceInclTaxField = value
                Me.RaisePropertyChanged("basePriceInclTax")
            End Set
        End Property
        
        ''' <summary>
        ''' This presence flag belongs to basePriceInclTax and is set to True by the serializer when
        ''' that element is read.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property basePriceInclTaxSpecified() As Boolean
            Get
                Return Me.basePriceInclTaxFieldSpecified
            End Get
            Set
                Me.basePriceInclTaxFieldSpecified = value
                Me.RaisePropertyChanged("basePriceInclTaxSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Row-level base values such as this are stored alongside the unit values. Nothing
        ''' multiplies a unit price by a quantity to produce them.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property baseRowInvoiced() As Single
            Get
                Return Me.baseRowInvoicedField
            End Get
            Set
                Me.baseRowInvoicedField = value
                Me.RaisePropertyChanged("baseRowInvoiced")
            End Set
        End Property
        
        ''' <summary>
        ''' Clearing this flag to False keeps baseRowInvoiced out of the next serialization without
        ''' resetting the stored number.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property baseRowInvoicedSpecified() As Boolean
            Get
                Return Me.baseRowInvoicedFieldSpecified
            End Get
            Set
                Me.baseRowInvoicedFieldSpecified = value
                Me.RaisePropertyChanged("baseRowInvoicedSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The base row total is a stored Single. Like the other amounts, values past about seven
        ''' significant digits are rounded when assigned.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property baseRowTotal() As Single
            Get
                Return Me.baseRowTotalField
            End Get
            Set
                Me.baseRowTotalField = value
                Me.RaisePropertyChanged("baseRowTotal")
            End Set
        End Property
        
        ''' <summary>
        ''' This flag raises its own PropertyChanged notification, named "baseRowTotalSpecified",
        ''' separate from the one for the total.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property baseRowTotalSpecified() As Boolean
            Get
                Return Me.baseRowTotalFieldSpecified
            End Get
            Set
                Me.baseRowTotalFieldSpecified = value
                Me.RaisePropertyChanged("baseRowTotalSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The base row total including tax is another independent stored amount, not computed from
        ''' baseRowTotal plus baseTaxAmount.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property baseRowTotalInclTax() As Single
            Get
                Return Me.baseRowTotalInclTaxField
            End Get
            Set
                Me.baseRowTotalInclTaxField = value
                Me.RaisePropertyChanged("baseRowTotalInclTax")
            End Set
        End Property
        
        ''' <summary>
        ''' Without this flag set, baseRowTotalInclTax is omitted from the output even when it holds
        ''' a non-zero value.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property baseRowTotalInclTaxSpecified() As Boolean
            Get
                Return Me.baseRowTotalInclTaxFieldSpecified
            End Get
            Set
                Me.baseRowTotalInclTaxFieldSpecified = value
                Me.RaisePropertyChanged("baseRowTotalInclTaxSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The base tax amount is stored and serialized as given. The setter does not check that it
        ''' is non-negative.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property baseTaxAmount() As Single
            Get
                Return Me.baseTaxAmountField
            End Get
            Set
                Me.baseTaxAmountField = value
                Me.RaisePropertyChanged("baseTaxAmount")
            End Set
        End Property
        
        ''' <summary>
        ''' An item read without a baseTaxAmount element keeps this flag False, so writing that item
        ''' back out also omits the element.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property baseTaxAmountSpecified() As Boolean
            Get
                Return Me.baseTaxAmountFieldSpecified
            End Get
            Set
                Me.baseTaxAmountFieldSpecified = value
                Me.RaisePropertyChanged("baseTaxAmountSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' This tax-before-discount figure is kept apart from baseTaxAmount. The class relates the
        ''' two in no way.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property baseTaxBeforeDiscount() As Single
            Get
                Return Me.baseTaxBeforeDiscountField
            End Get
            Set
                Me.baseTaxBeforeDiscountField = value
                Me.RaisePropertyChanged("baseTaxBeforeDiscount")
            End Set
        End Property
        
        ''' <summary>
        ''' This flag follows the usual pairing: XmlSerializer writes baseTaxBeforeDiscount only
        ''' while it is True.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property baseTaxBeforeDiscountSpecified() As Boolean
            Get
                Return Me.baseTaxBeforeDiscountFieldSpecified
            End Get
            Set
                Me.baseTaxBeforeDiscountFieldSpecified = value
                Me.RaisePropertyChanged("baseTaxBeforeDiscountSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The invoiced base tax is a separate Single with no upper bound tied to baseTaxAmount.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property baseTaxInvoiced() As Single
            Get
                Return Me.baseTaxInvoicedField
            End Get
            Set
                Me.baseTaxInvoicedField = value
                Me.RaisePropertyChanged("baseTaxInvoiced")
            End Set
        End Property
        
        ''' <summary>
        ''' Set this flag to True to send baseTaxInvoiced, including an explicit 0.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property baseTaxInvoicedSpecified() As Boolean
            Get
                Return Me.baseTaxInvoicedFieldSpecified
            End Get
            Set
                Me.baseTaxInvoicedFieldSpecified = value
                Me.RaisePropertyChanged("baseTaxInvoicedSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The refunded base tax is another stored amount; nothing checks it against the invoiced
        ''' figure.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property baseTaxRefunded() As Single
            Get
                Return Me.baseTaxRefundedField
            End Get
            Set
                Me.baseTaxRefundedField = value
                Me.RaisePropertyChanged("baseTaxRefunded")
            End Set
        End Property
        
        ''' <summary>
        ''' This flag is reset only by code. Deserialization never turns it off; it only sets it to
        ''' True when the element is present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property baseTaxRefundedSpecified() As Boolean
            Get
                Return Me.baseTaxRefundedFieldSpecified
            End Get
            Set
                Me.baseTaxRefundedFieldSpecified = value
                Me.RaisePropertyChanged("baseTaxRefundedSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' This property starts a group of four base Weee values, at consecutive Order positions 21
        ''' to 24, each stored as its own Single.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property baseWeeeTaxAppliedAmount() As Single
            Get
                Return Me.baseWeeeTaxAppliedAmountField
            End Get
            Set
                Me.baseWeeeTaxAppliedAmountField = value
                Me.RaisePropertyChanged("baseWeeeTaxAppliedAmount")
            End Set
        End Property
        
        ''' <summary>
        ''' This is the presence flag for baseWeeeTaxAppliedAmount, and it is False until set.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property baseWeeeTaxAppliedAmountSpecified() As Boolean
            Get
                Return Me.baseWeeeTaxAppliedAmountFieldSpecified
            End Get
            Set
                Me.baseWeeeTaxAppliedAmountFieldSpecified = value
                Me.RaisePropertyChanged("baseWeeeTaxAppliedAmountSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The element name is spelled "Amnt" here, unlike the non-base weeeTaxAppliedRowAmount
        ''' later on. The two names must stay exactly as they are to match the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property baseWeeeTaxAppliedRowAmnt() As Single
            Get
                Return Me.baseWeeeTaxAppliedRowAmntField
            End Get
            Set
                Me.baseWeeeTaxAppliedRowAmntField = value
                Me.RaisePropertyChanged("baseWeeeTaxAppliedRowAmnt")
            End Set
        End Property
        
        ''' <summary>
        ''' The flag name follows the property's "Amnt" spelling, because the serializer matches
        ''' flags to elements by exact name. Renaming one without the other breaks the pairing.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property baseWeeeTaxAppliedRowAmntSpecified() As Boolean
            Get
                Return Me.baseWeeeTaxAppliedRowAmntFieldSpecified
            End Get
            Set
                Me.baseWeeeTaxAppliedRowAmntFieldSpecified = value
                Me.RaisePropertyChanged("baseWeeeTaxAppliedRowAmntSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' This base Weee disposition value is stored as given, with no link to the applied
        ''' amounts.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)>  _
        Public Property baseWeeeTaxDisposition() As Single
            Get
                Return Me.baseWeeeTaxDispositionField
            End Get
            Set
                Me.baseWeeeTaxDispositionField = value
                Me.RaisePropertyChanged("baseWeeeTaxDisposition")
            End Set
        End Property
        
        ''' <summary>
        ''' Setting baseWeeeTaxDisposition alone does not send it; this flag must also be True.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property baseWeeeTaxDispositionSpecified() As Boolean
            Get
                Return Me.baseWeeeTaxDispositionFieldSpecified
            End Get
            Set
                Me.baseWeeeTaxDispositionFieldSpecified = value
                Me.RaisePropertyChanged("baseWeeeTaxDispositionSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' This is the last base Weee value. After it, the sequence moves on to the String elements
        ''' createdAt and description.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)>  _
        Public Property baseWeeeTaxRowDisposition() As Single
            Get
                Return Me.baseWeeeTaxRowDispositionField
            End Get
            Set
                Me.baseWeeeTaxRowDispositionField = value
                Me.RaisePropertyChanged("baseWeeeTaxRowDisposition")
            End Set
        End Property
        
        ''' <summary>
        ''' This presence flag is the last one in the base-prefixed part of the sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property baseWeeeTaxRowDispositionSpecified() As Boolean
            Get
                Return Me.baseWeeeTaxRowDispositionFieldSpecified
            End Get
            Set
                Me.baseWeeeTaxRowDispositionFieldSpecified = value
                Me.RaisePropertyChanged("baseWeeeTaxRowDispositionSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Timestamps such as this are Strings rather than DateTime, so no time-zone or format
        ''' conversion happens during serialization.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=25)>  _
        Public Property createdAt() As String
            Get
                Return Me.createdAtField
            End Get
            Set
                Me.createdAtField = value
                Me.RaisePropertyChanged("createdAt")
            End Set
        End Property
        
        ''' <summary>
        ''' This is a free-text String element, omitted when Nothing. Any characters that XML needs
        ''' escaped are escaped by the serializer when writing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=26)>  _
        Public Property description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
                Me.RaisePropertyChanged("description")
            End Set
        End Property
        
        ''' <summary>
        ''' This is the non-base discount amount. It is kept apart from baseDiscountAmount at Order
        ''' 5, and neither value updates the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=27)>  _
        Public Property discountAmount() As Single
            Get
                Return Me.discountAmountField
            End Get
            Set
                Me.discountAmountField = value
                Me.RaisePropertyChanged("discountAmount")
            End Set
        End Property
        
        ''' <summary>
        ''' This flag pairs with discountAmount. Leaving it False while the amount is non-zero drops
        ''' the amount from the XML without any error.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property discountAmountSpecified() As Boolean
            Get
                Return Me.discountAmountFieldSpecified
            End Get
            Set
                Me.discountAmountFieldSpecified = value
                Me.RaisePropertyChanged("discountAmountSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The invoiced discount is stored as given, with no check against discountAmount.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=28)>  _
        Public Property discountInvoiced() As Single
            Get
                Return Me.discountInvoicedField
            End Get
            Set
                Me.discountInvoicedField = value
                Me.RaisePropertyChanged("discountInvoiced")
            End Set
        End Property
        
        ''' <summary>
        ''' Reading a discountInvoiced element sets this flag to True, so writing the item back
        ''' preserves the element.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property discountInvoicedSpecified() As Boolean
            Get
                Return Me.discountInvoicedFieldSpecified
            End Get
            Set
                Me.discountInvoicedFieldSpecified = value
                Me.RaisePropertyChanged("discountInvoicedSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The percentage is a bare Single: the class does not say whether 10 or 0.1 means ten
        ''' percent, and it does not clamp the value to 0 to 100.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=29)>  _
        Public Property discountPercent() As Single
            Get
                Return Me.discountPercentField
            End Get
            Set
                Me.discountPercentField = value
                Me.RaisePropertyChanged("discountPercent")
            End Set
        End Property
        
        ''' <summary>
        ''' When this flag is False, a discountPercent of 0 cannot be told apart from a missing
        ''' value.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property discountPercentSpecified() As Boolean
            Get
                Return Me.discountPercentFieldSpecified
            End Get
            Set
                Me.discountPercentFieldSpecified = value
                Me.RaisePropertyChanged("discountPercentSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The refunded discount is another independent stored amount.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=30)>  _
        Public Property discountRefunded() As Single
            Get
                Return Me.discountRefundedField
            End Get
            Set
                Me.discountRefundedField = value
                Me.RaisePropertyChanged("discountRefunded")
            End Set
        End Property
        
        ''' <summary>
        ''' This flag is the presence marker for discountRefunded and is False by default.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property discountRefundedSpecified() As Boolean
            Get
                Return Me.discountRefundedFieldSpecified
            End Get
            Set
                Me.discountRefundedFieldSpecified = value
                Me.RaisePropertyChanged("discountRefundedSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Integer identifier. A new item holds 0 here, which callers should not treat as a real id
        ''' unless eventIdSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=31)>  _
        Public Property eventId() As Integer
            Get
                Return Me.eventIdField
            End Get
            Set
                Me.eventIdField = value
                Me.RaisePropertyChanged("eventId")
            End Set
        End Property
        
        ''' <summary>
        ''' This flag decides whether eventId is written, and the serializer sets it when eventId is
        ''' read.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property eventIdSpecified() As Boolean
            Get
                Return Me.eventIdFieldSpecified
            End Get
            Set
                Me.eventIdFieldSpecified = value
                Me.RaisePropertyChanged("eventIdSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' This external id is a String, unlike the Integer ids elsewhere in the class, so any text
        ''' is accepted and sent as written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=32)>  _
        Public Property extOrderItemId() As String
            Get
                Return Me.extOrderItemIdField
            End Get
            Set
                Me.extOrderItemIdField = value
                Me.RaisePropertyChanged("extOrderItemId")
            End Set
        End Property
        
        ''' <summary>
        ''' Integer value. Assigning it does not set freeShippingSpecified, so both must be set for
        ''' the element to be written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=33)>  _
        Public Property freeShipping() As Integer
            Get
                Return Me.freeShippingField
            End Get
            Set
                Me.freeShippingField = value
                Me.RaisePropertyChanged("freeShipping")
            End Set
        End Property
        
        ''' <summary>
        ''' This is the presence flag for freeShipping. It is False after construction and True
        ''' after reading a freeShipping element.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property freeShippingSpecified() As Boolean
            Get
                Return Me.freeShippingFieldSpecified
            End Get
            Set
                Me.freeShippingFieldSpecified = value
                Me.RaisePropertyChanged("freeShippingSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' This property starts the gw-prefixed block, Order 34 to 46, which holds base and
        ''' non-base prices and taxes with invoiced and refunded variants.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=34)>  _
        Public Property gwBasePrice() As Single
            Get
                Return Me.gwBasePriceField
            End Get
            Set
                Me.gwBasePriceField = value
                Me.RaisePropertyChanged("gwBasePrice")
            End Set
        End Property
        
        ''' <summary>
        ''' This flag pairs with gwBasePrice under the same Specified rule as every other numeric
        ''' element.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property gwBasePriceSpecified() As Boolean
            Get
                Return Me.gwBasePriceFieldSpecified
            End Get
            Set
                Me.gwBasePriceFieldSpecified = value
                Me.RaisePropertyChanged("gwBasePriceSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' This is a stored Single, independent of gwBasePrice.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=35)>  _
        Public Property gwBasePriceInvoiced() As Single
            Get
                Return Me.gwBasePriceInvoicedField
            End Get
            Set
                Me.gwBasePriceInvoicedField = value
                Me.RaisePropertyChanged("gwBasePriceInvoiced")
            End Set
        End Property
        
        ''' <summary>
        ''' This flag must be True for gwBasePriceInvoiced to be written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property gwBasePriceInvoicedSpecified() As Boolean
            Get
                Return Me.gwBasePriceInvoicedFieldSpecified
            End Get
            Set
                Me.gwBasePriceInvoicedFieldSpecified = value
                Me.RaisePropertyChanged("gwBasePriceInvoicedSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' This is another stored Single in the gw block; nothing sums or checks it against the
        ''' invoiced value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=36)>  _
        Public Property gwBasePriceRefunded() As Single
            Get
                Return Me.gwBasePriceRefundedField
            End Get
            Set
                Me.gwBasePriceRefundedField = value
                Me.RaisePropertyChanged("gwBasePriceRefunded")
            End Set
        End Property
        
        ''' <summary>
        ''' This is the presence flag for gwBasePriceRefunded.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property gwBasePriceRefundedSpecified() As Boolean
            Get
                Return Me.gwBasePriceRefundedFieldSpecified
            End Get
            Set
                Me.gwBasePriceRefundedFieldSpecified = value
                Me.RaisePropertyChanged("gwBasePriceRefundedSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' This is a base tax value in the gw block, stored as given.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=37)>  _
        Public Property gwBaseTaxAmount() As Single
            Get
                Return Me.gwBaseTaxAmountField
            End Get
            Set
                Me.gwBaseTaxAmountField = value
                Me.RaisePropertyChanged("gwBaseTaxAmount")
            End Set
        End Property
        
        ''' <summary>
        ''' This flag decides whether gwBaseTaxAmount reaches the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property gwBaseTaxAmountSpecified() As Boolean
            Get
                Return Me.gwBaseTaxAmountFieldSpecified
            End Get
            Set
                Me.gwBaseTaxAmountFieldSpecified = value
                Me.RaisePropertyChanged("gwBaseTaxAmountSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' This invoiced gw base tax value is independent of gwBaseTaxAmount.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=38)>  _
        Public Property gwBaseTaxAmountInvoiced() As Single
            Get
                Return Me.gwBaseTaxAmountInvoicedField
            End Get
            Set
                Me.gwBaseTaxAmountInvoicedField = value
                Me.RaisePropertyChanged("gwBaseTaxAmountInvoiced")
            End Set
        End Property
        
        ''' <summary>
        ''' This flag is set by the serializer when gwBaseTaxAmountInvoiced is read, and is
        ''' otherwise False until code sets it.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property gwBaseTaxAmountInvoicedSpecified() As Boolean
            Get
                Return Me.gwBaseTaxAmountInvoicedFieldSpecified
            End Get
            Set
                Me.gwBaseTaxAmountInvoicedFieldSpecified = value
                Me.RaisePropertyChanged("gwBaseTaxAmountInvoicedSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' This refunded gw base tax value is stored as given.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=39)>  _
        Public Property gwBaseTaxAmountRefunded() As Single
            Get
                Return Me.gwBaseTaxAmountRefundedField
            End Get
            Set
                Me.gwBaseTaxAmountRefundedField = value
                Me.RaisePropertyChanged("gwBaseTaxAmountRefunded")
            End Set
        End Property
        
        ''' <summary>
        ''' This is the presence flag for gwBaseTaxAmountRefunded.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property gwBaseTaxAmountRefundedSpecified() As Boolean
            Get
                Return Me.gwBaseTaxAmountRefundedFieldSpecified
            End Get
            Set
                Me.gwBaseTaxAmountRefundedFieldSpecified = value
                Me.RaisePropertyChanged("gwBaseTaxAmountRefundedSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' This Integer id sits in the middle of the gw block, between the base and non-base
        ''' amounts. Its default 0 is indistinguishable from an id of 0 without gwIdSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=40)>  _
        Public Property gwId() As Integer
            Get
                Return Me.gwIdField
            End Get
            Set
                Me.gwIdField = value
                Me.RaisePropertyChanged("gwId")
            End Set
        End Property
        
        ''' <summary>
        ''' Check this flag before relying on gwId after reading XML.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property gwIdSpecified() As Boolean
            Get
                Return Me.gwIdFieldSpecified
            End Get
            Set
                Me.gwIdFieldSpecified = value
                Me.RaisePropertyChanged("gwIdSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' This non-base gw price is separate from gwBasePrice at Order 34.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=41)>  _
        Public Property gwPrice() As Single
            Get
                Return Me.gwPriceField
            End Get
            Set
                Me.gwPriceField = value
                Me.RaisePropertyChanged("gwPrice")
            End Set
        End Property
        
        ''' <summary>
        ''' This flag pairs with gwPrice.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property gwPriceSpecified() As Boolean
            Get
                Return Me.gwPriceFieldSpecified
            End Get
            Set
                Me.gwPriceFieldSpecified = value
                Me.RaisePropertyChanged("gwPriceSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' This non-base invoiced gw price is stored as given.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=42)>  _
        Public Property gwPriceInvoiced() As Single
            Get
                Return Me.gwPriceInvoicedField
            End Get
            Set
                Me.gwPriceInvoicedField = value
                Me.RaisePropertyChanged("gwPriceInvoiced")
            End Set
        End Property
        
        ''' <summary>
        ''' This flag must be True for gwPriceInvoiced to be written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property gwPriceInvoicedSpecified() As Boolean
            Get
                Return Me.gwPriceInvoicedFieldSpecified
            End Get
            Set
                Me.gwPriceInvoicedFieldSpecified = value
                Me.RaisePropertyChanged("gwPriceInvoicedSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' This non-base refunded gw price is stored as given.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=43)>  _
        Public Property gwPriceRefunded() As Single
            Get
                Return Me.gwPriceRefundedField
            End Get
            Set
                Me.gwPriceRefundedField = value
                Me.RaisePropertyChanged("gwPriceRefunded")
            End Set
        End Property
        
        ''' <summary>
        ''' This is the presence flag for gwPriceRefunded.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property gwPriceRefundedSpecified() As Boolean
            Get
                Return Me.gwPriceRefundedFieldSpecified
            End Get
            Set
                Me.gwPriceRefundedFieldSpecified = value
                Me.RaisePropertyChanged("gwPriceRefundedSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' This non-base gw tax amount is separate from gwBaseTaxAmount.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=44)>  _
        Public Property gwTaxAmount() As Single
            Get
                Return Me.gwTaxAmountField
            End Get
            Set
                Me.gwTaxAmountField = value
                Me.RaisePropertyChanged("gwTaxAmount")
            End Set
        End Property
        
        ''' <summary>
        ''' This flag decides whether gwTaxAmount is written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property gwTaxAmountSpecified() As Boolean
            Get
                Return Me.gwTaxAmountFieldSpecified
            End Get
            Set
                Me.gwTaxAmountFieldSpecified = value
                Me.RaisePropertyChanged("gwTaxAmountSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' This invoiced gw tax value is stored as given.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=45)>  _
        Public Property gwTaxAmountInvoiced() As Single
            Get
                Return Me.gwTaxAmountInvoicedField
            End Get
            Set
                Me.gwTaxAmountInvoicedField = value
                Me.RaisePropertyChanged("gwTaxAmountInvoiced")
            End Set
        End Property
        
        ''' <summary>
        ''' This is the presence flag for gwTaxAmountInvoiced.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property gwTaxAmountInvoicedSpecified() As Boolean
            Get
                Return Me.gwTaxAmountInvoicedFieldSpecified
            End Get
            Set
                Me.gwTaxAmountInvoicedFieldSpecified = value
                Me.RaisePropertyChanged("gwTaxAmountInvoicedSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' This is the last gw element in the sequence; discountTaxCompensationAmount follows it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=46)>  _
        Public Property gwTaxAmountRefunded() As Single
            Get
                Return Me.gwTaxAmountRefundedField
            End Get
            Set
                Me.gwTaxAmountRefundedField = value
                Me.RaisePropertyChanged("gwTaxAmountRefunded")
            End Set
        End Property
        
        ''' <summary>
        ''' This is the presence flag for gwTaxAmountRefunded, and the last flag in the gw block.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property gwTaxAmountRefundedSpecified() As Boolean
            Get
                Return Me.gwTaxAmountRefundedFieldSpecified
            End Get
            Set
                Me.gwTaxAmountRefundedFieldSpecified = value
                Me.RaisePropertyChanged("gwTaxAmountRefundedSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The non-base discount-tax-compensation values come after the gw block in the element
        ''' sequence, not next to the discount values at Order 27 to 30, so the XML order does not
        ''' follow the property names alphabetically.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=47)>  _
        Public Property discountTaxCompensationAmount() As Single
            Get
                Return Me.discountTaxCompensationAmountField
            End Get
            Set
                Me.discountTaxCompensationAmountField = value
                Me.RaisePropertyChanged("discountTaxCompensationAmount")
            End Set
        End Property
        
        ''' <summary>
        ''' This is the presence flag for discountTaxCompensationAmount.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property discountTaxCompensationAmountSpecified() As Boolean
            Get
                Return Me.discountTaxCompensationAmountFieldSpecified
            End Get
            Set
                Me.discountTaxCompensationAmountFieldSpecified = value
                Me.RaisePropertyChanged("discountTaxCompensationAmountSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' This canceled value has no base-prefixed counterpart in this class, unlike the amount,
        ''' invoiced and refunded values of the same group.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=48)>  _
        Public Property discountTaxCompensationCanceled() As Single
            Get
                Return Me.discountTaxCompensationCanceledField
            End Get
            Set
                Me.discountTaxCompensationCanceledField = value
                Me.RaisePropertyChanged("discountTaxCompensationCanceled")
            End Set
        End Property
        
        ''' <summary>
        ''' This flag decides whether discountTaxCompensationCanceled is written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property discountTaxCompensationCanceledSpecified() As Boolean
            Get
                Return Me.discountTaxCompensationCanceledFieldSpecified
            End Get
            Set
                Me.discountTaxCompensationCanceledFieldSpecified = value
                Me.RaisePropertyChanged("discountTaxCompensationCanceledSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' This invoiced compensation value is stored as given.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=49)>  _
        Public Property discountTaxCompensationInvoiced() As Single
            Get
                Return Me.discountTaxCompensationInvoicedField
            End Get
            Set
                Me.discountTaxCompensationInvoicedField = value
                Me.RaisePropertyChanged("discountTaxCompensationInvoiced")
            End Set
        End Property
        
        ''' <summary>
        ''' This is the presence flag for discountTaxCompensationInvoiced.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property discountTaxCompensationInvoicedSpecified() As Boolean
            Get
                Return Me.discountTaxCompensationInvoicedFieldSpecified
            End Get
            Set
                Me.discountTaxCompensationInvoicedFieldSpecified = value
                Me.RaisePropertyChanged("discountTaxCompensationInvoicedSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' This refunded compensation value is stored as given.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=50)>  _
        Public Property discountTaxCompensationRefunded() As Single
            Get
                Return Me.discountTaxCompensationRefundedField
            End Get
            Set
                Me.discountTaxCompensationRefundedField = value
                Me.RaisePropertyChanged("discountTaxCompensationRefunded")
            End Set
        End Property
        
        ''' <summary>
        ''' This is the presence flag for discountTaxCompensationRefunded.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property discountTaxCompensationRefundedSpecified() As Boolean
            Get
                Return Me.discountTaxCompensationRefundedFieldSpecified
            End Get
            Set
                Me.discountTaxCompensationRefundedFieldSpecified = value
                Me.RaisePropertyChanged("discountTaxCompensationRefundedSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Integer value. The class does not make qtyOrdered or other quantities whole numbers when
        ''' this is 0; quantities stay Single regardless.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=51)>  _
        Public Property isQtyDecimal() As Integer
            Get
                Return Me.isQtyDecimalField
            End Get
            Set
                Me.isQtyDecimalField = value
                Me.RaisePropertyChanged("isQtyDecimal")
            End Set
        End Property
        
        ''' <summary>
        ''' This flag pairs with isQtyDecimal. When it is False the element is left out, so the
        ''' receiver gets no value rather than 0.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property isQtyDecimalSpecified() As Boolean
            Get
                Return Me.isQtyDecimalFieldSpecified
            End Get
            Set
                Me.isQtyDecimalFieldSpecified = value
                Me.RaisePropertyChanged("isQtyDecimalSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Integer value. It is stored as given, and nothing in this class reacts to it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=52)>  _
        Public Property isVirtual() As Integer
            Get
                Return Me.isVirtualField
            End Get
            Set
                Me.isVirtualField = value
                Me.RaisePropertyChanged("isVirtual")
            End Set
        End Property
        
        ''' <summary>
        ''' This is the presence flag for isVirtual.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property isVirtualSpecified() As Boolean
            Get
                Return Me.isVirtualFieldSpecified
            End Get
            Set
                Me.isVirtualFieldSpecified = value
                Me.RaisePropertyChanged("isVirtualSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Integer id for this item. It is the value that parentItemId on a child item would be
        ''' expected to hold, but the class itself never links the two.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=53)>  _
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
        ''' This flag decides whether itemId is written. A new item built in code has no id in its
        ''' output until this is True.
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
        ''' Integer value stored as given; nothing here blocks any operation based on it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=54)>  _
        Public Property lockedDoInvoice() As Integer
            Get
                Return Me.lockedDoInvoiceField
            End Get
            Set
                Me.lockedDoInvoiceField = value
                Me.RaisePropertyChanged("lockedDoInvoice")
            End Set
        End Property
        
        ''' <summary>
        ''' This is the presence flag for lockedDoInvoice.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property lockedDoInvoiceSpecified() As Boolean
            Get
                Return Me.lockedDoInvoiceFieldSpecified
            End Get
            Set
                Me.lockedDoInvoiceFieldSpecified = value
                Me.RaisePropertyChanged("lockedDoInvoiceSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Integer value, stored the same way as lockedDoInvoice.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=55)>  _
        Public Property lockedDoShip() As Integer
            Get
                Return Me.lockedDoShipField
            End Get
            Set
                Me.lockedDoShipField = value
                Me.RaisePropertyChanged("lockedDoShip")
            End Set
        End Property
        
        ''' <summary>
        ''' This is the presence flag for lockedDoShip.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property lockedDoShipSpecified() As Boolean
            Get
                Return Me.lockedDoShipFieldSpecified
            End Get
            Set
                Me.lockedDoShipFieldSpecified = value
                Me.RaisePropertyChanged("lockedDoShipSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' This String element is omitted when Nothing. A property named name in VB is allowed, and
        ''' the element name is taken from it unchanged.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=56)>  _
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
                Me.RaisePropertyChanged("name")
            End Set
        End Property
        
        ''' <summary>
        ''' Integer value. Discount amounts are not zeroed when it is non-zero; the class keeps them
        ''' independent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=57)>  _
        Public Property noDiscount() As Integer
            Get
                Return Me.noDiscountField
            End Get
            Set
                Me.noDiscountField = value
                Me.RaisePropertyChanged("noDiscount")
            End Set
        End Property
        
        ''' <summary>
        ''' This is the presence flag for noDiscount.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property noDiscountSpecified() As Boolean
            Get
                Return Me.noDiscountFieldSpecified
            End Get
            Set
                Me.noDiscountFieldSpecified = value
                Me.RaisePropertyChanged("noDiscountSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Integer id of the owning order as sent. The class holds no reference to an order object,
        ''' only this number.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=58)>  _
        Public Property orderId() As Integer
            Get
                Return Me.orderIdField
            End Get
            Set
                Me.orderIdField = value
                Me.RaisePropertyChanged("orderId")
            End Set
        End Property
        
        ''' <summary>
        ''' This flag decides whether orderId is written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property orderIdSpecified() As Boolean
            Get
                Return Me.orderIdFieldSpecified
            End Get
            Set
                Me.orderIdFieldSpecified = value
                Me.RaisePropertyChanged("orderIdSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' This non-base original price is separate from baseOriginalPrice at Order 11.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=59)>  _
        Public Property originalPrice() As Single
            Get
                Return Me.originalPriceField
            End Get
            Set
                Me.originalPriceField = value
                Me.RaisePropertyChanged("originalPrice")
            End Set
        End Property
        
        ''' <summary>
        ''' This is the presence flag for originalPrice.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property originalPriceSpecified() As Boolean
            Get
                Return Me.originalPriceFieldSpecified
            End Get
            Set
                Me.originalPriceFieldSpecified = value
                Me.RaisePropertyChanged("originalPriceSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Integer id, kept separately from the parentItem object at Order 92. Setting one does not
        ''' update the other, so they can disagree.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=60)>  _
        Public Property parentItemId() As Integer
            Get
                Return Me.parentItemIdField
            End Get
            Set
                Me.parentItemIdField = value
                Me.RaisePropertyChanged("parentItemId")
            End Set
        End Property
        
        ''' <summary>
        ''' This flag pairs with parentItemId. A top-level item would normally leave it False, so
        ''' that no parentItemId element is written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property parentItemIdSpecified() As Boolean
            Get
                Return Me.parentItemIdFieldSpecified
            End Get
            Set
                Me.parentItemIdFieldSpecified = value
                Me.RaisePropertyChanged("parentItemIdSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Unit price as a Single. For example, 19.99F is held as 19.9899997711181640625, the
        ''' closest Single value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=61)>  _
        Public Property price() As Single
            Get
                Return Me.priceField
            End Get
            Set
                Me.priceField = value
                Me.RaisePropertyChanged("price")
            End Set
        End Property
        
        ''' <summary>
        ''' This is the presence flag for price. Without it, even a non-zero price is left out of
        ''' the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property priceSpecified() As Boolean
            Get
                Return Me.priceFieldSpecified
            End Get
            Set
                Me.priceFieldSpecified = value
                Me.RaisePropertyChanged("priceSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' This tax-inclusive price is stored as given, not computed from price and taxPercent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=62)>  _
        Public Property priceInclTax() As Single
            Get
                Return Me.priceInclTaxField
            End Get
            Set
                Me.priceInclTaxField = value
                Me.RaisePropertyChanged("priceInclTax")
            End Set
        End Property
        
        ''' <summary>
        ''' This is the presence flag for priceInclTax.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property priceInclTaxSpecified() As Boolean
            Get
                Return Me.priceInclTaxFieldSpecified
            End Get
            Set
                Me.priceInclTaxFieldSpecified = value
                Me.RaisePropertyChanged("priceInclTaxSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Integer product id; the class holds only the number, not a product object.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=63)>  _
        Public Property productId() As Integer
            Get
                Return Me.productIdField
            End Get
            Set
                Me.productIdField = value
                Me.RaisePropertyChanged("productId")
            End Set
        End Property
        
        ''' <summary>
        ''' This flag decides whether productId is written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property productIdSpecified() As Boolean
            Get
                Return Me.productIdFieldSpecified
            End Get
            Set
                Me.productIdFieldSpecified = value
                Me.RaisePropertyChanged("productIdSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' This String element is omitted when Nothing. Nothing in this class restricts it to a
        ''' fixed list of values.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=64)>  _
        Public Property productType() As String
            Get
                Return Me.productTypeField
            End Get
            Set
                Me.productTypeField = value
                Me.RaisePropertyChanged("productType")
            End Set
        End Property
        
        ''' <summary>
        ''' This property starts the quantity group, Order 65 to 71. Each quantity is an independent
        ''' Single, and none is derived from qtyOrdered.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=65)>  _
        Public Property qtyBackordered() As Single
            Get
                Return Me.qtyBackorderedField
            End Get
            Set
                Me.qtyBackorderedField = value
                Me.RaisePropertyChanged("qtyBackordered")
            End Set
        End Property
        
        ''' <summary>
        ''' This is the presence flag for qtyBackordered.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtyBackorderedSpecified() As Boolean
            Get
                Return Me.qtyBackorderedFieldSpecified
            End Get
            Set
                Me.qtyBackorderedFieldSpecified = value
                Me.RaisePropertyChanged("qtyBackorderedSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The canceled quantity is not subtracted from qtyOrdered anywhere in this class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=66)>  _
        Public Property qtyCanceled() As Single
            Get
                Return Me.qtyCanceledField
            End Get
            Set
                Me.qtyCanceledField = value
                Me.RaisePropertyChanged("qtyCanceled")
            End Set
        End Property
        
        ''' <summary>
        ''' This is the presence flag for qtyCanceled.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtyCanceledSpecified() As Boolean
            Get
                Return Me.qtyCanceledFieldSpecified
            End Get
            Set
                Me.qtyCanceledFieldSpecified = value
                Me.RaisePropertyChanged("qtyCanceledSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The invoiced quantity may exceed qtyOrdered as far as this class is concerned; no check
        ''' relates them.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=67)>  _
        Public Property qtyInvoiced() As Single
            Get
                Return Me.qtyInvoicedField
            End Get
            Set
                Me.qtyInvoicedField = value
                Me.RaisePropertyChanged("qtyInvoiced")
            End Set
        End Property
        
        ''' <summary>
        ''' This is the presence flag for qtyInvoiced.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtyInvoicedSpecified() As Boolean
            Get
                Return Me.qtyInvoicedFieldSpecified
            End Get
            Set
                Me.qtyInvoicedFieldSpecified = value
                Me.RaisePropertyChanged("qtyInvoicedSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Ordered quantity. For example, 1.5 is exact in Single, while 0.1 is held as about
        ''' 0.100000001.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=68)>  _
        Public Property qtyOrdered() As Single
            Get
                Return Me.qtyOrderedField
            End Get
            Set
                Me.qtyOrderedField = value
                Me.RaisePropertyChanged("qtyOrdered")
            End Set
        End Property
        
        ''' <summary>
        ''' This is the presence flag for qtyOrdered. An item built in code sends no ordered
        ''' quantity until this is True.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtyOrderedSpecified() As Boolean
            Get
                Return Me.qtyOrderedFieldSpecified
            End Get
            Set
                Me.qtyOrderedFieldSpecified = value
                Me.RaisePropertyChanged("qtyOrderedSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The refunded quantity is stored as given.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=69)>  _
        Public Property qtyRefunded() As Single
            Get
                Return Me.qtyRefundedField
            End Get
            Set
                Me.qtyRefundedField = value
                Me.RaisePropertyChanged("qtyRefunded")
            End Set
        End Property
        
        ''' <summary>
        ''' This is the presence flag for qtyRefunded.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtyRefundedSpecified() As Boolean
            Get
                Return Me.qtyRefundedFieldSpecified
            End Get
            Set
                Me.qtyRefundedFieldSpecified = value
                Me.RaisePropertyChanged("qtyRefundedSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The returned quantity is kept separately from qtyRefunded.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=70)>  _
        Public Property qtyReturned() As Single
            Get
                Return Me.qtyReturnedField
            End Get
            Set
                Me.qtyReturnedField = value
                Me.RaisePropertyChanged("qtyReturned")
            End Set
        End Property
        
        ''' <summary>
        ''' This is the presence flag for qtyReturned.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtyReturnedSpecified() As Boolean
            Get
                Return Me.qtyReturnedFieldSpecified
            End Get
            Set
                Me.qtyReturnedFieldSpecified = value
                Me.RaisePropertyChanged("qtyReturnedSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' This is the last quantity; quoteItemId follows it in the sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=71)>  _
        Public Property qtyShipped() As Single
            Get
                Return Me.qtyShippedField
            End Get
            Set
                Me.qtyShippedField = value
                Me.RaisePropertyChanged("qtyShipped")
            End Set
        End Property
        
        ''' <summary>
        ''' This is the presence flag for qtyShipped.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtyShippedSpecified() As Boolean
            Get
                Return Me.qtyShippedFieldSpecified
            End Get
            Set
                Me.qtyShippedFieldSpecified = value
                Me.RaisePropertyChanged("qtyShippedSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Integer id; the class keeps only the number and follows no link from it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=72)>  _
        Public Property quoteItemId() As Integer
            Get
                Return Me.quoteItemIdField
            End Get
            Set
                Me.quoteItemIdField = value
                Me.RaisePropertyChanged("quoteItemId")
            End Set
        End Property
        
        ''' <summary>
        ''' This flag decides whether quoteItemId is written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property quoteItemIdSpecified() As Boolean
            Get
                Return Me.quoteItemIdFieldSpecified
            End Get
            Set
                Me.quoteItemIdFieldSpecified = value
                Me.RaisePropertyChanged("quoteItemIdSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' This property starts the non-base row values, which mirror baseRowInvoiced, baseRowTotal
        ''' and baseRowTotalInclTax but are stored separately.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=73)>  _
        Public Property rowInvoiced() As Single
            Get
                Return Me.rowInvoicedField
            End Get
            Set
                Me.rowInvoicedField = value
                Me.RaisePropertyChanged("rowInvoiced")
            End Set
        End Property
        
        ''' <summary>
        ''' This is the presence flag for rowInvoiced.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property rowInvoicedSpecified() As Boolean
            Get
                Return Me.rowInvoicedFieldSpecified
            End Get
            Set
                Me.rowInvoicedFieldSpecified = value
                Me.RaisePropertyChanged("rowInvoicedSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The row total is not computed as price times qtyOrdered here: with price 10 and
        ''' qtyOrdered 3, rowTotal stays whatever was assigned or read, not 30.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=74)>  _
        Public Property rowTotal() As Single
            Get
                Return Me.rowTotalField
            End Get
            Set
                Me.rowTotalField = value
                Me.RaisePropertyChanged("rowTotal")
            End Set
        End Property
        
        ''' <summary>
        ''' This is the presence flag for rowTotal.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property rowTotalSpecified() As Boolean
            Get
                Return Me.rowTotalFieldSpecified
            End Get
            Set
                Me.rowTotalFieldSpecified = value
                Me.RaisePropertyChanged("rowTotalSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' This tax-inclusive row total is stored independently of rowTotal and taxAmount.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=75)>  _
        Public Property rowTotalInclTax() As Single
            Get
                Return Me.rowTotalInclTaxField
            End Get
            Set
                Me.rowTotalInclTaxField = value
                Me.RaisePropertyChanged("rowTotalInclTax")
            End Set
        End Property
        
        ''' <summary>
        ''' This is the presence flag for rowTotalInclTax.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property rowTotalInclTaxSpecified() As Boolean
            Get
                Return Me.rowTotalInclTaxFieldSpecified
            End Get
            Set
                Me.rowTotalInclTaxFieldSpecified = value
                Me.RaisePropertyChanged("rowTotalInclTaxSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The row weight is stored separately from weight at Order 91; nothing multiplies weight
        ''' by a quantity to fill it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=76)>  _
        Public Property rowWeight() As Single
            Get
                Return Me.rowWeightField
            End Get
            Set
                Me.rowWeightField = value
                Me.RaisePropertyChanged("rowWeight")
            End Set
        End Property
        
        ''' <summary>
        ''' This is the presence flag for rowWeight.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property rowWeightSpecified() As Boolean
            Get
                Return Me.rowWeightFieldSpecified
            End Get
            Set
                Me.rowWeightFieldSpecified = value
                Me.RaisePropertyChanged("rowWeightSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' This String element is omitted when Nothing and passed through as received.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=77)>  _
        Public Property sku() As String
            Get
                Return Me.skuField
            End Get
            Set
                Me.skuField = value
                Me.RaisePropertyChanged("sku")
            End Set
        End Property
        
        ''' <summary>
        ''' Integer store id, with a default of 0 when not set or read.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=78)>  _
        Public Property storeId() As Integer
            Get
                Return Me.storeIdField
            End Get
            Set
                Me.storeIdField = value
                Me.RaisePropertyChanged("storeId")
            End Set
        End Property
        
        ''' <summary>
        ''' This flag decides whether storeId is written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property storeIdSpecified() As Boolean
            Get
                Return Me.storeIdFieldSpecified
            End Get
            Set
                Me.storeIdFieldSpecified = value
                Me.RaisePropertyChanged("storeIdSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' This property starts the non-base tax values, Order 79 to 84. Each is a stored Single,
        ''' independent of its base-prefixed counterpart.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=79)>  _
        Public Property taxAmount() As Single
            Get
                Return Me.taxAmountField
            End Get
            Set
                Me.taxAmountField = value
                Me.RaisePropertyChanged("taxAmount")
            End Set
        End Property
        
        ''' <summary>
        ''' This is the presence flag for taxAmount.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property taxAmountSpecified() As Boolean
            Get
                Return Me.taxAmountFieldSpecified
            End Get
            Set
                Me.taxAmountFieldSpecified = value
                Me.RaisePropertyChanged("taxAmountSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' This value is stored separately from taxAmount; no discount is applied to produce either
        ''' one.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=80)>  _
        Public Property taxBeforeDiscount() As Single
            Get
                Return Me.taxBeforeDiscountField
            End Get
            Set
                Me.taxBeforeDiscountField = value
                Me.RaisePropertyChanged("taxBeforeDiscount")
            End Set
        End Property
        
        ''' <summary>
        ''' This is the presence flag for taxBeforeDiscount.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property taxBeforeDiscountSpecified() As Boolean
            Get
                Return Me.taxBeforeDiscountFieldSpecified
            End Get
            Set
                Me.taxBeforeDiscountFieldSpecified = value
                Me.RaisePropertyChanged("taxBeforeDiscountSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' This canceled tax value has no base-prefixed counterpart in this class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=81)>  _
        Public Property taxCanceled() As Single
            Get
                Return Me.taxCanceledField
            End Get
            Set
                Me.taxCanceledField = value
                Me.RaisePropertyChanged("taxCanceled")
            End Set
        End Property
        
        ''' <summary>
        ''' This is the presence flag for taxCanceled.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property taxCanceledSpecified() As Boolean
            Get
                Return Me.taxCanceledFieldSpecified
            End Get
            Set
                Me.taxCanceledFieldSpecified = value
                Me.RaisePropertyChanged("taxCanceledSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The invoiced tax is stored as given.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=82)>  _
        Public Property taxInvoiced() As Single
            Get
                Return Me.taxInvoicedField
            End Get
            Set
                Me.taxInvoicedField = value
                Me.RaisePropertyChanged("taxInvoiced")
            End Set
        End Property
        
        ''' <summary>
        ''' This is the presence flag for taxInvoiced.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property taxInvoicedSpecified() As Boolean
            Get
                Return Me.taxInvoicedFieldSpecified
            End Get
            Set
                Me.taxInvoicedFieldSpecified = value
                Me.RaisePropertyChanged("taxInvoicedSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' A bare Single rate. The class does not apply it to any price or check its range.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=83)>  _
        Public Property taxPercent() As Single
            Get
                Return Me.taxPercentField
            End Get
            Set
                Me.taxPercentField = value
                Me.RaisePropertyChanged("taxPercent")
            End Set
        End Property
        
        ''' <summary>
        ''' This is the presence flag for taxPercent. With it False, a rate of 0 is omitted rather
        ''' than sent.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property taxPercentSpecified() As Boolean
            Get
                Return Me.taxPercentFieldSpecified
            End Get
            Set
                Me.taxPercentFieldSpecified = value
                Me.RaisePropertyChanged("taxPercentSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The refunded tax is stored as given.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=84)>  _
        Public Property taxRefunded() As Single
            Get
                Return Me.taxRefundedField
            End Get
            Set
                Me.taxRefundedField = value
                Me.RaisePropertyChanged("taxRefunded")
            End Set
        End Property
        
        ''' <summary>
        ''' This is the presence flag for taxRefunded.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property taxRefundedSpecified() As Boolean
            Get
                Return Me.taxRefundedFieldSpecified
            End Get
            Set
                Me.taxRefundedFieldSpecified = value
                Me.RaisePropertyChanged("taxRefundedSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Text timestamp, like createdAt, with no parsing and no ordering check between the two.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=85)>  _
        Public Property updatedAt() As String
            Get
                Return Me.updatedAtField
            End Get
            Set
                Me.updatedAtField = value
                Me.RaisePropertyChanged("updatedAt")
            End Set
        End Property
        
        ''' <summary>
        ''' This String element is omitted when Nothing. Its content is not broken into the numeric
        ''' Weee values that follow; those are set separately.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=86)>  _
        Public Property weeeTaxApplied() As String
            Get
                Return Me.weeeTaxAppliedField
            End Get
            Set
                Me.weeeTaxAppliedField = value
                Me.RaisePropertyChanged("weeeTaxApplied")
            End Set
        End Property
        
        ''' <summary>
        ''' This property starts the non-base Weee values, Order 87 to 90, which parallel the base
        ''' Weee group at 21 to 24.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=87)>  _
        Public Property weeeTaxAppliedAmount() As Single
            Get
                Return Me.weeeTaxAppliedAmountField
            End Get
            Set
                Me.weeeTaxAppliedAmountField = value
                Me.RaisePropertyChanged("weeeTaxAppliedAmount")
            End Set
        End Property
        
        ''' <summary>
        ''' This is the presence flag for weeeTaxAppliedAmount.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property weeeTaxAppliedAmountSpecified() As Boolean
            Get
                Return Me.weeeTaxAppliedAmountFieldSpecified
            End Get
            Set
                Me.weeeTaxAppliedAmountFieldSpecified = value
                Me.RaisePropertyChanged("weeeTaxAppliedAmountSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The element name is spelled in full, "Amount", unlike the base counterpart's "Amnt".
        ''' Each name must match the XML exactly.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=88)>  _
        Public Property weeeTaxAppliedRowAmount() As Single
            Get
                Return Me.weeeTaxAppliedRowAmountField
            End Get
            Set
                Me.weeeTaxAppliedRowAmountField = value
                Me.RaisePropertyChanged("weeeTaxAppliedRowAmount")
            End Set
        End Property
        
        ''' <summary>
        ''' This is the presence flag for weeeTaxAppliedRowAmount.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property weeeTaxAppliedRowAmountSpecified() As Boolean
            Get
                Return Me.weeeTaxAppliedRowAmountFieldSpecified
            End Get
            Set
                Me.weeeTaxAppliedRowAmountFieldSpecified = value
                Me.RaisePropertyChanged("weeeTaxAppliedRowAmountSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' This disposition value is stored as given.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=89)>  _
        Public Property weeeTaxDisposition() As Single
            Get
                Return Me.weeeTaxDispositionField
            End Get
            Set
                Me.weeeTaxDispositionField = value
                Me.RaisePropertyChanged("weeeTaxDisposition")
            End Set
        End Property
        
        ''' <summary>
        ''' This is the presence flag for weeeTaxDisposition.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property weeeTaxDispositionSpecified() As Boolean
            Get
                Return Me.weeeTaxDispositionFieldSpecified
            End Get
            Set
                Me.weeeTaxDispositionFieldSpecified = value
                Me.RaisePropertyChanged("weeeTaxDispositionSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' This row disposition value is stored as given.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=90)>  _
        Public Property weeeTaxRowDisposition() As Single
            Get
                Return Me.weeeTaxRowDispositionField
            End Get
            Set
                Me.weeeTaxRowDispositionField = value
                Me.RaisePropertyChanged("weeeTaxRowDisposition")
            End Set
        End Property
        
        ''' <summary>
        ''' This is the presence flag for weeeTaxRowDisposition.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property weeeTaxRowDispositionSpecified() As Boolean
            Get
                Return Me.weeeTaxRowDispositionFieldSpecified
            End Get
            Set
                Me.weeeTaxRowDispositionFieldSpecified = value
                Me.RaisePropertyChanged("weeeTaxRowDispositionSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' This is the last numeric element; the three object references follow it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=91)>  _
        Public Property weight() As Single
            Get
                Return Me.weightField
            End Get
            Set
                Me.weightField = value
                Me.RaisePropertyChanged("weight")
            End Set
        End Property
        
        ''' <summary>
        ''' This is the presence flag for weight, and the last Specified flag in the class.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property weightSpecified() As Boolean
            Get
                Return Me.weightFieldSpecified
            End Get
            Set
                Me.weightFieldSpecified = value
                Me.RaisePropertyChanged("weightSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning another item here nests its full element tree inside this one when serialized.
        ''' Assigning this same instance, or any loop of items, makes serialization fail.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=92)>  _
        Public Property parentItem() As SalesDataOrderItemInterface
            Get
                ' The getter returns the stored reference itself, so changes made through it
                ' affect the nested item shared by every holder of that reference.
                Return Me.parentItemField
            End Get
            Set
                Me.parentItemField = value
                Me.RaisePropertyChanged("parentItem")
            End Set
        End Property
        
        ''' <summary>
        ''' This object element is omitted when Nothing; its contents are serialized by that type's
        ''' own members.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=93)>  _
        Public Property productOption() As CatalogDataProductOptionInterface
            Get
                Return Me.productOptionField
            End Get
            Set
                Me.productOptionField = value
                Me.RaisePropertyChanged("productOption")
            End Set
        End Property
        
        ''' <summary>
        ''' This is the last element, Order 94. Nothing omits it, and otherwise it is serialized by
        ''' its own type's members.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=94)>  _
        Public Property extensionAttributes() As SalesDataOrderItemExtensionInterface
            Get
                Return Me.extensionAttributesField
            End Get
            Set
                Me.extensionAttributesField = value
                Me.RaisePropertyChanged("extensionAttributes")
            End Set
        End Property
        
        ''' <summary>
        ''' Handlers receive this instance as sender and the exact string passed to
        ''' RaisePropertyChanged, so a property renamed without updating its string literal would
        ''' announce the old name.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' This is the single point every setter goes through to notify listeners. A subclass can
        ''' call it for its own properties, since it is Protected.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, as during deserialization right
            ' after the serializer creates the instance. Handlers run synchronously on the
            ' caller's thread, and an exception in one propagates out of the setter after the
            ' field has already changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
