''' <summary>AS007, importing a purchase document's lines as assets, opened from the menu.</summary>
<Collection("UI")>
Public Class PurchaseImportTests
    ''' <summary>
    ''' Item 0007 already exists in group TB000001, so the new codes continue from 0008. The
    ''' purchase has two lines: two mesh chairs at 1500 each and one oak desk at 4000.
    ''' </summary>
    Private Sub Seed()
        Exec("delete AS_ASSET_ITEM where ASSET_GROUP = 'TB000001'")
        Exec("delete AS_ASSET_GROUP where ASSET_GROUP = 'TB000001'")
        Exec("insert into AS_ASSET_GROUP (ASSET_TYPE, ASSET_GROUP, ASSET_GROUP_DESC) values ('5', 'TB000001', 'Chairs')")
        Exec("insert into AS_ASSET_DEPARTMENT (DEPARTMENT_ID, DEPARTMENT_NAME) values ('D1', 'Accounting') on conflict do nothing")
        Exec("insert into AS_ASSET_ITEM (ASSET_CODE, ASSET_TYPE, ASSET_GROUP, DESCRIPTION) values ('05TB000001-0007', '5', 'TB000001', 'old chair')")
        Exec("delete PS_PURCHASE_ITEM where PS_NO = 'A240101001'")
        Exec("delete PS_PURCHASE where PS_NO = 'A240101001'")
        Exec("insert into PS_PURCHASE (PS_NO, INV_DATE, ACTYPE) values ('A240101001', '2024-01-10', '0')")
        Exec("insert into PS_PURCHASE_ITEM (PS_NO, ITEM, PNAME, PSIZE, PQTY, PPRC) values ('A240101001', 1, 'Chair', 'Mesh', 2, 1500), ('A240101001', 2, 'Desk', 'Oak', 1, 4000)")
    End Sub

    ''' <summary>
    ''' Clearing the selection first leaves only the given row selected for the import.
    ''' </summary>
    Private Sub SelectOnly(ByVal grid As DevExpress.XtraGrid.GridControl, ByVal row As Integer)
        Dim dgv As DataGridView = GridOf(grid)
        dgv.ClearSelection()
        dgv.Rows(row).Selected = True
    End Sub

    <Fact>
    Public Sub PurchaseLinesBecomeAssetsWithNewCodes()
        Seed()
        Ui.ClearMessages()
        Dim invoiceDate As String = Nothing
        Dim imported As String() = Nothing
        Dim codes As String() = Nothing
        Dim expire, rate As String
        Ui.Run(Sub()
                   Dim f As AS007 = OpenFromMenu(Of AS007)("mnuAS007")
                   ' Importing before any line is chosen gives the prompt to pick lines in the
                   ' upper grid, which becomes message 0.
                   Click(f.BtnImport)
                   TypeAndLeave(f.TbxPS_NO, "A240101001")
                   invoiceDate = f.TbxINV_DATE.Text
                   ' The upper grid is sorted by description, Desk first, and the Chair line chosen.
                   Dim upper As DataGridView = GridOf(f.GridControl1)
                   ' Sorting by description in descending order puts Desk before Chair, so row 1
                   ' is the Chair line.
                   upper.Sort(upper.Columns.Cast(Of DataGridViewColumn).First(Function(c) c.DataPropertyName = "DESCRIPTION"), System.ComponentModel.ListSortDirection.Descending)
                   SelectOnly(f.GridControl1, 1)
                   Click(f.BtnImport)
                   ' The Chair line, with quantity 2, must arrive as two rows of quantity 1.
                   imported = f.DataTable1.Rows.Cast(Of DataRow).Select(Function(r) r("DESCRIPTION").ToString & "x" & r("QTY").ToString).ToArray()
                   For row As Integer = 0 To 1
                       f.GridView1.FocusedRowHandle = row
                       TypeInCell(f.GridControl2, "ASSET_TYPE", "5")
                       TypeInCell(f.GridControl2, "ASSET_GROUP", "TB000001")
                       TypeInCell(f.GridControl2, "DEPARTMENT_ID", "D1")
                       TypeInCell(f.GridControl2, "LIFE", "5")
                   Next
                   ' Once LIFE 5 is typed, row 0 is expected to hold RATE 20, which is 100 divided
                   ' by 5. Its expiry is five years after the invoice date, less one day.
                   expire = f.DataTable1.Rows(0)("EXPIRE_DATE").ToString
                   rate = f.DataTable1.Rows(0)("RATE").ToString
                   Click(f.BtnSave)
                   ' The Chair line imported again: one of its two new rows is removed, the other saved.
                   SelectOnly(f.GridControl1, 1)
                   Click(f.BtnImport)
                   f.GridView1.FocusedRowHandle = 3
                   ' The re-imported chairs become rows 2 and 3. Row 3 is removed and row 2
                   ' completed, so this save adds one asset.
                   ClickNavigator(f.GridControl2, "Remove")
                   f.GridView1.FocusedRowHandle = 2
                   TypeInCell(f.GridControl2, "ASSET_TYPE", "5")
                   TypeInCell(f.GridControl2, "ASSET_GROUP", "TB000001")
                   TypeInCell(f.GridControl2, "DEPARTMENT_ID", "D1")
                   TypeInCell(f.GridControl2, "LIFE", "5")
                   Click(f.BtnSave)
                   codes = f.DataTable1.Rows.Cast(Of DataRow).Select(Function(r) r("ASSET_CODE").ToString).ToArray()
                   f.Close()
               End Sub)
        Assert.Equal("10/01/2024", invoiceDate)
        Assert.Equal("กรุณาเลือก ทรัพย์สินที่ต้องการนำเข้าในตารางด้านบนก่อน", Ui.Messages(0))
        Assert.Equal(New String() {"Chairx1", "Chairx1"}, imported)
        Assert.Equal("09/01/2029", expire)
        Assert.Equal(20, Val(rate))
        ' The codes run on from 0007: 0008 and 0009 come from the first save and 0010 from the
        ' second. With the old chair, the group then holds four items.
        Assert.Equal(New String() {"05TB000001-0008", "05TB000001-0009", "05TB000001-0010"}, codes)
        Assert.Equal(4L, Exec("select count(*) from AS_ASSET_ITEM where ASSET_GROUP = 'TB000001'"))
        ' A saved chair keeps the line's unit price of 1500 and the '*' flag, and its BUY_DATE is
        ' the invoice date.
        Assert.Equal("Chair|1500.00|D1|*|2024-01-10", Exec("select DESCRIPTION || '|' || PRICE || '|' || DEPARTMENT_ID || '|' || DEPRE_FLAG || '|' || BUY_DATE from AS_ASSET_ITEM where ASSET_CODE = '05TB000001-0009'"))
    End Sub
End Class
