' Shows the ASR02 report the same way: on load, its parameter table, a new ASR02_Report and an
' empty hashtable go to ReportViewer1.InitReport, and closing the form re-enables mnuASR02 on
' MainMenu.
Imports System.Data.SqlClient
Public Class ASR02

    Private Sub ASR02_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim dt As DataTable = ReportViewer1.InitParameterTable("ASR02")
        Dim hash As Hashtable = New Hashtable
        Dim rpt As CrystalDecisions.CrystalReports.Engine.ReportDocument = New ASR02_Report
        ReportViewer1.InitReport(dt, rpt, "ASR02", hash)
    End Sub

    Private Sub ASR02_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        My.Forms.MainMenu.mnuASR02.Enabled = True
    End Sub
End Class
