''' <summary>The login after the server choice, and the menus a login leaves open.</summary>
<Collection("UI")>
Public Class LoginTests
    ''' <summary>
    ''' Returns whether the login form is still visible after the click: a refused login leaves it
    ''' open, an accepted one closes it. AuthenStatus is reset first so that an earlier success
    ''' cannot carry over.
    ''' </summary>
    Private Function TryLogin(ByVal id As String, ByVal password As String) As Boolean
        UseLocalServer()
        AuthenStatus = False
        Dim stillOpen As Boolean
        Ui.Run(Sub()
                   Dim f As New loginForm
                   f.Show()
                   f.TbxUserID.Text = id
                   f.TbxPassword.Text = password
                   f.BtnLogin.PerformClick()
                   stillOpen = f.Visible
                   f.Close()
               End Sub)
        Return stillOpen
    End Function

    <Fact>
    Public Sub GoodPasswordLogsIn()
        AddUser("LOGIN1", "pw1", "50", DBNull.Value)
        ' False means the form closed. The globals must then hold the user, the group and the D1
        ' department that AddUser gives every user.
        Assert.False(TryLogin("LOGIN1", "pw1"))
        Assert.True(AuthenStatus)
        Assert.Equal("LOGIN1", LoginUser)
        Assert.Equal("50", LoginUserGroup)
        Assert.Equal("D1", UserDEP)
    End Sub

    <Fact>
    Public Sub WrongPasswordOrUnknownUserIsRefusedAndMayTryAgain()
        AddUser("LOGIN2", "pw2", "50", DBNull.Value)
        Ui.ClearMessages()
        ' A wrong password and an unknown user both leave the form open and AuthenStatus False.
        ' Each attempt adds one copy of the same refusal, two in all.
        Assert.True(TryLogin("LOGIN2", "bad"))
        Assert.True(TryLogin("NOBODY", "pw2"))
        Assert.False(AuthenStatus)
        Assert.Equal(2, Ui.Messages.Where(Function(m) m = "รหัสผู้ใช้หรือรหัสผ่านไม่ถูกต้อง").Count())
    End Sub

    ''' <summary>The program's start: server dialog, login, then the main window's status bar and menus.</summary>
    Public Shared Function StartAs(ByVal id As String, ByVal password As String, Optional ByVal asProgram As Boolean = False) As MainMenu
        Dim menu As MainMenu = Nothing
        Ui.Run(Sub()
                   ' The handlers for the server and login dialogs are registered before the main
                   ' window is shown. The server handler picks the first listed server.
                   Dim chooseServer = Ui.WhenShown(Of selectServerForm)(Sub(server)
                                                                            server.listServer.SelectedIndex = 0
                                                                            server.btnSelect.PerformClick()
                                                                        End Sub)
                   Dim enterPassword = Ui.WhenShown(Of loginForm)(Sub(login)
                                                              login.TbxUserID.Text = id
                                                              login.TbxPassword.Text = password
                                                              login.BtnLogin.PerformClick()
                                                          End Sub)
                   ' The program's main window is the default instance, which its screens re-enable items on.
                   menu = If(asProgram, Global.BraroVio.My.MyProject.Forms.MainMenu, New MainMenu)
                   menu.Show()
                   ' The dialog handlers are disposed once Show has returned.
                   chooseServer.Dispose()
                   enterPassword.Dispose()
               End Sub)
        Return menu
    End Function

    Private Function MenuItem(ByVal menu As MainMenu, ByVal name As String) As ToolStripItem
        Return FindItem(menu.MainMenuStrip.Items, name)
    End Function

    ''' <summary>
    ''' Searches depth-first through the items and each menu item's drop-down by Name. It returns
    ''' the first match, or Nothing when no item has that name.
    ''' </summary>
    Public Shared Function FindItem(ByVal items As ToolStripItemCollection, ByVal name As String) As ToolStripItem
        For Each item As ToolStripItem In items
            If item.Name = name Then Return item
            If TypeOf item Is ToolStripMenuItem Then
                Dim found As ToolStripItem = FindItem(CType(item, ToolStripMenuItem).DropDownItems, name)
                If found IsNot Nothing Then Return found
            End If
        Next
        Return Nothing
    End Function

    <Fact>
    Public Sub LoginOpensTheMainWindowWithItsStatusAndGroupPermissions()
        AddUser("ADMIN50", "pw", "50", DBNull.Value)
        AddUser("READ60", "pw", "60", "*")
        AddUser("USER70", "pw", "70", DBNull.Value)
        Dim admin As MainMenu = StartAs("ADMIN50", "pw")
        Dim readOnly60 As MainMenu = StartAs("READ60", "pw")
        Dim user70 As MainMenu = StartAs("USER70", "pw")
        Ui.Run(Sub()
                   ' The caption joins the user, the account database and the server from the INI
                   ' file with the product version.
                   Assert.Equal("User ID : ADMIN50, Database : asset_account, Server : 127.0.0.1,14330, Version : " & Application.ProductVersion, admin.BarInfo.Caption)
                   Assert.True(MenuItem(admin, "mnuAS001").Enabled)
                   Assert.True(MenuItem(admin, "BarDepre").Enabled)
                   ' Group 60 with ACCOUNT_FLAG '*' must have the admin, depreciation, utility,
                   ' AS007 and AS008 entries disabled while A001 stays enabled. Group 70 must have
                   ' mnuAS001 disabled and mnuAS002 enabled.
                   Assert.False(MenuItem(readOnly60, "mnuAS001").Enabled)
                   Assert.False(MenuItem(readOnly60, "BarDepre").Enabled)
                   Assert.False(MenuItem(readOnly60, "BarUtility").Enabled)
                   Assert.False(MenuItem(readOnly60, "mnuAS007").Enabled)
                   Assert.False(MenuItem(readOnly60, "mnuAS008").Enabled)
                   Assert.True(MenuItem(readOnly60, "mnuA001").Enabled)
                   Assert.False(MenuItem(user70, "mnuAS001").Enabled)
                   Assert.True(MenuItem(user70, "mnuAS002").Enabled)
                   ' All three windows opened by StartAs are closed inside the UI run.
                   For Each m As MainMenu In New MainMenu() {admin, readOnly60, user70}
                       m.Close()
                   Next
               End Sub)
    End Sub
End Class

''' <summary>
''' Both tests act on the main window that LoggedInMenu returns, rather than logging in through
''' StartAs.
''' </summary>
<Collection("UI")>
Public Class MainWindowTests
    <Fact>
    Public Sub HelpUnderMonoShowsTheErrorInPlaceOfTheManual()
        Ui.ClearMessages()
        ' Clicking Help must produce exactly one message.
        Ui.Run(Sub() LoginTests.FindItem(LoggedInMenu.MainMenuStrip.Items, "mnuHelp").PerformClick())
        Assert.Equal(1, Ui.Messages.Count)
    End Sub

    <Fact>
    Public Sub WindowsMenuListsTheOpenScreens()
        Dim listed As String() = Nothing
        Ui.Run(Sub()
                   Dim f As AS010 = OpenFromMenu(Of AS010)("mnuAS010")
                   Dim windows As ToolStripMenuItem = CType(LoginTests.FindItem(LoggedInMenu.MainMenuStrip.Items, "BarMdiChildrenListItem1"), ToolStripMenuItem)
                   windows.ShowDropDown()
                   ' Pump processes pending UI work after the drop-down opens, before its entries
                   ' are read.
                   Pump()
                   listed = windows.DropDownItems.Cast(Of ToolStripItem).Select(Function(i) i.Text).ToArray()
                   windows.HideDropDown()
                   f.Close()
               End Sub)
        ' At least one entry in the window list must name AS010.
        Assert.Contains(listed, Function(t) t.Contains("AS010"))
    End Sub
End Class
