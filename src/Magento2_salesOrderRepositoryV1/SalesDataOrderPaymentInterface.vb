Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Magento2_salesOrderRepositoryV1
    
    ''' <summary>
    ''' Holds one order payment as exchanged with the order repository SOAP service. XmlSerializer
    ''' maps each public property to a child element. Every setter stores the value and then raises
    ''' PropertyChanged, even when the new value equals the old one. Listeners therefore get one
    ''' event per assignment, including each assignment the serializer makes while reading a
    ''' response. Step-into in the debugger passes over these accessors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=salesOrderRepositoryV1")>  _
    Public Class SalesDataOrderPaymentInterface
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The String, array and extensionAttributes fields start as Nothing. A member left at
        ''' Nothing is not written to the outgoing XML at all, so the service cannot tell it apart
        ''' from a member that was never part of the request.
        ''' </summary>
        Private accountStatusField As String
        
        ''' <summary>
        ''' additionalDataField is one free-form string written as a single element, so any
        ''' structure inside it travels as text; characters such as &lt; and &amp; are escaped by
        ''' the XML writer instead of forming nested elements.
        ''' </summary>
        Private additionalDataField As String
        
        ''' <summary>
        ''' The field holds the array reference itself, not a copy, so the payment and whoever
        ''' assigned the array share it; changing an element through either reference alters what
        ''' the next serialization writes.
        ''' </summary>
        Private additionalInformationField() As String
        
        ''' <summary>
        ''' Like every String field here, addressStatusField accepts any text; an empty string,
        ''' unlike Nothing, is written as an empty element and reads back as an empty string.
        ''' </summary>
        Private addressStatusField As String
        
        ''' <summary>
        ''' The amounts are Single, which has a 24-bit significand. Between 524,288 and 1,048,576
        ''' the stored values step by 0.0625, so 1,000,000.01 is held as 1,000,000.0 and cents are
        ''' lost at that size. Even small amounts such as 0.1 have no exact Single form, so
        ''' comparing sums of amounts with = can fail.
        ''' </summary>
        Private amountAuthorizedField As Single
        
        ''' <summary>
        ''' Each value-type field has a paired ...FieldSpecified flag, which is False by default. An
        ''' amount left at 0 without its flag is not sent at all. With the flag True, an explicit 0
        ''' is sent.
        ''' </summary>
        Private amountAuthorizedFieldSpecified As Boolean
        
        ''' <summary>
        ''' The value field and its flag are stored separately, so setting a flag back to False
        ''' leaves the amount in place, and that amount reappears in the XML once the flag is set
        ''' True again.
        ''' </summary>
        Private amountCanceledField As Single
        
        ''' <summary>
        ''' Each flag is read only by XmlSerializer and by callers; nothing else in the class
        ''' consults it, so the amount getters return the stored number whether or not the flag is
        ''' set.
        ''' </summary>
        Private amountCanceledFieldSpecified As Boolean
        
        ''' <summary>
        ''' No code here relates the amounts to one another, so a paid or refunded value larger than
        ''' amountOrderedField is stored and sent exactly as given.
        ''' </summary>
        Private amountOrderedField As Single
        
        Private amountOrderedFieldSpecified As Boolean
        
        ''' <summary>
        ''' amountPaidField behaves like the other amounts: it starts at 0, and without
        ''' amountPaidFieldSpecified that 0 never reaches the XML.
        ''' </summary>
        Private amountPaidField As Single
        
        Private amountPaidFieldSpecified As Boolean
        
        Private amountRefundedField As Single
        
        Private amountRefundedFieldSpecified As Boolean
        
        ''' <summary>
        ''' String fields such as anetTransMethodField need no paired flag, because Nothing already
        ''' marks the element as absent.
        ''' </summary>
        Private anetTransMethodField As String
        
        ''' <summary>
        ''' Each amount with the base prefix is a separate field from the amount with the same
        ''' suffix; nothing here derives one from the other, so a caller sending both must assign
        ''' both and set both flags.
        ''' </summary>
        Private baseAmountAuthorizedField As Single
        
        Private baseAmountAuthorizedFieldSpecified As Boolean
        
        Private baseAmountCanceledField As Single
        
        Private baseAmountCanceledFieldSpecified As Boolean
        
        Private baseAmountOrderedField As Single
        
        Private baseAmountOrderedFieldSpecified As Boolean
        
        Private baseAmountPaidField As Single
        
        Private baseAmountPaidFieldSpecified As Boolean
        
        ''' <summary>
        ''' This field and baseAmountRefundedOnlineField have no partner without the base prefix in
        ''' this class, unlike the other base amounts.
        ''' </summary>
        Private baseAmountPaidOnlineField As Single
        
        Private baseAmountPaidOnlineFieldSpecified As Boolean
        
        Private baseAmountRefundedField As Single
        
        Private baseAmountRefundedFieldSpecified As Boolean
        
        Private baseAmountRefundedOnlineField As Single
        
        Private baseAmountRefundedOnlineFieldSpecified As Boolean
        
        ''' <summary>
        ''' The three shipping amounts with the base prefix mirror shippingAmountField,
        ''' shippingCapturedField and shippingRefundedField further down, and each of the six is set
        ''' and flagged on its own.
        ''' </summary>
        Private baseShippingAmountField As Single
        
        Private baseShippingAmountFieldSpecified As Boolean
        
        Private baseShippingCapturedField As Single
        
        Private baseShippingCapturedFieldSpecified As Boolean
        
        Private baseShippingRefundedField As Single
        
        Private baseShippingRefundedFieldSpecified As Boolean
        
        ''' <summary>
        ''' The fields from here through echeckTypeField are all plain strings with no flags; none
        ''' of their setters checks length, format or character set.
        ''' </summary>
        Private ccApprovalField As String
        
        Private ccAvsStatusField As String
        
        Private ccCidStatusField As String
        
        ''' <summary>
        ''' The three debug fields can hold long bodies of text; each is written as one escaped
        ''' element, so markup inside a body does not become part of the surrounding document.
        ''' </summary>
        Private ccDebugRequestBodyField As String
        
        Private ccDebugResponseBodyField As String
        
        Private ccDebugResponseSerializedField As String
        
        ''' <summary>
        ''' Held as text, so a value like "07" keeps its leading zero; nothing checks that the value
        ''' names a month from 1 to 12.
        ''' </summary>
        Private ccExpMonthField As String
        
        ''' <summary>
        ''' Also kept as a string, so two-digit and four-digit forms are both stored exactly as
        ''' given; no conversion to a number happens here.
        ''' </summary>
        Private ccExpYearField As String
        
        ''' <summary>
        ''' The setter keeps whatever string arrives; a value that is not four characters long is
        ''' neither rejected nor trimmed.
        ''' </summary>
        Private ccLast4Field As String
        
        Private ccNumberEncField As String
        
        Private ccOwnerField As String
        
        Private ccSecureVerifyField As String
        
        Private ccSsIssueField As String
        
        ''' <summary>
        ''' ccSsStartMonthField and ccSsStartYearField are strings too, so an absent value is
        ''' Nothing rather than 0, and no flag is needed for them.
        ''' </summary>
        Private ccSsStartMonthField As String
        
        Private ccSsStartYearField As String
        
        Private ccStatusField As String
        
        Private ccStatusDescriptionField As String
        
        Private ccTransIdField As String
        
        Private ccTypeField As String
        
        Private echeckAccountNameField As String
        
        Private echeckAccountTypeField As String
        
        Private echeckBankNameField As String
        
        ''' <summary>
        ''' Being text, echeckRoutingNumberField keeps any leading zeros in its value, which a
        ''' numeric field would drop.
        ''' </summary>
        Private echeckRoutingNumberField As String
        
        Private echeckTypeField As String
        
        ''' <summary>
        ''' entityIdField, parentIdField and quotePaymentIdField default to 0. Only the matching
        ''' Specified flag tells a missing id apart from an id that really is 0.
        ''' </summary>
        Private entityIdField As Integer
        
        ''' <summary>
        ''' After a read, the serializer sets this True only when an entityId element was present; a
        ''' payment built in code has it False until a caller sets it.
        ''' </summary>
        Private entityIdFieldSpecified As Boolean
        
        ''' <summary>
        ''' lastTransIdField is independent of ccTransIdField; assigning one never changes the
        ''' other.
        ''' </summary>
        Private lastTransIdField As String
        
        Private methodField As String
        
        ''' <summary>
        ''' parentIdField is an Integer like the other ids, so a response value outside
        ''' -2,147,483,648 to 2,147,483,647 cannot be stored and makes the read fail.
        ''' </summary>
        Private parentIdField As Integer
        
        Private parentIdFieldSpecified As Boolean
        
        Private poNumberField As String
        
        Private protectionEligibilityField As String
        
        ''' <summary>
        ''' quotePaymentIdField also starts at 0 and is sent only together with its flag.
        ''' </summary>
        Private quotePaymentIdField As Integer
        
        Private quotePaymentIdFieldSpecified As Boolean
        
        ''' <summary>
        ''' shippingAmountField and the two fields after it are written near the end of the element
        ''' sequence, after quotePaymentId and before extensionAttributes.
        ''' </summary>
        Private shippingAmountField As Single
        
        Private shippingAmountFieldSpecified As Boolean
        
        Private shippingCapturedField As Single
        
        Private shippingCapturedFieldSpecified As Boolean
        
        Private shippingRefundedField As Single
        
        Private shippingRefundedFieldSpecified As Boolean
        
        ''' <summary>
        ''' Holds a reference to the nested object, so assigning one instance to two payments makes
        ''' both serialize the same nested content and share any later change to it.
        ''' </summary>
        Private extensionAttributesField As SalesDataOrderPaymentExtensionInterface
        
        ''' <summary>
        ''' Order fixes where each element sits in the serialized sequence. XmlSerializer requires
        ''' that either all serialized members of a type carry Order or none do, so any member added
        ''' here needs its own Order value in line with the element order the service expects. Form
        ''' Unqualified writes the child elements without a namespace, unlike the type itself.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property accountStatus() As String
            Get
                ' Returns the field directly, with no lazy creation, so the property reads Nothing
                ' until a caller or the serializer assigns it.
                Return Me.accountStatusField
            End Get
            Set
                ' The field is written before the event is raised, so a handler that reads
                ' accountStatus already sees the new value.
                Me.accountStatusField = value
                ' This string must equal the property name exactly, case included, because
                ' bindings look the property up by it. A mismatch still compiles, but bound
                ' controls never refresh.
                Me.RaisePropertyChanged("accountStatus")
            End Set
        End Property
        
        ''' <summary>
        ''' No ElementName is given, so the element is named after the property; the serializer
        ''' matches names case-sensitively, and a response element spelled with different case is
        ''' skipped, leaving additionalData at Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property additionalData() As String
            Get
                Return Me.additionalDataField
            End Get
            Set
                Me.additionalDataField = value
                Me.RaisePropertyChanged("additionalData")
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized as one wrapper element holding an "item" child for each string. It takes its
        ''' place in the same Order sequence as the plain elements. Nothing omits the wrapper
        ''' entirely, while an empty array writes an empty wrapper, so the service receives the two
        ''' cases differently.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2),  _
         System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
        Public Property additionalInformation() As String()
            Get
                ' Returns the stored array itself, so code that writes into one of its elements
                ' changes this payment without going through the setter.
                Return Me.additionalInformationField
            End Get
            Set
                ' Only replacing the whole array raises the event; element changes made through
                ' the getter raise none, so bound views of additionalInformation do not refresh
                ' for them.
                Me.additionalInformationField = value
                Me.RaisePropertyChanged("additionalInformation")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 3 places addressStatus right after the additionalInformation wrapper in the
        ''' written XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property addressStatus() As String
            Get
                Return Me.addressStatusField
            End Get
            Set
                Me.addressStatusField = value
                Me.RaisePropertyChanged("addressStatus")
            End Set
        End Property
        
        ''' <summary>
        ''' For value-type members, XmlSerializer consults amountAuthorizedSpecified. When that is
        ''' False the element is skipped on write, and after a read it is True only if the element
        ''' was present. Assigning the amount does not set the flag, so both must be set for the
        ''' value to be sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property amountAuthorized() As Single
            Get
                ' Returns the Single as stored, which can differ from the decimal that was
                ' assigned: 19.99 is held as about 19.9899998, so arithmetic on it, such as
                ' multiplying by a quantity, works on that approximation.
                Return Me.amountAuthorizedField
            End Get
            Set
                ' The setter takes any Single, including negative values, NaN and infinities; none
                ' is rejected here. Assigning a Double or Decimal needs a narrowing conversion
                ' that rounds to the nearest Single.
                Me.amountAuthorizedField = value
                Me.RaisePropertyChanged("amountAuthorized")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. The serializer links flag and value only
        ''' through the name plus the "Specified" suffix, so renaming either property breaks the
        ''' pairing and the value is then always written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property amountAuthorizedSpecified() As Boolean
            Get
                ' Reads False on a fresh payment, so amountAuthorized is not written until a
                ' caller sets this True.
                Return Me.amountAuthorizedFieldSpecified
            End Get
            Set
                ' Example: amountAuthorized = 25 with this flag left False writes no
                ' amountAuthorized element; setting the flag True then writes the element with the
                ' value 25.
                Me.amountAuthorizedFieldSpecified = value
                ' The flag raises its own event under the "...Specified" name, separate from the
                ' value's event. A listener that tracks whether an amount is present has to watch
                ' both names.
                Me.RaisePropertyChanged("amountAuthorizedSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 5 puts amountCanceled immediately after amountAuthorized; the flag properties
        ''' carry no Order because XmlIgnore keeps them out of the element sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property amountCanceled() As Single
            Get
                Return Me.amountCanceledField
            End Get
            Set
                Me.amountCanceledField = value
                Me.RaisePropertyChanged("amountCanceled")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property amountCanceledSpecified() As Boolean
            Get
                Return Me.amountCanceledFieldSpecified
            End Get
            Set
                ' Setting the flag True does not touch amountCanceled, so whatever value is
                ' stored, from an earlier assignment or a read, is sent as it stands.
                Me.amountCanceledFieldSpecified = value
                Me.RaisePropertyChanged("amountCanceledSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property amountOrdered() As Single
            Get
                Return Me.amountOrderedField
            End Get
            Set
                ' The amount and its flag raise separate events, so assigning a value and then
                ' marking it present produces two notifications in that order.
                Me.amountOrderedField = value
                Me.RaisePropertyChanged("amountOrdered")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property amountOrderedSpecified() As Boolean
            Get
                ' After a read, False means the response had no amountOrdered element;
                ' amountOrdered then reads 0, which is the field default and not a value taken
                ' from the response.
                Return Me.amountOrderedFieldSpecified
            End Get
            Set
                Me.amountOrderedFieldSpecified = value
                Me.RaisePropertyChanged("amountOrderedSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property amountPaid() As Single
            Get
                Return Me.amountPaidField
            End Get
            Set
                ' amountPaid stores the rounded Single at once, so reading it back straight after
                ' assignment may already differ from the decimal literal used.
                Me.amountPaidField = value
                Me.RaisePropertyChanged("amountPaid")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property amountPaidSpecified() As Boolean
            Get
                Return Me.amountPaidFieldSpecified
            End Get
            Set
                ' Setting this to False before the next write drops amountPaid from the request
                ' while keeping its value in memory.
                Me.amountPaidFieldSpecified = value
                Me.RaisePropertyChanged("amountPaidSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property amountRefunded() As Single
            Get
                Return Me.amountRefundedField
            End Get
            Set
                ' A refund amount assigned here is not compared with amountPaid or any other
                ' amount; the class holds whatever combination a caller builds.
                Me.amountRefundedField = value
                Me.RaisePropertyChanged("amountRefunded")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property amountRefundedSpecified() As Boolean
            Get
                Return Me.amountRefundedFieldSpecified
            End Get
            Set
                Me.amountRefundedFieldSpecified = value
                Me.RaisePropertyChanged("amountRefundedSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' anetTransMethod at Order 9 sits between the plain amounts and the base amounts in the
        ''' written sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property anetTransMethod() As String
            Get
                Return Me.anetTransMethodField
            End Get
            Set
                Me.anetTransMethodField = value
                Me.RaisePropertyChanged("anetTransMethod")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 10 begins the run of base amounts, which ends with baseShippingRefunded at Order
        ''' 19.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property baseAmountAuthorized() As Single
            Get
                Return Me.baseAmountAuthorizedField
            End Get
            Set
                Me.baseAmountAuthorizedField = value
                Me.RaisePropertyChanged("baseAmountAuthorized")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property baseAmountAuthorizedSpecified() As Boolean
            Get
                Return Me.baseAmountAuthorizedFieldSpecified
            End Get
            Set
                ' Like every flag setter, this raises its own event even when the flag keeps the
                ' same value.
                Me.baseAmountAuthorizedFieldSpecified = value
                Me.RaisePropertyChanged("baseAmountAuthorizedSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property baseAmountCanceled() As Single
            Get
                Return Me.baseAmountCanceledField
            End Get
            Set
                Me.baseAmountCanceledField = value
                Me.RaisePropertyChanged("baseAmountCanceled")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property baseAmountCanceledSpecified() As Boolean
            Get
                Return Me.baseAmountCanceledFieldSpecified
            End Get
            Set
                Me.baseAmountCanceledFieldSpecified = value
                Me.RaisePropertyChanged("baseAmountCanceledSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property baseAmountOrdered() As Single
            Get
                Return Me.baseAmountOrderedField
            End Get
            Set
                ' Assigning a base amount leaves amountOrdered unchanged; the two are kept in step
                ' only by the caller.
                Me.baseAmountOrderedField = value
                Me.RaisePropertyChanged("baseAmountOrdered")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property baseAmountOrderedSpecified() As Boolean
            Get
                Return Me.baseAmountOrderedFieldSpecified
            End Get
            Set
                Me.baseAmountOrderedFieldSpecified = value
                Me.RaisePropertyChanged("baseAmountOrderedSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property baseAmountPaid() As Single
            Get
                Return Me.baseAmountPaidField
            End Get
            Set
                ' Handlers that recompute totals when baseAmountPaid changes should also watch
                ' baseAmountPaidSpecified, since either can change what is sent.
                Me.baseAmountPaidField = value
                Me.RaisePropertyChanged("baseAmountPaid")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property baseAmountPaidSpecified() As Boolean
            Get
                Return Me.baseAmountPaidFieldSpecified
            End Get
            Set
                Me.baseAmountPaidFieldSpecified = value
                Me.RaisePropertyChanged("baseAmountPaidSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property baseAmountPaidOnline() As Single
            Get
                Return Me.baseAmountPaidOnlineField
            End Get
            Set
                ' Above 16,777,216 a Single cannot hold every whole number: 16,777,217 assigned
                ' here is stored as 16,777,216.
                Me.baseAmountPaidOnlineField = value
                Me.RaisePropertyChanged("baseAmountPaidOnline")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property baseAmountPaidOnlineSpecified() As Boolean
            Get
                Return Me.baseAmountPaidOnlineFieldSpecified
            End Get
            Set
                ' After a read, this flag and baseAmountPaidOnline are both set by the serializer
                ' when the element is present, so each raises its event during deserialization.
                Me.baseAmountPaidOnlineFieldSpecified = value
                Me.RaisePropertyChanged("baseAmountPaidOnlineSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property baseAmountRefunded() As Single
            Get
                Return Me.baseAmountRefundedField
            End Get
            Set
                ' The setter stores the value without comparing it to baseAmountPaid.
                Me.baseAmountRefundedField = value
                Me.RaisePropertyChanged("baseAmountRefunded")
            End Set
        End Property
        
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property baseAmountRefundedOnline() As Single
            Get
                Return Me.baseAmountRefundedOnlineField
            End Get
            Set
                ' As with every amount, a NaN stored here still serializes if its flag is True;
                ' nothing converts it to 0.
                Me.baseAmountRefundedOnlineField = value
                Me.RaisePropertyChanged("baseAmountRefundedOnline")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property baseAmountRefundedOnlineSpecified() As Boolean
            Get
                Return Me.baseAmountRefundedOnlineFieldSpecified
            End Get
            Set
                Me.baseAmountRefundedOnlineFieldSpecified = value
                Me.RaisePropertyChanged("baseAmountRefundedOnlineSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' baseShippingAmount at Order 17 is the first of three base shipping amounts written in a
        ''' row.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property baseShippingAmount() As Single
            Get
                Return Me.baseShippingAmountField
            End Get
            Set
                ' Shipping amounts follow the same Single rounding as the other amounts, so a
                ' charge like 4.99 is held only approximately.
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property baseShippingCaptured() As Single
            Get
                Return Me.baseShippingCapturedField
            End Get
            Set
                ' Captured and amount values are separate fields; capturing more than
                ' baseShippingAmount is not prevented here.
                Me.baseShippingCapturedField = value
                Me.RaisePropertyChanged("baseShippingCaptured")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property baseShippingCapturedSpecified() As Boolean
            Get
                Return Me.baseShippingCapturedFieldSpecified
            End Get
            Set
                Me.baseShippingCapturedFieldSpecified = value
                Me.RaisePropertyChanged("baseShippingCapturedSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property baseShippingRefunded() As Single
            Get
                Return Me.baseShippingRefundedField
            End Get
            Set
                ' The setter stores the refunded value as given, negative values included.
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
        
        ''' <summary>
        ''' Order 20 starts the run of string members that ends with echeckType at Order 43.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property ccApproval() As String
            Get
                Return Me.ccApprovalField
            End Get
            Set
                ' Any string, including an empty one, is stored and raises the event; only Nothing
                ' keeps the element out of the XML.
                Me.ccApprovalField = value
                Me.RaisePropertyChanged("ccApproval")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property ccAvsStatus() As String
            Get
                Return Me.ccAvsStatusField
            End Get
            Set
                Me.ccAvsStatusField = value
                Me.RaisePropertyChanged("ccAvsStatus")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property ccCidStatus() As String
            Get
                Return Me.ccCidStatusField
            End Get
            Set
                Me.ccCidStatusField = value
                Me.RaisePropertyChanged("ccCidStatus")
            End Set
        End Property
        
        ''' <summary>
        ''' Element names such as ccDebugRequestBody are taken from the property names, so renaming
        ''' a property changes the XML the service receives.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)>  _
        Public Property ccDebugRequestBody() As String
            Get
                Return Me.ccDebugRequestBodyField
            End Get
            Set
                ' The whole body string is held in memory for as long as the payment object lives.
                Me.ccDebugRequestBodyField = value
                Me.RaisePropertyChanged("ccDebugRequestBody")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)>  _
        Public Property ccDebugResponseBody() As String
            Get
                Return Me.ccDebugResponseBodyField
            End Get
            Set
                Me.ccDebugResponseBodyField = value
                Me.RaisePropertyChanged("ccDebugResponseBody")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=25)>  _
        Public Property ccDebugResponseSerialized() As String
            Get
                Return Me.ccDebugResponseSerializedField
            End Get
            Set
                Me.ccDebugResponseSerializedField = value
                Me.RaisePropertyChanged("ccDebugResponseSerialized")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=26)>  _
        Public Property ccExpMonth() As String
            Get
                Return Me.ccExpMonthField
            End Get
            Set
                ' Assigning "7" and "07" gives different strings; any comparison done on
                ' ccExpMonth elsewhere sees them as different values.
                Me.ccExpMonthField = value
                Me.RaisePropertyChanged("ccExpMonth")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=27)>  _
        Public Property ccExpYear() As String
            Get
                Return Me.ccExpYearField
            End Get
            Set
                Me.ccExpYearField = value
                Me.RaisePropertyChanged("ccExpYear")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=28)>  _
        Public Property ccLast4() As String
            Get
                Return Me.ccLast4Field
            End Get
            Set
                ' No masking or trimming happens here; the stored value is exactly the one written
                ' to the XML.
                Me.ccLast4Field = value
                Me.RaisePropertyChanged("ccLast4")
            End Set
        End Property
        
        ''' <summary>
        ''' The value is stored and sent as the exact string assigned; nothing in this class
        ''' transforms it in either direction.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=29)>  _
        Public Property ccNumberEnc() As String
            Get
                Return Me.ccNumberEncField
            End Get
            Set
                Me.ccNumberEncField = value
                Me.RaisePropertyChanged("ccNumberEnc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=30)>  _
        Public Property ccOwner() As String
            Get
                Return Me.ccOwnerField
            End Get
            Set
                ' ccOwner is a single string, so any split into parts of a name is left to the
                ' caller.
                Me.ccOwnerField = value
                Me.RaisePropertyChanged("ccOwner")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=31)>  _
        Public Property ccSecureVerify() As String
            Get
                Return Me.ccSecureVerifyField
            End Get
            Set
                Me.ccSecureVerifyField = value
                Me.RaisePropertyChanged("ccSecureVerify")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=32)>  _
        Public Property ccSsIssue() As String
            Get
                Return Me.ccSsIssueField
            End Get
            Set
                Me.ccSsIssueField = value
                Me.RaisePropertyChanged("ccSsIssue")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=33)>  _
        Public Property ccSsStartMonth() As String
            Get
                Return Me.ccSsStartMonthField
            End Get
            Set
                Me.ccSsStartMonthField = value
                Me.RaisePropertyChanged("ccSsStartMonth")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=34)>  _
        Public Property ccSsStartYear() As String
            Get
                Return Me.ccSsStartYearField
            End Get
            Set
                Me.ccSsStartYearField = value
                Me.RaisePropertyChanged("ccSsStartYear")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=35)>  _
        Public Property ccStatus() As String
            Get
                Return Me.ccStatusField
            End Get
            Set
                ' ccStatus and ccStatusDescription are set independently; assigning one leaves the
                ' other unchanged.
                Me.ccStatusField = value
                Me.RaisePropertyChanged("ccStatus")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=36)>  _
        Public Property ccStatusDescription() As String
            Get
                Return Me.ccStatusDescriptionField
            End Get
            Set
                Me.ccStatusDescriptionField = value
                Me.RaisePropertyChanged("ccStatusDescription")
            End Set
        End Property
        
        ''' <summary>
        ''' ccTransId is separate from lastTransId further down; a read fills each only from its own
        ''' element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=37)>  _
        Public Property ccTransId() As String
            Get
                Return Me.ccTransIdField
            End Get
            Set
                Me.ccTransIdField = value
                Me.RaisePropertyChanged("ccTransId")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=38)>  _
        Public Property ccType() As String
            Get
                Return Me.ccTypeField
            End Get
            Set
                ' The setter keeps the text as given; no list of allowed values is checked here.
                Me.ccTypeField = value
                Me.RaisePropertyChanged("ccType")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=39)>  _
        Public Property echeckAccountName() As String
            Get
                Return Me.echeckAccountNameField
            End Get
            Set
                ' The echeck members at Orders 39 to 43 are written only when non-Nothing, so a
                ' card payment can leave all five unset.
                Me.echeckAccountNameField = value
                Me.RaisePropertyChanged("echeckAccountName")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=40)>  _
        Public Property echeckAccountType() As String
            Get
                Return Me.echeckAccountTypeField
            End Get
            Set
                Me.echeckAccountTypeField = value
                Me.RaisePropertyChanged("echeckAccountType")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=41)>  _
        Public Property echeckBankName() As String
            Get
                Return Me.echeckBankNameField
            End Get
            Set
                Me.echeckBankNameField = value
                Me.RaisePropertyChanged("echeckBankName")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=42)>  _
        Public Property echeckRoutingNumber() As String
            Get
                Return Me.echeckRoutingNumberField
            End Get
            Set
                ' The routing number stays text end to end, so its digits are written exactly as
                ' assigned.
                Me.echeckRoutingNumberField = value
                Me.RaisePropertyChanged("echeckRoutingNumber")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=43)>  _
        Public Property echeckType() As String
            Get
                Return Me.echeckTypeField
            End Get
            Set
                Me.echeckTypeField = value
                Me.RaisePropertyChanged("echeckType")
            End Set
        End Property
        
        ''' <summary>
        ''' When sending, entityIdSpecified must be True as well, or the id is left out and the
        ''' request carries no entity id.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=44)>  _
        Public Property entityId() As Integer
            Get
                Return Me.entityIdField
            End Get
            Set
                ' Assigning a Long above 2,147,483,647 to entityId throws OverflowException in the
                ' conversion, before this setter runs, so the field keeps its old value.
                Me.entityIdField = value
                Me.RaisePropertyChanged("entityId")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property entityIdSpecified() As Boolean
            Get
                ' Callers that use entityId to look a payment up again should check this flag
                ' first, since the id getter returns 0 when no id was read.
                Return Me.entityIdFieldSpecified
            End Get
            Set
                Me.entityIdFieldSpecified = value
                Me.RaisePropertyChanged("entityIdSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=45)>  _
        Public Property lastTransId() As String
            Get
                Return Me.lastTransIdField
            End Get
            Set
                Me.lastTransIdField = value
                Me.RaisePropertyChanged("lastTransId")
            End Set
        End Property
        
        ''' <summary>
        ''' The element is named "method" exactly, matching the property name, so the service must
        ''' use that spelling and case.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=46)>  _
        Public Property method() As String
            Get
                Return Me.methodField
            End Get
            Set
                ' Any string is accepted as the method; nothing here checks it against a known
                ' set.
                Me.methodField = value
                Me.RaisePropertyChanged("method")
            End Set
        End Property
        
        ''' <summary>
        ''' parentId follows the same rule: without parentIdSpecified = True it is not written, and
        ''' 0 then cannot be told apart from a missing value on read.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=47)>  _
        Public Property parentId() As Integer
            Get
                Return Me.parentIdField
            End Get
            Set
                ' Setting parentId raises only parentId's event; parentIdSpecified keeps its
                ' previous value until set on its own.
                Me.parentIdField = value
                Me.RaisePropertyChanged("parentId")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property parentIdSpecified() As Boolean
            Get
                Return Me.parentIdFieldSpecified
            End Get
            Set
                Me.parentIdFieldSpecified = value
                Me.RaisePropertyChanged("parentIdSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=48)>  _
        Public Property poNumber() As String
            Get
                Return Me.poNumberField
            End Get
            Set
                ' poNumber is text, so leading zeros and letters in an order number are kept as
                ' given.
                Me.poNumberField = value
                Me.RaisePropertyChanged("poNumber")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=49)>  _
        Public Property protectionEligibility() As String
            Get
                Return Me.protectionEligibilityField
            End Get
            Set
                ' protectionEligibility is a plain string element with no flag; Nothing leaves it
                ' out.
                Me.protectionEligibilityField = value
                Me.RaisePropertyChanged("protectionEligibility")
            End Set
        End Property
        
        ''' <summary>
        ''' quotePaymentId is paired with quotePaymentIdSpecified in the same way as the other
        ''' integer ids.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=50)>  _
        Public Property quotePaymentId() As Integer
            Get
                Return Me.quotePaymentIdField
            End Get
            Set
                ' The setter takes any Integer, including negative values and 0, without checking
                ' them.
                Me.quotePaymentIdField = value
                Me.RaisePropertyChanged("quotePaymentId")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property quotePaymentIdSpecified() As Boolean
            Get
                Return Me.quotePaymentIdFieldSpecified
            End Get
            Set
                Me.quotePaymentIdFieldSpecified = value
                Me.RaisePropertyChanged("quotePaymentIdSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 51 puts shippingAmount after quotePaymentId, so the plain shipping amounts come
        ''' after the base shipping amounts in the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=51)>  _
        Public Property shippingAmount() As Single
            Get
                Return Me.shippingAmountField
            End Get
            Set
                ' Setting shippingAmount does not update baseShippingAmount; the caller keeps the
                ' pair consistent.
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=52)>  _
        Public Property shippingCaptured() As Single
            Get
                Return Me.shippingCapturedField
            End Get
            Set
                ' Captured shipping is not checked against shippingAmount; both are stored as
                ' given.
                Me.shippingCapturedField = value
                Me.RaisePropertyChanged("shippingCaptured")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property shippingCapturedSpecified() As Boolean
            Get
                Return Me.shippingCapturedFieldSpecified
            End Get
            Set
                Me.shippingCapturedFieldSpecified = value
                Me.RaisePropertyChanged("shippingCapturedSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=53)>  _
        Public Property shippingRefunded() As Single
            Get
                Return Me.shippingRefundedField
            End Get
            Set
                ' The refunded shipping value is stored without any relation to shippingCaptured.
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
                ' Like the other flags, leaving this False keeps shippingRefunded out of the
                ' request even when it holds a non-zero value.
                Me.shippingRefundedFieldSpecified = value
                Me.RaisePropertyChanged("shippingRefundedSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' extensionAttributes is a nested object, and Nothing omits its element. Listeners here
        ''' are notified only when the reference is replaced, not when properties inside the nested
        ''' object change.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=54)>  _
        Public Property extensionAttributes() As SalesDataOrderPaymentExtensionInterface
            Get
                ' Returns Nothing when the response had no extensionAttributes element, so callers
                ' must check for Nothing before reaching into it or a NullReferenceException
                ' follows.
                Return Me.extensionAttributesField
            End Get
            Set
                ' Assigning Nothing removes the element from the next write and raises the event
                ' like any other assignment.
                Me.extensionAttributesField = value
                Me.RaisePropertyChanged("extensionAttributes")
            End Set
        End Property
        
        ''' <summary>
        ''' Handlers run synchronously inside each setter, on the thread that made the assignment. A
        ''' property set from a worker thread therefore runs Windows Forms binding handlers off the
        ''' UI thread. Because the class is marked Serializable, the delegate behind this event is
        ''' part of the binary-serialized state, so objects subscribed to it are serialized along
        ''' with the payment.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so that a derived type can raise the event for its own members. RaiseEvent
        ''' with no subscribers does nothing, so properties can be set before any listener is
        ''' attached.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' A new PropertyChangedEventArgs is created for every call. An exception thrown by a
            ' handler propagates out of RaiseEvent and out of the setter after the field was
            ' already assigned, so the new value stays stored; during deserialization such an
            ' exception ends the read.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
