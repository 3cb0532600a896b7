' Stand-in for the ERP's settings class (IntraSell_DLL.ClassSettings): the real one belongs to the
' ERP and is not available here. Keeps the values in one per-user XML file.
Imports System.IO
Imports System.Xml.Linq

Namespace IntraSell_DLL

    Public Class ClassSettings

        Private Shared ReadOnly FileName As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "IntraSell", "settings.xml")

        ''' <summary>
        ''' The stored value, or "" for a key never written.
        ''' </summary>
        Public Function Read(ByVal key As String) As String
            Dim setting = LoadFile().Root.Elements("setting").FirstOrDefault(Function(x) x.@key = key)
            If setting Is Nothing Then Return ""
            Return setting.Value
        End Function

        Public Sub Write(ByVal key As String, ByVal value As String)
            Dim doc = LoadFile()
            Dim setting = doc.Root.Elements("setting").FirstOrDefault(Function(x) x.@key = key)
            If setting Is Nothing Then
                setting = <setting key=<%= key %>/>
                doc.Root.Add(setting)
            End If
            setting.Value = value
            Directory.CreateDirectory(Path.GetDirectoryName(FileName))
            doc.Save(FileName)
        End Sub

        Private Function LoadFile() As XDocument
            If File.Exists(FileName) Then Return XDocument.Load(FileName)
            Return New XDocument(<settings/>)
        End Function

    End Class

End Namespace
