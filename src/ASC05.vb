''' <summary>
''' Form that views an asset stock-check report: loading pre-fills today's date and binds a new
''' ASC05_Report to the viewer. The view button checks the date, adds three parameters and renders,
''' with any error shown in a message box.
''' </summary>
Public Class ASC05

    Private Sub ASC05_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TbxStockDate.Text = DateFunction.THDateNow

        ReportViewerMini1.InitReport(New ASC05_Report())
    End Sub

    Private Sub BtnViewReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnViewReport.Click
        ' A blank stock date stops here, before any parameter reaches the viewer.
        If TbxStockDate.Text.Trim = "" Then
            MessageBox.Show("กรุณากรอก วันที่ check ทรัพย์สิน ก่อน", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        Try
            ' A blank department code is sent as "0", and so is a blank asset kind below.
            ReportViewerMini1.AddParameterWithValue("@DEP_CODE", IIf(TbxDepCode.Text.Trim = "", "0", TbxDepCode.Text.Trim))
            ' Converts the Thai-format date typed in to the database format.
            ReportViewerMini1.AddParameterWithValue("@STOCK_DATE", DateFunction.ThDate2DBDate(TbxStockDate.Text.Trim))
            ReportViewerMini1.AddParameterWithValue("@ASSETKIND", IIf(TbxAssetKind.Text.Trim = "", "0", TbxAssetKind.Text.Trim))

            ReportViewerMini1.ViewReport()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        TbxDepCode.Text = ""
        TbxStockDate.Text = ""
        TbxAssetKind.Text = ""

        ReportViewerMini1.ClearReport()
    End Sub
End Class
