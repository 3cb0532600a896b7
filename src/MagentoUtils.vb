Public Class MagentoUtils

    ''' <summary>
    ''' The shop's date format, for example 2024-03-01 14:05:00.
    ''' </summary>
    Public Shared Function toMagentoDateFormat(ByVal value As Date) As String
        Return value.ToString("yyyy-MM-dd HH:mm:ss", Globalization.CultureInfo.InvariantCulture)
    End Function

End Class
