Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Magento2_salesOrderRepositoryV1
    
    ''' <summary>
    ''' Holds one sales order as read from the SOAP order service, mapped to XML by XmlSerializer.
    ''' Every property is a plain stored value. Nothing here checks a value, and nothing keeps
    ''' related totals, ids or counts consistent with each other. Every setter raises
    ''' PropertyChanged so bound Windows Forms controls refresh.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=salesOrderRepositoryV1")>  _
    Public Class SalesDataOrderInterface
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Value-type fields start at 0. After a read they stay 0 when the element was absent, so 0
        ''' here does not prove the service sent 0.
        ''' </summary>
        Private adjustmentNegativeField As Single
        
        ''' <summary>
        ''' Each *FieldSpecified flag starts False. The serializer sets it to True only for elements
        ''' that actually appear in the XML.
        ''' </summary>
        Private adjustmentNegativeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Holds the value behind adjustmentPositive. The class declares no constructor, so the
        ''' implicit public parameterless one that XmlSerializer calls does no setup. This field and
        ''' every other numeric field therefore starts at its type default of 0 until a read or a
        ''' setter changes it.
        ''' </summary>
        Private adjustmentPositiveField As Single
        
        ''' <summary>
        ''' Only the adjustmentPositiveSpecified property reads or writes this flag. A copy made by
        ''' assigning adjustmentPositive alone leaves the copy's flag False, and that copy then
        ''' drops the element when written. Any copy routine must carry each value together with its
        ''' flag.
        ''' </summary>
        Private adjustmentPositiveFieldSpecified As Boolean
        
        ''' <summary>
        ''' Kept as one string. Nothing here splits it into separate ids.
        ''' </summary>
        Private appliedRuleIdsField As String
        
        ''' <summary>
        ''' The base-prefixed and unprefixed adjustment amounts are separate fields. Nothing in this
        ''' class derives one from the other through any of the stored rates, so changing
        ''' baseAdjustmentNegative leaves adjustmentNegative exactly as it was.
        ''' </summary>
        Private baseAdjustmentNegativeField As Single
        
        ''' <summary>
        ''' Presence flag for baseAdjustmentNegative. After a read, True with a value of 0 means the
        ''' response sent 0 explicitly. False with 0 means the element never appeared.
        ''' </summary>
        Private baseAdjustmentNegativeFieldSpecified As Boolean
        
        Private baseAdjustmentPositiveField As Single
        
        Private baseAdjustmentPositiveFieldSpecified As Boolean
        
        ''' <summary>
        ''' A reference type, so an absent element leaves Nothing here, not a default code. Code
        ''' that formats base-prefixed amounts with this code has to handle Nothing itself.
        ''' </summary>
        Private baseCurrencyCodeField As String
        
        ''' <summary>
        ''' The sign is stored as received. A discount may arrive as -5 or as 5, and this field
        ''' keeps whichever came, so code that sums discounts must settle the sign convention on its
        ''' own.
        ''' </summary>
        Private baseDiscountAmountField As Single
        
        Private baseDiscountAmountFieldSpecified As Boolean
        
        ''' <summary>
        ''' The canceled, invoiced and refunded discount amounts are independent fields. Nothing
        ''' here checks any relation between them and baseDiscountAmount, such as invoiced plus
        ''' refunded staying within the discount.
        ''' </summary>
        Private baseDiscountCanceledField As Single
        
        Private baseDiscountCanceledFieldSpecified As Boolean
        
        Private baseDiscountInvoicedField As Single
        
        Private baseDiscountInvoicedFieldSpecified As Boolean
        
        Private baseDiscountRefundedField As Single
        
        Private baseDiscountRefundedFieldSpecified As Boolean
        
        ''' <summary>
        ''' Unlike most amounts, the grand totals have no Specified flag. They are always written,
        ''' and an absent element reads back as 0 with no way to tell it apart from a real 0.
        ''' </summary>
        Private baseGrandTotalField As Single
        
        ''' <summary>
        ''' Declared after baseGrandTotalField, but the order of field declarations plays no part in
        ''' the XML. The Order value on each property alone decides where its element goes, so
        ''' moving declarations is harmless while changing an Order number is not.
        ''' </summary>
        Private baseDiscountTaxCompensationAmountField As Single
        
        Private baseDiscountTaxCompensationAmountFieldSpecified As Boolean
        
        Private baseDiscountTaxCompensationInvoicedField As Single
        
        Private baseDiscountTaxCompensationInvoicedFieldSpecified As Boolean
        
        Private baseDiscountTaxCompensationRefundedField As Single
        
        Private baseDiscountTaxCompensationRefundedFieldSpecified As Boolean
        
        ''' <summary>
        ''' Each base shipping amount below has its own flag and is filled from its own element.
        ''' Nothing here checks that baseShippingInclTax equals baseShippingAmount plus
        ''' baseShippingTaxAmount. Each field is simply whatever the response carried.
        ''' </summary>
        Private baseShippingAmountField As Single
        
        Private baseShippingAmountFieldSpecified As Boolean
        
        Private baseShippingCanceledField As Single
        
        Private baseShippingCanceledFieldSpecified As Boolean
        
        Private baseShippingDiscountAmountField As Single
        
        Private baseShippingDiscountAmountFieldSpecified As Boolean
        
        ''' <summary>
        ''' The Amnt spelling here differs from shippingDiscountTaxCompensationAmount on the
        ''' unprefixed side. Keep it as it stands, because the property of the same name supplies
        ''' the element name.
        ''' </summary>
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
        
        ''' <summary>
        ''' Holds a Single, not a decimal type. A sent amount is stored as the nearest value a
        ''' Single can hold, and that can differ from the text in the last digits.
        ''' </summary>
        Private baseSubtotalField As Single
        
        Private baseSubtotalFieldSpecified As Boolean
        
        Private baseSubtotalCanceledField As Single
        
        Private baseSubtotalCanceledFieldSpecified As Boolean
        
        Private baseSubtotalInclTaxField As Single
        
        Private baseSubtotalInclTaxFieldSpecified As Boolean
        
        Private baseSubtotalInvoicedField As Single
        
        Private baseSubtotalInvoicedFieldSpecified As Boolean
        
        Private baseSubtotalRefundedField As Single
        
        Private baseSubtotalRefundedFieldSpecified As Boolean
        
        Private baseTaxAmountField As Single
        
        Private baseTaxAmountFieldSpecified As Boolean
        
        Private baseTaxCanceledField As Single
        
        Private baseTaxCanceledFieldSpecified As Boolean
        
        Private baseTaxInvoicedField As Single
        
        Private baseTaxInvoicedFieldSpecified As Boolean
        
        Private baseTaxRefundedField As Single
        
        Private baseTaxRefundedFieldSpecified As Boolean
        
        Private baseTotalCanceledField As Single
        
        Private baseTotalCanceledFieldSpecified As Boolean
        
        ''' <summary>
        ''' Nothing in this class computes a due amount from the grand total and the paid amount. If
        ''' a caller changes baseTotalPaid, this field keeps its old value until it is set
        ''' separately.
        ''' </summary>
        Private baseTotalDueField As Single
        
        Private baseTotalDueFieldSpecified As Boolean
        
        Private baseTotalInvoicedField As Single
        
        Private baseTotalInvoicedFieldSpecified As Boolean
        
        Private baseTotalInvoicedCostField As Single
        
        Private baseTotalInvoicedCostFieldSpecified As Boolean
        
        Private baseTotalOfflineRefundedField As Single
        
        Private baseTotalOfflineRefundedFieldSpecified As Boolean
        
        Private baseTotalOnlineRefundedField As Single
        
        Private baseTotalOnlineRefundedFieldSpecified As Boolean
        
        Private baseTotalPaidField As Single
        
        Private baseTotalPaidFieldSpecified As Boolean
        
        ''' <summary>
        ''' A quantity kept as Single, so it shares the seven-digit limit of the amounts. Whole
        ''' numbers are exact only up to 16777216.
        ''' </summary>
        Private baseTotalQtyOrderedField As Single
        
        Private baseTotalQtyOrderedFieldSpecified As Boolean
        
        Private baseTotalRefundedField As Single
        
        Private baseTotalRefundedFieldSpecified As Boolean
        
        ''' <summary>
        ''' A conversion rate held as Single. It is never applied to any amount inside this class,
        ''' so a change here alters no stored total.
        ''' </summary>
        Private baseToGlobalRateField As Single
        
        Private baseToGlobalRateFieldSpecified As Boolean
        
        Private baseToOrderRateField As Single
        
        ''' <summary>
        ''' When this is False, the rate reads as 0. Multiplying an amount by it then quietly gives
        ''' 0 rather than failing.
        ''' </summary>
        Private baseToOrderRateFieldSpecified As Boolean
        
        ''' <summary>
        ''' An id of 0 means nothing on its own. Check billingAddressIdSpecified before treating it
        ''' as a reference.
        ''' </summary>
        Private billingAddressIdField As Integer
        
        ''' <summary>
        ''' Tells whether billingAddressId came from the response. It is independent of whether
        ''' billingAddressField is Nothing, so one can be present without the other.
        ''' </summary>
        Private billingAddressIdFieldSpecified As Boolean
        
        ''' <summary>
        ''' The service sends these yes/no style fields as xs:int, so they are Integers here. An
        ''' element whose text is not an integer, such as "true" or an empty element, makes the
        ''' whole read throw.
        ''' </summary>
        Private canShipPartiallyField As Integer
        
        ''' <summary>
        ''' Separates an absent canShipPartially from an explicit 0, since both leave the Integer at
        ''' 0.
        ''' </summary>
        Private canShipPartiallyFieldSpecified As Boolean
        
        ''' <summary>
        ''' Stored apart from canShipPartiallyField. Nothing combines or compares the two values.
        ''' </summary>
        Private canShipPartiallyItemField As Integer
        
        Private canShipPartiallyItemFieldSpecified As Boolean
        
        ''' <summary>
        ''' Nothing when the response had no coupon element, and "" when the element was present but
        ''' empty. No trimming or case change is applied.
        ''' </summary>
        Private couponCodeField As String
        
        ''' <summary>
        ''' Dates are kept as the raw text the service sends. Nothing here parses or checks them,
        ''' and an absent element leaves Nothing.
        ''' </summary>
        Private createdAtField As String
        
        Private customerDobField As String
        
        ''' <summary>
        ''' Kept with its case and spacing as received. An equality check against another address
        ''' must pick its own rule for letter case.
        ''' </summary>
        Private customerEmailField As String
        
        Private customerFirstnameField As String
        
        ''' <summary>
        ''' An Integer code. This class defines no meaning for any number, and any Int32 in the
        ''' response is accepted.
        ''' </summary>
        Private customerGenderField As Integer
        
        Private customerGenderFieldSpecified As Boolean
        
        Private customerGroupIdField As Integer
        
        Private customerGroupIdFieldSpecified As Boolean
        
        Private customerIdField As Integer
        
        Private customerIdFieldSpecified As Boolean
        
        ''' <summary>
        ''' Not tied to customerIdField. An order can hold a guest value together with a specified
        ''' customer id, and this class keeps both unchanged.
        ''' </summary>
        Private customerIsGuestField As Integer
        
        Private customerIsGuestFieldSpecified As Boolean
        
        ''' <summary>
        ''' Each name part is a separate string that may be Nothing. Nothing here joins them into
        ''' one name.
        ''' </summary>
        Private customerLastnameField As String
        
        Private customerMiddlenameField As String
        
        Private customerNoteField As String
        
        ''' <summary>
        ''' Another Integer flag with its own Specified partner. A missing element and an explicit 0
        ''' both leave 0 here.
        ''' </summary>
        Private customerNoteNotifyField As Integer
        
        Private customerNoteNotifyFieldSpecified As Boolean
        
        Private customerPrefixField As String
        
        Private customerSuffixField As String
        
        Private customerTaxvatField As String
        
        ''' <summary>
        ''' The unprefixed counterpart of baseDiscountAmountField. It is filled from its own
        ''' element, and the two are never reconciled.
        ''' </summary>
        Private discountAmountField As Single
        
        Private discountAmountFieldSpecified As Boolean
        
        Private discountCanceledField As Single
        
        Private discountCanceledFieldSpecified As Boolean
        
        ''' <summary>
        ''' Free text beside the discount amounts. It is Nothing when absent, and its content is not
        ''' tied to couponCodeField.
        ''' </summary>
        Private discountDescriptionField As String
        
        Private discountInvoicedField As Single
        
        Private discountInvoicedFieldSpecified As Boolean
        
        Private discountRefundedField As Single
        
        Private discountRefundedFieldSpecified As Boolean
        
        ''' <summary>
        ''' An Integer read only from its own element. Nothing in this class increments it.
        ''' </summary>
        Private editIncrementField As Integer
        
        Private editIncrementFieldSpecified As Boolean
        
        Private emailSentField As Integer
        
        Private emailSentFieldSpecified As Boolean
        
        ''' <summary>
        ''' The numeric order key. It is stored apart from incrementIdField, and neither value is
        ''' derived from the other.
        ''' </summary>
        Private entityIdField As Integer
        
        Private entityIdFieldSpecified As Boolean
        
        Private extCustomerIdField As String
        
        Private extOrderIdField As String
        
        ''' <summary>
        ''' An Integer flag like canShipPartiallyField. Its value and its presence flag are filled
        ''' independently of every other flag in this class.
        ''' </summary>
        Private forcedShipmentWithInvoiceField As Integer
        
        Private forcedShipmentWithInvoiceFieldSpecified As Boolean
        
        ''' <summary>
        ''' A third currency code, alongside baseCurrencyCodeField and orderCurrencyCodeField. The
        ''' three strings are never compared or converted between.
        ''' </summary>
        Private globalCurrencyCodeField As String
        
        ''' <summary>
        ''' No Specified partner, for the same reason as baseGrandTotalField.
        ''' </summary>
        Private grandTotalField As Single
        
        ''' <summary>
        ''' Its property carries Order 75, right after grandTotal at 74. The serializer follows
        ''' those numbers, so the element sits there whatever the alphabetical order of the names.
        ''' </summary>
        Private discountTaxCompensationAmountField As Single
        
        Private discountTaxCompensationAmountFieldSpecified As Boolean
        
        Private discountTaxCompensationInvoicedField As Single
        
        Private discountTaxCompensationInvoicedFieldSpecified As Boolean
        
        Private discountTaxCompensationRefundedField As Single
        
        Private discountTaxCompensationRefundedFieldSpecified As Boolean
        
        ''' <summary>
        ''' A plain string like stateField. Nothing in this class saves a state into it or restores
        ''' one from it.
        ''' </summary>
        Private holdBeforeStateField As String
        
        Private holdBeforeStatusField As String
        
        ''' <summary>
        ''' A String, so any leading zeros or non-digit characters in the order number survive.
        ''' Converting it to Integer would lose them or throw.
        ''' </summary>
        Private incrementIdField As String
        
        ''' <summary>
        ''' An Integer flag. Nothing checks it against weightField or the shipping amounts.
        ''' </summary>
        Private isVirtualField As Integer
        
        Private isVirtualFieldSpecified As Boolean
        
        Private orderCurrencyCodeField As String
        
        ''' <summary>
        ''' Text like incrementIdField, so the same rule about comparing as text applies. Nothing
        ''' links the two values.
        ''' </summary>
        Private originalIncrementIdField As String
        
        ''' <summary>
        ''' An amount held as Single with a presence flag. It is not compared with grandTotalField
        ''' or any paid total.
        ''' </summary>
        Private paymentAuthorizationAmountField As Single
        
        Private paymentAuthorizationAmountFieldSpecified As Boolean
        
        ''' <summary>
        ''' An Integer read as xs:int. This class does not treat it as a time or compare it with the
        ''' clock.
        ''' </summary>
        Private paymentAuthExpirationField As Integer
        
        Private paymentAuthExpirationFieldSpecified As Boolean
        
        ''' <summary>
        ''' Kept as received with no change in case or content.
        ''' </summary>
        Private protectCodeField As String
        
        ''' <summary>
        ''' An id with a Specified partner. 0 with the flag False is the absent case, exactly as for
        ''' billingAddressIdField.
        ''' </summary>
        Private quoteAddressIdField As Integer
        
        Private quoteAddressIdFieldSpecified As Boolean
        
        Private quoteIdField As Integer
        
        Private quoteIdFieldSpecified As Boolean
        
        ''' <summary>
        ''' The relation fields are four independent strings. Nothing here checks that a child id
        ''' and a parent id refer to different orders, or that the real-id variants match the plain
        ''' ones.
        ''' </summary>
        Private relationChildIdField As String
        
        Private relationChildRealIdField As String
        
        Private relationParentIdField As String
        
        Private relationParentRealIdField As String
        
        ''' <summary>
        ''' Text as received. Nothing here parses it into an address type or relates it to
        ''' xForwardedForField.
        ''' </summary>
        Private remoteIpField As String
        
        ''' <summary>
        ''' The unprefixed shipping amounts mirror the base ones field for field, each with its own
        ''' flag. No conversion links the two groups.
        ''' </summary>
        Private shippingAmountField As Single
        
        Private shippingAmountFieldSpecified As Boolean
        
        Private shippingCanceledField As Single
        
        Private shippingCanceledFieldSpecified As Boolean
        
        ''' <summary>
        ''' Free text. It is Nothing when absent and is not derived from any shipping amount.
        ''' </summary>
        Private shippingDescriptionField As String
        
        Private shippingDiscountAmountField As Single
        
        Private shippingDiscountAmountFieldSpecified As Boolean
        
        ''' <summary>
        ''' Unlike baseShippingDiscountTaxCompensationAmntField, this name spells out Amount. The
        ''' two elements therefore carry differently spelled names on the wire.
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
        ''' The state and status strings sit side by side with no check that a given status belongs
        ''' to a given state.
        ''' </summary>
        Private stateField As String
        
        Private statusField As String
        
        Private storeCurrencyCodeField As String
        
        ''' <summary>
        ''' An Integer id with a Specified flag. Nothing links it to storeNameField or to the store
        ''' currency fields.
        ''' </summary>
        Private storeIdField As Integer
        
        Private storeIdFieldSpecified As Boolean
        
        ''' <summary>
        ''' A display string. It is Nothing when absent, and no lookup from storeIdField fills it.
        ''' </summary>
        Private storeNameField As String
        
        ''' <summary>
        ''' A Single rate like the other rates. It is stored only and never applied to an amount
        ''' here.
        ''' </summary>
        Private storeToBaseRateField As Single
        
        Private storeToBaseRateFieldSpecified As Boolean
        
        Private storeToOrderRateField As Single
        
        Private storeToOrderRateFieldSpecified As Boolean
        
        ''' <summary>
        ''' The unprefixed subtotal, read from its own element. It is not summed from itemsField.
        ''' </summary>
        Private subtotalField As Single
        
        Private subtotalFieldSpecified As Boolean
        
        Private subtotalCanceledField As Single
        
        Private subtotalCanceledFieldSpecified As Boolean
        
        Private subtotalInclTaxField As Single
        
        Private subtotalInclTaxFieldSpecified As Boolean
        
        Private subtotalInvoicedField As Single
        
        Private subtotalInvoicedFieldSpecified As Boolean
        
        Private subtotalRefundedField As Single
        
        Private subtotalRefundedFieldSpecified As Boolean
        
        ''' <summary>
        ''' Held as Single. Tax totals built from several of these fields carry the same rounding
        ''' drift as any sum of Single values.
        ''' </summary>
        Private taxAmountField As Single
        
        Private taxAmountFieldSpecified As Boolean
        
        Private taxCanceledField As Single
        
        Private taxCanceledFieldSpecified As Boolean
        
        Private taxInvoicedField As Single
        
        Private taxInvoicedFieldSpecified As Boolean
        
        Private taxRefundedField As Single
        
        Private taxRefundedFieldSpecified As Boolean
        
        ''' <summary>
        ''' One of the unprefixed totals. None of them is computed from another, so each reflects
        ''' only what the response held.
        ''' </summary>
        Private totalCanceledField As Single
        
        Private totalCanceledFieldSpecified As Boolean
        
        ''' <summary>
        ''' Stands apart from grandTotalField and totalPaidField. Setting either of those leaves
        ''' this value unchanged.
        ''' </summary>
        Private totalDueField As Single
        
        Private totalDueFieldSpecified As Boolean
        
        Private totalInvoicedField As Single
        
        Private totalInvoicedFieldSpecified As Boolean
        
        ''' <summary>
        ''' Set independently of itemsField. Nothing keeps this count equal to the array length.
        ''' </summary>
        Private totalItemCountField As Integer
        
        ''' <summary>
        ''' Tells a count of 0 that the service really sent from a count that was never sent.
        ''' </summary>
        Private totalItemCountFieldSpecified As Boolean
        
        Private totalOfflineRefundedField As Single
        
        Private totalOfflineRefundedFieldSpecified As Boolean
        
        Private totalOnlineRefundedField As Single
        
        Private totalOnlineRefundedFieldSpecified As Boolean
        
        Private totalPaidField As Single
        
        Private totalPaidFieldSpecified As Boolean
        
        ''' <summary>
        ''' A Single like baseTotalQtyOrderedField, with the same exactness limit for large whole
        ''' numbers.
        ''' </summary>
        Private totalQtyOrderedField As Single
        
        Private totalQtyOrderedFieldSpecified As Boolean
        
        Private totalRefundedField As Single
        
        Private totalRefundedFieldSpecified As Boolean
        
        ''' <summary>
        ''' Raw text like createdAtField. Comparing two of these as strings orders them correctly
        ''' only when both use one fixed-width format.
        ''' </summary>
        Private updatedAtField As String
        
        ''' <summary>
        ''' A Single with a presence flag. This class applies no unit conversion and no range check.
        ''' </summary>
        Private weightField As Single
        
        Private weightFieldSpecified As Boolean
        
        ''' <summary>
        ''' Kept exactly as sent, including any list of several addresses in one string. Nothing
        ''' here splits it.
        ''' </summary>
        Private xForwardedForField As String
        
        ''' <summary>
        ''' Stays Nothing when the response has no items element. It becomes a zero-length array
        ''' when the element is present but empty.
        ''' </summary>
        Private itemsField() As SalesDataOrderItemInterface
        
        ''' <summary>
        ''' Object-valued members stay Nothing when their element is absent. Callers must check
        ''' before reading through them.
        ''' </summary>
        Private billingAddressField As SalesDataOrderAddressInterface
        
        ''' <summary>
        ''' Nothing when the response has no payment element. Any payment amounts inside it are not
        ''' compared with this order's totals.
        ''' </summary>
        Private paymentField As SalesDataOrderPaymentInterface
        
        ''' <summary>
        ''' Follows the same Nothing versus empty-array rule as itemsField, since both are mapped
        ''' with XmlArray.
        ''' </summary>
        Private statusHistoriesField() As SalesDataOrderStatusHistoryInterface
        
        ''' <summary>
        ''' Nothing when absent. The object is read and written as a whole, with no merging into
        ''' this order's own fields.
        ''' </summary>
        Private extensionAttributesField As SalesDataOrderExtensionInterface
        
        ''' <summary>
        ''' Order fixes where this element is written and the sequence expected when reading. The
        ''' values run from 0 to 136 without gaps. XmlSerializer throws if one serialized member has
        ''' an Order and another does not, so a new property needs its own number placed where the
        ''' service's sequence has that element. Unqualified means the element name is written
        ''' without a namespace prefix.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property adjustmentNegative() As Single
            Get
                ' Returns the stored number whether or not the element was present. Pair the read
                ' with adjustmentNegativeSpecified to tell a missing value from 0.
                Return Me.adjustmentNegativeField
            End Get
            Set
                ' Setting a value does not set adjustmentNegativeSpecified. Without that flag set
                ' to True, the value is left out when the object is written.
                Me.adjustmentNegativeField = value
                ' Raised after the field is stored, so handlers read the new value. The event
                ' fires on every set, even when the value is unchanged.
                Me.RaisePropertyChanged("adjustmentNegative")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this flag from being written as an element. The serializer finds it by
        ''' the exact name "adjustmentNegative" plus "Specified", so renaming either property breaks
        ''' the pairing.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property adjustmentNegativeSpecified() As Boolean
            Get
                ' Reads the flag alone and never looks at adjustmentNegative. A value of 5 with
                ' this False is still treated as absent and left out on the next write.
                Return Me.adjustmentNegativeFieldSpecified
            End Get
            Set
                ' The serializer sets this to True while reading when the element is present. Set
                ' it to False to leave the element out when writing.
                Me.adjustmentNegativeFieldSpecified = value
                ' This notification is separate from the one for adjustmentNegative. A handler
                ' reacting to a value change sees the flag as it was before when the caller sets
                ' the value first and the flag second.
                Me.RaisePropertyChanged("adjustmentNegativeSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1 puts adjustmentPositive directly after adjustmentNegative. Each optional number
        ''' below repeats this value-plus-flag shape, and each pair works alone, so changing one
        ''' pair affects no other element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property adjustmentPositive() As Single
            Get
                ' Returns 0 both for an absent element and for an explicit 0. Only
                ' adjustmentPositiveSpecified separates the two.
                Return Me.adjustmentPositiveField
            End Get
            Set
                ' Any Single is accepted, including negative numbers, NaN and infinities. Nothing
                ' is clamped or rounded before storing.
                Me.adjustmentPositiveField = value
                ' Raised whether or not the flag is set, so a listener cannot infer from this
                ' event alone that the value will be written.
                Me.RaisePropertyChanged("adjustmentPositive")
            End Set
        End Property
        
        ''' <summary>
        ''' Paired by name with adjustmentPositive in the same way as adjustmentNegativeSpecified.
        ''' Because XmlIgnore takes it out of the element sequence, it needs no Order value.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property adjustmentPositiveSpecified() As Boolean
            Get
                ' After a read, stays False unless adjustmentPositive itself appeared, even when
                ' other amounts in the same order were present.
                Return Me.adjustmentPositiveFieldSpecified
            End Get
            Set
                ' Setting this True without touching adjustmentPositive writes whatever value is
                ' stored, which is 0 on a fresh object. Set the value before or together with the
                ' flag when building a request.
                Me.adjustmentPositiveFieldSpecified = value
                Me.RaisePropertyChanged("adjustmentPositiveSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' A null string is left out when writing. An empty element reads back as "" rather than
        ''' Nothing, so the two cases stay distinguishable.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property appliedRuleIds() As String
            Get
                ' Returns the whole string as read. A caller wanting separate ids has to split it
                ' with its own separator rule.
                Return Me.appliedRuleIdsField
            End Get
            Set
                ' Replaces the whole string. There is no way here to add or remove a single id
                ' within it.
                Me.appliedRuleIdsField = value
                Me.RaisePropertyChanged("appliedRuleIds")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 3 puts the base adjustments after appliedRuleIds. Adjacent integers leave no room
        ''' between them, so placing a new element between two neighbours means shifting every later
        ''' Order number up by one.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property baseAdjustmentNegative() As Single
            Get
                ' Returns the base amount exactly as stored. No rate field is consulted, so a
                ' changed rate does not change what this returns.
                Return Me.baseAdjustmentNegativeField
            End Get
            Set
                Me.baseAdjustmentNegativeField = value
                Me.RaisePropertyChanged("baseAdjustmentNegative")
            End Set
        End Property
        
        ''' <summary>
        ''' The base adjustment flags behave like the unprefixed ones. Each is set only by its own
        ''' element during a read or by code through this property.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property baseAdjustmentNegativeSpecified() As Boolean
            Get
                Return Me.baseAdjustmentNegativeFieldSpecified
            End Get
            Set
                Me.baseAdjustmentNegativeFieldSpecified = value
                Me.RaisePropertyChanged("baseAdjustmentNegativeSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property baseAdjustmentPositive() As Single
            Get
                Return Me.baseAdjustmentPositiveField
            End Get
            Set
                Me.baseAdjustmentPositiveField = value
                Me.RaisePropertyChanged("baseAdjustmentPositive")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property baseAdjustmentPositiveSpecified() As Boolean
            Get
                Return Me.baseAdjustmentPositiveFieldSpecified
            End Get
            Set
                Me.baseAdjustmentPositiveFieldSpecified = value
                Me.RaisePropertyChanged("baseAdjustmentPositiveSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Currency codes are plain text. Nothing checks their length or case.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property baseCurrencyCode() As String
            Get
                ' Returns Nothing when the element was absent and "" when it was present but
                ' empty. A length check therefore needs a Nothing guard first, or
                ' String.IsNullOrEmpty.
                Return Me.baseCurrencyCodeField
            End Get
            Set
                ' Stored as given. Lower-case or padded codes are written back unchanged.
                Me.baseCurrencyCodeField = value
                Me.RaisePropertyChanged("baseCurrencyCode")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 6 starts the base discount group, which runs through Order 9 before baseGrandTotal
        ''' at 10.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property baseDiscountAmount() As Single
            Get
                Return Me.baseDiscountAmountField
            End Get
            Set
                Me.baseDiscountAmountField = value
                Me.RaisePropertyChanged("baseDiscountAmount")
            End Set
        End Property
        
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property baseDiscountCanceled() As Single
            Get
                Return Me.baseDiscountCanceledField
            End Get
            Set
                Me.baseDiscountCanceledField = value
                Me.RaisePropertyChanged("baseDiscountCanceled")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property baseDiscountCanceledSpecified() As Boolean
            Get
                Return Me.baseDiscountCanceledFieldSpecified
            End Get
            Set
                Me.baseDiscountCanceledFieldSpecified = value
                Me.RaisePropertyChanged("baseDiscountCanceledSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property baseDiscountInvoiced() As Single
            Get
                Return Me.baseDiscountInvoicedField
            End Get
            Set
                Me.baseDiscountInvoicedField = value
                Me.RaisePropertyChanged("baseDiscountInvoiced")
            End Set
        End Property
        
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property baseDiscountRefunded() As Single
            Get
                Return Me.baseDiscountRefundedField
            End Get
            Set
                Me.baseDiscountRefundedField = value
                Me.RaisePropertyChanged("baseDiscountRefunded")
            End Set
        End Property
        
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
        ''' Always written, even as 0, because there is no baseGrandTotalSpecified. Single holds
        ''' about seven significant digits, so 123456.78 is stored as 123456.78125 and prints as
        ''' 123456.8.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property baseGrandTotal() As Single
            Get
                ' If the response carries no baseGrandTotal element, this returns 0 and there is
                ' no flag to consult. A zero total and a missing total then look identical to
                ' callers.
                Return Me.baseGrandTotalField
            End Get
            Set
                ' Because the element is written unconditionally, whatever is stored here,
                ' including NaN, goes out on the next write. A fresh order sends 0.
                Me.baseGrandTotalField = value
                Me.RaisePropertyChanged("baseGrandTotal")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 11 follows baseGrandTotal, and the base tax-compensation trio runs through Order
        ''' 13. Each of the three has its own flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property baseDiscountTaxCompensationAmount() As Single
            Get
                Return Me.baseDiscountTaxCompensationAmountField
            End Get
            Set
                Me.baseDiscountTaxCompensationAmountField = value
                Me.RaisePropertyChanged("baseDiscountTaxCompensationAmount")
            End Set
        End Property
        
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property baseDiscountTaxCompensationInvoiced() As Single
            Get
                Return Me.baseDiscountTaxCompensationInvoicedField
            End Get
            Set
                Me.baseDiscountTaxCompensationInvoicedField = value
                Me.RaisePropertyChanged("baseDiscountTaxCompensationInvoiced")
            End Set
        End Property
        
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property baseDiscountTaxCompensationRefunded() As Single
            Get
                Return Me.baseDiscountTaxCompensationRefundedField
            End Get
            Set
                Me.baseDiscountTaxCompensationRefundedField = value
                Me.RaisePropertyChanged("baseDiscountTaxCompensationRefunded")
            End Set
        End Property
        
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property baseShippingAmount() As Single
            Get
                Return Me.baseShippingAmountField
            End Get
            Set
                Me.baseShippingAmountField = value
                Me.RaisePropertyChanged("baseShippingAmount")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property baseShippingAmountSpecified() As Boolean
            Get
                Return Me.baseShippingAmountFieldSpecified
            End Get
            Set
                Me.baseShippingAmountFieldSpecified = value
                Me.RaisePropertyChanged("baseShippingAmountSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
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
        ''' No element name is given, so the serializer uses the property name, spelling included.
        ''' If the property is renamed to spell out Amount, the element name changes and the value
        ''' is no longer matched on read.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property baseShippingDiscountTaxCompensationAmnt() As Single
            Get
                ' Read like any other optional amount: 0 when absent, with its own Specified flag
                ' to tell the cases apart.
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
        
        ''' <summary>
        ''' Order 18 keeps baseShippingInclTax between the discount compensation element and
        ''' baseShippingInvoiced. Like the other shipping values, it is read without checking its
        ''' sum.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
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
        ''' Order 23 begins the base subtotal group, which runs to Order 27 before the base tax
        ''' group at 28.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)>  _
        Public Property baseSubtotal() As Single
            Get
                ' A subtotal sent as 19.99 is held as the nearest Single, 19.9899997711181640625.
                ' It still writes back as 19.99, because the text form written for a Single reads
                ' back to that same Single.
                Return Me.baseSubtotalField
            End Get
            Set
                Me.baseSubtotalField = value
                Me.RaisePropertyChanged("baseSubtotal")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property baseSubtotalSpecified() As Boolean
            Get
                Return Me.baseSubtotalFieldSpecified
            End Get
            Set
                Me.baseSubtotalFieldSpecified = value
                Me.RaisePropertyChanged("baseSubtotalSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)>  _
        Public Property baseSubtotalCanceled() As Single
            Get
                Return Me.baseSubtotalCanceledField
            End Get
            Set
                Me.baseSubtotalCanceledField = value
                Me.RaisePropertyChanged("baseSubtotalCanceled")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property baseSubtotalCanceledSpecified() As Boolean
            Get
                Return Me.baseSubtotalCanceledFieldSpecified
            End Get
            Set
                Me.baseSubtotalCanceledFieldSpecified = value
                Me.RaisePropertyChanged("baseSubtotalCanceledSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=25)>  _
        Public Property baseSubtotalInclTax() As Single
            Get
                Return Me.baseSubtotalInclTaxField
            End Get
            Set
                Me.baseSubtotalInclTaxField = value
                Me.RaisePropertyChanged("baseSubtotalInclTax")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property baseSubtotalInclTaxSpecified() As Boolean
            Get
                Return Me.baseSubtotalInclTaxFieldSpecified
            End Get
            Set
                Me.baseSubtotalInclTaxFieldSpecified = value
                Me.RaisePropertyChanged("baseSubtotalInclTaxSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=26)>  _
        Public Property baseSubtotalInvoiced() As Single
            Get
                Return Me.baseSubtotalInvoicedField
            End Get
            Set
                Me.baseSubtotalInvoicedField = value
                Me.RaisePropertyChanged("baseSubtotalInvoiced")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property baseSubtotalInvoicedSpecified() As Boolean
            Get
                Return Me.baseSubtotalInvoicedFieldSpecified
            End Get
            Set
                Me.baseSubtotalInvoicedFieldSpecified = value
                Me.RaisePropertyChanged("baseSubtotalInvoicedSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=27)>  _
        Public Property baseSubtotalRefunded() As Single
            Get
                Return Me.baseSubtotalRefundedField
            End Get
            Set
                Me.baseSubtotalRefundedField = value
                Me.RaisePropertyChanged("baseSubtotalRefunded")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property baseSubtotalRefundedSpecified() As Boolean
            Get
                Return Me.baseSubtotalRefundedFieldSpecified
            End Get
            Set
                Me.baseSubtotalRefundedFieldSpecified = value
                Me.RaisePropertyChanged("baseSubtotalRefundedSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Single amounts drift when summed. Adding 0.1 ten times in Single gives 1.0000001, so
        ''' compare totals built from these fields within a tolerance rather than with =.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=28)>  _
        Public Property baseTaxAmount() As Single
            Get
                ' Single text is read with a period as the decimal point whatever the machine
                ' culture. An element holding 19,99 does not parse, and the read fails.
                Return Me.baseTaxAmountField
            End Get
            Set
                Me.baseTaxAmountField = value
                Me.RaisePropertyChanged("baseTaxAmount")
            End Set
        End Property
        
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=29)>  _
        Public Property baseTaxCanceled() As Single
            Get
                Return Me.baseTaxCanceledField
            End Get
            Set
                Me.baseTaxCanceledField = value
                Me.RaisePropertyChanged("baseTaxCanceled")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property baseTaxCanceledSpecified() As Boolean
            Get
                Return Me.baseTaxCanceledFieldSpecified
            End Get
            Set
                Me.baseTaxCanceledFieldSpecified = value
                Me.RaisePropertyChanged("baseTaxCanceledSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=30)>  _
        Public Property baseTaxInvoiced() As Single
            Get
                Return Me.baseTaxInvoicedField
            End Get
            Set
                Me.baseTaxInvoicedField = value
                Me.RaisePropertyChanged("baseTaxInvoiced")
            End Set
        End Property
        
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=31)>  _
        Public Property baseTaxRefunded() As Single
            Get
                Return Me.baseTaxRefundedField
            End Get
            Set
                Me.baseTaxRefundedField = value
                Me.RaisePropertyChanged("baseTaxRefunded")
            End Set
        End Property
        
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=32)>  _
        Public Property baseTotalCanceled() As Single
            Get
                Return Me.baseTotalCanceledField
            End Get
            Set
                Me.baseTotalCanceledField = value
                Me.RaisePropertyChanged("baseTotalCanceled")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property baseTotalCanceledSpecified() As Boolean
            Get
                Return Me.baseTotalCanceledFieldSpecified
            End Get
            Set
                Me.baseTotalCanceledFieldSpecified = value
                Me.RaisePropertyChanged("baseTotalCanceledSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' A flag set True with a value of 0 is written as an explicit 0 element, which a receiver
        ''' can tell apart from a missing one.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=33)>  _
        Public Property baseTotalDue() As Single
            Get
                Return Me.baseTotalDueField
            End Get
            Set
                Me.baseTotalDueField = value
                Me.RaisePropertyChanged("baseTotalDue")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property baseTotalDueSpecified() As Boolean
            Get
                Return Me.baseTotalDueFieldSpecified
            End Get
            Set
                Me.baseTotalDueFieldSpecified = value
                Me.RaisePropertyChanged("baseTotalDueSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=34)>  _
        Public Property baseTotalInvoiced() As Single
            Get
                Return Me.baseTotalInvoicedField
            End Get
            Set
                Me.baseTotalInvoicedField = value
                Me.RaisePropertyChanged("baseTotalInvoiced")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property baseTotalInvoicedSpecified() As Boolean
            Get
                Return Me.baseTotalInvoicedFieldSpecified
            End Get
            Set
                Me.baseTotalInvoicedFieldSpecified = value
                Me.RaisePropertyChanged("baseTotalInvoicedSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=35)>  _
        Public Property baseTotalInvoicedCost() As Single
            Get
                Return Me.baseTotalInvoicedCostField
            End Get
            Set
                Me.baseTotalInvoicedCostField = value
                Me.RaisePropertyChanged("baseTotalInvoicedCost")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property baseTotalInvoicedCostSpecified() As Boolean
            Get
                Return Me.baseTotalInvoicedCostFieldSpecified
            End Get
            Set
                Me.baseTotalInvoicedCostFieldSpecified = value
                Me.RaisePropertyChanged("baseTotalInvoicedCostSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=36)>  _
        Public Property baseTotalOfflineRefunded() As Single
            Get
                Return Me.baseTotalOfflineRefundedField
            End Get
            Set
                Me.baseTotalOfflineRefundedField = value
                Me.RaisePropertyChanged("baseTotalOfflineRefunded")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property baseTotalOfflineRefundedSpecified() As Boolean
            Get
                Return Me.baseTotalOfflineRefundedFieldSpecified
            End Get
            Set
                Me.baseTotalOfflineRefundedFieldSpecified = value
                Me.RaisePropertyChanged("baseTotalOfflineRefundedSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=37)>  _
        Public Property baseTotalOnlineRefunded() As Single
            Get
                Return Me.baseTotalOnlineRefundedField
            End Get
            Set
                Me.baseTotalOnlineRefundedField = value
                Me.RaisePropertyChanged("baseTotalOnlineRefunded")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property baseTotalOnlineRefundedSpecified() As Boolean
            Get
                Return Me.baseTotalOnlineRefundedFieldSpecified
            End Get
            Set
                Me.baseTotalOnlineRefundedFieldSpecified = value
                Me.RaisePropertyChanged("baseTotalOnlineRefundedSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=38)>  _
        Public Property baseTotalPaid() As Single
            Get
                Return Me.baseTotalPaidField
            End Get
            Set
                Me.baseTotalPaidField = value
                Me.RaisePropertyChanged("baseTotalPaid")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property baseTotalPaidSpecified() As Boolean
            Get
                Return Me.baseTotalPaidFieldSpecified
            End Get
            Set
                Me.baseTotalPaidFieldSpecified = value
                Me.RaisePropertyChanged("baseTotalPaidSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Quantities are Single, so fractional amounts such as 1.5 come through unchanged. Round
        ''' before converting to a whole count.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=39)>  _
        Public Property baseTotalQtyOrdered() As Single
            Get
                ' Quantities above 16777216 lose whole units, because Single cannot hold every
                ' integer past that point. For example, 16777217 is stored as 16777216.
                Return Me.baseTotalQtyOrderedField
            End Get
            Set
                ' Accepts fractional and negative quantities alike. No check ties this to the
                ' number of entries in items.
                Me.baseTotalQtyOrderedField = value
                Me.RaisePropertyChanged("baseTotalQtyOrdered")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property baseTotalQtyOrderedSpecified() As Boolean
            Get
                Return Me.baseTotalQtyOrderedFieldSpecified
            End Get
            Set
                Me.baseTotalQtyOrderedFieldSpecified = value
                Me.RaisePropertyChanged("baseTotalQtyOrderedSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=40)>  _
        Public Property baseTotalRefunded() As Single
            Get
                Return Me.baseTotalRefundedField
            End Get
            Set
                Me.baseTotalRefundedField = value
                Me.RaisePropertyChanged("baseTotalRefunded")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property baseTotalRefundedSpecified() As Boolean
            Get
                Return Me.baseTotalRefundedFieldSpecified
            End Get
            Set
                Me.baseTotalRefundedFieldSpecified = value
                Me.RaisePropertyChanged("baseTotalRefundedSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Rates are Single too. The XML forms INF, -INF and NaN read without error, and a NaN rate
        ''' compares unequal to every value, including itself.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=41)>  _
        Public Property baseToGlobalRate() As Single
            Get
                ' A rate sent as 1.23456789 keeps only about seven significant digits and comes
                ' back as roughly 1.2345679.
                Return Me.baseToGlobalRateField
            End Get
            Set
                Me.baseToGlobalRateField = value
                Me.RaisePropertyChanged("baseToGlobalRate")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property baseToGlobalRateSpecified() As Boolean
            Get
                Return Me.baseToGlobalRateFieldSpecified
            End Get
            Set
                Me.baseToGlobalRateFieldSpecified = value
                Me.RaisePropertyChanged("baseToGlobalRateSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=42)>  _
        Public Property baseToOrderRate() As Single
            Get
                ' Returns 0 when absent. Multiplying an amount by that gives 0 rather than an
                ' error, so check baseToOrderRateSpecified before converting with it.
                Return Me.baseToOrderRateField
            End Get
            Set
                Me.baseToOrderRateField = value
                Me.RaisePropertyChanged("baseToOrderRate")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property baseToOrderRateSpecified() As Boolean
            Get
                Return Me.baseToOrderRateFieldSpecified
            End Get
            Set
                Me.baseToOrderRateFieldSpecified = value
                Me.RaisePropertyChanged("baseToOrderRateSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Stored apart from billingAddress. Setting one never updates the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=43)>  _
        Public Property billingAddressId() As Integer
            Get
                Return Me.billingAddressIdField
            End Get
            Set
                ' Changes neither billingAddressIdSpecified nor billingAddress. A request built by
                ' setting only this id sends no id element until the flag is set True.
                Me.billingAddressIdField = value
                Me.RaisePropertyChanged("billingAddressId")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property billingAddressIdSpecified() As Boolean
            Get
                Return Me.billingAddressIdFieldSpecified
            End Get
            Set
                Me.billingAddressIdFieldSpecified = value
                Me.RaisePropertyChanged("billingAddressIdSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' This is an Integer. Test it against numbers, not True or False.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=44)>  _
        Public Property canShipPartially() As Integer
            Get
                ' The text 1 reads as 1. The text 1.0 is not a valid Int32 and makes the whole
                ' order read throw.
                Return Me.canShipPartiallyField
            End Get
            Set
                ' Any Int32 is stored, including values other than 0 and 1. Nothing restricts it
                ' to a yes/no pair.
                Me.canShipPartiallyField = value
                Me.RaisePropertyChanged("canShipPartially")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property canShipPartiallySpecified() As Boolean
            Get
                Return Me.canShipPartiallyFieldSpecified
            End Get
            Set
                Me.canShipPartiallyFieldSpecified = value
                Me.RaisePropertyChanged("canShipPartiallySpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=45)>  _
        Public Property canShipPartiallyItem() As Integer
            Get
                ' Read separately from canShipPartially. The two may disagree, and this class
                ' keeps both as received.
                Return Me.canShipPartiallyItemField
            End Get
            Set
                Me.canShipPartiallyItemField = value
                Me.RaisePropertyChanged("canShipPartiallyItem")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property canShipPartiallyItemSpecified() As Boolean
            Get
                Return Me.canShipPartiallyItemFieldSpecified
            End Get
            Set
                Me.canShipPartiallyItemFieldSpecified = value
                Me.RaisePropertyChanged("canShipPartiallyItemSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=46)>  _
        Public Property couponCode() As String
            Get
                ' Returns Nothing when no coupon element came back. "" means an empty element was
                ' sent.
                Return Me.couponCodeField
            End Get
            Set
                Me.couponCodeField = value
                Me.RaisePropertyChanged("couponCode")
            End Set
        End Property
        
        ''' <summary>
        ''' The text is exactly as received. Any parsing into a date, with its format and culture,
        ''' is left to the caller.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=47)>  _
        Public Property createdAt() As String
            Get
                Return Me.createdAtField
            End Get
            Set
                ' Any string is accepted, including one that is not a date. The next write sends
                ' it unchanged.
                Me.createdAtField = value
                Me.RaisePropertyChanged("createdAt")
            End Set
        End Property
        
        ''' <summary>
        ''' Often absent, which leaves Nothing. Check for Nothing or empty before parsing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=48)>  _
        Public Property customerDob() As String
            Get
                Return Me.customerDobField
            End Get
            Set
                Me.customerDobField = value
                Me.RaisePropertyChanged("customerDob")
            End Set
        End Property
        
        ''' <summary>
        ''' Kept as sent. No format check is made here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=49)>  _
        Public Property customerEmail() As String
            Get
                ' Returns the address exactly as received. Comparing it with another address needs
                ' its own rule for letter case and surrounding spaces.
                Return Me.customerEmailField
            End Get
            Set
                Me.customerEmailField = value
                Me.RaisePropertyChanged("customerEmail")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=50)>  _
        Public Property customerFirstname() As String
            Get
                Return Me.customerFirstnameField
            End Get
            Set
                Me.customerFirstnameField = value
                Me.RaisePropertyChanged("customerFirstname")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=51)>  _
        Public Property customerGender() As Integer
            Get
                Return Me.customerGenderField
            End Get
            Set
                Me.customerGenderField = value
                Me.RaisePropertyChanged("customerGender")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property customerGenderSpecified() As Boolean
            Get
                Return Me.customerGenderFieldSpecified
            End Get
            Set
                Me.customerGenderFieldSpecified = value
                Me.RaisePropertyChanged("customerGenderSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=52)>  _
        Public Property customerGroupId() As Integer
            Get
                ' 0 can be an explicit value as well as the absent default. Consult
                ' customerGroupIdSpecified before treating 0 as a real group.
                Return Me.customerGroupIdField
            End Get
            Set
                Me.customerGroupIdField = value
                Me.RaisePropertyChanged("customerGroupId")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property customerGroupIdSpecified() As Boolean
            Get
                Return Me.customerGroupIdFieldSpecified
            End Get
            Set
                Me.customerGroupIdFieldSpecified = value
                Me.RaisePropertyChanged("customerGroupIdSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' A customerId of 0 with customerIdSpecified False means the element was missing. It is
        ''' not a customer numbered 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=53)>  _
        Public Property customerId() As Integer
            Get
                Return Me.customerIdField
            End Get
            Set
                ' Setting an id does not touch customerIsGuest or the name fields. Nothing here
                ' keeps guest status and customer id in step.
                Me.customerIdField = value
                Me.RaisePropertyChanged("customerId")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property customerIdSpecified() As Boolean
            Get
                Return Me.customerIdFieldSpecified
            End Get
            Set
                Me.customerIdFieldSpecified = value
                Me.RaisePropertyChanged("customerIdSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Integer like the other flag fields. A missing element reads as 0 with
        ''' customerIsGuestSpecified False.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=54)>  _
        Public Property customerIsGuest() As Integer
            Get
                ' Returns the number as read. A response sending 2 keeps 2, so a test for = 1 and
                ' a test for <> 0 can give different answers.
                Return Me.customerIsGuestField
            End Get
            Set
                Me.customerIsGuestField = value
                Me.RaisePropertyChanged("customerIsGuest")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property customerIsGuestSpecified() As Boolean
            Get
                Return Me.customerIsGuestFieldSpecified
            End Get
            Set
                Me.customerIsGuestFieldSpecified = value
                Me.RaisePropertyChanged("customerIsGuestSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=55)>  _
        Public Property customerLastname() As String
            Get
                ' Joining the name parts for display must skip those that are Nothing, or the
                ' result gains stray spaces. Nothing here joins them.
                Return Me.customerLastnameField
            End Get
            Set
                Me.customerLastnameField = value
                Me.RaisePropertyChanged("customerLastname")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=56)>  _
        Public Property customerMiddlename() As String
            Get
                Return Me.customerMiddlenameField
            End Get
            Set
                Me.customerMiddlenameField = value
                Me.RaisePropertyChanged("customerMiddlename")
            End Set
        End Property
        
        ''' <summary>
        ''' Free text from the order. It may be Nothing, "" or contain line breaks.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=57)>  _
        Public Property customerNote() As String
            Get
                ' The text can be long and may hold any characters XML allows. Nothing here limits
                ' its length or trims it.
                Return Me.customerNoteField
            End Get
            Set
                Me.customerNoteField = value
                Me.RaisePropertyChanged("customerNote")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=58)>  _
        Public Property customerNoteNotify() As Integer
            Get
                ' Another Integer flag. The number says only what the response held, and this
                ' class sends nothing when it changes.
                Return Me.customerNoteNotifyField
            End Get
            Set
                Me.customerNoteNotifyField = value
                Me.RaisePropertyChanged("customerNoteNotify")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property customerNoteNotifySpecified() As Boolean
            Get
                Return Me.customerNoteNotifyFieldSpecified
            End Get
            Set
                Me.customerNoteNotifyFieldSpecified = value
                Me.RaisePropertyChanged("customerNoteNotifySpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=59)>  _
        Public Property customerPrefix() As String
            Get
                Return Me.customerPrefixField
            End Get
            Set
                Me.customerPrefixField = value
                Me.RaisePropertyChanged("customerPrefix")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=60)>  _
        Public Property customerSuffix() As String
            Get
                Return Me.customerSuffixField
            End Get
            Set
                Me.customerSuffixField = value
                Me.RaisePropertyChanged("customerSuffix")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=61)>  _
        Public Property customerTaxvat() As String
            Get
                Return Me.customerTaxvatField
            End Get
            Set
                Me.customerTaxvatField = value
                Me.RaisePropertyChanged("customerTaxvat")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=62)>  _
        Public Property discountAmount() As Single
            Get
                ' The unprefixed counterpart of baseDiscountAmount, read from its own element at
                ' Order 62.
                Return Me.discountAmountField
            End Get
            Set
                ' Setting this does not update baseDiscountAmount or discountAmountSpecified. A
                ' request still needs the flag set True before the amount is written.
                Me.discountAmountField = value
                Me.RaisePropertyChanged("discountAmount")
            End Set
        End Property
        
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=63)>  _
        Public Property discountCanceled() As Single
            Get
                Return Me.discountCanceledField
            End Get
            Set
                Me.discountCanceledField = value
                Me.RaisePropertyChanged("discountCanceled")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property discountCanceledSpecified() As Boolean
            Get
                Return Me.discountCanceledFieldSpecified
            End Get
            Set
                Me.discountCanceledFieldSpecified = value
                Me.RaisePropertyChanged("discountCanceledSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=64)>  _
        Public Property discountDescription() As String
            Get
                ' Returns Nothing when absent. The description is not checked against couponCode
                ' or any discount amount.
                Return Me.discountDescriptionField
            End Get
            Set
                Me.discountDescriptionField = value
                Me.RaisePropertyChanged("discountDescription")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=65)>  _
        Public Property discountInvoiced() As Single
            Get
                Return Me.discountInvoicedField
            End Get
            Set
                Me.discountInvoicedField = value
                Me.RaisePropertyChanged("discountInvoiced")
            End Set
        End Property
        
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=66)>  _
        Public Property discountRefunded() As Single
            Get
                Return Me.discountRefundedField
            End Get
            Set
                Me.discountRefundedField = value
                Me.RaisePropertyChanged("discountRefunded")
            End Set
        End Property
        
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
        ''' Read only when the element is present. Otherwise it stays 0 with editIncrementSpecified
        ''' False.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=67)>  _
        Public Property editIncrement() As Integer
            Get
                Return Me.editIncrementField
            End Get
            Set
                ' Stores any Int32 as given. Nothing here increments or compares the value.
                Me.editIncrementField = value
                Me.RaisePropertyChanged("editIncrement")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property editIncrementSpecified() As Boolean
            Get
                Return Me.editIncrementFieldSpecified
            End Get
            Set
                Me.editIncrementFieldSpecified = value
                Me.RaisePropertyChanged("editIncrementSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=68)>  _
        Public Property emailSent() As Integer
            Get
                ' Returns 0 both when the service sent 0 and when the element was absent.
                ' emailSentSpecified separates them.
                Return Me.emailSentField
            End Get
            Set
                Me.emailSentField = value
                Me.RaisePropertyChanged("emailSent")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property emailSentSpecified() As Boolean
            Get
                Return Me.emailSentFieldSpecified
            End Get
            Set
                Me.emailSentFieldSpecified = value
                Me.RaisePropertyChanged("emailSentSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The numeric key of the order, distinct from the text incrementId. Absent means 0 with
        ''' entityIdSpecified False, so check the flag before using it as a key.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=69)>  _
        Public Property entityId() As Integer
            Get
                ' entityId 0 with entityIdSpecified False is the absent case, while entityId 42
                ' with the flag True is a real key.
                Return Me.entityIdField
            End Get
            Set
                ' Changing the key leaves incrementId untouched. The two identifiers are stored
                ' and written independently.
                Me.entityIdField = value
                Me.RaisePropertyChanged("entityId")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property entityIdSpecified() As Boolean
            Get
                Return Me.entityIdFieldSpecified
            End Get
            Set
                Me.entityIdFieldSpecified = value
                Me.RaisePropertyChanged("entityIdSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Both external ids are strings and may be Nothing. Nothing here links them to customerId
        ''' or entityId.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=70)>  _
        Public Property extCustomerId() As String
            Get
                ' Returns Nothing when absent. The text is not parsed, so an external id with
                ' letters in it is kept whole.
                Return Me.extCustomerIdField
            End Get
            Set
                Me.extCustomerIdField = value
                Me.RaisePropertyChanged("extCustomerId")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=71)>  _
        Public Property extOrderId() As String
            Get
                Return Me.extOrderIdField
            End Get
            Set
                Me.extOrderIdField = value
                Me.RaisePropertyChanged("extOrderId")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=72)>  _
        Public Property forcedShipmentWithInvoice() As Integer
            Get
                ' Returns the Integer as read. Like the other flags, its presence is known only
                ' through forcedShipmentWithInvoiceSpecified.
                Return Me.forcedShipmentWithInvoiceField
            End Get
            Set
                Me.forcedShipmentWithInvoiceField = value
                Me.RaisePropertyChanged("forcedShipmentWithInvoice")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property forcedShipmentWithInvoiceSpecified() As Boolean
            Get
                Return Me.forcedShipmentWithInvoiceFieldSpecified
            End Get
            Set
                Me.forcedShipmentWithInvoiceFieldSpecified = value
                Me.RaisePropertyChanged("forcedShipmentWithInvoiceSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=73)>  _
        Public Property globalCurrencyCode() As String
            Get
                ' Returns the code as sent, or Nothing when absent. No amount field in this class
                ' is expressed through it here.
                Return Me.globalCurrencyCodeField
            End Get
            Set
                Me.globalCurrencyCodeField = value
                Me.RaisePropertyChanged("globalCurrencyCode")
            End Set
        End Property
        
        ''' <summary>
        ''' Always written, even when 0, because it has no Specified partner. An out-of-range or
        ''' non-numeric element makes the whole order read throw, not just this field.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=74)>  _
        Public Property grandTotal() As Single
            Get
                ' Converting to Decimal does not recover lost digits, because a Single converts to
                ' Decimal with at most seven significant digits. Thus 19.99 comes back as 19.99,
                ' while 123456.78 becomes 123456.8.
                Return Me.grandTotalField
            End Get
            Set
                ' With no flag, there is no way to leave this element out. Setting 0 still writes
                ' an element with the text 0.
                Me.grandTotalField = value
                Me.RaisePropertyChanged("grandTotal")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=75)>  _
        Public Property discountTaxCompensationAmount() As Single
            Get
                Return Me.discountTaxCompensationAmountField
            End Get
            Set
                Me.discountTaxCompensationAmountField = value
                Me.RaisePropertyChanged("discountTaxCompensationAmount")
            End Set
        End Property
        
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=76)>  _
        Public Property discountTaxCompensationInvoiced() As Single
            Get
                Return Me.discountTaxCompensationInvoicedField
            End Get
            Set
                Me.discountTaxCompensationInvoicedField = value
                Me.RaisePropertyChanged("discountTaxCompensationInvoiced")
            End Set
        End Property
        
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=77)>  _
        Public Property discountTaxCompensationRefunded() As Single
            Get
                Return Me.discountTaxCompensationRefundedField
            End Get
            Set
                Me.discountTaxCompensationRefundedField = value
                Me.RaisePropertyChanged("discountTaxCompensationRefunded")
            End Set
        End Property
        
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=78)>  _
        Public Property holdBeforeState() As String
            Get
                ' Returns the string as read, or Nothing. This class never copies state into it or
                ' back.
                Return Me.holdBeforeStateField
            End Get
            Set
                Me.holdBeforeStateField = value
                Me.RaisePropertyChanged("holdBeforeState")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=79)>  _
        Public Property holdBeforeStatus() As String
            Get
                Return Me.holdBeforeStatusField
            End Get
            Set
                Me.holdBeforeStatusField = value
                Me.RaisePropertyChanged("holdBeforeStatus")
            End Set
        End Property
        
        ''' <summary>
        ''' Kept as a String, so compare it as text. "000123" and "123" are different values here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=80)>  _
        Public Property incrementId() As String
            Get
                ' Sorting by this text orders order numbers as strings, so "100" sorts before
                ' "99". Compare numerically only after confirming the text is all digits.
                Return Me.incrementIdField
            End Get
            Set
                ' Stored without any check for digits or length. Any string, including "", is
                ' written back as given.
                Me.incrementIdField = value
                Me.RaisePropertyChanged("incrementId")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=81)>  _
        Public Property isVirtual() As Integer
            Get
                ' Returns the Integer as read. Test its presence with isVirtualSpecified, because
                ' 0 is also the absent default.
                Return Me.isVirtualField
            End Get
            Set
                Me.isVirtualField = value
                Me.RaisePropertyChanged("isVirtual")
            End Set
        End Property
        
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
        ''' Amounts without the base prefix sit next to this code. Nothing here converts between the
        ''' currencies.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=82)>  _
        Public Property orderCurrencyCode() As String
            Get
                ' Returns the code as sent, or Nothing when absent. It is not compared with
                ' baseCurrencyCode or storeCurrencyCode.
                Return Me.orderCurrencyCodeField
            End Get
            Set
                Me.orderCurrencyCodeField = value
                Me.RaisePropertyChanged("orderCurrencyCode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=83)>  _
        Public Property originalIncrementId() As String
            Get
                ' Returns the text as read. It may be Nothing while incrementId is set, since each
                ' comes from its own element.
                Return Me.originalIncrementIdField
            End Get
            Set
                Me.originalIncrementIdField = value
                Me.RaisePropertyChanged("originalIncrementId")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=84)>  _
        Public Property paymentAuthorizationAmount() As Single
            Get
                ' Returns 0 when absent. paymentAuthorizationAmountSpecified tells a missing
                ' amount from an authorized amount of 0.
                Return Me.paymentAuthorizationAmountField
            End Get
            Set
                Me.paymentAuthorizationAmountField = value
                Me.RaisePropertyChanged("paymentAuthorizationAmount")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property paymentAuthorizationAmountSpecified() As Boolean
            Get
                Return Me.paymentAuthorizationAmountFieldSpecified
            End Get
            Set
                Me.paymentAuthorizationAmountFieldSpecified = value
                Me.RaisePropertyChanged("paymentAuthorizationAmountSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The service sends this as xs:int. Values outside the Int32 range make the read throw.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=85)>  _
        Public Property paymentAuthExpiration() As Integer
            Get
                ' Returns the number as sent. This class does not read it as a time or compare it
                ' with the current clock.
                Return Me.paymentAuthExpirationField
            End Get
            Set
                Me.paymentAuthExpirationField = value
                Me.RaisePropertyChanged("paymentAuthExpiration")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property paymentAuthExpirationSpecified() As Boolean
            Get
                Return Me.paymentAuthExpirationFieldSpecified
            End Get
            Set
                Me.paymentAuthExpirationFieldSpecified = value
                Me.RaisePropertyChanged("paymentAuthExpirationSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=86)>  _
        Public Property protectCode() As String
            Get
                ' Returns the string unchanged, or Nothing when the element was absent.
                Return Me.protectCodeField
            End Get
            Set
                Me.protectCodeField = value
                Me.RaisePropertyChanged("protectCode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=87)>  _
        Public Property quoteAddressId() As Integer
            Get
                ' Returns 0 when absent. Read it only together with quoteAddressIdSpecified.
                Return Me.quoteAddressIdField
            End Get
            Set
                Me.quoteAddressIdField = value
                Me.RaisePropertyChanged("quoteAddressId")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property quoteAddressIdSpecified() As Boolean
            Get
                Return Me.quoteAddressIdFieldSpecified
            End Get
            Set
                Me.quoteAddressIdFieldSpecified = value
                Me.RaisePropertyChanged("quoteAddressIdSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=88)>  _
        Public Property quoteId() As Integer
            Get
                ' Returns 0 when absent. A real quote id is known only when quoteIdSpecified is
                ' True.
                Return Me.quoteIdField
            End Get
            Set
                Me.quoteIdField = value
                Me.RaisePropertyChanged("quoteId")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property quoteIdSpecified() As Boolean
            Get
                Return Me.quoteIdFieldSpecified
            End Get
            Set
                Me.quoteIdFieldSpecified = value
                Me.RaisePropertyChanged("quoteIdSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The relation ids are strings, unlike entityId. Absent elements leave Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=89)>  _
        Public Property relationChildId() As String
            Get
                ' Returns Nothing when absent. The child and parent relation strings are
                ' independent, so any combination of them may be set.
                Return Me.relationChildIdField
            End Get
            Set
                Me.relationChildIdField = value
                Me.RaisePropertyChanged("relationChildId")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=90)>  _
        Public Property relationChildRealId() As String
            Get
                Return Me.relationChildRealIdField
            End Get
            Set
                Me.relationChildRealIdField = value
                Me.RaisePropertyChanged("relationChildRealId")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=91)>  _
        Public Property relationParentId() As String
            Get
                Return Me.relationParentIdField
            End Get
            Set
                Me.relationParentIdField = value
                Me.RaisePropertyChanged("relationParentId")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=92)>  _
        Public Property relationParentRealId() As String
            Get
                Return Me.relationParentRealIdField
            End Get
            Set
                Me.relationParentRealIdField = value
                Me.RaisePropertyChanged("relationParentRealId")
            End Set
        End Property
        
        ''' <summary>
        ''' Both the address and the forwarded header are taken as sent. No format check is made.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=93)>  _
        Public Property remoteIp() As String
            Get
                ' Returns the address text as read. It is not compared with xForwardedFor or
                ' parsed into an address type.
                Return Me.remoteIpField
            End Get
            Set
                Me.remoteIpField = value
                Me.RaisePropertyChanged("remoteIp")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=94)>  _
        Public Property shippingAmount() As Single
            Get
                ' Returns the unprefixed shipping amount. Like its base counterpart, it is neither
                ' derived nor checked against the shipping tax or discount.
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=95)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=96)>  _
        Public Property shippingDescription() As String
            Get
                ' Returns Nothing when absent. The text is not derived from any shipping amount.
                Return Me.shippingDescriptionField
            End Get
            Set
                Me.shippingDescriptionField = value
                Me.RaisePropertyChanged("shippingDescription")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=97)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=98)>  _
        Public Property shippingDiscountTaxCompensationAmount() As Single
            Get
                ' The element name here spells out Amount, unlike the base-side Amnt. Renaming
                ' either property changes its element name on the wire.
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=99)>  _
        Public Property shippingInclTax() As Single
            Get
                ' Returns the stored amount with no check that it equals shippingAmount plus
                ' shippingTaxAmount.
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=100)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=101)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=102)>  _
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
                Me.RaisePropertyChanged("shippingTaxAmountSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=103)>  _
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
        ''' State and status are separate strings. Nothing here keeps them in step.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=104)>  _
        Public Property state() As String
            Get
                ' Returns the state string as read. Comparisons against fixed values should decide
                ' on case sensitivity, because no normalisation is applied.
                Return Me.stateField
            End Get
            Set
                Me.stateField = value
                Me.RaisePropertyChanged("state")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=105)>  _
        Public Property status() As String
            Get
                ' Returns the status string as read. Changing it through the setter leaves state
                ' unchanged.
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
                Me.RaisePropertyChanged("status")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=106)>  _
        Public Property storeCurrencyCode() As String
            Get
                Return Me.storeCurrencyCodeField
            End Get
            Set
                Me.storeCurrencyCodeField = value
                Me.RaisePropertyChanged("storeCurrencyCode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=107)>  _
        Public Property storeId() As Integer
            Get
                ' Returns 0 when absent. storeIdSpecified tells that case apart from a store that
                ' is really numbered 0.
                Return Me.storeIdField
            End Get
            Set
                Me.storeIdField = value
                Me.RaisePropertyChanged("storeId")
            End Set
        End Property
        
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=108)>  _
        Public Property storeName() As String
            Get
                ' Returns Nothing when absent. The name is never looked up from storeId.
                Return Me.storeNameField
            End Get
            Set
                Me.storeNameField = value
                Me.RaisePropertyChanged("storeName")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=109)>  _
        Public Property storeToBaseRate() As Single
            Get
                ' A Single rate stored only. Nothing multiplies or divides an amount by it here.
                Return Me.storeToBaseRateField
            End Get
            Set
                Me.storeToBaseRateField = value
                Me.RaisePropertyChanged("storeToBaseRate")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property storeToBaseRateSpecified() As Boolean
            Get
                Return Me.storeToBaseRateFieldSpecified
            End Get
            Set
                Me.storeToBaseRateFieldSpecified = value
                Me.RaisePropertyChanged("storeToBaseRateSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=110)>  _
        Public Property storeToOrderRate() As Single
            Get
                Return Me.storeToOrderRateField
            End Get
            Set
                Me.storeToOrderRateField = value
                Me.RaisePropertyChanged("storeToOrderRate")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property storeToOrderRateSpecified() As Boolean
            Get
                Return Me.storeToOrderRateFieldSpecified
            End Get
            Set
                Me.storeToOrderRateFieldSpecified = value
                Me.RaisePropertyChanged("storeToOrderRateSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=111)>  _
        Public Property subtotal() As Single
            Get
                ' Returns the unprefixed subtotal as read. It is not recomputed from items.
                Return Me.subtotalField
            End Get
            Set
                Me.subtotalField = value
                Me.RaisePropertyChanged("subtotal")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property subtotalSpecified() As Boolean
            Get
                Return Me.subtotalFieldSpecified
            End Get
            Set
                Me.subtotalFieldSpecified = value
                Me.RaisePropertyChanged("subtotalSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=112)>  _
        Public Property subtotalCanceled() As Single
            Get
                Return Me.subtotalCanceledField
            End Get
            Set
                Me.subtotalCanceledField = value
                Me.RaisePropertyChanged("subtotalCanceled")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property subtotalCanceledSpecified() As Boolean
            Get
                Return Me.subtotalCanceledFieldSpecified
            End Get
            Set
                Me.subtotalCanceledFieldSpecified = value
                Me.RaisePropertyChanged("subtotalCanceledSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=113)>  _
        Public Property subtotalInclTax() As Single
            Get
                Return Me.subtotalInclTaxField
            End Get
            Set
                Me.subtotalInclTaxField = value
                Me.RaisePropertyChanged("subtotalInclTax")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property subtotalInclTaxSpecified() As Boolean
            Get
                Return Me.subtotalInclTaxFieldSpecified
            End Get
            Set
                Me.subtotalInclTaxFieldSpecified = value
                Me.RaisePropertyChanged("subtotalInclTaxSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=114)>  _
        Public Property subtotalInvoiced() As Single
            Get
                Return Me.subtotalInvoicedField
            End Get
            Set
                Me.subtotalInvoicedField = value
                Me.RaisePropertyChanged("subtotalInvoiced")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property subtotalInvoicedSpecified() As Boolean
            Get
                Return Me.subtotalInvoicedFieldSpecified
            End Get
            Set
                Me.subtotalInvoicedFieldSpecified = value
                Me.RaisePropertyChanged("subtotalInvoicedSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=115)>  _
        Public Property subtotalRefunded() As Single
            Get
                Return Me.subtotalRefundedField
            End Get
            Set
                Me.subtotalRefundedField = value
                Me.RaisePropertyChanged("subtotalRefunded")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property subtotalRefundedSpecified() As Boolean
            Get
                Return Me.subtotalRefundedFieldSpecified
            End Get
            Set
                Me.subtotalRefundedFieldSpecified = value
                Me.RaisePropertyChanged("subtotalRefundedSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=116)>  _
        Public Property taxAmount() As Single
            Get
                ' Sums of this and the other tax amounts carry Single rounding, so reconcile
                ' totals within a tolerance.
                Return Me.taxAmountField
            End Get
            Set
                Me.taxAmountField = value
                Me.RaisePropertyChanged("taxAmount")
            End Set
        End Property
        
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=117)>  _
        Public Property taxCanceled() As Single
            Get
                Return Me.taxCanceledField
            End Get
            Set
                Me.taxCanceledField = value
                Me.RaisePropertyChanged("taxCanceled")
            End Set
        End Property
        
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=118)>  _
        Public Property taxInvoiced() As Single
            Get
                Return Me.taxInvoicedField
            End Get
            Set
                Me.taxInvoicedField = value
                Me.RaisePropertyChanged("taxInvoiced")
            End Set
        End Property
        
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=119)>  _
        Public Property taxRefunded() As Single
            Get
                Return Me.taxRefundedField
            End Get
            Set
                Me.taxRefundedField = value
                Me.RaisePropertyChanged("taxRefunded")
            End Set
        End Property
        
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=120)>  _
        Public Property totalCanceled() As Single
            Get
                ' Returns 0 when absent. totalCanceledSpecified separates that case from a real 0.
                Return Me.totalCanceledField
            End Get
            Set
                Me.totalCanceledField = value
                Me.RaisePropertyChanged("totalCanceled")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property totalCanceledSpecified() As Boolean
            Get
                Return Me.totalCanceledFieldSpecified
            End Get
            Set
                Me.totalCanceledFieldSpecified = value
                Me.RaisePropertyChanged("totalCanceledSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=121)>  _
        Public Property totalDue() As Single
            Get
                ' Returns the stored due amount. Changing grandTotal or totalPaid through their
                ' setters does not update it.
                Return Me.totalDueField
            End Get
            Set
                Me.totalDueField = value
                Me.RaisePropertyChanged("totalDue")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property totalDueSpecified() As Boolean
            Get
                Return Me.totalDueFieldSpecified
            End Get
            Set
                Me.totalDueFieldSpecified = value
                Me.RaisePropertyChanged("totalDueSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=122)>  _
        Public Property totalInvoiced() As Single
            Get
                ' Returns 0 when absent. The value is never summed from invoiced item amounts
                ' here.
                Return Me.totalInvoicedField
            End Get
            Set
                Me.totalInvoicedField = value
                Me.RaisePropertyChanged("totalInvoiced")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property totalInvoicedSpecified() As Boolean
            Get
                Return Me.totalInvoicedFieldSpecified
            End Get
            Set
                Me.totalInvoicedFieldSpecified = value
                Me.RaisePropertyChanged("totalInvoicedSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' May disagree with the length of items, because each is read from its own element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=123)>  _
        Public Property totalItemCount() As Integer
            Get
                ' A response can report totalItemCount 5 while items holds 3 entries. Use
                ' items.Length for what was actually received, after checking items for Nothing.
                Return Me.totalItemCountField
            End Get
            Set
                ' Stores any Int32, including negative values. The items array is not resized or
                ' checked.
                Me.totalItemCountField = value
                Me.RaisePropertyChanged("totalItemCount")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property totalItemCountSpecified() As Boolean
            Get
                Return Me.totalItemCountFieldSpecified
            End Get
            Set
                Me.totalItemCountFieldSpecified = value
                Me.RaisePropertyChanged("totalItemCountSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=124)>  _
        Public Property totalOfflineRefunded() As Single
            Get
                Return Me.totalOfflineRefundedField
            End Get
            Set
                Me.totalOfflineRefundedField = value
                Me.RaisePropertyChanged("totalOfflineRefunded")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property totalOfflineRefundedSpecified() As Boolean
            Get
                Return Me.totalOfflineRefundedFieldSpecified
            End Get
            Set
                Me.totalOfflineRefundedFieldSpecified = value
                Me.RaisePropertyChanged("totalOfflineRefundedSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=125)>  _
        Public Property totalOnlineRefunded() As Single
            Get
                Return Me.totalOnlineRefundedField
            End Get
            Set
                Me.totalOnlineRefundedField = value
                Me.RaisePropertyChanged("totalOnlineRefunded")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property totalOnlineRefundedSpecified() As Boolean
            Get
                Return Me.totalOnlineRefundedFieldSpecified
            End Get
            Set
                Me.totalOnlineRefundedFieldSpecified = value
                Me.RaisePropertyChanged("totalOnlineRefundedSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=126)>  _
        Public Property totalPaid() As Single
            Get
                ' Returns the paid amount as read. No relation to totalDue or grandTotal is
                ' enforced.
                Return Me.totalPaidField
            End Get
            Set
                Me.totalPaidField = value
                Me.RaisePropertyChanged("totalPaid")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property totalPaidSpecified() As Boolean
            Get
                Return Me.totalPaidFieldSpecified
            End Get
            Set
                Me.totalPaidFieldSpecified = value
                Me.RaisePropertyChanged("totalPaidSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=127)>  _
        Public Property totalQtyOrdered() As Single
            Get
                ' Shares the Single exactness limit of baseTotalQtyOrdered. Above 16777216, whole
                ' units can be lost.
                Return Me.totalQtyOrderedField
            End Get
            Set
                Me.totalQtyOrderedField = value
                Me.RaisePropertyChanged("totalQtyOrdered")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property totalQtyOrderedSpecified() As Boolean
            Get
                Return Me.totalQtyOrderedFieldSpecified
            End Get
            Set
                Me.totalQtyOrderedFieldSpecified = value
                Me.RaisePropertyChanged("totalQtyOrderedSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=128)>  _
        Public Property totalRefunded() As Single
            Get
                Return Me.totalRefundedField
            End Get
            Set
                Me.totalRefundedField = value
                Me.RaisePropertyChanged("totalRefunded")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property totalRefundedSpecified() As Boolean
            Get
                Return Me.totalRefundedFieldSpecified
            End Get
            Set
                Me.totalRefundedFieldSpecified = value
                Me.RaisePropertyChanged("totalRefundedSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=129)>  _
        Public Property updatedAt() As String
            Get
                ' Returns the raw text, or Nothing. Parse it with an explicit format before
                ' comparing it with createdAt.
                Return Me.updatedAtField
            End Get
            Set
                Me.updatedAtField = value
                Me.RaisePropertyChanged("updatedAt")
            End Set
        End Property
        
        ''' <summary>
        ''' Its unit is not recorded here. Like other Single fields it reads as 0 when absent, with
        ''' weightSpecified False.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=130)>  _
        Public Property weight() As Single
            Get
                ' A negative or zero weight is returned as stored, because no range check is made.
                Return Me.weightField
            End Get
            Set
                ' Does not set weightSpecified. A request that sets only the weight omits it when
                ' written.
                Me.weightField = value
                Me.RaisePropertyChanged("weight")
            End Set
        End Property
        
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=131)>  _
        Public Property xForwardedFor() As String
            Get
                ' Returns the header text unchanged. A value holding several addresses is not
                ' split.
                Return Me.xForwardedForField
            End Get
            Set
                Me.xForwardedForField = value
                Me.RaisePropertyChanged("xForwardedFor")
            End Set
        End Property
        
        ''' <summary>
        ''' Written as an &lt;items&gt; wrapper with one &lt;item&gt; child per entry. IsNullable
        ''' False means Nothing entries in the array are skipped when writing, not sent as nil.
        ''' Changing "item" breaks reading responses that use that child name.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=132),  _
         System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)>  _
        Public Property items() As SalesDataOrderItemInterface()
            Get
                ' Returns the stored array itself. Changing its elements alters this order without
                ' raising PropertyChanged.
                Return Me.itemsField
            End Get
            Set
                ' Only replacing the whole array raises the event. Assigning Nothing makes the
                ' element be left out when writing.
                Me.itemsField = value
                ' The event fires for the new reference only. Later changes to entries inside that
                ' array raise nothing.
                Me.RaisePropertyChanged("items")
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing when the element is absent. Read billingAddressId only together with
        ''' billingAddressIdSpecified, since the two are not tied together.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=133)>  _
        Public Property billingAddress() As SalesDataOrderAddressInterface
            Get
                ' Returns the stored object itself, so edits through it change this order's
                ' address without raising PropertyChanged here.
                Return Me.billingAddressField
            End Get
            Set
                ' Replacing the address leaves billingAddressId and its flag as they were. Update
                ' them separately if a request must send both.
                Me.billingAddressField = value
                Me.RaisePropertyChanged("billingAddress")
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing when the response has no payment element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=134)>  _
        Public Property payment() As SalesDataOrderPaymentInterface
            Get
                ' Returns the stored payment object itself. Check for Nothing before reading any
                ' of its members.
                Return Me.paymentField
            End Get
            Set
                ' Assigning Nothing leaves the payment element out of the next write.
                Me.paymentField = value
                Me.RaisePropertyChanged("payment")
            End Set
        End Property
        
        ''' <summary>
        ''' Entries keep the order of the &lt;item&gt; elements in the XML. Nothing is sorted here.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=135),  _
         System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)>  _
        Public Property statusHistories() As SalesDataOrderStatusHistoryInterface()
            Get
                ' Returns the stored array itself. Nothing means no statusHistories element, and
                ' an empty array means the element came with no entries.
                Return Me.statusHistoriesField
            End Get
            Set
                ' Only replacing the array raises the event. Editing an entry inside it notifies
                ' no one here.
                Me.statusHistoriesField = value
                Me.RaisePropertyChanged("statusHistories")
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing when the element is absent. Check it before reading through it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=136)>  _
        Public Property extensionAttributes() As SalesDataOrderExtensionInterface
            Get
                ' Returns the stored object itself, or Nothing. Edits through it do not raise
                ' PropertyChanged on this order.
                Return Me.extensionAttributesField
            End Get
            Set
                ' Assigning Nothing leaves the extensionAttributes element out of the next write.
                Me.extensionAttributesField = value
                ' As in every setter, the event carries only the property name. Handlers read the
                ' new value back through the property.
                Me.RaisePropertyChanged("extensionAttributes")
            End Set
        End Property
        
        ''' <summary>
        ''' Handlers stay referenced for as long as this order lives. Detach them from short-lived
        ''' forms.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so a derived class can raise the event for its own properties. The name must
        ''' match the property name exactly, or bound controls do not refresh.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Does nothing when no handler is attached. Handlers run synchronously on the thread
            ' that set the property, so a set made from a background thread updates bound controls
            ' off their UI thread. A handler that throws escapes from the setter after the field
            ' has already changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
