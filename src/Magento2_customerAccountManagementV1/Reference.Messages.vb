Option Strict On
Option Explicit On


Namespace Magento2_customerAccountManagementV1
    
    '''<remarks/>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     Global.System.SerializableAttribute(),  _
     Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://webstore.example/default/soap/default?services=customerAccountManagementV1")>  _
    Public Class FrameworkDataVideoContentInterface
        Implements Global.System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Carries one video entry as six plain strings. Nothing here parses or checks the URL or
        ''' the metadata, so the caller does any of that. XML namespace strings are matched as exact
        ''' text, so the namespace on this class has to keep its "?services=" part exactly as the
        ''' service sends it.
        ''' </summary>
        Private mediaTypeField As String
        
        ''' <summary>
        ''' The Order values 0 to 5 fix the sequence in which XmlSerializer writes and expects these
        ''' elements. Once one member carries an Order, XmlSerializer requires one on every
        ''' serialized member of the class, so a new property needs an explicit Order, usually the
        ''' next free number.
        ''' </summary>
        Private videoProviderField As String
        
        ''' <summary>
        ''' Form Unqualified writes each child element with no namespace. Only the enclosing element
        ''' carries the service namespace, and that is what the reply is read against.
        ''' </summary>
        Private videoUrlField As String
        
        ''' <summary>
        ''' Title text, written as the videoTitle element at Order 3. Nothing leaves the element out
        ''' when writing, an empty string writes an empty element, and a reply without the element
        ''' leaves this field Nothing.
        ''' </summary>
        Private videoTitleField As String
        
        ''' <summary>
        ''' Description text for Order 4. XmlSerializer escapes characters such as &lt; and &amp;
        ''' when writing and restores them when reading, so this field always holds the plain text
        ''' and callers must not escape it themselves.
        ''' </summary>
        Private videoDescriptionField As String
        
        ''' <summary>
        ''' Metadata is one opaque string at Order 5, the last element. Structured text placed here,
        ''' such as JSON or XML, still travels as escaped character data inside a single element,
        ''' and reading returns that same text rather than child objects.
        ''' </summary>
        Private videoMetadataField As String
        
        '''<remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property mediaType() As String
            Get
                ' Returns the stored reference with no default put in its place, so a value that
                ' was never set, or that was absent from a reply, reads back as Nothing and
                ' callers have to allow for that.
                Return Me.mediaTypeField
            End Get
            Set
                ' The field is assigned before the event fires, so a handler that reads the
                ' property back sees the new value.
                Me.mediaTypeField = value
                ' This is raised on every set, even when the new value equals the old one. It is
                ' also raised while XmlSerializer fills the object from a reply, because the
                ' serializer assigns through these public setters.
                Me.RaisePropertyChanged("mediaType")
            End Set
        End Property
        
        '''<remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property videoProvider() As String
            Get
                ' The provider is returned as plain text. Nothing in this class relates it to
                ' videoUrl, so the two can hold values that do not belong together without any
                ' complaint here.
                Return Me.videoProviderField
            End Get
            Set
                Me.videoProviderField = value
                ' The field is written first, so an exception thrown by a PropertyChanged handler
                ' leaves this setter with the new provider already stored. The caller sees the
                ' failure, but the change is not rolled back.
                Me.RaisePropertyChanged("videoProvider")
            End Set
        End Property
        
        '''<remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property videoUrl() As String
            Get
                ' The URL stays a String and is never turned into a Uri, so a malformed address is
                ' stored, serialized and returned unchanged, and only fails where some caller
                ' parses it.
                Return Me.videoUrlField
            End Get
            Set
                ' Assigning Nothing clears the URL and still raises the event. The next time the
                ' object is written, the videoUrl element is left out.
                Me.videoUrlField = value
                ' Handlers run synchronously on the thread that called the setter, in the order
                ' they were attached, and the assignment statement does not return until all of
                ' them have finished.
                Me.RaisePropertyChanged("videoUrl")
            End Set
        End Property
        
        '''<remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property videoTitle() As String
            Get
                ' Gives back whatever text the last set or the last deserialized reply left here.
                ' There is no trimming or whitespace normalizing on the way out.
                Return Me.videoTitleField
            End Get
            Set
                Me.videoTitleField = value
                ' Each raise builds a fresh PropertyChangedEventArgs that carries only the name
                ' "videoTitle". A handler that needs the value reads it back through the property.
                Me.RaisePropertyChanged("videoTitle")
            End Set
        End Property
        
        '''<remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property videoDescription() As String
            Get
                ' The description is returned whole. The class puts no length limit on it, so text
                ' of any size that a reply carried is kept in memory as is.
                Return Me.videoDescriptionField
            End Get
            Set
                Me.videoDescriptionField = value
                Me.RaisePropertyChanged("videoDescription")
            End Set
        End Property
        
        '''<remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property videoMetadata() As String
            Get
                Return Me.videoMetadataField
            End Get
            Set
                ' Setting the metadata leaves the other five fields untouched. Each property of
                ' this class changes only its own field and raises only its own name.
                Me.videoMetadataField = value
                Me.RaisePropertyChanged("videoMetadata")
            End Set
        End Property
        
        ''' <summary>
        ''' With no handlers attached, RaiseEvent does nothing, so these objects can be created and
        ''' serialized without any listener.
        ''' </summary>
        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Property names arrive here as string literals. If a property is renamed and its literal
        ''' is not, bound controls go on listening for the old name and stop updating.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Each class in this file declares its own PropertyChanged event and its own copy of
            ' this helper, with no shared base, so a change to how notification works has to be
            ' repeated in every class.
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     Global.System.SerializableAttribute(),  _
     Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://webstore.example/default/soap/default?services=customerAccountManagementV1")>  _
    Public Class WrappedError
        Implements Global.System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the detail of an error reported by the service: a message text followed by its
        ''' parameter list, in that order.
        ''' </summary>
        Private messageField As String
        
        ''' <summary>
        ''' The array is wrapped in a "parameters" element, with one "item" element per entry. A
        ''' null array writes no element, and an empty array writes an empty wrapper. When the
        ''' element is absent from a reply, the property stays Nothing rather than becoming an empty
        ''' array, so callers must check for Nothing before looping.
        ''' </summary>
        Private parametersField() As GenericFaultParameter
        
        '''<remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property message() As String
            Get
                ' Returns the message text exactly as read from the Order 0 element. Nothing here
                ' puts the parameter values into it, so a caller that wants one combined text must
                ' join the two itself.
                Return Me.messageField
            End Get
            Set
                Me.messageField = value
                Me.RaisePropertyChanged("message")
            End Set
        End Property
        
        '''<remarks/>
        <Global.System.Xml.Serialization.XmlArrayAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1),  _
         Global.System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
        Public Property parameters() As GenericFaultParameter()
            Get
                ' IsNullable false on the item attribute means a Nothing entry inside the array
                ' produces no item element. Writing an array of three with one Nothing entry
                ' writes two items, and reading that back gives an array of two.
                Return Me.parametersField
            End Get
            Set
                ' The array reference is stored as given. Changing its elements later raises no
                ' PropertyChanged; only assigning a new array does.
                Me.parametersField = value
                ' Handlers learn only that the whole array was replaced. They receive neither the
                ' old array nor which entries differ.
                Me.RaisePropertyChanged("parameters")
            End Set
        End Property
        
        ''' <summary>
        ''' Implements ties this event to INotifyPropertyChanged.PropertyChanged, so code that holds
        ''' a WrappedError only through that interface can still subscribe.
        ''' </summary>
        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' This is Protected because in Visual Basic only the declaring class can use RaiseEvent on
        ''' its own event. A derived class that adds properties calls this helper to notify for
        ''' them.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     Global.System.SerializableAttribute(),  _
     Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://webstore.example/default/soap/default?services=customerAccountManagementV1")>  _
    Public Class CustomerAccountManagementV1CreateAccountRequest
        Implements Global.System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This is the body for creating an account: customer, then password, then redirectUrl. A
        ''' customer left as Nothing is left out of the message entirely instead of being sent as an
        ''' empty element.
        ''' </summary>
        Private customerField As CustomerDataCustomerInterface
        
        ''' <summary>
        ''' The password is an ordinary string and is written as element text at position 1 of the
        ''' request body. The change notification carries only the property name, never the value.
        ''' </summary>
        Private passwordField As String
        
        ''' <summary>
        ''' Leaving this Nothing omits the redirectUrl element altogether, which is different from
        ''' sending an empty string.
        ''' </summary>
        Private redirectUrlField As String
        
        '''<remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property customer() As CustomerDataCustomerInterface
            Get
                ' Returns the customer object itself. Edits made through that reference change
                ' what this request will send, but they raise no customer notification here, since
                ' only assigning a different object goes through the setter.
                Return Me.customerField
            End Get
            Set
                ' Replacing the customer neither detaches from the old object nor attaches to the
                ' new one. This request never listens to the customer's own events.
                Me.customerField = value
                Me.RaisePropertyChanged("customer")
            End Set
        End Property
        
        '''<remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property password() As String
            Get
                Return Me.passwordField
            End Get
            Set
                Me.passwordField = value
                Me.RaisePropertyChanged("password")
            End Set
        End Property
        
        '''<remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property redirectUrl() As String
            Get
                ' The redirect address stays a String. It is not parsed or checked here, so any
                ' text, including a relative path, is sent exactly as given.
                Return Me.redirectUrlField
            End Get
            Set
                Me.redirectUrlField = value
                ' This is raised even when redirectUrl is set to Nothing, which is the assignment
                ' that drops the element from the next request.
                Me.RaisePropertyChanged("redirectUrl")
            End Set
        End Property
        
        ''' <summary>
        ''' The event keeps a reference to every handler's target, so listeners stay reachable for
        ''' as long as this request object is. Detach handlers when the request should outlive them.
        ''' </summary>
        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Accepts any string, including Nothing or an empty string. Listeners such as WPF bindings
        ''' read an empty or null name as a change to all properties.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced),  _
     Global.System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class customerAccountManagementV1CreateAccountRequest1
        
        ''' <summary>
        ''' IsWrapped false puts this single member straight inside the SOAP body, with no operation
        ''' element around it. The body element therefore takes its name from this field and its
        ''' namespace from the attribute. Renaming the field changes the element on the wire, and
        ''' the service will no longer recognise the request. The "1" suffix on the class exists
        ''' because Visual Basic identifiers ignore case, so without it this class would collide
        ''' with the data class of the same spelling.
        ''' </summary>
        <Global.System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://webstore.example/default/soap/default?services=customerAccountManagementV1", Order:=0)>  _
        Public customerAccountManagementV1CreateAccountRequest As CustomerAccountManagementV1CreateAccountRequest
        
        '''<remarks/>
        Public Sub New()
            ' WCF needs this parameterless constructor to create the message object when it reads
            ' a message, so it must stay public.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal customerAccountManagementV1CreateAccountRequest As CustomerAccountManagementV1CreateAccountRequest)
            ' MyBase.New runs Object's constructor before the field assignment below. Visual Basic
            ' would insert the same call if it were left out, so it changes nothing about the
            ' order of initialization.
            MyBase.New
            ' Me. is required because the parameter has the same name as the field. Without it,
            ' the parameter would be assigned to itself and the field would stay Nothing. Only the
            ' reference is stored, so later edits to the request object show up in the message.
            Me.customerAccountManagementV1CreateAccountRequest = customerAccountManagementV1CreateAccountRequest
        End Sub
    End Class
    
    '''<remarks/>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced),  _
     Global.System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class customerAccountManagementV1CreateAccountResponse1
        
        ''' <summary>
        ''' The reply body element is matched by this field name and namespace in the same way as
        ''' the request. The caller unwraps this field to reach the returned data.
        ''' </summary>
        <Global.System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://webstore.example/default/soap/default?services=customerAccountManagementV1", Order:=0)>  _
        Public customerAccountManagementV1CreateAccountResponse As CustomerAccountManagementV1CreateAccountResponse
        
        '''<remarks/>
        Public Sub New()
            ' This constructor leaves the response body field Nothing until something assigns it,
            ' so reading the field straight after construction gives Nothing.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal customerAccountManagementV1CreateAccountResponse As CustomerAccountManagementV1CreateAccountResponse)
            MyBase.New
            ' The constructor does no check, so a Nothing argument is accepted and simply leaves
            ' the body field empty.
            Me.customerAccountManagementV1CreateAccountResponse = customerAccountManagementV1CreateAccountResponse
        End Sub
    End Class
    
    '''<remarks/>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced),  _
     Global.System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class customerAccountManagementV1ActivateByIdRequest1
        
        ''' <summary>
        ''' Activating by id has its own message pair, separate from plain Activate. The body
        ''' element names differ, so one request type cannot stand in for the other.
        ''' </summary>
        <Global.System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://webstore.example/default/soap/default?services=customerAccountManagementV1", Order:=0)>  _
        Public customerAccountManagementV1ActivateByIdRequest As CustomerAccountManagementV1ActivateByIdRequest
        
        '''<remarks/>
        Public Sub New()
            ' Leaves the activate-by-id body Nothing. The public field can be assigned afterwards,
            ' as an alternative to the constructor that takes the request.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal customerAccountManagementV1ActivateByIdRequest As CustomerAccountManagementV1ActivateByIdRequest)
            MyBase.New
            Me.customerAccountManagementV1ActivateByIdRequest = customerAccountManagementV1ActivateByIdRequest
        End Sub
    End Class
    
    '''<remarks/>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced),  _
     Global.System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class customerAccountManagementV1ActivateByIdResponse1
        
        ''' <summary>
        ''' Body members may be fields as well as properties. This one is a plain public field, so
        ''' assigning it raises no notification, unlike the data classes that it carries.
        ''' </summary>
        <Global.System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://webstore.example/default/soap/default?services=customerAccountManagementV1", Order:=0)>  _
        Public customerAccountManagementV1ActivateByIdResponse As CustomerAccountManagementV1ActivateByIdResponse
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal customerAccountManagementV1ActivateByIdResponse As CustomerAccountManagementV1ActivateByIdResponse)
            MyBase.New
            ' Stores the activate-by-id reply as given. The wrapper has no state of its own beyond
            ' this single field.
            Me.customerAccountManagementV1ActivateByIdResponse = customerAccountManagementV1ActivateByIdResponse
        End Sub
    End Class
    
    '''<remarks/>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced),  _
     Global.System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class customerAccountManagementV1ActivateRequest1
        
        ''' <summary>
        ''' Same single-member, unwrapped layout as the create-account request. Only the field name
        ''' decides which operation body the service receives.
        ''' </summary>
        <Global.System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://webstore.example/default/soap/default?services=customerAccountManagementV1", Order:=0)>  _
        Public customerAccountManagementV1ActivateRequest As CustomerAccountManagementV1ActivateRequest
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal customerAccountManagementV1ActivateRequest As CustomerAccountManagementV1ActivateRequest)
            MyBase.New
            Me.customerAccountManagementV1ActivateRequest = customerAccountManagementV1ActivateRequest
        End Sub
    End Class
    
    '''<remarks/>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced),  _
     Global.System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class customerAccountManagementV1ActivateResponse1
        
        ''' <summary>
        ''' The field can be filled either through the constructor that takes a reply object or by
        ''' direct assignment. Both end with the same reference held here.
        ''' </summary>
        <Global.System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://webstore.example/default/soap/default?services=customerAccountManagementV1", Order:=0)>  _
        Public customerAccountManagementV1ActivateResponse As CustomerAccountManagementV1ActivateResponse
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal customerAccountManagementV1ActivateResponse As CustomerAccountManagementV1ActivateResponse)
            MyBase.New
            Me.customerAccountManagementV1ActivateResponse = customerAccountManagementV1ActivateResponse
        End Sub
    End Class
    
    '''<remarks/>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced),  _
     Global.System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class customerAccountManagementV1ChangePasswordByIdRequest1
        
        ''' <summary>
        ''' Changing a password by id follows the same unwrapped layout. The field name is the body
        ''' element name the service matches.
        ''' </summary>
        <Global.System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://webstore.example/default/soap/default?services=customerAccountManagementV1", Order:=0)>  _
        Public customerAccountManagementV1ChangePasswordByIdRequest As CustomerAccountManagementV1ChangePasswordByIdRequest
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal customerAccountManagementV1ChangePasswordByIdRequest As CustomerAccountManagementV1ChangePasswordByIdRequest)
            MyBase.New
            Me.customerAccountManagementV1ChangePasswordByIdRequest = customerAccountManagementV1ChangePasswordByIdRequest
        End Sub
    End Class
    
    '''<remarks/>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced),  _
     Global.System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class customerAccountManagementV1ChangePasswordByIdResponse1
        
        ''' <summary>
        ''' With one member at Order 0, the reply body declared here holds exactly one element,
        ''' named after this field.
        ''' </summary>
        <Global.System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://webstore.example/default/soap/default?services=customerAccountManagementV1", Order:=0)>  _
        Public customerAccountManagementV1ChangePasswordByIdResponse As CustomerAccountManagementV1ChangePasswordByIdResponse
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal customerAccountManagementV1ChangePasswordByIdResponse As CustomerAccountManagementV1ChangePasswordByIdResponse)
            MyBase.New
            Me.customerAccountManagementV1ChangePasswordByIdResponse = customerAccountManagementV1ChangePasswordByIdResponse
        End Sub
    End Class
    
    '''<remarks/>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced),  _
     Global.System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class customerAccountManagementV1ValidateResetPasswordLinkTokenRequest1
        
        ''' <summary>
        ''' Token validation sends one unwrapped body element named after this field, in the service
        ''' namespace.
        ''' </summary>
        <Global.System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://webstore.example/default/soap/default?services=customerAccountManagementV1", Order:=0)>  _
        Public customerAccountManagementV1ValidateResetPasswordLinkTokenRequest As CustomerAccountManagementV1ValidateResetPasswordLinkTokenRequest
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal customerAccountManagementV1ValidateResetPasswordLinkTokenRequest As CustomerAccountManagementV1ValidateResetPasswordLinkTokenRequest)
            MyBase.New
            Me.customerAccountManagementV1ValidateResetPasswordLinkTokenRequest = customerAccountManagementV1ValidateResetPasswordLinkTokenRequest
        End Sub
    End Class
    
    '''<remarks/>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced),  _
     Global.System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class customerAccountManagementV1ValidateResetPasswordLinkTokenResponse1
        
        ''' <summary>
        ''' Order 0 only ranks this member against other body members. With a single member it fixes
        ''' nothing beyond its being first.
        ''' </summary>
        <Global.System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://webstore.example/default/soap/default?services=customerAccountManagementV1", Order:=0)>  _
        Public customerAccountManagementV1ValidateResetPasswordLinkTokenResponse As CustomerAccountManagementV1ValidateResetPasswordLinkTokenResponse
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal customerAccountManagementV1ValidateResetPasswordLinkTokenResponse As CustomerAccountManagementV1ValidateResetPasswordLinkTokenResponse)
            MyBase.New
            Me.customerAccountManagementV1ValidateResetPasswordLinkTokenResponse = customerAccountManagementV1ValidateResetPasswordLinkTokenResponse
        End Sub
    End Class
    
    '''<remarks/>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced),  _
     Global.System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class customerAccountManagementV1InitiatePasswordResetRequest1
        
        ''' <summary>
        ''' Starting a password reset uses the same pattern. The wrapper only places the request
        ''' object directly in the SOAP body.
        ''' </summary>
        <Global.System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://webstore.example/default/soap/default?services=customerAccountManagementV1", Order:=0)>  _
        Public customerAccountManagementV1InitiatePasswordResetRequest As CustomerAccountManagementV1InitiatePasswordResetRequest
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal customerAccountManagementV1InitiatePasswordResetRequest As CustomerAccountManagementV1InitiatePasswordResetRequest)
            MyBase.New
            ' A reference to the reset request is stored, not a copy, so several wrappers built
            ' from one request object all share it.
            Me.customerAccountManagementV1InitiatePasswordResetRequest = customerAccountManagementV1InitiatePasswordResetRequest
        End Sub
    End Class
    
    '''<remarks/>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced),  _
     Global.System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class customerAccountManagementV1InitiatePasswordResetResponse1
        
        <Global.System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://webstore.example/default/soap/default?services=customerAccountManagementV1", Order:=0)>  _
        Public customerAccountManagementV1InitiatePasswordResetResponse As CustomerAccountManagementV1InitiatePasswordResetResponse
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal customerAccountManagementV1InitiatePasswordResetResponse As CustomerAccountManagementV1InitiatePasswordResetResponse)
            MyBase.New
            Me.customerAccountManagementV1InitiatePasswordResetResponse = customerAccountManagementV1InitiatePasswordResetResponse
        End Sub
    End Class
    
    '''<remarks/>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced),  _
     Global.System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class customerAccountManagementV1GetConfirmationStatusRequest1
        
        ''' <summary>
        ''' Checking confirmation status sends one body element named after this field. Its
        ''' namespace must stay identical to the one on the data types.
        ''' </summary>
        <Global.System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://webstore.example/default/soap/default?services=customerAccountManagementV1", Order:=0)>  _
        Public customerAccountManagementV1GetConfirmationStatusRequest As CustomerAccountManagementV1GetConfirmationStatusRequest
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal customerAccountManagementV1GetConfirmationStatusRequest As CustomerAccountManagementV1GetConfirmationStatusRequest)
            MyBase.New
            Me.customerAccountManagementV1GetConfirmationStatusRequest = customerAccountManagementV1GetConfirmationStatusRequest
        End Sub
    End Class
    
    '''<remarks/>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced),  _
     Global.System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class customerAccountManagementV1GetConfirmationStatusResponse1
        
        <Global.System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://webstore.example/default/soap/default?services=customerAccountManagementV1", Order:=0)>  _
        Public customerAccountManagementV1GetConfirmationStatusResponse As CustomerAccountManagementV1GetConfirmationStatusResponse
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal customerAccountManagementV1GetConfirmationStatusResponse As CustomerAccountManagementV1GetConfirmationStatusResponse)
            MyBase.New
            Me.customerAccountManagementV1GetConfirmationStatusResponse = customerAccountManagementV1GetConfirmationStatusResponse
        End Sub
    End Class
    
    '''<remarks/>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced),  _
     Global.System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class customerAccountManagementV1ResendConfirmationRequest1
        
        ''' <summary>
        ''' Resending a confirmation follows the same unwrapped layout, with a single body member at
        ''' Order 0.
        ''' </summary>
        <Global.System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://webstore.example/default/soap/default?services=customerAccountManagementV1", Order:=0)>  _
        Public customerAccountManagementV1ResendConfirmationRequest As CustomerAccountManagementV1ResendConfirmationRequest
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal customerAccountManagementV1ResendConfirmationRequest As CustomerAccountManagementV1ResendConfirmationRequest)
            MyBase.New
            Me.customerAccountManagementV1ResendConfirmationRequest = customerAccountManagementV1ResendConfirmationRequest
        End Sub
    End Class
    
    '''<remarks/>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced),  _
     Global.System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class customerAccountManagementV1ResendConfirmationResponse1
        
        ''' <summary>
        ''' Like every wrapper in this file, this class has no behaviour beyond holding this field.
        ''' All message content comes from the object assigned here.
        ''' </summary>
        <Global.System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://webstore.example/default/soap/default?services=customerAccountManagementV1", Order:=0)>  _
        Public customerAccountManagementV1ResendConfirmationResponse As CustomerAccountManagementV1ResendConfirmationResponse
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal customerAccountManagementV1ResendConfirmationResponse As CustomerAccountManagementV1ResendConfirmationResponse)
            MyBase.New
            Me.customerAccountManagementV1ResendConfirmationResponse = customerAccountManagementV1ResendConfirmationResponse
        End Sub
    End Class
    
    '''<remarks/>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced),  _
     Global.System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class customerAccountManagementV1ValidateRequest1
        
        ''' <summary>
        ''' Customer validation follows the same rules. If a second body member were added, it would
        ''' need its own Order and would appear as a sibling element directly under the SOAP body.
        ''' </summary>
        <Global.System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://webstore.example/default/soap/default?services=customerAccountManagementV1", Order:=0)>  _
        Public customerAccountManagementV1ValidateRequest As CustomerAccountManagementV1ValidateRequest
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal customerAccountManagementV1ValidateRequest As CustomerAccountManagementV1ValidateRequest)
            MyBase.New
            ' The validation request is stored by reference. The wrapper does not check that it is
            ' something other than Nothing.
            Me.customerAccountManagementV1ValidateRequest = customerAccountManagementV1ValidateRequest
        End Sub
    End Class

    ''' <summary>
    ''' XmlSerializer skips child elements it has no member for instead of failing, so any such
    ''' elements a reply carries for this type are read without error and then dropped.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=customerAccountManagementV1")> _
    Public Class CatalogDataProductAttributeMediaGalleryEntryInterface
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' There are no property setters in this class, so nothing inside it raises this event. It
        ''' fires only when a derived class calls RaisePropertyChanged.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' This is the type of the body field in customerAccountManagementV1ActivateByIdRequest1. The
    ''' element written for it takes its name from that wrapper's field, not from this class name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=customerAccountManagementV1")> _
    Public Class CustomerAccountManagementV1ActivateByIdRequest
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' The event belongs to each instance. A handler attached to one request object hears
        ''' nothing from any other instance of this class.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' DesignerCategory("code") makes Visual Studio open this type in the code editor instead of
    ''' trying to show it in a component designer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=customerAccountManagementV1")> _
    Public Class CustomerAccountManagementV1ActivateByIdResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' An exception from any handler propagates out of this call, and handlers attached after
        ''' the failing one do not run for that raise.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' This is the type of the body field in customerAccountManagementV1ActivateRequest1, which is
    ''' a separate message from the activate-by-id one.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=customerAccountManagementV1")> _
    Public Class CustomerAccountManagementV1ActivateRequest
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Attaching the same handler twice makes it run twice for each raise. Removing it once
        ''' leaves one copy still attached.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Every class already derives from Object, so the Inherits line below only makes that base
    ''' explicit and changes nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=customerAccountManagementV1")> _
    Public Class CustomerAccountManagementV1ActivateResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' propertyName is passed on unchecked. A name that matches no property of this class still
        ''' raises the event with that name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' This is the type of the body field in customerAccountManagementV1ChangePasswordByIdRequest1,
    ''' and that wrapper's field name becomes the element on the wire.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=customerAccountManagementV1")> _
    Public Class CustomerAccountManagementV1ChangePasswordByIdRequest
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Removing a handler that was never attached does nothing and raises no error.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' DebuggerStepThrough makes the debugger step over members of this type rather than into them
    ''' when stepping through calling code.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=customerAccountManagementV1")> _
    Public Class CustomerAccountManagementV1ChangePasswordByIdResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' The class does no locking and no thread switching. Handlers run on whichever thread
        ''' calls this helper, which is the thread that called the setter.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' This type is held by customerAccountManagementV1CreateAccountResponse1, whose field name,
    ''' not this class name, becomes the reply body element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=customerAccountManagementV1")> _
    Public Class CustomerAccountManagementV1CreateAccountResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Subscribers attach with AddHandler, or by holding the object in a WithEvents variable
        ''' and using Handles.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' This is the type of the body field in
    ''' customerAccountManagementV1GetConfirmationStatusRequest1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=customerAccountManagementV1")> _
    Public Class CustomerAccountManagementV1GetConfirmationStatusRequest
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' A new PropertyChangedEventArgs is created on every call, even when no handler is
        ''' attached.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' This is the type of the body field in
    ''' customerAccountManagementV1GetDefaultBillingAddressRequest1, declared further down in this
    ''' file.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=customerAccountManagementV1")> _
    Public Class CustomerAccountManagementV1GetDefaultBillingAddressRequest
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Kept Protected, so outside code cannot raise change notifications on this object; only
        ''' this class or a class derived from it can.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' This is the type carried by customerAccountManagementV1GetDefaultBillingAddressResponse1.
    ''' Extra child elements in the reply are skipped by XmlSerializer instead of causing a read
    ''' failure.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=customerAccountManagementV1")> _
    Public Class CustomerAccountManagementV1GetDefaultBillingAddressResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' This is the type of the body field in
    ''' customerAccountManagementV1GetDefaultShippingAddressRequest1, which is a separate message
    ''' from the billing-address one.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=customerAccountManagementV1")> _
    Public Class CustomerAccountManagementV1GetDefaultShippingAddressRequest
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' An empty or Nothing name is passed through as well. Listeners that follow the common
        ''' convention treat it as a change to every property.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Serializable lets runtime serializers that copy fields handle this type. XmlSerializer
    ''' ignores the attribute and works only from public fields and read-write properties.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=customerAccountManagementV1")> _
    Public Class CustomerAccountManagementV1GetDefaultShippingAddressResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' This is the type of the body field in
    ''' customerAccountManagementV1InitiatePasswordResetRequest1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=customerAccountManagementV1")> _
    Public Class CustomerAccountManagementV1InitiatePasswordResetRequest
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Implements binds this event to INotifyPropertyChanged.PropertyChanged, so binding code
        ''' that sees the object only as that interface can still subscribe.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' This is the type carried by customerAccountManagementV1InitiatePasswordResetResponse1, whose
    ''' field the caller reads to reach this object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=customerAccountManagementV1")> _
    Public Class CustomerAccountManagementV1InitiatePasswordResetResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' This is the type of the body field in customerAccountManagementV1IsEmailAvailableRequest1,
    ''' declared further down in this file.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=customerAccountManagementV1")> _
    Public Class CustomerAccountManagementV1IsEmailAvailableRequest
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Handlers receive this object as the sender, so one handler shared by several instances
        ''' can tell them apart by that argument.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' This is the type carried by customerAccountManagementV1IsEmailAvailableResponse1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=customerAccountManagementV1")> _
    Public Class CustomerAccountManagementV1IsEmailAvailableResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' This is the type of the body field in customerAccountManagementV1IsReadonlyRequest1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=customerAccountManagementV1")> _
    Public Class CustomerAccountManagementV1IsReadonlyRequest
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' This is the type carried by customerAccountManagementV1IsReadonlyResponse1, whose field the
    ''' caller reads to reach this object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=customerAccountManagementV1")> _
    Public Class CustomerAccountManagementV1IsReadonlyResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' This is the type of the body field in
    ''' customerAccountManagementV1ValidateResetPasswordLinkTokenRequest1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=customerAccountManagementV1")> _
    Public Class CustomerAccountManagementV1ValidateResetPasswordLinkTokenRequest
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' This is the type carried by
    ''' customerAccountManagementV1ValidateResetPasswordLinkTokenResponse1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=customerAccountManagementV1")> _
    Public Class CustomerAccountManagementV1ValidateResetPasswordLinkTokenResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' This is the type carried by customerAccountManagementV1ValidateResponse1, declared at the
    ''' end of this file.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=customerAccountManagementV1")> _
    Public Class CustomerAccountManagementV1ValidateResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' The helper returns nothing and reports no failure of its own. Any error comes from a
        ''' handler and reaches the caller unchanged.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' XmlType sets the namespace recorded for this type. Namespace strings are compared as exact
    ''' text, so a change in any character, including the query part, makes it a different
    ''' namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=customerAccountManagementV1")> _
    Public Class CustomerDataAddressInterface
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' DebuggerStepThrough, DesignerCategory and Serializable only affect debugging, the designer
    ''' and runtime field serialization. None of them changes how XmlSerializer writes or reads this
    ''' type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=customerAccountManagementV1")> _
    Public Class FrameworkAttributeInterface
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' As with the other data classes here, XmlSerializer needs a public parameterless constructor,
    ''' which this class gets by default because it declares no constructor of its own.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=customerAccountManagementV1")> _
    Public Class GenericFault
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' This is the element type of WrappedError.parameters. Each instance is written as one item
    ''' element inside the parameters wrapper, and a Nothing entry writes nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=customerAccountManagementV1")> _
    Public Class GenericFaultParameter
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' A handler attached here hears nothing when the WrappedError that holds this parameter
        ''' changes. WrappedError raises its own event only when its whole array is replaced.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class


    ''' <summary>
    ''' The same four attributes as the message wrappers above, in a different sequence. The order
    ''' in which attributes are listed has no effect.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=False), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Class customerAccountManagementV1GetDefaultBillingAddressRequest1

        ''' <summary>
        ''' The field name here becomes the body element name, so this member must keep this exact
        ''' spelling for the service to receive the billing-address request.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://shop.example/default/soap/default?services=customerAccountManagementV1", Order:=0)> _
        Public customerAccountManagementV1GetDefaultBillingAddressRequest As CustomerAccountManagementV1GetDefaultBillingAddressRequest

        Public Sub New()
            ' MyBase.New() with parentheses is the same call as MyBase.New without them in the
            ' wrappers above. Visual Basic accepts both forms.
            MyBase.New()
        End Sub

        Public Sub New(ByVal customerAccountManagementV1GetDefaultBillingAddressRequest As CustomerAccountManagementV1GetDefaultBillingAddressRequest)
            MyBase.New()
            ' Only the reference is stored, so changes made later to the billing-address request
            ' object are seen by this wrapper.
            Me.customerAccountManagementV1GetDefaultBillingAddressRequest = customerAccountManagementV1GetDefaultBillingAddressRequest
        End Sub
    End Class


    ''' <summary>
    ''' EditorBrowsable Advanced hides this wrapper from IntelliSense lists unless advanced members
    ''' are shown. The type stays public and fully usable.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=False), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Class customerAccountManagementV1GetDefaultBillingAddressResponse1

        ''' <summary>
        ''' The billing-address reply is held in a public field with no property around it, so
        ''' assigning it raises no change notification.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://shop.example/default/soap/default?services=customerAccountManagementV1", Order:=0)> _
        Public customerAccountManagementV1GetDefaultBillingAddressResponse As CustomerAccountManagementV1GetDefaultBillingAddressResponse

        ''' <summary>
        ''' Leaves the reply body Nothing until the field is assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal customerAccountManagementV1GetDefaultBillingAddressResponse As CustomerAccountManagementV1GetDefaultBillingAddressResponse)
            MyBase.New()
            Me.customerAccountManagementV1GetDefaultBillingAddressResponse = customerAccountManagementV1GetDefaultBillingAddressResponse
        End Sub
    End Class


    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=False), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Class customerAccountManagementV1GetDefaultShippingAddressRequest1

        ''' <summary>
        ''' The shipping-address request has its own body element name, taken from this field, so it
        ''' cannot be sent in place of the billing-address request.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://shop.example/default/soap/default?services=customerAccountManagementV1", Order:=0)> _
        Public customerAccountManagementV1GetDefaultShippingAddressRequest As CustomerAccountManagementV1GetDefaultShippingAddressRequest

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal customerAccountManagementV1GetDefaultShippingAddressRequest As CustomerAccountManagementV1GetDefaultShippingAddressRequest)
            MyBase.New()
            ' The constructor accepts Nothing without a check and stores it as the body.
            Me.customerAccountManagementV1GetDefaultShippingAddressRequest = customerAccountManagementV1GetDefaultShippingAddressRequest
        End Sub
    End Class


    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=False), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Class customerAccountManagementV1GetDefaultShippingAddressResponse1

        ''' <summary>
        ''' One member at Order 0, so the shipping-address reply body declared here holds exactly
        ''' this one element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://shop.example/default/soap/default?services=customerAccountManagementV1", Order:=0)> _
        Public customerAccountManagementV1GetDefaultShippingAddressResponse As CustomerAccountManagementV1GetDefaultShippingAddressResponse

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal customerAccountManagementV1GetDefaultShippingAddressResponse As CustomerAccountManagementV1GetDefaultShippingAddressResponse)
            MyBase.New()
            Me.customerAccountManagementV1GetDefaultShippingAddressResponse = customerAccountManagementV1GetDefaultShippingAddressResponse
        End Sub
    End Class


    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=False), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Class customerAccountManagementV1IsEmailAvailableRequest1

        ''' <summary>
        ''' The email-availability request goes into the body as one element, named after this
        ''' field.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://shop.example/default/soap/default?services=customerAccountManagementV1", Order:=0)> _
        Public customerAccountManagementV1IsEmailAvailableRequest As CustomerAccountManagementV1IsEmailAvailableRequest

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal customerAccountManagementV1IsEmailAvailableRequest As CustomerAccountManagementV1IsEmailAvailableRequest)
            MyBase.New()
            ' Stores the request by reference. Reusing one request object for several wrappers
            ' makes them all share it.
            Me.customerAccountManagementV1IsEmailAvailableRequest = customerAccountManagementV1IsEmailAvailableRequest
        End Sub
    End Class


    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=False), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Class customerAccountManagementV1IsEmailAvailableResponse1

        ''' <summary>
        ''' The email-availability reply is reached by reading this field from the wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://shop.example/default/soap/default?services=customerAccountManagementV1", Order:=0)> _
        Public customerAccountManagementV1IsEmailAvailableResponse As CustomerAccountManagementV1IsEmailAvailableResponse

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal customerAccountManagementV1IsEmailAvailableResponse As CustomerAccountManagementV1IsEmailAvailableResponse)
            MyBase.New()
            Me.customerAccountManagementV1IsEmailAvailableResponse = customerAccountManagementV1IsEmailAvailableResponse
        End Sub
    End Class


    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=False), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Class customerAccountManagementV1IsReadonlyRequest1

        ''' <summary>
        ''' The read-only check sends a single body element named after this field.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://shop.example/default/soap/default?services=customerAccountManagementV1", Order:=0)> _
        Public customerAccountManagementV1IsReadonlyRequest As CustomerAccountManagementV1IsReadonlyRequest

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal customerAccountManagementV1IsReadonlyRequest As CustomerAccountManagementV1IsReadonlyRequest)
            MyBase.New()
            ' The argument has the same name as the field. The Me. qualifier on the left is what
            ' sends the value into the field.
            Me.customerAccountManagementV1IsReadonlyRequest = customerAccountManagementV1IsReadonlyRequest
        End Sub
    End Class


    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=False), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Class customerAccountManagementV1IsReadonlyResponse1

        ''' <summary>
        ''' The read-only reply is held in this public field, and assigning it raises no
        ''' notification.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://shop.example/default/soap/default?services=customerAccountManagementV1", Order:=0)> _
        Public customerAccountManagementV1IsReadonlyResponse As CustomerAccountManagementV1IsReadonlyResponse

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal customerAccountManagementV1IsReadonlyResponse As CustomerAccountManagementV1IsReadonlyResponse)
            MyBase.New()
            Me.customerAccountManagementV1IsReadonlyResponse = customerAccountManagementV1IsReadonlyResponse
        End Sub
    End Class


    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=False), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Class customerAccountManagementV1ValidateResponse1

        ''' <summary>
        ''' The validation reply is held here. The matching request wrapper is declared earlier in
        ''' this file.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://shop.example/default/soap/default?services=customerAccountManagementV1", Order:=0)> _
        Public customerAccountManagementV1ValidateResponse As CustomerAccountManagementV1ValidateResponse

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Any object of the reply type, or Nothing, is accepted. The wrapper keeps no other state,
        ''' so this field is all it holds.
        ''' </summary>
        Public Sub New(ByVal customerAccountManagementV1ValidateResponse As CustomerAccountManagementV1ValidateResponse)
            MyBase.New()
            Me.customerAccountManagementV1ValidateResponse = customerAccountManagementV1ValidateResponse
        End Sub
    End Class
End Namespace
