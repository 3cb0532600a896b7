' Stand-in for the ERP library's prices and numbering (IntraSell_Net_Base.IntraSellPreise).
Imports MySql.Data.MySqlClient

Namespace IntraSell_Net_Base

    Public Class IntraSellPreise

        Private connectionString As String

        Public Sub Init(ByVal connectionString As String)
            Me.connectionString = connectionString
        End Sub

        ''' <summary>
        ''' The next Nummer of that Typ in buchvorgang.
        ''' </summary>
        Public Function GetNewVorgangNummer(ByVal typ As String, ByVal kundNr As Integer) As Integer
            Using conn As New MySqlConnection(connectionString)
                conn.Open()
                Dim cmd As New MySqlCommand("select coalesce(max(Nummer), 0) + 1 from buchvorgang where Typ = @Typ", conn)
                cmd.Parameters.AddWithValue("@Typ", typ)
                Return CInt(cmd.ExecuteScalar())
            End Using
        End Function

    End Class

End Namespace
