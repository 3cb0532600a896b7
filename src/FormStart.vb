Public Class FormStart

    ''' <summary>
    ''' The Auftrag rows of the last import; OrderSync adds each one it writes.
    ''' </summary>
    Public ListPopUps As New List(Of dsVorgang.buchvorgangRow)

    Private Sub FormStart_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            FormSettings.LoadSettings()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ButtonSettings_Click(sender As Object, e As EventArgs) Handles ButtonSettings.Click
        Using dialog As New FormSettings
            dialog.ShowDialog(Me)
        End Using
    End Sub

    Private Sub ButtonImport_Click(sender As Object, e As EventArgs) Handles ButtonImport.Click
        ListPopUps.Clear()
        Dim sync As New OrderSync
        sync.ImportNewOrders()
        ListBoxAuftraege.Items.Clear()
        For Each vorgang In ListPopUps
            ListBoxAuftraege.Items.Add("Auftrag " & vorgang.Nummer & ", Kunde " & vorgang.KundNr & ", " & vorgang.Woher)
        Next
    End Sub

    ''' <summary>
    ''' Shows the progress of a running job; value goes from 0 to 1.
    ''' </summary>
    Public Sub setProgress(ByVal value As Decimal)
        ProgressBar1.Value = CInt(value * ProgressBar1.Maximum)
        ProgressBar1.Refresh()
    End Sub

End Class
