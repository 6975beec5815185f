<%@ Page AutoEventWireup="false" CodeBehind="ShowBraveTro.aspx.vb" Inherits="Fennoren.PO.Transaction.ShowBraveTro" %>
<!DOCTYPE html>
<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server">
    <title>Internal Purchase Order</title>
</head>
<body>
    <form id="form2" runat="server">
        <span id="lblResult" runat="server" visible="false"></span>
        <dxxr:ReportToolbar ID="rptToolbar" runat="server" />
        <dxxr:ReportViewer ID="rptViewer" runat="server" />
        <dxxr:ReportToolbar ID="Reporttoolbar1" runat="server" />
    </form>
</body>
</html>
