' Defines three XML-serializable data classes for an order-repository SOAP service. The first is
' an order address, the second is an empty extension container, and the third is a shipping
' assignment that holds one shipping object, an array of order items and a stock id. Every
' property setter in the address and shipping-assignment classes stores its value and then raises
' PropertyChanged with the property's name, so bound listeners see each assignment. XmlSerializer
' writes and reads elements in the sequence fixed by their Order values, without a namespace
' prefix because each is marked Unqualified. Every Integer member is paired with an XmlIgnore'd
' Specified flag that decides whether its element appears, so callers must set both.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Magento2_salesOrderRepositoryV1
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=salesOrderRepositoryV1")>  _
    Public Class SalesDataOrderAddressInterface
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing field for addressType. Like every String field here, Nothing makes XmlSerializer
        ''' leave the element out rather than write it empty, because the element attributes keep
        ''' the default IsNullable of False.
        ''' </summary>
        Private addressTypeField As String
        
        Private cityField As String
        
        Private companyField As String
        
        Private countryIdField As String
        
        ''' <summary>
        ''' An Integer field cannot hold Nothing, so an unset value and a real zero look the same.
        ''' The companion Boolean below records which one this is.
        ''' </summary>
        Private customerAddressIdField As Integer
        
        ''' <summary>
        ''' Stays False until a caller sets it, or until XmlSerializer finds a customerAddressId
        ''' element while reading. While it is False the integer is skipped on output, even when it
        ''' is nonzero.
        ''' </summary>
        Private customerAddressIdFieldSpecified As Boolean
        
        Private customerIdField As Integer
        
        Private customerIdFieldSpecified As Boolean
        
        Private emailField As String
        
        Private entityIdField As Integer
        
        Private entityIdFieldSpecified As Boolean
        
        Private faxField As String
        
        Private firstnameField As String
        
        Private lastnameField As String
        
        Private middlenameField As String
        
        Private parentIdField As Integer
        
        Private parentIdFieldSpecified As Boolean
        
        Private postcodeField As String
        
        Private prefixField As String
        
        Private regionField As String
        
        Private regionCodeField As String
        
        Private regionIdField As Integer
        
        Private regionIdFieldSpecified As Boolean
        
        ''' <summary>
        ''' Unlike the scalar fields, the street lines are an array and are written inside a wrapper
        ''' element. See the street property for the layout.
        ''' </summary>
        Private streetField() As String
        
        Private suffixField As String
        
        Private telephoneField As String
        
        Private vatIdField As String
        
        ''' <summary>
        ''' vatIsValid and vatRequestSuccess are Integers, not Booleans, so they carry whatever
        ''' number arrives. Like the other Integers, they are written only when their Specified
        ''' flags are True.
        ''' </summary>
        Private vatIsValidField As Integer
        
        Private vatIsValidFieldSpecified As Boolean
        
        ''' <summary>
        ''' Held as text. Nothing in this class parses or checks it as a date, so the string passes
        ''' through exactly as received or assigned.
        ''' </summary>
        Private vatRequestDateField As String
        
        Private vatRequestIdField As String
        
        Private vatRequestSuccessField As Integer
        
        Private vatRequestSuccessFieldSpecified As Boolean
        
        ''' <summary>
        ''' Refers to a class with no data members. A set value is therefore written as an empty
        ''' extensionAttributes element, and Nothing omits the element.
        ''' </summary>
        Private extensionAttributesField As SalesDataOrderAddressExtensionInterface
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property addressType() As String
            Get
                ' Getters return the stored field directly, with no default substituted. A Nothing
                ' string or array therefore comes back as Nothing.
                Return Me.addressTypeField
            End Get
            Set
                ' The value is assigned first and the event is raised afterwards, so a handler
                ' that reads addressType already sees the new value. No comparison with the old
                ' value is made, so assigning the same string again still raises the event.
                Me.addressTypeField = value
                ' The literal must match the property name exactly, because listeners match on
                ' this string. If the property is renamed without updating the literal, listeners
                ' wait on a name that is never raised.
                Me.RaisePropertyChanged("addressType")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property city() As String
            Get
                Return Me.cityField
            End Get
            Set
                Me.cityField = value
                Me.RaisePropertyChanged("city")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property company() As String
            Get
                Return Me.companyField
            End Get
            Set
                Me.companyField = value
                Me.RaisePropertyChanged("company")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property countryId() As String
            Get
                Return Me.countryIdField
            End Get
            Set
                Me.countryIdField = value
                Me.RaisePropertyChanged("countryId")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property customerAddressId() As Integer
            Get
                ' Reading this value alone cannot tell a missing element from a real 0. Check
                ' customerAddressIdSpecified first.
                Return Me.customerAddressIdField
            End Get
            Set
                ' This setter does not touch customerAddressIdSpecified. For example, assigning 42
                ' while the flag is False still produces XML with no customerAddressId element.
                Me.customerAddressIdField = value
                Me.RaisePropertyChanged("customerAddressId")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property customerAddressIdSpecified() As Boolean
            Get
                ' XmlIgnore keeps this flag out of the XML itself. XmlSerializer pairs the
                ' Specified suffix with customerAddressId to decide whether that element is
                ' written, and sets the flag to True when reading finds the element.
                Return Me.customerAddressIdFieldSpecified
            End Get
            Set
                Me.customerAddressIdFieldSpecified = value
                Me.RaisePropertyChanged("customerAddressIdSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property customerId() As Integer
            Get
                ' customerId follows the same pairing. A response that lacks the element leaves 0
                ' here and customerIdSpecified False.
                Return Me.customerIdField
            End Get
            Set
                Me.customerIdField = value
                Me.RaisePropertyChanged("customerId")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property customerIdSpecified() As Boolean
            Get
                Return Me.customerIdFieldSpecified
            End Get
            Set
                ' Raises its own notification under the name customerIdSpecified. A listener that
                ' tracks both the value and whether it is sent must handle two separate events.
                Me.customerIdFieldSpecified = value
                Me.RaisePropertyChanged("customerIdSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property email() As String
            Get
                ' Stored exactly as given. No format check of the address text happens in this
                ' class.
                Return Me.emailField
            End Get
            Set
                Me.emailField = value
                Me.RaisePropertyChanged("email")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property entityId() As Integer
            Get
                Return Me.entityIdField
            End Get
            Set
                ' Assigning entityId for output must be followed by entityIdSpecified = True, or
                ' the id is silently dropped from the request.
                Me.entityIdField = value
                Me.RaisePropertyChanged("entityId")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property entityIdSpecified() As Boolean
            Get
                ' After reading, False here while entityId is 0 means the element was absent,
                ' which tells a missing id apart from a real id of 0.
                Return Me.entityIdFieldSpecified
            End Get
            Set
                Me.entityIdFieldSpecified = value
                Me.RaisePropertyChanged("entityIdSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property fax() As String
            Get
                Return Me.faxField
            End Get
            Set
                Me.faxField = value
                Me.RaisePropertyChanged("fax")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property firstname() As String
            Get
                Return Me.firstnameField
            End Get
            Set
                Me.firstnameField = value
                Me.RaisePropertyChanged("firstname")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property lastname() As String
            Get
                Return Me.lastnameField
            End Get
            Set
                Me.lastnameField = value
                Me.RaisePropertyChanged("lastname")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property middlename() As String
            Get
                Return Me.middlenameField
            End Get
            Set
                Me.middlenameField = value
                Me.RaisePropertyChanged("middlename")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property parentId() As Integer
            Get
                Return Me.parentIdField
            End Get
            Set
                ' parentId uses the same rule: set parentIdSpecified to True as well, or the value
                ' never reaches the XML.
                Me.parentIdField = value
                Me.RaisePropertyChanged("parentId")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property postcode() As String
            Get
                Return Me.postcodeField
            End Get
            Set
                Me.postcodeField = value
                Me.RaisePropertyChanged("postcode")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property prefix() As String
            Get
                Return Me.prefixField
            End Get
            Set
                Me.prefixField = value
                Me.RaisePropertyChanged("prefix")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property region() As String
            Get
                Return Me.regionField
            End Get
            Set
                ' region, regionCode and regionId are stored independently. Setting one does not
                ' clear or update the others, so keeping them consistent is up to the caller.
                Me.regionField = value
                Me.RaisePropertyChanged("region")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property regionCode() As String
            Get
                Return Me.regionCodeField
            End Get
            Set
                Me.regionCodeField = value
                Me.RaisePropertyChanged("regionCode")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property regionId() As Integer
            Get
                Return Me.regionIdField
            End Get
            Set
                ' Changing regionId does not change regionIdSpecified, so an edited id is written
                ' only if the flag is already True or is set too.
                Me.regionIdField = value
                Me.RaisePropertyChanged("regionId")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property regionIdSpecified() As Boolean
            Get
                Return Me.regionIdFieldSpecified
            End Get
            Set
                Me.regionIdFieldSpecified = value
                Me.RaisePropertyChanged("regionIdSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18),  _
         System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
        Public Property street() As String()
            Get
                ' Serialized as a street element with one item child per entry, in array order.
                ' For example, {"1 Main St", "Suite 4"} becomes two item elements. A Nothing array
                ' omits street entirely, while an empty array writes a street element with no
                ' children.
                Return Me.streetField
            End Get
            Set
                ' The array reference is stored as given. If the caller later edits its elements,
                ' this object's street changes without raising PropertyChanged; only assigning a
                ' new array raises the event.
                Me.streetField = value
                Me.RaisePropertyChanged("street")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property suffix() As String
            Get
                Return Me.suffixField
            End Get
            Set
                Me.suffixField = value
                Me.RaisePropertyChanged("suffix")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property telephone() As String
            Get
                Return Me.telephoneField
            End Get
            Set
                Me.telephoneField = value
                Me.RaisePropertyChanged("telephone")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property vatId() As String
            Get
                Return Me.vatIdField
            End Get
            Set
                Me.vatIdField = value
                Me.RaisePropertyChanged("vatId")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property vatIsValid() As Integer
            Get
                Return Me.vatIsValidField
            End Get
            Set
                ' Holds whatever integer the caller or the response supplies. The class does not
                ' restrict the range, so any Integer value is kept as is.
                Me.vatIsValidField = value
                Me.RaisePropertyChanged("vatIsValid")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property vatIsValidSpecified() As Boolean
            Get
                Return Me.vatIsValidFieldSpecified
            End Get
            Set
                ' Must be True for vatIsValid to appear in the XML. Clearing it removes the
                ' element on output but leaves the stored integer unchanged.
                Me.vatIsValidFieldSpecified = value
                Me.RaisePropertyChanged("vatIsValidSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)>  _
        Public Property vatRequestDate() As String
            Get
                Return Me.vatRequestDateField
            End Get
            Set
                ' Assigning a differently formatted string changes only the text sent. No
                ' conversion or validation occurs before serialization.
                Me.vatRequestDateField = value
                Me.RaisePropertyChanged("vatRequestDate")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)>  _
        Public Property vatRequestId() As String
            Get
                Return Me.vatRequestIdField
            End Get
            Set
                Me.vatRequestIdField = value
                Me.RaisePropertyChanged("vatRequestId")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=25)>  _
        Public Property vatRequestSuccess() As Integer
            Get
                Return Me.vatRequestSuccessField
            End Get
            Set
                ' The same Specified pairing applies: vatRequestSuccess is written only while
                ' vatRequestSuccessSpecified is True.
                Me.vatRequestSuccessField = value
                Me.RaisePropertyChanged("vatRequestSuccess")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property vatRequestSuccessSpecified() As Boolean
            Get
                Return Me.vatRequestSuccessFieldSpecified
            End Get
            Set
                Me.vatRequestSuccessFieldSpecified = value
                Me.RaisePropertyChanged("vatRequestSuccessSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=26)>  _
        Public Property extensionAttributes() As SalesDataOrderAddressExtensionInterface
            Get
                Return Me.extensionAttributesField
            End Get
            Set
                ' The event fires only when the extensionAttributes reference is replaced. Changes
                ' made inside the referenced object do not raise PropertyChanged on this address.
                Me.extensionAttributesField = value
                Me.RaisePropertyChanged("extensionAttributes")
            End Set
        End Property
        
        ''' <summary>
        ''' Satisfies INotifyPropertyChanged. Every setter in this class routes through
        ''' RaisePropertyChanged to fire it, with this instance as the sender.
        ''' </summary>
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so a derived class can raise the same event for properties it adds, passing
        ''' its own property names.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached. Objects that XmlSerializer
            ' creates while reading have no subscribers yet, so the setter calls made while
            ' filling them raise no visible events.
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=salesOrderRepositoryV1")>  _
    Public Class SalesDataOrderAddressExtensionInterface
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Declares no properties, so an instance serializes to an empty element. Any child
        ''' elements that arrive have no member to fill and are not kept on the object.
        ''' </summary>
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' A derived class can call this to raise PropertyChanged with the names of properties it
        ''' adds.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=salesOrderRepositoryV1")>  _
    Public Class SalesDataShippingAssignmentInterface
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Groups one shipping object with the order items it covers, plus a stock id and an
        ''' extension container. The Order values 0 to 3 fix that element sequence in the XML.
        ''' </summary>
        Private shippingField As SalesDataShippingInterface
        
        ''' <summary>
        ''' Holds references to item objects rather than copies. Replacing the array raises the
        ''' items notification, but changing one item's own properties does not raise it here.
        ''' </summary>
        Private itemsField() As SalesDataOrderItemInterface
        
        ''' <summary>
        ''' stockId follows the same rule as the address integers: while stockIdSpecified is False,
        ''' the value is omitted even if it was assigned.
        ''' </summary>
        Private stockIdField As Integer
        
        Private stockIdFieldSpecified As Boolean
        
        Private extensionAttributesField As SalesDataShippingAssignmentExtensionInterface
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property shipping() As SalesDataShippingInterface
            Get
                Return Me.shippingField
            End Get
            Set
                ' Replacing shipping raises the shipping notification once. The previous shipping
                ' object is simply dropped from this assignment.
                Me.shippingField = value
                Me.RaisePropertyChanged("shipping")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1),  _
         System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
        Public Property items() As SalesDataOrderItemInterface()
            Get
                ' Serialized like street: an items wrapper with one item child per array entry. A
                ' Nothing array omits the wrapper altogether.
                Return Me.itemsField
            End Get
            Set
                Me.itemsField = value
                Me.RaisePropertyChanged("items")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property stockId() As Integer
            Get
                Return Me.stockIdField
            End Get
            Set
                Me.stockIdField = value
                ' Assigning stockId alone does not make it appear in the XML. Set stockIdSpecified
                ' to True as well.
                Me.RaisePropertyChanged("stockId")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property stockIdSpecified() As Boolean
            Get
                Return Me.stockIdFieldSpecified
            End Get
            Set
                Me.stockIdFieldSpecified = value
                Me.RaisePropertyChanged("stockIdSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property extensionAttributes() As SalesDataShippingAssignmentExtensionInterface
            Get
                Return Me.extensionAttributesField
            End Get
            Set
                ' Refers to an extension class separate from the address one, so the two extension
                ' objects cannot be swapped between classes.
                Me.extensionAttributesField = value
                Me.RaisePropertyChanged("extensionAttributes")
            End Set
        End Property
        
        ''' <summary>
        ''' Declared the same way as in the address class; all five setters in this class raise it
        ''' through RaisePropertyChanged.
        ''' </summary>
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The sender is this assignment instance, and the event args carry the literal
            ' property name passed by the setter.
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
