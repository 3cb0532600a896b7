' Stand-in for the ERP library's database helpers (IntraSell_DLL.FunctionsDB).
Namespace IntraSell_DLL

    Public Class FunctionsDB

        ''' <summary>
        ''' True for Nothing and for a database NULL.
        ''' </summary>
        Public Shared Function IsNull(ByVal value As Object) As Boolean
            Return value Is Nothing OrElse IsDBNull(value)
        End Function

    End Class

End Namespace
