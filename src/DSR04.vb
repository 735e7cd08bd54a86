''' <summary>
''' On load, fetches the DSR04 parameter table and passes it with a new DSR04_Report and an empty
''' field hashtable to ReportViewer1.InitReport; closing re-enables MainMenu.mnuDSR04.
''' </summary>
Public Class DSR04
    Private Sub DSR04_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim DT As DataTable = ReportViewer1.InitParameterTable("DSR04")
        Dim h_field As Hashtable = New Hashtable()
        Dim r As New DSR04_Report
        ReportViewer1.InitReport(DT, r, "DSR04", h_field)
    End Sub

    Private Sub DSR04_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MainMenu.mnuDSR04.Enabled = True
    End Sub
End Class
