''' <summary>Write-off and sale (AS004/AS005), type change (AS006), report flag (AS008) and department change (SP001).</summary>
<Collection("UI")>
Public Class AssetChangeTests
    ''' <summary>
    ''' Resets only rows whose code starts with 01TD, transfers before items, and inserts the
    ''' departments and group with on conflict do nothing so reruns don't fail on rows already
    ''' there. Two items carry DEPRE_FLAG '*' and 0003 does not, which the type-change test below
    ''' treats as the fixed/consumable split; only 0002 starts with REPORT_DP_FLAG set.
    ''' </summary>
    Private Sub Seed()
        Exec("delete AS_ASSET_TRANSFER where ASSET_CODE like '01TD%'")
        Exec("delete AS_ASSET_ITEM where ASSET_CODE like '01TD%'")
        Exec("insert into AS_ASSET_DEPARTMENT (DEPARTMENT_ID, DEPARTMENT_NAME) values ('D1', 'Accounting'), ('D2', 'Sales') on conflict do nothing")
        Exec("insert into AS_ASSET_GROUP (ASSET_TYPE, ASSET_GROUP, ASSET_GROUP_DESC) values ('1', 'TD000001', 'Vehicles') on conflict do nothing")
        Exec("insert into AS_ASSET_ITEM (ASSET_CODE, ASSET_TYPE, ASSET_GROUP, DEPARTMENT_ID, DESCRIPTION, DEPRE_FLAG, REPORT_DP_FLAG) values " &
             "('01TD000001-0001', '1', 'TD000001', 'D1', 'Car', '*', null), ('01TD000001-0002', '1', 'TD000001', 'D1', 'Van', '*', '*'), " &
             "('01TD000001-0003', '1', 'TD000001', 'D1', 'Paper', null, null)")
    End Sub

    <Fact>
    Public Sub AFixedAssetIsWrittenOffWithItsEndDate()
        Seed()
        Ui.ClearMessages()
        ' Filled inside the Ui.Run delegate and asserted only after it returns.
        Dim desc As String = Nothing
        Ui.Run(Sub()
                   Dim f As AS004 = OpenFromMenu(Of AS004)("mnuAS004")
                   TypeAndLeave(f.TbxAssetCode, "01TD000001-0001")
                   desc = f.TbxDesc.Text
                   ' This first click comes before any end date is typed, so it must give the date
                   ' prompt; the asserted message order shows the check comes before the save.
                   Click(f.BtnDestroy)
                   ' Day-first text: 31/12/2024 is read back from END_DATE as 2024-12-31.
                   f.TbxEndDate.Text = "31/12/2024"
                   f.tbxDestroyNo.Text = "WO-1"
                   Click(f.BtnDestroy)
                   f.Close()
               End Sub)
        Assert.Equal("Car", desc)
        Assert.Equal(New String() {"กรุณาระบุ วันที่ขาย/ทำลาย", "บันทึกข้อมูลเรียบร้อย"}, Ui.Messages.ToArray())
        ' coalesce turns the SOLD_FLAG a write-off must leave null into an empty field, since
        ' joining a null with || would make the whole result null.
        Assert.Equal("*||2024-12-31|WO-1", Exec("select DESTROY_FLAG || '|' || coalesce(SOLD_FLAG, '') || '|' || END_DATE || '|' || DESTROY_NO from AS_ASSET_ITEM where ASSET_CODE = '01TD000001-0001'"))
    End Sub

    <Fact>
    Public Sub AConsumableIsSold()
        Seed()
        Ui.ClearMessages()
        Ui.Run(Sub()
                   ' The sale screen is the same AS004 form opened from the mnuAS005 item, here
                   ' selling 0003, the item without DEPRE_FLAG.
                   Dim f As AS004 = OpenFromMenu(Of AS004)("mnuAS005")
                   TypeAndLeave(f.TbxAssetCode, "01TD000001-0003")
                   f.TbxEndDate.Text = "01/06/2024"
                   Click(f.BtnSold)
                   f.Close()
               End Sub)
        Assert.Equal(New String() {"บันทึกข้อมูลเรียบร้อย"}, Ui.Messages.ToArray())
        Assert.Equal("|*|2024-06-01", Exec("select coalesce(DESTROY_FLAG, '') || '|' || SOLD_FLAG || '|' || END_DATE from AS_ASSET_ITEM where ASSET_CODE = '01TD000001-0003'"))
    End Sub

    <Fact>
    Public Sub AssetsChangeBetweenFixedAndConsumable()
        Seed()
        Ui.ClearMessages()
        Dim fixedAfter, consumableAfter As String()
        Dim shown As Boolean
        Ui.Run(Sub()
                   Dim f As AS006 = OpenFromMenu(Of AS006)("mnuAS006")
                   ' Checks that the button's bounds lie inside Panel1's client area, so it is not
                   ' placed out of sight.
                   shown = f.SplitContainerControl1.Panel1.ClientRectangle.Contains(f.BtnToConsume.Bounds)
                   ' With no row selected, the first click must give the prompt to choose an asset
                   ' in the upper table first.
                   GridOf(f.GridControl1).ClearSelection()
                   Click(f.BtnToConsume)
                   ' 0002 moves from the first grid to the second and 0003 the other way, leaving
                   ' DataTable1 with 0001 and 0003 and DataTable2 with 0002.
                   SelectCodes(f.GridControl1, f.BandedGridView1, "01TD000001-0002")
                   Click(f.BtnToConsume)
                   SelectCodes(f.GridControl2, f.BandedGridView2, "01TD000001-0003")
                   Click(f.BtnToFixed)
                   fixedAfter = Codes("01TD", f.DataTable1)
                   consumableAfter = Codes("01TD", f.DataTable2)
                   f.Close()
               End Sub)
        Assert.True(shown, "Change to Consumable Asset lies outside its panel")
        Assert.Equal(New String() {"กรุณาเลือก ทรัพย์สินที่ต้องการโอนในตารางด้านบนก่อน", "เปลี่ยนประเภทเรียบร้อยแล้ว", "เปลี่ยนประเภทเรียบร้อยแล้ว"}, Ui.Messages.ToArray())
        Assert.Equal(New String() {"01TD000001-0001", "01TD000001-0003"}, fixedAfter)
        Assert.Equal(New String() {"01TD000001-0002"}, consumableAfter)
    End Sub

    <Fact>
    Public Sub AssetsAreHiddenFromAndShownInReports()
        Seed()
        Ui.ClearMessages()
        Ui.Run(Sub()
                   Dim f As AS008 = OpenFromMenu(Of AS008)("mnuAS008")
                   SelectCodes(f.GridControl1, f.BandedGridView1, "01TD000001-0001")
                   ' BtnNoReport sets REPORT_DP_FLAG to '*' on 0001, which had none, and BtnReport
                   ' clears it to null on 0002, as the asserts below read back.
                   Click(f.BtnNoReport)
                   SelectCodes(f.GridControl1, f.BandedGridView1, "01TD000001-0002")
                   Click(f.BtnReport)
                   f.Close()
               End Sub)
        Assert.Equal(New String() {"เปลี่ยนให้ [ไม่แสดงในรายงาน] เรียบร้อยแล้ว", "เปลี่ยนให้ [แสดงในรายงาน] เรียบร้อยแล้ว"}, Ui.Messages.ToArray())
        Assert.Equal("*", Exec("select REPORT_DP_FLAG from AS_ASSET_ITEM where ASSET_CODE = '01TD000001-0001'"))
        Assert.Equal(DBNull.Value, Exec("select REPORT_DP_FLAG from AS_ASSET_ITEM where ASSET_CODE = '01TD000001-0002'"))
    End Sub

    <Fact>
    Public Sub DepartmentsAreChangedInTheGrid()
        Seed()
        ' A transfer still marked TRANSFERING for 0003; that item, which also lacks DEPRE_FLAG, is
        ' expected to be left out of the listed codes.
        Exec("insert into AS_ASSET_TRANSFER (ASSET_TYPE, ASSET_GROUP, ASSET_CODE, FROM_DP, TO_DP, STATUS) values ('1', 'TD000001', '01TD000001-0003', 'D1', 'D2', 'TRANSFERING')")
        Ui.ClearMessages()
        Dim listed As String()
        Ui.Run(Sub()
                   Dim f As SP001 = OpenFromMenu(Of SP001)("mnuSP001")
                   listed = Codes("01TD", f.DataTable1)
                   ' LocateByValue gives the row handle of 0002, so the department typed next
                   ' lands in that row.
                   f.BandedGridView1.FocusedRowHandle = f.BandedGridView1.LocateByValue(0, f.BandedGridView1.Columns("ASSET_CODE"), "01TD000001-0002")
                   TypeInCell(f.GridControl1, "DEPARTMENT_ID", "D2")
                   ' A click into another row's look-up cell and out again chooses nothing.
                   f.BandedGridView1.FocusedRowHandle = f.BandedGridView1.LocateByValue(0, f.BandedGridView1.Columns("ASSET_CODE"), "01TD000001-0001")
                   Dim dgv As DataGridView = GridOf(f.GridControl1)
                   ' The department cell is picked by its DataPropertyName rather than column
                   ' position; the last assert checks that 0001 still holds D1 after the save.
                   dgv.CurrentCell = dgv.CurrentRow.Cells(dgv.Columns.Cast(Of DataGridViewColumn).First(Function(c) c.DataPropertyName = "DEPARTMENT_ID").Index)
                   dgv.BeginEdit(True)
                   dgv.EndEdit()
                   Click(f.BtnSave)
                   f.Close()
               End Sub)
        Assert.Equal(New String() {"01TD000001-0001", "01TD000001-0002"}, listed)
        Assert.Equal(New String() {"บันทึกข้อมูลเรียบร้อยแล้ว"}, Ui.Messages.ToArray())
        Assert.Equal("D2", Exec("select DEPARTMENT_ID from AS_ASSET_ITEM where ASSET_CODE = '01TD000001-0002'"))
        Assert.Equal("D1", Exec("select DEPARTMENT_ID from AS_ASSET_ITEM where ASSET_CODE = '01TD000001-0001'"))
    End Sub
End Class
