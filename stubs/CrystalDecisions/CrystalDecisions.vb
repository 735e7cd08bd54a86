' Stand-in for Crystal Reports' engine and viewer (a renderer, which can't be had here). A report
' class names its report resource, a plain-text definition (TITLE=, PROCEDURE=, COLUMNS=) in the
' report class's assembly. Given parameter values and the database log-on, the report runs that
' stored procedure through System.Data.SqlClient; the viewer shows the title, the parameters and
' the rows.
Imports System.ComponentModel
Imports System.Data.SqlClient

Namespace CrystalDecisions.Shared
    Public Class RequestContext
    End Class

    Public Class ExportOptions
    End Class
End Namespace

Namespace CrystalDecisions.ReportSource
    Public Interface ICachedReport
        Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument
        Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String
        Property IsCacheable() As Boolean
        Property ShareDBLogonInfo() As Boolean
        Property CacheTimeOut() As TimeSpan
    End Interface

    Public NotInheritable Class CachedReportConstants
        Public Shared ReadOnly DEFAULT_TIMEOUT As TimeSpan = TimeSpan.FromHours(6)
    End Class
End Namespace

Namespace CrystalDecisions.CrystalReports.Engine
    Public Class ReportDocument
        Inherits Component
        Private ReadOnly _parameters As New List(Of KeyValuePair(Of String, Object))
        Private _connectionString As String = ""

        ''' <summary>The report's definition, read from its resource: TITLE, PROCEDURE and COLUMNS.</summary>
        Public Overridable Property ResourceName As String = ""
        Public ReadOnly Property DataDefinition As New DataDefinition

        Private Function Definition() As Dictionary(Of String, String)
            Dim def As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
            Dim asm As Reflection.Assembly = Me.GetType().Assembly
            Dim name As String = asm.GetManifestResourceNames().FirstOrDefault(Function(n) n.EndsWith("." & ResourceName, StringComparison.OrdinalIgnoreCase) OrElse n = ResourceName)
            If name Is Nothing Then Throw New InvalidOperationException("Report resource " & ResourceName & " not found.")
            Using reader As New IO.StreamReader(asm.GetManifestResourceStream(name))
                Do While reader.Peek() >= 0
                    Dim line As String = reader.ReadLine()
                    Dim eq As Integer = line.IndexOf("="c)
                    If eq > 0 Then def(line.Substring(0, eq).Trim) = line.Substring(eq + 1).Trim
                Loop
            End Using
            Return def
        End Function

        Friend ReadOnly Property Title As String
            Get
                Dim def As Dictionary(Of String, String) = Definition()
                Return If(def.ContainsKey("TITLE"), def("TITLE"), ResourceName)
            End Get
        End Property

        ''' <summary>Sets a parameter; a name set again replaces its value.</summary>
        Public Sub SetParameterValue(ByVal name As String, ByVal val As Object)
            _parameters.RemoveAll(Function(p) String.Equals(p.Key, name, StringComparison.OrdinalIgnoreCase))
            _parameters.Add(New KeyValuePair(Of String, Object)(name, val))
        End Sub

        Friend ReadOnly Property ParameterValues As IList(Of KeyValuePair(Of String, Object))
            Get
                Return _parameters.AsReadOnly()
            End Get
        End Property

        Public Sub SetDatabaseLogon(ByVal user As String, ByVal password As String, ByVal server As String, ByVal database As String)
            _connectionString = "data source=" & server & ";initial catalog=" & database & ";user id=" & user & ";password=" & password
        End Sub

        ''' <summary>Runs the report's procedure with its parameters; the result keeps the defined columns.</summary>
        Friend Function GetData() As DataTable
            Dim def As Dictionary(Of String, String) = Definition()
            Dim table As New DataTable("Report")
            Using conn As New SqlConnection(_connectionString)
                Using cmd As New SqlCommand(def("PROCEDURE"), conn)
                    cmd.CommandType = CommandType.StoredProcedure
                    For Each p As KeyValuePair(Of String, Object) In _parameters
                        cmd.Parameters.AddWithValue(If(p.Key.StartsWith("@"), p.Key, "@" & p.Key), If(p.Value, DBNull.Value))
                    Next
                    Using da As New SqlDataAdapter(cmd)
                        da.Fill(table)
                    End Using
                End Using
            End Using
            If def.ContainsKey("COLUMNS") Then
                Dim keep As String() = def("COLUMNS").Split(","c).Select(Function(c) c.Trim).ToArray()
                For i As Integer = table.Columns.Count - 1 To 0 Step -1
                    If Not keep.Contains(table.Columns(i).ColumnName, StringComparer.OrdinalIgnoreCase) Then table.Columns.RemoveAt(i)
                Next
            End If
            Return table
        End Function
    End Class

    Public Class FormulaFieldDefinition
        Public Property Text As String = ""
    End Class

    Public Class FormulaFieldDefinitions
        Private ReadOnly _fields As New Dictionary(Of String, FormulaFieldDefinition)(StringComparer.OrdinalIgnoreCase)
        Default Public ReadOnly Property Item(ByVal name As String) As FormulaFieldDefinition
            Get
                If Not _fields.ContainsKey(name) Then _fields(name) = New FormulaFieldDefinition
                Return _fields(name)
            End Get
        End Property
    End Class

    Public Class DataDefinition
        Public ReadOnly Property FormulaFields As New FormulaFieldDefinitions
    End Class

    ''' <summary>The base of the classes generated from a report file.</summary>
    Public Class ReportClass
        Inherits ReportDocument
    End Class
End Namespace

Namespace CrystalDecisions.Windows.Forms
    ''' <summary>Shows a report: its title, the parameter values and the rows it returns.</summary>
    Public Class CrystalReportViewer
        Inherits UserControl
        Private ReadOnly _header As New Label With {.Dock = DockStyle.Top, .Height = 44, .Name = "Header"}
        Private ReadOnly _rows As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False, .Name = "Rows"}
        Private _report As CrystalDecisions.CrystalReports.Engine.ReportDocument

        Public Sub New()
            Controls.Add(_rows)
            Controls.Add(_header)
        End Sub

        Public Property ReportSource As Object
            Get
                Return _report
            End Get
            Set(ByVal value As Object)
                _report = TryCast(value, CrystalDecisions.CrystalReports.Engine.ReportDocument)
                If _report Is Nothing Then
                    _header.Text = ""
                    _rows.DataSource = Nothing
                Else
                    RefreshReport()
                End If
            End Set
        End Property

        Private Sub RefreshReport()
            If _report Is Nothing Then Return
            Dim data As DataTable = _report.GetData()
            _header.Text = _report.Title & vbCrLf & String.Join("  ", _report.ParameterValues.Select(Function(p) p.Key & " = " & Convert.ToString(p.Value)))
            _rows.DataSource = data
        End Sub
    End Class
End Namespace
