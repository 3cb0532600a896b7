' Stand-in for the web shop, which cannot be had here: a small server that keeps one shop's data
' in an XML file and answers the SOAP calls that Magento2Conn (Magento 2 services, HTTPS) and
' MagentoConn (the older API, HTTP) make, on localhost only.
Imports System.IO
Imports System.Net
Imports System.Text
Imports System.Xml.Linq

Module Program

    Public Data As XDocument
    Private DataFile As String

    ''' <summary>
    ''' Arguments: the data file, the HTTPS port for the Magento 2 services and the HTTP port for
    ''' the older API.
    ''' </summary>
    Sub Main(ByVal args As String())
        DataFile = args(0)
        Data = XDocument.Load(DataFile)
        Dim listener As New HttpListener
        listener.Prefixes.Add("https://localhost:" & args(1) & "/")
        If args.Length > 2 Then listener.Prefixes.Add("http://localhost:" & args(2) & "/")
        listener.Start()
        Console.WriteLine("Shop stand-in listening on " & String.Join(" ", listener.Prefixes))
        Do
            Dim context = listener.GetContext()
            Try
                Handle(context)
            Catch ex As Exception
                Console.Error.WriteLine(ex)
            Finally
                context.Response.Close()
            End Try
        Loop
    End Sub

    Public Sub Save()
        Data.Save(DataFile)
    End Sub

    Private Sub Handle(ByVal context As HttpListenerContext)
        Dim request As XDocument
        Using reader As New StreamReader(context.Request.InputStream, Encoding.UTF8)
            request = XDocument.Parse(reader.ReadToEnd())
        End Using
        Dim envelope = request.Root
        Dim call_ = envelope.Elements().First(Function(x) x.Name.LocalName = "Body").Elements().First()
        Dim answer As XDocument
        Try
            If context.Request.Url.Scheme = "https" Then
                answer = Magento2Soap.Answer(context.Request, envelope.Name.Namespace, call_)
            Else
                answer = MagentoApi.Answer(envelope.Name.Namespace, call_)
            End If
            context.Response.StatusCode = 200
        Catch ex As ShopFault
            answer = Fault(envelope.Name.Namespace, ex.Message)
            context.Response.StatusCode = 500
        End Try
        Dim bytes = Encoding.UTF8.GetBytes(answer.ToString(SaveOptions.DisableFormatting))
        context.Response.ContentType = If(envelope.Name.NamespaceName = Soap12, "application/soap+xml; charset=utf-8", "text/xml; charset=utf-8")
        context.Response.ContentLength64 = bytes.Length
        ' One call a connection, so that clients keep no connection to a stand-in that was restarted.
        context.Response.KeepAlive = False
        context.Response.OutputStream.Write(bytes, 0, bytes.Length)
    End Sub

    Public Const Soap12 As String = "http://www.w3.org/2003/05/soap-envelope"

    ''' <summary>
    ''' A SOAP fault in the envelope's version.
    ''' </summary>
    Private Function Fault(ByVal env As XNamespace, ByVal message As String) As XDocument
        Dim body As XElement
        If env.NamespaceName = Soap12 Then
            body = New XElement(env + "Fault",
                New XElement(env + "Code", New XElement(env + "Value", "env:Sender")),
                New XElement(env + "Reason", New XElement(env + "Text", New XAttribute(XNamespace.Xml + "lang", "en"), message)))
        Else
            body = New XElement(env + "Fault", New XElement("faultcode", "env:Client"), New XElement("faultstring", message))
        End If
        Return New XDocument(New XElement(env + "Envelope", New XAttribute(XNamespace.Xmlns + "env", env.NamespaceName), New XElement(env + "Body", body)))
    End Function

End Module

''' <summary>
''' A request the shop refuses; it is answered with a SOAP fault.
''' </summary>
Public Class ShopFault
    Inherits Exception

    Public Sub New(ByVal message As String)
        MyBase.New(message)
    End Sub
End Class
