''' <summary>
''' On load, hands ReportViewer1 the DSR03 parameter table, a new DSR03_Report and an empty field
''' hashtable through InitReport; closing the form re-enables MainMenu.mnuDSR03.
''' </summary>
Public Class DSR03
    Private Sub DSR03_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MainMenu.mnuDSR03.Enabled = True
    End Sub

    Private Sub DSR03_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim DT As DataTable = ReportViewer1.InitParameterTable("DSR03")
        Dim h_field As Hashtable = New Hashtable()
        Dim r As New DSR03_Report
        ReportViewer1.InitReport(DT, r, "DSR03", h_field)
    End Sub
End Class
