<%@ Page Language="C#" AutoEventWireup="false" Inherits="Fennoren.TO.Transaction.ShowTO4IxneLin" %>
<%@ Register Assembly="DevExpress.XtraReports.v8.2" Namespace="DevExpress.XtraReports.Web" TagPrefix="dxxr" %>
<%-- Language is C# only because Mono has no Visual Basic compiler for markup; the page's code is in ShowTO4IxneLin.aspx.vb. --%>
<!DOCTYPE html>
<html>
<head id="Head1" runat="server">
    <title>Transfer Out Copy</title>
</head>
<body>
    <form id="form1" runat="server">
        <dxxr:ReportToolbar ID="ReportToolbar1" runat="server" />
        <dxxr:ReportViewer ID="rptViewer" runat="server" />
        <div id="lblError" runat="server"></div>
        <asp:Label ID="lblResult" runat="server" Visible="false" />
    </form>
</body>
</html>
