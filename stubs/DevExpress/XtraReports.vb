' Stand-in for DevExpress XtraReports (a renderer, which can't be had here): a report keeps its
' bands and controls; ShowPreview/ShowPreviewDialog bind the DataSource at that moment and show
' the captions, one line per bound row and the summaries in a plain preview window.
Imports System.ComponentModel
Imports DevExpress.XtraPrinting

Namespace DevExpress.XtraReports.UI
    Public Enum GroupUnion
        None
        WholePage
        WithFirstDetail
    End Enum
    Public Enum ReportUnit
        HundredthsOfAnInch
        TenthsOfAMillimeter
    End Enum
    Public Enum SummaryRunning
        None
        Group
        Report
        Page
    End Enum
    Public Enum XRColumnSortOrder
        None
        Ascending
        Descending
    End Enum

    Public Class StyleUsing
        Public Property UseFont As Boolean = True
        Public Property UseBackColor As Boolean = True
        Public Property UseBorders As Boolean = True
    End Class

    Public Class XRBinding
        ''' <summary>
        ''' The property name, data source and format string are dropped here, so a bound value is
        ''' shown as its plain ToString text, whereas DevExpress formats the shown value with the
        ''' format string.
        ''' </summary>
        Public Sub New(ByVal propertyName As String, ByVal dataSource As Object, ByVal dataMember As String, ByVal formatString As String)
            Me.DataMember = dataMember
        End Sub
        ''' <summary>"Table.COLUMN": the column is the part after the last dot.</summary>
        Friend ReadOnly DataMember As String
        Friend ReadOnly Property ColumnName As String
            Get
                Return DataMember.Substring(DataMember.LastIndexOf("."c) + 1)
            End Get
        End Property
    End Class

    ''' <summary>Func is never set by the program; it sums, as DevExpress's default does.</summary>
    Public Class XRSummary
        Public Property Running As SummaryRunning
    End Class

    Public Class XRControl
        Inherits Component
        Public Property Name As String = ""
        Public Property Dpi As Single = 100
        Public Property Location As Point
        Public Property Size As Size
        Public Property Font As Font
        Public Property BackColor As Color
        Public Property Padding As PaddingInfo
        Public Property Text As String = ""
        Public Property TextAlignment As TextAlignment
        Public Property Borders As BorderSide
        Public Property BorderWidth As Single = 1
        Public ReadOnly Property ParentStyleUsing As New StyleUsing
        Public ReadOnly Property DataBindings As New List(Of XRBinding)
        Public Property Summary As XRSummary

        Friend Overridable Function Children() As IEnumerable(Of XRControl)
            Return New XRControl() {}
        End Function
    End Class

    Public Class XRLabel
        Inherits XRControl
    End Class

    Public Class XRTableCell
        Inherits XRControl
    End Class

    Public Class XRTableRow
        Inherits XRControl
        Public ReadOnly Property Cells As New List(Of XRTableCell)
        Friend Overrides Function Children() As IEnumerable(Of XRControl)
            Return Cells
        End Function
    End Class

    Public Class XRTable
        Inherits XRControl
        Implements ISupportInitialize
        Public ReadOnly Property Rows As New List(Of XRTableRow)
        Friend Overrides Function Children() As IEnumerable(Of XRControl)
            Return Rows
        End Function
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class XRPictureBox
        Inherits XRControl
        Public Property Image As Image
        Public Property Sizing As ImageSizeMode
    End Class

    Public Class XRPageInfo
        Inherits XRControl
    End Class

    Public Class GroupField
        ''' <summary>
        ''' Field name and sort order are ignored, so the rendered rows are neither grouped nor
        ''' sorted, unlike DevExpress, which groups and orders the detail rows by these fields.
        ''' </summary>
        Public Sub New(ByVal fieldName As String, ByVal sortOrder As XRColumnSortOrder)
        End Sub
    End Class

    Public Class Band
        Inherits Component
        Public Property Name As String = ""
        Public Property Dpi As Single = 100
        Public Property Height As Integer
        Public ReadOnly Property Controls As New List(Of XRControl)
        Public ReadOnly Property ParentStyleUsing As New StyleUsing

        ''' <summary>Every control of the band, tables opened down to their cells.</summary>
        Friend Function AllControls() As List(Of XRControl)
            Dim list As New List(Of XRControl)
            Dim pending As New Queue(Of XRControl)(Controls)
            While pending.Count > 0
                Dim c As XRControl = pending.Dequeue()
                list.Add(c)
                For Each child As XRControl In c.Children()
                    pending.Enqueue(child)
                Next
            End While
            Return list
        End Function
    End Class

    Public Class DetailBand
        Inherits Band
    End Class
    Public Class PageHeaderBand
        Inherits Band
    End Class
    Public Class GroupHeaderBand
        Inherits Band
        Public ReadOnly Property GroupFields As New List(Of GroupField)
        Public Property GroupUnion As GroupUnion
    End Class
    Public Class GroupFooterBand
        Inherits Band
    End Class
    Public Class ReportFooterBand
        Inherits Band
    End Class

    Public Class XtraReport
        Inherits Component
        Implements ISupportInitialize
        Public ReadOnly Property Bands As New List(Of Band)
        Public Property DataSource As Object
        Public Property Dpi As Single = 100
        Public Property Landscape As Boolean
        Public Property PageHeight As Integer
        Public Property PageWidth As Integer
        Public Property PaperKind As System.Drawing.Printing.PaperKind
        Public Property ReportUnit As ReportUnit

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        ''' <summary>The table the report's bindings read, as bound at the moment it is shown.</summary>
        Friend Function BoundTable() As DataTable
            If TypeOf DataSource Is DataTable Then Return CType(DataSource, DataTable)
            Dim ds As DataSet = TryCast(DataSource, DataSet)
            If ds Is Nothing OrElse ds.Tables.Count = 0 Then Return Nothing
            For Each band As Band In Bands
                For Each c As XRControl In band.AllControls()
                    For Each b As XRBinding In c.DataBindings
                        Dim tableName As String = If(b.DataMember.Contains("."), b.DataMember.Substring(0, b.DataMember.LastIndexOf("."c)), "")
                        If ds.Tables.Contains(tableName) Then Return ds.Tables(tableName)
                    Next
                Next
            Next
            Return ds.Tables(0)
        End Function

        ''' <summary>The text of the rendered report: captions, one line per row, then the sums.</summary>
        Friend Function RenderText() As String
            Dim table As DataTable = BoundTable()
            Dim sb As New System.Text.StringBuilder
            Dim details As New List(Of XRControl)
            Dim sums As New List(Of XRControl)
            For Each band As Band In Bands
                For Each c As XRControl In band.AllControls()
                    If c.Summary IsNot Nothing AndAlso c.DataBindings.Count > 0 Then
                        sums.Add(c)
                    ElseIf TypeOf band Is DetailBand AndAlso c.DataBindings.Count > 0 Then
                        details.Add(c)
                    ElseIf Not (TypeOf band Is DetailBand) AndAlso c.Text <> "" AndAlso c.DataBindings.Count = 0 Then
                        sb.AppendLine(c.Text)
                    End If
                Next
            Next
            If table IsNot Nothing Then
                For Each row As DataRow In table.Rows
                    Dim line As New List(Of String)
                    For Each c As XRControl In details
                        Dim col As String = c.DataBindings(0).ColumnName
                        line.Add(If(table.Columns.Contains(col), row(col).ToString, c.Text))
                    Next
                    sb.AppendLine(String.Join(vbTab, line))
                Next
                ' Each summary totals the whole table whatever its Running value, whereas in
                ' DevExpress a Group or Page summary starts again for each group or page.
                For Each c As XRControl In sums
                    Dim col As String = c.DataBindings(0).ColumnName
                    Dim total As Double = 0
                    If table.Columns.Contains(col) Then
                        For Each row As DataRow In table.Rows
                            total += Val(row(col).ToString)
                        Next
                    End If
                    sb.AppendLine(col & " " & total.ToString("N2"))
                Next
            End If
            Return sb.ToString
        End Function

        Private Function MakePreview() As Form
            ' Location, Size, Font, page size and the other layout properties are stored but never
            ' read here: the preview is plain text lines, not a page laid out as DevExpress
            ' renders it.
            Dim f As New Form With {.Text = "Print Preview", .Width = 900, .Height = 600}
            f.Controls.Add(New TextBox With {.Multiline = True, .ReadOnly = True, .ScrollBars = ScrollBars.Both, .WordWrap = False, .Dock = DockStyle.Fill, .Text = RenderText(), .Name = "Preview"})
            Return f
        End Function

        Public Sub ShowPreview()
            MakePreview().Show()
        End Sub

        Public Sub ShowPreviewDialog()
            MakePreview().ShowDialog()
        End Sub
    End Class
End Namespace
