' A form that hosts a Crystal report viewer and, after a Yes/No confirmation, runs the stored
' procedure AS_DP004_EXEC for the logged-in user over a form-level connection. On load, the viewer
' gets a "DSR04" parameter table and a new DSR04_Report document. Closing the form re-enables its
' MainMenu entry.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.Utils
Imports System.Data.SqlClient


Public Class DP004

    ''' <summary>
    ''' One connection object is shared by every click; each click opens it and closes it in
    ''' Finally.
    ''' </summary>
    Dim Sqlconn As New SqlConnection(GetAccountSqlConnString)

    Private Sub BtnExecute_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExecute.Click
        Dim blnFinish As Boolean = False
        ' The button stays disabled during the call and is re-enabled on every path: in Finally,
        ' or in the Else branch when the user answers No.
        Me.BtnExecute.Enabled = False
        ' Button2 (No) is the default, so pressing Enter cancels.
        If MessageBox.Show("คุณต้องการประมวลผลค่าเสื่อมราคาล่วงหน้าใช่หรือไม่ ?", "ยืนยันการดำเนินการ", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
            Try
                Sqlconn.Open()
                Dim objExec As SqlCommand = Sqlconn.CreateCommand
                objExec.CommandType = CommandType.StoredProcedure
                ' CommandTimeout is in seconds, so 60000 allows about 16.7 hours.
                objExec.CommandTimeout = 60000
                objExec.CommandText = "[AS_DP004_EXEC]"
                objExec.Parameters.AddWithValue("@P_USER_ID", LoginUser)
                objExec.ExecuteNonQuery()
                ' This is set only after ExecuteNonQuery returns, so the success message below
                ' appears only when no exception was caught.
                blnFinish = True
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                Sqlconn.Close()
                Me.BtnExecute.Enabled = True
            End Try
            If (blnFinish) Then
                MsgBox("ประมวลผลค่าเสื่อมราคาล่วงหน้าเรียบร้อย")
            End If
        Else
            Me.BtnExecute.Enabled = True
        End If

    End Sub

    Private Sub DP004_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MainMenu.mnuDP004.Enabled = True
    End Sub

    Private Sub DP004_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim dt As DataTable = ReportViewer1.InitParameterTable("DSR04")
        Dim hParam As Hashtable = New Hashtable
        Dim rptDoc As CrystalDecisions.CrystalReports.Engine.ReportDocument = New DSR04_Report
        ' The hashtable is passed empty, with no entries added.
        ReportViewer1.InitReport(dt, rptDoc, "DSR04", hParam)
    End Sub

End Class
