' MyEndpointBehavior attaches one MyMessageInspector to a WCF client runtime. The inspector
' records each outgoing request and incoming reply as text, and logs them when Magento2Conn.DEBUG
' is set. It rewrites requests from the default store view and host to the ones held in
' Magento2Conn's shared fields, and maps replies back. Each rewrite parses the text as XML, saves
' it to a file, reads that file back and builds a new Message from it. The behavior's properties
' only read through to the inspector.
Imports System.IO
Imports System.ServiceModel.Channels
Imports System.Xml

Public Class MyEndpointBehavior
  Implements System.ServiceModel.Description.IEndpointBehavior

  ''' <summary>
  ''' One inspector instance serves every client runtime this behavior is applied to, so the Last*
  ''' values reflect the most recent call on any of them.
  ''' </summary>
  Private myMessageInspector As New MyMessageInspector
  ''' <summary>
  ''' The setters discard their value, so these properties only ever report what the inspector
  ''' captured.
  ''' </summary>
  Public Property LastRequestXML() As String
    Get
      Return myMessageInspector.LastRequestXML
    End Get
    Set(ByVal value As String)
    End Set
  End Property
  Public Property LastResponseXML() As String
    Get
      Return myMessageInspector.LastResponseXML
    End Get
    Set(ByVal value As String)
    End Set
  End Property

  Public Sub AddBindingParameters(ByVal endpoint As System.ServiceModel.Description.ServiceEndpoint, ByVal bindingParameters As System.ServiceModel.Channels.BindingParameterCollection) Implements System.ServiceModel.Description.IEndpointBehavior.AddBindingParameters
  End Sub

  Public Sub ApplyClientBehavior(ByVal endpoint As System.ServiceModel.Description.ServiceEndpoint, ByVal clientRuntime As System.ServiceModel.Dispatcher.ClientRuntime) Implements System.ServiceModel.Description.IEndpointBehavior.ApplyClientBehavior
    ' Only the client side is hooked, so incoming service calls are never inspected.
    clientRuntime.MessageInspectors.Add(myMessageInspector)
  End Sub

  Public Sub ApplyDispatchBehavior(ByVal endpoint As System.ServiceModel.Description.ServiceEndpoint, ByVal endpointDispatcher As System.ServiceModel.Dispatcher.EndpointDispatcher) Implements System.ServiceModel.Description.IEndpointBehavior.ApplyDispatchBehavior
  End Sub

  Public Sub Validate(ByVal endpoint As System.ServiceModel.Description.ServiceEndpoint) Implements System.ServiceModel.Description.IEndpointBehavior.Validate
  End Sub

End Class
Public Class MyMessageInspector
  Implements System.ServiceModel.Dispatcher.IClientMessageInspector

  Public Property LastRequestXML As String

  Public Property LastResponseXML As String

  Public Sub AfterReceiveReply(ByRef reply As System.ServiceModel.Channels.Message, ByVal correlationState As Object) Implements System.ServiceModel.Dispatcher.IClientMessageInspector.AfterReceiveReply

    ' This raw capture is later overwritten by ModifyResponse with the rewritten text, which is
    ' why the second log line shows the modified reply.
    LastResponseXML = reply.ToString
    If Magento2Conn.DEBUG Then ModuleLog.Log("ResponseXML: " + LastResponseXML)

    ' StoreView and StoreViewDomain are shared values read at each call, so changing them affects
    ' the next message.
    reply = ModifyResponse(reply, Magento2Conn.StoreView, Magento2Conn.StoreViewDomain)
    If Magento2Conn.DEBUG Then ModuleLog.Log("ResponseXML (modified): " + LastResponseXML)
  End Sub

  Public Function BeforeSendRequest(ByRef request As System.ServiceModel.Channels.Message, ByVal channel As System.ServiceModel.IClientChannel) As Object Implements System.ServiceModel.Dispatcher.IClientMessageInspector.BeforeSendRequest

    LastRequestXML = request.ToString
    If Magento2Conn.DEBUG Then ModuleLog.Log("RequestXML: " + LastRequestXML)

    ' The ByRef parameter is reassigned so that WCF sends the rewritten message instead of the
    ' original.
    request = ModifyRequest(request, Magento2Conn.StoreView, Magento2Conn.StoreViewDomain)

    Return request
  End Function

  Private Function ModifyRequest(ByRef request As Message, StoreView As String, domainStoreView As String) As Message
    Dim stream As New MemoryStream()
    Dim writer As New StreamWriter(stream)

    Dim requestString As String = request.ToString
    ' These are plain substring replacements, so every occurrence changes. With StoreView "en",
    ' "/default/x" becomes "/en/x", and so does the "/default" inside "/defaults".
    requestString = requestString.Replace("/default", "/" + StoreView)
    requestString = requestString.Replace("www.storefront.example", domainStoreView)

    writer.Write(requestString)
    writer.Flush()
    stream.Position = 0

    Dim xws1 As New XmlWriterSettings
    xws1.ConformanceLevel = ConformanceLevel.Fragment
    Dim xw As XmlWriter = XmlWriter.Create(stream, xws1)
    Dim fileName As String = "request_" + StoreView + ".xml"

    Dim xmlDoc As New XmlDocument
    ' Clearing the resolver stops the parser from fetching external DTDs or entities.
    xmlDoc.XmlResolver = Nothing
    ' If the replacements produce XML that is not well-formed, LoadXml throws, and the exception
    ' leaves BeforeSendRequest.
    xmlDoc.LoadXml(requestString)
    xmlDoc.WriteTo(xw)
    ' The rewritten XML goes to a file named after the store view in the working directory, and
    ' the new message is read from the text saved there. Calls for the same store view must not overlap.
    xmlDoc.Save(fileName)

    xw.Flush()
    xw.Close()

    stream.Position = 0
    ' The new message is built from the text read back from the saved file, and that text also
    ' becomes LastRequestXML.
    LastRequestXML = System.IO.File.ReadAllText(fileName)

    Dim xr As XmlTextReader = New XmlTextReader(New StringReader(LastRequestXML))
    xr.XmlResolver = Nothing

    ' Integer.MaxValue lifts the header size limit, and the original version is kept so that the
    ' envelope matches the binding.
    Dim newRequest As System.ServiceModel.Channels.Message =
            System.ServiceModel.Channels.Message.CreateMessage(
            xr,
            Integer.MaxValue,
            request.Version)

    ' A message built from a reader starts with no properties, so the original ones are copied
    ' across to keep transport settings.
    For Each prop In request.Properties
      newRequest.Properties.Add(prop.Key, prop.Value)
    Next

    Return newRequest

  End Function

  ''' <summary>
  ''' Reverses ModifyRequest. The domain is mapped back first, then "/" + StoreView as a whole path
  ''' segment becomes "/default". For example, "/en/x" becomes "/default/x".
  ''' </summary>
  Private Function ModifyResponse(ByRef reply As Message, StoreView As String, domainStoreView As String) As Message
    Dim stream As New MemoryStream()
    Dim writer As New StreamWriter(stream)

    Dim responseString As String = reply.ToString


    'Modify the result
    responseString = responseString.Replace(domainStoreView, "www.storefront.example")

    ' Only a whole path segment: "/en/x" and "/en?x" change, "/encoding" stays.
    responseString = System.Text.RegularExpressions.Regex.Replace(responseString, "/" + System.Text.RegularExpressions.Regex.Escape(StoreView) + "(?=[/?#""'<\s]|$)", "/default")

    writer.Write(responseString)
    writer.Flush()
    stream.Position = 0

    Dim xws1 As New XmlWriterSettings
    xws1.ConformanceLevel = ConformanceLevel.Fragment
    Dim xw As XmlWriter = XmlWriter.Create(stream, xws1)
    Dim fileName As String = "response_" + StoreView + ".xml"

    Dim xmlDoc As New XmlDocument
    xmlDoc.XmlResolver = Nothing
    xmlDoc.LoadXml(responseString)
    xmlDoc.WriteTo(xw)
    ' This uses the same file round trip as requests, with a "response_" prefix, so replies for
    ' one store view share a single file.
    xmlDoc.Save(fileName)

    xw.Flush()
    xw.Close()

    stream.Position = 0
    LastResponseXML = System.IO.File.ReadAllText(fileName)

    Dim xr As XmlTextReader = New XmlTextReader(New StringReader(LastResponseXML))
    xr.XmlResolver = Nothing

    Dim newReply As System.ServiceModel.Channels.Message =
            System.ServiceModel.Channels.Message.CreateMessage(
            xr,
            Integer.MaxValue,
            reply.Version)

    ' Unlike the request path, no properties are copied, so the new reply carries only what was
    ' parsed from the text.
    Return newReply

  End Function

End Class
