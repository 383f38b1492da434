<%@ Page Language="vb" AutoEventWireup="false" CodeBehind="ShowDorrenia.aspx.vb" Inherits="Fennoren.Invoice.Transaction.ShowDorrenia" %>
<html>
<head id="Head1" runat="server">
    <title>Print</title>
</head>
<body>
    <form id="frmPrint" runat="server">
        <dxxr:ReportToolbar ID="rptToolbar" runat="server" />
        <dxxr:ReportViewer ID="rptViewer" runat="server" />
        <dxxr:ReportToolbar ID="Reporttoolbar1" runat="server" />
    </form>
</body>
</html>
