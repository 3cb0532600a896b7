<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormStart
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
        Me.ButtonSettings = New System.Windows.Forms.Button()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.ButtonImport = New System.Windows.Forms.Button()
        Me.ListBoxAuftraege = New System.Windows.Forms.ListBox()
        Me.SuspendLayout()
        '
        'ButtonSettings
        '
        Me.ButtonSettings.Location = New System.Drawing.Point(12, 12)
        Me.ButtonSettings.Name = "ButtonSettings"
        Me.ButtonSettings.Size = New System.Drawing.Size(122, 41)
        Me.ButtonSettings.TabIndex = 0
        Me.ButtonSettings.Text = "Einstellungen"
        Me.ButtonSettings.UseVisualStyleBackColor = True
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(12, 318)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(576, 23)
        Me.ProgressBar1.TabIndex = 1
        '
        'ButtonImport
        '
        Me.ButtonImport.Location = New System.Drawing.Point(140, 12)
        Me.ButtonImport.Name = "ButtonImport"
        Me.ButtonImport.Size = New System.Drawing.Size(200, 41)
        Me.ButtonImport.TabIndex = 2
        Me.ButtonImport.Text = "Neue Bestellungen importieren"
        Me.ButtonImport.UseVisualStyleBackColor = True
        '
        'ListBoxAuftraege
        '
        Me.ListBoxAuftraege.Location = New System.Drawing.Point(12, 65)
        Me.ListBoxAuftraege.Name = "ListBoxAuftraege"
        Me.ListBoxAuftraege.Size = New System.Drawing.Size(576, 238)
        Me.ListBoxAuftraege.TabIndex = 3
        '
        'FormStart
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(600, 352)
        Me.Controls.Add(Me.ListBoxAuftraege)
        Me.Controls.Add(Me.ButtonImport)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.ButtonSettings)
        Me.Name = "FormStart"
        Me.Text = "IntraSell 2 Magento2"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ButtonSettings As System.Windows.Forms.Button
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents ButtonImport As System.Windows.Forms.Button
    Friend WithEvents ListBoxAuftraege As System.Windows.Forms.ListBox
End Class
