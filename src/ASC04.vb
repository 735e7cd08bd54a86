''' <summary>
''' Lets the user enter a department code, stock-check date and asset kind, and shows a report for
''' them in ReportViewerMini1. Loading binds ASC04_Report and pre-fills today's Thai-format date.
''' Viewing needs a date, passes the three values as parameters, then renders. Clearing empties the
''' inputs and the report.
''' </summary>
Public Class ASC04

    Private Sub ASC04_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TbxStockDate.Text = DateFunction.THDateNow
        ReportViewerMini1.InitReport(New ASC04_Report)
    End Sub

    Private Sub BtnViewReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnViewReport.Click
        ' The date is required; the other two fields are optional.
        If TbxStockDate.Text.Trim = "" Then
            MessageBox.Show("กรุณากรอก วันที่ check ทรัพย์สิน ก่อน", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Stop)
            Return
        End If
        Try
            'ส่ง parameters
            ReportViewerMini1.AddParameterWithValue("@DEP_CODE", IIf(TbxDepCode.Text.Trim = "", "0", TbxDepCode.Text.Trim))
            ' Any exception from the date conversion is caught below and shown as a message.
            ReportViewerMini1.AddParameterWithValue("@STOCK_DATE", DateFunction.ThDate2DBDate(TbxStockDate.Text.Trim))
            ' A blank asset kind is sent as "0", like a blank department code.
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
