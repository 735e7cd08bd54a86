''' <summary>
''' On load, builds a parameter table for key "ASR05" through ReportViewer1, then passes it with a
''' new ASR05_Report and an empty formula Hashtable to InitReport; closing the form sets
''' MainMenu.mnuASR05 enabled.
''' </summary>
Public Class ASR05

    Private Sub ASR05_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        MainMenu.mnuASR05.Enabled = True
    End Sub

    Private Sub ASR05_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim para As DataTable = ReportViewer1.InitParameterTable("ASR05")
        Dim formula As Hashtable = New Hashtable
        Dim rpt As CrystalDecisions.CrystalReports.Engine.ReportDocument = New ASR05_Report
        ReportViewer1.InitReport(para, rpt, "ASR05", formula)
    End Sub
End Class
