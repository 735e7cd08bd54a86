Partial Class DP003
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.DataColumn31 = New System.Data.DataColumn()
        Me.DataColumn30 = New System.Data.DataColumn()
        Me.DataColumn29 = New System.Data.DataColumn()
        Me.DataColumn28 = New System.Data.DataColumn()
        Me.DataColumn32 = New System.Data.DataColumn()
        Me.DataColumn33 = New System.Data.DataColumn()
        Me.DataColumn34 = New System.Data.DataColumn()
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
        Me.colTRANS_FLAG = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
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
        Me.DataColumn35 = New System.Data.DataColumn()
        Me.DataColumn36 = New System.Data.DataColumn()
        Me.DataColumn37 = New System.Data.DataColumn()
        Me.DataColumn38 = New System.Data.DataColumn()
        Me.DataColumn39 = New System.Data.DataColumn()
        Me.DataColumn40 = New System.Data.DataColumn()
        Me.DataColumn41 = New System.Data.DataColumn()
        Me.DataColumn42 = New System.Data.DataColumn()
        Me.DataColumn43 = New System.Data.DataColumn()
        Me.DataColumn44 = New System.Data.DataColumn()
        Me.DataColumn45 = New System.Data.DataColumn()
        Me.DataColumn46 = New System.Data.DataColumn()
        Me.DataColumn47 = New System.Data.DataColumn()
        Me.DataColumn48 = New System.Data.DataColumn()
        Me.DataColumn49 = New System.Data.DataColumn()
        Me.DataColumn50 = New System.Data.DataColumn()
        Me.DataColumn51 = New System.Data.DataColumn()
        Me.BtnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.TextEdit22 = New DevExpress.XtraEditors.TextEdit()
        Me.TbxLife = New DevExpress.XtraEditors.TextEdit()
        Me.TbxDepreYear = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit6 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxDesc = New DevExpress.XtraEditors.TextEdit()
        Me.TbxModel = New DevExpress.XtraEditors.TextEdit()
        Me.TbxSTATUS_DESC = New DevExpress.XtraEditors.TextEdit()
        Me.TbxSTATUS = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit27 = New DevExpress.XtraEditors.TextEdit()
        Me.TbxAC_DEPRE = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit23 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit21 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit17 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit15 = New DevExpress.XtraEditors.TextEdit()
        Me.CbxIsReportDisplay = New DevExpress.XtraEditors.CheckEdit()
        Me.ImgAsset = New DevExpress.XtraEditors.PictureEdit()
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit()
        Me.LueDepartCode = New DevExpress.XtraEditors.LookUpEdit()
        Me.LueAssetGroup = New DevExpress.XtraEditors.LookUpEdit()
        Me.TextEdit2 = New DevExpress.XtraEditors.TextEdit()
        Me.TbxAssetCode = New DevExpress.XtraEditors.TextEdit()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.TextEdit24 = New DevExpress.XtraEditors.TextEdit()
        Me.TbxEndDate = New DevExpress.XtraEditors.TextEdit()
        Me.CbxSold = New DevExpress.XtraEditors.CheckEdit()
        Me.CbxDestroyed = New DevExpress.XtraEditors.CheckEdit()
        Me.TbxDP12 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit33 = New DevExpress.XtraEditors.TextEdit()
        Me.BtnClear = New DevExpress.XtraEditors.SimpleButton()
        Me.TbxDP11 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit35 = New DevExpress.XtraEditors.TextEdit()
        Me.TbxDP10 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit37 = New DevExpress.XtraEditors.TextEdit()
        Me.TbxDP9 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit39 = New DevExpress.XtraEditors.TextEdit()
        Me.TbxDP8 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit19 = New DevExpress.XtraEditors.TextEdit()
        Me.TbxDP7 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit25 = New DevExpress.XtraEditors.TextEdit()
        Me.TbxDP6 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit29 = New DevExpress.XtraEditors.TextEdit()
        Me.TbxDP5 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit31 = New DevExpress.XtraEditors.TextEdit()
        Me.TbxDP4 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit13 = New DevExpress.XtraEditors.TextEdit()
        Me.TbxDP3 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit11 = New DevExpress.XtraEditors.TextEdit()
        Me.TbxDP2 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit9 = New DevExpress.XtraEditors.TextEdit()
        Me.TbxDP1 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit7 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit3 = New DevExpress.XtraEditors.TextEdit()
        Me.TbxACCode = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit4 = New DevExpress.XtraEditors.TextEdit()
        Me.tbxRATE = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit26 = New DevExpress.XtraEditors.TextEdit()
        Me.TbxPrice = New DevExpress.XtraEditors.TextEdit()
        Me.TbxExpireDate = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit14 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit20 = New DevExpress.XtraEditors.TextEdit()
        Me.TbxDEPRE_DATE = New DevExpress.XtraEditors.TextEdit()
        Me.TbxFirstUseDate = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit18 = New DevExpress.XtraEditors.TextEdit()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.LblHeader = New DevExpress.XtraEditors.LabelControl()
        Me.CboAssetType1 = New BraroVio.CboAssetType()
        CType(Me.BandedGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResCheck, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit22.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxLife.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDepreYear.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDesc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxModel.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxSTATUS_DESC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxSTATUS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit27.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxAC_DEPRE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit23.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit21.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit17.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit15.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CbxIsReportDisplay.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImgAsset.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LueDepartCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LueAssetGroup.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxAssetCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.TextEdit24.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxEndDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CbxSold.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CbxDestroyed.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDP12.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit33.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDP11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit35.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDP10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit37.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDP9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit39.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDP8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit19.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDP7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit25.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDP6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit29.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDP5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit31.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDP4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit13.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDP3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDP2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDP1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxACCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxRATE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit26.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPrice.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxExpireDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit14.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit20.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDEPRE_DATE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxFirstUseDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit18.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataColumn31
        '
        Me.DataColumn31.ColumnName = "EMP_NAME"
        '
        'DataColumn30
        '
        Me.DataColumn30.ColumnName = "EMP_CODE"
        '
        'DataColumn29
        '
        Me.DataColumn29.ColumnName = "ASSET_GROUP"
        '
        'DataColumn28
        '
        Me.DataColumn28.ColumnName = "TRANS_DATE"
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
        'BandedGridView1
        '
        Me.BandedGridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.BandedGridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.BandedGridView1.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.BandedGridView1.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BandedGridView1.Bands.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.GridBand2, Me.GridBand1})
        Me.BandedGridView1.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.colAC_CODE, Me.colASSET_CODE, Me.colPURCHASE_CODE, Me.colMODEL, Me.colQTY, Me.colPRICE, Me.colREF, Me.colREMARK, Me.colBUY_DATE, Me.colLIFE, Me.colEXPIRE_DATE, Me.colBEGIN_DATE, Me.colEND_DATE, Me.colLOCATION, Me.colDESTROY_FLAG, Me.colDESTROY_NO, Me.colEMP_CODE, Me.colEMP_NAME, Me.colREPORT_DP_FLAG, Me.colCANCEL_FLAG, Me.colDELETE_FLAG, Me.colTRANS_FLAG, Me.colDESCRIPTION, Me.colDEPARTMENT_ID})
        Me.BandedGridView1.CustomizationFormBounds = New System.Drawing.Rectangle(1015, 566, 217, 222)
        Me.BandedGridView1.GridControl = Me.GridControl1
        Me.BandedGridView1.Name = "BandedGridView1"
        Me.BandedGridView1.OptionsBehavior.Editable = False
        Me.BandedGridView1.OptionsCustomization.AllowFilter = False
        Me.BandedGridView1.OptionsCustomization.AllowGroup = False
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
        Me.GridBand2.Width = 195
        '
        'colAC_CODE
        '
        Me.colAC_CODE.Caption = "AC Code"
        Me.colAC_CODE.FieldName = "AC_CODE"
        Me.colAC_CODE.Name = "colAC_CODE"
        Me.colAC_CODE.Visible = True
        Me.colAC_CODE.Width = 66
        '
        'colASSET_CODE
        '
        Me.colASSET_CODE.Caption = "Asset Code"
        Me.colASSET_CODE.FieldName = "ASSET_CODE"
        Me.colASSET_CODE.Name = "colASSET_CODE"
        Me.colASSET_CODE.Visible = True
        Me.colASSET_CODE.Width = 129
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
        Me.GridBand1.Columns.Add(Me.colTRANS_FLAG)
        Me.GridBand1.MinWidth = 20
        Me.GridBand1.Name = "GridBand1"
        Me.GridBand1.OptionsBand.AllowMove = False
        Me.GridBand1.OptionsBand.AllowPress = False
        Me.GridBand1.Width = 1963
        '
        'colDEPARTMENT_ID
        '
        Me.colDEPARTMENT_ID.Caption = "DEPARTMENT"
        Me.colDEPARTMENT_ID.FieldName = "DEPARTMENT_ID"
        Me.colDEPARTMENT_ID.Name = "colDEPARTMENT_ID"
        Me.colDEPARTMENT_ID.Visible = True
        Me.colDEPARTMENT_ID.Width = 98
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
        Me.colDESCRIPTION.Caption = "DESCRIPTION"
        Me.colDESCRIPTION.FieldName = "DESCRIPTION"
        Me.colDESCRIPTION.Name = "colDESCRIPTION"
        Me.colDESCRIPTION.Visible = True
        Me.colDESCRIPTION.Width = 117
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
        Me.colPRICE.DisplayFormat.FormatString = "n2"
        Me.colPRICE.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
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
        Me.colREMARK.Width = 118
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
        'colTRANS_FLAG
        '
        Me.colTRANS_FLAG.Caption = "Transfer Flag"
        Me.colTRANS_FLAG.ColumnEdit = Me.ResCheck
        Me.colTRANS_FLAG.FieldName = "TRANS_FLAG"
        Me.colTRANS_FLAG.Name = "colTRANS_FLAG"
        Me.colTRANS_FLAG.Visible = True
        Me.colTRANS_FLAG.Width = 99
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GridControl1.DataMember = "Table1"
        Me.GridControl1.DataSource = Me.DataSet1
        Me.GridControl1.EmbeddedNavigator.Name = ""
        Me.GridControl1.Location = New System.Drawing.Point(12, 454)
        Me.GridControl1.MainView = Me.BandedGridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.ResCheck})
        Me.GridControl1.Size = New System.Drawing.Size(945, 243)
        Me.GridControl1.TabIndex = 7
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.BandedGridView1})
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "NewDataSet"
        Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.DataTable1})
        '
        'DataTable1
        '
        Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5, Me.DataColumn6, Me.DataColumn7, Me.DataColumn8, Me.DataColumn9, Me.DataColumn10, Me.DataColumn11, Me.DataColumn12, Me.DataColumn13, Me.DataColumn14, Me.DataColumn15, Me.DataColumn16, Me.DataColumn17, Me.DataColumn18, Me.DataColumn19, Me.DataColumn20, Me.DataColumn21, Me.DataColumn22, Me.DataColumn23, Me.DataColumn24, Me.DataColumn25, Me.DataColumn26, Me.DataColumn27, Me.DataColumn28, Me.DataColumn29, Me.DataColumn30, Me.DataColumn31, Me.DataColumn32, Me.DataColumn33, Me.DataColumn34, Me.DataColumn35, Me.DataColumn36, Me.DataColumn37, Me.DataColumn38, Me.DataColumn39, Me.DataColumn40, Me.DataColumn41, Me.DataColumn42, Me.DataColumn43, Me.DataColumn44, Me.DataColumn45, Me.DataColumn46, Me.DataColumn47, Me.DataColumn48, Me.DataColumn49, Me.DataColumn50, Me.DataColumn51})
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
        'DataColumn35
        '
        Me.DataColumn35.ColumnName = "SUM_AC_DEPRE"
        Me.DataColumn35.DataType = GetType(Decimal)
        '
        'DataColumn36
        '
        Me.DataColumn36.ColumnName = "STATUS"
        '
        'DataColumn37
        '
        Me.DataColumn37.ColumnName = "STATUS_DESC"
        '
        'DataColumn38
        '
        Me.DataColumn38.ColumnName = "DP1"
        Me.DataColumn38.DataType = GetType(Decimal)
        '
        'DataColumn39
        '
        Me.DataColumn39.ColumnName = "DP2"
        Me.DataColumn39.DataType = GetType(Decimal)
        '
        'DataColumn40
        '
        Me.DataColumn40.ColumnName = "DP3"
        Me.DataColumn40.DataType = GetType(Decimal)
        '
        'DataColumn41
        '
        Me.DataColumn41.ColumnName = "DP4"
        Me.DataColumn41.DataType = GetType(Decimal)
        '
        'DataColumn42
        '
        Me.DataColumn42.ColumnName = "DP5"
        Me.DataColumn42.DataType = GetType(Decimal)
        '
        'DataColumn43
        '
        Me.DataColumn43.ColumnName = "DP6"
        Me.DataColumn43.DataType = GetType(Decimal)
        '
        'DataColumn44
        '
        Me.DataColumn44.ColumnName = "DP7"
        Me.DataColumn44.DataType = GetType(Decimal)
        '
        'DataColumn45
        '
        Me.DataColumn45.ColumnName = "DP8"
        Me.DataColumn45.DataType = GetType(Decimal)
        '
        'DataColumn46
        '
        Me.DataColumn46.ColumnName = "DP9"
        Me.DataColumn46.DataType = GetType(Decimal)
        '
        'DataColumn47
        '
        Me.DataColumn47.ColumnName = "DP10"
        Me.DataColumn47.DataType = GetType(Decimal)
        '
        'DataColumn48
        '
        Me.DataColumn48.ColumnName = "DP11"
        Me.DataColumn48.DataType = GetType(Decimal)
        '
        'DataColumn49
        '
        Me.DataColumn49.ColumnName = "DP12"
        Me.DataColumn49.DataType = GetType(Decimal)
        '
        'DataColumn50
        '
        Me.DataColumn50.ColumnName = "DEPARTMENT_ID"
        '
        'DataColumn51
        '
        Me.DataColumn51.ColumnName = "RATE"
        Me.DataColumn51.DataType = GetType(Decimal)
        '
        'BtnSave
        '
        Me.BtnSave.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSave.Appearance.Options.UseFont = True
        Me.BtnSave.Image = My.Resources.Resources.FloppyColor24
        Me.BtnSave.Location = New System.Drawing.Point(819, 310)
        Me.BtnSave.LookAndFeel.SkinName = "iMaginary"
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(120, 40)
        Me.BtnSave.TabIndex = 8
        Me.BtnSave.Text = "บันทึกรายการ"
        '
        'TextEdit22
        '
        Me.TextEdit22.EditValue = "อายุ"
        Me.TextEdit22.Enabled = False
        Me.TextEdit22.Location = New System.Drawing.Point(379, 191)
        Me.TextEdit22.Name = "TextEdit22"
        Me.TextEdit22.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit22.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextEdit22.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.TextEdit22.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit22.Properties.Appearance.Options.UseFont = True
        Me.TextEdit22.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit22.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit22.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit22.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit22.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit22.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.TextEdit22.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit22.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit22.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit22.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit22.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit22.Size = New System.Drawing.Size(63, 26)
        Me.TextEdit22.TabIndex = 136
        '
        'TbxLife
        '
        Me.TbxLife.EnterMoveNextControl = True
        Me.TbxLife.Location = New System.Drawing.Point(446, 191)
        Me.TbxLife.Name = "TbxLife"
        Me.TbxLife.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxLife.Properties.Appearance.Options.UseFont = True
        Me.TbxLife.Properties.Mask.EditMask = "d"
        Me.TbxLife.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxLife.Properties.ReadOnly = True
        Me.TbxLife.Size = New System.Drawing.Size(63, 26)
        Me.TbxLife.TabIndex = 8
        Me.TbxLife.ToolTip = "  กรอกอายุ แล้วเรทจะขึ้นโดยอัตโนมัติ จากการคำนวณค่าเสื่อมแบบเส้นตรง  100/อายุ(ปี)" & _
            "   ค่าที่ได้มีหน่วยเป็นเปอร์เซ็นต์  "
        '
        'TbxDepreYear
        '
        Me.TbxDepreYear.EnterMoveNextControl = True
        Me.TbxDepreYear.Location = New System.Drawing.Point(523, 42)
        Me.TbxDepreYear.Name = "TbxDepreYear"
        Me.TbxDepreYear.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxDepreYear.Properties.Appearance.Options.UseFont = True
        Me.TbxDepreYear.Properties.ReadOnly = True
        Me.TbxDepreYear.Size = New System.Drawing.Size(85, 26)
        Me.TbxDepreYear.TabIndex = 133
        Me.TbxDepreYear.TabStop = False
        '
        'TextEdit6
        '
        Me.TextEdit6.EditValue = "ปีค่าเสื่อม"
        Me.TextEdit6.Enabled = False
        Me.TextEdit6.Location = New System.Drawing.Point(380, 42)
        Me.TextEdit6.Name = "TextEdit6"
        Me.TextEdit6.Properties.Appearance.BackColor = System.Drawing.Color.SteelBlue
        Me.TextEdit6.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextEdit6.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.TextEdit6.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit6.Properties.Appearance.Options.UseFont = True
        Me.TextEdit6.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit6.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit6.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit6.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit6.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit6.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.TextEdit6.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit6.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit6.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit6.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit6.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit6.Size = New System.Drawing.Size(137, 26)
        Me.TextEdit6.TabIndex = 134
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(728, 195)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(14, 20)
        Me.LabelControl1.TabIndex = 132
        Me.LabelControl1.Text = "%"
        '
        'TbxDesc
        '
        Me.TbxDesc.EnterMoveNextControl = True
        Me.TbxDesc.Location = New System.Drawing.Point(236, 135)
        Me.TbxDesc.Name = "TbxDesc"
        Me.TbxDesc.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxDesc.Properties.Appearance.Options.UseFont = True
        Me.TbxDesc.Properties.ReadOnly = True
        Me.TbxDesc.Size = New System.Drawing.Size(491, 26)
        Me.TbxDesc.TabIndex = 5
        '
        'TbxModel
        '
        Me.TbxModel.EnterMoveNextControl = True
        Me.TbxModel.Location = New System.Drawing.Point(236, 163)
        Me.TbxModel.Name = "TbxModel"
        Me.TbxModel.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxModel.Properties.Appearance.Options.UseFont = True
        Me.TbxModel.Properties.ReadOnly = True
        Me.TbxModel.Size = New System.Drawing.Size(491, 26)
        Me.TbxModel.TabIndex = 6
        '
        'TbxSTATUS_DESC
        '
        Me.TbxSTATUS_DESC.EnterMoveNextControl = True
        Me.TbxSTATUS_DESC.Location = New System.Drawing.Point(565, 247)
        Me.TbxSTATUS_DESC.Name = "TbxSTATUS_DESC"
        Me.TbxSTATUS_DESC.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxSTATUS_DESC.Properties.Appearance.Options.UseFont = True
        Me.TbxSTATUS_DESC.Properties.ReadOnly = True
        Me.TbxSTATUS_DESC.Size = New System.Drawing.Size(162, 26)
        Me.TbxSTATUS_DESC.TabIndex = 13
        Me.TbxSTATUS_DESC.TabStop = False
        '
        'TbxSTATUS
        '
        Me.TbxSTATUS.EnterMoveNextControl = True
        Me.TbxSTATUS.Location = New System.Drawing.Point(522, 247)
        Me.TbxSTATUS.Name = "TbxSTATUS"
        Me.TbxSTATUS.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxSTATUS.Properties.Appearance.Options.UseFont = True
        Me.TbxSTATUS.Properties.ReadOnly = True
        Me.TbxSTATUS.Size = New System.Drawing.Size(37, 26)
        Me.TbxSTATUS.TabIndex = 12
        Me.TbxSTATUS.TabStop = False
        '
        'TextEdit27
        '
        Me.TextEdit27.EditValue = "STATUS"
        Me.TextEdit27.Enabled = False
        Me.TextEdit27.Location = New System.Drawing.Point(379, 247)
        Me.TextEdit27.Name = "TextEdit27"
        Me.TextEdit27.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit27.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextEdit27.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.TextEdit27.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit27.Properties.Appearance.Options.UseFont = True
        Me.TextEdit27.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit27.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit27.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit27.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit27.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit27.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.TextEdit27.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit27.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit27.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit27.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit27.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit27.Size = New System.Drawing.Size(138, 26)
        Me.TextEdit27.TabIndex = 124
        '
        'TbxAC_DEPRE
        '
        Me.TbxAC_DEPRE.EnterMoveNextControl = True
        Me.TbxAC_DEPRE.Location = New System.Drawing.Point(236, 247)
        Me.TbxAC_DEPRE.Name = "TbxAC_DEPRE"
        Me.TbxAC_DEPRE.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxAC_DEPRE.Properties.Appearance.Options.UseFont = True
        Me.TbxAC_DEPRE.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxAC_DEPRE.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxAC_DEPRE.Properties.DisplayFormat.FormatString = "n"
        Me.TbxAC_DEPRE.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxAC_DEPRE.Properties.EditFormat.FormatString = "n"
        Me.TbxAC_DEPRE.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxAC_DEPRE.Properties.Mask.EditMask = "n"
        Me.TbxAC_DEPRE.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxAC_DEPRE.Size = New System.Drawing.Size(137, 26)
        Me.TbxAC_DEPRE.TabIndex = 11
        Me.TbxAC_DEPRE.TabStop = False
        '
        'TextEdit23
        '
        Me.TextEdit23.EditValue = "ค่าเสื่อมราคาสะสม" & ChrW(160)
        Me.TextEdit23.Enabled = False
        Me.TextEdit23.Location = New System.Drawing.Point(17, 247)
        Me.TextEdit23.Name = "TextEdit23"
        Me.TextEdit23.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit23.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextEdit23.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.TextEdit23.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit23.Properties.Appearance.Options.UseFont = True
        Me.TextEdit23.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit23.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit23.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit23.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit23.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit23.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.TextEdit23.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit23.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit23.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit23.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit23.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit23.Size = New System.Drawing.Size(213, 26)
        Me.TextEdit23.TabIndex = 122
        '
        'TextEdit21
        '
        Me.TextEdit21.EditValue = "อัตราค่าเสื่อมราคา" & ChrW(160)
        Me.TextEdit21.Enabled = False
        Me.TextEdit21.Location = New System.Drawing.Point(522, 191)
        Me.TextEdit21.Name = "TextEdit21"
        Me.TextEdit21.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit21.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextEdit21.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.TextEdit21.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit21.Properties.Appearance.Options.UseFont = True
        Me.TextEdit21.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit21.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit21.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit21.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit21.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit21.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.TextEdit21.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit21.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit21.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit21.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit21.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit21.Size = New System.Drawing.Size(136, 26)
        Me.TextEdit21.TabIndex = 121
        '
        'TextEdit17
        '
        Me.TextEdit17.EditValue = "ขนาด/ยี่ห้อ/รุ่น"
        Me.TextEdit17.Enabled = False
        Me.TextEdit17.Location = New System.Drawing.Point(17, 163)
        Me.TextEdit17.Name = "TextEdit17"
        Me.TextEdit17.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit17.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextEdit17.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.TextEdit17.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit17.Properties.Appearance.Options.UseFont = True
        Me.TextEdit17.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit17.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit17.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit17.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit17.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit17.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.TextEdit17.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit17.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit17.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit17.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit17.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit17.Size = New System.Drawing.Size(213, 26)
        Me.TextEdit17.TabIndex = 119
        '
        'TextEdit15
        '
        Me.TextEdit15.EditValue = "รายการ"
        Me.TextEdit15.Enabled = False
        Me.TextEdit15.Location = New System.Drawing.Point(17, 135)
        Me.TextEdit15.Name = "TextEdit15"
        Me.TextEdit15.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit15.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextEdit15.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.TextEdit15.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit15.Properties.Appearance.Options.UseFont = True
        Me.TextEdit15.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit15.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit15.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit15.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit15.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit15.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.TextEdit15.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit15.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit15.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit15.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit15.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit15.Size = New System.Drawing.Size(213, 26)
        Me.TextEdit15.TabIndex = 118
        '
        'CbxIsReportDisplay
        '
        Me.CbxIsReportDisplay.Location = New System.Drawing.Point(744, 43)
        Me.CbxIsReportDisplay.Name = "CbxIsReportDisplay"
        Me.CbxIsReportDisplay.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbxIsReportDisplay.Properties.Appearance.ForeColor = System.Drawing.Color.DarkBlue
        Me.CbxIsReportDisplay.Properties.Appearance.Options.UseFont = True
        Me.CbxIsReportDisplay.Properties.Appearance.Options.UseForeColor = True
        Me.CbxIsReportDisplay.Properties.Caption = "ไม่แสดงทรัพย์สินนี้ในรายงาน"
        Me.CbxIsReportDisplay.Size = New System.Drawing.Size(201, 21)
        Me.CbxIsReportDisplay.TabIndex = 15
        '
        'ImgAsset
        '
        Me.ImgAsset.Location = New System.Drawing.Point(746, 73)
        Me.ImgAsset.Name = "ImgAsset"
        Me.ImgAsset.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ImgAsset.Properties.Appearance.Options.UseFont = True
        Me.ImgAsset.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.ImgAsset.Size = New System.Drawing.Size(190, 197)
        Me.ImgAsset.TabIndex = 16
        '
        'TextEdit1
        '
        Me.TextEdit1.EditValue = "หมวดทรัพย์สิน"
        Me.TextEdit1.Location = New System.Drawing.Point(17, 42)
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Properties.Appearance.BackColor = System.Drawing.Color.SteelBlue
        Me.TextEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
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
        Me.TextEdit1.Size = New System.Drawing.Size(213, 26)
        Me.TextEdit1.TabIndex = 69
        '
        'LueDepartCode
        '
        Me.LueDepartCode.EnterMoveNextControl = True
        Me.LueDepartCode.Location = New System.Drawing.Point(236, 70)
        Me.LueDepartCode.Name = "LueDepartCode"
        Me.LueDepartCode.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LueDepartCode.Properties.Appearance.Options.UseFont = True
        Me.LueDepartCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LueDepartCode.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DEPARTMENT_ID", "ID", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DEPARTMENT_NAME", "Department", 120)})
        Me.LueDepartCode.Properties.NullText = ""
        Me.LueDepartCode.Size = New System.Drawing.Size(138, 26)
        Me.LueDepartCode.TabIndex = 2
        '
        'LueAssetGroup
        '
        Me.LueAssetGroup.EnterMoveNextControl = True
        Me.LueAssetGroup.Location = New System.Drawing.Point(236, 42)
        Me.LueAssetGroup.Name = "LueAssetGroup"
        Me.LueAssetGroup.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LueAssetGroup.Properties.Appearance.Options.UseFont = True
        Me.LueAssetGroup.Properties.AutoSearchColumnIndex = 1
        Me.LueAssetGroup.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LueAssetGroup.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("ASSET_GROUP", "Group", 70), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("ASSET_GROUP_DESC", "Description", 150)})
        Me.LueAssetGroup.Properties.NullText = ""
        Me.LueAssetGroup.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.LueAssetGroup.Size = New System.Drawing.Size(138, 26)
        Me.LueAssetGroup.TabIndex = 1
        '
        'TextEdit2
        '
        Me.TextEdit2.EditValue = "แผนก"
        Me.TextEdit2.Location = New System.Drawing.Point(17, 70)
        Me.TextEdit2.Name = "TextEdit2"
        Me.TextEdit2.Properties.Appearance.BackColor = System.Drawing.Color.SteelBlue
        Me.TextEdit2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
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
        Me.TextEdit2.Size = New System.Drawing.Size(213, 26)
        Me.TextEdit2.TabIndex = 70
        '
        'TbxAssetCode
        '
        Me.TbxAssetCode.EnterMoveNextControl = True
        Me.TbxAssetCode.Location = New System.Drawing.Point(523, 70)
        Me.TbxAssetCode.Name = "TbxAssetCode"
        Me.TbxAssetCode.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxAssetCode.Properties.Appearance.Options.UseFont = True
        Me.TbxAssetCode.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxAssetCode.Properties.Mask.ShowPlaceHolders = False
        Me.TbxAssetCode.Size = New System.Drawing.Size(205, 26)
        Me.TbxAssetCode.TabIndex = 3
        '
        'PanelControl2
        '
        Me.PanelControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl2.Controls.Add(Me.CboAssetType1)
        Me.PanelControl2.Controls.Add(Me.TextEdit24)
        Me.PanelControl2.Controls.Add(Me.TbxEndDate)
        Me.PanelControl2.Controls.Add(Me.CbxSold)
        Me.PanelControl2.Controls.Add(Me.CbxDestroyed)
        Me.PanelControl2.Controls.Add(Me.TbxDP12)
        Me.PanelControl2.Controls.Add(Me.BtnSave)
        Me.PanelControl2.Controls.Add(Me.TextEdit33)
        Me.PanelControl2.Controls.Add(Me.BtnClear)
        Me.PanelControl2.Controls.Add(Me.TbxDP11)
        Me.PanelControl2.Controls.Add(Me.TextEdit35)
        Me.PanelControl2.Controls.Add(Me.TbxDP10)
        Me.PanelControl2.Controls.Add(Me.TextEdit37)
        Me.PanelControl2.Controls.Add(Me.TbxDP9)
        Me.PanelControl2.Controls.Add(Me.TextEdit39)
        Me.PanelControl2.Controls.Add(Me.TbxDP8)
        Me.PanelControl2.Controls.Add(Me.TextEdit19)
        Me.PanelControl2.Controls.Add(Me.TbxDP7)
        Me.PanelControl2.Controls.Add(Me.TextEdit25)
        Me.PanelControl2.Controls.Add(Me.TbxDP6)
        Me.PanelControl2.Controls.Add(Me.TextEdit29)
        Me.PanelControl2.Controls.Add(Me.TbxDP5)
        Me.PanelControl2.Controls.Add(Me.TextEdit31)
        Me.PanelControl2.Controls.Add(Me.TbxDP4)
        Me.PanelControl2.Controls.Add(Me.TextEdit13)
        Me.PanelControl2.Controls.Add(Me.TbxDP3)
        Me.PanelControl2.Controls.Add(Me.TextEdit11)
        Me.PanelControl2.Controls.Add(Me.TbxDP2)
        Me.PanelControl2.Controls.Add(Me.TextEdit9)
        Me.PanelControl2.Controls.Add(Me.TbxDP1)
        Me.PanelControl2.Controls.Add(Me.TextEdit7)
        Me.PanelControl2.Controls.Add(Me.TextEdit22)
        Me.PanelControl2.Controls.Add(Me.TbxLife)
        Me.PanelControl2.Controls.Add(Me.TbxDepreYear)
        Me.PanelControl2.Controls.Add(Me.TextEdit6)
        Me.PanelControl2.Controls.Add(Me.LabelControl1)
        Me.PanelControl2.Controls.Add(Me.TbxDesc)
        Me.PanelControl2.Controls.Add(Me.TbxModel)
        Me.PanelControl2.Controls.Add(Me.TbxSTATUS_DESC)
        Me.PanelControl2.Controls.Add(Me.TbxSTATUS)
        Me.PanelControl2.Controls.Add(Me.TextEdit27)
        Me.PanelControl2.Controls.Add(Me.TbxAC_DEPRE)
        Me.PanelControl2.Controls.Add(Me.TextEdit23)
        Me.PanelControl2.Controls.Add(Me.TextEdit21)
        Me.PanelControl2.Controls.Add(Me.TextEdit17)
        Me.PanelControl2.Controls.Add(Me.TextEdit15)
        Me.PanelControl2.Controls.Add(Me.CbxIsReportDisplay)
        Me.PanelControl2.Controls.Add(Me.ImgAsset)
        Me.PanelControl2.Controls.Add(Me.TextEdit1)
        Me.PanelControl2.Controls.Add(Me.LueAssetGroup)
        Me.PanelControl2.Controls.Add(Me.TextEdit2)
        Me.PanelControl2.Controls.Add(Me.LueDepartCode)
        Me.PanelControl2.Controls.Add(Me.TbxAssetCode)
        Me.PanelControl2.Controls.Add(Me.TextEdit3)
        Me.PanelControl2.Controls.Add(Me.TbxACCode)
        Me.PanelControl2.Controls.Add(Me.TextEdit4)
        Me.PanelControl2.Controls.Add(Me.tbxRATE)
        Me.PanelControl2.Controls.Add(Me.TextEdit26)
        Me.PanelControl2.Controls.Add(Me.TbxPrice)
        Me.PanelControl2.Controls.Add(Me.TbxExpireDate)
        Me.PanelControl2.Controls.Add(Me.TextEdit14)
        Me.PanelControl2.Controls.Add(Me.TextEdit20)
        Me.PanelControl2.Controls.Add(Me.TbxDEPRE_DATE)
        Me.PanelControl2.Controls.Add(Me.TbxFirstUseDate)
        Me.PanelControl2.Controls.Add(Me.TextEdit18)
        Me.PanelControl2.Location = New System.Drawing.Point(12, 52)
        Me.PanelControl2.MinimumSize = New System.Drawing.Size(846, 233)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(945, 396)
        Me.PanelControl2.TabIndex = 6
        Me.PanelControl2.Text = "PanelControl2"
        '
        'TextEdit24
        '
        Me.TextEdit24.EditValue = "*วันที่ขาย/ทำลาย*"
        Me.TextEdit24.Enabled = False
        Me.TextEdit24.Location = New System.Drawing.Point(522, 277)
        Me.TextEdit24.Name = "TextEdit24"
        Me.TextEdit24.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit24.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit24.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.TextEdit24.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit24.Properties.Appearance.Options.UseFont = True
        Me.TextEdit24.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit24.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit24.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit24.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit24.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.TextEdit24.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit24.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit24.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.TextEdit24.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit24.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit24.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit24.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit24.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit24.Properties.AutoHeight = False
        Me.TextEdit24.Size = New System.Drawing.Size(106, 22)
        Me.TextEdit24.TabIndex = 164
        '
        'TbxEndDate
        '
        Me.TbxEndDate.EnterMoveNextControl = True
        Me.TbxEndDate.Location = New System.Drawing.Point(634, 277)
        Me.TbxEndDate.Name = "TbxEndDate"
        Me.TbxEndDate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxEndDate.Properties.Appearance.Options.UseFont = True
        Me.TbxEndDate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/([123][0-9])?[0-9][0-9]"
        Me.TbxEndDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxEndDate.Properties.Mask.ShowPlaceHolders = False
        Me.TbxEndDate.Properties.ReadOnly = True
        Me.TbxEndDate.Size = New System.Drawing.Size(93, 22)
        Me.TbxEndDate.TabIndex = 163
        '
        'CbxSold
        '
        Me.CbxSold.Location = New System.Drawing.Point(444, 279)
        Me.CbxSold.Name = "CbxSold"
        Me.CbxSold.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbxSold.Properties.Appearance.ForeColor = System.Drawing.Color.DarkBlue
        Me.CbxSold.Properties.Appearance.Options.UseFont = True
        Me.CbxSold.Properties.Appearance.Options.UseForeColor = True
        Me.CbxSold.Properties.Caption = "ขาย"
        Me.CbxSold.Properties.ReadOnly = True
        Me.CbxSold.Size = New System.Drawing.Size(65, 21)
        Me.CbxSold.TabIndex = 162
        '
        'CbxDestroyed
        '
        Me.CbxDestroyed.Location = New System.Drawing.Point(377, 279)
        Me.CbxDestroyed.Name = "CbxDestroyed"
        Me.CbxDestroyed.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbxDestroyed.Properties.Appearance.ForeColor = System.Drawing.Color.DarkBlue
        Me.CbxDestroyed.Properties.Appearance.Options.UseFont = True
        Me.CbxDestroyed.Properties.Appearance.Options.UseForeColor = True
        Me.CbxDestroyed.Properties.Caption = "ทำลาย"
        Me.CbxDestroyed.Properties.ReadOnly = True
        Me.CbxDestroyed.Size = New System.Drawing.Size(65, 21)
        Me.CbxDestroyed.TabIndex = 161
        '
        'TbxDP12
        '
        Me.TbxDP12.EnterMoveNextControl = True
        Me.TbxDP12.Location = New System.Drawing.Point(678, 364)
        Me.TbxDP12.Name = "TbxDP12"
        Me.TbxDP12.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxDP12.Properties.Appearance.Options.UseFont = True
        Me.TbxDP12.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxDP12.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxDP12.Properties.DisplayFormat.FormatString = "n"
        Me.TbxDP12.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxDP12.Properties.EditFormat.FormatString = "n"
        Me.TbxDP12.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxDP12.Properties.Mask.EditMask = "n"
        Me.TbxDP12.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxDP12.Size = New System.Drawing.Size(137, 26)
        Me.TbxDP12.TabIndex = 159
        Me.TbxDP12.TabStop = False
        '
        'TextEdit33
        '
        Me.TextEdit33.EditValue = "DP12"
        Me.TextEdit33.Enabled = False
        Me.TextEdit33.Location = New System.Drawing.Point(620, 364)
        Me.TextEdit33.Name = "TextEdit33"
        Me.TextEdit33.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit33.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextEdit33.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.TextEdit33.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit33.Properties.Appearance.Options.UseFont = True
        Me.TextEdit33.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit33.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit33.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit33.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit33.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit33.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.TextEdit33.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit33.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit33.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit33.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit33.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit33.Size = New System.Drawing.Size(52, 26)
        Me.TextEdit33.TabIndex = 160
        '
        'BtnClear
        '
        Me.BtnClear.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnClear.Appearance.Options.UseFont = True
        Me.BtnClear.Image = My.Resources.Resources.Broom32
        Me.BtnClear.Location = New System.Drawing.Point(819, 350)
        Me.BtnClear.LookAndFeel.SkinName = "iMaginary"
        Me.BtnClear.Name = "BtnClear"
        Me.BtnClear.Size = New System.Drawing.Size(120, 40)
        Me.BtnClear.TabIndex = 9
        Me.BtnClear.Text = "ล้างหน้าจอ"
        '
        'TbxDP11
        '
        Me.TbxDP11.EnterMoveNextControl = True
        Me.TbxDP11.Location = New System.Drawing.Point(477, 364)
        Me.TbxDP11.Name = "TbxDP11"
        Me.TbxDP11.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxDP11.Properties.Appearance.Options.UseFont = True
        Me.TbxDP11.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxDP11.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxDP11.Properties.DisplayFormat.FormatString = "n"
        Me.TbxDP11.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxDP11.Properties.EditFormat.FormatString = "n"
        Me.TbxDP11.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxDP11.Properties.Mask.EditMask = "n"
        Me.TbxDP11.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxDP11.Size = New System.Drawing.Size(137, 26)
        Me.TbxDP11.TabIndex = 157
        Me.TbxDP11.TabStop = False
        '
        'TextEdit35
        '
        Me.TextEdit35.EditValue = "DP11"
        Me.TextEdit35.Enabled = False
        Me.TextEdit35.Location = New System.Drawing.Point(419, 364)
        Me.TextEdit35.Name = "TextEdit35"
        Me.TextEdit35.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit35.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextEdit35.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.TextEdit35.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit35.Properties.Appearance.Options.UseFont = True
        Me.TextEdit35.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit35.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit35.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit35.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit35.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit35.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.TextEdit35.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit35.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit35.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit35.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit35.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit35.Size = New System.Drawing.Size(52, 26)
        Me.TextEdit35.TabIndex = 158
        '
        'TbxDP10
        '
        Me.TbxDP10.EnterMoveNextControl = True
        Me.TbxDP10.Location = New System.Drawing.Point(276, 364)
        Me.TbxDP10.Name = "TbxDP10"
        Me.TbxDP10.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxDP10.Properties.Appearance.Options.UseFont = True
        Me.TbxDP10.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxDP10.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxDP10.Properties.DisplayFormat.FormatString = "n"
        Me.TbxDP10.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxDP10.Properties.EditFormat.FormatString = "n"
        Me.TbxDP10.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxDP10.Properties.Mask.EditMask = "n"
        Me.TbxDP10.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxDP10.Size = New System.Drawing.Size(137, 26)
        Me.TbxDP10.TabIndex = 155
        Me.TbxDP10.TabStop = False
        '
        'TextEdit37
        '
        Me.TextEdit37.EditValue = "DP10"
        Me.TextEdit37.Enabled = False
        Me.TextEdit37.Location = New System.Drawing.Point(218, 364)
        Me.TextEdit37.Name = "TextEdit37"
        Me.TextEdit37.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit37.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextEdit37.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.TextEdit37.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit37.Properties.Appearance.Options.UseFont = True
        Me.TextEdit37.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit37.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit37.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit37.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit37.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit37.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.TextEdit37.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit37.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit37.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit37.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit37.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit37.Size = New System.Drawing.Size(52, 26)
        Me.TextEdit37.TabIndex = 156
        '
        'TbxDP9
        '
        Me.TbxDP9.EnterMoveNextControl = True
        Me.TbxDP9.Location = New System.Drawing.Point(75, 364)
        Me.TbxDP9.Name = "TbxDP9"
        Me.TbxDP9.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxDP9.Properties.Appearance.Options.UseFont = True
        Me.TbxDP9.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxDP9.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxDP9.Properties.DisplayFormat.FormatString = "n"
        Me.TbxDP9.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxDP9.Properties.EditFormat.FormatString = "n"
        Me.TbxDP9.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxDP9.Properties.Mask.EditMask = "n"
        Me.TbxDP9.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxDP9.Size = New System.Drawing.Size(137, 26)
        Me.TbxDP9.TabIndex = 153
        Me.TbxDP9.TabStop = False
        '
        'TextEdit39
        '
        Me.TextEdit39.EditValue = "DP9"
        Me.TextEdit39.Enabled = False
        Me.TextEdit39.Location = New System.Drawing.Point(17, 364)
        Me.TextEdit39.Name = "TextEdit39"
        Me.TextEdit39.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit39.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextEdit39.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.TextEdit39.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit39.Properties.Appearance.Options.UseFont = True
        Me.TextEdit39.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit39.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit39.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit39.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit39.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit39.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.TextEdit39.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit39.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit39.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit39.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit39.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit39.Size = New System.Drawing.Size(52, 26)
        Me.TextEdit39.TabIndex = 154
        '
        'TbxDP8
        '
        Me.TbxDP8.EnterMoveNextControl = True
        Me.TbxDP8.Location = New System.Drawing.Point(678, 335)
        Me.TbxDP8.Name = "TbxDP8"
        Me.TbxDP8.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxDP8.Properties.Appearance.Options.UseFont = True
        Me.TbxDP8.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxDP8.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxDP8.Properties.DisplayFormat.FormatString = "n"
        Me.TbxDP8.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxDP8.Properties.EditFormat.FormatString = "n"
        Me.TbxDP8.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxDP8.Properties.Mask.EditMask = "n"
        Me.TbxDP8.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxDP8.Size = New System.Drawing.Size(137, 26)
        Me.TbxDP8.TabIndex = 151
        Me.TbxDP8.TabStop = False
        '
        'TextEdit19
        '
        Me.TextEdit19.EditValue = "DP8"
        Me.TextEdit19.Enabled = False
        Me.TextEdit19.Location = New System.Drawing.Point(620, 335)
        Me.TextEdit19.Name = "TextEdit19"
        Me.TextEdit19.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit19.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextEdit19.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.TextEdit19.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit19.Properties.Appearance.Options.UseFont = True
        Me.TextEdit19.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit19.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit19.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit19.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit19.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit19.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.TextEdit19.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit19.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit19.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit19.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit19.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit19.Size = New System.Drawing.Size(52, 26)
        Me.TextEdit19.TabIndex = 152
        '
        'TbxDP7
        '
        Me.TbxDP7.EnterMoveNextControl = True
        Me.TbxDP7.Location = New System.Drawing.Point(477, 335)
        Me.TbxDP7.Name = "TbxDP7"
        Me.TbxDP7.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxDP7.Properties.Appearance.Options.UseFont = True
        Me.TbxDP7.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxDP7.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxDP7.Properties.DisplayFormat.FormatString = "n"
        Me.TbxDP7.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxDP7.Properties.EditFormat.FormatString = "n"
        Me.TbxDP7.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxDP7.Properties.Mask.EditMask = "n"
        Me.TbxDP7.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxDP7.Size = New System.Drawing.Size(137, 26)
        Me.TbxDP7.TabIndex = 149
        Me.TbxDP7.TabStop = False
        '
        'TextEdit25
        '
        Me.TextEdit25.EditValue = "DP7"
        Me.TextEdit25.Enabled = False
        Me.TextEdit25.Location = New System.Drawing.Point(419, 335)
        Me.TextEdit25.Name = "TextEdit25"
        Me.TextEdit25.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit25.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextEdit25.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.TextEdit25.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit25.Properties.Appearance.Options.UseFont = True
        Me.TextEdit25.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit25.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit25.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit25.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit25.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit25.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.TextEdit25.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit25.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit25.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit25.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit25.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit25.Size = New System.Drawing.Size(52, 26)
        Me.TextEdit25.TabIndex = 150
        '
        'TbxDP6
        '
        Me.TbxDP6.EnterMoveNextControl = True
        Me.TbxDP6.Location = New System.Drawing.Point(276, 335)
        Me.TbxDP6.Name = "TbxDP6"
        Me.TbxDP6.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxDP6.Properties.Appearance.Options.UseFont = True
        Me.TbxDP6.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxDP6.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxDP6.Properties.DisplayFormat.FormatString = "n"
        Me.TbxDP6.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxDP6.Properties.EditFormat.FormatString = "n"
        Me.TbxDP6.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxDP6.Properties.Mask.EditMask = "n"
        Me.TbxDP6.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxDP6.Size = New System.Drawing.Size(137, 26)
        Me.TbxDP6.TabIndex = 147
        Me.TbxDP6.TabStop = False
        '
        'TextEdit29
        '
        Me.TextEdit29.EditValue = "DP6"
        Me.TextEdit29.Enabled = False
        Me.TextEdit29.Location = New System.Drawing.Point(218, 335)
        Me.TextEdit29.Name = "TextEdit29"
        Me.TextEdit29.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit29.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextEdit29.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.TextEdit29.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit29.Properties.Appearance.Options.UseFont = True
        Me.TextEdit29.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit29.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit29.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit29.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit29.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit29.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.TextEdit29.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit29.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit29.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit29.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit29.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit29.Size = New System.Drawing.Size(52, 26)
        Me.TextEdit29.TabIndex = 148
        '
        'TbxDP5
        '
        Me.TbxDP5.EnterMoveNextControl = True
        Me.TbxDP5.Location = New System.Drawing.Point(75, 335)
        Me.TbxDP5.Name = "TbxDP5"
        Me.TbxDP5.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxDP5.Properties.Appearance.Options.UseFont = True
        Me.TbxDP5.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxDP5.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxDP5.Properties.DisplayFormat.FormatString = "n"
        Me.TbxDP5.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxDP5.Properties.EditFormat.FormatString = "n"
        Me.TbxDP5.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxDP5.Properties.Mask.EditMask = "n"
        Me.TbxDP5.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxDP5.Size = New System.Drawing.Size(137, 26)
        Me.TbxDP5.TabIndex = 145
        Me.TbxDP5.TabStop = False
        '
        'TextEdit31
        '
        Me.TextEdit31.EditValue = "DP5"
        Me.TextEdit31.Enabled = False
        Me.TextEdit31.Location = New System.Drawing.Point(17, 335)
        Me.TextEdit31.Name = "TextEdit31"
        Me.TextEdit31.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit31.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextEdit31.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.TextEdit31.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit31.Properties.Appearance.Options.UseFont = True
        Me.TextEdit31.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit31.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit31.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit31.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit31.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit31.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.TextEdit31.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit31.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit31.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit31.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit31.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit31.Size = New System.Drawing.Size(52, 26)
        Me.TextEdit31.TabIndex = 146
        '
        'TbxDP4
        '
        Me.TbxDP4.EnterMoveNextControl = True
        Me.TbxDP4.Location = New System.Drawing.Point(678, 307)
        Me.TbxDP4.Name = "TbxDP4"
        Me.TbxDP4.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxDP4.Properties.Appearance.Options.UseFont = True
        Me.TbxDP4.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxDP4.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxDP4.Properties.DisplayFormat.FormatString = "n"
        Me.TbxDP4.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxDP4.Properties.EditFormat.FormatString = "n"
        Me.TbxDP4.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxDP4.Properties.Mask.EditMask = "n"
        Me.TbxDP4.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxDP4.Size = New System.Drawing.Size(137, 26)
        Me.TbxDP4.TabIndex = 143
        Me.TbxDP4.TabStop = False
        '
        'TextEdit13
        '
        Me.TextEdit13.EditValue = "DP4"
        Me.TextEdit13.Enabled = False
        Me.TextEdit13.Location = New System.Drawing.Point(620, 307)
        Me.TextEdit13.Name = "TextEdit13"
        Me.TextEdit13.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit13.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextEdit13.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.TextEdit13.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit13.Properties.Appearance.Options.UseFont = True
        Me.TextEdit13.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit13.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit13.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit13.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit13.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit13.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.TextEdit13.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit13.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit13.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit13.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit13.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit13.Size = New System.Drawing.Size(52, 26)
        Me.TextEdit13.TabIndex = 144
        '
        'TbxDP3
        '
        Me.TbxDP3.EnterMoveNextControl = True
        Me.TbxDP3.Location = New System.Drawing.Point(477, 307)
        Me.TbxDP3.Name = "TbxDP3"
        Me.TbxDP3.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxDP3.Properties.Appearance.Options.UseFont = True
        Me.TbxDP3.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxDP3.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxDP3.Properties.DisplayFormat.FormatString = "n"
        Me.TbxDP3.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxDP3.Properties.EditFormat.FormatString = "n"
        Me.TbxDP3.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxDP3.Properties.Mask.EditMask = "n"
        Me.TbxDP3.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxDP3.Size = New System.Drawing.Size(137, 26)
        Me.TbxDP3.TabIndex = 141
        Me.TbxDP3.TabStop = False
        '
        'TextEdit11
        '
        Me.TextEdit11.EditValue = "DP3"
        Me.TextEdit11.Enabled = False
        Me.TextEdit11.Location = New System.Drawing.Point(419, 307)
        Me.TextEdit11.Name = "TextEdit11"
        Me.TextEdit11.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit11.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextEdit11.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.TextEdit11.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit11.Properties.Appearance.Options.UseFont = True
        Me.TextEdit11.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit11.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit11.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit11.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit11.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit11.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.TextEdit11.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit11.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit11.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit11.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit11.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit11.Size = New System.Drawing.Size(52, 26)
        Me.TextEdit11.TabIndex = 142
        '
        'TbxDP2
        '
        Me.TbxDP2.EnterMoveNextControl = True
        Me.TbxDP2.Location = New System.Drawing.Point(276, 307)
        Me.TbxDP2.Name = "TbxDP2"
        Me.TbxDP2.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxDP2.Properties.Appearance.Options.UseFont = True
        Me.TbxDP2.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxDP2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxDP2.Properties.DisplayFormat.FormatString = "n"
        Me.TbxDP2.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxDP2.Properties.EditFormat.FormatString = "n"
        Me.TbxDP2.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxDP2.Properties.Mask.EditMask = "n"
        Me.TbxDP2.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxDP2.Size = New System.Drawing.Size(137, 26)
        Me.TbxDP2.TabIndex = 139
        Me.TbxDP2.TabStop = False
        '
        'TextEdit9
        '
        Me.TextEdit9.EditValue = "DP2"
        Me.TextEdit9.Enabled = False
        Me.TextEdit9.Location = New System.Drawing.Point(218, 307)
        Me.TextEdit9.Name = "TextEdit9"
        Me.TextEdit9.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit9.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextEdit9.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.TextEdit9.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit9.Properties.Appearance.Options.UseFont = True
        Me.TextEdit9.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit9.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit9.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit9.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit9.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit9.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.TextEdit9.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit9.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit9.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit9.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit9.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit9.Size = New System.Drawing.Size(52, 26)
        Me.TextEdit9.TabIndex = 140
        '
        'TbxDP1
        '
        Me.TbxDP1.EnterMoveNextControl = True
        Me.TbxDP1.Location = New System.Drawing.Point(75, 307)
        Me.TbxDP1.Name = "TbxDP1"
        Me.TbxDP1.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxDP1.Properties.Appearance.Options.UseFont = True
        Me.TbxDP1.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxDP1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxDP1.Properties.DisplayFormat.FormatString = "n"
        Me.TbxDP1.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxDP1.Properties.EditFormat.FormatString = "n"
        Me.TbxDP1.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxDP1.Properties.Mask.EditMask = "n"
        Me.TbxDP1.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxDP1.Size = New System.Drawing.Size(137, 26)
        Me.TbxDP1.TabIndex = 137
        Me.TbxDP1.TabStop = False
        '
        'TextEdit7
        '
        Me.TextEdit7.EditValue = "DP1"
        Me.TextEdit7.Enabled = False
        Me.TextEdit7.Location = New System.Drawing.Point(17, 307)
        Me.TextEdit7.Name = "TextEdit7"
        Me.TextEdit7.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit7.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextEdit7.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.TextEdit7.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit7.Properties.Appearance.Options.UseFont = True
        Me.TextEdit7.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit7.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit7.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit7.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit7.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit7.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.TextEdit7.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit7.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit7.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit7.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit7.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit7.Size = New System.Drawing.Size(52, 26)
        Me.TextEdit7.TabIndex = 138
        '
        'TextEdit3
        '
        Me.TextEdit3.EditValue = "รหัสทรัพย์สินบริษัท"
        Me.TextEdit3.Enabled = False
        Me.TextEdit3.Location = New System.Drawing.Point(380, 70)
        Me.TextEdit3.Name = "TextEdit3"
        Me.TextEdit3.Properties.Appearance.BackColor = System.Drawing.Color.SteelBlue
        Me.TextEdit3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextEdit3.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.TextEdit3.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit3.Properties.Appearance.Options.UseFont = True
        Me.TextEdit3.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit3.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit3.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit3.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit3.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit3.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.TextEdit3.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit3.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit3.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit3.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit3.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit3.Size = New System.Drawing.Size(137, 26)
        Me.TextEdit3.TabIndex = 71
        '
        'TbxACCode
        '
        Me.TbxACCode.EnterMoveNextControl = True
        Me.TbxACCode.Location = New System.Drawing.Point(236, 107)
        Me.TbxACCode.Name = "TbxACCode"
        Me.TbxACCode.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxACCode.Properties.Appearance.Options.UseFont = True
        Me.TbxACCode.Size = New System.Drawing.Size(281, 26)
        Me.TbxACCode.TabIndex = 4
        '
        'TextEdit4
        '
        Me.TextEdit4.EditValue = "รหัสบัญชี"
        Me.TextEdit4.Enabled = False
        Me.TextEdit4.Location = New System.Drawing.Point(17, 107)
        Me.TextEdit4.Name = "TextEdit4"
        Me.TextEdit4.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit4.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextEdit4.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.TextEdit4.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit4.Properties.Appearance.Options.UseFont = True
        Me.TextEdit4.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit4.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit4.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit4.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit4.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit4.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.TextEdit4.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit4.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit4.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit4.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit4.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit4.Size = New System.Drawing.Size(213, 26)
        Me.TextEdit4.TabIndex = 72
        '
        'tbxRATE
        '
        Me.tbxRATE.EnterMoveNextControl = True
        Me.tbxRATE.Location = New System.Drawing.Point(664, 191)
        Me.tbxRATE.Name = "tbxRATE"
        Me.tbxRATE.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxRATE.Properties.Appearance.Options.UseFont = True
        Me.tbxRATE.Properties.ReadOnly = True
        Me.tbxRATE.Size = New System.Drawing.Size(63, 26)
        Me.tbxRATE.TabIndex = 9
        '
        'TextEdit26
        '
        Me.TextEdit26.EditValue = "วันที่สิ้นสุด" & ChrW(160)
        Me.TextEdit26.Enabled = False
        Me.TextEdit26.Location = New System.Drawing.Point(379, 219)
        Me.TextEdit26.Name = "TextEdit26"
        Me.TextEdit26.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit26.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextEdit26.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.TextEdit26.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit26.Properties.Appearance.Options.UseFont = True
        Me.TextEdit26.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit26.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit26.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit26.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit26.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit26.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.TextEdit26.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit26.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit26.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit26.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit26.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit26.Size = New System.Drawing.Size(138, 26)
        Me.TextEdit26.TabIndex = 92
        '
        'TbxPrice
        '
        Me.TbxPrice.EnterMoveNextControl = True
        Me.TbxPrice.Location = New System.Drawing.Point(236, 191)
        Me.TbxPrice.Name = "TbxPrice"
        Me.TbxPrice.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxPrice.Properties.Appearance.Options.UseFont = True
        Me.TbxPrice.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxPrice.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxPrice.Properties.DisplayFormat.FormatString = "n"
        Me.TbxPrice.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxPrice.Properties.EditFormat.FormatString = "n"
        Me.TbxPrice.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxPrice.Properties.Mask.EditMask = "n"
        Me.TbxPrice.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxPrice.Size = New System.Drawing.Size(137, 26)
        Me.TbxPrice.TabIndex = 7
        '
        'TbxExpireDate
        '
        Me.TbxExpireDate.EnterMoveNextControl = True
        Me.TbxExpireDate.Location = New System.Drawing.Point(522, 219)
        Me.TbxExpireDate.Name = "TbxExpireDate"
        Me.TbxExpireDate.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxExpireDate.Properties.Appearance.Options.UseFont = True
        Me.TbxExpireDate.Properties.ReadOnly = True
        Me.TbxExpireDate.Size = New System.Drawing.Size(136, 26)
        Me.TbxExpireDate.TabIndex = 15
        Me.TbxExpireDate.TabStop = False
        '
        'TextEdit14
        '
        Me.TextEdit14.EditValue = "ราคารับเข้า"
        Me.TextEdit14.Enabled = False
        Me.TextEdit14.Location = New System.Drawing.Point(17, 191)
        Me.TextEdit14.Name = "TextEdit14"
        Me.TextEdit14.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit14.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextEdit14.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.TextEdit14.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit14.Properties.Appearance.Options.UseFont = True
        Me.TextEdit14.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit14.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit14.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit14.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit14.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit14.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.TextEdit14.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit14.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit14.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit14.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit14.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit14.Size = New System.Drawing.Size(213, 26)
        Me.TextEdit14.TabIndex = 82
        '
        'TextEdit20
        '
        Me.TextEdit20.EditValue = "วันที่งวดของค่าเสื่อมราคาสะสม" & ChrW(160)
        Me.TextEdit20.Enabled = False
        Me.TextEdit20.Location = New System.Drawing.Point(17, 275)
        Me.TextEdit20.Name = "TextEdit20"
        Me.TextEdit20.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit20.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextEdit20.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.TextEdit20.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit20.Properties.Appearance.Options.UseFont = True
        Me.TextEdit20.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit20.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit20.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit20.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit20.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit20.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.TextEdit20.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit20.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit20.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit20.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit20.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit20.Size = New System.Drawing.Size(213, 26)
        Me.TextEdit20.TabIndex = 89
        '
        'TbxDEPRE_DATE
        '
        Me.TbxDEPRE_DATE.EnterMoveNextControl = True
        Me.TbxDEPRE_DATE.Location = New System.Drawing.Point(236, 275)
        Me.TbxDEPRE_DATE.Name = "TbxDEPRE_DATE"
        Me.TbxDEPRE_DATE.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxDEPRE_DATE.Properties.Appearance.Options.UseFont = True
        Me.TbxDEPRE_DATE.Properties.Mask.EditMask = "([012]?[1-9]|[123]0|31)/(0?[1-9]|1[012])/([123][0-9])?[0-9][0-9]"
        Me.TbxDEPRE_DATE.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxDEPRE_DATE.Size = New System.Drawing.Size(137, 26)
        Me.TbxDEPRE_DATE.TabIndex = 14
        '
        'TbxFirstUseDate
        '
        Me.TbxFirstUseDate.EnterMoveNextControl = True
        Me.TbxFirstUseDate.Location = New System.Drawing.Point(236, 219)
        Me.TbxFirstUseDate.Name = "TbxFirstUseDate"
        Me.TbxFirstUseDate.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxFirstUseDate.Properties.Appearance.Options.UseFont = True
        Me.TbxFirstUseDate.Properties.Mask.EditMask = "([012]?[1-9]|[123]0|31)/(0?[1-9]|1[012])/([123][0-9])?[0-9][0-9]"
        Me.TbxFirstUseDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxFirstUseDate.Properties.ReadOnly = True
        Me.TbxFirstUseDate.Size = New System.Drawing.Size(137, 26)
        Me.TbxFirstUseDate.TabIndex = 10
        '
        'TextEdit18
        '
        Me.TextEdit18.EditValue = "วันที่เริ่มใช้"
        Me.TextEdit18.Enabled = False
        Me.TextEdit18.Location = New System.Drawing.Point(17, 219)
        Me.TextEdit18.Name = "TextEdit18"
        Me.TextEdit18.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit18.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextEdit18.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.TextEdit18.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit18.Properties.Appearance.Options.UseFont = True
        Me.TextEdit18.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit18.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit18.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit18.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit18.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit18.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.TextEdit18.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit18.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit18.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit18.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit18.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit18.Size = New System.Drawing.Size(213, 26)
        Me.TextEdit18.TabIndex = 88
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
        Me.PanelControl1.Size = New System.Drawing.Size(969, 46)
        Me.PanelControl1.TabIndex = 125
        Me.PanelControl1.Text = "PanelControl1"
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit1.EditValue = My.Resources.Resources.CH_logo
        Me.PictureEdit1.Location = New System.Drawing.Point(924, 5)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Size = New System.Drawing.Size(40, 40)
        Me.PictureEdit1.TabIndex = 1
        '
        'LblHeader
        '
        Me.LblHeader.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.LblHeader.Appearance.Options.UseFont = True
        Me.LblHeader.Location = New System.Drawing.Point(12, 9)
        Me.LblHeader.Name = "LblHeader"
        Me.LblHeader.Size = New System.Drawing.Size(759, 31)
        Me.LblHeader.TabIndex = 0
        Me.LblHeader.Text = "[DP003]  โปรแกรมกรอกแก้ไขข้อมูลหลังการประมวลผลราคาค่าเสื่อม"
        '
        'CboAssetType1
        '
        Me.CboAssetType1.AssetType = Nothing
        Me.CboAssetType1.Location = New System.Drawing.Point(17, 5)
        Me.CboAssetType1.Name = "CboAssetType1"
        Me.CboAssetType1.Size = New System.Drawing.Size(591, 32)
        Me.CboAssetType1.TabIndex = 0
        '
        'DP003
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(969, 700)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.GridControl1)
        Me.Name = "DP003"
        Me.Text = "DP003"
        CType(Me.BandedGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResCheck, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit22.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxLife.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDepreYear.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDesc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxModel.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxSTATUS_DESC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxSTATUS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit27.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxAC_DEPRE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit23.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit21.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit17.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit15.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CbxIsReportDisplay.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImgAsset.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LueDepartCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LueAssetGroup.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxAssetCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        CType(Me.TextEdit24.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxEndDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CbxSold.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CbxDestroyed.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDP12.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit33.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDP11.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit35.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDP10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit37.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDP9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit39.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDP8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit19.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDP7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit25.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDP6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit29.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDP5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit31.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDP4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit13.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDP3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit11.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDP2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDP1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxACCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxRATE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit26.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPrice.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxExpireDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit14.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit20.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDEPRE_DATE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxFirstUseDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit18.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
