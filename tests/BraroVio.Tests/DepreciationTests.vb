''' <summary>Depreciation: DP001 corrections, DP002 the monthly run, DP003 a year's months, DP004 the forecast, DP005 month locks.</summary>
<Collection("UI")>
Public Class DepreciationTests
    ''' <summary>
    ''' Clears the TF items together with their depreciation and forecast rows and the 2024 locks,
    ''' then makes 2024 the only asset year. The lathe and drill start on 1 January. The third item
    ''' starts in June, so a January run leaves it out.
    ''' </summary>
    Private Sub Seed()
        Exec("delete AS_ASSET_DEPRE where ASSET_CODE like '01TF%'")
        Exec("delete AS_ASSET_DEPRE_FORECAST where ASSET_CODE like '01TF%'")
        Exec("delete AS_ASSET_ITEM where ASSET_CODE like '01TF%'")
        Exec("delete AS_ASSET_DEPRE_LOCK where [YEAR] = '2024'")
        Exec("delete AS_ASSET_YEAR")
        Exec("insert into AS_ASSET_YEAR (ASSET_YEAR) values ('2024')")
        Exec("insert into AS_ASSET_GROUP (ASSET_TYPE, ASSET_GROUP, ASSET_GROUP_DESC) values ('1', 'TF000001', 'Tools') on conflict do nothing")
        Exec("insert into AS_ASSET_ITEM (ASSET_CODE, ASSET_TYPE, ASSET_GROUP, DEPARTMENT_ID, DESCRIPTION, PRICE, LIFE, RATE, BEGIN_DATE, DEPRE_FLAG, STATUS) values " &
             "('01TF000001-0001', '1', 'TF000001', 'D1', 'Lathe', 36500, 10, 10, '2024-01-01', '*', '0'), " &
             "('01TF000001-0002', '1', 'TF000001', 'D1', 'Drill', 730, 1, 100, '2024-01-01', '*', '0'), " &
             "('01TF000001-0003', '1', 'TF000001', 'D1', 'Not yet used', 1000, 5, 20, '2024-06-01', '*', '0')")
    End Sub

    ''' <summary>
    ''' The code range covers all three seeded items, and the period date is set directly in its box
    ''' before the run.
    ''' </summary>
    Private Sub RunMonth(ByVal f As DP002, ByVal periodDate As String)
        TypeAndLeave(f.tbxBEGIN_CODE, "01TF000001-0001")
        TypeAndLeave(f.tbxEND_CODE, "01TF000001-0003")
        f.tbxDEPRE_DATE.Text = periodDate
        Click(f.BtnExecute)
    End Sub

    <Fact>
    Public Sub TheMonthlyRunDepreciatesEachAssetUpToThePeriodDate()
        Seed()
        Ui.ClearMessages()
        ' Ui.Answer supplies Yes to any question the run asks.
        Ui.Answer = DialogResult.Yes
        Dim result As String() = Nothing
        Ui.Run(Sub()
                   Dim f As DP002 = OpenFromMenu(Of DP002)("mnuDP002")
                   RunMonth(f, "31/01/2024")
                   result = f.DataTable1.Rows.Cast(Of DataRow).Select(Function(r) r("ASSET_CODE").ToString & "=" & CDec(r("DP_AMT")).ToString("0.00") & "/" & r("DAY_AMT").ToString).ToArray()
                   f.Close()
               End Sub)
        Assert.Equal("ดำเนินการเรียบร้อยแล้ว", Ui.Messages.Last())
        ' The amounts fit price × rate ÷ 365 per day. The lathe gets 36500 × 10% ÷ 365 = 10 a day
        ' and the drill 730 × 100% ÷ 365 = 2 a day, each over 31 days, giving 310 and 62.
        Assert.Equal(New String() {"01TF000001-0001=310.00/31", "01TF000001-0002=62.00/31"}, result)
        ' For the lathe, the first month's column and the accumulated total both hold 310, and the
        ' item records the period end and status '*'.
        Assert.Equal("310.00|310.00|2024-01-31|*", Exec("select D.DP1 || '|' || D.AC_DEPRE || '|' || I.DEPRE_DATE || '|' || I.STATUS from AS_ASSET_DEPRE D join AS_ASSET_ITEM I on I.ASSET_CODE = D.ASSET_CODE where D.ASSET_CODE = '01TF000001-0001' and D.DEPRE_YEAR = '2024'"))
    End Sub

    <Fact>
    Public Sub TheLastMonthStopsAtThePriceAndAPeriodBeforeTheLastRunIsRefused()
        Seed()
        Ui.ClearMessages()
        Ui.Answer = DialogResult.Yes
        Ui.Run(Sub()
                   Dim f As DP002 = OpenFromMenu(Of DP002)("mnuDP002")
                   ' At 2 a day, 2024's 366 days would give 732, so the drill's total must stop at
                   ' its price of 730. Its status becomes 'E' and no 2025 row is written, as the
                   ' last two assertions require.
                   RunMonth(f, "31/03/2025")
                   ' Straight after the run, without leaving the code boxes.
                   f.tbxDEPRE_DATE.Text = "28/02/2025"
                   Click(f.BtnExecute)
                   ' The same earlier period entered through RunMonth is refused as well.
                   RunMonth(f, "28/02/2025")
                   f.Close()
               End Sub)
        Assert.Equal("วันที่ประจำงวดต้องมากกว่าหรือเท่ากับ การประมวลผลครั้งล่าสุด", Ui.Messages.Last())
        ' Both refused attempts add the same message, so it must appear exactly twice.
        Assert.Equal(2, Ui.Messages.Where(Function(m) m = Ui.Messages.Last()).Count())
        Assert.Equal("730.00|E|2024-12-31", Exec("select D.AC_DEPRE || '|' || I.STATUS || '|' || I.DEPRE_DATE from AS_ASSET_DEPRE D join AS_ASSET_ITEM I on I.ASSET_CODE = D.ASSET_CODE where D.ASSET_CODE = '01TF000001-0002' and D.DEPRE_YEAR = '2024'"))
        Assert.Equal(0L, Exec("select count(*) from AS_ASSET_DEPRE where ASSET_CODE = '01TF000001-0002' and DEPRE_YEAR = '2025'"))
    End Sub

    <Fact>
    Public Sub ALockedMonthIsNeitherRunNorEditable()
        Seed()
        ' Month 2 of 2024 is locked before any run.
        Exec("insert into AS_ASSET_DEPRE_LOCK ([YEAR], [MONTH], LOCK_FLAG) values ('2024', '2', '*')")
        Ui.ClearMessages()
        Ui.Answer = DialogResult.Yes
        Dim febEnabled, marEnabled As Boolean
        Ui.Run(Sub()
                   Dim run As DP002 = OpenFromMenu(Of DP002)("mnuDP002")
                   RunMonth(run, "31/03/2024")
                   run.Close()
                   Dim f As DP003 = OpenFromMenu(Of DP003)("mnuDP003")
                   TypeAndLeave(f.TbxAssetCode, "01TF000001-0001")
                   ' After the run to March, DP003 must show the locked February box disabled and
                   ' the March box enabled.
                   febEnabled = f.TbxDP2.Enabled
                   marEnabled = f.TbxDP3.Enabled
                   f.TbxDP1.Text = "300"
                   f.TbxAC_DEPRE.Text = "300"
                   Click(f.BtnSave)
                   f.Close()
               End Sub)
        Assert.False(febEnabled)
        Assert.True(marEnabled)
        Assert.Equal("บันทึกข้อมูลเรียบร้อย", Ui.Messages.Last())
        ' The run asked for March, yet the asserted DEPRE_DATE is the end of January. The first
        ' month's values typed in DP003 are stored as entered.
        Assert.Equal("300.00|300.00|2024-01-31", Exec("select D.DP1 || '|' || D.AC_DEPRE || '|' || I.DEPRE_DATE from AS_ASSET_DEPRE D join AS_ASSET_ITEM I on I.ASSET_CODE = D.ASSET_CODE where D.ASSET_CODE = '01TF000001-0001' and D.DEPRE_YEAR = '2024'"))
    End Sub

    <Fact>
    Public Sub AnAssetIsCorrectedBeforeTheRun()
        Seed()
        Ui.ClearMessages()
        Ui.Run(Sub()
                   Dim f As DP001 = OpenFromMenu(Of DP001)("mnuDP001")
                   ' Item 0003 is loaded first. The save with the first-use date emptied is
                   ' refused with that date's prompt, and the save with a date and a new price
                   ' succeeds.
                   TypeAndLeave(f.TbxAssetCode, "01TF000001-0003")
                   f.TbxFirstUseDate.Text = ""
                   Click(f.BtnSave)
                   f.TbxFirstUseDate.Text = "01/07/2024"
                   f.TbxPrice.Text = "1200"
                   Click(f.BtnSave)
                   f.Close()
               End Sub)
        Assert.Equal(New String() {"กรุณาระบุวันที่เริ่มใช้ทรัพย์สิน", "บันทึกข้อมูลเรียบร้อย"}, Ui.Messages.ToArray())
        Assert.Equal("1200.00|2024-07-01", Exec("select PRICE || '|' || BEGIN_DATE from AS_ASSET_ITEM where ASSET_CODE = '01TF000001-0003'"))
    End Sub

    <Fact>
    Public Sub TheForwardRunForecastsTheComingMonths()
        Seed()
        Ui.ClearMessages()
        Ui.Answer = DialogResult.Yes
        Ui.Run(Sub()
                   Dim f As DP004 = OpenFromMenu(Of DP004)("mnuDP004")
                   Click(f.BtnExecute)
                   f.Close()
               End Sub)
        Assert.Equal("ประมวลผลค่าเสื่อมราคาล่วงหน้าเรียบร้อย", Ui.Messages.Last())
        ' The drill's forecast must spread exactly its 730 over 12 rows.
        Assert.Equal(730D, CDec(Exec("select sum(DP_AMT) from AS_ASSET_DEPRE_FORECAST where ASSET_CODE = '01TF000001-0002'")))
        Assert.Equal(12L, Exec("select count(*) from AS_ASSET_DEPRE_FORECAST where ASSET_CODE = '01TF000001-0002'"))
    End Sub

    <Fact>
    Public Sub AMonthIsLockedAndUnlocked()
        Seed()
        Dim shown As String() = Nothing
        Ui.Run(Sub()
                   Dim f As DP005 = OpenFromMenu(Of DP005)("mnuDP005")
                   TypeAndLeave(f.TbxYear, "2024")
                   ' SelectedIndex is zero-based: index 4 is month 5 and index 5 is month 6.
                   f.CboMonth.SelectedIndex = 4
                   Click(f.BtnLock)
                   f.CboMonth.SelectedIndex = 5
                   Click(f.BtnLock)
                   ' Unlock acts on month 6, which is still selected, so only its flag is emptied
                   ' while month 5 keeps '*'.
                   Click(f.BtnUnlock)
                   shown = f.DataTable1.Rows.Cast(Of DataRow).Select(Function(r) r("MONTH").ToString & r("LOCK_FLAG").ToString).ToArray()
                   f.Close()
               End Sub)
        Assert.Equal(New String() {"5*", "6"}, shown)
    End Sub
End Class
