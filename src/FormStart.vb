Public Class FormStart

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

    ''' <summary>
    ''' Shows the progress of a running job; value goes from 0 to 1.
    ''' </summary>
    Public Sub setProgress(ByVal value As Decimal)
        ProgressBar1.Value = CInt(value * ProgressBar1.Maximum)
        ProgressBar1.Refresh()
    End Sub

End Class
