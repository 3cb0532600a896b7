''' <summary>
''' Returns a Magento2Conn when the Magento2_Bearer setting is non-empty, and a MagentoConn
''' otherwise.
''' </summary>
Class MagentoConnFactory

    Public Shared Function CreateConn() As MagentoConnInterface
        If My.Settings.Magento2_Bearer.Length > 0 Then
            Return New Magento2Conn()
        Else
            Return New MagentoConn()
        End If
    End Function

End Class
