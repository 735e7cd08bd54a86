<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AS007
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AS007))
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit
        Me.LblHeader = New DevExpress.XtraEditors.LabelControl
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.BtnImport = New DevExpress.XtraEditors.SimpleButton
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
        Me.DataColumn35 = New System.Data.DataColumn
        Me.DataColumn36 = New System.Data.DataColumn
        Me.DataColumn37 = New System.Data.DataColumn
        Me.DataTable2 = New System.Data.DataTable
        Me.DataColumn38 = New System.Data.DataColumn
        Me.DataColumn39 = New System.Data.DataColumn
        Me.DataColumn40 = New System.Data.DataColumn
        Me.DataColumn41 = New System.Data.DataColumn
        Me.DataColumn42 = New System.Data.DataColumn
        Me.DataColumn43 = New System.Data.DataColumn
        Me.DataColumn44 = New System.Data.DataColumn
        Me.DataColumn45 = New System.Data.DataColumn
        Me.DataColumn46 = New System.Data.DataColumn
        Me.DataColumn47 = New System.Data.DataColumn
        Me.DataColumn48 = New System.Data.DataColumn
        Me.DataColumn49 = New System.Data.DataColumn
        Me.DataColumn50 = New System.Data.DataColumn
        Me.DataColumn51 = New System.Data.DataColumn
        Me.DataColumn52 = New System.Data.DataColumn
        Me.DataColumn53 = New System.Data.DataColumn
        Me.DataColumn54 = New System.Data.DataColumn
        Me.DataColumn55 = New System.Data.DataColumn
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colITEM = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colASSET_TYPE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ResAssetType2 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
        Me.colASSET_GROUP = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ResAssetGroup2 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
        Me.colDEPARTMENT_ID1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ResDepartment2 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
        Me.colDESCRIPTION1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMODEL1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colQTY1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ResInt2 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.colPRICE1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ResDec2 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.colBUY_DATE1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ResDate2 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.colLIFE1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colBEGIN_DATE1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colRATE1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colEXPIRE_DATE1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colREF1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colREMARK1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colLOCATION1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colEMP_CODE1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ResEmp2 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
        Me.colEMP_NAME1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.TbxINV_DATE = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl
        Me.TbxPS_NO = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl
        Me.CboDepreType = New DevExpress.XtraEditors.ComboBoxEdit
        Me.BtnClear = New DevExpress.XtraEditors.SimpleButton
        Me.BtnSave = New DevExpress.XtraEditors.SimpleButton
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colASSET_TYPE1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ResType1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
        Me.colASSET_GROUP1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ResGroup1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
        Me.colDEPARTMENT_ID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ResDepartment1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
        Me.colASSET_CODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colAC_CODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colDESCRIPTION = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPURCHASE_CODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMODEL = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colQTY = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ResInt1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.colPRICE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ResDec1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.colREMARK = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colBUY_DATE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ResDate = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.colLIFE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colEXPIRE_DATE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colBEGIN_DATE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colRATE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colEND_DATE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colREF = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colLOCATION = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colEMP_CODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ResEmp1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
        Me.colEMP_NAME = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ResCheck = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResAssetType2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResAssetGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResDepartment2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResInt2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResDec2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResDate2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResEmp2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxINV_DATE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPS_NO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.CboDepreType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResType1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResDepartment1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResInt1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResDec1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResEmp1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResCheck, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PanelControl1.Appearance.BackColor2 = System.Drawing.Color.LightGray
        Me.PanelControl1.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.PanelControl1.Appearance.Options.UseBackColor = True
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Controls.Add(Me.PictureEdit1)
        Me.PanelControl1.Controls.Add(Me.LblHeader)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.PanelControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(883, 46)
        Me.PanelControl1.TabIndex = 0
        Me.PanelControl1.Text = "PanelControl1"
        '
        'PictureEdit1
        '
        Me.PictureEdit1.EditValue = CType(resources.GetObject("PictureEdit1.EditValue"), Object)
        Me.PictureEdit1.Location = New System.Drawing.Point(12, 1)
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
        Me.LblHeader.Location = New System.Drawing.Point(59, 7)
        Me.LblHeader.Name = "LblHeader"
        Me.LblHeader.Size = New System.Drawing.Size(487, 32)
        Me.LblHeader.TabIndex = 0
        Me.LblHeader.Text = "[AS007]  Import Asset From Purchase"
        '
        'PanelControl2
        '
        Me.PanelControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl2.Controls.Add(Me.BtnImport)
        Me.PanelControl2.Controls.Add(Me.GridControl1)
        Me.PanelControl2.Controls.Add(Me.TbxINV_DATE)
        Me.PanelControl2.Controls.Add(Me.LabelControl16)
        Me.PanelControl2.Controls.Add(Me.TbxPS_NO)
        Me.PanelControl2.Controls.Add(Me.LabelControl13)
        Me.PanelControl2.Location = New System.Drawing.Point(12, 52)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(859, 300)
        Me.PanelControl2.TabIndex = 1
        Me.PanelControl2.Text = "PanelControl2"
        '
        'BtnImport
        '
        Me.BtnImport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BtnImport.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnImport.Appearance.Options.UseFont = True
        Me.BtnImport.Image = My.Resources.Resources._1downarrow20
        Me.BtnImport.Location = New System.Drawing.Point(374, 261)
        Me.BtnImport.Name = "BtnImport"
        Me.BtnImport.Size = New System.Drawing.Size(106, 34)
        Me.BtnImport.TabIndex = 3
        Me.BtnImport.Text = "นำเข้า"
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl1.DataMember = "Table2"
        Me.GridControl1.DataSource = Me.DataSet1
        '
        'GridControl1.EmbeddedNavigator
        '
        Me.GridControl1.EmbeddedNavigator.Name = ""
        Me.GridControl1.Location = New System.Drawing.Point(5, 36)
        Me.GridControl1.MainView = Me.GridView2
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.ResAssetGroup2, Me.ResAssetType2, Me.ResDepartment2, Me.ResEmp2, Me.ResDate2, Me.ResInt2, Me.ResDec2})
        Me.GridControl1.Size = New System.Drawing.Size(849, 221)
        Me.GridControl1.TabIndex = 2
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "NewDataSet"
        Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.DataTable1, Me.DataTable2})
        '
        'DataTable1
        '
        Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5, Me.DataColumn6, Me.DataColumn7, Me.DataColumn8, Me.DataColumn9, Me.DataColumn10, Me.DataColumn11, Me.DataColumn12, Me.DataColumn13, Me.DataColumn14, Me.DataColumn15, Me.DataColumn16, Me.DataColumn17, Me.DataColumn18, Me.DataColumn19, Me.DataColumn20, Me.DataColumn21, Me.DataColumn22, Me.DataColumn23, Me.DataColumn24, Me.DataColumn25, Me.DataColumn26, Me.DataColumn27, Me.DataColumn28, Me.DataColumn29, Me.DataColumn30, Me.DataColumn31, Me.DataColumn32, Me.DataColumn33, Me.DataColumn34, Me.DataColumn35, Me.DataColumn36, Me.DataColumn37})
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
        Me.DataColumn7.DataType = GetType(Decimal)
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
        Me.DataColumn11.DataType = GetType(Decimal)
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
        'DataColumn35
        '
        Me.DataColumn35.ColumnName = "DEPARTMENT_ID"
        '
        'DataColumn36
        '
        Me.DataColumn36.ColumnName = "RATE"
        Me.DataColumn36.DataType = GetType(Decimal)
        '
        'DataColumn37
        '
        Me.DataColumn37.ColumnName = "ASSET_TYPE"
        '
        'DataTable2
        '
        Me.DataTable2.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn38, Me.DataColumn39, Me.DataColumn40, Me.DataColumn41, Me.DataColumn42, Me.DataColumn43, Me.DataColumn44, Me.DataColumn45, Me.DataColumn46, Me.DataColumn47, Me.DataColumn48, Me.DataColumn49, Me.DataColumn50, Me.DataColumn51, Me.DataColumn52, Me.DataColumn53, Me.DataColumn54, Me.DataColumn55})
        Me.DataTable2.TableName = "Table2"
        '
        'DataColumn38
        '
        Me.DataColumn38.ColumnName = "ITEM"
        '
        'DataColumn39
        '
        Me.DataColumn39.ColumnName = "DESCRIPTION"
        '
        'DataColumn40
        '
        Me.DataColumn40.ColumnName = "MODEL"
        '
        'DataColumn41
        '
        Me.DataColumn41.ColumnName = "QTY"
        Me.DataColumn41.DataType = GetType(Integer)
        '
        'DataColumn42
        '
        Me.DataColumn42.ColumnName = "PRICE"
        Me.DataColumn42.DataType = GetType(Decimal)
        '
        'DataColumn43
        '
        Me.DataColumn43.ColumnName = "BUY_DATE"
        '
        'DataColumn44
        '
        Me.DataColumn44.ColumnName = "LIFE"
        Me.DataColumn44.DataType = GetType(Integer)
        '
        'DataColumn45
        '
        Me.DataColumn45.ColumnName = "BEGIN_DATE"
        '
        'DataColumn46
        '
        Me.DataColumn46.ColumnName = "EXPIRE_DATE"
        '
        'DataColumn47
        '
        Me.DataColumn47.ColumnName = "ASSET_TYPE"
        '
        'DataColumn48
        '
        Me.DataColumn48.ColumnName = "ASSET_GROUP"
        '
        'DataColumn49
        '
        Me.DataColumn49.ColumnName = "DEPARTMENT_ID"
        '
        'DataColumn50
        '
        Me.DataColumn50.ColumnName = "REF"
        '
        'DataColumn51
        '
        Me.DataColumn51.ColumnName = "REMARK"
        '
        'DataColumn52
        '
        Me.DataColumn52.ColumnName = "LOCATION"
        '
        'DataColumn53
        '
        Me.DataColumn53.ColumnName = "EMP_CODE"
        '
        'DataColumn54
        '
        Me.DataColumn54.ColumnName = "EMP_NAME"
        '
        'DataColumn55
        '
        Me.DataColumn55.ColumnName = "RATE"
        Me.DataColumn55.DataType = GetType(Decimal)
        '
        'GridView2
        '
        Me.GridView2.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GridView2.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView2.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView2.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colITEM, Me.colASSET_TYPE, Me.colASSET_GROUP, Me.colDEPARTMENT_ID1, Me.colDESCRIPTION1, Me.colMODEL1, Me.colQTY1, Me.colPRICE1, Me.colBUY_DATE1, Me.colLIFE1, Me.colBEGIN_DATE1, Me.colRATE1, Me.colEXPIRE_DATE1, Me.colREF1, Me.colREMARK1, Me.colLOCATION1, Me.colEMP_CODE1, Me.colEMP_NAME1})
        Me.GridView2.GridControl = Me.GridControl1
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsCustomization.AllowColumnMoving = False
        Me.GridView2.OptionsCustomization.AllowFilter = False
        Me.GridView2.OptionsCustomization.AllowGroup = False
        Me.GridView2.OptionsCustomization.AllowSort = False
        Me.GridView2.OptionsNavigation.EnterMoveNextColumn = True
        Me.GridView2.OptionsSelection.MultiSelect = True
        Me.GridView2.OptionsView.ColumnAutoWidth = False
        Me.GridView2.OptionsView.ShowGroupPanel = False
        Me.GridView2.OptionsView.ShowIndicator = False
        '
        'colITEM
        '
        Me.colITEM.Caption = "ITEM"
        Me.colITEM.FieldName = "ITEM"
        Me.colITEM.Name = "colITEM"
        Me.colITEM.OptionsColumn.AllowEdit = False
        Me.colITEM.OptionsColumn.AllowFocus = False
        Me.colITEM.Visible = True
        Me.colITEM.VisibleIndex = 0
        Me.colITEM.Width = 41
        '
        'colASSET_TYPE
        '
        Me.colASSET_TYPE.Caption = "Asset Type"
        Me.colASSET_TYPE.ColumnEdit = Me.ResAssetType2
        Me.colASSET_TYPE.FieldName = "ASSET_TYPE"
        Me.colASSET_TYPE.Name = "colASSET_TYPE"
        Me.colASSET_TYPE.Visible = True
        Me.colASSET_TYPE.VisibleIndex = 1
        Me.colASSET_TYPE.Width = 95
        '
        'ResAssetType2
        '
        Me.ResAssetType2.AutoHeight = False
        Me.ResAssetType2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ResAssetType2.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Name5", "Asset Type", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Name6", "Description", 50)})
        Me.ResAssetType2.Name = "ResAssetType2"
        Me.ResAssetType2.NullText = ""
        '
        'colASSET_GROUP
        '
        Me.colASSET_GROUP.Caption = "Asset Group"
        Me.colASSET_GROUP.ColumnEdit = Me.ResAssetGroup2
        Me.colASSET_GROUP.FieldName = "ASSET_GROUP"
        Me.colASSET_GROUP.Name = "colASSET_GROUP"
        Me.colASSET_GROUP.Visible = True
        Me.colASSET_GROUP.VisibleIndex = 2
        Me.colASSET_GROUP.Width = 97
        '
        'ResAssetGroup2
        '
        Me.ResAssetGroup2.AutoHeight = False
        Me.ResAssetGroup2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ResAssetGroup2.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Name1", "Asset Group", 30), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Name2", "Asset Group Description", 50)})
        Me.ResAssetGroup2.Name = "ResAssetGroup2"
        Me.ResAssetGroup2.NullText = ""
        '
        'colDEPARTMENT_ID1
        '
        Me.colDEPARTMENT_ID1.Caption = "Department"
        Me.colDEPARTMENT_ID1.ColumnEdit = Me.ResDepartment2
        Me.colDEPARTMENT_ID1.FieldName = "DEPARTMENT_ID"
        Me.colDEPARTMENT_ID1.Name = "colDEPARTMENT_ID1"
        Me.colDEPARTMENT_ID1.Visible = True
        Me.colDEPARTMENT_ID1.VisibleIndex = 3
        Me.colDEPARTMENT_ID1.Width = 91
        '
        'ResDepartment2
        '
        Me.ResDepartment2.AutoHeight = False
        Me.ResDepartment2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ResDepartment2.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Name7", "Department ID", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Name8", "Department Name", 50)})
        Me.ResDepartment2.Name = "ResDepartment2"
        Me.ResDepartment2.NullText = ""
        '
        'colDESCRIPTION1
        '
        Me.colDESCRIPTION1.Caption = "Description"
        Me.colDESCRIPTION1.FieldName = "DESCRIPTION"
        Me.colDESCRIPTION1.Name = "colDESCRIPTION1"
        Me.colDESCRIPTION1.Visible = True
        Me.colDESCRIPTION1.VisibleIndex = 4
        Me.colDESCRIPTION1.Width = 137
        '
        'colMODEL1
        '
        Me.colMODEL1.Caption = "Model"
        Me.colMODEL1.FieldName = "MODEL"
        Me.colMODEL1.Name = "colMODEL1"
        Me.colMODEL1.Visible = True
        Me.colMODEL1.VisibleIndex = 5
        Me.colMODEL1.Width = 114
        '
        'colQTY1
        '
        Me.colQTY1.Caption = "Qty"
        Me.colQTY1.ColumnEdit = Me.ResInt2
        Me.colQTY1.FieldName = "QTY"
        Me.colQTY1.Name = "colQTY1"
        Me.colQTY1.Visible = True
        Me.colQTY1.VisibleIndex = 6
        Me.colQTY1.Width = 46
        '
        'ResInt2
        '
        Me.ResInt2.AutoHeight = False
        Me.ResInt2.Mask.EditMask = "d"
        Me.ResInt2.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.ResInt2.Name = "ResInt2"
        '
        'colPRICE1
        '
        Me.colPRICE1.Caption = "Price / Unit"
        Me.colPRICE1.ColumnEdit = Me.ResDec2
        Me.colPRICE1.FieldName = "PRICE"
        Me.colPRICE1.Name = "colPRICE1"
        Me.colPRICE1.Visible = True
        Me.colPRICE1.VisibleIndex = 7
        Me.colPRICE1.Width = 93
        '
        'ResDec2
        '
        Me.ResDec2.AutoHeight = False
        Me.ResDec2.Mask.EditMask = "n"
        Me.ResDec2.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.ResDec2.Name = "ResDec2"
        '
        'colBUY_DATE1
        '
        Me.colBUY_DATE1.Caption = "Buy Date"
        Me.colBUY_DATE1.ColumnEdit = Me.ResDate2
        Me.colBUY_DATE1.FieldName = "BUY_DATE"
        Me.colBUY_DATE1.Name = "colBUY_DATE1"
        Me.colBUY_DATE1.Visible = True
        Me.colBUY_DATE1.VisibleIndex = 8
        Me.colBUY_DATE1.Width = 73
        '
        'ResDate2
        '
        Me.ResDate2.AutoHeight = False
        Me.ResDate2.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.ResDate2.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.ResDate2.Mask.ShowPlaceHolders = False
        Me.ResDate2.Name = "ResDate2"
        '
        'colLIFE1
        '
        Me.colLIFE1.Caption = "Life"
        Me.colLIFE1.ColumnEdit = Me.ResInt2
        Me.colLIFE1.FieldName = "LIFE"
        Me.colLIFE1.Name = "colLIFE1"
        Me.colLIFE1.Visible = True
        Me.colLIFE1.VisibleIndex = 9
        Me.colLIFE1.Width = 43
        '
        'colBEGIN_DATE1
        '
        Me.colBEGIN_DATE1.Caption = "Begin Date"
        Me.colBEGIN_DATE1.ColumnEdit = Me.ResDate2
        Me.colBEGIN_DATE1.FieldName = "BEGIN_DATE"
        Me.colBEGIN_DATE1.Name = "colBEGIN_DATE1"
        Me.colBEGIN_DATE1.Visible = True
        Me.colBEGIN_DATE1.VisibleIndex = 10
        Me.colBEGIN_DATE1.Width = 87
        '
        'colRATE1
        '
        Me.colRATE1.Caption = "Rate"
        Me.colRATE1.ColumnEdit = Me.ResDec2
        Me.colRATE1.FieldName = "RATE"
        Me.colRATE1.Name = "colRATE1"
        Me.colRATE1.Visible = True
        Me.colRATE1.VisibleIndex = 11
        '
        'colEXPIRE_DATE1
        '
        Me.colEXPIRE_DATE1.Caption = "Expire Date"
        Me.colEXPIRE_DATE1.ColumnEdit = Me.ResDate2
        Me.colEXPIRE_DATE1.FieldName = "EXPIRE_DATE"
        Me.colEXPIRE_DATE1.Name = "colEXPIRE_DATE1"
        Me.colEXPIRE_DATE1.Visible = True
        Me.colEXPIRE_DATE1.VisibleIndex = 12
        Me.colEXPIRE_DATE1.Width = 85
        '
        'colREF1
        '
        Me.colREF1.Caption = "Reference"
        Me.colREF1.FieldName = "REF"
        Me.colREF1.Name = "colREF1"
        Me.colREF1.Visible = True
        Me.colREF1.VisibleIndex = 13
        Me.colREF1.Width = 79
        '
        'colREMARK1
        '
        Me.colREMARK1.Caption = "Remark"
        Me.colREMARK1.FieldName = "REMARK"
        Me.colREMARK1.Name = "colREMARK1"
        Me.colREMARK1.Visible = True
        Me.colREMARK1.VisibleIndex = 14
        Me.colREMARK1.Width = 82
        '
        'colLOCATION1
        '
        Me.colLOCATION1.Caption = "Location"
        Me.colLOCATION1.FieldName = "LOCATION"
        Me.colLOCATION1.Name = "colLOCATION1"
        Me.colLOCATION1.Visible = True
        Me.colLOCATION1.VisibleIndex = 15
        Me.colLOCATION1.Width = 74
        '
        'colEMP_CODE1
        '
        Me.colEMP_CODE1.Caption = "รหัสผู้รับผิดชอบ"
        Me.colEMP_CODE1.ColumnEdit = Me.ResEmp2
        Me.colEMP_CODE1.FieldName = "EMP_CODE"
        Me.colEMP_CODE1.Name = "colEMP_CODE1"
        Me.colEMP_CODE1.Visible = True
        Me.colEMP_CODE1.VisibleIndex = 16
        Me.colEMP_CODE1.Width = 105
        '
        'ResEmp2
        '
        Me.ResEmp2.AutoHeight = False
        Me.ResEmp2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ResEmp2.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Name9", "รหัสผู้รับผิดชอบ", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Name10", "ชื่อผู้รับผิดชอบ", 30)})
        Me.ResEmp2.Name = "ResEmp2"
        Me.ResEmp2.NullText = ""
        '
        'colEMP_NAME1
        '
        Me.colEMP_NAME1.Caption = "ชื่อผู้รับผิดชอบ"
        Me.colEMP_NAME1.FieldName = "EMP_NAME"
        Me.colEMP_NAME1.Name = "colEMP_NAME1"
        Me.colEMP_NAME1.OptionsColumn.AllowEdit = False
        Me.colEMP_NAME1.OptionsColumn.AllowFocus = False
        Me.colEMP_NAME1.Visible = True
        Me.colEMP_NAME1.VisibleIndex = 17
        Me.colEMP_NAME1.Width = 107
        '
        'TbxINV_DATE
        '
        Me.TbxINV_DATE.EnterMoveNextControl = True
        Me.TbxINV_DATE.Location = New System.Drawing.Point(305, 6)
        Me.TbxINV_DATE.Name = "TbxINV_DATE"
        Me.TbxINV_DATE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxINV_DATE.Properties.Appearance.Options.UseFont = True
        Me.TbxINV_DATE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxINV_DATE.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxINV_DATE.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxINV_DATE.Properties.ReadOnly = True
        Me.TbxINV_DATE.Size = New System.Drawing.Size(95, 24)
        Me.TbxINV_DATE.TabIndex = 1
        Me.TbxINV_DATE.TabStop = False
        '
        'LabelControl16
        '
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl16.Appearance.Options.UseFont = True
        Me.LabelControl16.Appearance.Options.UseTextOptions = True
        Me.LabelControl16.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl16.Location = New System.Drawing.Point(224, 11)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(75, 16)
        Me.LabelControl16.TabIndex = 14
        Me.LabelControl16.Text = "วันที่ใน INV :"
        '
        'TbxPS_NO
        '
        Me.TbxPS_NO.EnterMoveNextControl = True
        Me.TbxPS_NO.Location = New System.Drawing.Point(100, 6)
        Me.TbxPS_NO.Name = "TbxPS_NO"
        Me.TbxPS_NO.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxPS_NO.Properties.Appearance.Options.UseFont = True
        Me.TbxPS_NO.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxPS_NO.Properties.Mask.EditMask = "([A-Z])([0-9]{2})(0?[1-9]|1[012])([012]?[1-9]|[123]0|31)([0-9]{3})"
        Me.TbxPS_NO.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxPS_NO.Size = New System.Drawing.Size(95, 24)
        Me.TbxPS_NO.TabIndex = 0
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.Appearance.Options.UseTextOptions = True
        Me.LabelControl13.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl13.Location = New System.Drawing.Point(22, 9)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl13.TabIndex = 4
        Me.LabelControl13.Text = "เลขที่กรอก :"
        '
        'PanelControl3
        '
        Me.PanelControl3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl3.Controls.Add(Me.CboDepreType)
        Me.PanelControl3.Controls.Add(Me.BtnClear)
        Me.PanelControl3.Controls.Add(Me.BtnSave)
        Me.PanelControl3.Controls.Add(Me.GridControl2)
        Me.PanelControl3.Location = New System.Drawing.Point(12, 358)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(859, 303)
        Me.PanelControl3.TabIndex = 2
        Me.PanelControl3.Text = "PanelControl3"
        '
        'CboDepreType
        '
        Me.CboDepreType.EditValue = "Fixed Asset"
        Me.CboDepreType.Location = New System.Drawing.Point(353, 3)
        Me.CboDepreType.Name = "CboDepreType"
        Me.CboDepreType.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CboDepreType.Properties.Appearance.Options.UseFont = True
        Me.CboDepreType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CboDepreType.Properties.Items.AddRange(New Object() {"Fixed Asset", "Factory-Office Supply Asset"})
        Me.CboDepreType.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CboDepreType.Size = New System.Drawing.Size(157, 22)
        Me.CboDepreType.TabIndex = 4
        '
        'BtnClear
        '
        Me.BtnClear.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnClear.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnClear.Appearance.Options.UseFont = True
        Me.BtnClear.Image = My.Resources.Resources.Broom32
        Me.BtnClear.Location = New System.Drawing.Point(728, 258)
        Me.BtnClear.LookAndFeel.SkinName = "iMaginary"
        Me.BtnClear.Name = "BtnClear"
        Me.BtnClear.Size = New System.Drawing.Size(126, 40)
        Me.BtnClear.TabIndex = 2
        Me.BtnClear.Text = "ล้างหน้าจอ"
        '
        'BtnSave
        '
        Me.BtnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnSave.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSave.Appearance.Options.UseFont = True
        Me.BtnSave.Image = My.Resources.Resources.FloppyColor24
        Me.BtnSave.Location = New System.Drawing.Point(596, 258)
        Me.BtnSave.LookAndFeel.SkinName = "iMaginary"
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(126, 40)
        Me.BtnSave.TabIndex = 1
        Me.BtnSave.Text = "บันทึกรายการ"
        '
        'GridControl2
        '
        Me.GridControl2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl2.DataMember = "Table1"
        Me.GridControl2.DataSource = Me.DataSet1
        '
        'GridControl2.EmbeddedNavigator
        '
        Me.GridControl2.EmbeddedNavigator.Name = ""
        Me.GridControl2.Location = New System.Drawing.Point(5, 28)
        Me.GridControl2.MainView = Me.GridView1
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.ResCheck, Me.ResType1, Me.ResGroup1, Me.ResDepartment1, Me.ResEmp1, Me.ResInt1, Me.ResDec1, Me.ResDate})
        Me.GridControl2.Size = New System.Drawing.Size(849, 224)
        Me.GridControl2.TabIndex = 0
        Me.GridControl2.UseEmbeddedNavigator = True
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colASSET_TYPE1, Me.colASSET_GROUP1, Me.colDEPARTMENT_ID, Me.colASSET_CODE, Me.colAC_CODE, Me.colDESCRIPTION, Me.colPURCHASE_CODE, Me.colMODEL, Me.colQTY, Me.colPRICE, Me.colREMARK, Me.colBUY_DATE, Me.colLIFE, Me.colEXPIRE_DATE, Me.colBEGIN_DATE, Me.colRATE, Me.colEND_DATE, Me.colREF, Me.colLOCATION, Me.colEMP_CODE, Me.colEMP_NAME})
        Me.GridView1.CustomizationFormBounds = New System.Drawing.Rectangle(1015, 566, 217, 222)
        Me.GridView1.GridControl = Me.GridControl2
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsCustomization.AllowFilter = False
        Me.GridView1.OptionsCustomization.AllowGroup = False
        Me.GridView1.OptionsView.ColumnAutoWidth = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowIndicator = False
        '
        'colASSET_TYPE1
        '
        Me.colASSET_TYPE1.Caption = "Asset Type"
        Me.colASSET_TYPE1.ColumnEdit = Me.ResType1
        Me.colASSET_TYPE1.FieldName = "ASSET_TYPE"
        Me.colASSET_TYPE1.Name = "colASSET_TYPE1"
        Me.colASSET_TYPE1.Visible = True
        Me.colASSET_TYPE1.VisibleIndex = 0
        Me.colASSET_TYPE1.Width = 99
        '
        'ResType1
        '
        Me.ResType1.AutoHeight = False
        Me.ResType1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ResType1.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Name5", "Asset Type", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Name6", "Description", 40)})
        Me.ResType1.Name = "ResType1"
        Me.ResType1.NullText = ""
        '
        'colASSET_GROUP1
        '
        Me.colASSET_GROUP1.Caption = "Asset Group"
        Me.colASSET_GROUP1.ColumnEdit = Me.ResGroup1
        Me.colASSET_GROUP1.FieldName = "ASSET_GROUP"
        Me.colASSET_GROUP1.Name = "colASSET_GROUP1"
        Me.colASSET_GROUP1.Visible = True
        Me.colASSET_GROUP1.VisibleIndex = 1
        Me.colASSET_GROUP1.Width = 103
        '
        'ResGroup1
        '
        Me.ResGroup1.AutoHeight = False
        Me.ResGroup1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ResGroup1.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Name11", "Asset Group", 30), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Name12", "Asset Group Desc", 50)})
        Me.ResGroup1.Name = "ResGroup1"
        Me.ResGroup1.NullText = ""
        '
        'colDEPARTMENT_ID
        '
        Me.colDEPARTMENT_ID.Caption = "Department"
        Me.colDEPARTMENT_ID.ColumnEdit = Me.ResDepartment1
        Me.colDEPARTMENT_ID.FieldName = "DEPARTMENT_ID"
        Me.colDEPARTMENT_ID.Name = "colDEPARTMENT_ID"
        Me.colDEPARTMENT_ID.Visible = True
        Me.colDEPARTMENT_ID.VisibleIndex = 2
        Me.colDEPARTMENT_ID.Width = 99
        '
        'ResDepartment1
        '
        Me.ResDepartment1.AutoHeight = False
        Me.ResDepartment1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ResDepartment1.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Name17", "Department ID", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Name18", "Department Name", 50)})
        Me.ResDepartment1.Name = "ResDepartment1"
        Me.ResDepartment1.NullText = ""
        '
        'colASSET_CODE
        '
        Me.colASSET_CODE.Caption = "Asset Code"
        Me.colASSET_CODE.FieldName = "ASSET_CODE"
        Me.colASSET_CODE.Name = "colASSET_CODE"
        Me.colASSET_CODE.Visible = True
        Me.colASSET_CODE.VisibleIndex = 3
        Me.colASSET_CODE.Width = 116
        '
        'colAC_CODE
        '
        Me.colAC_CODE.Caption = "A/C Code"
        Me.colAC_CODE.FieldName = "AC_CODE"
        Me.colAC_CODE.Name = "colAC_CODE"
        Me.colAC_CODE.Visible = True
        Me.colAC_CODE.VisibleIndex = 4
        Me.colAC_CODE.Width = 87
        '
        'colDESCRIPTION
        '
        Me.colDESCRIPTION.Caption = "Description"
        Me.colDESCRIPTION.FieldName = "DESCRIPTION"
        Me.colDESCRIPTION.Name = "colDESCRIPTION"
        Me.colDESCRIPTION.Visible = True
        Me.colDESCRIPTION.VisibleIndex = 6
        Me.colDESCRIPTION.Width = 128
        '
        'colPURCHASE_CODE
        '
        Me.colPURCHASE_CODE.Caption = "Purchase Code"
        Me.colPURCHASE_CODE.FieldName = "PURCHASE_CODE"
        Me.colPURCHASE_CODE.Name = "colPURCHASE_CODE"
        Me.colPURCHASE_CODE.Visible = True
        Me.colPURCHASE_CODE.VisibleIndex = 5
        Me.colPURCHASE_CODE.Width = 117
        '
        'colMODEL
        '
        Me.colMODEL.Caption = "Model"
        Me.colMODEL.FieldName = "MODEL"
        Me.colMODEL.Name = "colMODEL"
        Me.colMODEL.Visible = True
        Me.colMODEL.VisibleIndex = 7
        Me.colMODEL.Width = 115
        '
        'colQTY
        '
        Me.colQTY.Caption = "Qty"
        Me.colQTY.ColumnEdit = Me.ResInt1
        Me.colQTY.FieldName = "QTY"
        Me.colQTY.Name = "colQTY"
        Me.colQTY.Visible = True
        Me.colQTY.VisibleIndex = 8
        Me.colQTY.Width = 60
        '
        'ResInt1
        '
        Me.ResInt1.AutoHeight = False
        Me.ResInt1.Mask.EditMask = "d"
        Me.ResInt1.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.ResInt1.Name = "ResInt1"
        '
        'colPRICE
        '
        Me.colPRICE.Caption = "Price"
        Me.colPRICE.ColumnEdit = Me.ResDec1
        Me.colPRICE.DisplayFormat.FormatString = "N2"
        Me.colPRICE.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPRICE.FieldName = "PRICE"
        Me.colPRICE.Name = "colPRICE"
        Me.colPRICE.Visible = True
        Me.colPRICE.VisibleIndex = 9
        '
        'ResDec1
        '
        Me.ResDec1.AutoHeight = False
        Me.ResDec1.Mask.EditMask = "n"
        Me.ResDec1.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.ResDec1.Name = "ResDec1"
        '
        'colREMARK
        '
        Me.colREMARK.Caption = "Remark"
        Me.colREMARK.FieldName = "REMARK"
        Me.colREMARK.Name = "colREMARK"
        Me.colREMARK.Visible = True
        Me.colREMARK.VisibleIndex = 16
        Me.colREMARK.Width = 119
        '
        'colBUY_DATE
        '
        Me.colBUY_DATE.Caption = "Buy Date"
        Me.colBUY_DATE.ColumnEdit = Me.ResDate
        Me.colBUY_DATE.FieldName = "BUY_DATE"
        Me.colBUY_DATE.Name = "colBUY_DATE"
        Me.colBUY_DATE.Visible = True
        Me.colBUY_DATE.VisibleIndex = 10
        Me.colBUY_DATE.Width = 76
        '
        'ResDate
        '
        Me.ResDate.AutoHeight = False
        Me.ResDate.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.ResDate.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.ResDate.Mask.ShowPlaceHolders = False
        Me.ResDate.Name = "ResDate"
        '
        'colLIFE
        '
        Me.colLIFE.Caption = "Life"
        Me.colLIFE.ColumnEdit = Me.ResInt1
        Me.colLIFE.FieldName = "LIFE"
        Me.colLIFE.Name = "colLIFE"
        Me.colLIFE.Visible = True
        Me.colLIFE.VisibleIndex = 11
        Me.colLIFE.Width = 45
        '
        'colEXPIRE_DATE
        '
        Me.colEXPIRE_DATE.Caption = "Expire Date"
        Me.colEXPIRE_DATE.ColumnEdit = Me.ResDate
        Me.colEXPIRE_DATE.FieldName = "EXPIRE_DATE"
        Me.colEXPIRE_DATE.Name = "colEXPIRE_DATE"
        Me.colEXPIRE_DATE.Visible = True
        Me.colEXPIRE_DATE.VisibleIndex = 14
        Me.colEXPIRE_DATE.Width = 89
        '
        'colBEGIN_DATE
        '
        Me.colBEGIN_DATE.Caption = "Begin Date"
        Me.colBEGIN_DATE.ColumnEdit = Me.ResDate
        Me.colBEGIN_DATE.FieldName = "BEGIN_DATE"
        Me.colBEGIN_DATE.Name = "colBEGIN_DATE"
        Me.colBEGIN_DATE.Visible = True
        Me.colBEGIN_DATE.VisibleIndex = 12
        Me.colBEGIN_DATE.Width = 88
        '
        'colRATE
        '
        Me.colRATE.Caption = "Rate"
        Me.colRATE.ColumnEdit = Me.ResDec1
        Me.colRATE.FieldName = "RATE"
        Me.colRATE.Name = "colRATE"
        Me.colRATE.Visible = True
        Me.colRATE.VisibleIndex = 13
        '
        'colEND_DATE
        '
        Me.colEND_DATE.Caption = "วันที่ขาย/ทำลาย"
        Me.colEND_DATE.ColumnEdit = Me.ResDate
        Me.colEND_DATE.FieldName = "END_DATE"
        Me.colEND_DATE.Name = "colEND_DATE"
        Me.colEND_DATE.Width = 114
        '
        'colREF
        '
        Me.colREF.Caption = "Reference"
        Me.colREF.FieldName = "REF"
        Me.colREF.Name = "colREF"
        Me.colREF.Visible = True
        Me.colREF.VisibleIndex = 15
        Me.colREF.Width = 87
        '
        'colLOCATION
        '
        Me.colLOCATION.Caption = "Location"
        Me.colLOCATION.FieldName = "LOCATION"
        Me.colLOCATION.Name = "colLOCATION"
        Me.colLOCATION.Visible = True
        Me.colLOCATION.VisibleIndex = 17
        Me.colLOCATION.Width = 84
        '
        'colEMP_CODE
        '
        Me.colEMP_CODE.Caption = "รหัสผู้รับผิดชอบ"
        Me.colEMP_CODE.ColumnEdit = Me.ResEmp1
        Me.colEMP_CODE.FieldName = "EMP_CODE"
        Me.colEMP_CODE.Name = "colEMP_CODE"
        Me.colEMP_CODE.Visible = True
        Me.colEMP_CODE.VisibleIndex = 18
        Me.colEMP_CODE.Width = 107
        '
        'ResEmp1
        '
        Me.ResEmp1.AutoHeight = False
        Me.ResEmp1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ResEmp1.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Name23", "รหัสผู้รับผิดชอบ", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Name24", "ชื่อผู้รับผิดชอบ", 40)})
        Me.ResEmp1.Name = "ResEmp1"
        Me.ResEmp1.NullText = ""
        '
        'colEMP_NAME
        '
        Me.colEMP_NAME.Caption = "ชื่อผู้รับผิดชอบ"
        Me.colEMP_NAME.FieldName = "EMP_NAME"
        Me.colEMP_NAME.Name = "colEMP_NAME"
        Me.colEMP_NAME.OptionsColumn.AllowEdit = False
        Me.colEMP_NAME.OptionsColumn.AllowFocus = False
        Me.colEMP_NAME.Visible = True
        Me.colEMP_NAME.VisibleIndex = 19
        Me.colEMP_NAME.Width = 111
        '
        'ResCheck
        '
        Me.ResCheck.AutoHeight = False
        Me.ResCheck.Name = "ResCheck"
        Me.ResCheck.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.ResCheck.ValueChecked = "*"
        Me.ResCheck.ValueUnchecked = Nothing
        '
        'AS007
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(883, 673)
        Me.Controls.Add(Me.PanelControl3)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Name = "AS007"
        Me.Text = "AS007"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResAssetType2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResAssetGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResDepartment2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResInt2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResDec2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResDate2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResEmp2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxINV_DATE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPS_NO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.CboDepreType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResType1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResDepartment1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResInt1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResDec1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResEmp1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResCheck, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents LblHeader As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TbxINV_DATE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxPS_NO As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents BtnImport As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents ResCheck As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents BtnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnClear As DevExpress.XtraEditors.SimpleButton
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
    Friend WithEvents DataColumn35 As System.Data.DataColumn
    Friend WithEvents DataColumn36 As System.Data.DataColumn
    Friend WithEvents DataColumn37 As System.Data.DataColumn
    Friend WithEvents DataTable2 As System.Data.DataTable
    Friend WithEvents DataColumn38 As System.Data.DataColumn
    Friend WithEvents DataColumn39 As System.Data.DataColumn
    Friend WithEvents DataColumn40 As System.Data.DataColumn
    Friend WithEvents DataColumn41 As System.Data.DataColumn
    Friend WithEvents DataColumn42 As System.Data.DataColumn
    Friend WithEvents DataColumn43 As System.Data.DataColumn
    Friend WithEvents DataColumn44 As System.Data.DataColumn
    Friend WithEvents DataColumn45 As System.Data.DataColumn
    Friend WithEvents DataColumn46 As System.Data.DataColumn
    Friend WithEvents DataColumn47 As System.Data.DataColumn
    Friend WithEvents DataColumn48 As System.Data.DataColumn
    Friend WithEvents DataColumn49 As System.Data.DataColumn
    Friend WithEvents colITEM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colASSET_TYPE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colASSET_GROUP As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDEPARTMENT_ID1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDESCRIPTION1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMODEL1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colQTY1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPRICE1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBUY_DATE1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLIFE1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBEGIN_DATE1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEXPIRE_DATE1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DataColumn50 As System.Data.DataColumn
    Friend WithEvents DataColumn51 As System.Data.DataColumn
    Friend WithEvents DataColumn52 As System.Data.DataColumn
    Friend WithEvents DataColumn53 As System.Data.DataColumn
    Friend WithEvents DataColumn54 As System.Data.DataColumn
    Friend WithEvents colREF1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colREMARK1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLOCATION1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEMP_CODE1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEMP_NAME1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ResAssetGroup2 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents ResAssetType2 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents ResDepartment2 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents ResEmp2 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents ResDate2 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents ResInt2 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents ResDec2 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents ResType1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents ResGroup1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents ResDepartment1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents ResEmp1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents ResInt1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents ResDec1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents ResDate As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents DataColumn55 As System.Data.DataColumn
    Friend WithEvents colRATE1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents CboDepreType As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colASSET_TYPE1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colASSET_GROUP1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDEPARTMENT_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colASSET_CODE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAC_CODE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDESCRIPTION As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPURCHASE_CODE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMODEL As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colQTY As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPRICE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colREMARK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBUY_DATE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLIFE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEXPIRE_DATE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBEGIN_DATE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRATE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEND_DATE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colREF As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLOCATION As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEMP_CODE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEMP_NAME As DevExpress.XtraGrid.Columns.GridColumn
End Class
