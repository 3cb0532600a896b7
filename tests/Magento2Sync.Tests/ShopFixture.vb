Imports System.IO
Imports IntraSell_DLL

''' <summary>
''' Starts the shop stand-in on a copy of its sample data and points the program's settings at it;
''' stops it at the end.
''' </summary>
Public Class ShopFixture
    Implements IDisposable

    Public Const Bearer As String = "sample-bearer-token"
    Public ReadOnly DataFile As String = Path.GetTempFileName()
    Private ReadOnly shop As Process

    Public Sub New()
        Dim folder = AppDomain.CurrentDomain.BaseDirectory
        File.Copy(Path.Combine(folder, "shop.xml"), DataFile, True)
        shop = Process.Start(New ProcessStartInfo("mono", """" & Path.Combine(folder, "Shop.exe") & """ """ & DataFile & """ 8443 8480") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        ' It tells when it listens.
        shop.StandardOutput.ReadLine()
        UseSettings(Bearer, "default=1")
    End Sub

    ''' <summary>
    ''' The ERP settings that FormSettings.LoadSettings copies into My.Settings on OpenConn.
    ''' </summary>
    Public Shared Sub UseSettings(ByVal bearer As String, ByVal storeViews As String)
        Dim settings As New ClassSettings
        settings.Write("Magento2Sync.Magento2_Bearer", bearer)
        settings.Write("Magento2Sync.Magento2_Base_URL", "https://localhost:8443/default/soap/default?services=")
        settings.Write("Magento2Sync.Store_Views", storeViews)
        settings.Write("Magento2Sync.Store_Id", "1")
        settings.Write("Magento2Sync.Website_Id", "1")
        settings.Write("Magento2Sync.Root_Category_Id", "2")
        FormSettings.LoadSettings()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        shop.Kill()
        shop.WaitForExit()
        File.Delete(DataFile)
    End Sub

End Class
