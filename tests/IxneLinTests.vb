Imports Fennoren.Shopaid.Interfaces
Imports Xunit

<Collection("Database")>
Public Class IxneLinTests
    Private Shared Function PrintTransfer(ByVal FromStore As Integer, ByVal ToStore As Integer, ByVal TransactionDate As Date, ByVal TransactionNumber As Integer) As TOPrint4IxneLin
        Dim Print As ITOPrint = TOPrintFormatFactory.PlugFormat("IxneLin")
        Print.StoreCode = FromStore
        Print.ToStoreCode = ToStore
        Print.TransactionDate = TransactionDate
        Print.TransactionNumber = TransactionNumber
        Print.TransactionSeries = "TO"
        Print.Type = "Transfer Out Copy"
        Return CType(Print.CreatePrint(), TOPrint4IxneLin)
    End Function

    <Fact>
    Public Sub PrintsTheSampleTransfer()
        Dim Report = PrintTransfer(1, 1, #2/19/2018#, 203)
        Assert.Equal("Fennoren Fresh" & vbCrLf & vbCrLf & "Transfer Out Copy" & vbCrLf, Report.cellStore.Text)
        Assert.Equal("Anna Nagar Store", Report.cellFromStore.Text)
        Assert.Equal("Anna Nagar Store" & vbCrLf & "12 Second Avenue," & vbCrLf & "Anna Nagar," & vbCrLf & "Near Tower Park," & vbCrLf & "Chennai - 600040" & vbCrLf, Report.cellToStore.Text)
        Assert.Equal("19/02/2018", Report.cellDate.Text)
        Assert.Equal("TO/203", Report.cellTONumber.Text)
        Dim Lines As DataTable = CType(Report.DataSource, DataSet).Tables(Report.DataMember)
        Assert.Equal("ProductDetail", Lines.TableName)
        Assert.Equal({"Basmati Rice 5 kg", "Sunflower Oil 1 L", "Toor Dal Loose"}, Lines.Rows.Cast(Of DataRow)().Select(Function(Row) CStr(Row("ProductName"))))
        Assert.Equal("ProductDetail.Quantity", Report.cellQty.DataBindings.Single().DataMember)
        Assert.Equal("49.50", Report.cellTotalQuantity.Text)
        Assert.Equal("9723.00", Report.cellTCV.Text)
    End Sub

    <Fact>
    Public Sub UsesTheStoreNameWithoutABrandAndSkipsBlankAddressLines()
        Dim Report = PrintTransfer(2, 2, #3/5/2018#, 17)
        Assert.StartsWith("Koramangala Store" & vbCrLf, Report.cellStore.Text)
        Assert.Equal("Koramangala Store" & vbCrLf & "45 Eighty Feet Road," & vbCrLf & "4th Block," & vbCrLf & "Bengaluru - 560034" & vbCrLf, Report.cellToStore.Text)
    End Sub

    <Fact>
    Public Sub AMissingStoreEndsInTheProcedureMessage()
        Dim Failure = Assert.Throws(Of ApplicationException)(Sub() PrintTransfer(1, 9, #2/19/2018#, 203))
        Assert.Equal("No store has the code 9 - ssp_GetStoreDetails4PrintOut", Failure.Message)
    End Sub

    <Fact>
    Public Sub AMissingTransferEndsInNoRecords()
        Dim Failure = Assert.Throws(Of ApplicationException)(Sub() PrintTransfer(1, 1, #2/19/2018#, 999))
        Assert.Equal("No Records", Failure.Message)
    End Sub
End Class
