''' <summary>ASC01 loads and saves a count file; ASC02-ASC05 report on it.</summary>
<Collection("UI")>
Public Class AssetCountTests
    ''' <summary>
    ''' count.xml is looked up in a data folder beside the test assembly; by the statuses asserted
    ''' below it lists 0001, 0002, 0003 and 01TG000009-0009 in that order.
    ''' </summary>
    Private ReadOnly CountFile As String = IO.Path.Combine(IO.Path.GetDirectoryName(GetType(AssetCountTests).Assembly.Location), "data", "count.xml")

    ''' <summary>
    ''' Only 01TG rows are reset, checks before items; 0004 is an item missing from the count file,
    ''' and 0005 lacks DEPRE_FLAG, which the report test relies on.
    ''' </summary>
    Private Sub Seed()
        Exec("delete AS_ASSET_CHECK where ASSET_CODE like '01TG%'")
        Exec("delete AS_ASSET_ITEM where ASSET_CODE like '01TG%'")
        Exec("insert into AS_ASSET_DEPARTMENT (DEPARTMENT_ID, DEPARTMENT_NAME) values ('D1', 'Accounting'), ('D2', 'Sales') on conflict do nothing")
        Exec("insert into AS_ASSET_ITEM (ASSET_CODE, ASSET_TYPE, ASSET_GROUP, DEPARTMENT_ID, DESCRIPTION, PRICE, DEPRE_FLAG) values " &
             "('01TG000001-0001', '1', 'TG000001', 'D1', 'Table', 100, '*'), ('01TG000001-0002', '1', 'TG000001', 'D1', 'Chair', 50, '*'), " &
             "('01TG000001-0003', '1', 'TG000001', 'D1', 'Lamp', 20, '*'), ('01TG000001-0004', '1', 'TG000001', 'D1', 'Clock', 10, '*'), " &
             "('01TG000001-0005', '1', 'TG000001', 'D1', 'Paper', 5, null)")
    End Sub

    ''' <summary>Loads the count file in ASC01, checks it and saves it.</summary>
    Private Function Count(ByVal file As String, ByVal dateText As String) As String()
        Dim statuses As String() = Nothing
        Ui.Run(Sub()
                   Dim f As ASC01 = OpenFromMenu(Of ASC01)("mnuASC01")
                   f.TbxInputDate.Text = dateText
                   ' The dialog answer is set up before the browse button's click opens the dialog
                   ' and disposed once that click returns.
                   Dim answer = Ui.AnswerFileDialog(file, "Open")
                   f.TbeBrowse.Controls.OfType(Of Button).First().PerformClick()
                   answer.Dispose()
                   ' The XML is loaded, then checked, and the statuses are read before the save.
                   Click(f.BtnLoadXML)
                   Click(f.BtnGetData)
                   ' Each row becomes code, a space and CHECK_STATUS, so an empty status leaves a
                   ' trailing space, as in the duplicate test.
                   statuses = f.DataTable1.Rows.Cast(Of DataRow).Select(Function(r) r("ASSET_CODE").ToString & " " & r("CHECK_STATUS").ToString).ToArray()
                   Click(f.btnSave)
                   f.Close()
               End Sub)
        Return statuses
    End Function

    <Fact>
    Public Sub ACountFileIsCheckedAndItsNewRowsSaved()
        Seed()
        ' An earlier check of 0002 on another date is enough for it to be marked DUP;
        ' 01TG000009-0009 has no item row yet still gets OK.
        Exec("insert into AS_ASSET_CHECK (ASSET_CODE, INPUT_DATE, DEPARTMENT_ID) values ('01TG000001-0002', '2024-03-01', 'D1')")
        Ui.ClearMessages()
        Dim statuses As String() = Count(CountFile, "15/03/2024")
        Assert.Equal(New String() {"01TG000001-0001 OK", "01TG000001-0002 DUP", "01TG000001-0003 OK", "01TG000009-0009 OK"}, statuses)
        Assert.Equal("บันทึกข้อมูลเรียบร้อยแล้ว", Ui.Messages.Last())
        ' Four file rows less the one DUP give the three checks saved with the 15/03/2024 date.
        Assert.Equal(3L, Exec("select count(*) from AS_ASSET_CHECK where ASSET_CODE like '01TG%' and INPUT_DATE = '2024-03-15'"))
        ' 0003's check is saved under D2 although its item sits in D1, which is why ASC04 lists it
        ' later.
        Assert.Equal("D2|BROKEN|Somsri", Exec("select DEPARTMENT_ID || '|' || STATUS || '|' || CHECKER from AS_ASSET_CHECK where ASSET_CODE = '01TG000001-0003'"))
    End Sub

    <Fact>
    Public Sub ACodeTwiceInTheFileIsMarkedAndNothingIsChecked()
        Seed()
        Dim twice As String = IO.Path.Combine(IO.Path.GetTempPath(), "count-twice.xml")
        ' Replace swaps every 0003 in the text for 0001, so the copy holds 0001 twice.
        IO.File.WriteAllText(twice, IO.File.ReadAllText(CountFile).Replace("01TG000001-0003", "01TG000001-0001"))
        Ui.ClearMessages()
        Dim statuses As String() = Count(twice, "15/03/2024")
        Assert.Equal(New String() {"01TG000001-0001 DUT", "01TG000001-0002 ", "01TG000001-0001 DUT", "01TG000009-0009 "}, statuses)
        Assert.Equal("ใน Table นี้มีหมายเลข Mat No. ซ้ำ กรุณาลบหมายเลขที่ซ้ำ แล้วตรวจสอบใหม่อีกครั้ง", Ui.Messages(0))
        ' Nothing is saved: no 01TG check on any date, since Seed removed the earlier ones.
        Assert.Equal(0L, Exec("select count(*) from AS_ASSET_CHECK where ASSET_CODE like '01TG%'"))
    End Sub

    <Fact>
    Public Sub LoadingWithoutAFileShowsItsMessage()
        Ui.ClearMessages()
        Ui.Run(Sub()
                   Dim f As ASC01 = OpenFromMenu(Of ASC01)("mnuASC01")
                   Click(f.BtnLoadXML)
                   f.Close()
               End Sub)
        Assert.Equal(New String() {"Please select XML File first."}, Ui.Messages.ToArray())
    End Sub

    ''' <summary>Opens a count report from the menu, enters department, date and kind, and returns the codes it shows.</summary>
    Private Function Report(Of T As Form)(ByVal item As String, ByVal department As String, ByVal dateText As String, ByVal kind As String) As String()
        Dim shown As String() = Nothing
        Ui.Run(Sub()
                   Dim f As T = OpenFromMenu(Of T)(item)
                   ' Controls.Find searches nested controls and the three results are joined in
                   ' order, so each form must have exactly one box of each name for indexes 0 to 2
                   ' to mean department, date and kind.
                   Dim boxes = f.Controls.Find("TbxDepCode", True).Concat(f.Controls.Find("TbxStockDate", True)).Concat(f.Controls.Find("TbxAssetKind", True)).ToArray()
                   boxes(0).Text = department
                   boxes(1).Text = dateText
                   boxes(2).Text = kind
                   Click(CType(f.Controls.Find("BtnViewReport", True)(0), Button))
                   ' With no grid named Rows, or no DataTable bound to it, an empty array is
                   ' returned instead of failing.
                   Dim rows As DataGridView = f.Controls.Find("Rows", True).OfType(Of DataGridView).FirstOrDefault()
                   Dim data As DataTable = If(rows Is Nothing, Nothing, TryCast(rows.DataSource, DataTable))
                   ' Only 01TG codes are kept, so rows from other tests' data don't change the
                   ' result.
                   shown = If(data Is Nothing, New String() {}, data.Rows.Cast(Of DataRow).Select(Function(r) r("ASSET_CODE").ToString).Where(Function(c) c.StartsWith("01TG")).ToArray())
                   f.Close()
               End Sub)
        Return shown
    End Function

    <Fact>
    Public Sub CountReportsShowLostSurplusWrongDepartmentAndCounted()
        Seed()
        ' Run for its saved checks; with no earlier check all four file rows are new.
        Count(CountFile, "15/03/2024")
        Ui.ClearMessages()
        ' 0004 is the one D1 item not counted; with department and kind left empty, 0005, which
        ' lacks DEPRE_FLAG, is listed too.
        Assert.Equal(New String() {"01TG000001-0004"}, Report(Of ASC02)("mnuASC02", "D1", "15/03/2024", "1"))
        Assert.Equal(New String() {"01TG000001-0004", "01TG000001-0005"}, Report(Of ASC02)("mnuASC02", "", "15/03/2024", ""))
        ' ASC03 shows the counted code with no item, ASC04 the item counted under D2 though it
        ' belongs to D1, and ASC05 the D1 items counted in D1.
        Assert.Equal(New String() {"01TG000009-0009"}, Report(Of ASC03)("mnuASC03", "D1", "15/03/2024", "0"))
        Assert.Equal(New String() {"01TG000001-0003"}, Report(Of ASC04)("mnuASC04", "D2", "15/03/2024", "0"))
        Assert.Equal(New String() {"01TG000001-0001", "01TG000001-0002"}, Report(Of ASC05)("mnuASC05", "D1", "15/03/2024", "1"))
        Assert.Empty(Ui.Messages)
    End Sub

    <Fact>
    Public Sub AReportWithoutADateShowsItsMessage()
        Ui.ClearMessages()
        Report(Of ASC02)("mnuASC02", "D1", "", "1")
        Assert.Equal(New String() {"กรุณากรอก วันที่ check ทรัพย์สิน ก่อน"}, Ui.Messages.ToArray())
    End Sub

    <Fact>
    Public Sub ViewingAgainReplacesTheParameters()
        Seed()
        Exec("insert into AS_ASSET_ITEM (ASSET_CODE, ASSET_TYPE, ASSET_GROUP, DEPARTMENT_ID, DESCRIPTION, DEPRE_FLAG) values ('01TG000001-0006', '1', 'TG000001', 'D2', 'Fan', '*')")
        Dim first, second As String()
        Ui.Run(Sub()
                   Dim f As ASC02 = OpenFromMenu(Of ASC02)("mnuASC02")
                   ' The grid is found once and its DataSource read again after each view, so the
                   ' second read shows what the second click bound.
                   Dim rows As DataGridView = f.Controls.Find("Rows", True).OfType(Of DataGridView).First()
                   f.TbxStockDate.Text = "15/03/2024"
                   f.TbxDepCode.Text = "D1"
                   Click(f.BtnViewReport)
                   first = CType(rows.DataSource, DataTable).Rows.Cast(Of DataRow).Select(Function(r) r("ASSET_CODE").ToString).Where(Function(c) c.StartsWith("01TG")).ToArray()
                   f.TbxDepCode.Text = "D2"
                   Click(f.BtnViewReport)
                   second = CType(rows.DataSource, DataTable).Rows.Cast(Of DataRow).Select(Function(r) r("ASSET_CODE").ToString).Where(Function(c) c.StartsWith("01TG")).ToArray()
                   f.Close()
               End Sub)
        ' D1 holds five 01TG items, 0001 to 0005; the second view shows only the D2 item 0006, so
        ' the new department replaces the first rather than adding to it.
        Assert.Equal(5, first.Length)
        Assert.Equal(New String() {"01TG000001-0006"}, second)
    End Sub
End Class
