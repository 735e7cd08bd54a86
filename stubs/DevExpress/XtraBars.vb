' Stand-in for DevExpress XtraBars and XtraTabbedMdi (DevExpress can't be had here): the bar
' manager builds a MenuStrip from its main-menu bar and a StatusStrip from its status bar.
Imports System.ComponentModel

Namespace DevExpress.XtraBars
    Public Enum BarDockStyle
        None
        Left
        Top
        Right
        Bottom
    End Enum
    Public Enum BarCanDockStyle
        Bottom = 8
    End Enum
    Public Enum BarItemLinkAlignment
        [Default]
        Left
        Right
    End Enum
    Public Enum BarItemVisibility
        Always
        Never
        OnlyInCustomizing
        OnlyInRuntime
    End Enum

    Public Class ItemClickEventArgs
        Inherits EventArgs
    End Class
    Public Delegate Sub ItemClickEventHandler(ByVal sender As Object, ByVal e As ItemClickEventArgs)

    Public Class LinkPersistInfo
        Public Sub New(ByVal item As BarItem)
            Me.New(item, False)
        End Sub
        Public Sub New(ByVal item As BarItem, ByVal beginGroup As Boolean)
            Me.Item = item
            Me.BeginGroup = beginGroup
        End Sub
        Friend ReadOnly Item As BarItem
        Friend ReadOnly BeginGroup As Boolean
    End Class

    Public Class LinksInfo
        Inherits List(Of LinkPersistInfo)
    End Class

    ''' <summary>A menu or status bar entry, shown through the ToolStripItem it makes.</summary>
    Public MustInherit Class BarItem
        Inherits Component
        Private _caption As String = ""
        Private _enabled As Boolean = True
        Private _visibility As BarItemVisibility = BarItemVisibility.Always
        Protected _tsItem As ToolStripItem

        Public Property Name As String = ""
        Public Property Id As Integer
        Public Event ItemClick As ItemClickEventHandler

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(ByVal value As String)
                _caption = value
                If _tsItem IsNot Nothing Then _tsItem.Text = value
            End Set
        End Property

        Public Property Enabled As Boolean
            Get
                Return _enabled
            End Get
            Set(ByVal value As Boolean)
                _enabled = value
                If _tsItem IsNot Nothing Then _tsItem.Enabled = value
            End Set
        End Property

        Public Property Visibility As BarItemVisibility
            Get
                Return _visibility
            End Get
            Set(ByVal value As BarItemVisibility)
                _visibility = value
                If _tsItem IsNot Nothing Then _tsItem.Visible = IsShown()
            End Set
        End Property

        Private Function IsShown() As Boolean
            Return _visibility = BarItemVisibility.Always OrElse _visibility = BarItemVisibility.OnlyInRuntime
        End Function

        Protected MustOverride Function CreateToolStripItem() As ToolStripItem

        Friend Function GetToolStripItem() As ToolStripItem
            If _tsItem Is Nothing Then
                _tsItem = CreateToolStripItem()
                _tsItem.Name = Name
                _tsItem.Text = _caption
                _tsItem.Enabled = _enabled
                _tsItem.Visible = IsShown()
                AddHandler _tsItem.Click, Sub() OnItemClick()
            End If
            Return _tsItem
        End Function

        Protected Sub OnItemClick()
            RaiseEvent ItemClick(Me, New ItemClickEventArgs)
        End Sub
    End Class

    Public Class BarButtonItem
        Inherits BarItem
        Protected Overrides Function CreateToolStripItem() As ToolStripItem
            Return New ToolStripMenuItem
        End Function
    End Class

    Public Class BarSubItem
        Inherits BarItem
        Public ReadOnly Property LinksPersistInfo As New LinksInfo
        Protected Overrides Function CreateToolStripItem() As ToolStripItem
            Dim menu As New ToolStripMenuItem
            Bar.AddLinks(menu.DropDownItems, LinksPersistInfo)
            Return menu
        End Function
    End Class

    Public Class BarStaticItem
        Inherits BarItem
        Public Property TextAlignment As StringAlignment
        Protected Overrides Function CreateToolStripItem() As ToolStripItem
            Return New ToolStripStatusLabel With {.TextAlign = ContentAlignment.MiddleLeft}
        End Function
    End Class

    ''' <summary>Lists the open MDI children of the form; choosing one activates it.</summary>
    Public Class BarMdiChildrenListItem
        Inherits BarItem
        Public Property Alignment As BarItemLinkAlignment
        Protected Overrides Function CreateToolStripItem() As ToolStripItem
            Dim menu As New ToolStripMenuItem
            If Alignment = BarItemLinkAlignment.Right Then menu.Alignment = ToolStripItemAlignment.Right
            Return menu
        End Function
    End Class

    Public Class BarOptions
        Public Property MultiLine As Boolean
        Public Property UseWholeRow As Boolean
        Public Property AllowQuickCustomization As Boolean = True
        Public Property DisableCustomization As Boolean
        Public Property DrawDragBorder As Boolean = True
    End Class

    Public Class Bar
        Public Property BarName As String = ""
        Public Property Text As String = ""
        Public Property DockCol As Integer
        Public Property DockRow As Integer
        Public Property DockStyle As BarDockStyle
        Public Property CanDockStyle As BarCanDockStyle
        Public ReadOnly Property OptionsBar As New BarOptions
        Public ReadOnly Property LinksPersistInfo As New LinksInfo

        Friend Shared Sub AddLinks(ByVal target As ToolStripItemCollection, ByVal links As LinksInfo)
            For Each link As LinkPersistInfo In links
                If link.BeginGroup AndAlso target.Count > 0 Then target.Add(New ToolStripSeparator)
                target.Add(link.Item.GetToolStripItem())
            Next
        End Sub
    End Class

    ''' <summary>A docking place of the bar manager; the strips dock themselves, so it stays empty.</summary>
    Public Class BarDockControl
        Inherits Control
        Public Sub New()
            Size = New Size(0, 0)
        End Sub
    End Class

    Public Class BarManager
        Inherits Component
        Implements ISupportInitialize

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub
        Public Property Form As Control
        Public Property MainMenu As Bar
        Public Property StatusBar As Bar
        Public Property MaxItemId As Integer
        Public ReadOnly Property Bars As New List(Of Bar)
        Public ReadOnly Property Items As New List(Of BarItem)
        Public ReadOnly Property DockControls As New List(Of BarDockControl)

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Dim host As Form = TryCast(Form, Form)
            If host Is Nothing Then Return
            ' Mono leaves a form disabled when a modal dialog ran while it was hidden (MainMenu's
            ' server and login dialogs); Windows enables it again once the dialog ends.
            AddHandler host.VisibleChanged, Sub() If host.Visible AndAlso Not host.Modal Then host.Enabled = True
            If StatusBar IsNot Nothing Then
                Dim status As New StatusStrip
                Bar.AddLinks(status.Items, StatusBar.LinksPersistInfo)
                host.Controls.Add(status)
            End If
            If MainMenu IsNot Nothing Then
                Dim strip As New MenuStrip
                Bar.AddLinks(strip.Items, MainMenu.LinksPersistInfo)
                For Each item As BarItem In Items
                    If TypeOf item Is BarMdiChildrenListItem Then strip.MdiWindowListItem = CType(item.GetToolStripItem(), ToolStripMenuItem)
                Next
                host.Controls.Add(strip)
                host.MainMenuStrip = strip
            End If
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraTabbedMdi
    ''' <summary>The MDI children show as ordinary MDI windows of MdiParent.</summary>
    Public Class XtraTabbedMdiManager
        Inherits Component
        Implements ISupportInitialize
        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub
        Public Property MdiParent As Form
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
