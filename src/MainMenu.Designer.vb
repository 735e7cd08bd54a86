<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainMenu
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainMenu))
        Me.Bar2 = New DevExpress.XtraBars.Bar
        Me.Bar1 = New DevExpress.XtraBars.Bar
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar4 = New DevExpress.XtraBars.Bar
        Me.BarMain = New DevExpress.XtraBars.BarSubItem
        Me.mnuA001 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuA002 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuAS001 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuAS002 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuAS003 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuAS004 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuAS005 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuAS006 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuAS009 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuAS010 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuAS007 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuAS008 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuExit = New DevExpress.XtraBars.BarButtonItem
        Me.BarDepre = New DevExpress.XtraBars.BarSubItem
        Me.mnuDP001 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuDP002 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuDP003 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuDP004 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuDP005 = New DevExpress.XtraBars.BarButtonItem
        Me.BarCheck = New DevExpress.XtraBars.BarSubItem
        Me.mnuASC01 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuASC02 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuASC03 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuASC04 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuASC05 = New DevExpress.XtraBars.BarButtonItem
        Me.BarReport = New DevExpress.XtraBars.BarSubItem
        Me.BarSubItem5 = New DevExpress.XtraBars.BarSubItem
        Me.mnuASR01 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuASR02 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuASR03 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuASR05 = New DevExpress.XtraBars.BarButtonItem
        Me.BarSubItem6 = New DevExpress.XtraBars.BarSubItem
        Me.mnuDSR01 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuDSR02 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuDSR03 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuDSR04 = New DevExpress.XtraBars.BarButtonItem
        Me.BarSubItem7 = New DevExpress.XtraBars.BarSubItem
        Me.mnuRSR01 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuASR04 = New DevExpress.XtraBars.BarButtonItem
        Me.BarUtility = New DevExpress.XtraBars.BarSubItem
        Me.mnuSP001 = New DevExpress.XtraBars.BarButtonItem
        Me.BarMdiChildrenListItem1 = New DevExpress.XtraBars.BarMdiChildrenListItem
        Me.mnuHelp = New DevExpress.XtraBars.BarButtonItem
        Me.Bar5 = New DevExpress.XtraBars.Bar
        Me.BarInfo = New DevExpress.XtraBars.BarStaticItem
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem
        Me.imgColSmall = New DevExpress.Utils.ImageCollection(Me.components)
        Me.XtraTabbedMdiManager1 = New DevExpress.XtraTabbedMdi.XtraTabbedMdiManager(Me.components)
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgColSmall, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabbedMdiManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Bar2
        '
        Me.Bar2.BarName = "Custom 3"
        Me.Bar2.DockCol = 0
        Me.Bar2.DockRow = 0
        Me.Bar2.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar2.OptionsBar.MultiLine = True
        Me.Bar2.OptionsBar.UseWholeRow = True
        Me.Bar2.Text = "Custom 3"
        '
        'Bar1
        '
        Me.Bar1.BarName = "Custom 3"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.OptionsBar.MultiLine = True
        Me.Bar1.OptionsBar.UseWholeRow = True
        Me.Bar1.Text = "Custom 3"
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar4, Me.Bar5})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarMain, Me.mnuA001, Me.BarInfo, Me.mnuA002, Me.BarDepre, Me.mnuDP001, Me.mnuDP002, Me.mnuAS001, Me.mnuAS002, Me.mnuDP003, Me.mnuAS003, Me.BarCheck, Me.mnuASC01, Me.mnuASC02, Me.mnuASC03, Me.mnuASC04, Me.mnuASC05, Me.BarReport, Me.BarSubItem5, Me.BarSubItem6, Me.mnuASR01, Me.BarButtonItem1, Me.BarSubItem7, Me.mnuASR02, Me.mnuASR03, Me.mnuDSR01, Me.mnuDSR02, Me.mnuDSR03, Me.mnuDSR04, Me.mnuRSR01, Me.mnuAS004, Me.mnuAS005, Me.mnuDP004, Me.mnuExit, Me.BarMdiChildrenListItem1, Me.mnuASR04, Me.mnuHelp, Me.mnuASR05, Me.mnuAS006, Me.BarUtility, Me.mnuSP001, Me.mnuAS009, Me.mnuDP005, Me.mnuAS010})
        Me.BarManager1.MainMenu = Me.Bar4
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.mnuAS007, Me.mnuAS008})
        Me.BarManager1.MaxItemId = 44
        Me.BarManager1.StatusBar = Me.Bar5
        '
        'Bar4
        '
        Me.Bar4.BarName = "Custom 3"
        Me.Bar4.DockCol = 0
        Me.Bar4.DockRow = 0
        Me.Bar4.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar4.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarMain), New DevExpress.XtraBars.LinkPersistInfo(Me.BarDepre), New DevExpress.XtraBars.LinkPersistInfo(Me.BarCheck), New DevExpress.XtraBars.LinkPersistInfo(Me.BarReport), New DevExpress.XtraBars.LinkPersistInfo(Me.BarUtility), New DevExpress.XtraBars.LinkPersistInfo(Me.BarMdiChildrenListItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuHelp)})
        Me.Bar4.OptionsBar.AllowQuickCustomization = False
        Me.Bar4.OptionsBar.DisableCustomization = True
        Me.Bar4.OptionsBar.MultiLine = True
        Me.Bar4.OptionsBar.UseWholeRow = True
        Me.Bar4.Text = "Custom 3"
        '
        'BarMain
        '
        Me.BarMain.Caption = "Main Program"
        Me.BarMain.Id = 0
        Me.BarMain.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuA001), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuA002), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuAS001, True), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuAS002), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuAS003), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuAS004), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuAS005), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuAS006), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuAS007), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuAS008), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuAS009), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuAS010), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuExit, True)})
        Me.BarMain.Name = "BarMain"
        '
        'mnuA001
        '
        Me.mnuA001.Caption = "A001 Fixed Asset Manager"
        Me.mnuA001.Id = 1
        Me.mnuA001.Name = "mnuA001"
        '
        'mnuA002
        '
        Me.mnuA002.Caption = "A002 Consumable Manager"
        Me.mnuA002.Id = 3
        Me.mnuA002.Name = "mnuA002"
        '
        'mnuAS001
        '
        Me.mnuAS001.Caption = "AS001 Asset Group Reference"
        Me.mnuAS001.Id = 7
        Me.mnuAS001.Name = "mnuAS001"
        '
        'mnuAS002
        '
        Me.mnuAS002.Caption = "AS002 Asset Transfer Out"
        Me.mnuAS002.Id = 8
        Me.mnuAS002.Name = "mnuAS002"
        '
        'mnuAS003
        '
        Me.mnuAS003.Caption = "AS003 Asset Transfer In"
        Me.mnuAS003.Id = 10
        Me.mnuAS003.Name = "mnuAS003"
        '
        'mnuAS004
        '
        Me.mnuAS004.Caption = "AS004 Destroy/Sold Fixed Asset Manager"
        Me.mnuAS004.Id = 30
        Me.mnuAS004.Name = "mnuAS004"
        '
        'mnuAS005
        '
        Me.mnuAS005.Caption = "AS005 Destroy/Sold Consumable Manager"
        Me.mnuAS005.Id = 31
        Me.mnuAS005.Name = "mnuAS005"
        '
        'mnuAS006
        '
        Me.mnuAS006.Caption = "AS006 Change Asset Type"
        Me.mnuAS006.Id = 38
        Me.mnuAS006.Name = "mnuAS006"
        '
        'mnuAS009
        '
        Me.mnuAS009.Caption = "AS009 Asset Location Reference"
        Me.mnuAS009.Id = 41
        Me.mnuAS009.Name = "mnuAS009"
        '
        'mnuAS010
        '
        Me.mnuAS010.Caption = "AS010 Asset Department Reference"
        Me.mnuAS010.Id = 43
        Me.mnuAS010.Name = "mnuAS010"
        '
        'mnuAS007
        '
        Me.mnuAS007.Caption = "AS007 Import Asset From Purchase"
        Me.mnuAS007.Id = 44
        Me.mnuAS007.Name = "mnuAS007"
        '
        'mnuAS008
        '
        Me.mnuAS008.Caption = "AS008 Display in Report or Not Display in Report"
        Me.mnuAS008.Id = 45
        Me.mnuAS008.Name = "mnuAS008"
        '
        'mnuExit
        '
        Me.mnuExit.Caption = "Exit"
        Me.mnuExit.Id = 33
        Me.mnuExit.Name = "mnuExit"
        '
        'BarDepre
        '
        Me.BarDepre.Caption = "Depreciation"
        Me.BarDepre.Id = 4
        Me.BarDepre.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuDP001), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuDP002), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuDP003), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuDP004), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuDP005)})
        Me.BarDepre.Name = "BarDepre"
        '
        'mnuDP001
        '
        Me.mnuDP001.Caption = "DP001 Check Asset Details before Depre Process"
        Me.mnuDP001.Id = 5
        Me.mnuDP001.Name = "mnuDP001"
        '
        'mnuDP002
        '
        Me.mnuDP002.Caption = "DP002 Depreciation Process"
        Me.mnuDP002.Id = 6
        Me.mnuDP002.Name = "mnuDP002"
        '
        'mnuDP003
        '
        Me.mnuDP003.Caption = "DP003 Edit depreciation after month process"
        Me.mnuDP003.Id = 9
        Me.mnuDP003.Name = "mnuDP003"
        '
        'mnuDP004
        '
        Me.mnuDP004.Caption = "DP004 Depreciation Forward Process"
        Me.mnuDP004.Id = 32
        Me.mnuDP004.Name = "mnuDP004"
        '
        'mnuDP005
        '
        Me.mnuDP005.Caption = "DP005 Lock Depreciation Process Month-Year"
        Me.mnuDP005.Id = 42
        Me.mnuDP005.Name = "mnuDP005"
        '
        'BarCheck
        '
        Me.BarCheck.Caption = "Asset Check"
        Me.BarCheck.Id = 11
        Me.BarCheck.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuASC01), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuASC02), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuASC03), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuASC04), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuASC05)})
        Me.BarCheck.Name = "BarCheck"
        '
        'mnuASC01
        '
        Me.mnuASC01.Caption = "ASC01 Asset Checking"
        Me.mnuASC01.Id = 12
        Me.mnuASC01.Name = "mnuASC01"
        '
        'mnuASC02
        '
        Me.mnuASC02.Caption = "ASC02 Asset Lost Report"
        Me.mnuASC02.Id = 13
        Me.mnuASC02.Name = "mnuASC02"
        '
        'mnuASC03
        '
        Me.mnuASC03.Caption = "ASC03 Asset Over Report"
        Me.mnuASC03.Id = 14
        Me.mnuASC03.Name = "mnuASC03"
        '
        'mnuASC04
        '
        Me.mnuASC04.Caption = "ASC04 Asset Wrong Department Report"
        Me.mnuASC04.Id = 15
        Me.mnuASC04.Name = "mnuASC04"
        '
        'mnuASC05
        '
        Me.mnuASC05.Caption = "ASC05 Asset List Report"
        Me.mnuASC05.Id = 16
        Me.mnuASC05.Name = "mnuASC05"
        '
        'BarReport
        '
        Me.BarReport.Caption = "Report"
        Me.BarReport.Id = 17
        Me.BarReport.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem5), New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem6), New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem7), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuASR04)})
        Me.BarReport.Name = "BarReport"
        '
        'BarSubItem5
        '
        Me.BarSubItem5.Caption = "Asset Report"
        Me.BarSubItem5.Id = 18
        Me.BarSubItem5.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuASR01), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuASR02), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuASR03), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuASR05)})
        Me.BarSubItem5.Name = "BarSubItem5"
        '
        'mnuASR01
        '
        Me.mnuASR01.Caption = "ASR01 Asset List Report"
        Me.mnuASR01.Id = 20
        Me.mnuASR01.Name = "mnuASR01"
        '
        'mnuASR02
        '
        Me.mnuASR02.Caption = "ASR02 Asset List Report With Status"
        Me.mnuASR02.Id = 23
        Me.mnuASR02.Name = "mnuASR02"
        '
        'mnuASR03
        '
        Me.mnuASR03.Caption = "ASR03 Asset All Branch"
        Me.mnuASR03.Id = 24
        Me.mnuASR03.Name = "mnuASR03"
        Me.mnuASR03.Visibility = DevExpress.XtraBars.BarItemVisibility.OnlyInCustomizing
        '
        'mnuASR05
        '
        Me.mnuASR05.Caption = "ASR05 Asset Old Code VS Asset New Code"
        Me.mnuASR05.Id = 37
        Me.mnuASR05.Name = "mnuASR05"
        Me.mnuASR05.Visibility = DevExpress.XtraBars.BarItemVisibility.OnlyInCustomizing
        '
        'BarSubItem6
        '
        Me.BarSubItem6.Caption = "Depreciation Report"
        Me.BarSubItem6.Id = 19
        Me.BarSubItem6.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuDSR01), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuDSR02), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuDSR03), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuDSR04)})
        Me.BarSubItem6.Name = "BarSubItem6"
        '
        'mnuDSR01
        '
        Me.mnuDSR01.Caption = "DSR01 Depreciation Report By Month"
        Me.mnuDSR01.Id = 25
        Me.mnuDSR01.Name = "mnuDSR01"
        '
        'mnuDSR02
        '
        Me.mnuDSR02.Caption = "DSR02 Depreciation Report By Year"
        Me.mnuDSR02.Id = 26
        Me.mnuDSR02.Name = "mnuDSR02"
        '
        'mnuDSR03
        '
        Me.mnuDSR03.Caption = "DSR03 Depreciation Schedule Report"
        Me.mnuDSR03.Id = 27
        Me.mnuDSR03.Name = "mnuDSR03"
        '
        'mnuDSR04
        '
        Me.mnuDSR04.Caption = "DSR04 Forcast Depreciation Report"
        Me.mnuDSR04.Id = 28
        Me.mnuDSR04.Name = "mnuDSR04"
        '
        'BarSubItem7
        '
        Me.BarSubItem7.Caption = "Reference Report"
        Me.BarSubItem7.Id = 22
        Me.BarSubItem7.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuRSR01)})
        Me.BarSubItem7.Name = "BarSubItem7"
        '
        'mnuRSR01
        '
        Me.mnuRSR01.Caption = "RSR01 Asset Group Report"
        Me.mnuRSR01.Id = 29
        Me.mnuRSR01.Name = "mnuRSR01"
        '
        'mnuASR04
        '
        Me.mnuASR04.Caption = "Print Asset Label"
        Me.mnuASR04.Id = 35
        Me.mnuASR04.Name = "mnuASR04"
        '
        'BarUtility
        '
        Me.BarUtility.Caption = "Utility"
        Me.BarUtility.Id = 39
        Me.BarUtility.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSP001)})
        Me.BarUtility.Name = "BarUtility"
        '
        'mnuSP001
        '
        Me.mnuSP001.Caption = "SP001 Change Asset's Department"
        Me.mnuSP001.Id = 40
        Me.mnuSP001.Name = "mnuSP001"
        '
        'BarMdiChildrenListItem1
        '
        Me.BarMdiChildrenListItem1.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.BarMdiChildrenListItem1.Caption = "Windows"
        Me.BarMdiChildrenListItem1.Id = 34
        Me.BarMdiChildrenListItem1.Name = "BarMdiChildrenListItem1"
        '
        'mnuHelp
        '
        Me.mnuHelp.Caption = "Help"
        Me.mnuHelp.Id = 36
        Me.mnuHelp.Name = "mnuHelp"
        '
        'Bar5
        '
        Me.Bar5.BarName = "Custom 4"
        Me.Bar5.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.Bar5.DockCol = 0
        Me.Bar5.DockRow = 0
        Me.Bar5.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.Bar5.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarInfo)})
        Me.Bar5.OptionsBar.AllowQuickCustomization = False
        Me.Bar5.OptionsBar.DrawDragBorder = False
        Me.Bar5.OptionsBar.UseWholeRow = True
        Me.Bar5.Text = "Custom 4"
        '
        'BarInfo
        '
        Me.BarInfo.Caption = "Info"
        Me.BarInfo.Id = 2
        Me.BarInfo.Name = "BarInfo"
        Me.BarInfo.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "Reference Report"
        Me.BarButtonItem1.Id = 21
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'imgColSmall
        '
        Me.imgColSmall.ImageStream = CType(resources.GetObject("imgColSmall.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        '
        'XtraTabbedMdiManager1
        '
        Me.XtraTabbedMdiManager1.MdiParent = Me
        '
        'MainMenu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(856, 583)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.IsMdiContainer = True
        Me.Name = "MainMenu"
        Me.Text = "BraroVio"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgColSmall, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabbedMdiManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Bar2 As DevExpress.XtraBars.Bar
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar4 As DevExpress.XtraBars.Bar
    Friend WithEvents Bar5 As DevExpress.XtraBars.Bar
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarMain As DevExpress.XtraBars.BarSubItem
    Friend WithEvents mnuA001 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarInfo As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents mnuA002 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarDepre As DevExpress.XtraBars.BarSubItem
    Friend WithEvents mnuDP001 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuDP002 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuAS001 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuAS002 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuDP003 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuAS003 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarCheck As DevExpress.XtraBars.BarSubItem
    Friend WithEvents mnuASC01 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuASC02 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuASC03 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuASC04 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuASC05 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarReport As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarSubItem5 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents mnuASR01 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem6 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarSubItem7 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuASR02 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuASR03 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuDSR01 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuDSR02 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuDSR03 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuDSR04 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuRSR01 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuAS004 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuAS005 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuDP004 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuExit As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarMdiChildrenListItem1 As DevExpress.XtraBars.BarMdiChildrenListItem
    Friend WithEvents mnuASR04 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents imgColSmall As DevExpress.Utils.ImageCollection
    Friend WithEvents XtraTabbedMdiManager1 As DevExpress.XtraTabbedMdi.XtraTabbedMdiManager
    Friend WithEvents mnuHelp As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuASR05 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuAS006 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarUtility As DevExpress.XtraBars.BarSubItem
    Friend WithEvents mnuSP001 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuAS009 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuDP005 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuAS010 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuAS007 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuAS008 As DevExpress.XtraBars.BarButtonItem
End Class
