Imports System.IO
Imports System.Xml.Linq
Imports IntraSell_DLL
Imports Xunit

Public Class OrderImportTests
    Implements IClassFixture(Of ShopFixture)

    Private ReadOnly shop As ShopFixture
    ''' <summary>
    ''' Each test instance gets its own random folder, so files written by earlier tests cannot
    ''' satisfy File.Exists. The trailing separator lets file names be appended by plain
    ''' concatenation.
    ''' </summary>
    Private ReadOnly syncFolder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName()) & Path.DirectorySeparatorChar

    Public Sub New(ByVal shop As ShopFixture)
        Me.shop = shop
        ShopFixture.UseSettings(ShopFixture.Bearer, "default=1")
        ' The database is cleared and the folder created before SyncFolder points at it, so the
        ' import starts from empty tables and can write its files.
        ErpDatabase.Clear()
        Directory.CreateDirectory(syncFolder)
        Global.Magento2Sync.My.MySettings.Default("SyncFolder") = syncFolder
    End Sub

    <Fact>
    Public Sub ImportButtonWritesEachNewOrderAsAuftrag()
        ' The project's default form instance; it has to be shown before the button click takes
        ' effect.
        Dim window = Global.Magento2Sync.My.MyProject.Forms.FormStart
        window.Show()
        window.ButtonImport.PerformClick()

        Dim auftraege = ErpDatabase.Rows("select * from buchvorgang order by Nummer")
        ' Auftrag numbers are assigned in sequence, 1 and 2.
        Assert.Equal({1, 2}, auftraege.Select(Function(r) CInt(r!Nummer)))
        Assert.All(auftraege, Sub(r) Assert.Equal("AU", r!Typ))
        Assert.Equal("Online:order_id:1", auftraege(0)!Woher)
        ' Net total 25 is the two cups at 10 plus shipping at 5. The gross total of 29 is 25 plus
        ' the tax of 4.
        Assert.Equal(25D, CDec(auftraege(0)!Summe))
        Assert.Equal(4D, CDec(auftraege(0)!SummeMWST))
        Assert.Equal(29D, CDec(auftraege(0)!SummeBrutto))
        Assert.Equal("checkmo", auftraege(0)!ZahlungsMethode)
        Assert.Equal(54D, CDec(auftraege(1)!SummeBrutto))

        Dim customers = ErpDatabase.Rows("select * from ofAdressen order by IDNR")
        Assert.Equal({"anna.berger@example.com", "ben.huber@example.com"}, customers.Select(Function(r) CStr(r!Email)))
        Assert.Equal(customers(0)!IDNR, auftraege(0)!KundNr)
        Assert.Equal("Graben 1", customers(0)!Adresse)
        Dim delivery = ErpDatabase.Rows("select * from `ofAdressen-weitere`").Single()
        Assert.Equal("Hauptplatz 3", delivery!Adresse)
        Assert.Equal(delivery!id, auftraege(1)!KundNr2)

        Dim lines = ErpDatabase.Rows("select * from `buchvorgang-artikel` order by Nummer, ID").Where(Function(r) r!Nummer = 1).ToArray()
        ' Shipping is added as its own position after the item.
        Assert.Equal({"Tea cup", "Flat Rate - Fixed"}, lines.Select(Function(r) CStr(r!Bezeichnung)))
        Assert.Equal({10D, 5D}, lines.Select(Function(r) CDec(r!Preis_Netto)))
        Assert.Equal({12D, 6D}, lines.Select(Function(r) CDec(r!Preis_Brutto)))
        Assert.Equal({2D, 1D}, lines.Select(Function(r) CDec(r!MWST)))
        Assert.Equal(2D, CDec(lines(0)!Stk))
        ' The item must be linked to an ERP article, not left at 0.
        Assert.NotEqual(0, CInt(lines(0)!ArtNr))

        ' Each imported order leaves an XML file named by its increment id.
        Assert.True(File.Exists(syncFolder & "magento2intrasell_order_000000001.xml"))
        Assert.Equal(100, window.ProgressBar1.Value)
        Assert.Equal(2, window.ListBoxAuftraege.Items.Count)
        ' Each list entry reads Auftrag number, customer IDNR and origin.
        Assert.Equal("Auftrag 1, Kunde " & customers(0)!IDNR.ToString & ", Online:order_id:1", window.ListBoxAuftraege.Items(0))

        ' A second click finds no new orders: no rows are added and the list is emptied.
        window.ButtonImport.PerformClick()
        Assert.Equal(2, ErpDatabase.Rows("select * from buchvorgang").Length)
        Assert.Equal(0, window.ListBoxAuftraege.Items.Count)
    End Sub

    <Fact>
    Public Sub KnownCustomerIsFoundByEmailAndPaymentMappingApplies()
        ' An existing customer with IDNR 40 must be matched by email, so only the other order's
        ' customer is created.
        ErpDatabase.Execute("insert into ofAdressen (IDNR, Email) values (@p0, @p1)", 40, "ben.huber@example.com")
        ' Maps payment method banktransfer to Vorauskasse and sends the default store view to
        ' Mandant 2.
        Call New ClassSettings().Write("Magento2Sync.Mapping.banktransfer", "Vorauskasse")
        Call New ClassSettings().Write("Magento2Sync.Mandant.Default Store View", "2")
        Try
            Call New OrderSync().ImportNewOrders()
        Finally
            Call New ClassSettings().Write("Magento2Sync.Mapping.banktransfer", "")
            Call New ClassSettings().Write("Magento2Sync.Mandant.Default Store View", "")
        End Try
        Dim auftrag = ErpDatabase.Rows("select * from buchvorgang").Single(Function(r) r!Woher = "Online:order_id:2")
        Assert.Equal(40, CInt(auftrag!KundNr))
        Assert.Equal("Vorauskasse", auftrag!ZahlungsMethode)
        Assert.Equal(2, CInt(auftrag!MandantNr))
        Assert.Equal(2, ErpDatabase.Rows("select * from ofAdressen").Length)
    End Sub

    <Fact>
    Public Sub FailingOrderIsLoggedAndTheOthersAreImported()
        ' Restarts the shop with the first order's billing address removed. The Finally block
        ' restores the unmodified data.
        shop.Restart(Sub(data) data.Root.Element("orders").Elements().First().Element("billingAddress").Remove())
        Try
            Call New OrderSync().ImportNewOrders()
        Finally
            shop.Restart()
        End Try
        ' Order 1 fails and is logged by its increment id, while order 2 is still imported.
        Assert.Equal("Online:order_id:2", ErpDatabase.Rows("select * from buchvorgang").Single()!Woher)
        Assert.Contains("error IntraSell Auftrag for magento order_id 000000001", File.ReadAllText(ModuleLog.LogFile))
    End Sub

End Class
