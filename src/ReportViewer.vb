''' <summary>
''' The parameter entry and the viewer of a report screen. InitParameterTable reads the report's
''' parameters from the ReportParameterList resource, one line a parameter:
''' REPORT_CODE|@PARAMETER|caption|Y when required. InitReport builds an entry box for
''' each; VIEW REPORT hands their values, the formula values and the database log-on to the report
''' and shows it.
''' </summary>
Public Class ReportViewer
    Inherits System.Windows.Forms.UserControl

    Private ParamPanel As New FlowLayoutPanel
    Private WithEvents BtnView As New DevExpress.XtraEditors.SimpleButton
    Private Viewer As New CrystalDecisions.Windows.Forms.CrystalReportViewer
    Private ParamTable As DataTable
    Private Report As CrystalDecisions.CrystalReports.Engine.ReportDocument
    Private Formulas As Hashtable
    Private ReadOnly Inputs As New List(Of DevExpress.XtraEditors.TextEdit)

    Public Sub New()
        ParamPanel.Dock = DockStyle.Top
        ParamPanel.Height = 60
        ParamPanel.Name = "ParamPanel"
        BtnView.Text = "VIEW REPORT"
        BtnView.Name = "BtnView"
        BtnView.Size = New Size(110, 26)
        Viewer.Dock = DockStyle.Fill
        Viewer.Name = "Viewer"
        Me.Controls.Add(Viewer)
        Me.Controls.Add(ParamPanel)
    End Sub

    Public Function InitParameterTable(ByVal ReportCode As String) As DataTable
        Dim dt As New DataTable("PARAMETER")
        dt.Columns.Add("PARAM_NAME")
        dt.Columns.Add("CAPTION")
        dt.Columns.Add("REQUIRED")
        For Each line As String In (My.Resources.ReportParameterList & "").Split(New String() {vbCrLf, vbLf}, StringSplitOptions.RemoveEmptyEntries)
            Dim part() As String = line.Split("|"c)
            If part.Length >= 4 AndAlso part(0).Trim = ReportCode Then
                dt.Rows.Add(part(1).Trim, part(2).Trim, part(3).Trim.ToUpper)
            End If
        Next
        Return dt
    End Function

    Public Sub InitReport(ByVal ParameterTable As DataTable, ByVal ReportDoc As CrystalDecisions.CrystalReports.Engine.ReportDocument, ByVal ReportCode As String, ByVal FormulaValues As Hashtable)
        ParamTable = ParameterTable
        Report = ReportDoc
        Formulas = FormulaValues
        ParamPanel.Controls.Clear()
        Inputs.Clear()
        For Each dr As DataRow In ParamTable.Rows
            ParamPanel.Controls.Add(New Label With {.Text = dr("CAPTION").ToString, .AutoSize = True, .Margin = New Padding(3, 6, 3, 3)})
            Dim Tbx As New DevExpress.XtraEditors.TextEdit With {.Name = dr("PARAM_NAME").ToString, .Width = 110}
            Inputs.Add(Tbx)
            ParamPanel.Controls.Add(Tbx)
        Next
        ParamPanel.Controls.Add(BtnView)
    End Sub

    Private Sub BtnView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnView.Click
        If Report Is Nothing Then Exit Sub
        For i As Integer = 0 To Inputs.Count - 1
            If ParamTable.Rows(i)("REQUIRED").ToString = "Y" And Inputs(i).Text.Trim = "" Then
                MsgBox("กรุณาระบุ " & ParamTable.Rows(i)("CAPTION").ToString)
                Inputs(i).Focus()
                Exit Sub
            End If
        Next
        Try
            For i As Integer = 0 To Inputs.Count - 1
                Report.SetParameterValue(ParamTable.Rows(i)("PARAM_NAME").ToString, Inputs(i).Text.Trim)
            Next
            For Each Item As DictionaryEntry In Formulas
                Report.DataDefinition.FormulaFields(Item.Key.ToString).Text = Item.Value.ToString
            Next
            Report.SetDatabaseLogon(CFUser & "", CFPasswd & "", CFDataSource & "", CFAccountDatabase & "")
            Viewer.ReportSource = Report
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
