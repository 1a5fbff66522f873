<%@ Page AutoEventWireup="false" Inherits="Fennoren.Indent.Transaction.ShowTeldatecXtraReport" %>
<%@ Register Assembly="Stubs" Namespace="DevExpress.XtraReports.Web" TagPrefix="dxxr" %>
<!DOCTYPE html>
<html>
<head>
    <title>Indent</title>
</head>
<body>
    <form id="form1" runat="server">
        <div id="lblResult" runat="server"></div>
        <dxxr:ReportToolbar ID="rptToolbar" runat="server" />
        <dxxr:ReportViewer ID="rptViewer" runat="server" />
        <dxxr:ReportToolbar ID="Reporttoolbar1" runat="server" />
    </form>
</body>
</html>
