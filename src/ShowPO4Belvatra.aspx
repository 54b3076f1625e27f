<%@ Page Language="vb" AutoEventWireup="false" CodeBehind="ShowPO4Belvatra.aspx.vb" Inherits="Fennoren.PO.Transaction.ShowPO4Belvatra" %>
<%@ Register Assembly="DevExpress.XtraReports" Namespace="DevExpress.XtraReports.Web" TagPrefix="dxxr" %>
<!DOCTYPE html>
<html>
<head>
    <title>Purchase Order</title>
</head>
<body>
    <form id="form1" runat="server">
        <div id="testdiv" runat="server">
            <dxxr:ReportToolbar ID="ReportToolbar1" runat="server" />
            <dxxr:ReportViewer ID="ReportViewer1" runat="server" />
        </div>
    </form>
</body>
</html>
