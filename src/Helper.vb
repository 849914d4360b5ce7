Imports System.Configuration
Imports System.IO
Imports System.Web
Imports Npgsql

Namespace Global.Fennoren.Web.Help
    Public Enum ErrorMsgFormat
        Html
    End Enum

    ''' <summary>
    ''' Database and formatting helpers for the print formats and pages. The stored procedures are PostgreSQL
    ''' functions that return text; their parameter names keep the case of the names passed here.
    ''' </summary>
    Public Class Helper
        ''' <summary>A new, unopened connection from the connection string "Shopaid" of the config file.</summary>
        Public Shared Function GetConnection() As Common.DbConnection
            Return New NpgsqlConnection(ConfigurationManager.ConnectionStrings("Shopaid").ConnectionString)
        End Function

        ''' <summary>A Format() pattern with that many decimals: 2 gives "0.00".</summary>
        Public Shared Function GetPrecision4FormatFnc(ByVal Precision As Integer) As String
            Return "0" & If(Precision > 0, "." & New String("0"c, Precision), "")
        End Function

        ''' <summary>
        ''' The store's quantity pattern for a report, such as "{0:0.000}". The arguments that the callers pass as
        ''' False or Nothing have no behaviour here.
        ''' </summary>
        Public Shared Function GetPrecision4XtraReportQty(ByVal Con As Common.DbConnection, ByVal Unused1 As Boolean, ByVal StoreCode As Integer, ByVal Unused2 As Boolean, ByVal Unused3 As Object, ByVal Unused4 As Boolean, ByVal Unused5 As Object) As String
            Using Cmd As New NpgsqlCommand("SELECT QtyPrecision FROM Stores WHERE StoreCode = @StoreCode", CType(Con, NpgsqlConnection))
                Cmd.Parameters.AddWithValue("StoreCode", StoreCode)
                Return "{0:" & GetPrecision4FormatFnc(CInt(Cmd.ExecuteScalar())) & "}"
            End Using
        End Function

        ''' <summary>Runs the procedure with that one argument on a connection of its own and returns its text.</summary>
        Public Shared Function GetResult4StoredProcedure(ByVal ProcedureName As String, ByVal Value As Object) As String
            Using Con = CType(GetConnection(), NpgsqlConnection), Cmd As New NpgsqlCommand(ProcedureName, Con)
                Con.Open()
                Cmd.Parameters.AddWithValue(Value)
                Return Execute(Cmd)
            End Using
        End Function

        ''' <summary>
        ''' Runs the procedure with the table's entries as named arguments and returns its text; with ReadXml, the
        ''' XML that it returns is read into DS. The arguments that the callers pass as Nothing have no behaviour here.
        ''' </summary>
        Public Shared Function GetResult(ByVal Con As Common.DbConnection, ByVal Params As Hashtable, ByVal ProcedureName As String, ByVal ReadXml As Boolean, ByVal Unused1 As Object, ByVal DS As DataSet, ByVal Unused2 As Object, ByVal Unused3 As Object) As String
            Using Cmd As New NpgsqlCommand(ProcedureName, CType(Con, NpgsqlConnection))
                For Each Param As DictionaryEntry In Params
                    Cmd.Parameters.AddWithValue(CStr(Param.Key), Param.Value)
                Next
                Dim Result As String = Execute(Cmd)
                If ReadXml Then DS.ReadXml(New StringReader(Result))
                Return Result
            End Using
        End Function

        Private Shared Function Execute(ByVal Cmd As NpgsqlCommand) As String
            Cmd.CommandType = CommandType.StoredProcedure
            Return Convert.ToString(Cmd.ExecuteScalar())
        End Function

        ''' <summary>The error's message as HTML-encoded text.</summary>
        Public Shared Function FormatErrorMessage(ByVal Ex As Exception, ByVal Format As ErrorMsgFormat) As String
            Return HttpUtility.HtmlEncode(Ex.Message)
        End Function
    End Class
End Namespace
