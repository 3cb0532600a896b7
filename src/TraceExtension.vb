Imports System.IO
Imports System.Web.Services.Protocols

''' <summary>
''' Writes each SOAP message of a method marked with TraceExtensionAttribute to the attribute's
''' Filename: the request after it is serialized, the response before it is read.
''' </summary>
Public Class TraceExtension
    Inherits SoapExtension

    Private wireStream As Stream
    Private messageStream As Stream
    Private filename As String

    Public Overrides Function ChainStream(ByVal stream As Stream) As Stream
        wireStream = stream
        messageStream = New MemoryStream()
        Return messageStream
    End Function

    Public Overloads Overrides Function GetInitializer(ByVal methodInfo As LogicalMethodInfo, ByVal attribute As SoapExtensionAttribute) As Object
        Return CType(attribute, TraceExtensionAttribute).Filename
    End Function

    Public Overloads Overrides Function GetInitializer(ByVal serviceType As Type) As Object
        Return New TraceExtensionAttribute().Filename
    End Function

    Public Overrides Sub Initialize(ByVal initializer As Object)
        filename = CStr(initializer)
    End Sub

    Public Overrides Sub ProcessMessage(ByVal message As SoapMessage)
        Select Case message.Stage
            Case SoapMessageStage.AfterSerialize
                WriteMessage(message.Stage, messageStream)
                messageStream.CopyTo(wireStream)
            Case SoapMessageStage.BeforeDeserialize
                wireStream.CopyTo(messageStream)
                WriteMessage(message.Stage, messageStream)
        End Select
    End Sub

    ''' <summary>
    ''' Appends the message to the file and leaves the stream at its start.
    ''' </summary>
    Private Sub WriteMessage(ByVal stage As SoapMessageStage, ByVal stream As Stream)
        stream.Position = 0
        Using writer As New StreamWriter(filename, True)
            writer.WriteLine("----- " & stage.ToString & " " & Now.ToString("yyyy-MM-dd HH:mm:ss"))
            writer.WriteLine(New StreamReader(stream).ReadToEnd())
        End Using
        stream.Position = 0
    End Sub

End Class
