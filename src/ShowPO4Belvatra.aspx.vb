' Builds a purchase-order print when the page loads. It reads the date, series, number, store code
' and pending flag from the query string, and the viewer shows the report that results. On any
' failure it writes an HTML error message and hides the viewer and its toolbar.
Imports Fennoren.Web.Help
Imports Fennoren.Shopaid.Interfaces

Partial Public Class ShowPO4Belvatra
    Inherits System.Web.UI.Page

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            Dim POPM As IPOPrint
            Dim pdate As String = Request.QueryString("PODate")
            Dim pno As String = Request.QueryString("PONo")
            Dim pseries As String = Request.QueryString("POSeries")
            Dim isPending As String = Request.QueryString("IsPending")
            Dim scode As String = Request.QueryString("SCode")

            POPM = New NorvaTra()
            ' A malformed value, such as a non-numeric PONo, makes its CType conversion throw,
            ' which leads to the Catch block.
            POPM.TransactionDate = CType(pdate, Date)
            POPM.TransactionSeries = pseries
            POPM.TransactionNumber = CType(pno, Integer)
            POPM.StoreCode = CType(scode, Integer)

            ' A missing IsPending counts as not pending, and a present value must convert to
            ' Boolean, such as "true".
            If (isPending IsNot Nothing) Then
                If CType(isPending, Boolean) Then
                    POPM.IsPending = True
                Else
                    POPM.IsPending = False
                End If
            Else
                POPM.IsPending = False
            End If


            ' The cast throws unless CreatePrint returns an XtraReport.
            ReportViewer1.Report = CType(POPM.CreatePrint, DevExpress.XtraReports.UI.XtraReport)

        Catch ex As Exception
            Response.Write(Helper.FormatErrorMessage(ex, ErrorMsgFormat.HTML))
            ReportViewer1.Visible = False
            ReportToolbar1.Visible = False
        End Try
    End Sub

End Class
