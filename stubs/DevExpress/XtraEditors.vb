' Stand-in for DevExpress XtraEditors (DevExpress can't be had here): each editor is the
' nearest System.Windows.Forms control, with the members BraroVio calls.
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors.Mask
    Public Enum MaskType
        None
        DateTime
        DateTimeAdvancingCaret
        Numeric
        RegEx
        Regular
        Simple
    End Enum

    Public Class MaskProperties
        Public Property MaskType As MaskType
        Public Property EditMask As String = ""
        Public Property ShowPlaceHolders As Boolean = True
        Public Property UseMaskAsDisplayFormat As Boolean

        ''' <summary>False for a non-empty text that a RegEx mask does not match whole.</summary>
        Friend Function Accepts(ByVal text As String) As Boolean
            ' The mask is checked only when the box is validated, so any text can be typed in the
            ' meantime; a DevExpress mask also blocks keystrokes that break it as they are typed.
            ' ShowPlaceHolders and UseMaskAsDisplayFormat are only stored here.
            Return MaskType <> MaskType.RegEx OrElse EditMask = "" OrElse text = "" OrElse System.Text.RegularExpressions.Regex.IsMatch(text, "\A(?:" & EditMask & ")\z")
        End Function
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Controls
    Public Enum BorderStyles
        [Default]
        NoBorder
        Simple
        Flat
        HotFlat
        UltraFlat
        Style3D
        Office2003
    End Enum
    Public Enum ButtonPredefines
        Glyph
        Combo
    End Enum
    Public Enum PictureSizeMode
        Clip
        Stretch
        Zoom
    End Enum
    Public Enum SearchMode
        OnlyInPopup
        AutoComplete
        AutoFilter
    End Enum
    Public Enum StyleIndeterminate
        Checked
        Unchecked
        Inactive
    End Enum
    Public Enum TextEditStyles
        Standard
        DisableTextEditor
        HideTextEditor
    End Enum

    Public Class EditorButton
        Public Sub New(ByVal kind As ButtonPredefines)
            Me.Kind = kind
        End Sub
        ''' <summary>
        ''' Only kind and caption are kept. This stub ignores width, enabled, visible, isLeft and
        ''' image, unlike DevExpress, where the button takes each of them.
        ''' </summary>
        Public Sub New(ByVal kind As ButtonPredefines, ByVal caption As String, ByVal width As Integer, ByVal enabled As Boolean, ByVal visible As Boolean, ByVal isLeft As Boolean, ByVal appearance As HorzAlignment, ByVal image As Image)
            Me.Kind = kind
            Me.Caption = caption
        End Sub
        Public Sub New(ByVal kind As ButtonPredefines, ByVal caption As String, ByVal width As Integer, ByVal enabled As Boolean, ByVal visible As Boolean, ByVal isLeft As Boolean, ByVal appearance As HorzAlignment, ByVal image As Image, ByVal shortcut As KeyShortcut, ByVal appearanceObject As SerializableAppearanceObject)
            Me.New(kind, caption, width, enabled, visible, isLeft, appearance, image)
        End Sub
        Friend ReadOnly Kind As ButtonPredefines
        Friend ReadOnly Caption As String
    End Class

    Public Class EditorButtonCollection
        Inherits List(Of EditorButton)
    End Class

    Public Class ButtonPressedEventArgs
        Inherits EventArgs
        Public Sub New(ByVal button As EditorButton)
            Me.Button = button
        End Sub
        Public ReadOnly Property Button As EditorButton
    End Class
    Public Delegate Sub ButtonPressedEventHandler(ByVal sender As Object, ByVal e As ButtonPressedEventArgs)

    Public Class LookUpColumnInfo
        ''' <summary>
        ''' Both constructors keep only fieldName. Caption, width, format, visibility, alignment and
        ''' sort order are ignored, while DevExpress shows them as columns of the drop-down.
        ''' </summary>
        Public Sub New(ByVal fieldName As String, ByVal caption As String, ByVal width As Integer)
            Me.FieldName = fieldName
        End Sub
        Public Sub New(ByVal fieldName As String, ByVal caption As String, ByVal width As Integer, ByVal formatType As FormatType, ByVal formatString As String, ByVal visible As Boolean, ByVal alignment As HorzAlignment, ByVal sortOrder As Data.ColumnSortOrder)
            Me.FieldName = fieldName
        End Sub
        Public Property FieldName As String
    End Class

    Public Class LookUpColumnInfoCollection
        Inherits List(Of LookUpColumnInfo)
    End Class

    Public Class RadioGroupItem
        Public Sub New(ByVal value As Object, ByVal description As String)
            Me.Value = value
            Me.Description = description
        End Sub
        Friend ReadOnly Value As Object
        Friend ReadOnly Description As String
    End Class

    Public Class RadioGroupItemCollection
        Inherits List(Of RadioGroupItem)
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Repository
    ''' <summary>The settings of an editor; an editor shown in a grid cell is one of these.</summary>
    Public Class RepositoryItem
        Inherits Component
        Implements ISupportInitialize
        Private _readOnly As Boolean
        Friend Event Changed As EventHandler

        Public Property Name As String = ""
        Public Property AutoHeight As Boolean = True
        ''' <summary>
        ''' NullText, Appearance, AppearanceDisabled, AppearanceDropDown and BorderStyle are only
        ''' stored. An editor whose value is Nothing shows an empty text here, whereas DevExpress
        ''' displays NullText.
        ''' </summary>
        Public Property NullText As String = ""
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property AppearanceDisabled As New AppearanceObject
        Public ReadOnly Property AppearanceDropDown As New AppearanceObject
        Public Property BorderStyle As BorderStyles

        Public Property [ReadOnly] As Boolean
            Get
                Return _readOnly
            End Get
            Set(ByVal value As Boolean)
                _readOnly = value
                OnChanged()
            End Set
        End Property

        Protected Sub OnChanged()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            OnChanged()
        End Sub
    End Class

    Public Class RepositoryItemTextEdit
        Inherits RepositoryItem
        Private _passwordChar As Char
        Public ReadOnly Property Mask As New Mask.MaskProperties
        Public Property PasswordChar As Char
            Get
                Return _passwordChar
            End Get
            Set(ByVal value As Char)
                _passwordChar = value
                OnChanged()
            End Set
        End Property
        Public ReadOnly Property DisplayFormat As New FormatInfo
        Public ReadOnly Property EditFormat As New FormatInfo
    End Class

    Public Class RepositoryItemButtonEdit
        Inherits RepositoryItemTextEdit
        Public ReadOnly Property Buttons As New EditorButtonCollection
        Public Property TextEditStyle As TextEditStyles
    End Class

    Public Class RepositoryItemPopupContainerEdit
        Inherits RepositoryItemButtonEdit
        Public Property PopupControl As PopupContainerControl
        Public Property PopupSizeable As Boolean = True
        Public Property CloseOnLostFocus As Boolean = True
        Public Property CloseOnOuterMouseClick As Boolean = True
    End Class

    Public Class RepositoryItemLookUpEdit
        Inherits RepositoryItemButtonEdit
        Private _dataSource As Object
        Private _displayMember As String = ""
        Private _valueMember As String = ""

        Public ReadOnly Property Columns As New LookUpColumnInfoCollection
        Public Property AutoSearchColumnIndex As Integer
        Public Property SearchMode As SearchMode
        Public Property PopupWidth As Integer
        Public Property ShowFooter As Boolean = True
        Public Property ShowHeader As Boolean = True
        Public Property ShowLines As Boolean = True
        Public Property DropDownRows As Integer = 7

        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(ByVal value As Object)
                _dataSource = value
                OnChanged()
            End Set
        End Property

        Public Property DisplayMember As String
            Get
                Return _displayMember
            End Get
            Set(ByVal value As String)
                _displayMember = value
                OnChanged()
            End Set
        End Property

        Public Property ValueMember As String
            Get
                Return _valueMember
            End Get
            Set(ByVal value As String)
                _valueMember = value
                OnChanged()
            End Set
        End Property

        ''' <summary>The rows offered, in the order of the data source's default view.</summary>
        Friend Function Rows() As List(Of DataRowView)
            Dim list As New List(Of DataRowView)
            Dim view As DataView = Nothing
            ' Only a DataTable or DataView yields rows. Any other data source, such as a list or a
            ' BindingSource, gives an empty list here, while DevExpress binds to those too.
            If TypeOf _dataSource Is DataTable Then view = CType(_dataSource, DataTable).DefaultView
            If TypeOf _dataSource Is DataView Then view = CType(_dataSource, DataView)
            If view IsNot Nothing Then
                For Each drv As DataRowView In view
                    list.Add(drv)
                Next
            End If
            Return list
        End Function

        Friend Function FieldText(ByVal drv As DataRowView, ByVal field As String) As String
            If drv Is Nothing OrElse field = "" OrElse Not drv.Row.Table.Columns.Contains(field) Then Return ""
            Return drv(field).ToString
        End Function

        Friend Shared Function SameKey(ByVal a As Object, ByVal b As Object) As Boolean
            If a Is Nothing OrElse b Is Nothing OrElse IsDBNull(a) OrElse IsDBNull(b) Then Return False
            Return Object.Equals(a, b) OrElse a.ToString = b.ToString
        End Function

        Public Function GetDataSourceRowByKeyValue(ByVal keyValue As Object) As Object
            For Each drv As DataRowView In Rows()
                If drv.Row.Table.Columns.Contains(_valueMember) AndAlso SameKey(drv(_valueMember), keyValue) Then Return drv
            Next
            Return Nothing
        End Function
    End Class

    Public Class RepositoryItemCheckEdit
        Inherits RepositoryItem
        Private _caption As String = ""
        Public Property ValueChecked As Object = True
        Public Property ValueUnchecked As Object = False
        Public Property ValueGrayed As Object
        Public Property NullStyle As StyleIndeterminate
        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(ByVal value As String)
                _caption = value
                OnChanged()
            End Set
        End Property
    End Class

    Public Class RepositoryItemComboBox
        Inherits RepositoryItemButtonEdit
        Friend Owner As ComboBox
        Public Property DropDownRows As Integer = 7
        ''' <summary>
        ''' Items reads the owning ComboBoxEdit's items. A RepositoryItemComboBox that no
        ''' ComboBoxEdit owns has Owner as Nothing and throws here, unlike DevExpress, where the
        ''' item holds its own list.
        ''' </summary>
        Public ReadOnly Property Items As ComboBox.ObjectCollection
            Get
                Return Owner.Items
            End Get
        End Property
    End Class

    Public Class RepositoryItemPictureEdit
        Inherits RepositoryItem
        Private _sizeMode As PictureSizeMode
        Public Property SizeMode As PictureSizeMode
            Get
                Return _sizeMode
            End Get
            Set(ByVal value As PictureSizeMode)
                _sizeMode = value
                OnChanged()
            End Set
        End Property
    End Class

    Public Class RepositoryItemRadioGroup
        Inherits RepositoryItem
        Public ReadOnly Property Items As New RadioGroupItemCollection
    End Class
End Namespace

Namespace DevExpress.XtraEditors
    Public Enum LabelAutoSizeMode
        [Default]
        None
        Horizontal
        Vertical
    End Enum

    ''' <summary>A text box whose EditValue is Nothing until something is entered.</summary>
    Public Class TextEdit
        Inherits TextBox
        Protected ReadOnly _properties As RepositoryItemTextEdit
        Private _editValue As Object
        Private _settingText As Boolean

        Public Sub New()
            _properties = CreateProperties()
            AddHandler _properties.Changed, AddressOf OnPropertiesChanged
        End Sub

        Protected Overridable Function CreateProperties() As RepositoryItemTextEdit
            Return New RepositoryItemTextEdit
        End Function

        Public ReadOnly Property Properties As RepositoryItemTextEdit
            Get
                Return _properties
            End Get
        End Property

        Public Property EnterMoveNextControl As Boolean
        ''' <summary>
        ''' ToolTip is only stored and nothing shows it, unlike DevExpress, which shows it on hover.
        ''' </summary>
        Public Property ToolTip As String

        Protected Overridable Sub OnPropertiesChanged(ByVal sender As Object, ByVal e As EventArgs)
            MyBase.ReadOnly = _properties.ReadOnly
            MyBase.PasswordChar = _properties.PasswordChar
        End Sub

        Public Property EditValue As Object
            Get
                Return _editValue
            End Get
            Set(ByVal value As Object)
                _editValue = value
                _settingText = True
                MyBase.Text = If(value Is Nothing OrElse IsDBNull(value), "", value.ToString)
                _settingText = False
            End Set
        End Property

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            If Not _settingText Then
                If _properties.Mask.MaskType = Mask.MaskType.Numeric Then
                    _editValue = If(MyBase.Text.Trim = "", Nothing, CObj(Val(MyBase.Text)))
                Else
                    _editValue = MyBase.Text
                End If
            End If
            MyBase.OnTextChanged(e)
        End Sub

        ''' <summary>The box keeps the focus while its text does not match a RegEx mask.</summary>
        Protected Overrides Sub OnValidating(ByVal e As CancelEventArgs)
            If Not _properties.Mask.Accepts(Text) Then e.Cancel = True
            MyBase.OnValidating(e)
        End Sub

        Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If EnterMoveNextControl AndAlso e.KeyCode = Keys.Enter AndAlso Parent IsNot Nothing Then
                Parent.SelectNextControl(Me, True, True, True, True)
            End If
        End Sub
    End Class

    ''' <summary>A text box with its buttons at the right; a click raises ButtonClick.</summary>
    Public Class ButtonEdit
        Inherits TextEdit
        Private ReadOnly _buttonControls As New List(Of Button)
        Public Event ButtonClick As ButtonPressedEventHandler

        Protected Overrides Function CreateProperties() As RepositoryItemTextEdit
            Return New RepositoryItemButtonEdit
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemButtonEdit
            Get
                Return CType(_properties, RepositoryItemButtonEdit)
            End Get
        End Property

        Protected Overrides Sub OnPropertiesChanged(ByVal sender As Object, ByVal e As EventArgs)
            MyBase.OnPropertiesChanged(sender, e)
            If Properties.TextEditStyle <> TextEditStyles.Standard Then MyBase.ReadOnly = True
            For Each b As Button In _buttonControls
                Controls.Remove(b)
            Next
            _buttonControls.Clear()
            For Each editorButton As EditorButton In Properties.Buttons
                Dim eb As EditorButton = editorButton
                ' Every button docks right at 22 pixels, whatever its width or isLeft. DevExpress
                ' places left buttons at the left and honours their width.
                Dim b As New Button With {.Dock = DockStyle.Right, .Width = 22, .Cursor = Cursors.Default,
                                          .Text = If(eb.Kind = ButtonPredefines.Combo, "▼", If(eb.Caption, "..."))}
                AddHandler b.Click, Sub() PerformButtonClick(eb)
                _buttonControls.Add(b)
                Controls.Add(b)
            Next
        End Sub

        Protected Overridable Sub PerformButtonClick(ByVal button As EditorButton)
            RaiseEvent ButtonClick(Me, New ButtonPressedEventArgs(button))
        End Sub
    End Class

    ''' <summary>Shows Properties.PopupControl as a drop-down below the box.</summary>
    Public Class PopupContainerEdit
        Inherits ButtonEdit
        Private _dropDown As ToolStripDropDown

        Protected Overrides Function CreateProperties() As RepositoryItemTextEdit
            Return New RepositoryItemPopupContainerEdit
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemPopupContainerEdit
            Get
                Return CType(_properties, RepositoryItemPopupContainerEdit)
            End Get
        End Property

        Protected Overrides Sub PerformButtonClick(ByVal button As EditorButton)
            MyBase.PerformButtonClick(button)
            ShowPopup()
        End Sub

        Protected Overrides Sub OnClick(ByVal e As EventArgs)
            MyBase.OnClick(e)
            ShowPopup()
        End Sub

        Private Sub ShowPopup()
            Dim popup As PopupContainerControl = Properties.PopupControl
            If popup Is Nothing Then Return
            If _dropDown Is Nothing Then
                If popup.Parent IsNot Nothing Then popup.Parent.Controls.Remove(popup)
                popup.Visible = True
                _dropDown = New ToolStripDropDown With {.Padding = Padding.Empty}
                _dropDown.Items.Add(New ToolStripControlHost(popup) With {.Margin = Padding.Empty, .Padding = Padding.Empty, .AutoSize = False, .Size = popup.Size})
            End If
            _dropDown.Show(Me, 0, Height)
        End Sub
    End Class

    ''' <summary>The panel a PopupContainerEdit drops down; hidden until then.</summary>
    Public Class PopupContainerControl
        Inherits Panel
        Implements ISupportInitialize
        Public Sub New()
            Visible = False
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>Has a drop-down draw its items itself: under Mono a DropDownList ComboBox draws no Thai text.</summary>
    Friend Module DrawItems
        Friend Sub Own(ByVal combo As ComboBox)
            combo.DrawMode = DrawMode.OwnerDrawFixed
            AddHandler combo.DrawItem, AddressOf DrawItem
        End Sub

        Private Sub DrawItem(ByVal sender As Object, ByVal e As DrawItemEventArgs)
            Dim combo As ComboBox = CType(sender, ComboBox)
            e.DrawBackground()
            If e.Index >= 0 AndAlso e.Index < combo.Items.Count Then
                TextRenderer.DrawText(e.Graphics, combo.GetItemText(combo.Items(e.Index)), e.Font, e.Bounds, e.ForeColor, TextFormatFlags.Left Or TextFormatFlags.VerticalCenter Or TextFormatFlags.NoPrefix)
            End If
            e.DrawFocusRectangle()
        End Sub
    End Module

    ''' <summary>A drop-down list of Properties.DataSource; EditValue is the ValueMember of the chosen row.</summary>
    Public Class LookUpEdit
        Inherits ComboBox
        Private ReadOnly _properties As New RepositoryItemLookUpEdit
        Private _editValue As Object
        Private _syncing As Boolean
        Private ReadOnly _rows As New List(Of DataRowView)
        Public Event EditValueChanged As EventHandler

        Public Sub New()
            DropDownStyle = ComboBoxStyle.DropDownList
            DrawItems.Own(Me)
            AddHandler _properties.Changed, AddressOf Rebind
        End Sub

        Public ReadOnly Property Properties As RepositoryItemLookUpEdit
            Get
                Return _properties
            End Get
        End Property

        Public Property EnterMoveNextControl As Boolean

        Private Sub Rebind(ByVal sender As Object, ByVal e As EventArgs)
            _syncing = True
            Try
                ' ReadOnly disables the whole control here, so it greys out and cannot take the
                ' focus. A read-only DevExpress LookUpEdit stays enabled.
                Enabled = Not _properties.ReadOnly
                MaxDropDownItems = Math.Max(1, Math.Min(100, _properties.DropDownRows))
                Items.Clear()
                _rows.Clear()
                For Each drv As DataRowView In _properties.Rows()
                    _rows.Add(drv)
                    ' Only the DisplayMember text is listed. Columns, ShowHeader, ShowFooter,
                    ' ShowLines, PopupWidth, AutoSearchColumnIndex and SearchMode are ignored,
                    ' unlike the multi-column DevExpress popup.
                    Items.Add(_properties.FieldText(drv, _properties.DisplayMember))
                Next
                SelectedIndex = IndexOfKey(_editValue)
            Finally
                _syncing = False
            End Try
        End Sub

        Private Function IndexOfKey(ByVal key As Object) As Integer
            For i As Integer = 0 To _rows.Count - 1
                If _rows(i).Row.Table.Columns.Contains(_properties.ValueMember) AndAlso RepositoryItemLookUpEdit.SameKey(_rows(i)(_properties.ValueMember), key) Then Return i
            Next
            Return -1
        End Function

        Public Property EditValue As Object
            Get
                Return _editValue
            End Get
            Set(ByVal value As Object)
                Dim changed As Boolean = Not Object.Equals(_editValue, value)
                _editValue = value
                _syncing = True
                Try
                    SelectedIndex = IndexOfKey(value)
                Finally
                    _syncing = False
                End Try
                If changed Then RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Protected Overrides Sub OnSelectedIndexChanged(ByVal e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            If _syncing OrElse SelectedIndex < 0 Then Return
            Dim drv As DataRowView = _rows(SelectedIndex)
            Dim value As Object = If(drv.Row.Table.Columns.Contains(_properties.ValueMember), drv(_properties.ValueMember), Nothing)
            If Not Object.Equals(_editValue, value) Then
                _editValue = value
                RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            End If
        End Sub
    End Class

    ''' <summary>A drop-down list of Properties.Items; EditValue is the chosen item, and stays when the items change.</summary>
    Public Class ComboBoxEdit
        Inherits ComboBox
        Private ReadOnly _properties As New RepositoryItemComboBox
        Private _editValue As Object
        Private _syncing As Boolean

        Public Sub New()
            _properties.Owner = Me
            DrawItems.Own(Me)
            AddHandler _properties.Changed, Sub()
                                                DropDownStyle = If(_properties.TextEditStyle = TextEditStyles.Standard, ComboBoxStyle.DropDown, ComboBoxStyle.DropDownList)
                                                MaxDropDownItems = Math.Max(1, Math.Min(100, _properties.DropDownRows))
                                                ShowEditValue()
                                            End Sub
        End Sub

        Public ReadOnly Property Properties As RepositoryItemComboBox
            Get
                Return _properties
            End Get
        End Property

        Private Sub ShowEditValue()
            _syncing = True
            Try
                If _editValue IsNot Nothing AndAlso Items.Contains(_editValue) Then
                    SelectedItem = _editValue
                ElseIf DropDownStyle = ComboBoxStyle.DropDown Then
                    Text = If(_editValue Is Nothing, "", _editValue.ToString)
                End If
            Finally
                _syncing = False
            End Try
        End Sub

        Public Property EditValue As Object
            Get
                Return _editValue
            End Get
            Set(ByVal value As Object)
                _editValue = value
                ShowEditValue()
            End Set
        End Property

        Protected Overrides Sub OnSelectedIndexChanged(ByVal e As EventArgs)
            If Not _syncing AndAlso SelectedIndex >= 0 Then _editValue = SelectedItem
            MyBase.OnSelectedIndexChanged(e)
        End Sub
    End Class

    ''' <summary>A row of radio buttons, one per Properties.Items entry.</summary>
    Public Class RadioGroup
        Inherits FlowLayoutPanel
        Private ReadOnly _properties As New RepositoryItemRadioGroup
        Private ReadOnly _buttons As New List(Of RadioButton)
        Private _selectedIndex As Integer = -1
        Private _pending As Object
        Private _quiet As Boolean
        Public Event SelectedIndexChanged As EventHandler

        Public Sub New()
            AddHandler _properties.Changed, AddressOf BuildButtons
        End Sub

        Public ReadOnly Property Properties As RepositoryItemRadioGroup
            Get
                Return _properties
            End Get
        End Property

        Private Sub BuildButtons(ByVal sender As Object, ByVal e As EventArgs)
            ' The buttons are rebuilt only when the number of items changes, so a change that
            ' keeps the count also keeps the old captions. DevExpress updates them.
            If _buttons.Count = _properties.Items.Count Then Return
            For Each b As RadioButton In _buttons
                Controls.Remove(b)
            Next
            _buttons.Clear()
            For i As Integer = 0 To _properties.Items.Count - 1
                Dim index As Integer = i
                Dim b As New RadioButton With {.Text = _properties.Items(i).Description, .AutoSize = True}
                AddHandler b.CheckedChanged, Sub()
                                                 If b.Checked Then SelectedIndex = index
                                             End Sub
                _buttons.Add(b)
                Controls.Add(b)
            Next
            ' The value the designer gave is applied without raising the event, as after EndInit.
            _quiet = True
            Try
                If _pending IsNot Nothing Then EditValue = _pending
            Finally
                _quiet = False
            End Try
        End Sub

        Public Property SelectedIndex As Integer
            Get
                Return _selectedIndex
            End Get
            Set(ByVal value As Integer)
                If value = _selectedIndex Then Return
                _selectedIndex = value
                For i As Integer = 0 To _buttons.Count - 1
                    _buttons(i).Checked = (i = value)
                Next
                If Not _quiet Then RaiseEvent SelectedIndexChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property EditValue As Object
            Get
                If _selectedIndex < 0 OrElse _selectedIndex >= _properties.Items.Count Then Return Nothing
                Return _properties.Items(_selectedIndex).Value
            End Get
            Set(ByVal value As Object)
                _pending = value
                For i As Integer = 0 To _properties.Items.Count - 1
                    If Object.Equals(_properties.Items(i).Value, value) Then
                        _pending = Nothing
                        SelectedIndex = i
                    End If
                Next
            End Set
        End Property
    End Class

    Public Class CheckEdit
        Inherits CheckBox
        Private ReadOnly _properties As New RepositoryItemCheckEdit

        Public Sub New()
            AddHandler _properties.Changed, Sub()
                                                Text = _properties.Caption
                                                AutoCheck = Not _properties.ReadOnly
                                            End Sub
        End Sub

        Public ReadOnly Property Properties As RepositoryItemCheckEdit
            Get
                Return _properties
            End Get
        End Property

        Public Property EditValue As Object
            Get
                ' The getter always returns a Boolean, never ValueChecked, ValueUnchecked or
                ' ValueGrayed as DevExpress does. The setter uses CBool, so a string such as "Y"
                ' throws here, where DevExpress would compare it with ValueChecked and
                ' ValueUnchecked.
                Return Checked
            End Get
            Set(ByVal value As Object)
                Checked = (value IsNot Nothing AndAlso Not IsDBNull(value) AndAlso CBool(value))
            End Set
        End Property
    End Class

    Public Class SimpleButton
        Inherits Button
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property LookAndFeel As New LookAndFeel.UserLookAndFeel
        ''' <summary>
        ''' SuperTip, Appearance and LookAndFeel are only stored, so no tip is shown, unlike
        ''' DevExpress.
        ''' </summary>
        Public Property SuperTip As SuperToolTip
    End Class

    ''' <summary>A label that sizes itself to its caption (Default, Horizontal), fits its height to the caption at its width (Vertical) or keeps its size (None).</summary>
    Public Class LabelControl
        Inherits Label
        Private _autoSizeMode As LabelAutoSizeMode
        Public ReadOnly Property Appearance As New AppearanceObject

        Public Sub New()
            AutoSize = True
        End Sub

        Public Property AutoSizeMode As LabelAutoSizeMode
            Get
                Return _autoSizeMode
            End Get
            Set(ByVal value As LabelAutoSizeMode)
                _autoSizeMode = value
                AutoSize = value = LabelAutoSizeMode.Default OrElse value = LabelAutoSizeMode.Horizontal
            End Set
        End Property

        Protected Overrides Sub SetBoundsCore(ByVal x As Integer, ByVal y As Integer, ByVal width As Integer, ByVal height As Integer, ByVal specified As BoundsSpecified)
            If _autoSizeMode = LabelAutoSizeMode.Vertical Then height = TextRenderer.MeasureText(Text, Font, New Size(width, 0), TextFormatFlags.WordBreak).Height
            MyBase.SetBoundsCore(x, y, width, height, specified)
        End Sub

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            MyBase.OnTextChanged(e)
            ' SetBoundsCore measures the height again.
            If _autoSizeMode = LabelAutoSizeMode.Vertical Then Height = 0
        End Sub
    End Class

    Public Class PanelControl
        Inherits Panel
        Implements ISupportInitialize
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property LookAndFeel As New LookAndFeel.UserLookAndFeel
        ''' <summary>
        ''' BorderStyle hides the Panel one and is only stored, as in ListBoxControl, so no value
        ''' draws a border. DevExpress draws the chosen style.
        ''' </summary>
        Public Shadows Property BorderStyle As BorderStyles
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class ListBoxControl
        Inherits ListBox
        Implements ISupportInitialize
        Public ReadOnly Property Appearance As New AppearanceObject
        Public Shadows Property BorderStyle As BorderStyles
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>A picture box; EditValue and Image are the same picture.</summary>
    Public Class PictureEdit
        Inherits PictureBox
        Private ReadOnly _properties As New RepositoryItemPictureEdit

        Public Sub New()
            AddHandler _properties.Changed, Sub()
                                                SizeMode = If(_properties.SizeMode = PictureSizeMode.Clip, PictureBoxSizeMode.Normal, If(_properties.SizeMode = PictureSizeMode.Zoom, PictureBoxSizeMode.Zoom, PictureBoxSizeMode.StretchImage))
                                            End Sub
        End Sub

        Public ReadOnly Property Properties As RepositoryItemPictureEdit
            Get
                Return _properties
            End Get
        End Property

        Public Property EditValue As Object
            Get
                Return Image
            End Get
            Set(ByVal value As Object)
                If TypeOf value Is Byte() Then
                    Image = Image.FromStream(New IO.MemoryStream(CType(value, Byte())))
                Else
                    Image = TryCast(value, Image)
                End If
            End Set
        End Property
    End Class

    ''' <summary>Two panels; Horizontal means side by side.</summary>
    Public Class SplitContainerControl
        Inherits SplitContainer
        Implements ISupportInitialize

        Public Property Horizontal As Boolean
            Get
                Return Orientation = Orientation.Vertical
            End Get
            Set(ByVal value As Boolean)
                Orientation = If(value, Orientation.Vertical, Orientation.Horizontal)
            End Set
        End Property

        Public Property SplitterPosition As Integer
            Get
                Return SplitterDistance
            End Get
            Set(ByVal value As Integer)
                Try
                    SplitterDistance = value
                Catch ex As Exception
                End Try
            End Set
        End Property

        ''' <summary>The designer adds a panel's controls before it sizes the panels: they are laid out, anchored to the panel's edges, once the panels have their size.</summary>
        Public Shadows Sub BeginInit() Implements ISupportInitialize.BeginInit
            Panel1.SuspendLayout()
            Panel2.SuspendLayout()
        End Sub
        Public Shadows Sub EndInit() Implements ISupportInitialize.EndInit
            For Each panel As SplitterPanel In {Panel1, Panel2}
                For Each c As Control In panel.Controls
                    ' Setting the anchor again measures the control's distances to the panel's edges now.
                    Dim anchor As AnchorStyles = c.Anchor
                    c.Anchor = AnchorStyles.None
                    c.Anchor = anchor
                Next
                panel.ResumeLayout()
            Next
        End Sub
    End Class
End Namespace
