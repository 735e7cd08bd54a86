' Stand-in for DevExpress XtraGrid (DevExpress can't be had here): a GridControl shows its
' MainView's columns of the bound DataTable in a DataGridView. Row handles are positions in the
' shown (sorted) order; -999999 is no row and -999998 the row being added.
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.BandedGrid

Namespace DevExpress.XtraGrid
    Public Class NavigatorButton
        ''' <summary>
        ''' Visible is only stored: the navigator shows its own + and - buttons whatever these
        ''' properties say, unlike DevExpress, where a navigator button set not visible is hidden.
        ''' </summary>
        Public Property Visible As Boolean = True
    End Class

    Public Class NavigatorButtons
        Public ReadOnly Property First As New NavigatorButton
        Public ReadOnly Property Prev As New NavigatorButton
        Public ReadOnly Property [Next] As New NavigatorButton
        Public ReadOnly Property Last As New NavigatorButton
        Public ReadOnly Property PrevPage As New NavigatorButton
        Public ReadOnly Property NextPage As New NavigatorButton
        Public ReadOnly Property Edit As New NavigatorButton
        Public ReadOnly Property EndEdit As New NavigatorButton
        Public ReadOnly Property CancelEdit As New NavigatorButton
        Public ReadOnly Property Append As New NavigatorButton
    End Class

    ''' <summary>The navigator below the grid: Append adds a row, Remove deletes the focused one.</summary>
    Public Class GridControlNavigator
        Inherits FlowLayoutPanel
        Public ReadOnly Property Buttons As New NavigatorButtons
    End Class

    ''' <summary>
    ''' The grid's DataGridView. Mono's EndEdit ends the row's edit even when a cell refuses its value,
    ''' which fails a new row whose key is still empty: a key, a click in the grid and leaving it first
    ''' ask the view, and a value that the column's mask refuses keeps its editor and the focus.
    ''' Mono raises no RowValidating either: a key or a click that moves to another row first ends the
    ''' row as CommitRow does, and Escape outside an editor cancels the changes of the row.
    ''' </summary>
    Friend Class MaskedDataGridView
        Inherits DataGridView
        Private _keyMove, _rowKept As Boolean

        Private ReadOnly Property View As ColumnView
            Get
                Return TryCast(CType(Parent, GridControl).MainView, ColumnView)
            End Get
        End Property

        Private Function EditRefused() As Boolean
            If View Is Nothing OrElse Not View.EditRefused() Then Return False
            EditingControl.Focus()
            Return True
        End Function

        ''' <summary>Whether the focus may move to the given row: leaving the current row ends it first.</summary>
        Private Function LeavesRow(ByVal rowIndex As Integer) As Boolean
            If CurrentCell Is Nothing OrElse rowIndex = CurrentCell.RowIndex OrElse View Is Nothing OrElse View.CommitRow() Then Return True
            ' The closed message gives the focus back to the closed editor: the grid takes it.
            Focus()
            Return False
        End Function

        Protected Overrides Function ProcessDataGridViewKey(ByVal e As KeyEventArgs) As Boolean
            If e.KeyCode = Keys.Escape Then
                If IsCurrentCellInEditMode OrElse View Is Nothing Then Return MyBase.ProcessDataGridViewKey(e)
                View.CancelRowEdit()
                Return True
            End If
            If EditRefused() Then Return True
            _keyMove = True
            _rowKept = False
            Try
                Return MyBase.ProcessDataGridViewKey(e)
            Finally
                _keyMove = False
                ' A refused move clears the selection: the kept row shows as focused again.
                If _rowKept Then CurrentRow.Selected = True
            End Try
        End Function

        Protected Overrides Function SetCurrentCellAddressCore(ByVal columnIndex As Integer, ByVal rowIndex As Integer, ByVal setAnchorCellAddress As Boolean, ByVal validateCurrentCell As Boolean, ByVal throughMouseClick As Boolean) As Boolean
            Dim byKey As Boolean = _keyMove
            _keyMove = False
            If byKey AndAlso Not LeavesRow(rowIndex) Then
                _rowKept = True
                Return False
            End If
            Return MyBase.SetCurrentCellAddressCore(columnIndex, rowIndex, setAnchorCellAddress, validateCurrentCell, throughMouseClick)
        End Function

        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            Dim hit As HitTestInfo = HitTest(e.X, e.Y)
            If EditRefused() OrElse (hit.Type = DataGridViewHitTestType.Cell AndAlso Not LeavesRow(hit.RowIndex)) Then Return
            ' Mono's move to a row Ctrl+clicked selects it alone, then the Ctrl toggles it off: the rows selected before stay, and the clicked one toggles.
            Dim kept As List(Of DataGridViewRow) = If(MultiSelect AndAlso ModifierKeys = Keys.Control AndAlso hit.Type = DataGridViewHitTestType.Cell, SelectedRows.Cast(Of DataGridViewRow).ToList(), Nothing)
            MyBase.OnMouseDown(e)
            If kept Is Nothing Then Return
            For Each row As DataGridViewRow In kept
                row.Selected = True
            Next
            Rows(hit.RowIndex).Selected = Not kept.Contains(Rows(hit.RowIndex))
        End Sub

        Protected Overrides Sub OnLeave(ByVal e As EventArgs)
            If Not EditRefused() Then MyBase.OnLeave(e)
        End Sub

        ''' <summary>Mono writes an edited cell straight into its row: the row's edit begins with the cell's, so that leaving the row may still be refused and Escape undoes it.</summary>
        Protected Overrides Sub OnCellBeginEdit(ByVal e As DataGridViewCellCancelEventArgs)
            MyBase.OnCellBeginEdit(e)
            Dim drv As DataRowView = TryCast(Rows(e.RowIndex).DataBoundItem, DataRowView)
            If Not e.Cancel AndAlso drv IsNot Nothing Then drv.BeginEdit()
        End Sub

        ''' <summary>Mono's look-up editor opens on the item its list last showed: it opens on the cell's own value, which closing it unchosen keeps.</summary>
        Protected Overrides Sub OnEditingControlShowing(ByVal e As DataGridViewEditingControlShowingEventArgs)
            Dim combo As ComboBox = TryCast(e.Control, ComboBox)
            If combo IsNot Nothing Then
                combo.SelectedValue = CurrentCell.Value
                If Not Equals(combo.SelectedValue, CurrentCell.Value) Then combo.SelectedIndex = -1
            End If
            MyBase.OnEditingControlShowing(e)
        End Sub
    End Class

    Public Class GridControl
        Inherits UserControl
        Implements ISupportInitialize
        Friend ReadOnly Grid As New MaskedDataGridView
        Private ReadOnly _navigator As New GridControlNavigator
        Private _dataSource As Object
        Private _dataMember As String = ""
        Private _mainView As BaseView
        Private _initializing As Boolean

        Public Sub New()
            Grid.Dock = DockStyle.Fill
            Grid.AutoGenerateColumns = False
            Grid.AllowUserToAddRows = False
            Grid.AllowUserToDeleteRows = False
            Grid.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            Grid.RowHeadersVisible = False
            _navigator.Dock = DockStyle.Bottom
            _navigator.Height = 26
            _navigator.Visible = False
            Dim append As New Button With {.Text = "+", .Width = 26, .Height = 22, .Name = "Append"}
            Dim remove As New Button With {.Text = "-", .Width = 26, .Height = 22, .Name = "Remove"}
            AddHandler append.Click, Sub() If TypeOf _mainView Is ColumnView Then CType(_mainView, ColumnView).AppendRow()
            AddHandler remove.Click, Sub() If TypeOf _mainView Is ColumnView Then CType(_mainView, ColumnView).RemoveFocusedRow()
            _navigator.Controls.Add(append)
            _navigator.Controls.Add(remove)
            Controls.Add(Grid)
            Controls.Add(_navigator)
        End Sub

        Public ReadOnly Property EmbeddedNavigator As GridControlNavigator
            Get
                Return _navigator
            End Get
        End Property

        Public Property UseEmbeddedNavigator As Boolean
            Get
                Return _navigator.Visible
            End Get
            Set(ByVal value As Boolean)
                _navigator.Visible = value
            End Set
        End Property

        Public ReadOnly Property ViewCollection As New List(Of BaseView)
        Public ReadOnly Property RepositoryItems As New List(Of RepositoryItem)

        Public ReadOnly Property IsFocused As Boolean
            Get
                Return ContainsFocus
            End Get
        End Property

        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(ByVal value As Object)
                If TypeOf _dataSource Is DataSet Then RemoveHandler CType(_dataSource, DataSet).Tables.CollectionChanged, AddressOf OnTablesChanged
                _dataSource = value
                ' A DataSet still initialising adds its tables later: bind when they arrive.
                If TypeOf value Is DataSet Then AddHandler CType(value, DataSet).Tables.CollectionChanged, AddressOf OnTablesChanged
                Rebind()
            End Set
        End Property

        Private Sub OnTablesChanged(ByVal sender As Object, ByVal e As CollectionChangeEventArgs)
            Rebind()
        End Sub

        Public Property DataMember As String
            Get
                Return _dataMember
            End Get
            Set(ByVal value As String)
                _dataMember = value
                Rebind()
            End Set
        End Property

        Public Property MainView As BaseView
            Get
                Return _mainView
            End Get
            Set(ByVal value As BaseView)
                _mainView = value
                If value IsNot Nothing Then value.GridControl = Me
                Rebind()
            End Set
        End Property

        ''' <summary>The DataTable that DataSource and DataMember name.</summary>
        Friend Function BoundTable() As DataTable
            If TypeOf _dataSource Is DataTable Then Return CType(_dataSource, DataTable)
            ' A DataView source is replaced in Bind by a new DataView over its table, so the given
            ' view's RowFilter and Sort are dropped, unlike DevExpress, which shows the rows of
            ' the DataView it is given.
            If TypeOf _dataSource Is DataView Then Return CType(_dataSource, DataView).Table
            If TypeOf _dataSource Is DataSet Then
                Dim ds As DataSet = CType(_dataSource, DataSet)
                If _dataMember <> "" AndAlso ds.Tables.Contains(_dataMember) Then Return ds.Tables(_dataMember)
                If _dataMember = "" AndAlso ds.Tables.Count > 0 Then Return ds.Tables(0)
            End If
            ' Any other source, such as a BindingSource or a plain list, gives no table here, so
            ' the grid gets its columns but no rows, unlike DevExpress, which binds to any IList
            ' or IListSource.
            Return Nothing
        End Function

        Friend Sub Rebind()
            If _initializing Then Return
            Dim view As ColumnView = TryCast(_mainView, ColumnView)
            If view IsNot Nothing Then view.Bind(BoundTable())
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _initializing = False
            Rebind()
        End Sub

        ''' <summary>Leaving the grid ends the edit of its row; a row that fails ValidateRow keeps the focus.</summary>
        Protected Overrides Sub OnValidating(ByVal e As CancelEventArgs)
            Dim view As ColumnView = TryCast(_mainView, ColumnView)
            If view IsNot Nothing AndAlso Not view.CommitRow() Then e.Cancel = True
            MyBase.OnValidating(e)
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Columns
    Public Enum FixedStyle
        None
        Left
        Right
    End Enum

    Public Class OptionsColumn
        Public Property AllowEdit As Boolean = True
        ''' <summary>
        ''' AllowFocus is never read in this stub, so every shown column can take the focus, unlike
        ''' DevExpress, where a column with AllowFocus set to False cannot be focused.
        ''' </summary>
        Public Property AllowFocus As Boolean = True
    End Class

    Public Class GridColumn
        Inherits Component
        Public Property Name As String = ""
        Public Property Caption As String = ""
        Public Property FieldName As String = ""
        Public Property CustomizationCaption As String = ""
        ''' <summary>
        ''' Visible and VisibleIndex are independent here: Visible alone decides whether a column is
        ''' shown, and a visible column whose VisibleIndex is -1 is placed last. In DevExpress,
        ''' setting either one updates the other, and a VisibleIndex of -1 hides the column.
        ''' </summary>
        Public Property Visible As Boolean
        Public Property VisibleIndex As Integer = -1
        Public Property Width As Integer = 75
        Public Property ColumnEdit As RepositoryItem
        Public ReadOnly Property OptionsColumn As New OptionsColumn
        Public ReadOnly Property DisplayFormat As New FormatInfo
        Public ReadOnly Property AppearanceCell As New AppearanceObject
        Public ReadOnly Property AppearanceHeader As New AppearanceObject
    End Class

    ''' <summary>Columns("FIELD") finds a column by its FieldName, case-insensitively.</summary>
    Public Class GridColumnCollection
        Inherits List(Of GridColumn)
        Default Public Overloads ReadOnly Property Item(ByVal fieldName As String) As GridColumn
            Get
                For Each c As GridColumn In Me
                    If String.Equals(c.FieldName, fieldName, StringComparison.OrdinalIgnoreCase) Then Return c
                Next
                Return Nothing
            End Get
        End Property
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.Base
    ''' <summary>
    ''' Carries no row handles in this stub, unlike DevExpress, whose arguments give the previous
    ''' and the new focused row handle; a handler here has to read FocusedRowHandle.
    ''' </summary>
    Public Class FocusedRowChangedEventArgs
        Inherits EventArgs
    End Class

    Public Class ValidateRowEventArgs
        Inherits EventArgs
        Public Sub New(ByVal row As Object)
            Me.Row = row
        End Sub
        Public ReadOnly Property Row As Object
        Public Property Valid As Boolean = True
        Public Property ErrorText As String = ""
    End Class

    ''' <summary>
    ''' Carries no Value in this stub, unlike DevExpress, whose arguments also give the cell's new
    ''' value; a handler here has to read the value with GetRowCellValue.
    ''' </summary>
    Public Class CellValueChangedEventArgs
        Inherits EventArgs
        Public Sub New(ByVal rowHandle As Integer, ByVal column As GridColumn)
            Me.RowHandle = rowHandle
            Me.Column = column
        End Sub
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Column As GridColumn
    End Class

    Public Class ViewAppearances
        Public ReadOnly Property HeaderPanel As New AppearanceObject
    End Class
    ''' <summary>
    ''' This stub reads only Editable and MultiSelect among the view's option and appearance
    ''' classes; all other options are stored and ignored. So no group panel is drawn, the row
    ''' indicator stays hidden because the grid turns off row headers, and columns keep their widths
    ''' instead of stretching to fit, unlike DevExpress.
    ''' </summary>
    Public Class ViewOptionsView
        Public Property ShowGroupPanel As Boolean = True
        Public Property ShowIndicator As Boolean = True
        Public Property ColumnAutoWidth As Boolean = True
        Public Property ShowDetailButtons As Boolean = True
        Public Property ShowPreviewLines As Boolean = True
    End Class
    Public Class ViewOptionsBehavior
        Public Property Editable As Boolean = True
    End Class
    Public Class ViewOptionsCustomization
        Public Property AllowGroup As Boolean = True
        Public Property AllowFilter As Boolean = True
        Public Property AllowColumnMoving As Boolean = True
        Public Property AllowSort As Boolean = True
    End Class
    Public Class ViewOptionsSelection
        Public Property MultiSelect As Boolean
        Public Property EnableAppearanceFocusedCell As Boolean = True
    End Class
    Public Class ViewOptionsNavigation
        Public Property EnterMoveNextColumn As Boolean
    End Class
    Public Class ViewOptionsPrint
        Public Property AutoWidth As Boolean = True
        Public Property ExpandAllDetails As Boolean
    End Class

    Public Class BaseView
        Inherits Component
        Implements ISupportInitialize
        Private _initializing As Boolean
        Public Property Name As String = ""
        Public Property GridControl As GridControl
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initializing = True
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _initializing = False
            If GridControl IsNot Nothing Then GridControl.Rebind()
        End Sub
    End Class

    Public Class ColumnView
        Inherits BaseView
        ''' <summary>
        ''' The handles are private to this view in the stub, unlike DevExpress, where GridControl
        ''' exposes InvalidRowHandle and NewItemRowHandle as public constants.
        ''' </summary>
        Private Const InvalidRowHandle As Integer = -999999
        Private Const NewItemRowHandle As Integer = -999998
        Private _table As DataTable
        Private _view As DataView
        Private _focused As Integer = InvalidRowHandle
        Private _binding As Boolean
        Private _committing As Boolean
        Private ReadOnly _shownColumns As New List(Of GridColumn)

        Public ReadOnly Property Columns As New GridColumnCollection
        Public Property CustomizationFormBounds As Rectangle
        Public ReadOnly Property Appearance As New ViewAppearances
        Public ReadOnly Property OptionsView As New ViewOptionsView
        Public ReadOnly Property OptionsBehavior As New ViewOptionsBehavior
        Public ReadOnly Property OptionsCustomization As New ViewOptionsCustomization
        Public ReadOnly Property OptionsSelection As New ViewOptionsSelection
        Public ReadOnly Property OptionsNavigation As New ViewOptionsNavigation
        Public ReadOnly Property OptionsPrint As New ViewOptionsPrint

        Public Event FocusedRowChanged(ByVal sender As Object, ByVal e As FocusedRowChangedEventArgs)
        Public Event ValidateRow(ByVal sender As Object, ByVal e As ValidateRowEventArgs)
        Public Event CellValueChanged(ByVal sender As Object, ByVal e As CellValueChangedEventArgs)
        Public Event Click As EventHandler
        Public Event DoubleClick As EventHandler

        Private ReadOnly Property Grid As DataGridView
            Get
                Return GridControl.Grid
            End Get
        End Property

        ''' <summary>The columns shown, in their on-screen order.</summary>
        Protected Overridable Function ShownColumns() As List(Of GridColumn)
            Return Columns.Where(Function(c) c.Visible).OrderBy(Function(c) If(c.VisibleIndex < 0, Integer.MaxValue, c.VisibleIndex)).ToList()
        End Function

        Friend Sub Bind(ByVal table As DataTable)
            Dim dgv As DataGridView = Grid
            _binding = True
            Try
                RemoveHandler dgv.CurrentCellChanged, AddressOf OnCurrentCellChanged
                RemoveHandler dgv.CellValueChanged, AddressOf OnCellValueChanged
                RemoveHandler dgv.CellClick, AddressOf OnCellClick
                RemoveHandler dgv.CellDoubleClick, AddressOf OnCellDoubleClick
                RemoveHandler dgv.DataError, AddressOf OnDataError
                RemoveHandler dgv.CellValidating, AddressOf OnCellValidating
                If _view IsNot Nothing Then RemoveHandler _view.ListChanged, AddressOf OnListChanged
                _table = table
                _view = If(table Is Nothing, Nothing, New DataView(table))
                dgv.DataSource = Nothing
                dgv.Columns.Clear()
                _shownColumns.Clear()
                dgv.MultiSelect = OptionsSelection.MultiSelect
                For Each c As GridColumn In ShownColumns()
                    dgv.Columns.Add(MakeColumn(c))
                    _shownColumns.Add(c)
                Next
                dgv.DataSource = _view
                AddHandler dgv.CurrentCellChanged, AddressOf OnCurrentCellChanged
                AddHandler dgv.CellValueChanged, AddressOf OnCellValueChanged
                AddHandler dgv.CellClick, AddressOf OnCellClick
                AddHandler dgv.CellDoubleClick, AddressOf OnCellDoubleClick
                AddHandler dgv.DataError, AddressOf OnDataError
                AddHandler dgv.CellValidating, AddressOf OnCellValidating
                If _view IsNot Nothing Then AddHandler _view.ListChanged, AddressOf OnListChanged
            Finally
                _binding = False
            End Try
            ClampFocus()
        End Sub

        Private Function MakeColumn(ByVal c As GridColumn) As DataGridViewColumn
            Dim col As DataGridViewColumn
            If TypeOf c.ColumnEdit Is RepositoryItemCheckEdit Then
                Dim check As RepositoryItemCheckEdit = CType(c.ColumnEdit, RepositoryItemCheckEdit)
                col = New DataGridViewCheckBoxColumn With {.TrueValue = check.ValueChecked, .FalseValue = If(check.ValueUnchecked, DBNull.Value), .IndeterminateValue = DBNull.Value}
            ElseIf TypeOf c.ColumnEdit Is RepositoryItemLookUpEdit Then
                Dim look As RepositoryItemLookUpEdit = CType(c.ColumnEdit, RepositoryItemLookUpEdit)
                col = New DataGridViewComboBoxColumn With {.DataSource = look.DataSource, .DisplayMember = look.DisplayMember, .ValueMember = look.ValueMember}
                AddHandler look.Changed, Sub()
                                             Dim combo As DataGridViewComboBoxColumn = CType(col, DataGridViewComboBoxColumn)
                                             combo.DataSource = look.DataSource
                                             combo.DisplayMember = look.DisplayMember
                                             combo.ValueMember = look.ValueMember
                                         End Sub
            Else
                col = New DataGridViewTextBoxColumn
            End If
            Dim field As String = c.FieldName
            If _table IsNot Nothing AndAlso _table.Columns.Contains(field) Then field = _table.Columns(field).ColumnName
            col.DataPropertyName = field
            col.Name = If(c.Name = "", field, c.Name)
            col.HeaderText = c.Caption
            col.Width = Math.Max(5, c.Width)
            col.ReadOnly = Not (OptionsBehavior.Editable AndAlso c.OptionsColumn.AllowEdit)
            If c.DisplayFormat.FormatString <> "" Then col.DefaultCellStyle.Format = c.DisplayFormat.FormatString
            Return col
        End Function

        ''' <summary>An edited cell keeps its editor open while its value does not match the column's RegEx mask.</summary>
        Private Sub OnCellValidating(ByVal sender As Object, ByVal e As DataGridViewCellValidatingEventArgs)
            If Not _binding AndAlso Grid.IsCurrentCellInEditMode AndAlso Refuses(e.ColumnIndex, e.FormattedValue) Then e.Cancel = True
        End Sub

        Private Function Refuses(ByVal columnIndex As Integer, ByVal value As Object) As Boolean
            If columnIndex < 0 OrElse columnIndex >= _shownColumns.Count Then Return False
            Dim edit As RepositoryItemTextEdit = TryCast(_shownColumns(columnIndex).ColumnEdit, RepositoryItemTextEdit)
            Return edit IsNot Nothing AndAlso Not edit.Mask.Accepts(Convert.ToString(value))
        End Function

        ''' <summary>Whether the cell being edited holds a value that its column's mask refuses.</summary>
        Friend Function EditRefused() As Boolean
            Return Grid.IsCurrentCellInEditMode AndAlso Refuses(Grid.CurrentCell.ColumnIndex, Grid.CurrentCell.EditedFormattedValue)
        End Function

        Private Sub OnDataError(ByVal sender As Object, ByVal e As DataGridViewDataErrorEventArgs)
            MessageBox.Show(e.Exception.Message)
        End Sub

        Private Sub OnListChanged(ByVal sender As Object, ByVal e As ListChangedEventArgs)
            If e.ListChangedType = ListChangedType.Reset OrElse e.ListChangedType = ListChangedType.ItemAdded OrElse e.ListChangedType = ListChangedType.ItemDeleted Then ClampFocus()
        End Sub

        Private Sub ClampFocus()
            If _committing Then Return
            Dim count As Integer = RowCount
            Dim target As Integer = _focused
            If _focused = NewItemRowHandle AndAlso NewRowView() IsNot Nothing Then Return
            If count = 0 Then
                target = InvalidRowHandle
            ElseIf _focused < 0 Then
                target = 0
            ElseIf _focused >= count Then
                target = count - 1
            End If
            If target <> _focused Then SetFocus(target)
        End Sub

        Private Sub SetFocus(ByVal handle As Integer)
            _focused = handle
            Dim index As Integer = If(handle = NewItemRowHandle, IndexOfNewRow(), handle)
            Dim dgv As DataGridView = Grid
            If index >= 0 AndAlso index < dgv.Rows.Count AndAlso dgv.Columns.Count > 0 Then
                _binding = True
                Try
                    Dim cell As DataGridViewCell = dgv.Rows(index).Cells.Cast(Of DataGridViewCell).FirstOrDefault(Function(x) x.Visible)
                    If cell IsNot Nothing AndAlso dgv.CurrentCell IsNot cell Then dgv.CurrentCell = cell
                    If Not dgv.MultiSelect OrElse dgv.SelectedRows.Count <= 1 Then
                        dgv.ClearSelection()
                        dgv.Rows(index).Selected = True
                    End If
                Catch ex As InvalidOperationException
                Finally
                    _binding = False
                End Try
            End If
            RaiseEvent FocusedRowChanged(Me, New FocusedRowChangedEventArgs)
        End Sub

        Private Sub OnCurrentCellChanged(ByVal sender As Object, ByVal e As EventArgs)
            If _binding OrElse Grid.CurrentCell Is Nothing Then Return
            Dim handle As Integer = HandleOfIndex(Grid.CurrentCell.RowIndex)
            If handle <> _focused Then
                _focused = handle
                RaiseEvent FocusedRowChanged(Me, New FocusedRowChangedEventArgs)
            End If
        End Sub

        Private Function IsRowValid(ByVal drv As DataRowView) As Boolean
            Dim args As New ValidateRowEventArgs(drv)
            RaiseEvent ValidateRow(Me, args)
            If Not args.Valid Then MessageBox.Show(args.ErrorText)
            Return args.Valid
        End Function

        ''' <summary>Ends the edit of the focused row, as leaving it does; a cell its mask refuses, or a row that fails ValidateRow or its table's constraints, stays open.</summary>
        Friend Function CommitRow() As Boolean
            If _view Is Nothing Then Return True
            Try
                If EditRefused() OrElse Not Grid.EndEdit() Then Return False
            Catch ex As Exception
            End Try
            For Each drv As DataRowView In _view
                If drv.IsNew OrElse drv.IsEdit Then
                    If Not IsRowValid(drv) Then Return False
                    Dim isNew As Boolean = drv.IsNew
                    Dim wasAdded As Boolean = isNew AndAlso _focused = NewItemRowHandle
                    _committing = True
                    Try
                        drv.EndEdit()
                        ' Mono's DataView tells of the added row again here, and its grid would show it twice.
                        If isNew Then CType(Grid.BindingContext(_view), CurrencyManager).Refresh()
                    Catch ex As DataException
                        ' A code that is already there: a new row stays open, a stored one takes back its values.
                        MessageBox.Show(ex.Message)
                        Return False
                    Finally
                        _committing = False
                    End Try
                    ' The added row now has a handle of its own.
                    If wasAdded Then
                        For i As Integer = 0 To _view.Count - 1
                            If _view(i).Row Is drv.Row Then SetFocus(i)
                        Next
                    End If
                    Exit For
                End If
            Next
            Return True
        End Function

        Private Sub OnCellValueChanged(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs)
            If _binding OrElse e.RowIndex < 0 OrElse e.ColumnIndex < 0 OrElse e.ColumnIndex >= _shownColumns.Count Then Return
            RaiseEvent CellValueChanged(Me, New CellValueChangedEventArgs(HandleOfIndex(e.RowIndex), _shownColumns(e.ColumnIndex)))
        End Sub

        Private Sub OnCellClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs)
            If e.RowIndex >= 0 Then RaiseEvent Click(Me, EventArgs.Empty)
        End Sub

        Private Sub OnCellDoubleClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs)
            If e.RowIndex >= 0 Then RaiseEvent DoubleClick(Me, EventArgs.Empty)
        End Sub

        Private Function NewRowView() As DataRowView
            If _view Is Nothing Then Return Nothing
            For Each drv As DataRowView In _view
                If drv.IsNew Then Return drv
            Next
            Return Nothing
        End Function

        Private Function IndexOfNewRow() As Integer
            If _view Is Nothing Then Return -1
            For i As Integer = 0 To _view.Count - 1
                If _view(i).IsNew Then Return i
            Next
            Return -1
        End Function

        Private Function HandleOfIndex(ByVal index As Integer) As Integer
            If _view Is Nothing OrElse index < 0 OrElse index >= _view.Count Then Return InvalidRowHandle
            If _view(index).IsNew Then Return NewItemRowHandle
            Return index
        End Function

        Private Function RowView(ByVal rowHandle As Integer) As DataRowView
            If rowHandle = NewItemRowHandle Then Return NewRowView()
            If _view Is Nothing OrElse rowHandle < 0 OrElse rowHandle >= RowCount Then Return Nothing
            Return _view(rowHandle)
        End Function

        Friend Sub AppendRow()
            If _view Is Nothing OrElse Not CommitRow() Then Return
            Dim cm As CurrencyManager = TryCast(Grid.BindingContext(_view), CurrencyManager)
            If cm IsNot Nothing Then cm.AddNew() Else _view.AddNew()
            SetFocus(NewItemRowHandle)
        End Sub

        ''' <summary>Cancels the changes of the focused row, as Escape does outside an editor; a new row goes.</summary>
        Friend Sub CancelRowEdit()
            Dim drv As DataRowView = RowView(_focused)
            If drv IsNot Nothing AndAlso (drv.IsNew OrElse drv.IsEdit) Then drv.CancelEdit()
            Grid.Invalidate()
        End Sub

        Friend Sub RemoveFocusedRow()
            Dim drv As DataRowView = RowView(_focused)
            If drv Is Nothing Then Return
            If drv.IsNew Then drv.CancelEdit() Else drv.Delete()
            ClampFocus()
        End Sub

        Public ReadOnly Property RowCount As Integer
            Get
                If _view Is Nothing Then Return 0
                Return If(IndexOfNewRow() >= 0, _view.Count - 1, _view.Count)
            End Get
        End Property

        Public Property FocusedRowHandle As Integer
            Get
                Return _focused
            End Get
            Set(ByVal value As Integer)
                If value = NewItemRowHandle OrElse (value >= 0 AndAlso value < RowCount) Then SetFocus(value)
            End Set
        End Property

        Public Function GetRowHandle(ByVal dataSourceIndex As Integer) As Integer
            If _view Is Nothing OrElse dataSourceIndex < 0 OrElse dataSourceIndex >= _table.Rows.Count Then Return InvalidRowHandle
            Dim row As DataRow = _table.Rows(dataSourceIndex)
            For i As Integer = 0 To RowCount - 1
                If _view(i).Row Is row Then Return i
            Next
            Return InvalidRowHandle
        End Function

        Public Function GetDataSourceRowIndex(ByVal rowHandle As Integer) As Integer
            Dim drv As DataRowView = RowView(rowHandle)
            If drv Is Nothing Then Return -1
            Return _table.Rows.IndexOf(drv.Row)
        End Function

        Public Function GetDataRow(ByVal rowHandle As Integer) As DataRow
            Dim drv As DataRowView = RowView(rowHandle)
            Return If(drv Is Nothing, Nothing, drv.Row)
        End Function

        Public Function GetRowCellValue(ByVal rowHandle As Integer, ByVal fieldName As String) As Object
            Dim drv As DataRowView = RowView(rowHandle)
            If drv Is Nothing OrElse Not _table.Columns.Contains(fieldName) Then Return Nothing
            Return drv(fieldName)
        End Function

        Public Function GetFocusedRowCellValue(ByVal fieldName As String) As Object
            Return GetRowCellValue(_focused, fieldName)
        End Function

        Public Function LocateByValue(ByVal startRowHandle As Integer, ByVal column As GridColumn, ByVal value As Object) As Integer
            If column Is Nothing Then Return InvalidRowHandle
            For i As Integer = Math.Max(0, startRowHandle) To RowCount - 1
                Dim cell As Object = GetRowCellValue(i, column.FieldName)
                If cell IsNot Nothing AndAlso value IsNot Nothing AndAlso cell.ToString = value.ToString Then Return i
            Next
            Return InvalidRowHandle
        End Function

        ''' <summary>The selected rows' handles in shown order (the focused row starts selected); without multi-select, the focused row.</summary>
        Public Function GetSelectedRows() As Integer()
            Dim rows As New List(Of Integer)
            If OptionsSelection.MultiSelect AndAlso GridControl IsNot Nothing Then
                For Each r As DataGridViewRow In Grid.SelectedRows
                    Dim h As Integer = HandleOfIndex(r.Index)
                    If h >= 0 Then rows.Add(h)
                Next
            End If
            If Not OptionsSelection.MultiSelect AndAlso _focused >= 0 Then rows.Add(_focused)
            rows.Sort()
            Return rows.ToArray()
        End Function

        Public ReadOnly Property SelectedRowsCount As Integer
            Get
                Return GetSelectedRows().Length
            End Get
        End Property

        ''' <summary>Writes the shown columns and rows to an Excel 97 workbook.</summary>
        Public Sub ExportToXls(ByVal path As String)
            Dim book As New NPOI.HSSF.UserModel.HSSFWorkbook
            Dim sheet As NPOI.SS.UserModel.ISheet = book.CreateSheet("Sheet1")
            Dim header As NPOI.SS.UserModel.IRow = sheet.CreateRow(0)
            Dim cols As List(Of GridColumn) = ShownColumns()
            For c As Integer = 0 To cols.Count - 1
                header.CreateCell(c).SetCellValue(cols(c).Caption)
            Next
            For r As Integer = 0 To RowCount - 1
                Dim row As NPOI.SS.UserModel.IRow = sheet.CreateRow(r + 1)
                For c As Integer = 0 To cols.Count - 1
                    Dim value As Object = GetRowCellValue(r, cols(c).FieldName)
                    If value Is Nothing OrElse IsDBNull(value) Then Continue For
                    If TypeOf value Is Decimal OrElse TypeOf value Is Double OrElse TypeOf value Is Integer OrElse TypeOf value Is Single OrElse TypeOf value Is Long Then
                        row.CreateCell(c).SetCellValue(CDbl(value))
                    Else
                        row.CreateCell(c).SetCellValue(value.ToString)
                    End If
                Next
            Next
            Using fs As New IO.FileStream(path, IO.FileMode.Create)
                book.Write(fs)
            End Using
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.Grid
    Public Class GridView
        Inherits ColumnView
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.BandedGrid
    Public Class OptionsBand
        Public Property AllowMove As Boolean = True
        Public Property AllowPress As Boolean = True
    End Class

    Public Class GridBand
        Inherits Component
        Public Property Name As String = ""
        Public Property Caption As String = ""
        Public Property Width As Integer
        Public Property MinWidth As Integer
        Public Property Fixed As FixedStyle
        Public ReadOnly Property OptionsBand As New OptionsBand
        Public ReadOnly Property Columns As New List(Of BandedGridColumn)
    End Class

    Public Class BandedGridColumn
        Inherits GridColumn
    End Class

    ''' <summary>Columns are shown band by band, in each band's order.</summary>
    Public Class BandedGridView
        Inherits Grid.GridView
        Public ReadOnly Property Bands As New List(Of GridBand)
        ''' <summary>
        ''' Bands here only set the column order: no band header is drawn, and each band's Caption,
        ''' Width, MinWidth, Fixed and OptionsBand are ignored, unlike DevExpress, which draws each
        ''' band as a header above its columns.
        ''' </summary>
        Protected Overrides Function ShownColumns() As List(Of GridColumn)
            Dim list As New List(Of GridColumn)
            For Each band As GridBand In Bands
                list.AddRange(band.Columns.Where(Function(c) c.Visible))
            Next
            list.AddRange(Columns.Where(Function(c) c.Visible AndAlso Not list.Contains(c)))
            Return list
        End Function
    End Class
End Namespace
