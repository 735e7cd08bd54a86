<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SearchAssetGroup
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject
        Me.PopupContainerControl1 = New DevExpress.XtraEditors.PopupContainerControl
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl
        Me.DataSet1 = New System.Data.DataSet
        Me.DataTable1 = New System.Data.DataTable
        Me.DataColumn1 = New System.Data.DataColumn
        Me.DataColumn2 = New System.Data.DataColumn
        Me.DataColumn3 = New System.Data.DataColumn
        Me.DataColumn4 = New System.Data.DataColumn
        Me.DataColumn5 = New System.Data.DataColumn
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colASSET_TYPE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colASSET_GROUP = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colASSET_GROUP_DESC = New DevExpress.XtraGrid.Columns.GridColumn
        Me.BtnSearch = New DevExpress.XtraEditors.SimpleButton
        Me.CboAssetType = New DevExpress.XtraEditors.ComboBoxEdit
        Me.TbxPurchaseCode = New DevExpress.XtraEditors.TextEdit
        Me.TbxAssetGroupDesc = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.TbxModel = New DevExpress.XtraEditors.TextEdit
        Me.TbxAssetGroup = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.BtnSearchAssetGroup = New DevExpress.XtraEditors.PopupContainerEdit
        Me.colMODEL = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPURCHASE_CODE = New DevExpress.XtraGrid.Columns.GridColumn
        CType(Me.PopupContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PopupContainerControl1.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CboAssetType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPurchaseCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxAssetGroupDesc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxModel.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxAssetGroup.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnSearchAssetGroup.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PopupContainerControl1
        '
        Me.PopupContainerControl1.Controls.Add(Me.GridControl1)
        Me.PopupContainerControl1.Controls.Add(Me.BtnSearch)
        Me.PopupContainerControl1.Controls.Add(Me.CboAssetType)
        Me.PopupContainerControl1.Controls.Add(Me.TbxPurchaseCode)
        Me.PopupContainerControl1.Controls.Add(Me.TbxAssetGroupDesc)
        Me.PopupContainerControl1.Controls.Add(Me.LabelControl5)
        Me.PopupContainerControl1.Controls.Add(Me.LabelControl2)
        Me.PopupContainerControl1.Controls.Add(Me.TbxModel)
        Me.PopupContainerControl1.Controls.Add(Me.TbxAssetGroup)
        Me.PopupContainerControl1.Controls.Add(Me.LabelControl4)
        Me.PopupContainerControl1.Controls.Add(Me.LabelControl3)
        Me.PopupContainerControl1.Controls.Add(Me.LabelControl1)
        Me.PopupContainerControl1.Location = New System.Drawing.Point(3, 32)
        Me.PopupContainerControl1.Name = "PopupContainerControl1"
        Me.PopupContainerControl1.Size = New System.Drawing.Size(578, 254)
        Me.PopupContainerControl1.TabIndex = 123
        Me.PopupContainerControl1.Text = "PopupContainerControl1"
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GridControl1.DataMember = "Table1"
        Me.GridControl1.DataSource = Me.DataSet1
        '
        'GridControl1.EmbeddedNavigator
        '
        Me.GridControl1.EmbeddedNavigator.Name = ""
        Me.GridControl1.Location = New System.Drawing.Point(3, 49)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(572, 202)
        Me.GridControl1.TabIndex = 4
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "NewDataSet"
        Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.DataTable1})
        '
        'DataTable1
        '
        Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5})
        Me.DataTable1.TableName = "Table1"
        '
        'DataColumn1
        '
        Me.DataColumn1.ColumnName = "ASSET_GROUP"
        '
        'DataColumn2
        '
        Me.DataColumn2.ColumnName = "ASSET_GROUP_DESC"
        '
        'DataColumn3
        '
        Me.DataColumn3.ColumnName = "ASSET_TYPE"
        '
        'DataColumn4
        '
        Me.DataColumn4.ColumnName = "MODEL"
        '
        'DataColumn5
        '
        Me.DataColumn5.ColumnName = "PURCHASE_CODE"
        '
        'GridView1
        '
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colASSET_TYPE, Me.colASSET_GROUP, Me.colASSET_GROUP_DESC, Me.colMODEL, Me.colPURCHASE_CODE})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowIndicator = False
        '
        'colASSET_TYPE
        '
        Me.colASSET_TYPE.Caption = "ประเภททรัพย์สิน"
        Me.colASSET_TYPE.FieldName = "ASSET_TYPE"
        Me.colASSET_TYPE.Name = "colASSET_TYPE"
        Me.colASSET_TYPE.Visible = True
        Me.colASSET_TYPE.VisibleIndex = 0
        Me.colASSET_TYPE.Width = 118
        '
        'colASSET_GROUP
        '
        Me.colASSET_GROUP.Caption = "หมวดทรัพย์สิน"
        Me.colASSET_GROUP.FieldName = "ASSET_GROUP"
        Me.colASSET_GROUP.Name = "colASSET_GROUP"
        Me.colASSET_GROUP.Visible = True
        Me.colASSET_GROUP.VisibleIndex = 1
        Me.colASSET_GROUP.Width = 108
        '
        'colASSET_GROUP_DESC
        '
        Me.colASSET_GROUP_DESC.Caption = "ชื่อหมวดทรัพย์สิน"
        Me.colASSET_GROUP_DESC.FieldName = "ASSET_GROUP_DESC"
        Me.colASSET_GROUP_DESC.Name = "colASSET_GROUP_DESC"
        Me.colASSET_GROUP_DESC.Visible = True
        Me.colASSET_GROUP_DESC.VisibleIndex = 2
        Me.colASSET_GROUP_DESC.Width = 126
        '
        'BtnSearch
        '
        Me.BtnSearch.Image = My.Resources.Resources.viewmag20
        Me.BtnSearch.Location = New System.Drawing.Point(474, 3)
        Me.BtnSearch.Name = "BtnSearch"
        Me.BtnSearch.Size = New System.Drawing.Size(54, 43)
        Me.BtnSearch.TabIndex = 3
        '
        'CboAssetType
        '
        Me.CboAssetType.EditValue = ""
        Me.CboAssetType.Location = New System.Drawing.Point(45, 3)
        Me.CboAssetType.Name = "CboAssetType"
        Me.CboAssetType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CboAssetType.Properties.Items.AddRange(New Object() {"", "1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.CboAssetType.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CboAssetType.Size = New System.Drawing.Size(71, 20)
        Me.CboAssetType.TabIndex = 0
        '
        'TbxPurchaseCode
        '
        Me.TbxPurchaseCode.Location = New System.Drawing.Point(368, 25)
        Me.TbxPurchaseCode.Name = "TbxPurchaseCode"
        Me.TbxPurchaseCode.Size = New System.Drawing.Size(100, 20)
        Me.TbxPurchaseCode.TabIndex = 2
        '
        'TbxAssetGroupDesc
        '
        Me.TbxAssetGroupDesc.Location = New System.Drawing.Point(368, 3)
        Me.TbxAssetGroupDesc.Name = "TbxAssetGroupDesc"
        Me.TbxAssetGroupDesc.Size = New System.Drawing.Size(100, 20)
        Me.TbxAssetGroupDesc.TabIndex = 2
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(296, 29)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(66, 13)
        Me.LabelControl5.TabIndex = 0
        Me.LabelControl5.Text = "รหัสของจัดซื้อ"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(282, 7)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(80, 13)
        Me.LabelControl2.TabIndex = 0
        Me.LabelControl2.Text = "ชื่อหมวดทรัพย์สิน"
        '
        'TbxModel
        '
        Me.TbxModel.Location = New System.Drawing.Point(194, 25)
        Me.TbxModel.Name = "TbxModel"
        Me.TbxModel.Size = New System.Drawing.Size(84, 20)
        Me.TbxModel.TabIndex = 1
        '
        'TbxAssetGroup
        '
        Me.TbxAssetGroup.Location = New System.Drawing.Point(194, 3)
        Me.TbxAssetGroup.Name = "TbxAssetGroup"
        Me.TbxAssetGroup.Size = New System.Drawing.Size(84, 20)
        Me.TbxAssetGroup.TabIndex = 1
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(122, 29)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(66, 13)
        Me.LabelControl4.TabIndex = 0
        Me.LabelControl4.Text = "ขนาด/ยี่ห้อ/รุ่น"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(3, 7)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(36, 13)
        Me.LabelControl3.TabIndex = 0
        Me.LabelControl3.Text = "ประเภท"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(122, 7)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(66, 13)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "หมวดทรัพย์สิน"
        '
        'BtnSearchAssetGroup
        '
        Me.BtnSearchAssetGroup.Location = New System.Drawing.Point(0, 0)
        Me.BtnSearchAssetGroup.Name = "BtnSearchAssetGroup"
        SerializableAppearanceObject1.ForeColor = System.Drawing.Color.Black
        SerializableAppearanceObject1.Options.UseForeColor = True
        Me.BtnSearchAssetGroup.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "ค้นหาหมวดทรัพย์สิน", -1, True, True, True, DevExpress.Utils.HorzAlignment.Near, My.Resources.Resources.viewmag20, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1)})
        Me.BtnSearchAssetGroup.Properties.CloseOnLostFocus = False
        Me.BtnSearchAssetGroup.Properties.CloseOnOuterMouseClick = False
        Me.BtnSearchAssetGroup.Properties.PopupControl = Me.PopupContainerControl1
        Me.BtnSearchAssetGroup.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.BtnSearchAssetGroup.Size = New System.Drawing.Size(136, 26)
        Me.BtnSearchAssetGroup.TabIndex = 124
        '
        'colMODEL
        '
        Me.colMODEL.Caption = "ขนาด/ยี่ห้อ/รุ่น"
        Me.colMODEL.FieldName = "MODEL"
        Me.colMODEL.Name = "colMODEL"
        Me.colMODEL.Visible = True
        Me.colMODEL.VisibleIndex = 3
        Me.colMODEL.Width = 99
        '
        'colPURCHASE_CODE
        '
        Me.colPURCHASE_CODE.Caption = "รหัสของจัดซื้อ"
        Me.colPURCHASE_CODE.FieldName = "PURCHASE_CODE"
        Me.colPURCHASE_CODE.Name = "colPURCHASE_CODE"
        Me.colPURCHASE_CODE.Visible = True
        Me.colPURCHASE_CODE.VisibleIndex = 4
        Me.colPURCHASE_CODE.Width = 117
        '
        'SearchAssetGroup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.BtnSearchAssetGroup)
        Me.Controls.Add(Me.PopupContainerControl1)
        Me.Name = "SearchAssetGroup"
        Me.Size = New System.Drawing.Size(136, 26)
        CType(Me.PopupContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PopupContainerControl1.ResumeLayout(False)
        Me.PopupContainerControl1.PerformLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CboAssetType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPurchaseCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxAssetGroupDesc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxModel.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxAssetGroup.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnSearchAssetGroup.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PopupContainerControl1 As DevExpress.XtraEditors.PopupContainerControl
    Friend WithEvents TbxAssetGroupDesc As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxAssetGroup As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents DataSet1 As System.Data.DataSet
    Friend WithEvents DataTable1 As System.Data.DataTable
    Friend WithEvents DataColumn1 As System.Data.DataColumn
    Friend WithEvents DataColumn2 As System.Data.DataColumn
    Friend WithEvents DataColumn3 As System.Data.DataColumn
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colASSET_TYPE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colASSET_GROUP As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colASSET_GROUP_DESC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BtnSearch As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CboAssetType As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BtnSearchAssetGroup As DevExpress.XtraEditors.PopupContainerEdit
    Friend WithEvents DataColumn4 As System.Data.DataColumn
    Friend WithEvents DataColumn5 As System.Data.DataColumn
    Friend WithEvents TbxPurchaseCode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxModel As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colMODEL As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPURCHASE_CODE As DevExpress.XtraGrid.Columns.GridColumn
End Class
