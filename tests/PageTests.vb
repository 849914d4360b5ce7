Imports System.Configuration
Imports System.Net
Imports Npgsql
Imports Xunit

<Collection("Database")>
Public Class PageTests
    Private Shared Function GetPage() As String
        Return New WebClient().DownloadString(ConfigurationManager.AppSettings("PageUrl"))
    End Function

    Private Shared Sub RenumberSampleTransfer(ByVal Number As Integer, ByVal NewNumber As Integer)
        Using Con As New NpgsqlConnection(ConfigurationManager.ConnectionStrings("Shopaid").ConnectionString), Cmd As New NpgsqlCommand("UPDATE TransferOuts SET ToNumber = @NewNumber WHERE ToNumber = @Number", Con)
            Cmd.Parameters.AddWithValue("Number", Number)
            Cmd.Parameters.AddWithValue("NewNumber", NewNumber)
            Con.Open()
            Cmd.ExecuteNonQuery()
        End Using
    End Sub

    <Fact>
    Public Sub ThePageShowsTheTransferOutCopy()
        Dim Page = GetPage()
        Assert.Contains("Fennoren Fresh", Page)
        Assert.Contains("Sunflower Oil 1 L", Page)
        Assert.Contains("49.50", Page)
        Assert.Contains("9723.00", Page)
        Assert.DoesNotContain("lblResult", Page)
    End Sub

    <Fact>
    Public Sub ThePageShowsTheErrorInsteadOfTheReportWhenThePrintFails()
        RenumberSampleTransfer(203, 1203)
        Try
            Dim Page = GetPage()
            Assert.Contains("<span id=""lblResult"">No Records</span>", Page)
            Assert.DoesNotContain("rptViewer", Page)
            Assert.DoesNotContain("ReportToolbar1", Page)
        Finally
            RenumberSampleTransfer(1203, 203)
        End Try
    End Sub
End Class
