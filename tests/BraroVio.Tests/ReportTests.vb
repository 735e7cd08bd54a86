''' <summary>The report screens on ReportViewer: parameters entered, the rows the database holds for them shown.</summary>
<Collection("UI")>
Public Class ReportTests
    ''' <summary>
    ''' Rows that refer to the 01TH asset codes are deleted first, then the items, then the TH
    ''' group. Everything is then inserted again in the reverse order.
    ''' </summary>
    Private Sub Seed()
        Exec("delete AS_ASSET_DEPRE where ASSET_CODE like '01TH%'")
        Exec("delete AS_ASSET_DEPRE_FORECAST where ASSET_CODE like '01TH%'")
        Exec("delete AS_ASSET_ITEM where ASSET_CODE like '01TH%'")
        Exec("delete AS_ASSET_GROUP where ASSET_GROUP like 'TH%'")
        Exec("insert into AS_ASSET_GROUP (ASSET_TYPE, ASSET_GROUP, ASSET_GROUP_DESC) values ('7', 'TH000001', 'Trucks')")
        ' Three trucks of type 7: 0001 in use in D1, 0002 sold in D2, and 0003 in D1 with
        ' REPORT_DP_FLAG set. 0003 is expected in none of the lists asserted below.
        Exec("insert into AS_ASSET_ITEM (ASSET_CODE, ASSET_TYPE, ASSET_GROUP, AC_CODE, DEPARTMENT_ID, DESCRIPTION, PRICE, DEPRE_FLAG, SOLD_FLAG, REPORT_DP_FLAG) values " &
             "('01TH000001-0001', '7', 'TH000001', 'OLD-1', 'D1', 'Truck A', 900000, '*', null, null), " &
             "('01TH000001-0002', '7', 'TH000001', 'OLD-2', 'D2', 'Truck B', 800000, '*', '*', null), " &
             "('01TH000001-0003', '7', 'TH000001', 'OLD-3', 'D1', 'Hidden truck', 700000, '*', null, '*')")
        ' For 2024, DP2 is 60, which is the amount the month report is expected to show for month
        ' 2, as 60.00.
        Exec("insert into AS_ASSET_DEPRE (ASSET_CODE, DEPRE_YEAR, DP1, DP2, AC_DEPRE) values ('01TH000001-0001', '2023', 100, 200, 300), ('01TH000001-0001', '2024', 50, 60, 410)")
        ' Two forecast months in 2026 and one in 2027; the 2026 forecast must show months 1 and 2
        ' only.
        Exec("insert into AS_ASSET_DEPRE_FORECAST (ASSET_CODE, FORECAST_YEAR, FORECAST_MONTH, DP_AMT) values ('01TH000001-0001', '2026', 1, 75), ('01TH000001-0001', '2026', 2, 75), ('01TH000001-0001', '2027', 1, 75)")
    End Sub

    ''' <summary>Opens the screen from the menu, types the parameters into its viewer and views the report.</summary>
    Private Function View(Of T As Form)(ByVal item As String, ParamArray values() As String) As DataTable
        ' Stays Nothing when the viewer's Rows grid holds no DataTable, which the blank-parameter
        ' test relies on.
        Dim shown As DataTable = Nothing
        Ui.Run(Sub()
                   Dim f As T = OpenFromMenu(Of T)(item)
                   Dim viewer As Control = f.Controls.Find("ReportViewer1", True)(0)
                   ' Values fill the parameter text edits by position in control order. More
                   ' values than edits would throw, and fewer leave the rest as they are.
                   Dim inputs = viewer.Controls.Find("ParamPanel", True)(0).Controls.OfType(Of DevExpress.XtraEditors.TextEdit).ToArray()
                   For i As Integer = 0 To values.Length - 1
                       inputs(i).Text = values(i)
                   Next
                   ' Clicked through Screens.Click, so the focus must reach BtnView for the report
                   ' to run.
                   Click(CType(viewer.Controls.Find("BtnView", True)(0), Button))
                   shown = TryCast(viewer.Controls.Find("Rows", True).OfType(Of DataGridView).First().DataSource, DataTable)
                   f.Close()
               End Sub)
        Return shown
    End Function

    Private Function Column(ByVal table As DataTable, ByVal name As String) As String()
        ' Keeps only the seeded 01TH rows, or every row when the report has no ASSET_CODE column.
        ' Values are taken with ToString, so the asserts compare text.
        Return table.Rows.Cast(Of DataRow).Where(Function(r) Not table.Columns.Contains("ASSET_CODE") OrElse r("ASSET_CODE").ToString.StartsWith("01TH")).Select(Function(r) r(name).ToString).ToArray()
    End Function

    <Fact>
    Public Sub AssetListOfATypeAndDepartment()
        Seed()
        Exec("update AS_ASSET_ITEM set BUY_DATE = '2020-01-15' where ASSET_CODE = '01TH000001-0001'")
        ' Type 7 and department D1 match both 0001 and 0003, but only 0001 is expected.
        Dim t As DataTable = View(Of ASR01)("mnuASR01", "7", "D1")
        Assert.Equal(New String() {"01TH000001-0001"}, Column(t, "ASSET_CODE"))
        Assert.Equal(New String() {"15/01/2020"}, Column(t, "BUY_DATE"))
    End Sub

    <Fact>
    Public Sub AssetListWithStatus()
        Seed()
        ' An empty department parameter gives both departments: 0001 in use and 0002 sold, in that
        ' order.
        Assert.Equal(New String() {"IN USE", "SOLD"}, Column(View(Of ASR02)("mnuASR02", "7", ""), "ASSET_STATUS"))
    End Sub

    <Fact>
    Public Sub OldCodesBesideNewCodes()
        Seed()
        Dim t As DataTable = View(Of ASR05)("mnuASR05", "7")
        Assert.Equal(New String() {"OLD-1", "OLD-2"}, Column(t, "AC_CODE"))
        Assert.Equal(New String() {"01TH000001-0001", "01TH000001-0002"}, Column(t, "ASSET_CODE"))
    End Sub

    <Fact>
    Public Sub DepreciationOfAMonth()
        Seed()
        Assert.Equal(New String() {"60.00"}, Column(View(Of DSR01)("mnuDSR01", "2024", "2"), "DP_AMT"))
    End Sub

    <Fact>
    Public Sub DepreciationOfAYear()
        Seed()
        Assert.Equal(New String() {"300.00"}, Column(View(Of DSR02)("mnuDSR02", "2023"), "YEAR_AMT"))
    End Sub

    <Fact>
    Public Sub DepreciationScheduleOfAnAsset()
        Seed()
        Assert.Equal(New String() {"2023", "2024"}, Column(View(Of DSR03)("mnuDSR03", "01TH000001-0001"), "DEPRE_YEAR"))
    End Sub

    <Fact>
    Public Sub ForecastOfAYear()
        Seed()
        Assert.Equal(New String() {"1", "2"}, Column(View(Of DSR04)("mnuDSR04", "2026"), "FORECAST_MONTH"))
        ' DSR04 and DP004 are both expected to list the same two 2026 forecast months.
        Assert.Equal(New String() {"1", "2"}, Column(View(Of DP004)("mnuDP004", "2026"), "FORECAST_MONTH"))
    End Sub

    <Fact>
    Public Sub AssetGroups()
        Seed()
        Assert.Equal(New String() {"TH000001"}, Column(View(Of RSR01)("mnuRSR01", "7"), "ASSET_GROUP"))
    End Sub

    <Fact>
    Public Sub ARequiredParameterLeftBlankShowsItsMessage()
        Ui.ClearMessages()
        ' With the asset code blank, no table reaches the grid, and the one message asks for the
        ' code.
        Assert.Null(View(Of DSR03)("mnuDSR03", ""))
        Assert.Equal(New String() {"กรุณาระบุ รหัสทรัพย์สิน"}, Ui.Messages.ToArray())
    End Sub
End Class
