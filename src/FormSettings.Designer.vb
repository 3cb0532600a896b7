<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormSettings
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ButtonSpeichern = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBoxWebSiteId = New System.Windows.Forms.TextBox()
        Me.TextBoxStoreId = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBoxRootCategoryId = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBoxProductImagesFolder = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBoxMagento2_Bearer = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ButtonAbbrechen = New System.Windows.Forms.Button()
        Me.TextBoxStoreViews = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TextBoxMagento2BaseURL = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TextBoxIntraSell = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'ButtonSpeichern
        '
        Me.ButtonSpeichern.Location = New System.Drawing.Point(282, 299)
        Me.ButtonSpeichern.Name = "ButtonSpeichern"
        Me.ButtonSpeichern.Size = New System.Drawing.Size(122, 41)
        Me.ButtonSpeichern.TabIndex = 0
        Me.ButtonSpeichern.Text = "Speichern"
        Me.ButtonSpeichern.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(13, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(58, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Website Id"
        '
        'TextBoxWebSiteId
        '
        Me.TextBoxWebSiteId.Location = New System.Drawing.Point(132, 13)
        Me.TextBoxWebSiteId.Name = "TextBoxWebSiteId"
        Me.TextBoxWebSiteId.Size = New System.Drawing.Size(44, 20)
        Me.TextBoxWebSiteId.TabIndex = 2
        '
        'TextBoxStoreId
        '
        Me.TextBoxStoreId.Location = New System.Drawing.Point(132, 39)
        Me.TextBoxStoreId.Name = "TextBoxStoreId"
        Me.TextBoxStoreId.Size = New System.Drawing.Size(44, 20)
        Me.TextBoxStoreId.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(13, 39)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(44, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Store Id"
        '
        'TextBoxRootCategoryId
        '
        Me.TextBoxRootCategoryId.Location = New System.Drawing.Point(132, 125)
        Me.TextBoxRootCategoryId.Name = "TextBoxRootCategoryId"
        Me.TextBoxRootCategoryId.Size = New System.Drawing.Size(44, 20)
        Me.TextBoxRootCategoryId.TabIndex = 6
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(13, 125)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(87, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Root Category Id"
        '
        'TextBoxProductImagesFolder
        '
        Me.TextBoxProductImagesFolder.Location = New System.Drawing.Point(132, 152)
        Me.TextBoxProductImagesFolder.Name = "TextBoxProductImagesFolder"
        Me.TextBoxProductImagesFolder.Size = New System.Drawing.Size(576, 20)
        Me.TextBoxProductImagesFolder.TabIndex = 8
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(13, 152)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(109, 13)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Product images folder"
        '
        'TextBoxMagento2_Bearer
        '
        Me.TextBoxMagento2_Bearer.Location = New System.Drawing.Point(132, 178)
        Me.TextBoxMagento2_Bearer.Name = "TextBoxMagento2_Bearer"
        Me.TextBoxMagento2_Bearer.Size = New System.Drawing.Size(576, 20)
        Me.TextBoxMagento2_Bearer.TabIndex = 10
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(13, 178)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(89, 13)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Magento2 Bearer"
        '
        'ButtonAbbrechen
        '
        Me.ButtonAbbrechen.Location = New System.Drawing.Point(132, 299)
        Me.ButtonAbbrechen.Name = "ButtonAbbrechen"
        Me.ButtonAbbrechen.Size = New System.Drawing.Size(122, 41)
        Me.ButtonAbbrechen.TabIndex = 11
        Me.ButtonAbbrechen.Text = "Abbrechen"
        Me.ButtonAbbrechen.UseVisualStyleBackColor = True
        '
        'TextBoxStoreViews
        '
        Me.TextBoxStoreViews.Location = New System.Drawing.Point(132, 65)
        Me.TextBoxStoreViews.Name = "TextBoxStoreViews"
        Me.TextBoxStoreViews.Size = New System.Drawing.Size(576, 20)
        Me.TextBoxStoreViews.TabIndex = 13
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(13, 65)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(63, 13)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "Store Views"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(129, 88)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(579, 34)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "List of store views and intrasell lang code: mystore=;mystore_de=DEU;mystore_ru=R" & _
    "US"
        '
        'TextBoxMagento2BaseURL
        '
        Me.TextBoxMagento2BaseURL.Location = New System.Drawing.Point(132, 202)
        Me.TextBoxMagento2BaseURL.Name = "TextBoxMagento2BaseURL"
        Me.TextBoxMagento2BaseURL.Size = New System.Drawing.Size(576, 20)
        Me.TextBoxMagento2BaseURL.TabIndex = 16
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(13, 202)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(107, 13)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "Magento2 Base URL"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(38, 248)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(85, 13)
        Me.Label9.TabIndex = 18
        Me.Label9.Text = "IntraSell Server: "
        '
        'TextBoxIntraSell
        '
        Me.TextBoxIntraSell.Location = New System.Drawing.Point(132, 248)
        Me.TextBoxIntraSell.Name = "TextBoxIntraSell"
        Me.TextBoxIntraSell.Size = New System.Drawing.Size(576, 20)
        Me.TextBoxIntraSell.TabIndex = 17
        '
        'FormSettings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(720, 352)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.TextBoxIntraSell)
        Me.Controls.Add(Me.TextBoxMagento2BaseURL)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TextBoxStoreViews)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.ButtonAbbrechen)
        Me.Controls.Add(Me.TextBoxMagento2_Bearer)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TextBoxProductImagesFolder)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TextBoxRootCategoryId)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TextBoxStoreId)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBoxWebSiteId)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ButtonSpeichern)
        Me.Name = "FormSettings"
        Me.Text = "IntraSell 2 Magento2 Settings"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ButtonSpeichern As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBoxWebSiteId As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxStoreId As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBoxRootCategoryId As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBoxProductImagesFolder As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBoxMagento2_Bearer As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ButtonAbbrechen As System.Windows.Forms.Button
    Friend WithEvents TextBoxStoreViews As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextBoxMagento2BaseURL As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TextBoxIntraSell As System.Windows.Forms.TextBox
End Class
