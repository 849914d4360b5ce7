Namespace Global.Fennoren.Shopaid.Interfaces
    ''' <summary>
    ''' A transfer-out print format: the caller sets the transfer's keys and the print type, then CreatePrint returns
    ''' the filled report.
    ''' </summary>
    Public Interface ITOPrint
        Property FilePath() As String
        Property ImagePath() As String
        Property Mode() As String
        Property StoreCode() As Integer
        Property TerminalNumber() As Integer
        Property TransactionDate() As Date
        Property TransactionNumber() As Integer
        Property TransactionSeries() As String
        Property ToStoreCode() As Integer
        Property Type() As String
        Function CreatePrint() As Object
    End Interface
End Namespace
