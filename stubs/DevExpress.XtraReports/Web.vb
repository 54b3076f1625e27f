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
            For Each sub_ As DetailReportBand In Report.Bands.OfType(Of DetailReportBand)().OrderBy(Function(b) b.Level)
                If Not sub_.Visible Then Continue For
                RenderBands(Of GroupHeaderBand)(sub_.Bands, Nothing, writer)
                For Each row As DataRow In RowsOf(sub_)
                    RenderBands(Of DetailBand)(sub_.Bands, row, writer)
                Next
                RenderBands(Of GroupFooterBand)(sub_.Bands, Nothing, writer)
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

        Private Shared Sub RenderReportControl(ByVal control As XRControl, ByVal row As DataRow, ByVal writer As HtmlTextWriter)
            If Not control.Visible Then Return
            If control.Name <> "" Then writer.AddAttribute(HtmlTextWriterAttribute.Class, control.Name)
            If TypeOf control Is XRTable Then
                writer.RenderBeginTag(HtmlTextWriterTag.Table)
                For Each tableRow As XRTableRow In CType(control, XRTable).Rows.Where(Function(r) r.Visible)
                    If tableRow.Name <> "" Then writer.AddAttribute(HtmlTextWriterAttribute.Class, tableRow.Name)
                    writer.RenderBeginTag(HtmlTextWriterTag.Tr)
                    For Each cell As XRTableCell In tableRow.Cells
                        If Not cell.Visible Then Continue For
                        If cell.Name <> "" Then writer.AddAttribute(HtmlTextWriterAttribute.Class, cell.Name)
                        writer.RenderBeginTag(HtmlTextWriterTag.Td)
                        RenderContent(cell, row, writer)
                        writer.RenderEndTag()
                    Next
                    writer.RenderEndTag()
                Next
                writer.RenderEndTag()
            ElseIf TypeOf control Is XRPictureBox Then
                writer.AddAttribute(HtmlTextWriterAttribute.Src, CType(control, XRPictureBox).ImageUrl)
                writer.RenderBeginTag(HtmlTextWriterTag.Img)
                writer.RenderEndTag()
            Else
                writer.RenderBeginTag(HtmlTextWriterTag.Div)
                RenderContent(control, row, writer)
                writer.RenderEndTag()
            End If
        End Sub

        Private Shared Sub RenderContent(ByVal control As XRControl, ByVal row As DataRow, ByVal writer As HtmlTextWriter)
            writer.WriteEncodedText(TextOf(control, row))
            For Each child As XRControl In control.Controls
                RenderReportControl(child, row, writer)
            Next
        End Sub
    End Class

End Namespace
