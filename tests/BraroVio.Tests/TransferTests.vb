''' <summary>AS002 transfer out and cancel, AS003 transfer in, opened from the menu.</summary>
<Collection("UI")>
Public Class TransferTests
    Private Sub Seed()
        ' Removes rows left by earlier runs, transfers before items, so each test starts with only
        ' the three 01TC assets below.
        Exec("delete AS_ASSET_TRANSFER where ASSET_CODE like '01TC%'")
        Exec("delete AS_ASSET_ITEM where ASSET_CODE like '01TC%'")
        ' on conflict do nothing lets a rerun keep the departments without a duplicate-key
        ' failure.
        Exec("insert into AS_ASSET_DEPARTMENT (DEPARTMENT_ID, DEPARTMENT_NAME) values ('D1', 'Accounting'), ('D2', 'Sales') on conflict do nothing")
        ' Three assets of one group, all in D1, with TRANS_FLAG left unset.
        Exec("insert into AS_ASSET_ITEM (ASSET_CODE, ASSET_TYPE, ASSET_GROUP, DEPARTMENT_ID, DESCRIPTION, DEPRE_FLAG) values " &
             "('01TC000001-0001', '1', 'TC000001', 'D1', 'Desk 1', '*'), ('01TC000001-0002', '1', 'TC000001', 'D1', 'Desk 2', '*'), ('01TC000001-0003', '1', 'TC000001', 'D1', 'Desk 3', '*')")
    End Sub

    <Fact>
    Public Sub AssetsTransferOutAndACancelledOneStays()
        Seed()
        Ui.ClearMessages()
        Dim left, pending, leftAfterCancel As String()
        Dim shown As Boolean
        Ui.Run(Sub()
                   Dim f As AS002 = OpenFromMenu(Of AS002)("mnuAS002")
                   ' True only when the source department box lies within the left panel's visible
                   ' area.
                   shown = f.SplitContainerControl1.Panel1.ClientRectangle.Contains(f.LueDepartCode.Bounds)
                   ' Both sides name the same department, so this first check-out is refused with
                   ' the first expected message.
                   Choose(f.LueDepartCode, "D1")
                   Choose(f.LueDepartCode_OUT, "D1")
                   Click(f.BtnCheckOut)
                   Choose(f.LueDepartCode_OUT, "D2")
                   ' Sorted newest first, the view's order is not the table's.
                   Dim dgv As DataGridView = GridOf(f.GridControl1)
                   dgv.Sort(dgv.Columns("colASSET_CODE"), System.ComponentModel.ListSortDirection.Descending)
                   ' Rows are picked by code, not position, so the reversed order must not change
                   ' which two assets are sent.
                   SelectCodes(f.GridControl1, f.BandedGridView1, "01TC000001-0001", "01TC000001-0003")
                   Click(f.BtnCheckOut)
                   ' Codes keeps only the 01TC rows, so other data in the tables does not disturb
                   ' the comparison.
                   left = Codes("01TC", f.DataTable1)
                   pending = Codes("01TC", f.DataTable2)
                   ' Cancelling 0003 sends it back to the department list, while 0001 stays
                   ' pending and leaves one TRANSFERING row.
                   SelectCodes(f.GridControl2, f.GridView2, "01TC000001-0003")
                   Click(f.BtnCancel)
                   leftAfterCancel = Codes("01TC", f.DataTable1)
                   f.Close()
               End Sub)
        Assert.True(shown, "the source department lies outside its panel")
        ' Only the first two messages are checked: the refusal, then the success of the real
        ' check-out.
        Assert.Equal(New String() {"แผนกที่ต้องการโอนไป ห้ามเป็นแผนกเดิม", "โอนออกเรียบร้อยแล้ว"}, Ui.Messages.Take(2).ToArray())
        Assert.Equal(New String() {"01TC000001-0002"}, left)
        Assert.Equal(New String() {"01TC000001-0001", "01TC000001-0003"}, pending)
        Assert.Equal(New String() {"01TC000001-0002", "01TC000001-0003"}, leftAfterCancel)
        ' count(*) comes back as a Long, hence 1L.
        Assert.Equal(1L, Exec("select count(*) from AS_ASSET_TRANSFER where ASSET_CODE like '01TC%' and STATUS = 'TRANSFERING'"))
    End Sub

    <Fact>
    Public Sub ATransferThatFailsForOneAssetTransfersNone()
        Seed()
        Ui.ClearMessages()
        Ui.Run(Sub()
                   Dim f As AS002 = OpenFromMenu(Of AS002)("mnuAS002")
                   Choose(f.LueDepartCode, "D1")
                   Choose(f.LueDepartCode_OUT, "D2")
                   ' Meanwhile another user sends one of the listed assets elsewhere.
                   Exec("insert into AS_ASSET_TRANSFER (ASSET_TYPE, ASSET_GROUP, ASSET_CODE, FROM_DP, TO_DP, STATUS) values ('1', 'TC000001', '01TC000001-0002', 'D1', 'D3', 'TRANSFERING')")
                   SelectCodes(f.GridControl1, f.BandedGridView1, "01TC000001-0001", "01TC000001-0002")
                   Click(f.BtnCheckOut)
                   f.Close()
               End Sub)
        ' The failure of 0002 undid the whole check-out: there is a single error message and no
        ' trace of 0001, neither a transfer row nor a TRANS_FLAG.
        Assert.Single(Ui.Messages)
        Assert.NotEqual("โอนออกเรียบร้อยแล้ว", Ui.Messages(0))
        Assert.Equal(0L, Exec("select count(*) from AS_ASSET_TRANSFER where ASSET_CODE = '01TC000001-0001'"))
        Assert.Equal(DBNull.Value, Exec("select TRANS_FLAG from AS_ASSET_ITEM where ASSET_CODE = '01TC000001-0001'"))
    End Sub

    <Fact>
    Public Sub TheReceivingDepartmentTakesThePendingAssetIn()
        Seed()
        Exec("insert into AS_ASSET_TRANSFER (ASSET_TYPE, ASSET_GROUP, ASSET_CODE, FROM_DP, TO_DP, STATUS) values ('1', 'TC000001', '01TC000001-0002', 'D1', 'D2', 'TRANSFERING')")
        Ui.ClearMessages()
        Dim incoming, assetsAfter As String()
        Ui.Run(Sub()
                   Dim f As AS003 = OpenFromMenu(Of AS003)("mnuAS003")
                   ' Pressed before a department is chosen, which only gives the first expected
                   ' message.
                   Click(f.BtnCheckOut)
                   Choose(f.LueDepartCode, "D2")
                   ' DataTable2 lists the transfers addressed to D2, here the pending 0002.
                   incoming = Codes("01TC", f.DataTable2)
                   SelectCodes(f.GridControl2, f.GridView2, "01TC000001-0002")
                   Click(f.BtnCheckOut)
                   assetsAfter = Codes("01TC", f.DataTable1)
                   f.Close()
               End Sub)
        ' Exactly two messages: the missing department, then the success of the check-in.
        Assert.Equal(New String() {"กรุณาเลือก แผนก ก่อน", "รับเข้าเรียบร้อยแล้ว"}, Ui.Messages.ToArray())
        Assert.Equal(New String() {"01TC000001-0002"}, incoming)
        Assert.Equal(New String() {"01TC000001-0002"}, assetsAfter)
        ' Taking the asset in moves it to D2 and leaves no TRANSFERING row for it.
        Assert.Equal("D2", Exec("select DEPARTMENT_ID from AS_ASSET_ITEM where ASSET_CODE = '01TC000001-0002'"))
        Assert.Equal(0L, Exec("select count(*) from AS_ASSET_TRANSFER where ASSET_CODE = '01TC000001-0002' and STATUS = 'TRANSFERING'"))
    End Sub
End Class
