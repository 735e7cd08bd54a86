''' <summary>
''' On load, builds a parameter table for key "DSR01" through ReportViewer1, then passes it with a
''' new DSR01_Report and an empty formula Hashtable to InitReport; closing the form sets
''' MainMenu.mnuDSR01 enabled.
''' </summary>
Public Class DSR01

    Private Sub DSR01_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        MainMenu.mnuDSR01.Enabled = True
    End Sub

    Private Sub DSR01_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim para As DataTable = ReportViewer1.InitParameterTable("DSR01")
        Dim formula As Hashtable = New Hashtable
        Dim rpt As CrystalDecisions.CrystalReports.Engine.ReportDocument = New DSR01_Report
        ReportViewer1.InitReport(para, rpt, "DSR01", formula)
    End Sub
End Class
