Imports System.IO

''' <summary>
''' Appends time-stamped lines to Magento2Sync.log in the working directory.
''' </summary>
Module ModuleLog

    Public Const LogFile As String = "Magento2Sync.log"

    Public Sub Log(ByVal text As String)
        SyncLock GetType(ModuleLog)
            File.AppendAllText(LogFile, Now.ToString("yyyy-MM-dd HH:mm:ss") & " " & text & Environment.NewLine)
        End SyncLock
    End Sub

    Public Sub Log(ByVal ex As Exception)
        If ex Is Nothing Then Exit Sub
        Log(ex.ToString)
    End Sub

End Module
