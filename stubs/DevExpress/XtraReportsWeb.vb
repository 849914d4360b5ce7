' Stand-in for DevExpress XtraReports 8.2 (served by no registry): the web controls that show a report.
' ReportViewer writes its Report as plain HTML: the report header, the group header once, the detail band once for
' each row of the DataSource's DataMember table (bound cells show that row's values), then the report footer.
' No paging, export or layout engine: a band's controls stand in lines by their top, each line in order of left.
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI

Namespace DevExpress.XtraReports.Web
    Public Class ReportToolbar
        Inherits WebControl

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Div)
        End Sub
    End Class

    Public Class ReportViewer
        Inherits WebControl

        Public Property Report As XtraReport

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Div)
        End Sub

        Protected Overrides Sub RenderContents(ByVal writer As HtmlTextWriter)
            If Report Is Nothing Then Return
            RenderBands(Of ReportHeaderBand)(writer, Nothing)
            RenderBands(Of GroupHeaderBand)(writer, Nothing)
            Dim source = TryCast(Report.DataSource, DataSet)
            If source IsNot Nothing Then
                For Each row As DataRow In source.Tables(Report.DataMember).Rows
                    RenderBands(Of DetailBand)(writer, row)
                Next
            End If
            RenderBands(Of ReportFooterBand)(writer, Nothing)
        End Sub

        Private Sub RenderBands(Of T As Band)(ByVal writer As HtmlTextWriter, ByVal row As DataRow)
            For Each band In Report.Bands.OfType(Of T)()
                writer.Write("<div style=""min-height:{0}px"">", band.Height)
                RenderControls(writer, band.Controls, row)
                writer.Write("</div>")
            Next
        End Sub

        Private Shared Sub RenderControls(ByVal writer As HtmlTextWriter, ByVal controls As IEnumerable(Of XRControl), ByVal row As DataRow)
            Dim lineTop = 0
            For Each line In controls.GroupBy(Function(c) c.Location.Y).OrderBy(Function(l) l.Key)
                writer.Write("<div style=""display:flex;margin-top:{0}px"">", line.Key - lineTop)
                Dim lineLeft = 0
                For Each c In line.OrderBy(Function(x) x.Location.X)
                    writer.Write("<div style=""box-sizing:border-box;margin-left:{0}px;width:{1}px;min-height:{2}px;{3}"">", c.Location.X - lineLeft, c.Size.Width, c.Size.Height, CssOf(c))
                    writer.WriteEncodedText(If(TextOf(c, row), ""))
                    RenderControls(writer, c.Children, row)
                    writer.Write("</div>")
                    lineLeft = c.Location.X + c.Size.Width
                Next
                writer.Write("</div>")
                lineTop = line.Key + line.Max(Function(c) c.Size.Height)
            Next
        End Sub

        ''' <summary>The control's Text, or in a detail row the value of the column that its Text is bound to.</summary>
        Private Shared Function TextOf(ByVal c As XRControl, ByVal row As DataRow) As String
            Dim binding = c.DataBindings.FirstOrDefault(Function(b) b.PropertyName = "Text")
            If binding Is Nothing OrElse row Is Nothing Then Return c.Text
            Return Convert.ToString(row(binding.DataMember.Substring(binding.DataMember.LastIndexOf("."c) + 1)))
        End Function

        Private Shared Function CssOf(ByVal c As XRControl) As String
            Dim css = "white-space:pre-line;text-align:" & c.TextAlignment.ToString().Replace("Top", "").Replace("Middle", "").Replace("Bottom", "").ToLower()
            For Each side In {BorderSide.Left, BorderSide.Top, BorderSide.Right, BorderSide.Bottom}
                If (c.Borders And side) <> 0 Then css &= ";border-" & side.ToString().ToLower() & ":1px solid gray"
            Next
            If c.Padding IsNot Nothing Then css &= String.Format(";padding:{0}px {1}px {2}px {3}px", c.Padding.Top, c.Padding.Right, c.Padding.Bottom, c.Padding.Left)
            If c.Font IsNot Nothing AndAlso c.Font.Bold Then css &= ";font-weight:bold"
            Return css
        End Function
    End Class
End Namespace
