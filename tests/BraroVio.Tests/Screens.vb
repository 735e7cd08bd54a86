''' <summary>Drives the program as a user does: logs in, opens screens from the menu, types into grids.</summary>
Public Module Screens
    Private Menu As MainMenu

    ''' <summary>The main window after an administrator's login, shared by the screen tests.</summary>
    Public Function LoggedInMenu() As MainMenu
        If Menu Is Nothing OrElse Menu.IsDisposed Then
            AddUser("SCREENS", "pw", "50", "*")
            Menu = LoginTests.StartAs("SCREENS", "pw", True)
        End If
        ' Other tests log in as other users; the screens run as this login left the settings.
        LoginUser = "SCREENS"
        LoginAccountFlag = "*"
        LoginUserGroup = "50"
        UserDEP = "D1"
        Return Menu
    End Function

    ''' <summary>Clicks a menu item (on the UI thread) and returns the screen it opened.</summary>
    Public Function OpenFromMenu(Of T As Form)(ByVal itemName As String) As T
        Dim m As MainMenu = LoggedInMenu()
        LoginTests.FindItem(m.MainMenuStrip.Items, itemName).PerformClick()
        Pump()
        Return m.MdiChildren.OfType(Of T).Last()
    End Function

    Public Function GridOf(ByVal grid As DevExpress.XtraGrid.GridControl) As DataGridView
        Return grid.Controls.OfType(Of DataGridView).First()
    End Function

    Public Sub ClickNavigator(ByVal grid As DevExpress.XtraGrid.GridControl, ByVal button As String)
        grid.EmbeddedNavigator.Controls.OfType(Of Button).First(Function(b) b.Name = button).PerformClick()
    End Sub

    ''' <summary>Types a value into a cell of the grid's focused row, as editing the cell does.</summary>
    Public Sub TypeInCell(ByVal grid As DevExpress.XtraGrid.GridControl, ByVal column As String, ByVal value As Object)
        Dim dgv As DataGridView = GridOf(grid)
        Dim col As DataGridViewColumn = dgv.Columns.Cast(Of DataGridViewColumn).First(Function(c) String.Equals(c.DataPropertyName, column, StringComparison.OrdinalIgnoreCase))
        dgv.CurrentCell = dgv.Rows(dgv.CurrentCell.RowIndex).Cells(col.Index)
        dgv.BeginEdit(True)
        If TypeOf dgv.EditingControl Is TextBox Then
            dgv.EditingControl.Text = CStr(value)
            dgv.NotifyCurrentCellDirty(True)
        ElseIf TypeOf dgv.EditingControl Is ComboBox Then
            CType(dgv.EditingControl, ComboBox).SelectedValue = value
            dgv.NotifyCurrentCellDirty(True)
        Else
            dgv.CurrentCell.Value = value
        End If
        dgv.EndEdit()
    End Sub

    ''' <summary>Presses a key in a control as the message loop hands it on, so that the control and its parents handle it.</summary>
    Public Sub PressKey(ByVal control As Control, ByVal key As Keys)
        Dim down As Message = Message.Create(control.Handle, &H100, New IntPtr(key), IntPtr.Zero)
        ' What pre-processing leaves, such as an arrow key, goes on to the control's window procedure.
        If Not control.PreProcessMessage(down) Then GetType(Control).GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(control, New Object() {down})
    End Sub

    ''' <summary>Clicks a button as the mouse does: the focus moves to it first, and a control that refuses to let it go cancels the click.</summary>
    Public Sub Click(ByVal button As Button)
        button.Select()
        If button.FindForm() Is Nothing Then
            ' A drop-down panel has no focus of its own to give up.
            button.PerformClick()
            Return
        End If
        Dim active As Control = button.FindForm().ActiveControl
        While TypeOf active Is ContainerControl AndAlso CType(active, ContainerControl).ActiveControl IsNot Nothing
            active = CType(active, ContainerControl).ActiveControl
        End While
        If active Is button Then button.PerformClick()
    End Sub

    ''' <summary>Types into a box and leaves it for the next control, as Tab does.</summary>
    Public Sub TypeAndLeave(ByVal box As Control, ByVal text As String)
        box.Select()
        box.Text = text
        box.FindForm().SelectNextControl(box, True, True, True, True)
    End Sub

    ''' <summary>Chooses a value in a look-up while it has the focus, as a user does.</summary>
    Public Sub Choose(ByVal lookUp As DevExpress.XtraEditors.LookUpEdit, ByVal value As String)
        lookUp.Select()
        lookUp.EditValue = value
    End Sub

    ''' <summary>The asset codes of a table that start with the prefix, in order.</summary>
    Public Function Codes(ByVal prefix As String, ByVal table As DataTable) As String()
        Return table.Rows.Cast(Of DataRow).Select(Function(r) r("ASSET_CODE").ToString).Where(Function(c) c.StartsWith(prefix)).OrderBy(Function(c) c).ToArray()
    End Function

    ''' <summary>Selects the rows whose asset code is given, as ctrl-clicks do.</summary>
    Public Sub SelectCodes(ByVal grid As DevExpress.XtraGrid.GridControl, ByVal view As DevExpress.XtraGrid.Views.Base.ColumnView, ParamArray codes() As String)
        Dim dgv As DataGridView = GridOf(grid)
        dgv.ClearSelection()
        For Each r As DataGridViewRow In dgv.Rows
            r.Selected = codes.Contains(view.GetRowCellValue(r.Index, "ASSET_CODE").ToString)
        Next
    End Sub
End Module
