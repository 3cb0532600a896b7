Imports MySql.Data.MySqlClient

''' <summary>
''' The ERP database of the tests (MariaDB, made by scripts/db).
''' </summary>
Public Class ErpDatabase

    Public Const ConnectionString As String = "Server=localhost;Database=intrasell;Uid=intrasell;Pwd=intrasell"

    Public Shared Sub Clear()
        ' Sends all five deletes as one batch through Execute, so later rows in these tables come
        ' only from what a test inserts.
        Execute("delete from buchvorgang; delete from `buchvorgang-artikel`; delete from ofAdressen; delete from `ofAdressen-weitere`; delete from grArtikel")
    End Sub

    Public Shared Sub Execute(ByVal sql As String, ByVal ParamArray values As Object())
        Using conn As New MySqlConnection(ConnectionString)
            conn.Open()
            Dim cmd As New MySqlCommand(sql, conn)
            For i = 0 To values.Length - 1
                ' Values bind by position to @p0, @p1 and so on: Execute("delete from grArtikel
                ' where id=@p0", 5) passes 5 as @p0.
                cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Public Shared Function Rows(ByVal sql As String) As DataRow()
        Dim table As New DataTable
        Using adapter As New MySqlDataAdapter(sql, ConnectionString)
            adapter.Fill(table)
        End Using
        ' Select with no filter returns every filled row as an array, or an empty array when the
        ' query finds none.
        Return table.Select()
    End Function

End Class
