Partial Class AS006
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.CboAssetType1 = New BraroVio.CboAssetType()
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit()
        Me.LueDepartCode = New DevExpress.XtraEditors.LookUpEdit()
        Me.LueAssetGroup = New DevExpress.XtraEditors.LookUpEdit()
        Me.TextEdit2 = New DevExpress.XtraEditors.TextEdit()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.DataSet1 = New System.Data.DataSet()
        Me.DataTable1 = New System.Data.DataTable()
        Me.DataColumn1 = New System.Data.DataColumn()
        Me.DataColumn2 = New System.Data.DataColumn()
        Me.DataColumn3 = New System.Data.DataColumn()
        Me.DataColumn4 = New System.Data.DataColumn()
        Me.DataColumn5 = New System.Data.DataColumn()
        Me.DataColumn6 = New System.Data.DataColumn()
        Me.DataColumn7 = New System.Data.DataColumn()
        Me.DataColumn8 = New System.Data.DataColumn()
        Me.DataColumn9 = New System.Data.DataColumn()
        Me.DataColumn10 = New System.Data.DataColumn()
        Me.DataColumn11 = New System.Data.DataColumn()
        Me.DataColumn12 = New System.Data.DataColumn()
        Me.DataColumn13 = New System.Data.DataColumn()
        Me.DataColumn14 = New System.Data.DataColumn()
        Me.DataColumn15 = New System.Data.DataColumn()
        Me.DataColumn16 = New System.Data.DataColumn()
        Me.DataColumn17 = New System.Data.DataColumn()
        Me.DataColumn18 = New System.Data.DataColumn()
        Me.DataColumn19 = New System.Data.DataColumn()
        Me.DataColumn20 = New System.Data.DataColumn()
        Me.DataColumn21 = New System.Data.DataColumn()
        Me.DataColumn22 = New System.Data.DataColumn()
        Me.DataColumn23 = New System.Data.DataColumn()
        Me.DataColumn24 = New System.Data.DataColumn()
        Me.DataColumn25 = New System.Data.DataColumn()
        Me.DataColumn26 = New System.Data.DataColumn()
        Me.DataColumn27 = New System.Data.DataColumn()
        Me.DataColumn28 = New System.Data.DataColumn()
        Me.DataColumn29 = New System.Data.DataColumn()
        Me.DataColumn30 = New System.Data.DataColumn()
        Me.DataColumn31 = New System.Data.DataColumn()
        Me.DataColumn32 = New System.Data.DataColumn()
        Me.DataColumn33 = New System.Data.DataColumn()
        Me.DataColumn34 = New System.Data.DataColumn()
        Me.DataColumn42 = New System.Data.DataColumn()
        Me.DataColumn69 = New System.Data.DataColumn()
        Me.DataTable2 = New System.Data.DataTable()
        Me.DataColumn35 = New System.Data.DataColumn()
        Me.DataColumn36 = New System.Data.DataColumn()
        Me.DataColumn37 = New System.Data.DataColumn()
        Me.DataColumn38 = New System.Data.DataColumn()
        Me.DataColumn39 = New System.Data.DataColumn()
        Me.DataColumn40 = New System.Data.DataColumn()
        Me.DataColumn41 = New System.Data.DataColumn()
        Me.DataColumn43 = New System.Data.DataColumn()
        Me.DataColumn44 = New System.Data.DataColumn()
        Me.DataColumn45 = New System.Data.DataColumn()
        Me.DataColumn46 = New System.Data.DataColumn()
        Me.DataColumn47 = New System.Data.DataColumn()
        Me.DataColumn48 = New System.Data.DataColumn()
        Me.DataColumn49 = New System.Data.DataColumn()
        Me.DataColumn50 = New System.Data.DataColumn()
        Me.DataColumn51 = New System.Data.DataColumn()
        Me.DataColumn52 = New System.Data.DataColumn()
        Me.DataColumn53 = New System.Data.DataColumn()
        Me.DataColumn54 = New System.Data.DataColumn()
        Me.DataColumn55 = New System.Data.DataColumn()
        Me.DataColumn56 = New System.Data.DataColumn()
        Me.DataColumn57 = New System.Data.DataColumn()
        Me.DataColumn58 = New System.Data.DataColumn()
        Me.DataColumn59 = New System.Data.DataColumn()
        Me.DataColumn60 = New System.Data.DataColumn()
        Me.DataColumn61 = New System.Data.DataColumn()
        Me.DataColumn62 = New System.Data.DataColumn()
        Me.DataColumn63 = New System.Data.DataColumn()
        Me.DataColumn64 = New System.Data.DataColumn()
        Me.DataColumn65 = New System.Data.DataColumn()
        Me.DataColumn66 = New System.Data.DataColumn()
        Me.DataColumn67 = New System.Data.DataColumn()
        Me.DataColumn68 = New System.Data.DataColumn()
        Me.DataColumn70 = New System.Data.DataColumn()
        Me.BandedGridView1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridView()
        Me.GridBand2 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colAC_CODE = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colASSET_CODE = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand1 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colDEPARTMENT_ID = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPURCHASE_CODE = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDESCRIPTION = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colMODEL = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colQTY = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPRICE = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colREF = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colREMARK = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colBUY_DATE = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colLIFE = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colEXPIRE_DATE = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colBEGIN_DATE = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colEND_DATE = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colLOCATION = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDESTROY_FLAG = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.ResCheck = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.colDESTROY_NO = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colEMP_CODE = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colEMP_NAME = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colREPORT_DP_FLAG = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCANCEL_FLAG = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDELETE_FLAG = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colUSER_ID = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colUPDATE_TIME = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BtnToConsume = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.BtnToFixed = New DevExpress.XtraEditors.SimpleButton()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.BandedGridView2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridView()
        Me.GridBand3 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand4 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn4 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn5 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn6 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn7 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn8 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn9 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn10 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn11 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn12 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn13 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn14 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn15 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn16 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn17 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.BandedGridColumn18 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn19 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn20 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn21 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn22 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn23 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn24 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn25 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.LblHeader = New DevExpress.XtraEditors.LabelControl()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LueDepartCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LueAssetGroup.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BandedGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResCheck, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.SuspendLayout()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BandedGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.CboAssetType1)
        Me.PanelControl2.Controls.Add(Me.TextEdit1)
        Me.PanelControl2.Controls.Add(Me.LueDepartCode)
        Me.PanelControl2.Controls.Add(Me.LueAssetGroup)
        Me.PanelControl2.Controls.Add(Me.TextEdit2)
        Me.PanelControl2.Location = New System.Drawing.Point(12, 52)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(752, 55)
        Me.PanelControl2.TabIndex = 2
        Me.PanelControl2.Text = "PanelControl2"
        '
        'CboAssetType1
        '
        Me.CboAssetType1.AssetType = Nothing
        Me.CboAssetType1.Location = New System.Drawing.Point(5, 5)
        Me.CboAssetType1.Name = "CboAssetType1"
        Me.CboAssetType1.Size = New System.Drawing.Size(383, 32)
        Me.CboAssetType1.TabIndex = 0
        '
        'TextEdit1
        '
        Me.TextEdit1.EditValue = "หมวดทรัพย์สิน"
        Me.TextEdit1.Location = New System.Drawing.Point(394, 5)
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Properties.Appearance.BackColor = System.Drawing.Color.SteelBlue
        Me.TextEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit1.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.TextEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit1.Properties.Appearance.Options.UseFont = True
        Me.TextEdit1.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit1.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit1.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.SteelBlue
        Me.TextEdit1.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.TextEdit1.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit1.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit1.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit1.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit1.Size = New System.Drawing.Size(114, 22)
        Me.TextEdit1.TabIndex = 78
        '
        'LueDepartCode
        '
        Me.LueDepartCode.EnterMoveNextControl = True
        Me.LueDepartCode.Location = New System.Drawing.Point(507, 26)
        Me.LueDepartCode.Name = "LueDepartCode"
        Me.LueDepartCode.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LueDepartCode.Properties.Appearance.Options.UseFont = True
        Me.LueDepartCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LueDepartCode.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DEPARTMENT_ID", "ID", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DEPARTMENT_NAME", "Department", 120)})
        Me.LueDepartCode.Properties.NullText = ""
        Me.LueDepartCode.Size = New System.Drawing.Size(75, 22)
        Me.LueDepartCode.TabIndex = 77
        '
        'LueAssetGroup
        '
        Me.LueAssetGroup.EnterMoveNextControl = True
        Me.LueAssetGroup.Location = New System.Drawing.Point(394, 26)
        Me.LueAssetGroup.Name = "LueAssetGroup"
        Me.LueAssetGroup.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LueAssetGroup.Properties.Appearance.Options.UseFont = True
        Me.LueAssetGroup.Properties.AutoSearchColumnIndex = 1
        Me.LueAssetGroup.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LueAssetGroup.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("ASSET_GROUP", "Group", 70), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("ASSET_GROUP_DESC", "Description", 150)})
        Me.LueAssetGroup.Properties.NullText = ""
        Me.LueAssetGroup.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.LueAssetGroup.Size = New System.Drawing.Size(114, 22)
        Me.LueAssetGroup.TabIndex = 76
        '
        'TextEdit2
        '
        Me.TextEdit2.EditValue = "แผนก"
        Me.TextEdit2.Location = New System.Drawing.Point(507, 5)
        Me.TextEdit2.Name = "TextEdit2"
        Me.TextEdit2.Properties.Appearance.BackColor = System.Drawing.Color.SteelBlue
        Me.TextEdit2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit2.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.TextEdit2.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit2.Properties.Appearance.Options.UseFont = True
        Me.TextEdit2.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit2.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit2.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.SteelBlue
        Me.TextEdit2.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.TextEdit2.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit2.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit2.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit2.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit2.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit2.Size = New System.Drawing.Size(75, 22)
        Me.TextEdit2.TabIndex = 79
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl1.DataMember = "Table1"
        Me.GridControl1.DataSource = Me.DataSet1
        '
        'GridControl1.EmbeddedNavigator
        '
        Me.GridControl1.EmbeddedNavigator.Name = ""
        Me.GridControl1.Location = New System.Drawing.Point(3, 22)
        Me.GridControl1.MainView = Me.BandedGridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.ResCheck})
        Me.GridControl1.Size = New System.Drawing.Size(742, 188)
        Me.GridControl1.TabIndex = 4
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.BandedGridView1})
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "NewDataSet"
        Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.DataTable1, Me.DataTable2})
        '
        'DataTable1
        '
        Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5, Me.DataColumn6, Me.DataColumn7, Me.DataColumn8, Me.DataColumn9, Me.DataColumn10, Me.DataColumn11, Me.DataColumn12, Me.DataColumn13, Me.DataColumn14, Me.DataColumn15, Me.DataColumn16, Me.DataColumn17, Me.DataColumn18, Me.DataColumn19, Me.DataColumn20, Me.DataColumn21, Me.DataColumn22, Me.DataColumn23, Me.DataColumn24, Me.DataColumn25, Me.DataColumn26, Me.DataColumn27, Me.DataColumn28, Me.DataColumn29, Me.DataColumn30, Me.DataColumn31, Me.DataColumn32, Me.DataColumn33, Me.DataColumn34, Me.DataColumn42, Me.DataColumn69})
        Me.DataTable1.TableName = "Table1"
        '
        'DataColumn1
        '
        Me.DataColumn1.ColumnName = "AC_CODE"
        '
        'DataColumn2
        '
        Me.DataColumn2.ColumnName = "ASSET_CODE"
        '
        'DataColumn3
        '
        Me.DataColumn3.ColumnName = "PURCHASE_CODE"
        '
        'DataColumn4
        '
        Me.DataColumn4.ColumnName = "ASSET_GROUP_DESC"
        '
        'DataColumn5
        '
        Me.DataColumn5.ColumnName = "MODEL"
        '
        'DataColumn6
        '
        Me.DataColumn6.ColumnName = "QTY"
        '
        'DataColumn7
        '
        Me.DataColumn7.ColumnName = "PRICE"
        '
        'DataColumn8
        '
        Me.DataColumn8.ColumnName = "REF"
        '
        'DataColumn9
        '
        Me.DataColumn9.ColumnName = "REMARK"
        '
        'DataColumn10
        '
        Me.DataColumn10.ColumnName = "BUY_DATE"
        '
        'DataColumn11
        '
        Me.DataColumn11.ColumnName = "LIFE"
        '
        'DataColumn12
        '
        Me.DataColumn12.ColumnName = "EXPIRE_DATE"
        '
        'DataColumn13
        '
        Me.DataColumn13.ColumnName = "BEGIN_DATE"
        '
        'DataColumn14
        '
        Me.DataColumn14.ColumnName = "END_DATE"
        '
        'DataColumn15
        '
        Me.DataColumn15.ColumnName = "CANCEL_FLAG"
        '
        'DataColumn16
        '
        Me.DataColumn16.ColumnName = "DELETE_FLAG"
        '
        'DataColumn17
        '
        Me.DataColumn17.ColumnName = "REPORT_DP_FLAG"
        '
        'DataColumn18
        '
        Me.DataColumn18.ColumnName = "LOCATION"
        '
        'DataColumn19
        '
        Me.DataColumn19.ColumnName = "TRANS_FLAG"
        '
        'DataColumn20
        '
        Me.DataColumn20.ColumnName = "TRANSFER_TO"
        '
        'DataColumn21
        '
        Me.DataColumn21.ColumnName = "TRANSFER_FROM"
        '
        'DataColumn22
        '
        Me.DataColumn22.ColumnName = "DESTROY_FLAG"
        '
        'DataColumn23
        '
        Me.DataColumn23.ColumnName = "DEPRE_FLAG"
        '
        'DataColumn24
        '
        Me.DataColumn24.ColumnName = "DESTROY_NO"
        '
        'DataColumn25
        '
        Me.DataColumn25.ColumnName = "TEMP_TRANS_FROM"
        '
        'DataColumn26
        '
        Me.DataColumn26.ColumnName = "PHOTO_ASSET"
        Me.DataColumn26.DataType = GetType(Byte())
        '
        'DataColumn27
        '
        Me.DataColumn27.ColumnName = "EXT_BR_FLAG"
        '
        'DataColumn28
        '
        Me.DataColumn28.ColumnName = "TRANS_DATE"
        '
        'DataColumn29
        '
        Me.DataColumn29.ColumnName = "ASSET_GROUP"
        '
        'DataColumn30
        '
        Me.DataColumn30.ColumnName = "EMP_CODE"
        '
        'DataColumn31
        '
        Me.DataColumn31.ColumnName = "EMP_NAME"
        '
        'DataColumn32
        '
        Me.DataColumn32.ColumnName = "USER_ID"
        '
        'DataColumn33
        '
        Me.DataColumn33.ColumnName = "UPDATE_DATE"
        '
        'DataColumn34
        '
        Me.DataColumn34.ColumnName = "DESCRIPTION"
        '
        'DataColumn42
        '
        Me.DataColumn42.ColumnName = "DEPARTMENT_ID"
        '
        'DataColumn69
        '
        Me.DataColumn69.ColumnName = "LOCATION_ID"
        '
        'DataTable2
        '
        Me.DataTable2.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn35, Me.DataColumn36, Me.DataColumn37, Me.DataColumn38, Me.DataColumn39, Me.DataColumn40, Me.DataColumn41, Me.DataColumn43, Me.DataColumn44, Me.DataColumn45, Me.DataColumn46, Me.DataColumn47, Me.DataColumn48, Me.DataColumn49, Me.DataColumn50, Me.DataColumn51, Me.DataColumn52, Me.DataColumn53, Me.DataColumn54, Me.DataColumn55, Me.DataColumn56, Me.DataColumn57, Me.DataColumn58, Me.DataColumn59, Me.DataColumn60, Me.DataColumn61, Me.DataColumn62, Me.DataColumn63, Me.DataColumn64, Me.DataColumn65, Me.DataColumn66, Me.DataColumn67, Me.DataColumn68, Me.DataColumn70})
        Me.DataTable2.TableName = "Table2"
        '
        'DataColumn35
        '
        Me.DataColumn35.ColumnName = "ASSET_CODE"
        '
        'DataColumn36
        '
        Me.DataColumn36.ColumnName = "PURCHASE_CODE"
        '
        'DataColumn37
        '
        Me.DataColumn37.ColumnName = "ASSET_GROUP_DESC"
        '
        'DataColumn38
        '
        Me.DataColumn38.ColumnName = "MODEL"
        '
        'DataColumn39
        '
        Me.DataColumn39.ColumnName = "QTY"
        '
        'DataColumn40
        '
        Me.DataColumn40.ColumnName = "PRICE"
        '
        'DataColumn41
        '
        Me.DataColumn41.ColumnName = "REF"
        '
        'DataColumn43
        '
        Me.DataColumn43.ColumnName = "REMARK"
        '
        'DataColumn44
        '
        Me.DataColumn44.ColumnName = "BUY_DATE"
        '
        'DataColumn45
        '
        Me.DataColumn45.ColumnName = "LIFE"
        '
        'DataColumn46
        '
        Me.DataColumn46.ColumnName = "EXPIRE_DATE"
        '
        'DataColumn47
        '
        Me.DataColumn47.ColumnName = "BEGIN_DATE"
        '
        'DataColumn48
        '
        Me.DataColumn48.ColumnName = "END_DATE"
        '
        'DataColumn49
        '
        Me.DataColumn49.ColumnName = "CANCEL_FLAG"
        '
        'DataColumn50
        '
        Me.DataColumn50.ColumnName = "DELETE_FLAG"
        '
        'DataColumn51
        '
        Me.DataColumn51.ColumnName = "REPORT_DP_FLAG"
        '
        'DataColumn52
        '
        Me.DataColumn52.ColumnName = "LOCATION"
        '
        'DataColumn53
        '
        Me.DataColumn53.ColumnName = "TRANS_FLAG"
        '
        'DataColumn54
        '
        Me.DataColumn54.ColumnName = "TRANSFER_TO"
        '
        'DataColumn55
        '
        Me.DataColumn55.ColumnName = "TRANSFER_FROM"
        '
        'DataColumn56
        '
        Me.DataColumn56.ColumnName = "DESTROY_FLAG"
        '
        'DataColumn57
        '
        Me.DataColumn57.ColumnName = "DEPRE_FLAG"
        '
        'DataColumn58
        '
        Me.DataColumn58.ColumnName = "DESTROY_NO"
        '
        'DataColumn59
        '
        Me.DataColumn59.ColumnName = "TEMP_TRANS_FROM"
        '
        'DataColumn60
        '
        Me.DataColumn60.ColumnName = "EXT_BR_FLAG"
        '
        'DataColumn61
        '
        Me.DataColumn61.ColumnName = "TRANS_DATE"
        '
        'DataColumn62
        '
        Me.DataColumn62.ColumnName = "ASSET_GROUP"
        '
        'DataColumn63
        '
        Me.DataColumn63.ColumnName = "EMP_CODE"
        '
        'DataColumn64
        '
        Me.DataColumn64.ColumnName = "EMP_NAME"
        '
        'DataColumn65
        '
        Me.DataColumn65.ColumnName = "USER_ID"
        '
        'DataColumn66
        '
        Me.DataColumn66.ColumnName = "UPDATE_DATE"
        '
        'DataColumn67
        '
        Me.DataColumn67.ColumnName = "DESCRIPTION"
        '
        'DataColumn68
        '
        Me.DataColumn68.ColumnName = "DEPARTMENT_ID"
        '
        'DataColumn70
        '
        Me.DataColumn70.ColumnName = "LOCATION_ID"
        '
        'BandedGridView1
        '
        Me.BandedGridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.BandedGridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.BandedGridView1.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.BandedGridView1.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BandedGridView1.Bands.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.GridBand2, Me.GridBand1})
        Me.BandedGridView1.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.colAC_CODE, Me.colASSET_CODE, Me.colPURCHASE_CODE, Me.colMODEL, Me.colQTY, Me.colPRICE, Me.colREF, Me.colREMARK, Me.colBUY_DATE, Me.colLIFE, Me.colEXPIRE_DATE, Me.colBEGIN_DATE, Me.colEND_DATE, Me.colLOCATION, Me.colDESTROY_FLAG, Me.colDESTROY_NO, Me.colEMP_CODE, Me.colEMP_NAME, Me.colREPORT_DP_FLAG, Me.colCANCEL_FLAG, Me.colDELETE_FLAG, Me.colUSER_ID, Me.colUPDATE_TIME, Me.colDESCRIPTION, Me.colDEPARTMENT_ID})
        Me.BandedGridView1.CustomizationFormBounds = New System.Drawing.Rectangle(1015, 566, 217, 222)
        Me.BandedGridView1.GridControl = Me.GridControl1
        Me.BandedGridView1.Name = "BandedGridView1"
        Me.BandedGridView1.OptionsBehavior.Editable = False
        Me.BandedGridView1.OptionsCustomization.AllowGroup = False
        Me.BandedGridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.BandedGridView1.OptionsSelection.MultiSelect = True
        Me.BandedGridView1.OptionsView.ColumnAutoWidth = False
        Me.BandedGridView1.OptionsView.ShowGroupPanel = False
        Me.BandedGridView1.OptionsView.ShowIndicator = False
        '
        'GridBand2
        '
        Me.GridBand2.Caption = "Asset Code"
        Me.GridBand2.Columns.Add(Me.colAC_CODE)
        Me.GridBand2.Columns.Add(Me.colASSET_CODE)
        Me.GridBand2.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.GridBand2.MinWidth = 20
        Me.GridBand2.Name = "GridBand2"
        Me.GridBand2.Width = 227
        '
        'colAC_CODE
        '
        Me.colAC_CODE.Caption = "A/C Code"
        Me.colAC_CODE.FieldName = "AC_CODE"
        Me.colAC_CODE.Name = "colAC_CODE"
        Me.colAC_CODE.Visible = True
        Me.colAC_CODE.Width = 90
        '
        'colASSET_CODE
        '
        Me.colASSET_CODE.Caption = "Asset Code"
        Me.colASSET_CODE.FieldName = "ASSET_CODE"
        Me.colASSET_CODE.Name = "colASSET_CODE"
        Me.colASSET_CODE.Visible = True
        Me.colASSET_CODE.Width = 137
        '
        'GridBand1
        '
        Me.GridBand1.Caption = "Detail"
        Me.GridBand1.Columns.Add(Me.colDEPARTMENT_ID)
        Me.GridBand1.Columns.Add(Me.colPURCHASE_CODE)
        Me.GridBand1.Columns.Add(Me.colDESCRIPTION)
        Me.GridBand1.Columns.Add(Me.colMODEL)
        Me.GridBand1.Columns.Add(Me.colQTY)
        Me.GridBand1.Columns.Add(Me.colPRICE)
        Me.GridBand1.Columns.Add(Me.colREF)
        Me.GridBand1.Columns.Add(Me.colREMARK)
        Me.GridBand1.Columns.Add(Me.colBUY_DATE)
        Me.GridBand1.Columns.Add(Me.colLIFE)
        Me.GridBand1.Columns.Add(Me.colEXPIRE_DATE)
        Me.GridBand1.Columns.Add(Me.colBEGIN_DATE)
        Me.GridBand1.Columns.Add(Me.colEND_DATE)
        Me.GridBand1.Columns.Add(Me.colLOCATION)
        Me.GridBand1.Columns.Add(Me.colDESTROY_FLAG)
        Me.GridBand1.Columns.Add(Me.colDESTROY_NO)
        Me.GridBand1.Columns.Add(Me.colEMP_CODE)
        Me.GridBand1.Columns.Add(Me.colEMP_NAME)
        Me.GridBand1.Columns.Add(Me.colREPORT_DP_FLAG)
        Me.GridBand1.Columns.Add(Me.colCANCEL_FLAG)
        Me.GridBand1.Columns.Add(Me.colDELETE_FLAG)
        Me.GridBand1.Columns.Add(Me.colUSER_ID)
        Me.GridBand1.Columns.Add(Me.colUPDATE_TIME)
        Me.GridBand1.MinWidth = 20
        Me.GridBand1.Name = "GridBand1"
        Me.GridBand1.OptionsBand.AllowMove = False
        Me.GridBand1.OptionsBand.AllowPress = False
        Me.GridBand1.Width = 2088
        '
        'colDEPARTMENT_ID
        '
        Me.colDEPARTMENT_ID.Caption = "Department"
        Me.colDEPARTMENT_ID.FieldName = "DEPARTMENT_ID"
        Me.colDEPARTMENT_ID.Name = "colDEPARTMENT_ID"
        Me.colDEPARTMENT_ID.Visible = True
        Me.colDEPARTMENT_ID.Width = 100
        '
        'colPURCHASE_CODE
        '
        Me.colPURCHASE_CODE.Caption = "Purchase Code"
        Me.colPURCHASE_CODE.FieldName = "PURCHASE_CODE"
        Me.colPURCHASE_CODE.Name = "colPURCHASE_CODE"
        Me.colPURCHASE_CODE.Visible = True
        Me.colPURCHASE_CODE.Width = 118
        '
        'colDESCRIPTION
        '
        Me.colDESCRIPTION.Caption = "Description"
        Me.colDESCRIPTION.FieldName = "DESCRIPTION"
        Me.colDESCRIPTION.Name = "colDESCRIPTION"
        Me.colDESCRIPTION.Visible = True
        Me.colDESCRIPTION.Width = 128
        '
        'colMODEL
        '
        Me.colMODEL.Caption = "Model"
        Me.colMODEL.FieldName = "MODEL"
        Me.colMODEL.Name = "colMODEL"
        Me.colMODEL.Visible = True
        Me.colMODEL.Width = 81
        '
        'colQTY
        '
        Me.colQTY.Caption = "Qty"
        Me.colQTY.FieldName = "QTY"
        Me.colQTY.Name = "colQTY"
        Me.colQTY.Visible = True
        Me.colQTY.Width = 60
        '
        'colPRICE
        '
        Me.colPRICE.Caption = "Price"
        Me.colPRICE.FieldName = "PRICE"
        Me.colPRICE.Name = "colPRICE"
        Me.colPRICE.Visible = True
        '
        'colREF
        '
        Me.colREF.Caption = "Reference"
        Me.colREF.FieldName = "REF"
        Me.colREF.Name = "colREF"
        Me.colREF.Visible = True
        Me.colREF.Width = 87
        '
        'colREMARK
        '
        Me.colREMARK.Caption = "Remark"
        Me.colREMARK.FieldName = "REMARK"
        Me.colREMARK.Name = "colREMARK"
        Me.colREMARK.Visible = True
        Me.colREMARK.Width = 119
        '
        'colBUY_DATE
        '
        Me.colBUY_DATE.Caption = "Buy Date"
        Me.colBUY_DATE.FieldName = "BUY_DATE"
        Me.colBUY_DATE.Name = "colBUY_DATE"
        Me.colBUY_DATE.Visible = True
        Me.colBUY_DATE.Width = 76
        '
        'colLIFE
        '
        Me.colLIFE.Caption = "Life"
        Me.colLIFE.FieldName = "LIFE"
        Me.colLIFE.Name = "colLIFE"
        Me.colLIFE.Visible = True
        Me.colLIFE.Width = 45
        '
        'colEXPIRE_DATE
        '
        Me.colEXPIRE_DATE.Caption = "Expire Date"
        Me.colEXPIRE_DATE.FieldName = "EXPIRE_DATE"
        Me.colEXPIRE_DATE.Name = "colEXPIRE_DATE"
        Me.colEXPIRE_DATE.Visible = True
        Me.colEXPIRE_DATE.Width = 89
        '
        'colBEGIN_DATE
        '
        Me.colBEGIN_DATE.Caption = "Begin Date"
        Me.colBEGIN_DATE.FieldName = "BEGIN_DATE"
        Me.colBEGIN_DATE.Name = "colBEGIN_DATE"
        Me.colBEGIN_DATE.Visible = True
        Me.colBEGIN_DATE.Width = 88
        '
        'colEND_DATE
        '
        Me.colEND_DATE.Caption = "วันที่ขาย/ทำลาย"
        Me.colEND_DATE.FieldName = "END_DATE"
        Me.colEND_DATE.Name = "colEND_DATE"
        Me.colEND_DATE.Visible = True
        Me.colEND_DATE.Width = 114
        '
        'colLOCATION
        '
        Me.colLOCATION.Caption = "Location"
        Me.colLOCATION.FieldName = "LOCATION"
        Me.colLOCATION.Name = "colLOCATION"
        Me.colLOCATION.Visible = True
        Me.colLOCATION.Width = 84
        '
        'colDESTROY_FLAG
        '
        Me.colDESTROY_FLAG.Caption = "Destroyed"
        Me.colDESTROY_FLAG.ColumnEdit = Me.ResCheck
        Me.colDESTROY_FLAG.FieldName = "DESTROY_FLAG"
        Me.colDESTROY_FLAG.Name = "colDESTROY_FLAG"
        Me.colDESTROY_FLAG.Visible = True
        Me.colDESTROY_FLAG.Width = 81
        '
        'ResCheck
        '
        Me.ResCheck.AutoHeight = False
        Me.ResCheck.Name = "ResCheck"
        Me.ResCheck.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.ResCheck.ValueChecked = "*"
        Me.ResCheck.ValueUnchecked = Nothing
        '
        'colDESTROY_NO
        '
        Me.colDESTROY_NO.Caption = "Destroy #"
        Me.colDESTROY_NO.FieldName = "DESTROY_NO"
        Me.colDESTROY_NO.Name = "colDESTROY_NO"
        Me.colDESTROY_NO.Visible = True
        Me.colDESTROY_NO.Width = 81
        '
        'colEMP_CODE
        '
        Me.colEMP_CODE.Caption = "รหัสผู้รับผิดชอบ"
        Me.colEMP_CODE.FieldName = "EMP_CODE"
        Me.colEMP_CODE.Name = "colEMP_CODE"
        Me.colEMP_CODE.Visible = True
        Me.colEMP_CODE.Width = 107
        '
        'colEMP_NAME
        '
        Me.colEMP_NAME.Caption = "ชื่อผู้รับผิดชอบ"
        Me.colEMP_NAME.FieldName = "EMP_NAME"
        Me.colEMP_NAME.Name = "colEMP_NAME"
        Me.colEMP_NAME.Visible = True
        Me.colEMP_NAME.Width = 111
        '
        'colREPORT_DP_FLAG
        '
        Me.colREPORT_DP_FLAG.Caption = "No Report"
        Me.colREPORT_DP_FLAG.ColumnEdit = Me.ResCheck
        Me.colREPORT_DP_FLAG.FieldName = "REPORT_DP_FLAG"
        Me.colREPORT_DP_FLAG.Name = "colREPORT_DP_FLAG"
        Me.colREPORT_DP_FLAG.Visible = True
        Me.colREPORT_DP_FLAG.Width = 85
        '
        'colCANCEL_FLAG
        '
        Me.colCANCEL_FLAG.Caption = "Cancelled"
        Me.colCANCEL_FLAG.ColumnEdit = Me.ResCheck
        Me.colCANCEL_FLAG.FieldName = "CANCEL_FLAG"
        Me.colCANCEL_FLAG.Name = "colCANCEL_FLAG"
        Me.colCANCEL_FLAG.Visible = True
        '
        'colDELETE_FLAG
        '
        Me.colDELETE_FLAG.Caption = "Deleted"
        Me.colDELETE_FLAG.ColumnEdit = Me.ResCheck
        Me.colDELETE_FLAG.FieldName = "DELETE_FLAG"
        Me.colDELETE_FLAG.Name = "colDELETE_FLAG"
        Me.colDELETE_FLAG.Visible = True
        Me.colDELETE_FLAG.Width = 74
        '
        'colUSER_ID
        '
        Me.colUSER_ID.Caption = "Update User"
        Me.colUSER_ID.FieldName = "USER_ID"
        Me.colUSER_ID.Name = "colUSER_ID"
        Me.colUSER_ID.Visible = True
        Me.colUSER_ID.Width = 96
        '
        'colUPDATE_TIME
        '
        Me.colUPDATE_TIME.Caption = "Update Time"
        Me.colUPDATE_TIME.FieldName = "UPDATE_DATE"
        Me.colUPDATE_TIME.Name = "colUPDATE_TIME"
        Me.colUPDATE_TIME.Visible = True
        Me.colUPDATE_TIME.Width = 114
        '
        'BtnToConsume
        '
        Me.BtnToConsume.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BtnToConsume.Image = My.Resources.Resources._1downarrow20
        Me.BtnToConsume.Location = New System.Drawing.Point(286, 216)
        Me.BtnToConsume.Name = "BtnToConsume"
        Me.BtnToConsume.Size = New System.Drawing.Size(176, 34)
        Me.BtnToConsume.TabIndex = 5
        Me.BtnToConsume.Text = "Change to Consumable Asset"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.RoyalBlue
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(14, 1)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(94, 19)
        Me.LabelControl1.TabIndex = 116
        Me.LabelControl1.Text = "Fixed Asset"
        '
        'BtnToFixed
        '
        Me.BtnToFixed.Image = My.Resources.Resources._1uparrow20
        Me.BtnToFixed.Location = New System.Drawing.Point(286, 5)
        Me.BtnToFixed.Name = "BtnToFixed"
        Me.BtnToFixed.Size = New System.Drawing.Size(176, 34)
        Me.BtnToFixed.TabIndex = 5
        Me.BtnToFixed.Text = "Change to Fixed Asset"
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SplitContainerControl1.Horizontal = False
        Me.SplitContainerControl1.Location = New System.Drawing.Point(12, 113)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        '
        'SplitContainerControl1.Panel1
        '
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.LabelControl1)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.BtnToConsume)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.GridControl1)
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        '
        'SplitContainerControl1.Panel2
        '
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.LabelControl2)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.BtnToFixed)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.GridControl2)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(752, 540)
        Me.SplitContainerControl1.SplitterPosition = 257
        Me.SplitContainerControl1.TabIndex = 6
        Me.SplitContainerControl1.Text = "SplitContainerControl1"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.RoyalBlue
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Location = New System.Drawing.Point(14, 20)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(149, 19)
        Me.LabelControl2.TabIndex = 116
        Me.LabelControl2.Text = "Consumable Asset"
        '
        'GridControl2
        '
        Me.GridControl2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl2.DataMember = "Table2"
        Me.GridControl2.DataSource = Me.DataSet1
        '
        'GridControl2.EmbeddedNavigator
        '
        Me.GridControl2.EmbeddedNavigator.Name = ""
        Me.GridControl2.Location = New System.Drawing.Point(3, 45)
        Me.GridControl2.MainView = Me.BandedGridView2
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1})
        Me.GridControl2.Size = New System.Drawing.Size(742, 224)
        Me.GridControl2.TabIndex = 4
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.BandedGridView2})
        '
        'BandedGridView2
        '
        Me.BandedGridView2.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.BandedGridView2.Appearance.HeaderPanel.Options.UseFont = True
        Me.BandedGridView2.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.BandedGridView2.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BandedGridView2.Bands.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.GridBand3, Me.GridBand4})
        Me.BandedGridView2.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.BandedGridColumn1, Me.BandedGridColumn2, Me.BandedGridColumn4, Me.BandedGridColumn6, Me.BandedGridColumn7, Me.BandedGridColumn8, Me.BandedGridColumn9, Me.BandedGridColumn10, Me.BandedGridColumn11, Me.BandedGridColumn12, Me.BandedGridColumn13, Me.BandedGridColumn14, Me.BandedGridColumn15, Me.BandedGridColumn16, Me.BandedGridColumn17, Me.BandedGridColumn18, Me.BandedGridColumn19, Me.BandedGridColumn20, Me.BandedGridColumn21, Me.BandedGridColumn22, Me.BandedGridColumn23, Me.BandedGridColumn24, Me.BandedGridColumn25, Me.BandedGridColumn5, Me.BandedGridColumn3})
        Me.BandedGridView2.CustomizationFormBounds = New System.Drawing.Rectangle(1015, 566, 217, 222)
        Me.BandedGridView2.GridControl = Me.GridControl2
        Me.BandedGridView2.Name = "BandedGridView2"
        Me.BandedGridView2.OptionsBehavior.Editable = False
        Me.BandedGridView2.OptionsCustomization.AllowGroup = False
        Me.BandedGridView2.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.BandedGridView2.OptionsSelection.MultiSelect = True
        Me.BandedGridView2.OptionsView.ColumnAutoWidth = False
        Me.BandedGridView2.OptionsView.ShowGroupPanel = False
        Me.BandedGridView2.OptionsView.ShowIndicator = False
        '
        'GridBand3
        '
        Me.GridBand3.Caption = "Asset Code"
        Me.GridBand3.Columns.Add(Me.BandedGridColumn1)
        Me.GridBand3.Columns.Add(Me.BandedGridColumn2)
        Me.GridBand3.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.GridBand3.MinWidth = 20
        Me.GridBand3.Name = "GridBand3"
        Me.GridBand3.Width = 227
        '
        'BandedGridColumn1
        '
        Me.BandedGridColumn1.Caption = "A/C Code"
        Me.BandedGridColumn1.FieldName = "AC_CODE"
        Me.BandedGridColumn1.Name = "BandedGridColumn1"
        Me.BandedGridColumn1.Visible = True
        Me.BandedGridColumn1.Width = 90
        '
        'BandedGridColumn2
        '
        Me.BandedGridColumn2.Caption = "Asset Code"
        Me.BandedGridColumn2.FieldName = "ASSET_CODE"
        Me.BandedGridColumn2.Name = "BandedGridColumn2"
        Me.BandedGridColumn2.Visible = True
        Me.BandedGridColumn2.Width = 137
        '
        'GridBand4
        '
        Me.GridBand4.Caption = "Detail"
        Me.GridBand4.Columns.Add(Me.BandedGridColumn3)
        Me.GridBand4.Columns.Add(Me.BandedGridColumn4)
        Me.GridBand4.Columns.Add(Me.BandedGridColumn5)
        Me.GridBand4.Columns.Add(Me.BandedGridColumn6)
        Me.GridBand4.Columns.Add(Me.BandedGridColumn7)
        Me.GridBand4.Columns.Add(Me.BandedGridColumn8)
        Me.GridBand4.Columns.Add(Me.BandedGridColumn9)
        Me.GridBand4.Columns.Add(Me.BandedGridColumn10)
        Me.GridBand4.Columns.Add(Me.BandedGridColumn11)
        Me.GridBand4.Columns.Add(Me.BandedGridColumn12)
        Me.GridBand4.Columns.Add(Me.BandedGridColumn13)
        Me.GridBand4.Columns.Add(Me.BandedGridColumn14)
        Me.GridBand4.Columns.Add(Me.BandedGridColumn15)
        Me.GridBand4.Columns.Add(Me.BandedGridColumn16)
        Me.GridBand4.Columns.Add(Me.BandedGridColumn17)
        Me.GridBand4.Columns.Add(Me.BandedGridColumn18)
        Me.GridBand4.Columns.Add(Me.BandedGridColumn19)
        Me.GridBand4.Columns.Add(Me.BandedGridColumn20)
        Me.GridBand4.Columns.Add(Me.BandedGridColumn21)
        Me.GridBand4.Columns.Add(Me.BandedGridColumn22)
        Me.GridBand4.Columns.Add(Me.BandedGridColumn23)
        Me.GridBand4.Columns.Add(Me.BandedGridColumn24)
        Me.GridBand4.Columns.Add(Me.BandedGridColumn25)
        Me.GridBand4.MinWidth = 20
        Me.GridBand4.Name = "GridBand4"
        Me.GridBand4.OptionsBand.AllowMove = False
        Me.GridBand4.OptionsBand.AllowPress = False
        Me.GridBand4.Width = 2088
        '
        'BandedGridColumn3
        '
        Me.BandedGridColumn3.Caption = "Department"
        Me.BandedGridColumn3.FieldName = "DEPARTMENT_ID"
        Me.BandedGridColumn3.Name = "BandedGridColumn3"
        Me.BandedGridColumn3.Visible = True
        Me.BandedGridColumn3.Width = 100
        '
        'BandedGridColumn4
        '
        Me.BandedGridColumn4.Caption = "Purchase Code"
        Me.BandedGridColumn4.FieldName = "PURCHASE_CODE"
        Me.BandedGridColumn4.Name = "BandedGridColumn4"
        Me.BandedGridColumn4.Visible = True
        Me.BandedGridColumn4.Width = 118
        '
        'BandedGridColumn5
        '
        Me.BandedGridColumn5.Caption = "Description"
        Me.BandedGridColumn5.FieldName = "DESCRIPTION"
        Me.BandedGridColumn5.Name = "BandedGridColumn5"
        Me.BandedGridColumn5.Visible = True
        Me.BandedGridColumn5.Width = 128
        '
        'BandedGridColumn6
        '
        Me.BandedGridColumn6.Caption = "Model"
        Me.BandedGridColumn6.FieldName = "MODEL"
        Me.BandedGridColumn6.Name = "BandedGridColumn6"
        Me.BandedGridColumn6.Visible = True
        Me.BandedGridColumn6.Width = 81
        '
        'BandedGridColumn7
        '
        Me.BandedGridColumn7.Caption = "Qty"
        Me.BandedGridColumn7.FieldName = "QTY"
        Me.BandedGridColumn7.Name = "BandedGridColumn7"
        Me.BandedGridColumn7.Visible = True
        Me.BandedGridColumn7.Width = 60
        '
        'BandedGridColumn8
        '
        Me.BandedGridColumn8.Caption = "Price"
        Me.BandedGridColumn8.FieldName = "PRICE"
        Me.BandedGridColumn8.Name = "BandedGridColumn8"
        Me.BandedGridColumn8.Visible = True
        '
        'BandedGridColumn9
        '
        Me.BandedGridColumn9.Caption = "Reference"
        Me.BandedGridColumn9.FieldName = "REF"
        Me.BandedGridColumn9.Name = "BandedGridColumn9"
        Me.BandedGridColumn9.Visible = True
        Me.BandedGridColumn9.Width = 87
        '
        'BandedGridColumn10
        '
        Me.BandedGridColumn10.Caption = "Remark"
        Me.BandedGridColumn10.FieldName = "REMARK"
        Me.BandedGridColumn10.Name = "BandedGridColumn10"
        Me.BandedGridColumn10.Visible = True
        Me.BandedGridColumn10.Width = 119
        '
        'BandedGridColumn11
        '
        Me.BandedGridColumn11.Caption = "Buy Date"
        Me.BandedGridColumn11.FieldName = "BUY_DATE"
        Me.BandedGridColumn11.Name = "BandedGridColumn11"
        Me.BandedGridColumn11.Visible = True
        Me.BandedGridColumn11.Width = 76
        '
        'BandedGridColumn12
        '
        Me.BandedGridColumn12.Caption = "Life"
        Me.BandedGridColumn12.FieldName = "LIFE"
        Me.BandedGridColumn12.Name = "BandedGridColumn12"
        Me.BandedGridColumn12.Visible = True
        Me.BandedGridColumn12.Width = 45
        '
        'BandedGridColumn13
        '
        Me.BandedGridColumn13.Caption = "Expire Date"
        Me.BandedGridColumn13.FieldName = "EXPIRE_DATE"
        Me.BandedGridColumn13.Name = "BandedGridColumn13"
        Me.BandedGridColumn13.Visible = True
        Me.BandedGridColumn13.Width = 89
        '
        'BandedGridColumn14
        '
        Me.BandedGridColumn14.Caption = "Begin Date"
        Me.BandedGridColumn14.FieldName = "BEGIN_DATE"
        Me.BandedGridColumn14.Name = "BandedGridColumn14"
        Me.BandedGridColumn14.Visible = True
        Me.BandedGridColumn14.Width = 88
        '
        'BandedGridColumn15
        '
        Me.BandedGridColumn15.Caption = "วันที่ขาย/ทำลาย"
        Me.BandedGridColumn15.FieldName = "END_DATE"
        Me.BandedGridColumn15.Name = "BandedGridColumn15"
        Me.BandedGridColumn15.Visible = True
        Me.BandedGridColumn15.Width = 114
        '
        'BandedGridColumn16
        '
        Me.BandedGridColumn16.Caption = "Location"
        Me.BandedGridColumn16.FieldName = "LOCATION"
        Me.BandedGridColumn16.Name = "BandedGridColumn16"
        Me.BandedGridColumn16.Visible = True
        Me.BandedGridColumn16.Width = 84
        '
        'BandedGridColumn17
        '
        Me.BandedGridColumn17.Caption = "Destroyed"
        Me.BandedGridColumn17.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.BandedGridColumn17.FieldName = "DESTROY_FLAG"
        Me.BandedGridColumn17.Name = "BandedGridColumn17"
        Me.BandedGridColumn17.Visible = True
        Me.BandedGridColumn17.Width = 81
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        Me.RepositoryItemCheckEdit1.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.RepositoryItemCheckEdit1.ValueChecked = "*"
        Me.RepositoryItemCheckEdit1.ValueUnchecked = Nothing
        '
        'BandedGridColumn18
        '
        Me.BandedGridColumn18.Caption = "Destroy #"
        Me.BandedGridColumn18.FieldName = "DESTROY_NO"
        Me.BandedGridColumn18.Name = "BandedGridColumn18"
        Me.BandedGridColumn18.Visible = True
        Me.BandedGridColumn18.Width = 81
        '
        'BandedGridColumn19
        '
        Me.BandedGridColumn19.Caption = "รหัสผู้รับผิดชอบ"
        Me.BandedGridColumn19.FieldName = "EMP_CODE"
        Me.BandedGridColumn19.Name = "BandedGridColumn19"
        Me.BandedGridColumn19.Visible = True
        Me.BandedGridColumn19.Width = 107
        '
        'BandedGridColumn20
        '
        Me.BandedGridColumn20.Caption = "ชื่อผู้รับผิดชอบ"
        Me.BandedGridColumn20.FieldName = "EMP_NAME"
        Me.BandedGridColumn20.Name = "BandedGridColumn20"
        Me.BandedGridColumn20.Visible = True
        Me.BandedGridColumn20.Width = 111
        '
        'BandedGridColumn21
        '
        Me.BandedGridColumn21.Caption = "No Report"
        Me.BandedGridColumn21.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.BandedGridColumn21.FieldName = "REPORT_DP_FLAG"
        Me.BandedGridColumn21.Name = "BandedGridColumn21"
        Me.BandedGridColumn21.Visible = True
        Me.BandedGridColumn21.Width = 85
        '
        'BandedGridColumn22
        '
        Me.BandedGridColumn22.Caption = "Cancelled"
        Me.BandedGridColumn22.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.BandedGridColumn22.FieldName = "CANCEL_FLAG"
        Me.BandedGridColumn22.Name = "BandedGridColumn22"
        Me.BandedGridColumn22.Visible = True
        '
        'BandedGridColumn23
        '
        Me.BandedGridColumn23.Caption = "Deleted"
        Me.BandedGridColumn23.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.BandedGridColumn23.FieldName = "DELETE_FLAG"
        Me.BandedGridColumn23.Name = "BandedGridColumn23"
        Me.BandedGridColumn23.Visible = True
        Me.BandedGridColumn23.Width = 74
        '
        'BandedGridColumn24
        '
        Me.BandedGridColumn24.Caption = "Update User"
        Me.BandedGridColumn24.FieldName = "USER_ID"
        Me.BandedGridColumn24.Name = "BandedGridColumn24"
        Me.BandedGridColumn24.Visible = True
        Me.BandedGridColumn24.Width = 96
        '
        'BandedGridColumn25
        '
        Me.BandedGridColumn25.Caption = "Update Time"
        Me.BandedGridColumn25.FieldName = "UPDATE_DATE"
        Me.BandedGridColumn25.Name = "BandedGridColumn25"
        Me.BandedGridColumn25.Visible = True
        Me.BandedGridColumn25.Width = 114
        '
        'PanelControl1
        '
        Me.PanelControl1.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PanelControl1.Appearance.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PanelControl1.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.PanelControl1.Appearance.Options.UseBackColor = True
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.PanelControl1.Controls.Add(Me.PictureEdit1)
        Me.PanelControl1.Controls.Add(Me.LblHeader)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.PanelControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(776, 46)
        Me.PanelControl1.TabIndex = 124
        Me.PanelControl1.Text = "PanelControl1"
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit1.EditValue = My.Resources.Resources.CH_logo
        Me.PictureEdit1.Location = New System.Drawing.Point(731, 5)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Size = New System.Drawing.Size(40, 40)
        Me.PictureEdit1.TabIndex = 1
        '
        'LblHeader
        '
        Me.LblHeader.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblHeader.Appearance.Options.UseFont = True
        Me.LblHeader.Location = New System.Drawing.Point(12, 9)
        Me.LblHeader.Name = "LblHeader"
        Me.LblHeader.Size = New System.Drawing.Size(364, 32)
        Me.LblHeader.TabIndex = 0
        Me.LblHeader.Text = "[AS006]  Change Asset Type"
        '
        'AS006
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(776, 665)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.SplitContainerControl1)
        Me.Controls.Add(Me.PanelControl2)
        Me.Name = "AS006"
        Me.Text = "AS006"
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LueDepartCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LueAssetGroup.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BandedGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResCheck, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BandedGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
