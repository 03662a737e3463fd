<%@ Page Language="C#" AutoEventWireup="false" CodeBehind="Alexandria.aspx.vb" Inherits="Fennoren.WebForm1" %>
<%@ Register Assembly="DevExpress.XtraReports.v8.2" Namespace="DevExpress.XtraReports.Web" TagPrefix="dxxr" %>
<!DOCTYPE html>
<html>
<head id="Head1" runat="server">
    <title>Purchase Order</title>
</head>
<body>
    <form id="form1" runat="server">
        <dxxr:ReportToolbar ID="ReportToolbar1" runat="server" />
        <dxxr:ReportViewer ID="rptViewer" runat="server" />
        <div id="lblResult" runat="server" visible="false"></div>
    </form>
</body>
</html>
