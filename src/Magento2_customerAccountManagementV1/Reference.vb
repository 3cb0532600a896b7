' Defines the classes that XmlSerializer maps to and from the SOAP bodies of a customer account
' management service. They are a validate request wrapping a customer record, that record and its
' extension block, the request and response for resending a confirmation, and the response
' carrying a confirmation status. Every class follows one pattern: a private backing field per
' element, and a public property whose setter stores the value and then calls
' RaisePropertyChanged, which raises the class's own PropertyChanged event. Some value-typed
' elements are paired with an XmlIgnore'd Specified flag, which the serializer reads to decide
' whether to write the element and sets when it reads one. Order values fix the element sequence
' on the wire, and the Unqualified form writes child elements without a namespace prefix while the
' types belong to the namespace given in XmlType.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Magento2_customerAccountManagementV1
    
    ''' <summary>
    ''' Top-level request for the validate operation; it carries a single customer element and
    ''' nothing else. The namespace literal is split across two lines with &amp; _ but is joined
    ''' into one constant at compile time, so any edit must keep the joined text identical to the
    ''' service's namespace or the serializer will not match the elements it reads or writes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="https://shop.example/default/soap/default?services=customerAccountMana"& _ 
        "gementV1")>  _
    Public Class CustomerAccountManagementV1ValidateRequest
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the customer record; when it is Nothing the serializer omits the customer element,
        ''' leaving an empty request body.
        ''' </summary>
        Private customerField As CustomerDataCustomerInterface
        
        ''' <summary>
        ''' Order 0 puts customer first in the sequence; once a type uses Order on one member,
        ''' XmlSerializer requires Order on every serialized member, so any added property needs its
        ''' own Order value too.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property customer() As CustomerDataCustomerInterface
            Get
                Return Me.customerField
            End Get
            Set
                Me.customerField = value
                ' The field is assigned before the event fires, so a handler that reads customer
                ' sees the new value.
                Me.RaisePropertyChanged("customer")
            End Set
        End Property
        
        ''' <summary>
        ''' Declared with Implements so binding code that works through INotifyPropertyChanged
        ''' receives these notifications.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Notification helper called by every setter in this class; each setter passes its
        ''' property's name as a string literal, so renaming a property without updating that
        ''' literal leaves listeners watching the old name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copies the event's backing delegate into a local before testing it, so a handler
            ' removed on another thread between the test and the call cannot leave a Nothing
            ' delegate to invoke.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers, as when XmlSerializer fills a freshly created instance during
            ' deserialization, nothing is raised and the setter only stores the value.
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Customer record exchanged with the service, with no element required by this class.
    ''' Reference-typed members (strings, arrays, extensionAttributes) are omitted when Nothing. The
    ''' integer members rely on their paired Specified flag instead, because an Integer cannot be
    ''' Nothing and would otherwise always be written, even as 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="https://shop.example/default/soap/default?services=customerAccountMana"& _ 
        "gementV1")>  _
    Public Class CustomerDataCustomerInterface
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Defaults to 0; this value reaches the wire only when idFieldSpecified is also True.
        ''' </summary>
        Private idField As Integer
        
        ''' <summary>
        ''' Companion flag for idField; the serializer writes id only when this is True and sets it
        ''' to True when it reads an id element, so a missing element and an explicit 0 can be told
        ''' apart.
        ''' </summary>
        Private idFieldSpecified As Boolean
        
        Private groupIdField As Integer
        
        Private groupIdFieldSpecified As Boolean
        
        Private defaultBillingField As String
        
        Private defaultShippingField As String
        
        Private confirmationField As String
        
        ''' <summary>
        ''' Timestamps here and dob below are plain strings passed through as received, with no date
        ''' parsing, so their format is whatever the service sends or the caller supplies.
        ''' </summary>
        Private createdAtField As String
        
        Private updatedAtField As String
        
        Private createdInField As String
        
        Private dobField As String
        
        Private emailField As String
        
        Private firstnameField As String
        
        Private lastnameField As String
        
        Private middlenameField As String
        
        Private prefixField As String
        
        Private suffixField As String
        
        Private genderField As Integer
        
        Private genderFieldSpecified As Boolean
        
        Private storeIdField As Integer
        
        Private storeIdFieldSpecified As Boolean
        
        Private taxvatField As String
        
        Private websiteIdField As Integer
        
        Private websiteIdFieldSpecified As Boolean
        
        ''' <summary>
        ''' Stored as the caller's array reference, so later changes to its elements are seen here
        ''' without any PropertyChanged being raised.
        ''' </summary>
        Private addressesField() As CustomerDataAddressInterface
        
        Private disableAutoGroupChangeField As Integer
        
        Private disableAutoGroupChangeFieldSpecified As Boolean
        
        Private extensionAttributesField As CustomerDataCustomerExtensionInterface
        
        Private customAttributesField() As FrameworkAttributeInterface
        
        ''' <summary>
        ''' Example: setting id = 42 alone still produces no id element, because idSpecified is
        ''' still False. Setting idSpecified = True while id stays at 0 writes an id element
        ''' containing 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property id() As Integer
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
                Me.RaisePropertyChanged("id")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself off the wire; XmlSerializer links it to id by the name
        ''' pattern of member name plus Specified and uses it only to gate that element.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property idSpecified() As Boolean
            Get
                Return Me.idFieldSpecified
            End Get
            Set
                Me.idFieldSpecified = value
                Me.RaisePropertyChanged("idSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Uses the same Specified pairing as id, so changing the group on the wire needs both
        ''' groupId and groupIdSpecified set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property groupId() As Integer
            Get
                Return Me.groupIdField
            End Get
            Set
                Me.groupIdField = value
                Me.RaisePropertyChanged("groupId")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property groupIdSpecified() As Boolean
            Get
                Return Me.groupIdFieldSpecified
            End Get
            Set
                Me.groupIdFieldSpecified = value
                Me.RaisePropertyChanged("groupIdSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing omits the element, while an empty string writes an empty defaultBilling element,
        ''' which the service receives as present.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property defaultBilling() As String
            Get
                Return Me.defaultBillingField
            End Get
            Set
                Me.defaultBillingField = value
                Me.RaisePropertyChanged("defaultBilling")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property defaultShipping() As String
            Get
                Return Me.defaultShippingField
            End Get
            Set
                Me.defaultShippingField = value
                Me.RaisePropertyChanged("defaultShipping")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property confirmation() As String
            Get
                Return Me.confirmationField
            End Get
            Set
                Me.confirmationField = value
                Me.RaisePropertyChanged("confirmation")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property createdAt() As String
            Get
                Return Me.createdAtField
            End Get
            Set
                Me.createdAtField = value
                Me.RaisePropertyChanged("createdAt")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property updatedAt() As String
            Get
                Return Me.updatedAtField
            End Get
            Set
                Me.updatedAtField = value
                Me.RaisePropertyChanged("updatedAt")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property createdIn() As String
            Get
                Return Me.createdInField
            End Get
            Set
                Me.createdInField = value
                Me.RaisePropertyChanged("createdIn")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property dob() As String
            Get
                Return Me.dobField
            End Get
            Set
                Me.dobField = value
                Me.RaisePropertyChanged("dob")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property email() As String
            Get
                Return Me.emailField
            End Get
            Set
                Me.emailField = value
                Me.RaisePropertyChanged("email")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property firstname() As String
            Get
                Return Me.firstnameField
            End Get
            Set
                Me.firstnameField = value
                Me.RaisePropertyChanged("firstname")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property lastname() As String
            Get
                Return Me.lastnameField
            End Get
            Set
                Me.lastnameField = value
                Me.RaisePropertyChanged("lastname")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property middlename() As String
            Get
                Return Me.middlenameField
            End Get
            Set
                Me.middlenameField = value
                Me.RaisePropertyChanged("middlename")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property prefix() As String
            Get
                Return Me.prefixField
            End Get
            Set
                Me.prefixField = value
                Me.RaisePropertyChanged("prefix")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property suffix() As String
            Get
                Return Me.suffixField
            End Get
            Set
                Me.suffixField = value
                Me.RaisePropertyChanged("suffix")
            End Set
        End Property
        
        ''' <summary>
        ''' Integer code passed through unchanged; like the other integers here it is sent only when
        ''' genderSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property gender() As Integer
            Get
                Return Me.genderField
            End Get
            Set
                Me.genderField = value
                Me.RaisePropertyChanged("gender")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property genderSpecified() As Boolean
            Get
                Return Me.genderFieldSpecified
            End Get
            Set
                Me.genderFieldSpecified = value
                Me.RaisePropertyChanged("genderSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property storeId() As Integer
            Get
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property taxvat() As String
            Get
                Return Me.taxvatField
            End Get
            Set
                Me.taxvatField = value
                Me.RaisePropertyChanged("taxvat")
            End Set
        End Property
        
        ''' <summary>
        ''' An unset websiteIdSpecified drops this element even when a nonzero value is stored, so
        ''' both must be set together.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property websiteId() As Integer
            Get
                Return Me.websiteIdField
            End Get
            Set
                Me.websiteIdField = value
                Me.RaisePropertyChanged("websiteId")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property websiteIdSpecified() As Boolean
            Get
                Return Me.websiteIdFieldSpecified
            End Get
            Set
                Me.websiteIdFieldSpecified = value
                Me.RaisePropertyChanged("websiteIdSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized as an addresses wrapper holding one item element per entry. When the array is
        ''' Nothing the wrapper is omitted, while an empty array writes an empty wrapper. IsNullable
        ''' false makes the serializer skip a Nothing entry rather than write a nil item, so the
        ''' count read back can be smaller than the count sent.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false),  _
         System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property addresses() As CustomerDataAddressInterface()
            Get
                Return Me.addressesField
            End Get
            Set
                Me.addressesField = value
                Me.RaisePropertyChanged("addresses")
            End Set
        End Property
        
        ''' <summary>
        ''' Gated by disableAutoGroupChangeSpecified like the other integers; leaving that flag
        ''' False omits the element whatever value is stored.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property disableAutoGroupChange() As Integer
            Get
                Return Me.disableAutoGroupChangeField
            End Get
            Set
                Me.disableAutoGroupChangeField = value
                Me.RaisePropertyChanged("disableAutoGroupChange")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property disableAutoGroupChangeSpecified() As Boolean
            Get
                Return Me.disableAutoGroupChangeFieldSpecified
            End Get
            Set
                Me.disableAutoGroupChangeFieldSpecified = value
                Me.RaisePropertyChanged("disableAutoGroupChangeSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Nested block written at position 21 in the sequence; when Nothing the whole block is
        ''' omitted, and when present its contents follow the isSubscribedSpecified rule of that
        ''' class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property extensionAttributes() As CustomerDataCustomerExtensionInterface
            Get
                Return Me.extensionAttributesField
            End Get
            Set
                Me.extensionAttributesField = value
                Me.RaisePropertyChanged("extensionAttributes")
            End Set
        End Property
        
        ''' <summary>
        ''' Uses the same wrapper-and-item layout as addresses and takes the last position in the
        ''' sequence; the Order value, not the order of the two attributes on this property, fixes
        ''' where it appears.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22),  _
         System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
        Public Property customAttributes() As FrameworkAttributeInterface()
            Get
                Return Me.customAttributesField
            End Get
            Set
                Me.customAttributesField = value
                Me.RaisePropertyChanged("customAttributes")
            End Set
        End Property
        
        ''' <summary>
        ''' Each class declares its own event and helper rather than sharing a base type, so a
        ''' change to notification behavior has to be repeated in every class here.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Setters call this without comparing old and new values, so assigning the current value
        ''' again still raises PropertyChanged.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Extension block for the customer record, holding only the subscription flag and its
    ''' Specified companion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="https://shop.example/default/soap/default?services=customerAccountMana"& _ 
        "gementV1")>  _
    Public Class CustomerDataCustomerExtensionInterface
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private isSubscribedField As Boolean
        
        ''' <summary>
        ''' Without this flag a Boolean could not tell not sent apart from False; it stays False
        ''' unless set, so isSubscribed is omitted by default.
        ''' </summary>
        Private isSubscribedFieldSpecified As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property isSubscribed() As Boolean
            Get
                Return Me.isSubscribedField
            End Get
            Set
                Me.isSubscribedField = value
                Me.RaisePropertyChanged("isSubscribed")
            End Set
        End Property
        
        ''' <summary>
        ''' Example: to send an explicit False, set isSubscribed = False and isSubscribedSpecified =
        ''' True; leaving the flag False sends no isSubscribed element at all.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property isSubscribedSpecified() As Boolean
            Get
                Return Me.isSubscribedFieldSpecified
            End Get
            Set
                Me.isSubscribedFieldSpecified = value
                Me.RaisePropertyChanged("isSubscribedSpecified")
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
    ''' Response for the resend-confirmation call, carrying a single Boolean result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="https://shop.example/default/soap/default?services=customerAccountMana"& _ 
        "gementV1")>  _
    Public Class CustomerAccountManagementV1ResendConfirmationResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Has no Specified companion, so a response lacking the result element deserializes to
        ''' False, which cannot be told apart from an explicit False.
        ''' </summary>
        Private resultField As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property result() As Boolean
            Get
                Return Me.resultField
            End Get
            Set
                Me.resultField = value
                Me.RaisePropertyChanged("result")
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
    ''' Request for resending a confirmation, addressed by email and website, with a redirectUrl
    ''' that is left out when Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="https://shop.example/default/soap/default?services=customerAccountMana"& _ 
        "gementV1")>  _
    Public Class CustomerAccountManagementV1ResendConfirmationRequest
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private emailField As String
        
        ''' <summary>
        ''' Unlike websiteId on the customer record, this integer has no Specified flag, so it is
        ''' always serialized; an unset value goes out as a websiteId element containing 0.
        ''' </summary>
        Private websiteIdField As Integer
        
        ''' <summary>
        ''' Omitted from the request when Nothing; no check of the URL's format is made here.
        ''' </summary>
        Private redirectUrlField As String
        
        ''' <summary>
        ''' Nothing omits the element, leaving the request with only websiteId and any redirectUrl.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property email() As String
            Get
                Return Me.emailField
            End Get
            Set
                Me.emailField = value
                Me.RaisePropertyChanged("email")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property websiteId() As Integer
            Get
                Return Me.websiteIdField
            End Get
            Set
                Me.websiteIdField = value
                Me.RaisePropertyChanged("websiteId")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property redirectUrl() As String
            Get
                Return Me.redirectUrlField
            End Get
            Set
                Me.redirectUrlField = value
                Me.RaisePropertyChanged("redirectUrl")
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
    ''' Response for the confirmation-status query; the status arrives as a free-form string rather
    ''' than an enumeration, so callers compare the text themselves.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="https://shop.example/default/soap/default?services=customerAccountMana"& _ 
        "gementV1")>  _
    Public Class CustomerAccountManagementV1GetConfirmationStatusResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Stays Nothing when the response has no result element, while an empty element yields an
        ''' empty string, so callers can distinguish the two cases.
        ''' </summary>
        Private resultField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property result() As String
            Get
                Return Me.resultField
            End Get
            Set
                Me.resultField = value
                Me.RaisePropertyChanged("result")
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
    
End Namespace
