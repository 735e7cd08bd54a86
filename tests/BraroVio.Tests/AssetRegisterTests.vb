''' <summary>A001 fixed assets and A002 consumables, opened from the menu.</summary>
<Collection("UI")>
Public Class AssetRegisterTests
    ''' <summary>
    ''' Clears the TA items before their groups, then reseeds two groups and three items. Item 0009
    ''' is the only seeded item with a null DEPRE_FLAG, and its code is the highest in group
    ''' TA000001.
    ''' </summary>
    Private Sub Seed()
        Exec("delete AS_ASSET_ITEM where ASSET_GROUP like 'TA%'")
        Exec("delete AS_ASSET_GROUP where ASSET_GROUP like 'TA%'")
        Exec("insert into AS_ASSET_GROUP (ASSET_TYPE, ASSET_GROUP, ASSET_GROUP_DESC, MODEL, PURCHASE_CODE) values ('1', 'TA000001', 'Notebook', 'T14', 'P-01'), ('1', 'TA000002', 'Printer', 'LJ', 'P-02')")
        ' Departments and the employee may already exist from other test classes, so they are
        ' inserted only when missing.
        Exec("insert into AS_ASSET_DEPARTMENT (DEPARTMENT_ID, DEPARTMENT_NAME) values ('D1', 'Accounting'), ('D2', 'Sales') on conflict do nothing")
        Exec("insert into CS_EMPLOYEE (PCODE, PNAME) values ('E01', 'Somchai') on conflict do nothing")
        Exec("insert into AS_ASSET_ITEM (ASSET_CODE, ASSET_TYPE, ASSET_GROUP, DEPARTMENT_ID, DESCRIPTION, PRICE, LIFE, RATE, DEPRE_FLAG, BEGIN_DATE, EMP_CODE) values " &
             "('01TA000001-0001', '1', 'TA000001', 'D1', 'Notebook A', 30000, 3, 33.33, '*', '2024-01-15', 'E01'), " &
             "('01TA000002-0001', '1', 'TA000002', 'D2', 'Printer A', 9000, 5, 20, '*', null, null), " &
             "('01TA000001-0009', '1', 'TA000001', 'D1', 'Pen stock', 100, 1, 100, null, null, null)")
    End Sub

    Private Function ShownCodes(ByVal f As A001) As String()
        ' Only codes containing TA are kept, so rows that other tests leave in the shared database
        ' don't reach the assertions. The codes stay in the order of the form's DataTable1.
        Return f.DataTable1.Rows.Cast(Of DataRow).Select(Function(r) r("ASSET_CODE").ToString).Where(Function(c) c.Contains("TA")).ToArray()
    End Function

    <Fact>
    Public Sub ChoosingAGroupListsItsAssetsAndDefaultsItsDetails()
        Seed()
        Dim all, ofGroup As String()
        Dim desc, model, lastCode As String
        Ui.Run(Sub()
                   Dim f As A001 = OpenFromMenu(Of A001)("mnuA001")
                   ' With no group chosen, the list holds the two items flagged '*' but not the
                   ' unflagged 0009.
                   all = ShownCodes(f)
                   ' Choosing the group is expected to copy its description and model, Notebook
                   ' and T14 from the seed, into the detail boxes.
                   Choose(f.LueAssetGroup, "TA000001")
                   ofGroup = ShownCodes(f)
                   desc = f.TbxDesc.Text
                   model = f.TbxModel.Text
                   lastCode = f.TbxLasetAssetCode.Text
                   f.Close()
               End Sub)
        Assert.Equal(New String() {"01TA000001-0001", "01TA000002-0001"}, all)
        Assert.Equal(New String() {"01TA000001-0001"}, ofGroup)
        Assert.Equal("Notebook", desc)
        Assert.Equal("T14", model)
        ' The expected last code is 0009, the group's highest, although that item does not appear
        ' in the list.
        Assert.Equal("01TA000001-0009", lastCode)
    End Sub

    <Fact>
    Public Sub SavingNeedsADepartmentThenStoresTheAsset()
        Seed()
        ' Messages are cleared so that indexes 0 and 1 below refer only to this test's prompts.
        Ui.ClearMessages()
        Dim nextCode As String = Nothing
        Ui.Run(Sub()
                   Dim f As A001 = OpenFromMenu(Of A001)("mnuA001")
                   Choose(f.LueAssetGroup, "TA000002")
                   f.TbxAssetCode.Text = "01TA000002-0002"
                   f.TbxPrice.Text = "12500.50"
                   ' 31/02 passes the mask but is no date: leaving either box fills in no expiry.
                   TypeAndLeave(f.TbxFirstUseDate, "31/02/2024")
                   TypeAndLeave(f.TbxLife, "4")
                   TypeAndLeave(f.TbxFirstUseDate, "31/02/2024")
                   ' The first-use date is valid from here on, so leaving the life box afterwards
                   ' can fill the expiry. The stored expiry is four years after the first-use
                   ' date, less one day.
                   TypeAndLeave(f.TbxFirstUseDate, "01/02/2024")
                   TypeAndLeave(f.TbxLife, "4")
                   ' No department is chosen yet, so this save is refused, and the department
                   ' prompt becomes message 0.
                   Click(f.BtnSave)
                   Choose(f.LueDepartCode, "D2")
                   ' Choosing the department empties the inputs, so they are typed again.
                   f.TbxAssetCode.Text = "01TA000002-0002"
                   f.TbxPrice.Text = "12500.50"
                   TypeAndLeave(f.TbxFirstUseDate, "01/02/2024")
                   TypeAndLeave(f.TbxLife, "4")
                   ' Option 3: the next running code is offered after the save.
                   f.CbxOption3.Checked = True
                   ' After 0002 is saved with option 3, the code box is expected to hold 0003, the
                   ' running number plus one.
                   Click(f.BtnSave)
                   nextCode = f.TbxAssetCode.Text
                   f.Close()
               End Sub)
        Assert.Equal("กรุณาระบุ แผนก", Ui.Messages(0))
        Assert.Equal("บันทึกข้อมูลเรียบร้อย", Ui.Messages(1))
        Assert.Equal("01TA000002-0003", nextCode)
        ' The stored row takes its description from the group, Printer. RATE is 25.00, which is
        ' 100 divided by LIFE 4. DEPRE_FLAG is '*' for an item saved through mnuA001.
        Assert.Equal("Printer|D2|12500.50|4.00|25.00|2028-01-31|*", Exec("select DESCRIPTION || '|' || DEPARTMENT_ID || '|' || PRICE || '|' || LIFE || '|' || RATE || '|' || EXPIRE_DATE || '|' || DEPRE_FLAG from AS_ASSET_ITEM where ASSET_CODE = '01TA000002-0002' and ASSET_TYPE = '1' and ASSET_GROUP = 'TA000002'"))
    End Sub

    <Fact>
    Public Sub ACodeOfAnotherGroupIsRefused()
        Seed()
        Ui.ClearMessages()
        Ui.Run(Sub()
                   Dim f As A001 = OpenFromMenu(Of A001)("mnuA001")
                   Choose(f.LueAssetGroup, "TA000002")
                   Choose(f.LueDepartCode, "D2")
                   ' The code carries group TA000001 while TA000002 is chosen. The save must
                   ' therefore end with a single message and write nothing.
                   f.TbxAssetCode.Text = "01TA000001-0005"
                   f.TbxPrice.Text = "1"
                   f.TbxLife.Text = "1"
                   Click(f.BtnSave)
                   ' The code box, which its group's mask refuses, keeps the focus until emptied.
                   f.TbxAssetCode.Text = ""
                   f.Close()
               End Sub)
        Assert.Equal(New String() {"กรอกหมวดทรัพย์สินในรหัสทรัพย์สินไม่ถูกต้อง"}, Ui.Messages.ToArray())
        Assert.Null(Exec("select ASSET_CODE from AS_ASSET_ITEM where ASSET_CODE = '01TA000001-0005'"))
    End Sub

    <Fact>
    Public Sub FindingACodeLoadsTheAssetAndItsDepartment()
        Seed()
        Dim desc, dept, empName, rate As String
        Ui.Run(Sub()
                   Dim f As A001 = OpenFromMenu(Of A001)("mnuA001")
                   ' Only the code is entered, with no group chosen. The description, department,
                   ' employee name and rate must all come from the stored item.
                   TypeAndLeave(f.TbxAssetCode, "01TA000001-0001")
                   desc = f.TbxDesc.Text
                   dept = f.LueDepartCode.Text
                   empName = f.TbxEmpName.Text
                   rate = f.TbxRATE.Text
                   f.Close()
               End Sub)
        Assert.Equal("Notebook A", desc)
        Assert.Equal("D1", dept)
        Assert.Equal("Somchai", empName)
        ' Val compares the rate as a number, so the decimal formatting in the text box does not
        ' matter.
        Assert.Equal(33.33, Val(rate))
    End Sub

    <Fact>
    Public Sub ClickingAGridRowShowsThatAssetWhichSavesWithAnEmptyRate()
        Seed()
        ' RATE is nulled first so that the last assertion can check the save leaves it DBNull.
        Exec("update AS_ASSET_ITEM set RATE = null where ASSET_CODE = '01TA000002-0001'")
        Ui.ClearMessages()
        Dim code, desc As String
        Ui.Run(Sub()
                   Dim f As A001 = OpenFromMenu(Of A001)("mnuA001")
                   Choose(f.LueDepartCode, "D2")
                   Dim dgv As DataGridView = GridOf(f.GridControl1)
                   dgv.Select()
                   ' The row is found by its ASSET_CODE cell rather than a fixed index, because
                   ' the grid's row order depends on the data.
                   Dim row As Integer = dgv.Rows.Cast(Of DataGridViewRow).First(Function(r) f.BandedGridView1.GetRowCellValue(r.Index, "ASSET_CODE").ToString = "01TA000002-0001").Index
                   dgv.CurrentCell = dgv.Rows(row).Cells(0)
                   Ui.ClickCell(dgv, row)
                   code = f.TbxAssetCode.Text
                   desc = f.TbxDesc.Text
                   Click(f.BtnSave)
                   f.Close()
               End Sub)
        Assert.Equal("01TA000002-0001", code)
        Assert.Equal("Printer A", desc)
        Assert.Equal(New String() {"บันทึกข้อมูลเรียบร้อย"}, Ui.Messages.ToArray())
        Assert.True(IsDBNull(Exec("select RATE from AS_ASSET_ITEM where ASSET_CODE = '01TA000002-0001'")))
    End Sub

    <Fact>
    Public Sub DeletingAfterTheConfirmationRemovesTheAsset()
        Seed()
        Ui.ClearMessages()
        ' Ui.Answer is the reply given to the confirmation box. OK lets the delete go ahead, and
        ' the question itself is recorded as the first message.
        Ui.Answer = DialogResult.OK
        Ui.Run(Sub()
                   Dim f As A001 = OpenFromMenu(Of A001)("mnuA001")
                   TypeAndLeave(f.TbxAssetCode, "01TA000002-0001")
                   Click(f.BtnDel)
                   f.Close()
               End Sub)
        Assert.Equal(New String() {"ต้องการลบข้อมูลนี้ใช่หรือไม่?", "ลบข้อมูลเรียบร้อยแล้ว"}, Ui.Messages.ToArray())
        Assert.Null(Exec("select ASSET_CODE from AS_ASSET_ITEM where ASSET_CODE = '01TA000002-0001'"))
    End Sub

    <Fact>
    Public Sub ConsumablesAreKeptApartFromFixedAssets()
        Seed()
        Dim shown As String()
        Ui.ClearMessages()
        Ui.Run(Sub()
                   ' mnuA002 opens the same A001 class. Its list is expected to hold only 0009,
                   ' the seeded item without a depreciation flag.
                   Dim f As A001 = OpenFromMenu(Of A001)("mnuA002")
                   shown = ShownCodes(f)
                   Choose(f.LueAssetGroup, "TA000001")
                   Choose(f.LueDepartCode, "D1")
                   f.TbxAssetCode.Text = "01TA000001-0010"
                   f.TbxPrice.Text = "50"
                   TypeAndLeave(f.TbxLife, "1")
                   Click(f.BtnSave)
                   f.Close()
               End Sub)
        Assert.Equal(New String() {"01TA000001-0009"}, shown)
        Assert.Equal(New String() {"บันทึกข้อมูลเรียบร้อย"}, Ui.Messages.ToArray())
        ' The consumable saved from this screen must have a null DEPRE_FLAG. The count is compared
        ' as a Long.
        Assert.Equal(1L, Exec("select count(*) from AS_ASSET_ITEM where ASSET_CODE = '01TA000001-0010' and DEPRE_FLAG is null"))
    End Sub

    <Fact>
    Public Sub AnAttachedPhotoIsShrunkAndKeptWithTheAsset()
        Seed()
        ' A blank 1200 by 1200 PNG is written to the temp folder to be attached.
        Dim photo As String = IO.Path.Combine(IO.Path.GetTempPath(), "asset-photo.png")
        Using bmp As New Drawing.Bitmap(1200, 1200)
            bmp.Save(photo, Drawing.Imaging.ImageFormat.Png)
        End Using
        Ui.ClearMessages()
        Ui.Run(Sub()
                   Dim f As A001 = OpenFromMenu(Of A001)("mnuA001")
                   Choose(f.LueAssetGroup, "TA000001")
                   Choose(f.LueDepartCode, "D1")
                   f.TbxAssetCode.Text = "01TA000001-0003"
                   f.TbxPrice.Text = "900"
                   TypeAndLeave(f.TbxLife, "3")
                   ' The answer to the file dialog is registered before the click that opens it,
                   ' and disposed once that click returns.
                   Dim answer = Ui.AnswerFileDialog(photo, "Open")
                   Click(f.ImageBox1.BtnOpen)
                   answer.Dispose()
                   Click(f.BtnSave)
                   f.Close()
               End Sub)
        Assert.Equal(New String() {"บันทึกข้อมูลเรียบร้อย"}, Ui.Messages.ToArray())
        Dim stored As Byte() = Exec("select PHOTO_ASSET from AS_ASSET_ITEM where ASSET_CODE = '01TA000001-0003'")
        Using img As Drawing.Image = Drawing.Image.FromStream(New IO.MemoryStream(stored))
            ' The stored photo is expected as a 600 by 600 JPEG, half of the 1200-pixel source on
            ' each side.
            Assert.Equal(New Drawing.Size(600, 600), img.Size)
            Assert.Equal(Drawing.Imaging.ImageFormat.Jpeg, img.RawFormat)
        End Using
    End Sub

    <Fact>
    Public Sub GroupSearchFindsGroupsByDescription()
        Seed()
        Ui.ClearMessages()
        Dim found As String()
        Ui.Run(Sub()
                   Dim f As A001 = OpenFromMenu(Of A001)("mnuA001")
                   ' The search panel drops down from its box.
                   f.SearchAssetGroup1.BtnSearchAssetGroup.Controls.OfType(Of Button).First().PerformClick()
                   ' Among the TA groups, 'rint' occurs only in Printer, so TA000002 alone should
                   ' match.
                   f.SearchAssetGroup1.TbxAssetGroupDesc.Text = "rint"
                   Click(f.SearchAssetGroup1.BtnSearch)
                   ' Keeping only groups that start with TA ignores any other groups already in
                   ' the database.
                   found = f.SearchAssetGroup1.DataTable1.Rows.Cast(Of DataRow).Select(Function(r) r("ASSET_GROUP").ToString).Where(Function(g) g.StartsWith("TA")).ToArray()
                   f.Close()
               End Sub)
        Assert.Equal(New String() {"TA000002"}, found)
    End Sub

    <Fact>
    Public Sub LeavingTheEmployeeCodeShowsTheName()
        Seed()
        Dim name As String = Nothing
        Ui.Run(Sub()
                   Dim f As A001 = OpenFromMenu(Of A001)("mnuA001")
                   Choose(f.LueEmpCode, "E01")
                   ' Moving focus on takes it away from the employee lookup. The expected name
                   ' shows that leaving the box is what fills TbxEmpName.
                   f.SelectNextControl(f.LueEmpCode, True, True, True, True)
                   name = f.TbxEmpName.Text
                   f.Close()
               End Sub)
        Assert.Equal("Somchai", name)
    End Sub

    <Fact>
    Public Sub ClearEmptiesTheScreen()
        Seed()
        Dim code, desc, group As String
        Ui.Run(Sub()
                   Dim f As A001 = OpenFromMenu(Of A001)("mnuA001")
                   TypeAndLeave(f.TbxAssetCode, "01TA000001-0001")
                   Choose(f.LueAssetGroup, "TA000001")
                   Click(f.BtnClear)
                   code = f.TbxAssetCode.Text
                   desc = f.TbxDesc.Text
                   group = f.LueAssetGroup.Text
                   f.Close()
               End Sub)
        ' Joining the three texts checks in one assertion that all of them are empty.
        Assert.Equal("", code & desc & group)
    End Sub

    <Fact>
    Public Sub ReloadingTheReferenceListsOffersNewDepartments()
        Seed()
        ' D9 is removed so the form loads its lists without it. It is inserted only after the form
        ' is open, so finding it afterwards shows that BtnLoadRef re-reads the departments.
        Exec("delete AS_ASSET_DEPARTMENT where DEPARTMENT_ID = 'D9'")
        Dim before, after As Boolean
        Ui.Run(Sub()
                   Dim f As A001 = OpenFromMenu(Of A001)("mnuA001")
                   before = f.LueDepartCode.Properties.GetDataSourceRowByKeyValue("D9") IsNot Nothing
                   Exec("insert into AS_ASSET_DEPARTMENT (DEPARTMENT_ID, DEPARTMENT_NAME) values ('D9', 'New')")
                   Click(f.BtnLoadRef)
                   after = f.LueDepartCode.Properties.GetDataSourceRowByKeyValue("D9") IsNot Nothing
                   f.Close()
               End Sub)
        Assert.False(before)
        Assert.True(after)
    End Sub
End Class
