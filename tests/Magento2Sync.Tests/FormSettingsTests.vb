Imports IntraSell_DLL
Imports Xunit

Public Class FormSettingsTests

    ''' <summary>
    ''' xUnit creates a new class instance for each test, so every test works with its own
    ''' ClassSettings object.
    ''' </summary>
    Private ReadOnly Settings As New ClassSettings

    Private Function ShownDialog() As FormSettings
        Dim dialog As New FormSettings
        ' Show rather than ShowDialog, which would block the test until the form closed; the form
        ' stays open so the test can fill its boxes and click its buttons.
        dialog.Show()
        Return dialog
    End Function

    <Fact>
    Public Sub DialogShowsStoredValues()
        Settings.Write("Magento2Sync.Store_Views", "default=3,en=4")
        Settings.Write("intrasell_daten_2_ConnectionString", "server=localhost;database=erp")
        Dim dialog = ShownDialog()
        Assert.Equal("default=3,en=4", dialog.TextBoxStoreViews.Text)
        Assert.Equal("server=localhost;database=erp", dialog.TextBoxIntraSell.Text)
        dialog.Close()
    End Sub

    <Fact>
    Public Sub SpeichernStoresAllValuesAndRefreshesMySettings()
        Dim dialog = ShownDialog()
        dialog.TextBoxMagento2_Bearer.Text = "token-1"
        dialog.TextBoxStoreId.Text = "5"
        dialog.TextBoxStoreViews.Text = "de=5"
        dialog.TextBoxWebSiteId.Text = "2"
        dialog.TextBoxRootCategoryId.Text = "7"
        dialog.TextBoxProductImagesFolder.Text = "/srv/images/"
        dialog.TextBoxMagento2BaseURL.Text = "https://localhost:8443/default/soap/default?services="
        dialog.TextBoxIntraSell.Text = "server=db;database=erp"
        ' PerformClick runs the Click handler as a user's click would, so the values are stored
        ' before the asserts below read them.
        dialog.ButtonSpeichern.PerformClick()

        Assert.Equal("token-1", Settings.Read("Magento2Sync.Magento2_Bearer"))
        Assert.Equal("5", Settings.Read("Magento2Sync.Store_Id"))
        Assert.Equal("de=5", Settings.Read("Magento2Sync.Store_Views"))
        Assert.Equal("2", Settings.Read("Magento2Sync.Website_Id"))
        Assert.Equal("7", Settings.Read("Magento2Sync.Root_Category_Id"))
        Assert.Equal("/srv/images/", Settings.Read("Magento2Sync.productimages"))
        Assert.Equal("https://localhost:8443/default/soap/default?services=", Settings.Read("Magento2Sync.Magento2_Base_URL"))
        Assert.Equal("server=db;database=erp", Settings.Read("intrasell_daten_2_ConnectionString"))

        ' Saving must also refresh the application's My.Settings in memory; productimagesLarge
        ' receives the text of TextBoxProductImagesFolder.
        Dim mySettings = Global.Magento2Sync.My.MySettings.Default
        Assert.Equal("token-1", mySettings.Magento2_Bearer)
        Assert.Equal("de=5", mySettings.Store_Views)
        Assert.Equal("/srv/images/", mySettings.productimagesLarge)
        Assert.Equal("server=db;database=erp", mySettings.intrasell_daten_2ConnectionString)
        ' Saving is expected to leave the dialog no longer visible.
        Assert.False(dialog.Visible)
    End Sub

    <Fact>
    Public Sub EmptyShopUrlFallsBackToTheDefault()
        Dim dialog = ShownDialog()
        dialog.TextBoxMagento2BaseURL.Text = ""
        dialog.ButtonSpeichern.PerformClick()

        ' A new dialog reads the stored value again, and for an empty shop URL it must show the
        ' default address rather than a blank box.
        Dim again = ShownDialog()
        Assert.Equal("https://shop.mystore.example/default/soap/default?services=", again.TextBoxMagento2BaseURL.Text)
        again.Close()
    End Sub

    <Fact>
    Public Sub AbbrechenStoresNothing()
        Settings.Write("Magento2Sync.Root_Category_Id", "2")
        Dim dialog = ShownDialog()
        dialog.TextBoxRootCategoryId.Text = "99"
        dialog.ButtonAbbrechen.PerformClick()
        ' The earlier 2 must remain, because Abbrechen leaves without writing the 99 typed into
        ' the box.
        Assert.Equal("2", Settings.Read("Magento2Sync.Root_Category_Id"))
    End Sub

End Class
