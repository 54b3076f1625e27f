' Stand-in for DevExpress.XtraReports.UI (DevExpress XtraReports 8.2): the report, its bands and
' controls with the members that RPrint4NorvaTra and NorvaTra use. It holds what they set;
' DevExpress.XtraReports.Web.ReportViewer turns it into HTML.
Imports System.ComponentModel
Imports DevExpress.XtraPrinting

Namespace DevExpress.XtraReports.UI

    Public Class XRControl
        Public Property Name As String = ""
        Public Property Text As String = ""
        Public Property Location As Point
        Public Property Size As Size
        Public Property Font As Font
        Public Property Borders As BorderSide
        Public Property BorderColor As Color
        Public Property Padding As PaddingInfo
        Public Property TextAlignment As TextAlignment
        Public Property Multiline As Boolean
        Public Property Visible As Boolean = True
        Public ReadOnly Property StylePriority As New StylePriority
        Public ReadOnly Property Controls As New List(Of XRControl)
        Public ReadOnly Property DataBindings As New XRBindingCollection

        Public Property Width As Integer
            Get
                Return Size.Width
            End Get
            Set(ByVal value As Integer)
                Size = New Size(value, Size.Height)
            End Set
        End Property

        Public Property Height As Integer
            Get
                Return Size.Height
            End Get
            Set(ByVal value As Integer)
                Size = New Size(Size.Width, value)
            End Set
        End Property
    End Class

    Public Class StylePriority
        Public Property UseBorders As Boolean = True
        Public Property UseFont As Boolean = True
        Public Property UseTextAlignment As Boolean = True
    End Class

    ''' <summary>A control property bound to a column: Member is "Table.Column".</summary>
    Public Class XRBinding
        Public Property PropertyName As String
        Public Property DataSource As Object
        Public Property DataMember As String
        Public Property FormatString As String
    End Class

    Public Class XRBindingCollection
        Inherits List(Of XRBinding)

        Public Overloads Sub Add(ByVal propertyName As String, ByVal dataSource As Object, ByVal dataMember As String, Optional ByVal formatString As String = "")
            Add(New XRBinding With {.PropertyName = propertyName, .DataSource = dataSource, .DataMember = dataMember, .FormatString = formatString})
        End Sub
    End Class

    Public Class XRLabel
        Inherits XRControl
    End Class

    Public Class XRPanel
        Inherits XRControl
    End Class

    Public Class XRPictureBox
        Inherits XRControl
        Public Property ImageUrl As String = ""
    End Class

    Public Class XRTableCell
        Inherits XRControl
    End Class

    Public Class XRTableRow
        Inherits XRControl
        Public ReadOnly Property Cells As New List(Of XRTableCell)
    End Class

    Public Class XRTable
        Inherits XRControl
        Implements ISupportInitialize
        Public ReadOnly Property Rows As New List(Of XRTableRow)

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public MustInherit Class Band
        Inherits XRControl
    End Class

    Public Class DetailBand
        Inherits Band
    End Class

    Public Class PageHeaderBand
        Inherits Band
    End Class

    Public Class PageFooterBand
        Inherits Band
    End Class

    Public Class ReportHeaderBand
        Inherits Band
    End Class

    Public Class ReportFooterBand
        Inherits Band
    End Class

    Public Class GroupHeaderBand
        Inherits Band
        Public Property Level As Integer
    End Class

    Public Class GroupFooterBand
        Inherits Band
    End Class

    ''' <summary>A sub-report: its detail band is printed once per row of DataSource's DataMember table.</summary>
    Public Class DetailReportBand
        Inherits Band
        Public Property Level As Integer
        Public Property DataSource As Object
        Public Property DataMember As String = ""
        Public ReadOnly Property Bands As New List(Of Band)
    End Class

    Public Class XtraReport
        Inherits Component
        Implements ISupportInitialize
        Public ReadOnly Property Bands As New List(Of Band)
        Public Property PageWidth As Integer
        Public Property PaperKind As Printing.PaperKind
        Public Property Version As String

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
