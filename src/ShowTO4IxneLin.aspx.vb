' Shows a report viewer page for a transfer-out copy. It gets the ITOPrint implementation
' registered as "IxneLin" from TOPrintFormatFactory, fills in fixed transaction values and
' displays the report that CreatePrint returns. On any failure, the viewer and toolbar are hidden
' and a label shows the formatted error instead.
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports DevExpress.XtraReports.Web
Imports DevExpress.XtraReports.UI
Imports Fennoren.Shopaid
Imports Fennoren.Web
Imports Fennoren.Web.Help
Partial Public Class ShowTO4IxneLin
    Inherits System.Web.UI.Page

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim TransferOutCopy As Interfaces.ITOPrint = Nothing
        Try
            TransferOutCopy = TOPrintFormatFactory.PlugFormat("IxneLin")

            With TransferOutCopy
                .StoreCode = 1
                .TerminalNumber = 1
                .TransactionDate = CDate("2018-02-19")
                .TransactionNumber = 203
                .TransactionSeries = "TO"
                .FilePath = ""
                .Type = "Transfer Out Copy"
                .ToStoreCode = 1
                ' CreatePrint returns Object, so its result is cast to XtraReport for the viewer.
                ' Every property above must be set before this call.
                rptViewer.Report = CType(.CreatePrint, XtraReport)
            End With
        Catch ex As Exception
            rptViewer.Visible = False
            ReportToolbar1.Visible = False
            lblResult.Visible = True
            lblResult.Text = Helper.FormatErrorMessage(ex, ErrorMsgFormat.Html)
        End Try
    End Sub
End Class
