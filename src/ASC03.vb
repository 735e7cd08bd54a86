' Collects a department code, a check date and an asset kind, and shows ASC03_Report in
' ReportViewerMini1. Load fills in today's date and binds the report, the view button passes the
' three fields as parameters, and clear empties the fields and the report.
Imports DevExpress.XtraEditors
Imports System.Windows.Forms
Public Class ASC03

    Private Sub ASC03_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TbxStockDate.Text = DateFunction.THDateNow()
        ReportViewerMini1.InitReport(New ASC03_Report())
    End Sub

    Private Sub BtnViewReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnViewReport.Click
        ' The date is required, so nothing reaches the viewer without it.
        If TbxStockDate.Text.Trim = "" Then
            MessageBox.Show("กรุณากรอก วันที่ check ทรัพย์สิน ก่อน", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Hand)
        Else
            Try
                ' A blank department or asset kind is sent as "0", not as an empty string.
                ReportViewerMini1.AddParameterWithValue("@DEP_CODE", IIf(TbxDepCode.Text.Trim = "", "0", TbxDepCode.Text.Trim))
                ReportViewerMini1.AddParameterWithValue("@STOCK_DATE", DateFunction.ThDate2DBDate(TbxStockDate.Text.Trim))
                ReportViewerMini1.AddParameterWithValue("@ASSETKIND", IIf(TbxAssetKind.Text.Trim = "", "0", TbxAssetKind.Text.Trim))

                ReportViewerMini1.ViewReport()

            Catch ex As Exception
                ' Any failure while adding parameters or rendering ends up in this message box.
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        TbxDepCode.Text = ""
        TbxStockDate.Text = ""
        TbxAssetKind.Text = ""
        ReportViewerMini1.ClearReport()
    End Sub
End Class
