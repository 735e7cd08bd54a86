Partial Class A001
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TbxEmpName = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit11 = New DevExpress.XtraEditors.TextEdit
        Me.LueEmpCode = New DevExpress.XtraEditors.LookUpEdit
        Me.TextEdit9 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl
        Me.TextEdit7 = New DevExpress.XtraEditors.TextEdit
        Me.tbxDestroyNo = New DevExpress.XtraEditors.TextEdit
        Me.TbxRATE = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit5 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit30 = New DevExpress.XtraEditors.TextEdit
        Me.TbxLocation = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit28 = New DevExpress.XtraEditors.TextEdit
        Me.TbxRemark = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit24 = New DevExpress.XtraEditors.TextEdit
        Me.TbxEndDate = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit26 = New DevExpress.XtraEditors.TextEdit
        Me.TbxExpireDate = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit22 = New DevExpress.XtraEditors.TextEdit
        Me.TbxLife = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit20 = New DevExpress.XtraEditors.TextEdit
        Me.TbxFirstUseDate = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit18 = New DevExpress.XtraEditors.TextEdit
        Me.TbxBuyDate = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit16 = New DevExpress.XtraEditors.TextEdit
        Me.TbxREF = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit14 = New DevExpress.XtraEditors.TextEdit
        Me.TbxPrice = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit12 = New DevExpress.XtraEditors.TextEdit
        Me.TbxQty = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit10 = New DevExpress.XtraEditors.TextEdit
        Me.TbxModel = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit8 = New DevExpress.XtraEditors.TextEdit
        Me.TbxDesc = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit6 = New DevExpress.XtraEditors.TextEdit
        Me.TbxPurchaseCode = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit4 = New DevExpress.XtraEditors.TextEdit
        Me.TbxACCode = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit3 = New DevExpress.XtraEditors.TextEdit
        Me.TbxAssetCode = New DevExpress.XtraEditors.TextEdit
        Me.LueDepartCode = New DevExpress.XtraEditors.LookUpEdit
        Me.TextEdit2 = New DevExpress.XtraEditors.TextEdit
        Me.LueAssetGroup = New DevExpress.XtraEditors.LookUpEdit
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.ImageBox1 = New BraroVio.ImageBox
        Me.CboAssetType1 = New BraroVio.CboAssetType
        Me.SearchAssetGroup1 = New BraroVio.SearchAssetGroup
        Me.TbxLasetAssetCode = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit15 = New DevExpress.XtraEditors.TextEdit
        Me.CbxDestroyed = New DevExpress.XtraEditors.CheckEdit
        Me.CbxIsReportDisplay = New DevExpress.XtraEditors.CheckEdit
        Me.LueLocationID = New DevExpress.XtraEditors.LookUpEdit
        Me.TextEdit13 = New DevExpress.XtraEditors.TextEdit
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.tbxDateformat = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.RepositoryItemCheckEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.RepositoryItemCheckEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.RepositoryItemTextEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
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
        Me.colTRANS_FLAG = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colUSER_ID = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colUPDATE_TIME = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.BtnSave = New DevExpress.XtraEditors.SimpleButton
        Me.BtnDel = New DevExpress.XtraEditors.SimpleButton
        Me.PopOption = New DevExpress.XtraEditors.PopupContainerEdit
        Me.PopupOption = New DevExpress.XtraEditors.PopupContainerControl
        Me.CbxOption2 = New DevExpress.XtraEditors.CheckEdit
        Me.CbxOption3 = New DevExpress.XtraEditors.CheckEdit
        Me.CbxOption1 = New DevExpress.XtraEditors.CheckEdit
        Me.CbxOption4 = New DevExpress.XtraEditors.CheckEdit
        Me.CbxOption5 = New DevExpress.XtraEditors.CheckEdit
        Me.BtnClear = New DevExpress.XtraEditors.SimpleButton
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.LblHeader = New DevExpress.XtraEditors.LabelControl
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.BtnLoadRef = New DevExpress.XtraEditors.SimpleButton
        CType(Me.TbxEmpName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LueEmpCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxDestroyNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxRATE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit30.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxLocation.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit28.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxRemark.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit24.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxEndDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit26.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxExpireDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit22.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxLife.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit20.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxFirstUseDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit18.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxBuyDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit16.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxREF.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit14.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPrice.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit12.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxModel.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDesc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPurchaseCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxACCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxAssetCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LueDepartCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LueAssetGroup.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.TbxLasetAssetCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit15.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CbxDestroyed.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CbxIsReportDisplay.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LueLocationID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit13.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxDateformat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BandedGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResCheck, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopOption.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupOption, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PopupOption.SuspendLayout()
        CType(Me.CbxOption2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CbxOption3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CbxOption1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CbxOption4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CbxOption5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TbxEmpName
        '
        Me.TbxEmpName.Location = New System.Drawing.Point(375, 250)
        Me.TbxEmpName.Name = "TbxEmpName"
        Me.TbxEmpName.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxEmpName.Properties.Appearance.Options.UseFont = True
        Me.TbxEmpName.Properties.ReadOnly = True
        Me.TbxEmpName.Size = New System.Drawing.Size(252, 22)
        Me.TbxEmpName.TabIndex = 22
        '
        'TextEdit11
        '
        Me.TextEdit11.EditValue = "ชื่อผู้รับผิดชอบ"
        Me.TextEdit11.Enabled = False
        Me.TextEdit11.Location = New System.Drawing.Point(375, 229)
        Me.TextEdit11.Name = "TextEdit11"
        Me.TextEdit11.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit11.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        Me.TextEdit11.Size = New System.Drawing.Size(252, 22)
        Me.TextEdit11.TabIndex = 111
        '
        'LueEmpCode
        '
        Me.LueEmpCode.EnterMoveNextControl = True
        Me.LueEmpCode.Location = New System.Drawing.Point(262, 250)
        Me.LueEmpCode.Name = "LueEmpCode"
        Me.LueEmpCode.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LueEmpCode.Properties.Appearance.Options.UseFont = True
        Me.LueEmpCode.Properties.AutoSearchColumnIndex = 1
        Me.LueEmpCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LueEmpCode.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("PCODE", "รหัส", 70), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("PNAME", "ชื่อ", 150)})
        Me.LueEmpCode.Properties.NullText = ""
        Me.LueEmpCode.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.LueEmpCode.Size = New System.Drawing.Size(114, 22)
        Me.LueEmpCode.TabIndex = 21
        '
        'TextEdit9
        '
        Me.TextEdit9.EditValue = "รหัสผู้รับผิดชอบ"
        Me.TextEdit9.Enabled = False
        Me.TextEdit9.Location = New System.Drawing.Point(262, 229)
        Me.TextEdit9.Name = "TextEdit9"
        Me.TextEdit9.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit9.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        Me.TextEdit9.Size = New System.Drawing.Size(114, 22)
        Me.TextEdit9.TabIndex = 110
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Appearance.Options.UseTextOptions = True
        Me.LabelControl8.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl8.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl8.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl8.Location = New System.Drawing.Point(430, 185)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(201, 40)
        Me.LabelControl8.TabIndex = 109
        Me.LabelControl8.Text = "* ช่องวันที่ขาย/ทำลาย สำหรับขายทรัพย์สิน หรือโอนทรัพย์สิน ต่างสาขาเท่านั้น ระบบ" & _
            "จะคำนวณค่าเสื่อมถึงวันที่ขาย/โอน *"
        '
        'TextEdit7
        '
        Me.TextEdit7.EditValue = "หมายเลขใบกำกับ/ทำลาย"
        Me.TextEdit7.Enabled = False
        Me.TextEdit7.Location = New System.Drawing.Point(5, 229)
        Me.TextEdit7.Name = "TextEdit7"
        Me.TextEdit7.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit7.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        Me.TextEdit7.Properties.ReadOnly = True
        Me.TextEdit7.Size = New System.Drawing.Size(258, 22)
        Me.TextEdit7.TabIndex = 105
        '
        'tbxDestroyNo
        '
        Me.tbxDestroyNo.EnterMoveNextControl = True
        Me.tbxDestroyNo.Location = New System.Drawing.Point(5, 250)
        Me.tbxDestroyNo.Name = "tbxDestroyNo"
        Me.tbxDestroyNo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbxDestroyNo.Properties.Appearance.Options.UseFont = True
        Me.tbxDestroyNo.Size = New System.Drawing.Size(258, 22)
        Me.tbxDestroyNo.TabIndex = 20
        '
        'TbxRATE
        '
        Me.TbxRATE.EnterMoveNextControl = True
        Me.TbxRATE.Location = New System.Drawing.Point(375, 162)
        Me.TbxRATE.Name = "TbxRATE"
        Me.TbxRATE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxRATE.Properties.Appearance.Options.UseFont = True
        Me.TbxRATE.Properties.DisplayFormat.FormatString = "N2"
        Me.TbxRATE.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxRATE.Properties.EditFormat.FormatString = "N2"
        Me.TbxRATE.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxRATE.Properties.Mask.EditMask = "N2"
        Me.TbxRATE.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxRATE.Properties.ReadOnly = True
        Me.TbxRATE.Size = New System.Drawing.Size(53, 22)
        Me.TbxRATE.TabIndex = 14
        Me.TbxRATE.TabStop = False
        '
        'TextEdit5
        '
        Me.TextEdit5.EditValue = "เรท"
        Me.TextEdit5.Enabled = False
        Me.TextEdit5.Location = New System.Drawing.Point(375, 141)
        Me.TextEdit5.Name = "TextEdit5"
        Me.TextEdit5.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit5.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit5.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.TextEdit5.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit5.Properties.Appearance.Options.UseFont = True
        Me.TextEdit5.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit5.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit5.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit5.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit5.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit5.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.TextEdit5.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit5.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit5.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit5.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit5.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit5.Size = New System.Drawing.Size(53, 22)
        Me.TextEdit5.TabIndex = 91
        '
        'TextEdit30
        '
        Me.TextEdit30.EditValue = "ชื่อสถานที่เก็บ"
        Me.TextEdit30.Enabled = False
        Me.TextEdit30.Location = New System.Drawing.Point(293, 185)
        Me.TextEdit30.Name = "TextEdit30"
        Me.TextEdit30.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit30.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit30.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.TextEdit30.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit30.Properties.Appearance.Options.UseFont = True
        Me.TextEdit30.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit30.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit30.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit30.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit30.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit30.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.TextEdit30.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit30.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit30.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit30.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit30.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit30.Size = New System.Drawing.Size(136, 22)
        Me.TextEdit30.TabIndex = 102
        '
        'TbxLocation
        '
        Me.TbxLocation.EnterMoveNextControl = True
        Me.TbxLocation.Location = New System.Drawing.Point(293, 206)
        Me.TbxLocation.Name = "TbxLocation"
        Me.TbxLocation.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxLocation.Properties.Appearance.Options.UseFont = True
        Me.TbxLocation.Properties.ReadOnly = True
        Me.TbxLocation.Size = New System.Drawing.Size(136, 22)
        Me.TbxLocation.TabIndex = 19
        Me.TbxLocation.TabStop = False
        '
        'TextEdit28
        '
        Me.TextEdit28.EditValue = "หมายเหตุ"
        Me.TextEdit28.Enabled = False
        Me.TextEdit28.Location = New System.Drawing.Point(5, 185)
        Me.TextEdit28.Name = "TextEdit28"
        Me.TextEdit28.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit28.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit28.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.TextEdit28.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit28.Properties.Appearance.Options.UseFont = True
        Me.TextEdit28.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit28.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit28.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit28.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit28.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit28.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.TextEdit28.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit28.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit28.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit28.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit28.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit28.Size = New System.Drawing.Size(216, 22)
        Me.TextEdit28.TabIndex = 101
        '
        'TbxRemark
        '
        Me.TbxRemark.EnterMoveNextControl = True
        Me.TbxRemark.Location = New System.Drawing.Point(5, 206)
        Me.TbxRemark.Name = "TbxRemark"
        Me.TbxRemark.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxRemark.Properties.Appearance.Options.UseFont = True
        Me.TbxRemark.Size = New System.Drawing.Size(216, 22)
        Me.TbxRemark.TabIndex = 17
        '
        'TextEdit24
        '
        Me.TextEdit24.EditValue = "*วันที่ขาย/ทำลาย*"
        Me.TextEdit24.Enabled = False
        Me.TextEdit24.Location = New System.Drawing.Point(520, 141)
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
        Me.TextEdit24.TabIndex = 93
        '
        'TbxEndDate
        '
        Me.TbxEndDate.EnterMoveNextControl = True
        Me.TbxEndDate.Location = New System.Drawing.Point(520, 162)
        Me.TbxEndDate.Name = "TbxEndDate"
        Me.TbxEndDate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxEndDate.Properties.Appearance.Options.UseFont = True
        Me.TbxEndDate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/([123][0-9])?[0-9][0-9]"
        Me.TbxEndDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxEndDate.Properties.Mask.ShowPlaceHolders = False
        Me.TbxEndDate.Properties.ReadOnly = True
        Me.TbxEndDate.Size = New System.Drawing.Size(106, 22)
        Me.TbxEndDate.TabIndex = 16
        '
        'TextEdit26
        '
        Me.TextEdit26.EditValue = "วันหมดอายุ"
        Me.TextEdit26.Enabled = False
        Me.TextEdit26.Location = New System.Drawing.Point(427, 141)
        Me.TextEdit26.Name = "TextEdit26"
        Me.TextEdit26.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit26.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        Me.TextEdit26.Size = New System.Drawing.Size(94, 22)
        Me.TextEdit26.TabIndex = 92
        '
        'TbxExpireDate
        '
        Me.TbxExpireDate.EnterMoveNextControl = True
        Me.TbxExpireDate.Location = New System.Drawing.Point(427, 162)
        Me.TbxExpireDate.Name = "TbxExpireDate"
        Me.TbxExpireDate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxExpireDate.Properties.Appearance.Options.UseFont = True
        Me.TbxExpireDate.Properties.ReadOnly = True
        Me.TbxExpireDate.Size = New System.Drawing.Size(94, 22)
        Me.TbxExpireDate.TabIndex = 15
        Me.TbxExpireDate.TabStop = False
        '
        'TextEdit22
        '
        Me.TextEdit22.EditValue = "อายุ"
        Me.TextEdit22.Enabled = False
        Me.TextEdit22.Location = New System.Drawing.Point(313, 141)
        Me.TextEdit22.Name = "TextEdit22"
        Me.TextEdit22.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit22.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        Me.TextEdit22.Size = New System.Drawing.Size(63, 22)
        Me.TextEdit22.TabIndex = 90
        '
        'TbxLife
        '
        Me.TbxLife.EnterMoveNextControl = True
        Me.TbxLife.Location = New System.Drawing.Point(313, 162)
        Me.TbxLife.Name = "TbxLife"
        Me.TbxLife.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxLife.Properties.Appearance.Options.UseFont = True
        Me.TbxLife.Properties.Mask.EditMask = "d"
        Me.TbxLife.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxLife.Size = New System.Drawing.Size(63, 22)
        Me.TbxLife.TabIndex = 13
        Me.TbxLife.ToolTip = "  กรอกอายุ แล้วเรทจะขึ้นโดยอัตโนมัติ จากการคำนวณค่าเสื่อมแบบเส้นตรง  100/อายุ(" & _
            "ปี)   ค่าที่ได้มีหน่วยเป็นเปอร์เซ็นต์  "
        '
        'TextEdit20
        '
        Me.TextEdit20.EditValue = "วันที่เริ่มใช้"
        Me.TextEdit20.Enabled = False
        Me.TextEdit20.Location = New System.Drawing.Point(220, 141)
        Me.TextEdit20.Name = "TextEdit20"
        Me.TextEdit20.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit20.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        Me.TextEdit20.Size = New System.Drawing.Size(94, 22)
        Me.TextEdit20.TabIndex = 89
        '
        'TbxFirstUseDate
        '
        Me.TbxFirstUseDate.EnterMoveNextControl = True
        Me.TbxFirstUseDate.Location = New System.Drawing.Point(220, 162)
        Me.TbxFirstUseDate.Name = "TbxFirstUseDate"
        Me.TbxFirstUseDate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxFirstUseDate.Properties.Appearance.Options.UseFont = True
        Me.TbxFirstUseDate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/([123][0-9])?[0-9][0-9]"
        Me.TbxFirstUseDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxFirstUseDate.Properties.Mask.ShowPlaceHolders = False
        Me.TbxFirstUseDate.Size = New System.Drawing.Size(94, 22)
        Me.TbxFirstUseDate.TabIndex = 12
        '
        'TextEdit18
        '
        Me.TextEdit18.EditValue = "วันที่ซื้อ"
        Me.TextEdit18.Enabled = False
        Me.TextEdit18.Location = New System.Drawing.Point(127, 141)
        Me.TextEdit18.Name = "TextEdit18"
        Me.TextEdit18.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit18.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        Me.TextEdit18.Size = New System.Drawing.Size(94, 22)
        Me.TextEdit18.TabIndex = 88
        '
        'TbxBuyDate
        '
        Me.TbxBuyDate.EnterMoveNextControl = True
        Me.TbxBuyDate.Location = New System.Drawing.Point(127, 162)
        Me.TbxBuyDate.Name = "TbxBuyDate"
        Me.TbxBuyDate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxBuyDate.Properties.Appearance.Options.UseFont = True
        Me.TbxBuyDate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/([123][0-9])?[0-9][0-9]"
        Me.TbxBuyDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxBuyDate.Properties.Mask.ShowPlaceHolders = False
        Me.TbxBuyDate.Size = New System.Drawing.Size(94, 22)
        Me.TbxBuyDate.TabIndex = 11
        '
        'TextEdit16
        '
        Me.TextEdit16.EditValue = "ผู้เบิก/ทะเบียนรถ"
        Me.TextEdit16.Enabled = False
        Me.TextEdit16.Location = New System.Drawing.Point(5, 141)
        Me.TextEdit16.Name = "TextEdit16"
        Me.TextEdit16.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit16.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit16.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.TextEdit16.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit16.Properties.Appearance.Options.UseFont = True
        Me.TextEdit16.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit16.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit16.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit16.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit16.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit16.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.TextEdit16.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit16.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit16.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit16.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit16.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit16.Size = New System.Drawing.Size(123, 22)
        Me.TextEdit16.TabIndex = 87
        '
        'TbxREF
        '
        Me.TbxREF.EnterMoveNextControl = True
        Me.TbxREF.Location = New System.Drawing.Point(5, 162)
        Me.TbxREF.Name = "TbxREF"
        Me.TbxREF.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxREF.Properties.Appearance.Options.UseFont = True
        Me.TbxREF.Size = New System.Drawing.Size(123, 22)
        Me.TbxREF.TabIndex = 10
        '
        'TextEdit14
        '
        Me.TextEdit14.EditValue = "ราคา"
        Me.TextEdit14.Enabled = False
        Me.TextEdit14.Location = New System.Drawing.Point(514, 96)
        Me.TextEdit14.Name = "TextEdit14"
        Me.TextEdit14.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit14.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        Me.TextEdit14.Size = New System.Drawing.Size(112, 22)
        Me.TextEdit14.TabIndex = 82
        '
        'TbxPrice
        '
        Me.TbxPrice.EnterMoveNextControl = True
        Me.TbxPrice.Location = New System.Drawing.Point(514, 117)
        Me.TbxPrice.Name = "TbxPrice"
        Me.TbxPrice.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxPrice.Properties.Appearance.Options.UseFont = True
        Me.TbxPrice.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxPrice.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxPrice.Properties.DisplayFormat.FormatString = "N2"
        Me.TbxPrice.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxPrice.Properties.EditFormat.FormatString = "N2"
        Me.TbxPrice.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxPrice.Properties.Mask.EditMask = "N2"
        Me.TbxPrice.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxPrice.Size = New System.Drawing.Size(112, 22)
        Me.TbxPrice.TabIndex = 9
        '
        'TextEdit12
        '
        Me.TextEdit12.EditValue = "จำนวน"
        Me.TextEdit12.Enabled = False
        Me.TextEdit12.Location = New System.Drawing.Point(439, 96)
        Me.TextEdit12.Name = "TextEdit12"
        Me.TextEdit12.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit12.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit12.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.TextEdit12.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit12.Properties.Appearance.Options.UseFont = True
        Me.TextEdit12.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit12.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit12.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit12.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit12.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit12.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.TextEdit12.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit12.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit12.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit12.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit12.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit12.Size = New System.Drawing.Size(76, 22)
        Me.TextEdit12.TabIndex = 81
        '
        'TbxQty
        '
        Me.TbxQty.EnterMoveNextControl = True
        Me.TbxQty.Location = New System.Drawing.Point(439, 117)
        Me.TbxQty.Name = "TbxQty"
        Me.TbxQty.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxQty.Properties.Appearance.Options.UseFont = True
        Me.TbxQty.Size = New System.Drawing.Size(76, 22)
        Me.TbxQty.TabIndex = 8
        '
        'TextEdit10
        '
        Me.TextEdit10.EditValue = "ขนาด/ยี่ห้อ/รุ่น"
        Me.TextEdit10.Enabled = False
        Me.TextEdit10.Location = New System.Drawing.Point(262, 96)
        Me.TextEdit10.Name = "TextEdit10"
        Me.TextEdit10.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit10.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit10.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.TextEdit10.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit10.Properties.Appearance.Options.UseFont = True
        Me.TextEdit10.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit10.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit10.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit10.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit10.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit10.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.TextEdit10.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit10.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit10.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit10.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit10.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit10.Size = New System.Drawing.Size(178, 22)
        Me.TextEdit10.TabIndex = 80
        '
        'TbxModel
        '
        Me.TbxModel.EnterMoveNextControl = True
        Me.TbxModel.Location = New System.Drawing.Point(262, 117)
        Me.TbxModel.Name = "TbxModel"
        Me.TbxModel.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxModel.Properties.Appearance.Options.UseFont = True
        Me.TbxModel.Size = New System.Drawing.Size(178, 22)
        Me.TbxModel.TabIndex = 7
        '
        'TextEdit8
        '
        Me.TextEdit8.EditValue = "รายการ"
        Me.TextEdit8.Enabled = False
        Me.TextEdit8.Location = New System.Drawing.Point(5, 96)
        Me.TextEdit8.Name = "TextEdit8"
        Me.TextEdit8.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit8.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit8.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.TextEdit8.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit8.Properties.Appearance.Options.UseFont = True
        Me.TextEdit8.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit8.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit8.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit8.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit8.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit8.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.TextEdit8.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit8.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit8.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit8.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit8.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit8.Size = New System.Drawing.Size(258, 22)
        Me.TextEdit8.TabIndex = 79
        '
        'TbxDesc
        '
        Me.TbxDesc.EnterMoveNextControl = True
        Me.TbxDesc.Location = New System.Drawing.Point(5, 117)
        Me.TbxDesc.Name = "TbxDesc"
        Me.TbxDesc.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxDesc.Properties.Appearance.Options.UseFont = True
        Me.TbxDesc.Size = New System.Drawing.Size(258, 22)
        Me.TbxDesc.TabIndex = 6
        '
        'TextEdit6
        '
        Me.TextEdit6.EditValue = "รหัสของจัดซื้อ"
        Me.TextEdit6.Enabled = False
        Me.TextEdit6.Location = New System.Drawing.Point(514, 51)
        Me.TextEdit6.Name = "TextEdit6"
        Me.TextEdit6.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit6.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        Me.TextEdit6.Size = New System.Drawing.Size(112, 22)
        Me.TextEdit6.TabIndex = 73
        '
        'TbxPurchaseCode
        '
        Me.TbxPurchaseCode.EnterMoveNextControl = True
        Me.TbxPurchaseCode.Location = New System.Drawing.Point(514, 72)
        Me.TbxPurchaseCode.Name = "TbxPurchaseCode"
        Me.TbxPurchaseCode.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxPurchaseCode.Properties.Appearance.Options.UseFont = True
        Me.TbxPurchaseCode.Size = New System.Drawing.Size(112, 22)
        Me.TbxPurchaseCode.TabIndex = 5
        '
        'TextEdit4
        '
        Me.TextEdit4.EditValue = "A/C Code"
        Me.TextEdit4.Enabled = False
        Me.TextEdit4.Location = New System.Drawing.Point(396, 51)
        Me.TextEdit4.Name = "TextEdit4"
        Me.TextEdit4.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit4.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        Me.TextEdit4.Size = New System.Drawing.Size(119, 22)
        Me.TextEdit4.TabIndex = 72
        '
        'TbxACCode
        '
        Me.TbxACCode.EnterMoveNextControl = True
        Me.TbxACCode.Location = New System.Drawing.Point(396, 72)
        Me.TbxACCode.Name = "TbxACCode"
        Me.TbxACCode.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxACCode.Properties.Appearance.Options.UseFont = True
        Me.TbxACCode.Size = New System.Drawing.Size(119, 22)
        Me.TbxACCode.TabIndex = 4
        '
        'TextEdit3
        '
        Me.TextEdit3.EditValue = "รหัสทรัพย์สินบริษัท"
        Me.TextEdit3.Enabled = False
        Me.TextEdit3.Location = New System.Drawing.Point(192, 51)
        Me.TextEdit3.Name = "TextEdit3"
        Me.TextEdit3.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        Me.TextEdit3.Size = New System.Drawing.Size(205, 22)
        Me.TextEdit3.TabIndex = 71
        '
        'TbxAssetCode
        '
        Me.TbxAssetCode.EnterMoveNextControl = True
        Me.TbxAssetCode.Location = New System.Drawing.Point(192, 72)
        Me.TbxAssetCode.Name = "TbxAssetCode"
        Me.TbxAssetCode.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxAssetCode.Properties.Appearance.Options.UseFont = True
        Me.TbxAssetCode.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxAssetCode.Properties.Mask.ShowPlaceHolders = False
        Me.TbxAssetCode.Size = New System.Drawing.Size(205, 22)
        Me.TbxAssetCode.TabIndex = 3
        '
        'LueDepartCode
        '
        Me.LueDepartCode.EnterMoveNextControl = True
        Me.LueDepartCode.Location = New System.Drawing.Point(118, 72)
        Me.LueDepartCode.Name = "LueDepartCode"
        Me.LueDepartCode.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LueDepartCode.Properties.Appearance.Options.UseFont = True
        Me.LueDepartCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LueDepartCode.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DEPARTMENT_ID", "ID", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DEPARTMENT_NAME", "Department", 120)})
        Me.LueDepartCode.Properties.NullText = ""
        Me.LueDepartCode.Size = New System.Drawing.Size(75, 22)
        Me.LueDepartCode.TabIndex = 2
        '
        'TextEdit2
        '
        Me.TextEdit2.EditValue = "แผนก"
        Me.TextEdit2.Location = New System.Drawing.Point(118, 51)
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
        Me.TextEdit2.TabIndex = 70
        '
        'LueAssetGroup
        '
        Me.LueAssetGroup.EnterMoveNextControl = True
        Me.LueAssetGroup.Location = New System.Drawing.Point(5, 72)
        Me.LueAssetGroup.Name = "LueAssetGroup"
        Me.LueAssetGroup.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LueAssetGroup.Properties.Appearance.Options.UseFont = True
        Me.LueAssetGroup.Properties.AutoSearchColumnIndex = 1
        Me.LueAssetGroup.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LueAssetGroup.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("ASSET_GROUP", "Group", 70), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("ASSET_GROUP_DESC", "Description", 150), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("MODEL", "Model", 100), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("PURCHASE_CODE", "Purchase Code", 80)})
        Me.LueAssetGroup.Properties.NullText = ""
        Me.LueAssetGroup.Properties.PopupWidth = 300
        Me.LueAssetGroup.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.LueAssetGroup.Size = New System.Drawing.Size(114, 22)
        Me.LueAssetGroup.TabIndex = 1
        '
        'TextEdit1
        '
        Me.TextEdit1.EditValue = "หมวดทรัพย์สิน"
        Me.TextEdit1.Location = New System.Drawing.Point(5, 51)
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
        Me.TextEdit1.TabIndex = 69
        '
        'PanelControl2
        '
        Me.PanelControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl2.Controls.Add(Me.ImageBox1)
        Me.PanelControl2.Controls.Add(Me.CboAssetType1)
        Me.PanelControl2.Controls.Add(Me.SearchAssetGroup1)
        Me.PanelControl2.Controls.Add(Me.TbxLasetAssetCode)
        Me.PanelControl2.Controls.Add(Me.TextEdit15)
        Me.PanelControl2.Controls.Add(Me.CbxDestroyed)
        Me.PanelControl2.Controls.Add(Me.CbxIsReportDisplay)
        Me.PanelControl2.Controls.Add(Me.TextEdit1)
        Me.PanelControl2.Controls.Add(Me.TbxEmpName)
        Me.PanelControl2.Controls.Add(Me.LueAssetGroup)
        Me.PanelControl2.Controls.Add(Me.TextEdit11)
        Me.PanelControl2.Controls.Add(Me.TextEdit2)
        Me.PanelControl2.Controls.Add(Me.LueLocationID)
        Me.PanelControl2.Controls.Add(Me.LueEmpCode)
        Me.PanelControl2.Controls.Add(Me.LueDepartCode)
        Me.PanelControl2.Controls.Add(Me.TextEdit13)
        Me.PanelControl2.Controls.Add(Me.TextEdit9)
        Me.PanelControl2.Controls.Add(Me.TbxAssetCode)
        Me.PanelControl2.Controls.Add(Me.LabelControl8)
        Me.PanelControl2.Controls.Add(Me.TextEdit3)
        Me.PanelControl2.Controls.Add(Me.TextEdit7)
        Me.PanelControl2.Controls.Add(Me.TbxACCode)
        Me.PanelControl2.Controls.Add(Me.tbxDestroyNo)
        Me.PanelControl2.Controls.Add(Me.TextEdit4)
        Me.PanelControl2.Controls.Add(Me.TbxRATE)
        Me.PanelControl2.Controls.Add(Me.TbxPurchaseCode)
        Me.PanelControl2.Controls.Add(Me.TextEdit5)
        Me.PanelControl2.Controls.Add(Me.TextEdit6)
        Me.PanelControl2.Controls.Add(Me.TextEdit30)
        Me.PanelControl2.Controls.Add(Me.TbxDesc)
        Me.PanelControl2.Controls.Add(Me.TbxLocation)
        Me.PanelControl2.Controls.Add(Me.TextEdit8)
        Me.PanelControl2.Controls.Add(Me.TextEdit28)
        Me.PanelControl2.Controls.Add(Me.TbxModel)
        Me.PanelControl2.Controls.Add(Me.TbxRemark)
        Me.PanelControl2.Controls.Add(Me.TextEdit10)
        Me.PanelControl2.Controls.Add(Me.TextEdit24)
        Me.PanelControl2.Controls.Add(Me.TbxQty)
        Me.PanelControl2.Controls.Add(Me.TbxEndDate)
        Me.PanelControl2.Controls.Add(Me.TextEdit12)
        Me.PanelControl2.Controls.Add(Me.TextEdit26)
        Me.PanelControl2.Controls.Add(Me.TbxPrice)
        Me.PanelControl2.Controls.Add(Me.TbxExpireDate)
        Me.PanelControl2.Controls.Add(Me.TextEdit14)
        Me.PanelControl2.Controls.Add(Me.TextEdit22)
        Me.PanelControl2.Controls.Add(Me.TbxREF)
        Me.PanelControl2.Controls.Add(Me.TbxLife)
        Me.PanelControl2.Controls.Add(Me.TextEdit16)
        Me.PanelControl2.Controls.Add(Me.TextEdit20)
        Me.PanelControl2.Controls.Add(Me.TbxBuyDate)
        Me.PanelControl2.Controls.Add(Me.TbxFirstUseDate)
        Me.PanelControl2.Controls.Add(Me.TextEdit18)
        Me.PanelControl2.Location = New System.Drawing.Point(12, 50)
        Me.PanelControl2.MinimumSize = New System.Drawing.Size(846, 233)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(938, 279)
        Me.PanelControl2.TabIndex = 1
        Me.PanelControl2.Text = "PanelControl2"
        '
        'ImageBox1
        '
        Me.ImageBox1.Image = Nothing
        Me.ImageBox1.ImageFormat = System.Drawing.Imaging.ImageFormat.Png
        Me.ImageBox1.LimitImageSize = New System.Drawing.Size(0, 0)
        Me.ImageBox1.Location = New System.Drawing.Point(642, 56)
        Me.ImageBox1.Name = "ImageBox1"
        Me.ImageBox1.Size = New System.Drawing.Size(289, 184)
        Me.ImageBox1.TabIndex = 122
        '
        'CboAssetType1
        '
        Me.CboAssetType1.AssetType = Nothing
        Me.CboAssetType1.Location = New System.Drawing.Point(5, 8)
        Me.CboAssetType1.Name = "CboAssetType1"
        Me.CboAssetType1.Size = New System.Drawing.Size(621, 32)
        Me.CboAssetType1.TabIndex = 0
        '
        'SearchAssetGroup1
        '
        Me.SearchAssetGroup1.Location = New System.Drawing.Point(642, 246)
        Me.SearchAssetGroup1.Name = "SearchAssetGroup1"
        Me.SearchAssetGroup1.Size = New System.Drawing.Size(139, 30)
        Me.SearchAssetGroup1.TabIndex = 121
        '
        'TbxLasetAssetCode
        '
        Me.TbxLasetAssetCode.EnterMoveNextControl = True
        Me.TbxLasetAssetCode.Location = New System.Drawing.Point(756, 28)
        Me.TbxLasetAssetCode.Name = "TbxLasetAssetCode"
        Me.TbxLasetAssetCode.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxLasetAssetCode.Properties.Appearance.Options.UseFont = True
        Me.TbxLasetAssetCode.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxLasetAssetCode.Properties.Mask.ShowPlaceHolders = False
        Me.TbxLasetAssetCode.Properties.ReadOnly = True
        Me.TbxLasetAssetCode.Size = New System.Drawing.Size(175, 22)
        Me.TbxLasetAssetCode.TabIndex = 119
        Me.TbxLasetAssetCode.TabStop = False
        '
        'TextEdit15
        '
        Me.TextEdit15.EditValue = "รหัสทรัพย์สินล่าสุด"
        Me.TextEdit15.Enabled = False
        Me.TextEdit15.Location = New System.Drawing.Point(642, 28)
        Me.TextEdit15.Name = "TextEdit15"
        Me.TextEdit15.Properties.Appearance.BackColor = System.Drawing.Color.Black
        Me.TextEdit15.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        Me.TextEdit15.Properties.ReadOnly = True
        Me.TextEdit15.Size = New System.Drawing.Size(115, 22)
        Me.TextEdit15.TabIndex = 120
        Me.TextEdit15.TabStop = False
        '
        'CbxDestroyed
        '
        Me.CbxDestroyed.Location = New System.Drawing.Point(640, 6)
        Me.CbxDestroyed.Name = "CbxDestroyed"
        Me.CbxDestroyed.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbxDestroyed.Properties.Appearance.ForeColor = System.Drawing.Color.DarkBlue
        Me.CbxDestroyed.Properties.Appearance.Options.UseFont = True
        Me.CbxDestroyed.Properties.Appearance.Options.UseForeColor = True
        Me.CbxDestroyed.Properties.Caption = "ทำลายแล้ว"
        Me.CbxDestroyed.Properties.ReadOnly = True
        Me.CbxDestroyed.Size = New System.Drawing.Size(92, 21)
        Me.CbxDestroyed.TabIndex = 115
        '
        'CbxIsReportDisplay
        '
        Me.CbxIsReportDisplay.Location = New System.Drawing.Point(732, 6)
        Me.CbxIsReportDisplay.Name = "CbxIsReportDisplay"
        Me.CbxIsReportDisplay.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbxIsReportDisplay.Properties.Appearance.ForeColor = System.Drawing.Color.DarkBlue
        Me.CbxIsReportDisplay.Properties.Appearance.Options.UseFont = True
        Me.CbxIsReportDisplay.Properties.Appearance.Options.UseForeColor = True
        Me.CbxIsReportDisplay.Properties.Caption = "ไม่แสดงทรัพย์สินนี้ในรายงาน"
        Me.CbxIsReportDisplay.Size = New System.Drawing.Size(199, 21)
        Me.CbxIsReportDisplay.TabIndex = 116
        '
        'LueLocationID
        '
        Me.LueLocationID.EnterMoveNextControl = True
        Me.LueLocationID.Location = New System.Drawing.Point(220, 206)
        Me.LueLocationID.Name = "LueLocationID"
        Me.LueLocationID.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LueLocationID.Properties.Appearance.Options.UseFont = True
        Me.LueLocationID.Properties.AutoSearchColumnIndex = 1
        Me.LueLocationID.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LueLocationID.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("PCODE", "รหัส", 70), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("PNAME", "ชื่อ", 150)})
        Me.LueLocationID.Properties.NullText = ""
        Me.LueLocationID.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.LueLocationID.Size = New System.Drawing.Size(74, 22)
        Me.LueLocationID.TabIndex = 18
        '
        'TextEdit13
        '
        Me.TextEdit13.EditValue = "สถานที่เก็บ"
        Me.TextEdit13.Enabled = False
        Me.TextEdit13.Location = New System.Drawing.Point(220, 185)
        Me.TextEdit13.Name = "TextEdit13"
        Me.TextEdit13.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit13.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        Me.TextEdit13.Size = New System.Drawing.Size(74, 22)
        Me.TextEdit13.TabIndex = 110
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        Me.RepositoryItemCheckEdit1.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.RepositoryItemCheckEdit1.ValueChecked = "*"
        Me.RepositoryItemCheckEdit1.ValueUnchecked = Nothing
        '
        'tbxDateformat
        '
        Me.tbxDateformat.AutoHeight = False
        Me.tbxDateformat.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.tbxDateformat.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.tbxDateformat.Mask.UseMaskAsDisplayFormat = True
        Me.tbxDateformat.Name = "tbxDateformat"
        '
        'RepositoryItemCheckEdit2
        '
        Me.RepositoryItemCheckEdit2.AutoHeight = False
        Me.RepositoryItemCheckEdit2.Name = "RepositoryItemCheckEdit2"
        Me.RepositoryItemCheckEdit2.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.RepositoryItemCheckEdit2.ValueChecked = "*"
        Me.RepositoryItemCheckEdit2.ValueUnchecked = Nothing
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.RepositoryItemTextEdit1.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.RepositoryItemTextEdit1.Mask.UseMaskAsDisplayFormat = True
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'RepositoryItemCheckEdit3
        '
        Me.RepositoryItemCheckEdit3.AutoHeight = False
        Me.RepositoryItemCheckEdit3.Name = "RepositoryItemCheckEdit3"
        Me.RepositoryItemCheckEdit3.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.RepositoryItemCheckEdit3.ValueChecked = "*"
        Me.RepositoryItemCheckEdit3.ValueUnchecked = Nothing
        '
        'RepositoryItemTextEdit2
        '
        Me.RepositoryItemTextEdit2.AutoHeight = False
        Me.RepositoryItemTextEdit2.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.RepositoryItemTextEdit2.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.RepositoryItemTextEdit2.Mask.UseMaskAsDisplayFormat = True
        Me.RepositoryItemTextEdit2.Name = "RepositoryItemTextEdit2"
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl1.DataMember = "Table1"
        Me.GridControl1.DataSource = Me.DataSet1
        Me.GridControl1.EmbeddedNavigator.Name = ""
        Me.GridControl1.Location = New System.Drawing.Point(12, 332)
        Me.GridControl1.MainView = Me.BandedGridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.ResCheck})
        Me.GridControl1.Size = New System.Drawing.Size(806, 294)
        Me.GridControl1.TabIndex = 2
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.BandedGridView1})
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "NewDataSet"
        Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.DataTable1})
        '
        'DataTable1
        '
        Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5, Me.DataColumn6, Me.DataColumn7, Me.DataColumn8, Me.DataColumn9, Me.DataColumn10, Me.DataColumn11, Me.DataColumn12, Me.DataColumn13, Me.DataColumn14, Me.DataColumn15, Me.DataColumn16, Me.DataColumn17, Me.DataColumn18, Me.DataColumn19, Me.DataColumn20, Me.DataColumn21, Me.DataColumn22, Me.DataColumn23, Me.DataColumn24, Me.DataColumn25, Me.DataColumn26, Me.DataColumn27, Me.DataColumn28, Me.DataColumn29, Me.DataColumn30, Me.DataColumn31, Me.DataColumn32, Me.DataColumn33, Me.DataColumn34, Me.DataColumn35, Me.DataColumn36})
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
        'BandedGridView1
        '
        Me.BandedGridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.BandedGridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.BandedGridView1.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.BandedGridView1.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BandedGridView1.Bands.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.GridBand2, Me.GridBand1})
        Me.BandedGridView1.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.colAC_CODE, Me.colASSET_CODE, Me.colPURCHASE_CODE, Me.colMODEL, Me.colQTY, Me.colPRICE, Me.colREF, Me.colREMARK, Me.colBUY_DATE, Me.colLIFE, Me.colEXPIRE_DATE, Me.colBEGIN_DATE, Me.colEND_DATE, Me.colLOCATION, Me.colDESTROY_FLAG, Me.colDESTROY_NO, Me.colEMP_CODE, Me.colEMP_NAME, Me.colREPORT_DP_FLAG, Me.colCANCEL_FLAG, Me.colDELETE_FLAG, Me.colTRANS_FLAG, Me.colUSER_ID, Me.colUPDATE_TIME, Me.colDESCRIPTION, Me.colDEPARTMENT_ID})
        Me.BandedGridView1.CustomizationFormBounds = New System.Drawing.Rectangle(1015, 344, 217, 222)
        Me.BandedGridView1.GridControl = Me.GridControl1
        Me.BandedGridView1.Name = "BandedGridView1"
        Me.BandedGridView1.OptionsBehavior.Editable = False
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
        Me.GridBand1.Columns.Add(Me.colTRANS_FLAG)
        Me.GridBand1.Columns.Add(Me.colUSER_ID)
        Me.GridBand1.Columns.Add(Me.colUPDATE_TIME)
        Me.GridBand1.MinWidth = 20
        Me.GridBand1.Name = "GridBand1"
        Me.GridBand1.OptionsBand.AllowMove = False
        Me.GridBand1.OptionsBand.AllowPress = False
        Me.GridBand1.Width = 2197
        '
        'colDEPARTMENT_ID
        '
        Me.colDEPARTMENT_ID.Caption = "DEPARTMENT"
        Me.colDEPARTMENT_ID.FieldName = "DEPARTMENT_ID"
        Me.colDEPARTMENT_ID.Name = "colDEPARTMENT_ID"
        Me.colDEPARTMENT_ID.Visible = True
        Me.colDEPARTMENT_ID.Width = 110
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
        Me.colPRICE.DisplayFormat.FormatString = "N2"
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
        'colTRANS_FLAG
        '
        Me.colTRANS_FLAG.Caption = "Transfer Flag"
        Me.colTRANS_FLAG.ColumnEdit = Me.ResCheck
        Me.colTRANS_FLAG.FieldName = "TRANS_FLAG"
        Me.colTRANS_FLAG.Name = "colTRANS_FLAG"
        Me.colTRANS_FLAG.Visible = True
        Me.colTRANS_FLAG.Width = 99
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
        'BtnSave
        '
        Me.BtnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnSave.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSave.Appearance.Options.UseFont = True
        Me.BtnSave.Image = My.Resources.Resources.FloppyColor24
        Me.BtnSave.Location = New System.Drawing.Point(824, 332)
        Me.BtnSave.LookAndFeel.SkinName = "iMaginary"
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(126, 40)
        Me.BtnSave.TabIndex = 3
        Me.BtnSave.Text = "บันทึกรายการ"
        '
        'BtnDel
        '
        Me.BtnDel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnDel.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDel.Appearance.Options.UseFont = True
        Me.BtnDel.Image = My.Resources.Resources.Bin24
        Me.BtnDel.Location = New System.Drawing.Point(824, 378)
        Me.BtnDel.LookAndFeel.SkinName = "iMaginary"
        Me.BtnDel.Name = "BtnDel"
        Me.BtnDel.Size = New System.Drawing.Size(126, 40)
        Me.BtnDel.TabIndex = 4
        Me.BtnDel.Text = "ลบรายการ"
        '
        'PopOption
        '
        Me.PopOption.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PopOption.EditValue = "ตัวเลือก"
        Me.PopOption.Location = New System.Drawing.Point(824, 604)
        Me.PopOption.Name = "PopOption"
        Me.PopOption.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PopOption.Properties.Appearance.Options.UseFont = True
        Me.PopOption.Properties.Appearance.Options.UseTextOptions = True
        Me.PopOption.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.PopOption.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.PopOption.Properties.PopupControl = Me.PopupOption
        Me.PopOption.Properties.PopupSizeable = False
        Me.PopOption.Size = New System.Drawing.Size(126, 22)
        Me.PopOption.TabIndex = 6
        '
        'PopupOption
        '
        Me.PopupOption.Controls.Add(Me.CbxOption2)
        Me.PopupOption.Controls.Add(Me.CbxOption3)
        Me.PopupOption.Controls.Add(Me.CbxOption1)
        Me.PopupOption.Controls.Add(Me.CbxOption4)
        Me.PopupOption.Controls.Add(Me.CbxOption5)
        Me.PopupOption.Location = New System.Drawing.Point(17, 425)
        Me.PopupOption.Name = "PopupOption"
        Me.PopupOption.Size = New System.Drawing.Size(476, 129)
        Me.PopupOption.TabIndex = 118
        Me.PopupOption.Text = "PopupContainerControl1"
        '
        'CbxOption2
        '
        Me.CbxOption2.Location = New System.Drawing.Point(3, 103)
        Me.CbxOption2.Name = "CbxOption2"
        Me.CbxOption2.Properties.Caption = "ล้างช่องกรอกข้อมูลเมื่อค้นหาตามรหัสทรัพย์สินไม่พบ"
        Me.CbxOption2.Size = New System.Drawing.Size(412, 19)
        Me.CbxOption2.TabIndex = 4
        Me.CbxOption2.Visible = False
        '
        'CbxOption3
        '
        Me.CbxOption3.EditValue = True
        Me.CbxOption3.Location = New System.Drawing.Point(3, 3)
        Me.CbxOption3.Name = "CbxOption3"
        Me.CbxOption3.Properties.Caption = "เพิ่มเลข Running ในช่องกรอกรหัสทรัพย์สินบริษัทให้อัตโนมัติหลังจากเพิ่มข้อมูลใหม่"
        Me.CbxOption3.Size = New System.Drawing.Size(412, 19)
        Me.CbxOption3.TabIndex = 0
        '
        'CbxOption1
        '
        Me.CbxOption1.Location = New System.Drawing.Point(3, 78)
        Me.CbxOption1.Name = "CbxOption1"
        Me.CbxOption1.Properties.Caption = "สามารถค้นหาข้อมูลจากการป้อนรหัสทรัพย์สินได้"
        Me.CbxOption1.Size = New System.Drawing.Size(273, 19)
        Me.CbxOption1.TabIndex = 3
        Me.CbxOption1.Visible = False
        '
        'CbxOption4
        '
        Me.CbxOption4.EditValue = True
        Me.CbxOption4.Location = New System.Drawing.Point(3, 28)
        Me.CbxOption4.Name = "CbxOption4"
        Me.CbxOption4.Properties.Caption = "เพิ่มเลข Running ในช่องกรอกรหัสทรัพย์สินบริษัทให้อัตโนมัติหลังจากกรอกหมวดทรัพย์" & _
            "สินถูกต้อง"
        Me.CbxOption4.Size = New System.Drawing.Size(476, 19)
        Me.CbxOption4.TabIndex = 1
        '
        'CbxOption5
        '
        Me.CbxOption5.EditValue = True
        Me.CbxOption5.Location = New System.Drawing.Point(3, 53)
        Me.CbxOption5.Name = "CbxOption5"
        Me.CbxOption5.Properties.Caption = "สามารถ กด Ctrl+Right ที่ช่องรหัสทรัพย์สิน เพื่อกระโดดมายังช่องชื่อผู้รับผิดชอบได" & _
            "้"
        Me.CbxOption5.Size = New System.Drawing.Size(412, 19)
        Me.CbxOption5.TabIndex = 2
        '
        'BtnClear
        '
        Me.BtnClear.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnClear.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnClear.Appearance.Options.UseFont = True
        Me.BtnClear.Image = My.Resources.Resources.Broom32
        Me.BtnClear.Location = New System.Drawing.Point(824, 424)
        Me.BtnClear.LookAndFeel.SkinName = "iMaginary"
        Me.BtnClear.Name = "BtnClear"
        Me.BtnClear.Size = New System.Drawing.Size(126, 40)
        Me.BtnClear.TabIndex = 5
        Me.BtnClear.Text = "ล้างหน้าจอ"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "Image Files|*.jpg;*.gif;*.bmp;*.png;*.jpeg"
        '
        'LblHeader
        '
        Me.LblHeader.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblHeader.Appearance.Options.UseFont = True
        Me.LblHeader.Location = New System.Drawing.Point(12, 9)
        Me.LblHeader.Name = "LblHeader"
        Me.LblHeader.Size = New System.Drawing.Size(371, 32)
        Me.LblHeader.TabIndex = 0
        Me.LblHeader.Text = "[A001]  Fixed Asset Manager"
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit1.EditValue = My.Resources.Resources.CH_logo
        Me.PictureEdit1.Location = New System.Drawing.Point(917, 5)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Size = New System.Drawing.Size(40, 40)
        Me.PictureEdit1.TabIndex = 1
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
        Me.PanelControl1.Size = New System.Drawing.Size(962, 46)
        Me.PanelControl1.TabIndex = 0
        Me.PanelControl1.Text = "PanelControl1"
        '
        'BtnLoadRef
        '
        Me.BtnLoadRef.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnLoadRef.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnLoadRef.Appearance.Options.UseFont = True
        Me.BtnLoadRef.Location = New System.Drawing.Point(824, 470)
        Me.BtnLoadRef.LookAndFeel.SkinName = "iMaginary"
        Me.BtnLoadRef.Name = "BtnLoadRef"
        Me.BtnLoadRef.Size = New System.Drawing.Size(126, 40)
        Me.BtnLoadRef.TabIndex = 119
        Me.BtnLoadRef.Text = "โหลดข้อมูลอ้างอิง"
        '
        'A001
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(962, 638)
        Me.Controls.Add(Me.BtnLoadRef)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.PopupOption)
        Me.Controls.Add(Me.PopOption)
        Me.Controls.Add(Me.BtnSave)
        Me.Controls.Add(Me.BtnClear)
        Me.Controls.Add(Me.BtnDel)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.PanelControl2)
        Me.MinimumSize = New System.Drawing.Size(869, 584)
        Me.Name = "A001"
        Me.Text = "A001"
        CType(Me.TbxEmpName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit11.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LueEmpCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxDestroyNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxRATE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit30.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxLocation.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit28.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxRemark.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit24.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxEndDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit26.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxExpireDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit22.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxLife.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit20.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxFirstUseDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit18.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxBuyDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit16.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxREF.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit14.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPrice.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit12.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxQty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxModel.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDesc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPurchaseCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxACCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxAssetCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LueDepartCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LueAssetGroup.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.TbxLasetAssetCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit15.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CbxDestroyed.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CbxIsReportDisplay.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LueLocationID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit13.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxDateformat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BandedGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResCheck, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopOption.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupOption, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PopupOption.ResumeLayout(False)
        CType(Me.CbxOption2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CbxOption3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CbxOption1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CbxOption4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CbxOption5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
