' Keeps the Magento2Sync settings and the IntraSell connection string in step between the
' ClassSettings store, My.Settings and the form's text boxes. LoadSettings copies stored values
' into My.Settings, the load handler shows them, and the save button writes the boxes back to the
' store. After saving, the load handler runs again before the form closes.
Imports IntraSell_DLL

Public Class FormSettings

    Public Shared Sub LoadSettings()

        Dim ClassSettings As New ClassSettings

        My.Settings.Magento2_Bearer = ClassSettings.Read("Magento2Sync.Magento2_Bearer")
        My.Settings.Store_Id = ClassSettings.Read("Magento2Sync.Store_Id")
        My.Settings.Website_Id = ClassSettings.Read("Magento2Sync.Website_Id")
        My.Settings.Store_Views = ClassSettings.Read("Magento2Sync.Store_Views")
        My.Settings.Root_Category_Id = ClassSettings.Read("Magento2Sync.Root_Category_Id")

        ' Both image settings come from the single productimages key, so productimagesLarge always
        ' ends up equal to productimages and has no text box of its own.
        My.Settings.productimagesLarge = ClassSettings.Read("Magento2Sync.productimages")
        My.Settings.productimages = ClassSettings.Read("Magento2Sync.productimages")

        My.Settings.Magento2_Base_URL = ClassSettings.Read("Magento2Sync.Magento2_Base_URL")
        ' An empty stored URL is replaced by this default in My.Settings only, and it is not
        ' written back to the store.
        If My.Settings.Magento2_Base_URL = "" Then
            My.Settings.Magento2_Base_URL = "https://shop.mystore.example/default/soap/default?services="
        End If

        My.Settings.intrasell_daten_2ConnectionString = ClassSettings.Read("intrasell_daten_2_ConnectionString")

    End Sub

    Private Sub FormSettings_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            LoadSettings()
            TextBoxMagento2_Bearer.text = My.Settings.Magento2_Bearer
            TextBoxStoreViews.text = My.Settings.Store_Views
            TextBoxStoreId.text = My.Settings.Store_Id
            TextBoxWebSiteId.text = My.Settings.Website_Id
            TextBoxProductImagesFolder.text = My.Settings.productimages
            TextBoxRootCategoryId.text = My.Settings.Root_Category_Id
            TextBoxMagento2BaseURL.text = My.Settings.Magento2_Base_URL
            TextBoxIntraSell.text = My.Settings.intrasell_daten_2ConnectionString

        Catch ex As Exception
            ' If any read fails, a message is shown and the boxes after the failing line keep
            ' their previous text.
            MsgBox(ex.Message)
        End Try


    End Sub

    'Save settings
    Private Sub ButtonSpeichern_Click(sender As Object, e As EventArgs) Handles ButtonSpeichern.Click
        Try

            Dim ClassSettings As New ClassSettings
            ClassSettings.Write("Magento2Sync.Magento2_Bearer", TextBoxMagento2_Bearer.Text)
            ClassSettings.Write("Magento2Sync.Store_Id", TextBoxStoreId.Text)
            ClassSettings.Write("Magento2Sync.Store_Views", TextBoxStoreViews.Text)
            ClassSettings.Write("Magento2Sync.Website_Id", TextBoxWebSiteId.Text)
            ClassSettings.Write("Magento2Sync.Root_Category_Id", TextBoxRootCategoryId.Text)
            ClassSettings.Write("Magento2Sync.productimages", TextBoxProductImagesFolder.Text)
            ClassSettings.Write("Magento2Sync.Magento2_Base_URL", TextBoxMagento2BaseURL.Text)
            ClassSettings.Write("intrasell_daten_2_ConnectionString", TextBoxIntraSell.Text)
            ' Rerunning the load handler refreshes My.Settings from the store, so code that reads
            ' My.Settings after the form closes sees the saved values. If any write throws, the
            ' form stays open.
            FormSettings_Load(Nothing, Nothing)
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub ButtonAbbrechen_Click(sender As Object, e As EventArgs) Handles ButtonAbbrechen.Click
        Me.Close()
    End Sub


End Class
