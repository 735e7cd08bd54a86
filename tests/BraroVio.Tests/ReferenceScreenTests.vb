''' <summary>AS001 asset groups, AS009 locations and AS010 departments, opened from the menu.</summary>
<Collection("UI")>
Public Class ReferenceScreenTests
    <Fact>
    Public Sub LocationsAreAddedChangedAndDeletedThroughTheGrid()
        ' Removes LOC rows left by earlier runs, so the two inserted next are the only ones the
        ' test relies on: LOC1 to rename and LOC2 to delete.
        Exec("delete AS_ASSET_LOCATION where LOCATION_ID like 'LOC%'")
        Exec("insert into AS_ASSET_LOCATION (LOCATION_ID, LOCATION_NAME) values ('LOC1', 'old'), ('LOC2', 'gone')")
        Ui.ClearMessages()
        Ui.Run(Sub()
                   Dim f As AS009 = OpenFromMenu(Of AS009)("mnuAS009")
                   ' The menu item is expected to be disabled while its screen is open. It is
                   ' checked again after Close and Pump, where it must be enabled.
                   Assert.False(LoginTests.FindItem(LoggedInMenu.MainMenuStrip.Items, "mnuAS009").Enabled, "disabled while open")
                   Dim dgv As DataGridView = GridOf(f.GridControl1)
                   ' TypeInCell edits whichever row the grid's current cell is on, so the LOC1 row
                   ' is focused first by looking up its handle from the LOCATION_ID value.
                   Dim loc1 As Integer = f.GridView1.LocateByValue(0, f.GridView1.Columns("LOCATION_ID"), "LOC1")
                   f.GridView1.FocusedRowHandle = loc1
                   ' A Thai name is typed so that the saved value shows non-ASCII text reaches the
                   ' table unchanged.
                   TypeInCell(f.GridControl1, "LOCATION_NAME", "ห้องบัญชี")
                   f.GridView1.FocusedRowHandle = f.GridView1.LocateByValue(0, f.GridView1.Columns("LOCATION_ID"), "LOC2")
                   ' LOC2 is removed before Append. Append leaves the new row current, so the two
                   ' TypeInCell calls after it fill LOC3 rather than an existing row.
                   ClickNavigator(f.GridControl1, "Remove")
                   ClickNavigator(f.GridControl1, "Append")
                   TypeInCell(f.GridControl1, "LOCATION_ID", "LOC3")
                   TypeInCell(f.GridControl1, "LOCATION_NAME", "new")
                   ' Click moves the focus to the button first and clicks only if the focus gets
                   ' there, so a cell refusing its value would stop this save.
                   Click(f.BtnSave)
                   f.Close()
                   Pump()
                   Assert.True(LoginTests.FindItem(LoggedInMenu.MainMenuStrip.Items, "mnuAS009").Enabled, "enabled after close")
               End Sub)
        Assert.Contains("บันทึกข้อมูลเรียบร้อยแล้ว", Ui.Messages)
        Assert.Equal("ห้องบัญชี", Exec("select LOCATION_NAME from AS_ASSET_LOCATION where LOCATION_ID = 'LOC1'"))
        ' Null means the query finds no LOC2 row, so Remove was saved as a delete.
        Assert.Null(Exec("select LOCATION_NAME from AS_ASSET_LOCATION where LOCATION_ID = 'LOC2'"))
        Assert.Equal("new", Exec("select LOCATION_NAME from AS_ASSET_LOCATION where LOCATION_ID = 'LOC3'"))
    End Sub
End Class

<Collection("UI")>
Public Class ReferenceScreenMoreTests
    <Fact>
    Public Sub DepartmentWithoutCodeIsRefusedWithItsMessage()
        ' Only DEP rows are cleared and the grid may hold other departments. For that reason row
        ' counts are compared before and after rather than to fixed numbers.
        Exec("delete AS_ASSET_DEPARTMENT where DEPARTMENT_ID like 'DEP%'")
        Ui.ClearMessages()
        Dim rowsBefore, rowsAfterUp As Integer
        Dim restored As Object = Nothing
        Ui.Run(Sub()
                   Dim f As AS010 = OpenFromMenu(Of AS010)("mnuAS010")
                   rowsBefore = f.DataTable1.Rows.Count
                   ' The appended row gets a name but no code.
                   ClickNavigator(f.GridControl1, "Append")
                   TypeInCell(f.GridControl1, "DEPARTMENT_NAME", "no code")
                   ' Up tries to leave the new row. The refusal gives the first message and keeps
                   ' the row out of DataTable1, which the equal row counts asserted later confirm.
                   PressKey(GridOf(f.GridControl1), Keys.Up)
                   rowsAfterUp = f.DataTable1.Rows.Count
                   ' This save is refused with the same message, and nothing is stored until the
                   ' code is given next.
                   Click(f.BtnSave)
                   ' With DEP1 as its code, the same row now saves and gives the one success
                   ' message.
                   TypeInCell(f.GridControl1, "DEPARTMENT_ID", "DEP1")
                   Click(f.BtnSave)
                   ' A stored row whose code is emptied is refused in the same way, and Escape brings its code back.
                   TypeInCell(f.GridControl1, "DEPARTMENT_ID", "")
                   PressKey(GridOf(f.GridControl1), Keys.Up)
                   PressKey(GridOf(f.GridControl1), Keys.Escape)
                   ' Read after Escape while the form is still open; the assert expects DEP1
                   ' again.
                   restored = f.GridView1.GetFocusedRowCellValue("DEPARTMENT_ID")
                   f.Close()
               End Sub)
        ' Order matters: refusal on Up, refusal on the first save, success, then refusal on the
        ' emptied code. The message text includes its trailing space.
        Assert.Equal(New String() {"รหัสแผนก ห้ามเป็นค่าว่าง ", "รหัสแผนก ห้ามเป็นค่าว่าง ", "บันทึกข้อมูลเรียบร้อยแล้ว", "รหัสแผนก ห้ามเป็นค่าว่าง "}, Ui.Messages.ToArray())
        Assert.Equal(rowsBefore, rowsAfterUp)
        Assert.Equal("DEP1", restored)
        ' The name typed before the code existed stays on the row through the refusals and is
        ' saved under DEP1.
        Assert.Equal("no code", Exec("select DEPARTMENT_NAME from AS_ASSET_DEPARTMENT where DEPARTMENT_ID = 'DEP1'"))
    End Sub

    <Fact>
    Public Sub RegExMasksRefuseWhatTheyDoNotMatchInACellAndInABox()
        ' All four codes the test may write are deleted, including the refused one, so a stray row
        ' from a failed run cannot satisfy the counts.
        Exec("delete AS_ASSET_GROUP where ASSET_GROUP in ('MVX00001', 'mv x9', 'MVX00009', 'NRZ00001')")
        Exec("insert into AS_ASSET_GROUP (ASSET_TYPE, ASSET_GROUP, ASSET_GROUP_DESC) values ('1', 'MVX00001', 'renamed')")
        Ui.ClearMessages()
        Dim dateBoxKeptTheFocus, newRowKeptItsEditor As Boolean
        Dim rowsBefore, rowsAfterTab As Integer
        Ui.Run(Sub()
                   Dim f As AS001 = OpenFromMenu(Of AS001)("mnuAS001")
                   f.GridView1.FocusedRowHandle = f.GridView1.LocateByValue(0, f.GridView1.Columns("ASSET_GROUP"), "MVX00001")
                   ' The lower case and the space make this code fail the column's mask, so the
                   ' save that follows must store nothing and show no message.
                   TypeInCell(f.GridControl1, "ASSET_GROUP", "mv x9")
                   Click(f.BtnSave)
                   ' A matching code in the same row renames MVX00001 to MVX00009. That is the
                   ' single row the two queries at the end find among the three codes.
                   TypeInCell(f.GridControl1, "ASSET_GROUP", "MVX00009")
                   Click(f.BtnSave)
                   rowsBefore = f.DataTable1.Rows.Count
                   ClickNavigator(f.GridControl1, "Append")
                   Dim dgv As DataGridView = GridOf(f.GridControl1)
                   ' The editor is driven directly rather than with TypeInCell, which calls
                   ' EndEdit, because here the text must still be in the editor when Tab is
                   ' pressed.
                   dgv.BeginEdit(True)
                   dgv.EditingControl.Text = "mv x9"
                   PressKey(dgv.EditingControl, Keys.Tab)
                   ' True only if the refused text stayed in a live editor, meaning Tab neither
                   ' moved on nor committed.
                   newRowKeptItsEditor = dgv.IsCurrentCellInEditMode AndAlso dgv.EditingControl.Text = "mv x9"
                   ' Compared with rowsBefore: a new row with a refused code must not reach
                   ' DataTable1.
                   rowsAfterTab = f.DataTable1.Rows.Count
                   ' A matching code lets Tab move on, so the description can be typed and the row
                   ' saved.
                   dgv.EditingControl.Text = "NRZ00001"
                   PressKey(dgv.EditingControl, Keys.Tab)
                   TypeInCell(f.GridControl1, "ASSET_GROUP_DESC", "tabbed")
                   Click(f.BtnSave)
                   f.Close()
                   Dim a As A001 = OpenFromMenu(Of A001)("mnuA001")
                   ' The date box's text must be refused on leaving, so SelectNextControl leaves
                   ' the focus in the box, and dateBoxKeptTheFocus records that.
                   TypeAndLeave(a.TbxBuyDate, "2024-03-10")
                   dateBoxKeptTheFocus = a.TbxBuyDate.Focused
                   ' The box is emptied before Close, so the refused text is no longer in it as
                   ' the form closes.
                   a.TbxBuyDate.Text = ""
                   a.Close()
               End Sub)
        ' Only the two successful saves appear, because mask refusals, unlike the blank department
        ' code, show no message.
        Assert.Equal(New String() {"บันทึกข้อมูลเรียบร้อยแล้ว", "บันทึกข้อมูลเรียบร้อยแล้ว"}, Ui.Messages.ToArray())
        Assert.Equal(1L, Exec("select count(*) from AS_ASSET_GROUP where ASSET_GROUP in ('MVX00001', 'mv x9', 'MVX00009')"))
        Assert.Equal("MVX00009", Exec("select ASSET_GROUP from AS_ASSET_GROUP where ASSET_GROUP in ('MVX00001', 'mv x9', 'MVX00009')"))
        Assert.True(newRowKeptItsEditor)
        Assert.Equal(rowsBefore, rowsAfterTab)
        ' USER_ID is expected to be SCREENS, the login that LoggedInMenu sets.
        Assert.Equal(1L, Exec("select count(*) from AS_ASSET_GROUP where ASSET_TYPE = '1' and ASSET_GROUP = 'NRZ00001' and ASSET_GROUP_DESC = 'tabbed' and USER_ID = 'SCREENS'"))
        Assert.True(dateBoxKeptTheFocus)
    End Sub

    <Fact>
    Public Sub AssetGroupsListByTypeAndKeepTheirPhoto()
        Exec("delete AS_ASSET_GROUP where ASSET_GROUP like 'TG%'")
        Ui.ClearMessages()
        ' One group of type 1 and one of type 2, so each type's list can be checked to hold only
        ' its own group.
        Exec("insert into AS_ASSET_GROUP (ASSET_TYPE, ASSET_GROUP, ASSET_GROUP_DESC) values ('1', 'TG000001', 'type one'), ('2', 'TG000002', 'type two')")
        Dim photo As String = IO.Path.Combine(IO.Path.GetTempPath(), "group-photo.png")
        ' A 1600×1200 picture is written to a temp file. The stored copy is expected at 800×600,
        ' half of each side with the same 4:3 shape.
        Using bmp As New Drawing.Bitmap(1600, 1200)
            bmp.Save(photo, Drawing.Imaging.ImageFormat.Png)
        End Using
        Dim shownForType1, shownForType2 As String()
        Ui.Run(Sub()
                   Dim f As AS001 = OpenFromMenu(Of AS001)("mnuAS001")
                   ' Read right after opening, before any type is chosen; the assert expects only
                   ' the type 1 group.
                   shownForType1 = f.DataTable1.Rows.Cast(Of DataRow).Select(Function(r) r("ASSET_GROUP").ToString).Where(Function(g) g.StartsWith("TG")).ToArray()
                   ' Setting the type reloads DataTable1, and the list read after it must hold
                   ' only TG000002.
                   f.CboAssetType1.AssetType = "2"
                   shownForType2 = f.DataTable1.Rows.Cast(Of DataRow).Select(Function(r) r("ASSET_GROUP").ToString).Where(Function(g) g.StartsWith("TG")).ToArray()
                   ClickNavigator(f.GridControl1, "Append")
                   TypeInCell(f.GridControl1, "ASSET_GROUP", "TG000003")
                   TypeInCell(f.GridControl1, "ASSET_GROUP_DESC", "new group")
                   ' The dialog's answer is set up before the click that opens the dialog and is
                   ' disposed once that click returns.
                   Dim answer = Ui.AnswerFileDialog(photo, "Open")
                   Click(f.ImageBox1.BtnOpen)
                   answer.Dispose()
                   Click(f.BtnSave)
                   f.Close()
               End Sub)
        Assert.Equal(New String() {"TG000001"}, shownForType1)
        Assert.Equal(New String() {"TG000002"}, shownForType2)
        ' Stored with ASSET_TYPE 2, because the new row takes the type chosen when it was
        ' appended.
        Assert.Equal("new group", Exec("select ASSET_GROUP_DESC from AS_ASSET_GROUP where ASSET_TYPE = '2' and ASSET_GROUP = 'TG000003'"))
        Dim stored As Byte() = Exec("select PHOTO_ASSET from AS_ASSET_GROUP where ASSET_GROUP = 'TG000003'")
        Using img As Drawing.Image = Drawing.Image.FromStream(New IO.MemoryStream(stored))
            Assert.Equal(New Drawing.Size(800, 600), img.Size)
        End Using
    End Sub

    <Fact>
    Public Sub ClickingAGroupInTheSortedGridShowsItsOwnPhoto()
        Dim png As New IO.MemoryStream
        Using bmp As New Drawing.Bitmap(40, 30)
            bmp.Save(png, Drawing.Imaging.ImageFormat.Png)
        End Using
        Exec("delete AS_ASSET_GROUP where ASSET_GROUP like 'TP%'")
        ' TP000001 carries the 40×30 PNG bound to @p0, and TP000002 has no photo.
        Exec("insert into AS_ASSET_GROUP (ASSET_TYPE, ASSET_GROUP, ASSET_GROUP_DESC, PHOTO_ASSET) values ('3', 'TP000001', 'with photo', @p0), ('3', 'TP000002', 'without', null)", png.ToArray())
        Dim withPhoto, without As Drawing.Image
        Ui.Run(Sub()
                   Dim f As AS001 = OpenFromMenu(Of AS001)("mnuAS001")
                   f.CboAssetType1.AssetType = "3"
                   Dim dgv As DataGridView = GridOf(f.GridControl1)
                   ' Sorted descending, TP000002 is row 0 and TP000001 is row 1, the reverse of
                   ' insertion order. The photo shown must therefore follow the clicked row's
                   ' data, not its position in the table.
                   dgv.Sort(dgv.Columns("colASSET_GROUP"), System.ComponentModel.ListSortDirection.Descending)
                   dgv.CurrentCell = dgv.Rows(1).Cells(0)
                   withPhoto = f.ImageBox1.Image
                   dgv.CurrentCell = dgv.Rows(0).Cells(0)
                   without = f.ImageBox1.Image
                   f.Close()
               End Sub)
        Assert.Equal(New Drawing.Size(40, 30), withPhoto.Size)
        ' Null shows that moving to the row without a photo clears the picture instead of keeping
        ' the previous one.
        Assert.Null(without)
    End Sub
End Class
