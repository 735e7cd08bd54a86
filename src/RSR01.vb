''' <summary>
''' Closing the form re-enables MainMenu.mnuRSR01; loading it gives ReportViewer1.InitReport the
''' RSR01 parameter table, a fresh RSR01_Report and an empty field hashtable.
''' </summary>
Public Class RSR01
    Private Sub RSR01_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MainMenu.mnuRSR01.Enabled = True
    End Sub

    Private Sub RSR01_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim DT As DataTable = ReportViewer1.InitParameterTable("RSR01")
        Dim h_field As Hashtable = New Hashtable()
        Dim r As New RSR01_Report
        ReportViewer1.InitReport(DT, r, "RSR01", h_field)
    End Sub
End Class
