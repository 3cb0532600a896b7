Namespace Magento2_catalogAttributeSetRepositoryV1
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogAttributeSetRepositoryV" &  _
        "1")>  _
    Partial Public Class CatalogAttributeSetRepositoryV1GetListRequest
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' XmlSerializer writes this type under the service namespace, while its child element is
        ''' unqualified. Once one element sets Order, XmlSerializer requires every element of the
        ''' type to set it, so an added property needs the next Order value. A Nothing value is left
        ''' out of the request, not sent as an empty or nil element.
        ''' </summary>
        Private searchCriteriaField As FrameworkSearchCriteriaInterface
        
        ''' <summary>
        ''' Listeners attach here. Each class declares its own event and raiser, so handlers on one
        ''' message object do not see changes on another.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property searchCriteria() As FrameworkSearchCriteriaInterface
            Get
                ' The getter hands back the stored object itself rather than a copy, so changes
                ' made through the returned reference change this request. It stays Nothing until
                ' a caller sets it, and reading it never creates an empty criteria object.
                Return Me.searchCriteriaField
            End Get
            Set
                ' The field is stored before the event is raised, so handlers that read the
                ' property see the new value.
                Me.searchCriteriaField = value
                ' The event is raised on every set, even when the value has not changed. The
                ' string must match the property name exactly, or listeners bound by name will not
                ' update.
                Me.RaisePropertyChanged("searchCriteria")
            End Set
        End Property
        
        ''' <summary>
        ''' Each setter calls this with its own property name. Because it is Protected, another
        ''' Partial part or a derived class can raise the event for properties it adds. Each call
        ''' builds a new PropertyChangedEventArgs.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so no null check is needed
            ' before raising.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class catalogAttributeSetRepositoryV1GetListRequest1
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogAttributeSetRepositoryV" &  _
            "1", Order:=0)>  _
        Public catalogAttributeSetRepositoryV1GetListRequest As CatalogAttributeSetRepositoryV1GetListRequest
        
        ''' <summary>
        ''' The message is not wrapped, so this field becomes the body element itself. Its name and
        ''' namespace become the element name and namespace on the wire, and renaming the field
        ''' renames the element. This constructor leaves the field Nothing until it is set.
        ''' </summary>
        Public Sub New()
            ' The client's list method builds its wrapper with this constructor and then assigns
            ' the field, so the field is Nothing only between those two steps.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Wraps an existing list request in one step. The client methods shown here use the
        ''' parameterless constructor instead, then set the field.
        ''' </summary>
        Public Sub New(ByVal catalogAttributeSetRepositoryV1GetListRequest As CatalogAttributeSetRepositoryV1GetListRequest)
            ' The only base is Object, so this constructor has no state to set beyond the single
            ' field.
            MyBase.New
            ' Me. is required here. VB names are not case-sensitive, so the parameter has the same
            ' name as the field and hides it. Without Me., the parameter would be assigned to
            ' itself and the field would stay Nothing.
            Me.catalogAttributeSetRepositoryV1GetListRequest = catalogAttributeSetRepositoryV1GetListRequest
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class catalogAttributeSetRepositoryV1GetListResponse1
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogAttributeSetRepositoryV" &  _
            "1", Order:=0)>  _
        Public catalogAttributeSetRepositoryV1GetListResponse As CatalogAttributeSetRepositoryV1GetListResponse
        
        ''' <summary>
        ''' The response body is filled in when the reply is read. If the reply holds no matching
        ''' element, this field stays Nothing, so callers must check it before use.
        ''' </summary>
        Public Sub New()
            ' Creates an empty reply wrapper. Whatever builds the reply fills the field
            ' afterwards.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Builds a reply wrapper around a response that already exists. The client methods only
        ''' read the field and never call this constructor.
        ''' </summary>
        Public Sub New(ByVal catalogAttributeSetRepositoryV1GetListResponse As CatalogAttributeSetRepositoryV1GetListResponse)
            ' No check is made, so passing Nothing gives the same result as the parameterless
            ' constructor.
            MyBase.New
            ' Me. keeps the field apart from the parameter of the same name, as in the list
            ' request.
            Me.catalogAttributeSetRepositoryV1GetListResponse = catalogAttributeSetRepositoryV1GetListResponse
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogAttributeSetRepositoryV" &  _
        "1")>  _
    Partial Public Class CatalogAttributeSetRepositoryV1GetRequest
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Integer is a value type with no matching Specified flag, so this element is always
        ''' written. If the caller never sets it, the request sends 0 as the attribute set id.
        ''' </summary>
        Private attributeSetIdField As Integer
        
        ''' <summary>
        ''' This event belongs to the get request only. With no handler attached, setting the id
        ''' raises nothing that anyone observes.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property attributeSetId() As Integer
            Get
                ' Returns the stored id. For a new object this is 0, the Integer default, and 0 is
                ' also the value that is sent.
                Return Me.attributeSetIdField
            End Get
            Set
                ' The value is not range-checked, so 0, negative ids and Integer.MaxValue are all
                ' stored and sent unchanged.
                Me.attributeSetIdField = value
                ' The event fires even when the new id equals the old one. Setting the id to 5
                ' twice raises two notifications.
                Me.RaisePropertyChanged("attributeSetId")
            End Set
        End Property
        
        ''' <summary>
        ''' This is the same raiser pattern as in the list request, and this class keeps its own
        ''' copy.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The sender is this request object, so a handler attached to several requests can
            ' tell which one changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogAttributeSetRepositoryV" &  _
        "1")>  _
    Partial Public Class CatalogAttributeSetRepositoryV1GetResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Stays Nothing if the reply carries no result element. Callers must test it before
        ''' reading set details.
        ''' </summary>
        Private resultField As EavDataAttributeSetInterface
        
        ''' <summary>
        ''' Listeners on the get response see a change only when the whole result is replaced.
        ''' Filling in the response from a reply goes through the result setter, so it raises this
        ''' event as well.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property result() As EavDataAttributeSetInterface
            Get
                ' Returns the stored attribute set by reference. If the reply had no result
                ' element, this is Nothing.
                Return Me.resultField
            End Get
            Set
                ' Replacing the whole result raises one notification for result only. Changes made
                ' inside the returned object do not raise anything here.
                Me.resultField = value
                ' The name passed here must stay "result" to match the property, or binding by
                ' name stops updating.
                Me.RaisePropertyChanged("result")
            End Set
        End Property
        
        ''' <summary>
        ''' Each response class declares its own raiser, so this one does not share handlers with
        ''' the request classes.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' A new PropertyChangedEventArgs is built for every set, even when the value is
            ' unchanged.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class catalogAttributeSetRepositoryV1GetRequest1
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogAttributeSetRepositoryV" &  _
            "1", Order:=0)>  _
        Public catalogAttributeSetRepositoryV1GetRequest As CatalogAttributeSetRepositoryV1GetRequest
        
        ''' <summary>
        ''' The body starts as Nothing. The id must be set on a request object assigned to this
        ''' field, or the call has no id element to send.
        ''' </summary>
        Public Sub New()
            ' The client's get method calls this and then assigns the caller's request to the
            ' field.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Wraps a get request that already exists. The id inside it is sent as it stands at the
        ''' time of the call, not as it was when the wrapper was built.
        ''' </summary>
        Public Sub New(ByVal catalogAttributeSetRepositoryV1GetRequest As CatalogAttributeSetRepositoryV1GetRequest)
            ' No copy is made, so changing the id on the caller's request after wrapping still
            ' changes what is sent.
            MyBase.New
            ' Me. is needed for the same reason as in the other message classes: the parameter
            ' hides the field.
            Me.catalogAttributeSetRepositoryV1GetRequest = catalogAttributeSetRepositoryV1GetRequest
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class catalogAttributeSetRepositoryV1GetResponse1
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogAttributeSetRepositoryV" &  _
            "1", Order:=0)>  _
        Public catalogAttributeSetRepositoryV1GetResponse As CatalogAttributeSetRepositoryV1GetResponse
        
        ''' <summary>
        ''' Creates an empty reply wrapper. The body field stays Nothing until a reply element fills
        ''' it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Builds a filled reply wrapper in one step. The client's get method only reads the field
        ''' and never calls this constructor.
        ''' </summary>
        Public Sub New(ByVal catalogAttributeSetRepositoryV1GetResponse As CatalogAttributeSetRepositoryV1GetResponse)
            ' Object is the base, so nothing else is initialised.
            MyBase.New
            ' Me. is required because the parameter has the same name as the field, as in the
            ' other message classes.
            Me.catalogAttributeSetRepositoryV1GetResponse = catalogAttributeSetRepositoryV1GetResponse
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogAttributeSetRepositoryV" &  _
        "1")>  _
    Partial Public Class CatalogAttributeSetRepositoryV1DeleteByIdRequest
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' As in the get request, an id left unset is still sent, as 0. The delete call then
        ''' targets id 0 rather than failing before it is sent.
        ''' </summary>
        Private attributeSetIdField As Integer
        
        ''' <summary>
        ''' This is the delete request's own event. Handlers here see only changes to the id being
        ''' deleted.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property attributeSetId() As Integer
            Get
                ' Returns the stored id, which is 0 on a new object, as described for the field.
                Return Me.attributeSetIdField
            End Get
            Set
                ' The id is stored without any check. The object does not verify that the id
                ' exists or is positive.
                Me.attributeSetIdField = value
                ' The event is raised on every assignment, with the name "attributeSetId".
                Me.RaisePropertyChanged("attributeSetId")
            End Set
        End Property
        
        ''' <summary>
        ''' This raiser is duplicated per class, with one copy in each message type.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The sender is this delete request.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogAttributeSetRepositoryV" &  _
        "1")>  _
    Partial Public Class CatalogAttributeSetRepositoryV1DeleteByIdResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The field starts as False. If the response has no result element, it stays False and
        ''' cannot be told apart from an explicit false.
        ''' </summary>
        Private resultField As Boolean
        
        ''' <summary>
        ''' This event fires when the result is set, including when the reply is read into a new
        ''' response object.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property result() As Boolean
            Get
                ' Returns False both for a reply that said false and for a reply with no result
                ' element, so a False value alone does not show which case happened.
                Return Me.resultField
            End Get
            Set
                ' Stored as given. A Boolean cannot be Nothing, so there is no third state.
                Me.resultField = value
                ' The notification carries the name "result", matching the property.
                Me.RaisePropertyChanged("result")
            End Set
        End Property
        
        ''' <summary>
        ''' This is the same raiser pattern as in the other response classes.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Raised with this response as the sender.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class catalogAttributeSetRepositoryV1DeleteByIdRequest1
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogAttributeSetRepositoryV" &  _
            "1", Order:=0)>  _
        Public catalogAttributeSetRepositoryV1DeleteByIdRequest As CatalogAttributeSetRepositoryV1DeleteByIdRequest
        
        ''' <summary>
        ''' Used by the client's delete method, which then assigns the caller's request to the
        ''' field.
        ''' </summary>
        Public Sub New()
            ' Object is the base, so there is nothing more to set.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Wraps an existing delete request. The id sent is the one it holds when the call is made.
        ''' </summary>
        Public Sub New(ByVal catalogAttributeSetRepositoryV1DeleteByIdRequest As CatalogAttributeSetRepositoryV1DeleteByIdRequest)
            ' No copy is made, so the wrapper and the caller share the same request object.
            MyBase.New
            ' Me. is needed for the same reason: the parameter has the field's name.
            Me.catalogAttributeSetRepositoryV1DeleteByIdRequest = catalogAttributeSetRepositoryV1DeleteByIdRequest
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class catalogAttributeSetRepositoryV1DeleteByIdResponse1
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogAttributeSetRepositoryV" &  _
            "1", Order:=0)>  _
        Public catalogAttributeSetRepositoryV1DeleteByIdResponse As CatalogAttributeSetRepositoryV1DeleteByIdResponse
        
        ''' <summary>
        ''' If the reply holds no body element, this stays Nothing. Reading its result then fails
        ''' before the Boolean default is ever reached.
        ''' </summary>
        Public Sub New()
            ' Creates the empty reply wrapper that a reply fills in.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Builds a reply wrapper with a response already in place. The client code only reads this
        ''' field.
        ''' </summary>
        Public Sub New(ByVal catalogAttributeSetRepositoryV1DeleteByIdResponse As CatalogAttributeSetRepositoryV1DeleteByIdResponse)
            ' Object is the base, so no other setup happens.
            MyBase.New
            ' Me. separates the field from the parameter of the same name.
            Me.catalogAttributeSetRepositoryV1DeleteByIdResponse = catalogAttributeSetRepositoryV1DeleteByIdResponse
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogAttributeSetRepositoryV" &  _
        "1")>  _
    Partial Public Class CatalogAttributeSetRepositoryV1SaveRequest
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' A Nothing set is left out of the save request entirely, not sent as an empty set.
        ''' </summary>
        Private attributeSetField As EavDataAttributeSetInterface
        
        ''' <summary>
        ''' This is the save request's own change event. It is raised only when the whole set is
        ''' replaced.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property attributeSet() As EavDataAttributeSetInterface
            Get
                ' Returns the same attribute set object that was assigned, so any edits made
                ' through it show up in the next save sent.
                Return Me.attributeSetField
            End Get
            Set
                ' The same object is stored, not a copy. Later changes made through the caller's
                ' reference show up in the request.
                Me.attributeSetField = value
                ' Raised on every assignment, including assigning Nothing, which then drops the
                ' set from the request.
                Me.RaisePropertyChanged("attributeSet")
            End Set
        End Property
        
        ''' <summary>
        ''' This is the same per-class raiser as in the other message types.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Raised with this save request as the sender.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogAttributeSetRepositoryV" &  _
        "1")>  _
    Partial Public Class CatalogAttributeSetRepositoryV1SaveResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Stays Nothing if the reply has no result element. Callers must test it before reading
        ''' the saved set.
        ''' </summary>
        Private resultField As EavDataAttributeSetInterface
        
        ''' <summary>
        ''' Listeners see a change when the saved set returned by the service is stored here.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property result() As EavDataAttributeSetInterface
            Get
                ' Returns the set from the reply by reference. It is Nothing when the reply
                ' carried no result element.
                Return Me.resultField
            End Get
            Set
                ' The whole set is stored without a copy. Edits made through this reference change
                ' this response.
                Me.resultField = value
                ' The notification name "result" must match the property name.
                Me.RaisePropertyChanged("result")
            End Set
        End Property
        
        ''' <summary>
        ''' This is the save response's own raiser. It shares no handlers with the save request.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' A new event args object is created on each call.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' The type sits under the same service namespace string as the other message types. It
    ''' declares no data members, so XmlSerializer maps no child content for it, and any child
    ''' elements in an incoming element are treated as unknown and skipped.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogAttributeSetRepositoryV1")> _
    Public Class EavDataAttributeSetExtensionInterface
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' No property in this class raises the event, so handlers attached here receive nothing
        ''' from this class's own code.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Kept for the same pattern as the other types. Only a Partial or derived addition could
        ''' call it.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Raised with this object as the sender.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' This type also uses the service namespace and declares no data members. XmlSerializer reads
    ''' and writes it as an element with no mapped child content.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogAttributeSetRepositoryV1")> _
    Public Class GenericFault
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' This class has no property that raises the event.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' A derived class or added code can use this to report property changes.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Raised with this object as the sender.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class


    ''' <summary>
    ''' Each public operation wraps the caller's request in a message object, sends it through the
    ''' contract interface, and unwraps the reply. The channel comes from ClientBase, which creates
    ''' and opens it on first use, so configuration or address errors appear at the first call, not
    ''' at construction.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")> _
    Public Class catalogAttributeSetRepositoryV1PortTypeClient
        Inherits System.ServiceModel.ClientBase(Of Magento2Sync.Magento2_catalogAttributeSetRepositoryV1.catalogAttributeSetRepositoryV1PortType)
        Implements Magento2Sync.Magento2_catalogAttributeSetRepositoryV1.catalogAttributeSetRepositoryV1PortType

        ''' <summary>
        ''' Takes the endpoint from application configuration. This needs exactly one client
        ''' endpoint for this contract, or construction fails.
        ''' </summary>
        Public Sub New()
            ' ClientBase reads the configuration here. No channel is opened yet.
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Picks the configured endpoint with this name. It is useful when several endpoints exist
        ''' for the contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            ' An unknown name makes ClientBase throw during construction.
            MyBase.New(endpointConfigurationName)
        End Sub

        ''' <summary>
        ''' Uses the named endpoint's binding and settings, but sends to this address instead of the
        ''' configured one.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            ' The string must parse as an absolute URI, or ClientBase rejects it.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        ''' <summary>
        ''' This is the same as the string form, but the address object can also carry identity and
        ''' headers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' The named configuration still supplies the binding.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        ''' <summary>
        ''' Needs no configuration at all. The caller supplies both binding and address, which suits
        ''' code that builds its settings at run time.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' Nothing is sent until an operation is called.
            MyBase.New(binding, remoteAddress)
        End Sub

        ''' <summary>
        ''' This explicit interface member uses the message-wrapper types. It is hidden from normal
        ''' IntelliSense listing in favour of the plain list method below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function Magento2_catalogAttributeSetRepositoryV1_catalogAttributeSetRepositoryV1PortType_catalogAttributeSetRepositoryV1GetList(ByVal request As Magento2Sync.Magento2_catalogAttributeSetRepositoryV1.catalogAttributeSetRepositoryV1GetListRequest1) As Magento2Sync.Magento2_catalogAttributeSetRepositoryV1.catalogAttributeSetRepositoryV1GetListResponse1 Implements Magento2Sync.Magento2_catalogAttributeSetRepositoryV1.catalogAttributeSetRepositoryV1PortType.catalogAttributeSetRepositoryV1GetList
            ' Sends the wrapper through the ClientBase channel. Service faults and transport
            ' errors surface as exceptions here, and none is caught in this client.
            Return MyBase.Channel.catalogAttributeSetRepositoryV1GetList(request)
        End Function

        ''' <summary>
        ''' This is the caller-facing list call. It takes the bare request and returns the bare
        ''' response, so callers never handle the wrapper types.
        ''' </summary>
        Public Function catalogAttributeSetRepositoryV1GetList(ByVal catalogAttributeSetRepositoryV1GetListRequest As Magento2Sync.Magento2_catalogAttributeSetRepositoryV1.CatalogAttributeSetRepositoryV1GetListRequest) As Magento2Sync.Magento2_catalogAttributeSetRepositoryV1.CatalogAttributeSetRepositoryV1GetListResponse
            ' The wrapper exists because the contract is defined on unwrapped message types. The
            ' bare request becomes the body element through this object.
            Dim inValue As Magento2Sync.Magento2_catalogAttributeSetRepositoryV1.catalogAttributeSetRepositoryV1GetListRequest1 = New Magento2Sync.Magento2_catalogAttributeSetRepositoryV1.catalogAttributeSetRepositoryV1GetListRequest1()
            ' The caller's request goes in as is, with no validation or copy before sending.
            inValue.catalogAttributeSetRepositoryV1GetListRequest = catalogAttributeSetRepositoryV1GetListRequest
            ' Casting Me to the contract interface dispatches to the long-named implementing
            ' method above, which forwards to the channel. The result is the same as calling that
            ' method directly.
            Dim retVal As Magento2Sync.Magento2_catalogAttributeSetRepositoryV1.catalogAttributeSetRepositoryV1GetListResponse1 = CType(Me, Magento2Sync.Magento2_catalogAttributeSetRepositoryV1.catalogAttributeSetRepositoryV1PortType).catalogAttributeSetRepositoryV1GetList(inValue)
            ' Only the inner response is returned, and the wrapper is dropped. This is Nothing
            ' when the reply had no matching body element.
            Return retVal.catalogAttributeSetRepositoryV1GetListResponse
        End Function

        ''' <summary>
        ''' This explicit interface member carries the get wrapper types and forwards straight to
        ''' the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function Magento2_catalogAttributeSetRepositoryV1_catalogAttributeSetRepositoryV1PortType_catalogAttributeSetRepositoryV1Get(ByVal request As Magento2Sync.Magento2_catalogAttributeSetRepositoryV1.catalogAttributeSetRepositoryV1GetRequest1) As Magento2Sync.Magento2_catalogAttributeSetRepositoryV1.catalogAttributeSetRepositoryV1GetResponse1 Implements Magento2Sync.Magento2_catalogAttributeSetRepositoryV1.catalogAttributeSetRepositoryV1PortType.catalogAttributeSetRepositoryV1Get
            ' Exceptions from the channel pass to the caller unchanged.
            Return MyBase.Channel.catalogAttributeSetRepositoryV1Get(request)
        End Function

        ''' <summary>
        ''' Fetches one set by id. A request left at id 0 still goes out with id 0.
        ''' </summary>
        Public Function catalogAttributeSetRepositoryV1Get(ByVal catalogAttributeSetRepositoryV1GetRequest As Magento2Sync.Magento2_catalogAttributeSetRepositoryV1.CatalogAttributeSetRepositoryV1GetRequest) As Magento2Sync.Magento2_catalogAttributeSetRepositoryV1.CatalogAttributeSetRepositoryV1GetResponse
            ' Builds an empty get wrapper first, then fills it.
            Dim inValue As Magento2Sync.Magento2_catalogAttributeSetRepositoryV1.catalogAttributeSetRepositoryV1GetRequest1 = New Magento2Sync.Magento2_catalogAttributeSetRepositoryV1.catalogAttributeSetRepositoryV1GetRequest1()
            ' The wrapper and the caller share the request object.
            inValue.catalogAttributeSetRepositoryV1GetRequest = catalogAttributeSetRepositoryV1GetRequest
            ' Goes through the interface so the wrapper-level member handles the send.
            Dim retVal As Magento2Sync.Magento2_catalogAttributeSetRepositoryV1.catalogAttributeSetRepositoryV1GetResponse1 = CType(Me, Magento2Sync.Magento2_catalogAttributeSetRepositoryV1.catalogAttributeSetRepositoryV1PortType).catalogAttributeSetRepositoryV1Get(inValue)
            ' Returns the inner get response. Its result may itself be Nothing, so callers need to
            ' check both levels.
            Return retVal.catalogAttributeSetRepositoryV1GetResponse
        End Function

        ''' <summary>
        ''' This explicit interface member carries the delete wrapper types.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function Magento2_catalogAttributeSetRepositoryV1_catalogAttributeSetRepositoryV1PortType_catalogAttributeSetRepositoryV1DeleteById(ByVal request As Magento2Sync.Magento2_catalogAttributeSetRepositoryV1.catalogAttributeSetRepositoryV1DeleteByIdRequest1) As Magento2Sync.Magento2_catalogAttributeSetRepositoryV1.catalogAttributeSetRepositoryV1DeleteByIdResponse1 Implements Magento2Sync.Magento2_catalogAttributeSetRepositoryV1.catalogAttributeSetRepositoryV1PortType.catalogAttributeSetRepositoryV1DeleteById
            ' Forwards to the channel, and any fault surfaces as an exception here.
            Return MyBase.Channel.catalogAttributeSetRepositoryV1DeleteById(request)
        End Function

        ''' <summary>
        ''' Deletes by id and returns the response, whose result is a Boolean that reads False when
        ''' no result element came back.
        ''' </summary>
        Public Function catalogAttributeSetRepositoryV1DeleteById(ByVal catalogAttributeSetRepositoryV1DeleteByIdRequest As Magento2Sync.Magento2_catalogAttributeSetRepositoryV1.CatalogAttributeSetRepositoryV1DeleteByIdRequest) As Magento2Sync.Magento2_catalogAttributeSetRepositoryV1.CatalogAttributeSetRepositoryV1DeleteByIdResponse
            ' Builds the empty delete wrapper.
            Dim inValue As Magento2Sync.Magento2_catalogAttributeSetRepositoryV1.catalogAttributeSetRepositoryV1DeleteByIdRequest1 = New Magento2Sync.Magento2_catalogAttributeSetRepositoryV1.catalogAttributeSetRepositoryV1DeleteByIdRequest1()
            ' The id inside the request is read when the message is written, during the call.
            inValue.catalogAttributeSetRepositoryV1DeleteByIdRequest = catalogAttributeSetRepositoryV1DeleteByIdRequest
            ' The call is dispatched through the contract interface, as in the other operations.
            Dim retVal As Magento2Sync.Magento2_catalogAttributeSetRepositoryV1.catalogAttributeSetRepositoryV1DeleteByIdResponse1 = CType(Me, Magento2Sync.Magento2_catalogAttributeSetRepositoryV1.catalogAttributeSetRepositoryV1PortType).catalogAttributeSetRepositoryV1DeleteById(inValue)
            ' Returns the inner delete response, which is Nothing if the reply body was missing.
            Return retVal.catalogAttributeSetRepositoryV1DeleteByIdResponse
        End Function

        ''' <summary>
        ''' This explicit interface member carries the save wrapper types.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function Magento2_catalogAttributeSetRepositoryV1_catalogAttributeSetRepositoryV1PortType_catalogAttributeSetRepositoryV1Save(ByVal request As Magento2Sync.Magento2_catalogAttributeSetRepositoryV1.catalogAttributeSetRepositoryV1SaveRequest1) As Magento2Sync.Magento2_catalogAttributeSetRepositoryV1.catalogAttributeSetRepositoryV1SaveResponse1 Implements Magento2Sync.Magento2_catalogAttributeSetRepositoryV1.catalogAttributeSetRepositoryV1PortType.catalogAttributeSetRepositoryV1Save
            ' Forwards the save wrapper to the channel unchanged.
            Return MyBase.Channel.catalogAttributeSetRepositoryV1Save(request)
        End Function

        ''' <summary>
        ''' Sends an attribute set to be saved and returns the reply holding the set as the service
        ''' returns it.
        ''' </summary>
        Public Function catalogAttributeSetRepositoryV1Save(ByVal catalogAttributeSetRepositoryV1SaveRequest As Magento2Sync.Magento2_catalogAttributeSetRepositoryV1.CatalogAttributeSetRepositoryV1SaveRequest) As Magento2Sync.Magento2_catalogAttributeSetRepositoryV1.CatalogAttributeSetRepositoryV1SaveResponse
            ' Builds the empty save wrapper.
            Dim inValue As Magento2Sync.Magento2_catalogAttributeSetRepositoryV1.catalogAttributeSetRepositoryV1SaveRequest1 = New Magento2Sync.Magento2_catalogAttributeSetRepositoryV1.catalogAttributeSetRepositoryV1SaveRequest1()
            ' A request whose set is Nothing is still sent, with the set element left out.
            inValue.catalogAttributeSetRepositoryV1SaveRequest = catalogAttributeSetRepositoryV1SaveRequest
            ' Dispatched through the interface like the other three operations.
            Dim retVal As Magento2Sync.Magento2_catalogAttributeSetRepositoryV1.catalogAttributeSetRepositoryV1SaveResponse1 = CType(Me, Magento2Sync.Magento2_catalogAttributeSetRepositoryV1.catalogAttributeSetRepositoryV1PortType).catalogAttributeSetRepositoryV1Save(inValue)
            ' Returns the inner save response, and its result may be Nothing.
            Return retVal.catalogAttributeSetRepositoryV1SaveResponse
        End Function
    End Class


    ''' <summary>
    ''' This wrapper is unwrapped like the others, so its single field is the body element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=False), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Class catalogAttributeSetRepositoryV1SaveRequest1

        ''' <summary>
        ''' The namespace here is written as one string, while the other wrappers split it with an
        ''' ampersand. Both forms join to the same value, and they must stay equal for the element
        ''' to match.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogAttributeSetRepositoryV1", Order:=0)> _
        Public catalogAttributeSetRepositoryV1SaveRequest As CatalogAttributeSetRepositoryV1SaveRequest

        ''' <summary>
        ''' Used by the client's save method before the field is assigned.
        ''' </summary>
        Public Sub New()
            ' Object is the base, so there is nothing else to set.
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Wraps an existing save request in one step.
        ''' </summary>
        Public Sub New(ByVal catalogAttributeSetRepositoryV1SaveRequest As CatalogAttributeSetRepositoryV1SaveRequest)
            ' Object is the base, so there is nothing more to initialise.
            MyBase.New()
            ' Me. is required because the parameter hides the field of the same name.
            Me.catalogAttributeSetRepositoryV1SaveRequest = catalogAttributeSetRepositoryV1SaveRequest
        End Sub
    End Class


    ''' <summary>
    ''' This is the reply wrapper for save. Its one field becomes the reply body element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=False), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Class catalogAttributeSetRepositoryV1SaveResponse1

        ''' <summary>
        ''' The namespace and Order must match the reply element, or the field stays Nothing after
        ''' reading.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogAttributeSetRepositoryV1", Order:=0)> _
        Public catalogAttributeSetRepositoryV1SaveResponse As CatalogAttributeSetRepositoryV1SaveResponse

        ''' <summary>
        ''' Creates the empty reply wrapper that a reply fills in.
        ''' </summary>
        Public Sub New()
            ' Object is the base, so nothing else is set.
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Builds a reply wrapper around an existing response. The client only reads the field.
        ''' </summary>
        Public Sub New(ByVal catalogAttributeSetRepositoryV1SaveResponse As CatalogAttributeSetRepositoryV1SaveResponse)
            ' Object is the base, so no other setup happens.
            MyBase.New()
            ' Me. separates the field from the same-named parameter.
            Me.catalogAttributeSetRepositoryV1SaveResponse = catalogAttributeSetRepositoryV1SaveResponse
        End Sub
    End Class
End Namespace
