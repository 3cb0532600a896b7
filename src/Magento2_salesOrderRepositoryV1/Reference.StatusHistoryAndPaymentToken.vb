' Defines the objects that an XML SOAP exchange for sales orders is read into and written from: a
' status-history entry, a stored payment token, and two extension containers. Each class is a
' property bag. Its setters store the value and then raise PropertyChanged, so bound controls or
' other listeners see every assignment. XmlSerializer handles the conversion. The Order values fix
' the element sequence, and the paired Specified flags decide whether the optional integer ids
' appear at all. A status-history entry refers to its extension object, and the payment extension
' refers to a token, so the XML nests along those references.
Option Strict On
Option Explicit On


Namespace Magento2_salesOrderRepositoryV1
    
    ''' <summary>
    ''' Carries no data of its own. When a history entry's extensionAttributes holds an instance, it
    ''' is written as an empty element. When that reference is Nothing, the element is left out
    ''' entirely.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.webstore.example/default/soap/default?services=salesOrderRepositoryV1")>  _
    Public Class SalesDataOrderStatusHistoryExtensionInterface
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Wraps the event so setters can fire it with just a property name. With no subscribers,
        ''' VB's RaiseEvent does nothing, so no null check is needed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds one entry in an order's status history. Text fields are omitted from the XML when
    ''' Nothing. The Integer fields are always written, except entityId, which is gated by its
    ''' Specified flag.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.webstore.example/default/soap/default?services=salesOrderRepositoryV1")>  _
    Public Class SalesDataOrderStatusHistoryInterface
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private commentField As String
        
        Private createdAtField As String
        
        ''' <summary>
        ''' Integer defaults to 0, so an unset id and an id of 0 look the same in memory; only
        ''' entityIdFieldSpecified tells them apart.
        ''' </summary>
        Private entityIdField As Integer
        
        ''' <summary>
        ''' XmlSerializer pairs this with entityId by name (member name plus Specified). When False,
        ''' entityId is not written even if it holds a value. When reading, the serializer sets it
        ''' True whenever the element is present.
        ''' </summary>
        Private entityIdFieldSpecified As Boolean
        
        Private entityNameField As String
        
        ''' <summary>
        ''' Numeric rather than Boolean and without a Specified companion, so the element is always
        ''' emitted, as 0 if never assigned.
        ''' </summary>
        Private isCustomerNotifiedField As Integer
        
        Private isVisibleOnFrontField As Integer
        
        ''' <summary>
        ''' No Specified flag, so an entry created without a parent still serializes parentId as 0.
        ''' </summary>
        Private parentIdField As Integer
        
        Private statusField As String
        
        Private extensionAttributesField As SalesDataOrderStatusHistoryExtensionInterface
        
        ''' <summary>
        ''' The Order values 0 through 8 fix the element sequence on write, and that sequence is
        ''' expected on read. Once any member uses Order, XmlSerializer requires it on every
        ''' serialized member, so a new property needs its own unique Order. Unqualified form writes
        ''' child elements without a namespace prefix.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property comment() As String
            Get
                Return Me.commentField
            End Get
            Set
                ' The field is assigned before the event fires, so handlers reading comment see
                ' the new text. There is no comparison with the old value, so assigning identical
                ' text still raises the event.
                Me.commentField = value
                Me.RaisePropertyChanged("comment")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property createdAt() As String
            Get
                Return Me.createdAtField
            End Get
            Set
                ' Kept as raw text and never parsed here, so whatever date format the service
                ' sends passes through unchanged.
                Me.createdAtField = value
                Me.RaisePropertyChanged("createdAt")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property entityId() As Integer
            Get
                Return Me.entityIdField
            End Get
            Set
                ' Assigning an id here leaves entityIdSpecified untouched. A caller that sets
                ' entityId to 42 but not entityIdSpecified to True gets XML with no entityId
                ' element at all.
                Me.entityIdField = value
                Me.RaisePropertyChanged("entityId")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML; it only steers whether entityId is
        ''' emitted.
        ''' </summary>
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property entityName() As String
            Get
                Return Me.entityNameField
            End Get
            Set
                Me.entityNameField = value
                Me.RaisePropertyChanged("entityName")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property isCustomerNotified() As Integer
            Get
                Return Me.isCustomerNotifiedField
            End Get
            Set
                Me.isCustomerNotifiedField = value
                Me.RaisePropertyChanged("isCustomerNotified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property isVisibleOnFront() As Integer
            Get
                Return Me.isVisibleOnFrontField
            End Get
            Set
                Me.isVisibleOnFrontField = value
                Me.RaisePropertyChanged("isVisibleOnFront")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property parentId() As Integer
            Get
                Return Me.parentIdField
            End Get
            Set
                Me.parentIdField = value
                Me.RaisePropertyChanged("parentId")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property status() As String
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
                Me.RaisePropertyChanged("status")
            End Set
        End Property
        
        ''' <summary>
        ''' A reference to the extension container. Nothing means no extensionAttributes element; an
        ''' empty instance produces an empty element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property extensionAttributes() As SalesDataOrderStatusHistoryExtensionInterface
            Get
                Return Me.extensionAttributesField
            End Get
            Set
                Me.extensionAttributesField = value
                Me.RaisePropertyChanged("extensionAttributes")
            End Set
        End Property
        
        ''' <summary>
        ''' Raised by every property setter after the value is stored, carrying the property's name
        ''' as a string.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The names passed in are literal strings, so renaming a property requires updating its
        ''' matching string. Otherwise listeners receive a name that no longer exists.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Describes a stored payment token. entityId and customerId are optional through Specified
    ''' flags, the text fields drop out when Nothing, and isActive and isVisible are always written.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.webstore.example/default/soap/default?services=salesOrderRepositoryV1")>  _
    Public Class VaultDataPaymentTokenInterface
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private entityIdField As Integer
        
        ''' <summary>
        ''' Gates entityId in the same way as in the history entry. It must be set to True for an
        ''' assigned id to reach the XML.
        ''' </summary>
        Private entityIdFieldSpecified As Boolean
        
        Private customerIdField As Integer
        
        ''' <summary>
        ''' Gates customerId independently of entityId. A token can therefore be sent with a
        ''' customer id but no entity id, or the reverse.
        ''' </summary>
        Private customerIdFieldSpecified As Boolean
        
        Private publicHashField As String
        
        Private paymentMethodCodeField As String
        
        Private typeField As String
        
        Private createdAtField As String
        
        Private expiresAtField As String
        
        Private gatewayTokenField As String
        
        ''' <summary>
        ''' Held as a plain string with no structure imposed here. Any nested format inside it is
        ''' the caller's concern.
        ''' </summary>
        Private tokenDetailsField As String
        
        ''' <summary>
        ''' Boolean without a Specified flag, so it is always serialized: "false" when never set,
        ''' "true" otherwise.
        ''' </summary>
        Private isActiveField As Boolean
        
        Private isVisibleField As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property entityId() As Integer
            Get
                Return Me.entityIdField
            End Get
            Set
                ' As with the history entry, this does not mark the value as specified.
                ' entityIdSpecified must also be set for the id to be written.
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property customerId() As Integer
            Get
                Return Me.customerIdField
            End Get
            Set
                ' customerIdSpecified is not changed here. Set it to True alongside this value, or
                ' the customer id is omitted from output.
                Me.customerIdField = value
                Me.RaisePropertyChanged("customerId")
            End Set
        End Property
        
        ''' <summary>
        ''' Ignored by XmlSerializer as an element of its own. It decides whether customerId is
        ''' emitted, and it is set to True on read when customerId is present.
        ''' </summary>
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property publicHash() As String
            Get
                Return Me.publicHashField
            End Get
            Set
                Me.publicHashField = value
                Me.RaisePropertyChanged("publicHash")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property paymentMethodCode() As String
            Get
                Return Me.paymentMethodCodeField
            End Get
            Set
                Me.paymentMethodCodeField = value
                Me.RaisePropertyChanged("paymentMethodCode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property type() As String
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
                Me.RaisePropertyChanged("type")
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
        
        ''' <summary>
        ''' expiresAt is stored as text like createdAt, so no comparison or expiry check happens in
        ''' this class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property expiresAt() As String
            Get
                Return Me.expiresAtField
            End Get
            Set
                Me.expiresAtField = value
                Me.RaisePropertyChanged("expiresAt")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property gatewayToken() As String
            Get
                Return Me.gatewayTokenField
            End Get
            Set
                Me.gatewayTokenField = value
                Me.RaisePropertyChanged("gatewayToken")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property tokenDetails() As String
            Get
                Return Me.tokenDetailsField
            End Get
            Set
                Me.tokenDetailsField = value
                Me.RaisePropertyChanged("tokenDetails")
            End Set
        End Property
        
        ''' <summary>
        ''' Orders 9 and 10 place the two Boolean flags last in the token element. Reordering these
        ''' numbers changes the element sequence the other side expects.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property isActive() As Boolean
            Get
                Return Me.isActiveField
            End Get
            Set
                Me.isActiveField = value
                Me.RaisePropertyChanged("isActive")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property isVisible() As Boolean
            Get
                Return Me.isVisibleField
            End Get
            Set
                Me.isVisibleField = value
                Me.RaisePropertyChanged("isVisible")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same pattern as the other classes. Each class declares its own event and raiser instead
        ''' of sharing a base class, so any change here must be repeated in each class.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Links a payment to its stored token through one optional child element. A Nothing token
    ''' leaves the extension element empty.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.webstore.example/default/soap/default?services=salesOrderRepositoryV1")>  _
    Public Class SalesDataOrderPaymentExtensionInterface
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds a reference to the token object itself, so changes made to that token through
        ''' another reference are visible here too.
        ''' </summary>
        Private vaultPaymentTokenField As VaultDataPaymentTokenInterface
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property vaultPaymentToken() As VaultDataPaymentTokenInterface
            Get
                Return Me.vaultPaymentTokenField
            End Get
            Set
                ' Replacing the token raises PropertyChanged for vaultPaymentToken only. Changes
                ' to the token's own properties fire on the token's event, not on this container.
                Me.vaultPaymentTokenField = value
                Me.RaisePropertyChanged("vaultPaymentToken")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Fired only when the vaultPaymentToken reference is replaced. Subscribers who need
        ''' token-level changes must also attach to the token's own PropertyChanged.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
