Imports System.IO
Imports System.Xml.Linq
Imports IntraSell_DLL

''' <summary>
''' Starts the shop stand-in on a copy of its sample data and points the program's settings at it;
''' stops it at the end.
''' </summary>
Public Class ShopFixture
    Implements IDisposable

    Public Const Bearer As String = "sample-bearer-token"
    Public ReadOnly DataFile As String = Path.GetTempFileName()
    Private ReadOnly folder As String = AppDomain.CurrentDomain.BaseDirectory
    Private shop As Process

    Public Sub New()
        Start(Nothing)
        UseSettings(Bearer, "default=1")
    End Sub

    ''' <summary>
    ''' Restarts the stand-in on a new copy of the sample data, changed first when a change is given.
    ''' </summary>
    Public Sub Restart(Optional ByVal change As Action(Of XDocument) = Nothing)
        [Stop]()
        Start(change)
    End Sub

    Private Sub Start(ByVal change As Action(Of XDocument))
        Dim data = XDocument.Load(Path.Combine(folder, "shop.xml"))
        If change IsNot Nothing Then change(data)
        data.Save(DataFile)
        shop = Process.Start(New ProcessStartInfo("mono", """" & Path.Combine(folder, "Shop.exe") & """ """ & DataFile & """ 8443 8480") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        ' It tells when it listens, and says nothing when it could not start.
        If shop.StandardOutput.ReadLine() Is Nothing Then Throw New InvalidOperationException("The shop stand-in did not start: are its ports taken?")
    End Sub

    Private Sub [Stop]()
        shop.Kill()
        shop.WaitForExit()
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
        settings.Write("intrasell_daten_2_ConnectionString", ErpDatabase.ConnectionString)
        FormSettings.LoadSettings()
        ' The older API's sample user.
        Global.Magento2Sync.My.MySettings.Default("Magento_username") = "sync"
        Global.Magento2Sync.My.MySettings.Default("Magento_password") = "sample-api-key"
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        [Stop]()
        File.Delete(DataFile)
    End Sub

End Class
