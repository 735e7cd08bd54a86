''' <summary>
''' A report viewer without parameter entry: the screen adds the parameters itself. A name added
''' again replaces its value.
''' </summary>
Public Class ReportViewerMini
    Inherits System.Windows.Forms.UserControl

    Private Viewer As New CrystalDecisions.Windows.Forms.CrystalReportViewer
    Private Report As CrystalDecisions.CrystalReports.Engine.ReportDocument
    Private ReadOnly Parameters As New Dictionary(Of String, Object)

    Public Sub New()
        Viewer.Dock = DockStyle.Fill
        Viewer.Name = "Viewer"
        Me.Controls.Add(Viewer)
    End Sub

    Public Sub InitReport(ByVal ReportDoc As CrystalDecisions.CrystalReports.Engine.ReportDocument)
        Report = ReportDoc
    End Sub

    Public Sub AddParameterWithValue(ByVal Name As String, ByVal Value As Object)
        Parameters(Name) = Value
    End Sub

    Public Sub ViewReport()
        For Each Item As KeyValuePair(Of String, Object) In Parameters
            Report.SetParameterValue(Item.Key, Item.Value)
        Next
        Report.SetDatabaseLogon(CFUser & "", CFPasswd & "", CFDataSource & "", CFAccountDatabase & "")
        Viewer.ReportSource = Report
    End Sub

    Public Sub ClearReport()
        Parameters.Clear()
        Viewer.ReportSource = Nothing
    End Sub
End Class
