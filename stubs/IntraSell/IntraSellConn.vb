' Stand-in for the ERP library's database connection (IntraSell_DLL.IntraSellConn).
Imports MySql.Data.MySqlClient

Namespace IntraSell_DLL

    Public Class IntraSellConn

        Public MySQLConn As MySqlConnection
        Public vars As New IntraSellVars(Me)
        Private connectionString As String

        ''' <summary>
        ''' Takes the ERP database's connection string from the ERP settings.
        ''' </summary>
        Public Sub init()
            connectionString = New ClassSettings().Read("intrasell_daten_2_ConnectionString")
        End Sub

        ''' <summary>
        ''' Opens the connection. Its ConnectionString keeps the password, so it can be handed on.
        ''' </summary>
        Public Sub OpenConn()
            Dim builder As New MySqlConnectionStringBuilder(connectionString)
            builder.PersistSecurityInfo = True
            MySQLConn = New MySqlConnection(builder.ConnectionString)
            MySQLConn.Open()
        End Sub

        Public Sub CloseConn()
            If MySQLConn IsNot Nothing Then MySQLConn.Close()
        End Sub

    End Class

    ''' <summary>
    ''' Queries on an IntraSellConn's open connection.
    ''' </summary>
    Public Class IntraSellVars

        Private ReadOnly conn As IntraSellConn

        Public Sub New(ByVal conn As IntraSellConn)
            Me.conn = conn
        End Sub

        ''' <summary>
        ''' The first column of the first row, or Nothing when there is none or it is NULL.
        ''' </summary>
        Public Function FirstRow(ByVal cmd As MySqlCommand) As Object
            cmd.Connection = conn.MySQLConn
            Dim value = cmd.ExecuteScalar()
            If FunctionsDB.IsNull(value) Then Return Nothing
            Return value
        End Function

    End Class

End Namespace
