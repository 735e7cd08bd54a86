''' <summary>
''' On load, builds a parameter table for key "DSR02" through ReportViewer1, then passes it with a
''' new DSR02_Report and an empty formula Hashtable to InitReport; closing the form sets
''' MainMenu.mnuDSR02 enabled.
''' </summary>
Public Class DSR02

    Private Sub DSR02_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        MainMenu.mnuDSR02.Enabled = True
    End Sub

    Private Sub DSR02_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim para As DataTable = ReportViewer1.InitParameterTable("DSR02")
        Dim formula As Hashtable = New Hashtable
        Dim rpt As CrystalDecisions.CrystalReports.Engine.ReportDocument = New DSR02_Report
        ReportViewer1.InitReport(para, rpt, "DSR02", formula)
    End Sub

End Class
