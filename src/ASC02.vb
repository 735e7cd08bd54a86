''' <summary>
''' Sets up a stock-check report form: on load it fills the stock date and binds the viewer to
''' ASC02_Report. View checks the date, passes the department, date and asset kind as parameters,
''' then renders. Clear empties the inputs and the report.
''' </summary>
Public Class ASC02

    Private Sub ASC02_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        TbxStockDate.Text = THDateNow()

        ReportViewerMini1.InitReport(New ASC02_Report)
    End Sub

    Private Sub BtnViewReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnViewReport.Click
        If TbxStockDate.Text.Trim = "" Then
            MessageBox.Show("กรุณากรอก วันที่ check ทรัพย์สิน ก่อน", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        Try

            ' A blank department or asset kind is sent as "0", not as an empty string.
            ReportViewerMini1.AddParameterWithValue("@DEP_CODE", IIf(TbxDepCode.Text.Trim = "", "0", TbxDepCode.Text.Trim))
            ' Any error from this date conversion or from rendering is caught below and shown as a
            ' message box.
            ReportViewerMini1.AddParameterWithValue("@STOCK_DATE", ThDate2DBDate(TbxStockDate.Text.Trim))
            ReportViewerMini1.AddParameterWithValue("@ASSETKIND", IIf(TbxAssetKind.Text.Trim = "", "0", TbxAssetKind.Text.Trim))

            ReportViewerMini1.ViewReport()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try



    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        TbxDepCode.Text = ""
        ' With the date emptied, View refuses to run until a new date is typed.
        TbxStockDate.Text = ""
        TbxAssetKind.Text = ""
        ReportViewerMini1.ClearReport()
    End Sub

End Class
