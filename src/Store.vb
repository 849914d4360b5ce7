Namespace Global.Fennoren.Shopaid.Data4Sql
    ''' <summary>
    ''' The store row that a filter selects, such as "StoreCode = 1". Precision stays 0 when no row is selected.
    ''' </summary>
    Public Class Store
        Public ReadOnly Property Precision As Integer

        Public Sub New(ByVal Filter As String, ByVal Con As Common.DbConnection)
            Using Cmd = Con.CreateCommand()
                Cmd.CommandText = "SELECT Precision FROM Stores WHERE " & Filter
                Precision = CInt(Cmd.ExecuteScalar())
            End Using
        End Sub
    End Class
End Namespace
