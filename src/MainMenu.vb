' Acts as the application's MDI shell. On load it hides itself, applies a dark DevExpress skin and
' runs the server-selection dialog modally, and it ends the process unless the shared AuthenStatus
' flag is True once the dialog closes. After a successful login it shows itself, writes the user,
' database, server and product version into the status caption, and disables menu items according
' to the shared account flag and user group. Each menu click builds a fresh child form parented to
' this window. Many handlers also disable their own item, and two form classes serve two menu
' entries each through different FormMode strings.
Option Explicit On

Imports DevExpress.XtraBars
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Security.Cryptography



Public Class MainMenu
    ''' <summary>
    ''' Relative path, so it resolves against the current working directory rather than the
    ''' executable's folder.
    ''' </summary>
    Dim INIPATH As String = ".\CFG_MULTISERVER.INI"
    ''' <summary>
    ''' Field initializers run when MainMenu is constructed, so both forms exist before Load fires.
    ''' </summary>
    Dim FormSelectserver As New selectServerForm
    Dim FormLogin As New loginForm

    ''' <summary>
    ''' DevExpress component whose LookAndFeel sets the default skin for DevExpress controls;
    ''' MainMenu_Load assigns the skin name.
    ''' </summary>
    Private DefaultLookAndFeel1 As New DevExpress.LookAndFeel.DefaultLookAndFeel
    ''' <summary>
    ''' Only ever disables items, never enables them, so calling it again cannot undo an earlier
    ''' restriction. It reads the shared LoginAccountFlag and LoginUserGroup strings, which must
    ''' already reflect the logged-in user.
    ''' </summary>
    Private Sub SetPermission()
        'Check Login Account
        If LoginAccountFlag = "*" Then

        Else
            'Not Administrator
            If LoginUserGroup <> "50" Then
                ' Any account without the "*" flag outside group "50" loses this item; group "50"
                ' is the only group that keeps it.
                mnuAS001.Enabled = False
            End If
        End If

        ' This block runs whatever the account flag is, so group 60 loses these items even with
        ' flag "*". Example: flag "" with group "60" disables mnuAS001 in both blocks, which is
        ' harmless. Flag "" with group "70" disables only mnuAS001. Group "50" disables nothing.
        If LoginUserGroup = "60" Then '60
            'Not Administrator
            BarDepre.Enabled = False
            BarUtility.Enabled = False
            mnuA002.Enabled = False
            mnuAS001.Enabled = False
            mnuAS002.Enabled = False
            mnuAS003.Enabled = False
            mnuAS004.Enabled = False
            mnuAS005.Enabled = False
            mnuAS006.Enabled = False
            mnuAS007.Enabled = False
            mnuAS008.Enabled = False
            mnuAS009.Enabled = False
            mnuAS010.Enabled = False
            mnuASC01.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Order matters here: skin, then login dialog, then status caption, then permissions. Each
    ''' later step depends on the state the earlier one leaves.
    ''' </summary>
    Private Sub MainMenu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Icon = My.Resources.Icon

        Me.Hide()
        ' Set before the dialog opens so the dialog is drawn with the same skin as the main
        ' window.
        DefaultLookAndFeel1.LookAndFeel.SkinName = "Black"
        ' Called through the form's default instance rather than the FormSelectserver field.
        ' ShowDialog blocks until that dialog closes, and AuthenStatus is read only afterwards.
        selectServerForm.ShowDialog()

        ' End stops the process at once without raising FormClosing events, so a failed or
        ' cancelled login never shows the main window.
        If AuthenStatus = False Then
            End
        End If

        Me.Show()
        ' LoginUser, CFAccountDatabase and CFDataSource are not declared in this class. A Nothing
        ' value concatenates as an empty string, so the caption simply shows a blank part.
        BarInfo.Caption = "User ID : " & LoginUser & ", " & _
        "Database : " & CFAccountDatabase & ", " & _
        "Server : " & CFDataSource & ", " & _
        "Version : " & Application.ProductVersion

        ' Runs after login so it tests the logged-in user's group; calling it before the dialog
        ' would test values from before the login.
        SetPermission()


    End Sub

    'Main Program
    Private Sub mnuA001_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuA001.ItemClick
        ' Each click builds a new instance; disabling the item below keeps a second copy from
        ' being opened, and this class never re-enables it.
        Dim currentChildForm As New A001
        mnuA001.Enabled = False
        ' FormMode is set before Show because the child's Load event fires during the first Show
        ' call and can then see the mode.
        currentChildForm.FormMode = "A001"
        ' Assigning MdiParent requires this form to be an MDI container; WinForms throws if it is
        ' not.
        currentChildForm.MdiParent = Me
        currentChildForm.Show()
    End Sub

    Private Sub mnuA002_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuA002.ItemClick
        ' Same A001 class as the previous handler, so both menu entries open one form whose
        ' behaviour differs only by the FormMode string "A002".
        Dim currentChildForm As New A001
        mnuA002.Enabled = False
        currentChildForm.FormMode = "A002"
        currentChildForm.MdiParent = Me
        currentChildForm.Show()
    End Sub

    Private Sub mnuAS001_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuAS001.ItemClick
        Dim currentChildForm As New AS001
        mnuAS001.Enabled = False
        currentChildForm.MdiParent = Me
        currentChildForm.Show()
    End Sub

    Private Sub mnuAS002_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuAS002.ItemClick
        Dim currentChildForm As New AS002
        mnuAS002.Enabled = False
        currentChildForm.MdiParent = Me
        currentChildForm.Show()
    End Sub

    Private Sub mnuAS003_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuAS003.ItemClick
        Dim currentChildForm As New AS003
        mnuAS003.Enabled = False
        currentChildForm.MdiParent = Me
        currentChildForm.Show()
    End Sub

    Private Sub mnuAS004_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuAS004.ItemClick
        ' AS004 is also opened by mnuAS005, so the FormMode string is what tells the two uses
        ' apart.
        Dim currentChildForm As New AS004
        mnuAS004.Enabled = False
        currentChildForm.FormMode = "AS004"
        currentChildForm.MdiParent = Me
        currentChildForm.Show()
    End Sub

    Private Sub mnuAS005_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuAS005.ItemClick
        ' Second use of AS004, with FormMode "AS005"; disabling mnuAS005 does not stop mnuAS004
        ' from opening another AS004 instance.
        Dim currentChildForm As New AS004
        mnuAS005.Enabled = False
        currentChildForm.FormMode = "AS005"
        currentChildForm.MdiParent = Me
        currentChildForm.Show()
    End Sub

    Private Sub mnuAS006_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuAS006.ItemClick
        Dim currentChildForm As New AS006
        mnuAS006.Enabled = False
        currentChildForm.MdiParent = Me
        currentChildForm.Show()
    End Sub

    Private Sub mnuAS007_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuAS007.ItemClick
        Dim currentChildForm As New AS007
        mnuAS007.Enabled = False
        currentChildForm.MdiParent = Me
        currentChildForm.Show()
    End Sub

    Private Sub mnuAS008_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuAS008.ItemClick
        Dim currentChildForm As New AS008
        mnuAS008.Enabled = False
        currentChildForm.MdiParent = Me
        currentChildForm.Show()
    End Sub

    Private Sub mnuAS009_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuAS009.ItemClick
        Dim currentChildForm As New AS009
        mnuAS009.Enabled = False
        currentChildForm.MdiParent = Me
        currentChildForm.Show()
    End Sub

    Private Sub mnuAS010_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuAS010.ItemClick
        Dim currentChildForm As New AS010
        mnuAS010.Enabled = False
        currentChildForm.MdiParent = Me
        currentChildForm.Show()
    End Sub

    ''' <summary>
    ''' The DP handlers and mnuASC01 keep the same single-instance pattern: disable the item, parent
    ''' the form, then show it.
    ''' </summary>
    Private Sub mnuDP001_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuDP001.ItemClick
        Dim currentChildForm As New DP001
        mnuDP001.Enabled = False
        currentChildForm.MdiParent = Me
        currentChildForm.Show()
    End Sub

    Private Sub mnuDP002_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuDP002.ItemClick
        Dim currentChildForm As New DP002
        mnuDP002.Enabled = False
        currentChildForm.MdiParent = Me
        currentChildForm.Show()
    End Sub

    Private Sub mnuDP003_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuDP003.ItemClick
        Dim currentChildForm As New DP003
        mnuDP003.Enabled = False
        currentChildForm.MdiParent = Me
        currentChildForm.Show()
    End Sub

    Private Sub mnuDP004_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuDP004.ItemClick
        Dim currentChildForm As New DP004
        mnuDP004.Enabled = False
        currentChildForm.MdiParent = Me
        currentChildForm.Show()
    End Sub

    Private Sub mnuDP005_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuDP005.ItemClick
        Dim currentChildForm As New DP005
        mnuDP005.Enabled = False
        currentChildForm.MdiParent = Me
        currentChildForm.Show()
    End Sub

    Private Sub mnuASC01_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuASC01.ItemClick
        Dim currentChildForm As New ASC01
        mnuASC01.Enabled = False
        currentChildForm.MdiParent = Me
        currentChildForm.Show()
    End Sub

    ''' <summary>
    ''' From here on the handlers leave their items enabled, so repeated clicks open independent
    ''' extra instances of the same form.
    ''' </summary>
    Private Sub mnuASC02_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuASC02.ItemClick
        Dim currentChildForm As New ASC02
        currentChildForm.MdiParent = Me
        currentChildForm.Show()
    End Sub

    Private Sub mnuASC03_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuASC03.ItemClick
        Dim currentChildForm As New ASC03
        currentChildForm.MdiParent = Me
        currentChildForm.Show()
    End Sub

    Private Sub mnuASC04_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuASC04.ItemClick
        Dim currentChildForm As New ASC04
        currentChildForm.MdiParent = Me
        currentChildForm.Show()
    End Sub

    Private Sub mnuASC05_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuASC05.ItemClick
        Dim currentChildForm As New ASC05
        currentChildForm.MdiParent = Me
        currentChildForm.Show()
    End Sub

    Private Sub mnuASR01_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuASR01.ItemClick
        Dim currentChildForm As New ASR01
        currentChildForm.MdiParent = Me
        currentChildForm.Show()
    End Sub

    Private Sub mnuASR02_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuASR02.ItemClick
        Dim currentChildForm As New ASR02
        currentChildForm.MdiParent = Me
        currentChildForm.Show()
    End Sub

    Private Sub mnuASR03_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuASR03.ItemClick
        Dim currentChildForm As New ASR03
        currentChildForm.MdiParent = Me
        currentChildForm.Show()
    End Sub

    Private Sub mnuASR04_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuASR04.ItemClick
        Dim currentChildForm As New ASR04
        currentChildForm.MdiParent = Me
        currentChildForm.Show()
    End Sub

    Private Sub mnuASR05_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuASR05.ItemClick
        Dim currentChildForm As New ASR05
        currentChildForm.MdiParent = Me
        currentChildForm.Show()
    End Sub

    Private Sub mnuDSR01_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuDSR01.ItemClick
        Dim currentChildForm As New DSR01
        currentChildForm.MdiParent = Me
        currentChildForm.Show()
    End Sub

    Private Sub mnuDSR02_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuDSR02.ItemClick
        Dim currentChildForm As New DSR02
        currentChildForm.MdiParent = Me
        currentChildForm.Show()
    End Sub

    Private Sub mnuDSR03_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuDSR03.ItemClick
        Dim currentChildForm As New DSR03
        currentChildForm.MdiParent = Me
        currentChildForm.Show()
    End Sub

    Private Sub mnuDSR04_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuDSR04.ItemClick
        Dim currentChildForm As New DSR04
        currentChildForm.MdiParent = Me
        currentChildForm.Show()
    End Sub

    Private Sub mnuRSR01_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuRSR01.ItemClick
        Dim currentChildForm As New RSR01
        currentChildForm.MdiParent = Me
        currentChildForm.Show()
    End Sub

    ''' <summary>
    ''' End terminates the process immediately; open child forms get no FormClosing event, so any
    ''' unsaved edits in them are dropped.
    ''' </summary>
    Private Sub mnuExit_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuExit.ItemClick
        End
    End Sub

    Private Sub mnuHelp_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuHelp.ItemClick
        Try
            ' The relative file name resolves against the working directory and opens through the
            ' shell's file association, so it needs an installed PDF viewer.
            System.Diagnostics.Process.Start("USER_MANUAL.pdf")
        Catch ex As Exception
            ' A missing file or missing association raises an exception. Catching it shows the
            ' message instead of ending the program.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Follows the later pattern without disabling the menu item, so each click adds another SP001
    ''' window.
    ''' </summary>
    Private Sub mnuSP001_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuSP001.ItemClick
        Dim currentChildForm As New SP001
        currentChildForm.MdiParent = Me
        currentChildForm.Show()
    End Sub


End Class
