' Shows the ASR01 report: on load, a parameter table for code ASR01, a new ASR01_Report and an
' empty hashtable go to ReportViewer1.InitReport, and closing the form re-enables mnuASR01 on
' MainMenu.
Imports System.Data.SqlClient
Public Class ASR01

    Private Sub ASR01_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        My.Forms.MainMenu.mnuASR01.Enabled = True
    End Sub

    Private Sub ASR01_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim dt As DataTable = ReportViewer1.InitParameterTable("ASR01")
        Dim hash As Hashtable = New Hashtable
        Dim rpt As CrystalDecisions.CrystalReports.Engine.ReportDocument = New ASR01_Report
        ReportViewer1.InitReport(dt, rpt, "ASR01", hash)
    End Sub
End Class
