<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AS002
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
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit
        Me.LueAssetGroup = New DevExpress.XtraEditors.LookUpEdit
        Me.TextEdit2 = New DevExpress.XtraEditors.TextEdit
        Me.LueDepartCode = New DevExpress.XtraEditors.LookUpEdit
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl
        Me.DataSet1 = New System.Data.DataSet
        Me.DataTable1 = New System.Data.DataTable
        Me.DataColumn1 = New System.Data.DataColumn
        Me.DataColumn2 = New System.Data.DataColumn
        Me.DataColumn3 = New System.Data.DataColumn
        Me.DataColumn4 = New System.Data.DataColumn
        Me.DataColumn5 = New System.Data.DataColumn
        Me.DataColumn6 = New System.Data.DataColumn
        Me.DataColumn7 = New System.Data.DataColumn
        Me.DataColumn8 = New System.Data.DataColumn
        Me.DataColumn9 = New System.Data.DataColumn
        Me.DataColumn10 = New System.Data.DataColumn
        Me.DataColumn11 = New System.Data.DataColumn
        Me.DataColumn12 = New System.Data.DataColumn
        Me.DataColumn13 = New System.Data.DataColumn
        Me.DataColumn14 = New System.Data.DataColumn
        Me.DataColumn15 = New System.Data.DataColumn
        Me.DataColumn16 = New System.Data.DataColumn
        Me.DataColumn17 = New System.Data.DataColumn
        Me.DataColumn18 = New System.Data.DataColumn
        Me.DataColumn19 = New System.Data.DataColumn
        Me.DataColumn20 = New System.Data.DataColumn
        Me.DataColumn21 = New System.Data.DataColumn
        Me.DataColumn22 = New System.Data.DataColumn
        Me.DataColumn23 = New System.Data.DataColumn
        Me.DataColumn24 = New System.Data.DataColumn
        Me.DataColumn25 = New System.Data.DataColumn
        Me.DataColumn26 = New System.Data.DataColumn
        Me.DataColumn27 = New System.Data.DataColumn
        Me.DataColumn28 = New System.Data.DataColumn
        Me.DataColumn29 = New System.Data.DataColumn
        Me.DataColumn30 = New System.Data.DataColumn
        Me.DataColumn31 = New System.Data.DataColumn
        Me.DataColumn32 = New System.Data.DataColumn
        Me.DataColumn33 = New System.Data.DataColumn
        Me.DataColumn34 = New System.Data.DataColumn
        Me.DataColumn42 = New System.Data.DataColumn
        Me.DataTable2 = New System.Data.DataTable
        Me.DataColumn35 = New System.Data.DataColumn
        Me.DataColumn36 = New System.Data.DataColumn
        Me.DataColumn37 = New System.Data.DataColumn
        Me.DataColumn38 = New System.Data.DataColumn
        Me.DataColumn39 = New System.Data.DataColumn
        Me.DataColumn40 = New System.Data.DataColumn
        Me.DataColumn41 = New System.Data.DataColumn
        Me.BandedGridView1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridView
        Me.GridBand2 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.colAC_CODE = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colASSET_CODE = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.GridBand1 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.colDEPARTMENT_ID = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colPURCHASE_CODE = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colDESCRIPTION = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colMODEL = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colQTY = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colPRICE = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colREF = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colREMARK = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colBUY_DATE = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colLIFE = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colEXPIRE_DATE = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colBEGIN_DATE = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colEND_DATE = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colLOCATION = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colDESTROY_FLAG = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.ResCheck = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.colDESTROY_NO = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colEMP_CODE = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colEMP_NAME = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colREPORT_DP_FLAG = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colCANCEL_FLAG = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colDELETE_FLAG = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colUSER_ID = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colUPDATE_TIME = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl
        Me.CboAssetType1 = New BraroVio.CboAssetType
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.BtnCancel = New DevExpress.XtraEditors.SimpleButton
        Me.BtnCheckOut = New DevExpress.XtraEditors.SimpleButton
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colASSET_CODE1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colTO_DP = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCHECK_OUT_USER = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCHECK_OUT_DATE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.TextEdit3 = New DevExpress.XtraEditors.TextEdit
        Me.LueDepartCode_OUT = New DevExpress.XtraEditors.LookUpEdit
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit
        Me.LblHeader = New DevExpress.XtraEditors.LabelControl
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LueAssetGroup.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LueDepartCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BandedGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResCheck, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.SuspendLayout()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LueDepartCode_OUT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TextEdit1
        '
        Me.TextEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextEdit1.EditValue = "หมวดทรัพย์สิน"
        Me.TextEdit1.Location = New System.Drawing.Point(395, 8)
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
        Me.TextEdit1.TabIndex = 73
        '
        'LueAssetGroup
        '
        Me.LueAssetGroup.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LueAssetGroup.EnterMoveNextControl = True
        Me.LueAssetGroup.Location = New System.Drawing.Point(395, 29)
        Me.LueAssetGroup.Name = "LueAssetGroup"
        Me.LueAssetGroup.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LueAssetGroup.Properties.Appearance.Options.UseFont = True
        Me.LueAssetGroup.Properties.AutoSearchColumnIndex = 1
        Me.LueAssetGroup.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LueAssetGroup.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("ASSET_GROUP", "Group", 70), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("ASSET_GROUP_DESC", "Description", 150)})
        Me.LueAssetGroup.Properties.NullText = ""
        Me.LueAssetGroup.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.LueAssetGroup.Size = New System.Drawing.Size(114, 22)
        Me.LueAssetGroup.TabIndex = 1
        '
        'TextEdit2
        '
        Me.TextEdit2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextEdit2.EditValue = "แผนก"
        Me.TextEdit2.Location = New System.Drawing.Point(508, 8)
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
        Me.TextEdit2.TabIndex = 74
        '
        'LueDepartCode
        '
        Me.LueDepartCode.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LueDepartCode.EnterMoveNextControl = True
        Me.LueDepartCode.Location = New System.Drawing.Point(508, 29)
        Me.LueDepartCode.Name = "LueDepartCode"
        Me.LueDepartCode.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LueDepartCode.Properties.Appearance.Options.UseFont = True
        Me.LueDepartCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LueDepartCode.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DEPARTMENT_ID", "ID", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DEPARTMENT_NAME", "Department", 120)})
        Me.LueDepartCode.Properties.NullText = ""
        Me.LueDepartCode.Size = New System.Drawing.Size(75, 22)
        Me.LueDepartCode.TabIndex = 2
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl1.DataMember = "Table1"
        Me.GridControl1.DataSource = Me.DataSet1
        Me.GridControl1.EmbeddedNavigator.Name = ""
        Me.GridControl1.Location = New System.Drawing.Point(1, 57)
        Me.GridControl1.MainView = Me.BandedGridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.ResCheck})
        Me.GridControl1.Size = New System.Drawing.Size(588, 464)
        Me.GridControl1.TabIndex = 3
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.BandedGridView1})
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "NewDataSet"
        Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.DataTable1, Me.DataTable2})
        '
        'DataTable1
        '
        Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5, Me.DataColumn6, Me.DataColumn7, Me.DataColumn8, Me.DataColumn9, Me.DataColumn10, Me.DataColumn11, Me.DataColumn12, Me.DataColumn13, Me.DataColumn14, Me.DataColumn15, Me.DataColumn16, Me.DataColumn17, Me.DataColumn18, Me.DataColumn19, Me.DataColumn20, Me.DataColumn21, Me.DataColumn22, Me.DataColumn23, Me.DataColumn24, Me.DataColumn25, Me.DataColumn26, Me.DataColumn27, Me.DataColumn28, Me.DataColumn29, Me.DataColumn30, Me.DataColumn31, Me.DataColumn32, Me.DataColumn33, Me.DataColumn34, Me.DataColumn42})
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
        'DataTable2
        '
        Me.DataTable2.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn35, Me.DataColumn36, Me.DataColumn37, Me.DataColumn38, Me.DataColumn39, Me.DataColumn40, Me.DataColumn41})
        Me.DataTable2.TableName = "Table2"
        '
        'DataColumn35
        '
        Me.DataColumn35.ColumnName = "ASSET_TYPE"
        '
        'DataColumn36
        '
        Me.DataColumn36.ColumnName = "ASSET_GROUP"
        '
        'DataColumn37
        '
        Me.DataColumn37.ColumnName = "ASSET_CODE"
        '
        'DataColumn38
        '
        Me.DataColumn38.ColumnName = "TO_DP"
        '
        'DataColumn39
        '
        Me.DataColumn39.ColumnName = "STATUS"
        '
        'DataColumn40
        '
        Me.DataColumn40.ColumnName = "CHECK_OUT_USER"
        '
        'DataColumn41
        '
        Me.DataColumn41.ColumnName = "CHECK_OUT_DATE"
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
        Me.GridBand2.Width = 237
        '
        'colAC_CODE
        '
        Me.colAC_CODE.Caption = "A/C Code"
        Me.colAC_CODE.FieldName = "AC_CODE"
        Me.colAC_CODE.Name = "colAC_CODE"
        Me.colAC_CODE.Visible = True
        Me.colAC_CODE.Width = 100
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
        Me.GridBand1.Width = 2083
        '
        'colDEPARTMENT_ID
        '
        Me.colDEPARTMENT_ID.Caption = "Department"
        Me.colDEPARTMENT_ID.FieldName = "DEPARTMENT_ID"
        Me.colDEPARTMENT_ID.Name = "colDEPARTMENT_ID"
        Me.colDEPARTMENT_ID.Visible = True
        Me.colDEPARTMENT_ID.Width = 95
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
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SplitContainerControl1.Location = New System.Drawing.Point(12, 52)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.CboAssetType1)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.LabelControl2)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.GridControl1)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.TextEdit1)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.LueDepartCode)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.LueAssetGroup)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.TextEdit2)
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.LabelControl1)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.BtnCancel)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.BtnCheckOut)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.GridControl2)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.TextEdit3)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.LueDepartCode_OUT)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(992, 530)
        Me.SplitContainerControl1.SplitterPosition = 594
        Me.SplitContainerControl1.TabIndex = 1
        Me.SplitContainerControl1.Text = "SplitContainerControl1"
        '
        'CboAssetType1
        '
        Me.CboAssetType1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CboAssetType1.AssetType = Nothing
        Me.CboAssetType1.Location = New System.Drawing.Point(4, 8)
        Me.CboAssetType1.Name = "CboAssetType1"
        Me.CboAssetType1.Size = New System.Drawing.Size(385, 32)
        Me.CboAssetType1.TabIndex = 0
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(4, 43)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(294, 13)
        Me.LabelControl2.TabIndex = 115
        Me.LabelControl2.Text = "สามารถเลือกทรัพย์สินที่ต้องการโอนได้หลายชิ้นพร้อมกันในตาราง"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(4, 58)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(232, 16)
        Me.LabelControl1.TabIndex = 115
        Me.LabelControl1.Text = "รายการทรัพย์สินที่อยู่ระหว่างการโอนทั้งหมด"
        '
        'BtnCancel
        '
        Me.BtnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnCancel.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCancel.Appearance.Options.UseFont = True
        Me.BtnCancel.Image = My.Resources.Resources.button_cancel20
        Me.BtnCancel.Location = New System.Drawing.Point(256, 7)
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.Size = New System.Drawing.Size(129, 44)
        Me.BtnCancel.TabIndex = 3
        Me.BtnCancel.Text = "ยกเลิกการโอน"
        '
        'BtnCheckOut
        '
        Me.BtnCheckOut.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCheckOut.Appearance.Options.UseFont = True
        Me.BtnCheckOut.Image = My.Resources.Resources.out32
        Me.BtnCheckOut.Location = New System.Drawing.Point(3, 7)
        Me.BtnCheckOut.Name = "BtnCheckOut"
        Me.BtnCheckOut.Size = New System.Drawing.Size(122, 44)
        Me.BtnCheckOut.TabIndex = 0
        Me.BtnCheckOut.Text = "โอนออก"
        '
        'GridControl2
        '
        Me.GridControl2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl2.DataMember = "Table2"
        Me.GridControl2.DataSource = Me.DataSet1
        Me.GridControl2.EmbeddedNavigator.Name = ""
        Me.GridControl2.Location = New System.Drawing.Point(3, 78)
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.Size = New System.Drawing.Size(384, 443)
        Me.GridControl2.TabIndex = 2
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'GridView2
        '
        Me.GridView2.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GridView2.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView2.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView2.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colASSET_CODE1, Me.colTO_DP, Me.colCHECK_OUT_USER, Me.colCHECK_OUT_DATE})
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsBehavior.Editable = False
        Me.GridView2.OptionsCustomization.AllowColumnMoving = False
        Me.GridView2.OptionsCustomization.AllowFilter = False
        Me.GridView2.OptionsCustomization.AllowGroup = False
        Me.GridView2.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView2.OptionsSelection.MultiSelect = True
        Me.GridView2.OptionsView.ColumnAutoWidth = False
        Me.GridView2.OptionsView.ShowGroupPanel = False
        Me.GridView2.OptionsView.ShowIndicator = False
        '
        'colASSET_CODE1
        '
        Me.colASSET_CODE1.Caption = "Asset Code"
        Me.colASSET_CODE1.FieldName = "ASSET_CODE"
        Me.colASSET_CODE1.Name = "colASSET_CODE1"
        Me.colASSET_CODE1.Visible = True
        Me.colASSET_CODE1.VisibleIndex = 0
        Me.colASSET_CODE1.Width = 158
        '
        'colTO_DP
        '
        Me.colTO_DP.Caption = "To Department"
        Me.colTO_DP.FieldName = "TO_DP"
        Me.colTO_DP.Name = "colTO_DP"
        Me.colTO_DP.Visible = True
        Me.colTO_DP.VisibleIndex = 1
        Me.colTO_DP.Width = 116
        '
        'colCHECK_OUT_USER
        '
        Me.colCHECK_OUT_USER.Caption = "Transfer Out User"
        Me.colCHECK_OUT_USER.FieldName = "CHECK_OUT_USER"
        Me.colCHECK_OUT_USER.Name = "colCHECK_OUT_USER"
        Me.colCHECK_OUT_USER.Visible = True
        Me.colCHECK_OUT_USER.VisibleIndex = 2
        Me.colCHECK_OUT_USER.Width = 128
        '
        'colCHECK_OUT_DATE
        '
        Me.colCHECK_OUT_DATE.Caption = "Transfer Out Date"
        Me.colCHECK_OUT_DATE.FieldName = "CHECK_OUT_DATE"
        Me.colCHECK_OUT_DATE.Name = "colCHECK_OUT_DATE"
        Me.colCHECK_OUT_DATE.Visible = True
        Me.colCHECK_OUT_DATE.VisibleIndex = 3
        Me.colCHECK_OUT_DATE.Width = 129
        '
        'TextEdit3
        '
        Me.TextEdit3.EditValue = "โอนไปที่แผนก"
        Me.TextEdit3.Location = New System.Drawing.Point(131, 8)
        Me.TextEdit3.Name = "TextEdit3"
        Me.TextEdit3.Properties.Appearance.BackColor = System.Drawing.Color.SteelBlue
        Me.TextEdit3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit3.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.TextEdit3.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit3.Properties.Appearance.Options.UseFont = True
        Me.TextEdit3.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit3.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit3.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit3.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.SteelBlue
        Me.TextEdit3.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit3.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.TextEdit3.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit3.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit3.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit3.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit3.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit3.Size = New System.Drawing.Size(96, 22)
        Me.TextEdit3.TabIndex = 74
        '
        'LueDepartCode_OUT
        '
        Me.LueDepartCode_OUT.EnterMoveNextControl = True
        Me.LueDepartCode_OUT.Location = New System.Drawing.Point(131, 29)
        Me.LueDepartCode_OUT.Name = "LueDepartCode_OUT"
        Me.LueDepartCode_OUT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LueDepartCode_OUT.Properties.Appearance.Options.UseFont = True
        Me.LueDepartCode_OUT.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LueDepartCode_OUT.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DEPARTMENT_ID", "ID", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DEPARTMENT_NAME", "Department", 120)})
        Me.LueDepartCode_OUT.Properties.NullText = ""
        Me.LueDepartCode_OUT.Size = New System.Drawing.Size(96, 22)
        Me.LueDepartCode_OUT.TabIndex = 1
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
        Me.PanelControl1.Size = New System.Drawing.Size(1016, 46)
        Me.PanelControl1.TabIndex = 3
        Me.PanelControl1.Text = "PanelControl1"
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit1.EditValue = My.Resources.Resources.CH_logo
        Me.PictureEdit1.Location = New System.Drawing.Point(971, 5)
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
        Me.LblHeader.Size = New System.Drawing.Size(361, 32)
        Me.LblHeader.TabIndex = 0
        Me.LblHeader.Text = "[AS002]  Asset Transfer Out"
        '
        'AS002
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1016, 586)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.SplitContainerControl1)
        Me.MinimumSize = New System.Drawing.Size(1024, 500)
        Me.Name = "AS002"
        Me.Text = "AS002"
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LueAssetGroup.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LueDepartCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BandedGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResCheck, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LueDepartCode_OUT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LueAssetGroup As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents TextEdit2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LueDepartCode As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents BandedGridView1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridView
    Friend WithEvents GridBand2 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colAC_CODE As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colASSET_CODE As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridBand1 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colPURCHASE_CODE As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDESCRIPTION As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colMODEL As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colQTY As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPRICE As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colREF As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colREMARK As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colBUY_DATE As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colLIFE As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colEXPIRE_DATE As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colBEGIN_DATE As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colEND_DATE As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colLOCATION As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDESTROY_FLAG As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents ResCheck As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents colDESTROY_NO As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colEMP_CODE As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colEMP_NAME As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colREPORT_DP_FLAG As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCANCEL_FLAG As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDELETE_FLAG As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colUSER_ID As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colUPDATE_TIME As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents TextEdit3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LueDepartCode_OUT As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents BtnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnCheckOut As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DataSet1 As System.Data.DataSet
    Friend WithEvents DataTable1 As System.Data.DataTable
    Friend WithEvents DataColumn1 As System.Data.DataColumn
    Friend WithEvents DataColumn2 As System.Data.DataColumn
    Friend WithEvents DataColumn3 As System.Data.DataColumn
    Friend WithEvents DataColumn4 As System.Data.DataColumn
    Friend WithEvents DataColumn5 As System.Data.DataColumn
    Friend WithEvents DataColumn6 As System.Data.DataColumn
    Friend WithEvents DataColumn7 As System.Data.DataColumn
    Friend WithEvents DataColumn8 As System.Data.DataColumn
    Friend WithEvents DataColumn9 As System.Data.DataColumn
    Friend WithEvents DataColumn10 As System.Data.DataColumn
    Friend WithEvents DataColumn11 As System.Data.DataColumn
    Friend WithEvents DataColumn12 As System.Data.DataColumn
    Friend WithEvents DataColumn13 As System.Data.DataColumn
    Friend WithEvents DataColumn14 As System.Data.DataColumn
    Friend WithEvents DataColumn15 As System.Data.DataColumn
    Friend WithEvents DataColumn16 As System.Data.DataColumn
    Friend WithEvents DataColumn17 As System.Data.DataColumn
    Friend WithEvents DataColumn18 As System.Data.DataColumn
    Friend WithEvents DataColumn19 As System.Data.DataColumn
    Friend WithEvents DataColumn20 As System.Data.DataColumn
    Friend WithEvents DataColumn21 As System.Data.DataColumn
    Friend WithEvents DataColumn22 As System.Data.DataColumn
    Friend WithEvents DataColumn23 As System.Data.DataColumn
    Friend WithEvents DataColumn24 As System.Data.DataColumn
    Friend WithEvents DataColumn25 As System.Data.DataColumn
    Friend WithEvents DataColumn26 As System.Data.DataColumn
    Friend WithEvents DataColumn27 As System.Data.DataColumn
    Friend WithEvents DataColumn28 As System.Data.DataColumn
    Friend WithEvents DataColumn29 As System.Data.DataColumn
    Friend WithEvents DataColumn30 As System.Data.DataColumn
    Friend WithEvents DataColumn31 As System.Data.DataColumn
    Friend WithEvents DataColumn32 As System.Data.DataColumn
    Friend WithEvents DataColumn33 As System.Data.DataColumn
    Friend WithEvents DataColumn34 As System.Data.DataColumn
    Friend WithEvents DataTable2 As System.Data.DataTable
    Friend WithEvents DataColumn35 As System.Data.DataColumn
    Friend WithEvents DataColumn36 As System.Data.DataColumn
    Friend WithEvents DataColumn37 As System.Data.DataColumn
    Friend WithEvents DataColumn38 As System.Data.DataColumn
    Friend WithEvents DataColumn39 As System.Data.DataColumn
    Friend WithEvents DataColumn40 As System.Data.DataColumn
    Friend WithEvents DataColumn41 As System.Data.DataColumn
    Friend WithEvents colASSET_CODE1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTO_DP As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCHECK_OUT_USER As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCHECK_OUT_DATE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DataColumn42 As System.Data.DataColumn
    Friend WithEvents colDEPARTMENT_ID As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents LblHeader As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CboAssetType1 As BraroVio.CboAssetType
End Class
