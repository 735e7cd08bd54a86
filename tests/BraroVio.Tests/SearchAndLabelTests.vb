Imports NPOI.SS.UserModel

''' <summary>ASR03 all-branch search with export and print preview; ASR04 asset labels.</summary>
<Collection("UI")>
Public Class SearchAndLabelTests
    Private Sub Seed()
        ' The single-character wildcard matches all three seeded codes, whose first digits differ:
        ' 18TJ, 28TJ and 38TJ.
        Exec("delete AS_ASSET_ITEM where ASSET_CODE like '_8TJ%'")
        ' on conflict do nothing leaves an existing E01 in place, so repeated runs do not fail on
        ' it.
        Exec("insert into CS_EMPLOYEE (PCODE, PNAME) values ('E01', 'Somchai') on conflict do nothing")
        ' 0001 was bought 2024-01-10; 0002 is destroyed, priced 2500 and bought 2024-05-10; 0003
        ' was bought 2023-02-01. The searches below filter on these dates and on the destroyed
        ' flag.
        Exec("insert into AS_ASSET_ITEM (ASSET_CODE, ASSET_TYPE, ASSET_GROUP, AC_CODE, DEPARTMENT_ID, DESCRIPTION, MODEL, QTY, PRICE, BUY_DATE, BEGIN_DATE, DEPRE_FLAG, DESTROY_FLAG, EMP_CODE) values " &
             "('18TJ000001-0001', '8', 'TJ000001', 'AC-1', 'D1', 'Accounting system', 'v1', 1, 1000, '2024-01-10', '2024-01-10', '*', null, 'E01'), " &
             "('28TJ000001-0002', '8', 'TJ000001', 'AC-2', 'D2', 'Accounting system', 'v2', 1, 2500, '2024-05-10', '2024-05-10', '*', '*', null), " &
             "('38TJ000001-0003', '8', 'TJ000001', 'AC-3', 'D1', 'Payroll', 'v1', 1, 700, '2023-02-01', '2023-02-01', '*', null, null)")
    End Sub

    Private Function ReadXls(ByVal path As String) As String()
        Using fs As New IO.FileStream(path, IO.FileMode.Open)
            ' HSSFWorkbook reads the binary .xls format, and only the first sheet is read.
            Dim sheet As ISheet = New NPOI.HSSF.UserModel.HSSFWorkbook(fs).GetSheetAt(0)
            Dim lines As New List(Of String)
            For r As Integer = 0 To sheet.LastRowNum
                ' Each row becomes one line with its cells' texts joined by "|". LastRowNum is
                ' zero-based, hence the inclusive loop.
                lines.Add(String.Join("|", sheet.GetRow(r).Cells.Select(Function(c) c.ToString)))
            Next
            Return lines.ToArray()
        End Using
    End Function

    Private Function PreviewText() As String
        ' Finds the open preview by its title and throws if none is open. The form is closed after
        ' its text is read.
        Dim preview As Form = Application.OpenForms.Cast(Of Form).First(Function(f) f.Text = "Print Preview")
        Dim text As String = preview.Controls.Find("Preview", True)(0).Text
        preview.Close()
        Return text
    End Function

    <Fact>
    Public Sub AllBranchesAreSearchedExportedAndPrinted()
        Seed()
        Dim xls As String = IO.Path.Combine(IO.Path.GetTempPath(), "asr03.xls")
        IO.File.Delete(xls)
        Dim found, foundFromDate, destroyed As String()
        Dim printed As String = Nothing
        Ui.ClearMessages()
        Ui.Run(Sub()
                   Dim f As ASR03 = OpenFromMenu(Of ASR03)("mnuASR03")
                   f.CboAssetType.SelectedIndex = 7
                   Click(f.BtnSearch)
                   ' All three TJ codes are expected, whatever their leading digit.
                   found = f.DataTable1.Rows.Cast(Of DataRow).Select(Function(r) r("ASSET_CODE").ToString).Where(Function(c) c.Contains("TJ")).ToArray()
                   ' From 01/01/2024 onward, the 2023 purchase (0003) drops out.
                   f.TbxBuyDateFrom.Text = "01/01/2024"
                   Click(f.BtnSearch)
                   foundFromDate = f.DataTable1.Rows.Cast(Of DataRow).Select(Function(r) r("ASSET_CODE").ToString).Where(Function(c) c.Contains("TJ")).ToArray()
                   ' With the date filter still set, only the destroyed 0002 remains. Its branch
                   ' is expected as 2, the same as the leading digit of its code.
                   f.ChkDestroyed.Checked = True
                   Click(f.BtnSearch)
                   destroyed = f.DataTable1.Rows.Cast(Of DataRow).Select(Function(r) r("BRANCH_CODE").ToString & ":" & r("ASSET_CODE").ToString).ToArray()
                   Dim answer = Ui.AnswerFileDialog(xls, "Save")
                   Click(f.BtnExport)
                   answer.Dispose()
                   ' The preview opened by btnPrint is read and closed from this 200 ms timer's
                   ' tick, during the click. The tick stops the timer first so that it reads only
                   ' once.
                   Dim read As New System.Windows.Forms.Timer With {.Interval = 200}
                   AddHandler read.Tick, Sub()
                                             If Application.OpenForms.Cast(Of Form).Any(Function(p) p.Text = "Print Preview") Then
                                                 read.Stop()
                                                 printed = PreviewText()
                                             End If
                                         End Sub
                   read.Start()
                   Click(f.btnPrint)
                   read.Dispose()
                   f.Close()
               End Sub)
        Assert.Equal(New String() {"18TJ000001-0001", "28TJ000001-0002", "38TJ000001-0003"}, found)
        Assert.Equal(New String() {"18TJ000001-0001", "28TJ000001-0002"}, foundFromDate)
        Assert.Equal(New String() {"2:28TJ000001-0002"}, destroyed)
        Dim sheet As String() = ReadXls(xls)
        ' Two rows: the destroyed asset on the second, and nothing after it.
        Assert.Equal(2, sheet.Length)
        Assert.Contains("28TJ000001-0002", sheet(1))
        Assert.Contains("28TJ000001-0002", printed)
        ' 2500 is expected to print with a thousands separator and two decimals.
        Assert.Contains("PRICE 2,500.00", printed)
    End Sub

    <Fact>
    Public Sub LabelsArePrintedForTheSelectedAssets()
        Seed()
        Ui.ClearMessages()
        Dim xls As String = IO.Path.Combine(IO.Path.GetTempPath(), "asr04.xls")
        IO.File.Delete(xls)
        Dim printed As String = Nothing
        Ui.Run(Sub()
                   Dim f As ASR04 = OpenFromMenu(Of ASR04)("mnuASR04")
                   f.CboAssetType1.AssetType = "8"
                   Dim dgv As DataGridView = GridOf(f.GridControl1)
                   dgv.ClearSelection()
                   ' With no row selected, printing is refused with the message the first assert
                   ' expects.
                   Click(f.BtnPrint)
                   For Each r As DataGridViewRow In dgv.Rows
                       ' Selects the TJ rows except 0002, so the labels must cover only 0001 and
                       ' 0003.
                       r.Selected = f.BandedGridView1.GetRowCellValue(r.Index, "ASSET_CODE").ToString <> "28TJ000001-0002" AndAlso f.BandedGridView1.GetRowCellValue(r.Index, "ASSET_CODE").ToString.Contains("TJ")
                   Next
                   Click(f.BtnPrint)
                   Pump()
                   ' Unlike the ASR03 print, this preview is read after the click returns and Pump
                   ' has run.
                   printed = PreviewText()
                   Dim answer = Ui.AnswerFileDialog(xls, "Save")
                   Click(f.BtnExport)
                   answer.Dispose()
                   f.Close()
               End Sub)
        Assert.Equal("กรุณาเลือก ทรัพย์สินที่ต้องการพิมพ์ในตารางก่อน", Ui.Messages(0))
        Assert.Contains("18TJ000001-0001", printed)
        Assert.Contains("38TJ000001-0003", printed)
        Assert.DoesNotContain("28TJ000001-0002", printed)
        ' Three rows are expected for the two selected assets.
        Assert.Equal(3, ReadXls(xls).Length)
    End Sub
End Class
