''' <summary>AS001 asset groups, AS009 locations and AS010 departments, opened from the menu.</summary>
<Collection("UI")>
Public Class ReferenceScreenTests
    <Fact>
    Public Sub LocationsAreAddedChangedAndDeletedThroughTheGrid()
        Exec("delete AS_ASSET_LOCATION where LOCATION_ID like 'LOC%'")
        Exec("insert into AS_ASSET_LOCATION (LOCATION_ID, LOCATION_NAME) values ('LOC1', 'old'), ('LOC2', 'gone')")
        Ui.ClearMessages()
        Ui.Run(Sub()
                   Dim f As AS009 = OpenFromMenu(Of AS009)("mnuAS009")
                   Assert.False(LoginTests.FindItem(LoggedInMenu.MainMenuStrip.Items, "mnuAS009").Enabled, "disabled while open")
                   Dim dgv As DataGridView = GridOf(f.GridControl1)
                   Dim loc1 As Integer = f.GridView1.LocateByValue(0, f.GridView1.Columns("LOCATION_ID"), "LOC1")
                   f.GridView1.FocusedRowHandle = loc1
                   TypeInCell(f.GridControl1, "LOCATION_NAME", "ห้องบัญชี")
                   f.GridView1.FocusedRowHandle = f.GridView1.LocateByValue(0, f.GridView1.Columns("LOCATION_ID"), "LOC2")
                   ClickNavigator(f.GridControl1, "Remove")
                   ClickNavigator(f.GridControl1, "Append")
                   TypeInCell(f.GridControl1, "LOCATION_ID", "LOC3")
                   TypeInCell(f.GridControl1, "LOCATION_NAME", "new")
                   Click(f.BtnSave)
                   f.Close()
                   Pump()
                   Assert.True(LoginTests.FindItem(LoggedInMenu.MainMenuStrip.Items, "mnuAS009").Enabled, "enabled after close")
               End Sub)
        Assert.Contains("บันทึกข้อมูลเรียบร้อยแล้ว", Ui.Messages)
        Assert.Equal("ห้องบัญชี", Exec("select LOCATION_NAME from AS_ASSET_LOCATION where LOCATION_ID = 'LOC1'"))
        Assert.Null(Exec("select LOCATION_NAME from AS_ASSET_LOCATION where LOCATION_ID = 'LOC2'"))
        Assert.Equal("new", Exec("select LOCATION_NAME from AS_ASSET_LOCATION where LOCATION_ID = 'LOC3'"))
    End Sub
End Class
