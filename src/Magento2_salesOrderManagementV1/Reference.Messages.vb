Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Magento2_salesOrderManagementV1
    ''' <summary>
    ''' The XmlType namespace puts this type's XML name in the same service namespace that every
    ''' type in this namespace block uses, and Serializable also allows runtime serialization of
    ''' instances. No data members are declared here, so XmlSerializer writes an instance as an
    ''' element with no child content.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=salesOrderManagementV1")> _
    Public Class GenericFault
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Because of the Implements clause, code that holds the object only as
        ''' INotifyPropertyChanged subscribes to this same event. VB keeps the handler list in a
        ''' hidden delegate field on each instance.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected means only this class and types derived from it can fire the notification;
        ''' outside code can only listen. The name is passed through without any check.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' VB's RaiseEvent checks for subscribers itself, so when none are attached nothing
            ' happens and no null reference error is thrown. Attached handlers run synchronously
            ' on the calling thread, one after another.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' This is the payload for the add-comment exchange. salesOrderManagementV1AddCommentRequest1
    ''' below holds an instance of it as its only body member, and both declarations use the same
    ''' namespace string, here in XmlType and there in MessageBodyMember.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=salesOrderManagementV1")> _
    Public Class SalesOrderManagementV1AddCommentRequest
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Each instance has its own subscriber list, so a handler attached to one request object
        ''' hears nothing from any other request object.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' By the INotifyPropertyChanged convention, passing Nothing or an empty string tells
        ''' listeners that all properties may have changed, not one named property.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Me is passed as the sender, so one handler shared by many objects can tell which
            ' instance raised the change.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' This is the reply payload of the add-comment exchange.
    ''' salesOrderManagementV1AddCommentResponse1 carries it as its only body member, and the reply
    ''' body is read into that wrapper's field as an instance of this type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=salesOrderManagementV1")> _
    Public Class SalesOrderManagementV1AddCommentResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' The publisher holds a reference to each attached handler. A listener subscribed here
        ''' therefore stays reachable for as long as this response object does, until RemoveHandler
        ''' detaches it.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' The string is not compared against any member of this class, so listeners receive
        ''' exactly the name the caller passed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Handlers run before this method returns, so an exception thrown inside a handler
            ' propagates out through RaisePropertyChanged to whoever called it.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' This is the payload for the cancel exchange, carried by
    ''' salesOrderManagementV1CancelRequest1. DebuggerStepThrough makes the debugger step over this
    ''' type's members instead of stopping inside them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=salesOrderManagementV1")> _
    Public Class SalesOrderManagementV1CancelRequest
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' An event declared this way can only be raised from inside the class. Derived types must
        ''' go through RaisePropertyChanged below.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Each call builds a fresh PropertyChangedEventArgs. Listeners receive an argument object
        ''' that no other notification shares.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' This is the reply payload for cancel. Its wrapper, salesOrderManagementV1CancelResponse1,
    ''' maps the reply body to a field of this type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=salesOrderManagementV1")> _
    Public Class SalesOrderManagementV1CancelResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Handlers are invoked in the order they were attached, because the event delegate is a
        ''' multicast delegate.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' If a handler detaches itself while being invoked, the current notification still
            ' reaches every handler in the list as it was when RaiseEvent read it.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' This is the request payload for the comments-list exchange. It shares the service namespace
    ''' in its XmlType attribute, and with no data members an instance is written as an empty
    ''' element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=salesOrderManagementV1")> _
    Public Class SalesOrderManagementV1GetCommentsListRequest
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' No property is declared in this class, so every PropertyChanged notification for it has
        ''' to come through the protected helper below.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Nothing here restricts callers to real property names; NameOf(...) keeps such strings in
        ''' step with renamed members.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' This is the reply payload for the comments-list exchange. DesignerCategory("code") makes
    ''' Visual Studio open the type in the code editor rather than a designer surface.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=salesOrderManagementV1")> _
    Public Class SalesOrderManagementV1GetCommentsListResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' The event does not take part in XML serialization. XmlSerializer handles only public
        ''' fields and properties, so subscribers are never written out.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' This is the request payload for the status query. salesOrderManagementV1GetStatusRequest1
    ''' holds it as its single body member.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=salesOrderManagementV1")> _
    Public Class SalesOrderManagementV1GetStatusRequest
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Raising happens on whatever thread calls this method. UI listeners that need their own
        ''' thread must marshal the call themselves.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' This is the reply payload for the status query. The reply body is read into
    ''' salesOrderManagementV1GetStatusResponse1, whose field has this type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=salesOrderManagementV1")> _
    Public Class SalesOrderManagementV1GetStatusResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' The method is the same as in the other message types here; it is declared separately on
        ''' each class because none of them shares a common base besides Object.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' This is the request payload for placing a hold. It is carried by
    ''' salesOrderManagementV1HoldRequest1 in the namespace given below.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=salesOrderManagementV1")> _
    Public Class SalesOrderManagementV1HoldRequest
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Listeners should not rely on a particular property name, because any string a subclass
        ''' supplies is forwarded as it is.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' This is the reply payload for the hold exchange, mapped from the reply body into
    ''' salesOrderManagementV1HoldResponse1's field.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=salesOrderManagementV1")> _
    Public Class SalesOrderManagementV1HoldResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' This is the request payload for the notify exchange, carried as the only body member of
    ''' salesOrderManagementV1NotifyRequest1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=salesOrderManagementV1")> _
    Public Class SalesOrderManagementV1NotifyRequest
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' This is the reply payload for the notify exchange. salesOrderManagementV1NotifyResponse1
    ''' receives it when the reply is read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=salesOrderManagementV1")> _
    Public Class SalesOrderManagementV1NotifyResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' This is the request payload for releasing a hold. salesOrderManagementV1UnHoldRequest1
    ''' carries it as its only body member.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=salesOrderManagementV1")> _
    Public Class SalesOrderManagementV1UnHoldRequest
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' This is the reply payload for the release exchange, read into the field of
    ''' salesOrderManagementV1UnHoldResponse1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=salesOrderManagementV1")> _
    Public Class SalesOrderManagementV1UnHoldResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Sender and argument are the only data handlers get. A listener must read any new
            ' value back from the object itself.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class


    ''' <summary>
    ''' This message contract wraps the add-comment request. IsWrapped:=False puts the member
    ''' element directly in the SOAP body, with no enclosing element named after this class.
    ''' EditorBrowsable Advanced can hide the type from IntelliSense, depending on editor settings.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=False), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Class salesOrderManagementV1AddCommentRequest1

        ''' <summary>
        ''' Order:=0 makes this the first body part. Because it is the only body member, the request
        ''' body is exactly this one element in the given namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://shop.example/default/soap/default?services=salesOrderManagementV1", Order:=0)> _
        Public salesOrderManagementV1AddCommentRequest As SalesOrderManagementV1AddCommentRequest

        ''' <summary>
        ''' The parameterless constructor lets the framework create an empty instance and then fill
        ''' the field. Until then the field is Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' The field, this parameter and the payload type share one name apart from letter case. VB
        ''' ignores case, so the wrapper's trailing 1 is what keeps the two type names from
        ''' colliding.
        ''' </summary>
        Public Sub New(ByVal salesOrderManagementV1AddCommentRequest As SalesOrderManagementV1AddCommentRequest)
            MyBase.New()
            ' Me. selects the field. Without it, the name would resolve to the parameter, which
            ' would be assigned to itself and leave the field Nothing.
            Me.salesOrderManagementV1AddCommentRequest = salesOrderManagementV1AddCommentRequest
        End Sub
    End Class


    ''' <summary>
    ''' This is the unwrapped contract for the add-comment reply: the body element of the reply is
    ''' mapped straight onto the field below.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=False), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Class salesOrderManagementV1AddCommentResponse1

        ''' <summary>
        ''' This field is filled from the reply body under the service namespace. Callers read the
        ''' payload from it after the call returns.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://shop.example/default/soap/default?services=salesOrderManagementV1", Order:=0)> _
        Public salesOrderManagementV1AddCommentResponse As SalesOrderManagementV1AddCommentResponse

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' This overload exists for building a reply wrapper directly. It stores the given object
        ''' in the field without any check, so Nothing is accepted.
        ''' </summary>
        Public Sub New(ByVal salesOrderManagementV1AddCommentResponse As SalesOrderManagementV1AddCommentResponse)
            MyBase.New()
            Me.salesOrderManagementV1AddCommentResponse = salesOrderManagementV1AddCommentResponse
        End Sub
    End Class


    ''' <summary>
    ''' This contract wraps the cancel request in an unwrapped SOAP body that holds only the payload
    ''' element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=False), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Class salesOrderManagementV1CancelRequest1

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://shop.example/default/soap/default?services=salesOrderManagementV1", Order:=0)> _
        Public salesOrderManagementV1CancelRequest As SalesOrderManagementV1CancelRequest

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' A caller builds the payload first and passes it here. The wrapper is only a carrier and
        ''' does not read the payload's contents.
        ''' </summary>
        Public Sub New(ByVal salesOrderManagementV1CancelRequest As SalesOrderManagementV1CancelRequest)
            MyBase.New()
            ' Me. is required because the parameter shadows the field of the same name inside this
            ' constructor.
            Me.salesOrderManagementV1CancelRequest = salesOrderManagementV1CancelRequest
        End Sub
    End Class


    ''' <summary>
    ''' This contract receives the cancel reply. With IsWrapped:=False, no element named after this
    ''' class is expected around the payload.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=False), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Class salesOrderManagementV1CancelResponse1

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://shop.example/default/soap/default?services=salesOrderManagementV1", Order:=0)> _
        Public salesOrderManagementV1CancelResponse As SalesOrderManagementV1CancelResponse

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal salesOrderManagementV1CancelResponse As SalesOrderManagementV1CancelResponse)
            MyBase.New()
            Me.salesOrderManagementV1CancelResponse = salesOrderManagementV1CancelResponse
        End Sub
    End Class


    ''' <summary>
    ''' This contract wraps the status query request as a single unwrapped body part.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=False), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Class salesOrderManagementV1GetStatusRequest1

        ''' <summary>
        ''' The namespace here is the same string as the payload type's XmlType namespace, so the
        ''' element and its type share one namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://shop.example/default/soap/default?services=salesOrderManagementV1", Order:=0)> _
        Public salesOrderManagementV1GetStatusRequest As SalesOrderManagementV1GetStatusRequest

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal salesOrderManagementV1GetStatusRequest As SalesOrderManagementV1GetStatusRequest)
            MyBase.New()
            Me.salesOrderManagementV1GetStatusRequest = salesOrderManagementV1GetStatusRequest
        End Sub
    End Class


    ''' <summary>
    ''' This contract receives the status reply, whose body maps onto the field below.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=False), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Class salesOrderManagementV1GetStatusResponse1

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://shop.example/default/soap/default?services=salesOrderManagementV1", Order:=0)> _
        Public salesOrderManagementV1GetStatusResponse As SalesOrderManagementV1GetStatusResponse

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' After construction through this overload, the field refers to the object that was passed
        ''' in.
        ''' </summary>
        Public Sub New(ByVal salesOrderManagementV1GetStatusResponse As SalesOrderManagementV1GetStatusResponse)
            MyBase.New()
            Me.salesOrderManagementV1GetStatusResponse = salesOrderManagementV1GetStatusResponse
        End Sub
    End Class


    ''' <summary>
    ''' This contract carries the hold request as the sole unwrapped element of the SOAP body.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=False), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Class salesOrderManagementV1HoldRequest1

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://shop.example/default/soap/default?services=salesOrderManagementV1", Order:=0)> _
        Public salesOrderManagementV1HoldRequest As SalesOrderManagementV1HoldRequest

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal salesOrderManagementV1HoldRequest As SalesOrderManagementV1HoldRequest)
            MyBase.New()
            Me.salesOrderManagementV1HoldRequest = salesOrderManagementV1HoldRequest
        End Sub
    End Class


    ''' <summary>
    ''' This contract receives the hold reply. DebuggerStepThrough means stepping through its
    ''' constructors does not stop inside them.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=False), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Class salesOrderManagementV1HoldResponse1

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://shop.example/default/soap/default?services=salesOrderManagementV1", Order:=0)> _
        Public salesOrderManagementV1HoldResponse As SalesOrderManagementV1HoldResponse

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal salesOrderManagementV1HoldResponse As SalesOrderManagementV1HoldResponse)
            MyBase.New()
            Me.salesOrderManagementV1HoldResponse = salesOrderManagementV1HoldResponse
        End Sub
    End Class


    ''' <summary>
    ''' This contract carries the notify request in the same single-member, unwrapped form as the
    ''' other request wrappers here.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=False), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Class salesOrderManagementV1NotifyRequest1

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://shop.example/default/soap/default?services=salesOrderManagementV1", Order:=0)> _
        Public salesOrderManagementV1NotifyRequest As SalesOrderManagementV1NotifyRequest

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal salesOrderManagementV1NotifyRequest As SalesOrderManagementV1NotifyRequest)
            MyBase.New()
            Me.salesOrderManagementV1NotifyRequest = salesOrderManagementV1NotifyRequest
        End Sub
    End Class


    ''' <summary>
    ''' This contract receives the notify reply, with the payload element mapped directly onto the
    ''' field below.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=False), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Class salesOrderManagementV1NotifyResponse1

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://shop.example/default/soap/default?services=salesOrderManagementV1", Order:=0)> _
        Public salesOrderManagementV1NotifyResponse As SalesOrderManagementV1NotifyResponse

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal salesOrderManagementV1NotifyResponse As SalesOrderManagementV1NotifyResponse)
            MyBase.New()
            Me.salesOrderManagementV1NotifyResponse = salesOrderManagementV1NotifyResponse
        End Sub
    End Class


    ''' <summary>
    ''' This contract carries the release-hold request as the body's only element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=False), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Class salesOrderManagementV1UnHoldRequest1

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://shop.example/default/soap/default?services=salesOrderManagementV1", Order:=0)> _
        Public salesOrderManagementV1UnHoldRequest As SalesOrderManagementV1UnHoldRequest

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' The argument may be Nothing. The constructor assigns it without a check, and the field
        ''' then stays Nothing.
        ''' </summary>
        Public Sub New(ByVal salesOrderManagementV1UnHoldRequest As SalesOrderManagementV1UnHoldRequest)
            MyBase.New()
            Me.salesOrderManagementV1UnHoldRequest = salesOrderManagementV1UnHoldRequest
        End Sub
    End Class


    ''' <summary>
    ''' This contract receives the release-hold reply, read from an unwrapped body into the field
    ''' below.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=False), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Class salesOrderManagementV1UnHoldResponse1

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://shop.example/default/soap/default?services=salesOrderManagementV1", Order:=0)> _
        Public salesOrderManagementV1UnHoldResponse As SalesOrderManagementV1UnHoldResponse

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal salesOrderManagementV1UnHoldResponse As SalesOrderManagementV1UnHoldResponse)
            MyBase.New()
            ' Me. marks the field as the target. Dropping it would assign the parameter to itself
            ' and leave this wrapper's payload Nothing.
            Me.salesOrderManagementV1UnHoldResponse = salesOrderManagementV1UnHoldResponse
        End Sub
    End Class
End Namespace
