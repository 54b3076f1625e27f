' Stand-in for DevExpress.XtraReports.Web (DevExpress XtraReports 8.2): ReportViewer renders the
' report as plain HTML, band by band, with no paging, export or layout; ReportToolbar is an empty
' div. Both are ordinary WebControls.
Imports System.Linq
Imports System.Web.UI
Imports System.Web.UI.WebControls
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
            RenderBands(Of ReportHeaderBand)(Report.Bands, Nothing, writer)
            RenderBands(Of PageHeaderBand)(Report.Bands, Nothing, writer)
            RenderBands(Of DetailBand)(Report.Bands, Nothing, writer)
            For Each detailReport As DetailReportBand In Report.Bands.OfType(Of DetailReportBand)().OrderBy(Function(b) b.Level)
                If Not detailReport.Visible Then Continue For
                RenderBands(Of GroupHeaderBand)(detailReport.Bands, Nothing, writer)
                For Each row As DataRow In RowsOf(detailReport)
                    RenderBands(Of DetailBand)(detailReport.Bands, row, writer)
                Next
                RenderBands(Of GroupFooterBand)(detailReport.Bands, Nothing, writer)
            Next
            RenderBands(Of ReportFooterBand)(Report.Bands, Nothing, writer)
            RenderBands(Of PageFooterBand)(Report.Bands, Nothing, writer)
        End Sub

        ''' <summary>The rows of the DataMember table, or one empty pass where there is no data source.</summary>
        Private Shared Function RowsOf(ByVal band As DetailReportBand) As IEnumerable(Of DataRow)
            Dim table As DataTable = TryCast(band.DataSource, DataTable)
            Dim data As DataSet = TryCast(band.DataSource, DataSet)
            If data IsNot Nothing AndAlso data.Tables.Contains(band.DataMember) Then table = data.Tables(band.DataMember)
            If table Is Nothing Then Return New DataRow() {Nothing}
            Return table.Rows.Cast(Of DataRow)()
        End Function

        Private Shared Sub RenderBands(Of T As Band)(ByVal bands As IEnumerable(Of Band), ByVal row As DataRow, ByVal writer As HtmlTextWriter)
            For Each band As T In bands.OfType(Of T)()
                RenderReportControl(band, row, writer)
            Next
        End Sub

        ''' <summary>The control's text, or the value of its Text binding in the current row, formatted.</summary>
        Private Shared Function TextOf(ByVal control As XRControl, ByVal row As DataRow) As String
            For Each binding As XRBinding In control.DataBindings
                Dim column As String = binding.DataMember.Substring(binding.DataMember.LastIndexOf("."c) + 1)
                If binding.PropertyName = "Text" AndAlso row IsNot Nothing AndAlso row.Table.Columns.Contains(column) Then
                    If String.IsNullOrEmpty(binding.FormatString) Then Return Convert.ToString(row(column))
                    Return String.Format(binding.FormatString, row(column))
                End If
            Next
            Return control.Text
        End Function

        ''' <summary>A table, row or cell as its HTML element, the picture box as an img, any other control as a div;
        ''' a control's Controls by Location, top to bottom then left to right, and its text only where it holds none.</summary>
        Private Shared Sub RenderReportControl(ByVal control As XRControl, ByVal row As DataRow, ByVal writer As HtmlTextWriter)
            If Not control.Visible Then Return
            If control.Name <> "" Then writer.AddAttribute(HtmlTextWriterAttribute.Class, control.Name)
            Dim tag As HtmlTextWriterTag = HtmlTextWriterTag.Div
            Dim children As IEnumerable(Of XRControl) = control.Controls.OrderBy(Function(c) c.Location.Y).ThenBy(Function(c) c.Location.X)
            If TypeOf control Is XRTable Then
                tag = HtmlTextWriterTag.Table
                children = CType(control, XRTable).Rows
            ElseIf TypeOf control Is XRTableRow Then
                tag = HtmlTextWriterTag.Tr
                children = CType(control, XRTableRow).Cells
            ElseIf TypeOf control Is XRTableCell Then
                tag = HtmlTextWriterTag.Td
            ElseIf TypeOf control Is XRPictureBox Then
                tag = HtmlTextWriterTag.Img
                writer.AddAttribute(HtmlTextWriterAttribute.Src, CType(control, XRPictureBox).ImageUrl)
            End If
            writer.RenderBeginTag(tag)
            If Not children.Any() Then writer.WriteEncodedText(TextOf(control, row))
            For Each child As XRControl In children
                RenderReportControl(child, row, writer)
            Next
            writer.RenderEndTag()
        End Sub
    End Class

End Namespace
