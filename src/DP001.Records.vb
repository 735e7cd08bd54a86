' Drives a form for reviewing and editing fixed assets whose DEPRE_FLAG is '*', filtered by asset
' type, optional group and optional department, with each asset's depreciation for the year in
' TbxDepreYear. LoadTable fills DataTable1, which backs the banded grid. Picking a grid row copies
' that row into the input boxes and fetches its photo, while leaving the asset code box runs
' LoadDetail and LoadImage against the database instead. ValidateSave checks the input boxes, and
' UpdateAsset saves them through a stored procedure, then reloads the grid and refocuses the saved
' row. Every method except LoadTable opens and closes the shared Sqlconn itself and reports errors
' in a message box.
Imports System.Globalization
Imports System.Data.SqlClient

Partial Public Class DP001
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds DataTable1 from the current filter controls. SqlDataAdapter.Fill opens a closed
    ''' connection and closes it again afterwards, so this method never calls Open or Close;
    ''' UpdateAsset therefore calls it only after its own Finally has closed Sqlconn.
    ''' </summary>
    Private Sub LoadTable()
        Try
            Dim da As New SqlClient.SqlDataAdapter
            da.SelectCommand = Sqlconn.CreateCommand
            ' Dates come back as dd/mm/yyyy strings through CONVERT style 103, so the grid and the
            ' input boxes hold text rather than DateTime values. LIFE, RATE and SUM_AC_DEPRE are
            ' ISNULL-ed to 0, TRANSFER_FROM falls back to TEMP_TRANS_FROM, and STATUS_DESC maps
            ' the five status codes to descriptions and is NULL for any other code. The subquery
            ' takes the depreciation row of one year per asset, so an asset with no row for that
            ' year shows 0.
            da.SelectCommand.CommandText = " SELECT CONVERT(VARCHAR(20),AI.BUY_DATE,103) BUY_DATE, CONVERT(VARCHAR(20),AI.EXPIRE_DATE,103) EXPIRE_DATE " & _
                                            " 	, CONVERT(VARCHAR(20),AI.BEGIN_DATE,103) BEGIN_DATE, CONVERT(VARCHAR(20),AI.END_DATE,103) END_DATE " & _
                                            " 	, CONVERT(VARCHAR(20),AI.TRANS_DATE,103) TRANS_DATE, AI.ASSET_CODE, AI.ASSET_GROUP, AI.ASSET_TYPE, AI.AC_CODE " & _
                                            " 	, (SELECT AG.ASSET_GROUP_DESC FROM AS_ASSET_GROUP AG WHERE AG.ASSET_GROUP = AI.ASSET_GROUP AND AG.ASSET_TYPE = AI.ASSET_TYPE) [ASSET_GROUP_DESC] " & _
                                            "   , AI.[DESCRIPTION], AI.DEPARTMENT_ID " & _
                                            " 	, AI.PURCHASE_CODE,AI.MODEL,AI.QTY,AI.PRICE,AI.REF,isnull(AI.LIFE,0) LIFE, ISNULL(AI.RATE,0) RATE,AI.REMARK, AI.CANCEL_FLAG, AI.REPORT_DP_FLAG " & _
                                            " 	, AI.LOCATION_ID, L.LOCATION_NAME L, AI.TRANS_FLAG, CASE WHEN AI.TRANSFER_FROM IS NOT NULL THEN AI.TRANSFER_FROM ELSE AI.TEMP_TRANS_FROM END [TRANSFER_FROM] " & _
                                            " 	, AI.TRANSFER_TO, AI.DESTROY_FLAG, AI.DEPRE_FLAG, AI.DESTROY_NO, AI.TEMP_TRANS_FROM " & _
                                            " 	, AI.EXT_BR_FLAG " & _
                                            " 	, AI.EMP_CODE, E.PNAME EMP_NAME, AI.USER_ID, AI.UPDATE_DATE " & _
                                            " 	, ISNULL(D.SUM_AC_DEPRE,0) SUM_AC_DEPRE " & _
                                            " 	, AI.STATUS, CASE AI.STATUS WHEN '0' THEN 'เริ่มต้นทรัพย์สินใหม่'  " & _
                                            " 								WHEN '*' THEN 'กำลังหักค่าเสื่อมอยู่'  " & _
                                            " 								WHEN '#' THEN 'กำลังหักค่าเสื่อมจะหมดในปีนี้'  " & _
                                            " 								WHEN 'E' THEN 'หักค่าเสื่อมหมดแล้ว'  " & _
                                            " 								WHEN '@' THEN 'ปิดบัญชี, ขายไปแล้ว' END STATUS_DESC " & _
                                            " 	, convert(varchar(10),AI.DEPRE_DATE,103) DEPRE_DATE " & _
                                            " FROM AS_ASSET_ITEM AI LEFT JOIN AS_ASSET_GROUP AG ON AI.ASSET_GROUP = AG.ASSET_GROUP AND AI.ASSET_TYPE = AG.ASSET_TYPE LEFT JOIN AS_ASSET_LOCATION L ON AI.LOCATION_ID = L.LOCATION_ID  " & _
                                            " 	LEFT JOIN CS_EMPLOYEE E ON AI.EMP_CODE = E.PCODE " & _
                                            " 	LEFT JOIN ( " & _
                                            " 		select ASSET_CODE, AC_DEPRE SUM_AC_DEPRE from AS_ASSET_DEPRE WHERE DEPRE_YEAR = @ASSET_YEAR " & _
                                            " 	) D ON AI.ASSET_CODE = D.ASSET_CODE " & _
                                            " WHERE AI.ASSET_TYPE = @ASSET_TYPE " & _
                                            "   AND (AI.ASSET_GROUP = @ASSET_GROUP or @ASSET_GROUP = '') " & _
                                            "   AND (AI.DEPARTMENT_ID = @DEPART_CODE or @DEPART_CODE = '') " & _
                                            "   AND (AI.DEPRE_FLAG = '*') " & _
                                            " ORDER BY AI.ASSET_GROUP, AI.ASSET_CODE, AI.AC_CODE ASC "
            da.SelectCommand.Parameters.AddWithValue("@ASSET_TYPE", CboAssetType1.AssetType)
            ' An empty group or department text makes the matching "= ''" test true for every row,
            ' so that filter is switched off; for example, an empty group with one department
            ' lists every group in that department.
            da.SelectCommand.Parameters.AddWithValue("@ASSET_GROUP", LueAssetGroup.Text)
            da.SelectCommand.Parameters.AddWithValue("@DEPART_CODE", LueDepartCode.Text)
            da.SelectCommand.Parameters.AddWithValue("@ASSET_YEAR", TbxDepreYear.Text.Trim)
            ' Clearing first means rows from the previous filter are dropped even if Fill then
            ' fails.
            DataTable1.Clear()
            da.Fill(DataTable1)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Looks up one asset and copies its fields into the input boxes. The code, type and year all
    ''' come from the form controls, and the query also requires DEPRE_FLAG '*', so a code outside
    ''' the current type or not being depreciated reads no row and leaves the boxes untouched.
    ''' </summary>
    Private Sub LoadDetail(ByVal AssetCode As String)
        Try
            Sqlconn.Open()
            Dim COMM As SqlClient.SqlCommand
            COMM = Sqlconn.CreateCommand
            ' Same column shaping as LoadTable but without the location join, and filtered by
            ' exact asset code instead of group and department, so it can find an asset that the
            ' grid's current filter hides.
            COMM.CommandText = " SELECT CONVERT(VARCHAR(20),AI.BUY_DATE,103) BUY_DATE, CONVERT(VARCHAR(20),AI.EXPIRE_DATE,103) EXPIRE_DATE " & _
                               " 	, CONVERT(VARCHAR(20),AI.BEGIN_DATE,103) BEGIN_DATE, CONVERT(VARCHAR(20),AI.END_DATE,103) END_DATE " & _
                               " 	, CONVERT(VARCHAR(20),AI.TRANS_DATE,103) TRANS_DATE, AI.ASSET_CODE, AI.ASSET_GROUP, AI.ASSET_TYPE, AI.AC_CODE " & _
                               " 	, (SELECT AG.ASSET_GROUP_DESC FROM AS_ASSET_GROUP AG WHERE AG.ASSET_GROUP = AI.ASSET_GROUP AND AG.ASSET_TYPE = AI.ASSET_TYPE) [ASSET_GROUP_DESC] " & _
                               "   , AI.[DESCRIPTION], AI.DEPARTMENT_ID " & _
                               " 	, AI.PURCHASE_CODE,AI.MODEL,AI.QTY,AI.PRICE,AI.REF,isnull(AI.LIFE,0) LIFE, ISNULL(AI.RATE,0) RATE,AI.REMARK, AI.CANCEL_FLAG, AI.REPORT_DP_FLAG " & _
                               " 	, AI.LOCATION, AI.TRANS_FLAG, CASE WHEN AI.TRANSFER_FROM IS NOT NULL THEN AI.TRANSFER_FROM ELSE AI.TEMP_TRANS_FROM END [TRANSFER_FROM] " & _
                               " 	, AI.TRANSFER_TO, AI.DESTROY_FLAG, AI.DEPRE_FLAG, AI.DESTROY_NO, AI.TEMP_TRANS_FROM " & _
                               " 	, AI.EXT_BR_FLAG " & _
                               " 	, AI.EMP_CODE, E.PNAME EMP_NAME, AI.USER_ID, AI.UPDATE_DATE " & _
                               " 	, ISNULL(D.SUM_AC_DEPRE,0) SUM_AC_DEPRE " & _
                               " 	, AI.STATUS, CASE AI.STATUS WHEN '0' THEN 'เริ่มต้นทรัพย์สินใหม่'  " & _
                               " 								WHEN '*' THEN 'กำลังหักค่าเสื่อมอยู่'  " & _
                               " 								WHEN '#' THEN 'กำลังหักค่าเสื่อมจะหมดในปีนี้'  " & _
                               " 								WHEN 'E' THEN 'หักค่าเสื่อมหมดแล้ว'  " & _
                               " 								WHEN '@' THEN 'ปิดบัญชี, ขายไปแล้ว' END STATUS_DESC " & _
                               " 	, convert(varchar(10),AI.DEPRE_DATE,103) DEPRE_DATE " & _
                               " FROM AS_ASSET_ITEM AI LEFT JOIN AS_ASSET_GROUP AG ON AI.ASSET_GROUP = AG.ASSET_GROUP AND AI.ASSET_TYPE = AG.ASSET_TYPE  " & _
                               " 	LEFT JOIN CS_EMPLOYEE E ON AI.EMP_CODE = E.PCODE " & _
                               " 	LEFT JOIN ( " & _
                               " 		select ASSET_CODE, AC_DEPRE SUM_AC_DEPRE from AS_ASSET_DEPRE WHERE DEPRE_YEAR = @ASSET_YEAR " & _
                               " 	) D ON AI.ASSET_CODE = D.ASSET_CODE " & _
                               " WHERE AI.ASSET_TYPE = @ASSET_TYPE " & _
                               "   AND AI.ASSET_CODE = @ASSET_CODE " & _
                               "   AND AI.DEPRE_FLAG = '*' "
            COMM.Parameters.AddWithValue("@ASSET_TYPE", CboAssetType1.AssetType)
            COMM.Parameters.AddWithValue("@ASSET_CODE", TbxAssetCode.Text)
            COMM.Parameters.AddWithValue("@ASSET_YEAR", TbxDepreYear.Text.Trim)
            Dim dr As SqlClient.SqlDataReader
            dr = COMM.ExecuteReader
            ' Only the first row is used; the CONVERT columns are already dd/mm/yyyy text, and Val
            ' turns the numeric columns into Doubles, giving 0 for an empty value.
            If dr.Read Then
                TbxAssetCode.Text = dr("ASSET_CODE").ToString
                TbxACCode.Text = dr("AC_CODE").ToString
                TbxDesc.Text = dr("DESCRIPTION").ToString
                TbxModel.Text = dr("MODEL").ToString
                TbxPrice.EditValue = Val(dr("PRICE").ToString)
                TbxFirstUseDate.Text = dr("BEGIN_DATE").ToString
                TbxLife.EditValue = Val(dr("LIFE").ToString)
                tbxRATE.EditValue = Val(dr("RATE").ToString)
                TbxExpireDate.Text = dr("EXPIRE_DATE").ToString
                ' '*' ticks the box; any other value, including NULL (whose ToString is an empty
                ' string), unticks it.
                CbxIsReportDisplay.Checked = IIf(dr("REPORT_DP_FLAG").ToString = "*", True, False)
                TbxSTATUS.Text = dr("STATUS").ToString
                TbxSTATUS_DESC.Text = dr("STATUS_DESC").ToString
                TbxDEPRE_DATE.Text = dr("DEPRE_DATE").ToString
                TbxAC_DEPRE.EditValue = Val(dr("SUM_AC_DEPRE").ToString)
                ' Moves the grid to the loaded asset if it is listed; a FindGridRow result of
                ' -999999 is treated as no match, and focus then stays where it was. Setting
                ' FocusedRowHandle raises FocusedRowChanged, whose handler does nothing unless the
                ' grid itself has focus.
                Dim RowNum As Integer = FindGridRow(GridControl1, BandedGridView1, "ASSET_CODE", TbxAssetCode.Text.Trim)
                If RowNum <> -999999 Then
                    BandedGridView1.FocusedRowHandle = RowNum
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Runs on success and failure alike, so the next method that calls Sqlconn.Open finds
            ' it closed; opening an already open connection would throw.
            Sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Shows the photo for an asset of the selected type, using the item's own PHOTO_ASSET when it
    ''' has one and the group's photo otherwise.
    ''' </summary>
    Private Sub LoadImage(ByVal AssetCode As String)
        Try
            Sqlconn.Open()
            Dim COMM As SqlClient.SqlCommand
            COMM = Sqlconn.CreateCommand
            COMM.CommandText = " select CASE WHEN AI.PHOTO_ASSET IS NULL THEN AG.PHOTO_ASSET ELSE AI.PHOTO_ASSET END PHOTO_ASSET " & _
                                " from AS_ASSET_ITEM AI LEFT JOIN AS_ASSET_GROUP AG ON AI.ASSET_GROUP = AG.ASSET_GROUP AND AI.ASSET_TYPE = AG.ASSET_TYPE " & _
                                " WHERE AI.ASSET_TYPE = @ASSET_TYPE " & _
                                "   AND AI.ASSET_CODE = @ASSET_CODE "
            COMM.Parameters.AddWithValue("@ASSET_TYPE", CboAssetType1.AssetType)
            COMM.Parameters.AddWithValue("@ASSET_CODE", AssetCode)
            Dim dr As SqlClient.SqlDataReader
            dr = COMM.ExecuteReader
            ' If the code matches no item, the current image is left unchanged.
            If dr.Read Then
                ImgAsset.Image = ImageFromStream(dr("PHOTO_ASSET"))
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            Sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Checks the input boxes in a fixed order and stops at the first problem, showing a message,
    ''' focusing the offending box and returning False; True means all checks passed. Price and life
    ''' are tested for Nothing only, so a value of 0 passes.
    ''' </summary>
    Private Function ValidateSave() As Boolean
        If TbxDesc.Text = "" Then
            MsgBox("กรุณาระบุชื่อหรือคำอธิบายทรัพย์สิน")
            TbxDesc.Focus()
            Return False
        End If
        If TbxPrice.EditValue Is Nothing Then
            MsgBox("กรุณาระบุราคาทรัพย์สิน")
            TbxPrice.Focus()
            Return False
        End If
        If TbxLife.EditValue Is Nothing Then
            MsgBox("กรุณาระบุอายุทรัพย์สิน")
            TbxLife.Focus()
            Return False
        End If
        If TbxFirstUseDate.Text = "" Then
            MsgBox("กรุณาระบุวันที่เริ่มใช้ทรัพย์สิน")
            TbxFirstUseDate.Focus()
            Return False
        End If
        If TbxAssetCode.Text = "" Then
            MsgBox("ยังไม่ได้ระบุ รหัสทรัพย์สินบริษัท ที่ต้องการบันทึก")
            TbxAssetCode.Focus()
            Return False
        ElseIf LueAssetGroup.Text <> "" And GlobalFunction.GetAssetGroup(TbxAssetCode.Text) <> LueAssetGroup.Text Then
            MsgBox("กรอกหมวดทรัพย์สินในรหัสทรัพย์สินไม่ถูกต้อง")
            TbxAssetCode.Focus()
            TbxAssetCode.Select(2, 8)
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Saves the input boxes through the AS_DP001_UPDATE stored procedure. The group sent is
    ''' derived from the asset code, not read from the group lookup, and the user id comes from
    ''' Configuration.LoginUser.
    ''' </summary>
    Private Sub UpdateAsset()
        Dim result As Boolean = False
        Try
            Sqlconn.Open()
            Dim COMM As SqlClient.SqlCommand
            COMM = Sqlconn.CreateCommand
            COMM.CommandType = CommandType.StoredProcedure
            COMM.CommandText = "[AS_DP001_UPDATE]"
            COMM.Parameters.AddWithValue("@p_ASSET_GROUP", GlobalFunction.GetAssetGroup(TbxAssetCode.Text))
            COMM.Parameters.AddWithValue("@p_ASSET_TYPE", CboAssetType1.AssetType)
            COMM.Parameters.AddWithValue("@p_AC_CODE", ParamText(TbxACCode.Text))
            COMM.Parameters.AddWithValue("@p_ASSET_CODE", TbxAssetCode.Text)
            COMM.Parameters.AddWithValue("@p_DESCRIPTION", ParamText(TbxDesc.Text))
            COMM.Parameters.AddWithValue("@p_MODEL", ParamText(TbxModel.Text))
            COMM.Parameters.AddWithValue("@p_PRICE", ParamText(CStr(TbxPrice.EditValue)))
            COMM.Parameters.AddWithValue("@p_LIFE", ParamText(CStr(TbxLife.EditValue)))
            COMM.Parameters.AddWithValue("@p_RATE", ParamText(CStr(tbxRATE.EditValue)))
            ' The boxes hold dd/mm/yyyy text, so each date goes through DateFunction.ThDate2DBDate
            ' before being sent.
            COMM.Parameters.AddWithValue("@p_BEGIN_DATE", ParamText(DateFunction.ThDate2DBDate(TbxFirstUseDate.Text)))
            COMM.Parameters.AddWithValue("@p_EXPIRE_DATE", ParamText(DateFunction.ThDate2DBDate(TbxExpireDate.Text)))
            COMM.Parameters.AddWithValue("@p_DEPRE_DATE", ParamText(DateFunction.ThDate2DBDate(TbxDEPRE_DATE.Text)))
            ' The flag is '*' when ticked and a database NULL otherwise, matching how LoadDetail
            ' and the grid handlers read it back.
            COMM.Parameters.AddWithValue("@p_REPORT_DP_FLAG", IIf(CbxIsReportDisplay.Checked, "*", DBNull.Value))
            COMM.Parameters.AddWithValue("@p_USER_ID", Configuration.LoginUser)
            COMM.ExecuteNonQuery()
            MsgBox("บันทึกข้อมูลเรียบร้อย")
            ' Set only after ExecuteNonQuery succeeds, so a failed save shows its error and skips
            ' the reload.
            result = True
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            Sqlconn.Close()
        End Try
        ' Reloading happens after Finally has closed Sqlconn, letting LoadTable's adapter open and
        ' close the connection itself; the saved asset is then refocused if the current filter
        ' still lists it.
        If result Then
            LoadTable()
            Dim RowNum As Integer = FindGridRow(GridControl1, BandedGridView1, "ASSET_CODE", TbxAssetCode.Text.Trim)
            If RowNum <> -999999 Then
                BandedGridView1.FocusedRowHandle = RowNum
            End If
        End If
    End Sub
    ''' <summary>
    ''' Puts the highest ASSET_YEAR into TbxDepreYear, which LoadTable and LoadDetail use to pick
    ''' each asset's depreciation row. MAX over an empty table yields NULL, whose ToString is an
    ''' empty string, so the box is cleared.
    ''' </summary>
    Private Sub getDepreYear()
        Try
            Sqlconn.Open()
            Dim COMM As SqlClient.SqlCommand
            COMM = Sqlconn.CreateCommand
            COMM.CommandText = "select max(ASSET_YEAR) ASSET_YEAR from AS_ASSET_YEAR"
            Dim dr As SqlClient.SqlDataReader
            dr = COMM.ExecuteReader
            If dr.Read Then
                TbxDepreYear.Text = dr("ASSET_YEAR").ToString
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            Sqlconn.Close()
        End Try
    End Sub

    Private Sub DP001_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Re-enables the main menu entry for this form once the form closes.
        My.Forms.MainMenu.mnuDP001.Enabled = True
    End Sub

    ''' <summary>
    ''' LoadTable runs last, after the controls its query reads have been initialised and bound.
    ''' </summary>
    Private Sub DP001_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CboAssetType1.InitControl()
        ClearControl()
        SetAssetCodeMask()
        BindAssetGroup()
        BindDepartment()
        LoadTable()
    End Sub

    ''' <summary>
    ''' A new asset type clears every control and rebinds the group list before reloading, since the
    ''' queries match groups on both ASSET_GROUP and ASSET_TYPE.
    ''' </summary>
    Private Sub CboAssetType1_SelectedIndexChanged(ByVal AssetType As String) Handles CboAssetType1.SelectedIndexChanged
        ClearControl()
        BindAssetGroup()
        LoadTable()
    End Sub

    ''' <summary>
    ''' Changing the group clears only the input boxes and resets the asset code mask, then reloads
    ''' the grid with the new filter.
    ''' </summary>
    Private Sub LueAssetGroup_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LueAssetGroup.EditValueChanged
        ClearInputBox()
        SetAssetCodeMask()
        LoadTable()
    End Sub

    ''' <summary>
    ''' Handled the same way as a group change, since the department is also a grid filter.
    ''' </summary>
    Private Sub LueDepartCode_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LueDepartCode.EditValueChanged
        ClearInputBox()
        SetAssetCodeMask()
        LoadTable()
    End Sub

    ''' <summary>
    ''' Typing a code and leaving the box loads that asset from the database, so this works even
    ''' when the grid's filter hides the asset. Empty or blank codes are ignored.
    ''' </summary>
    Private Sub TbxAssetCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxAssetCode.Leave
        If TbxAssetCode.Text.Trim <> "" Then
            LoadDetail(TbxAssetCode.Text.Trim)
            LoadImage(TbxAssetCode.Text)
        End If
    End Sub

    ''' <summary>
    ''' Fills the input boxes from the grid row rather than from the database, so the values are as
    ''' of the last LoadTable; only the photo is fetched again. The IsFocused test limits this to
    ''' user interaction with the grid, and the row count test keeps it from reading an empty view.
    ''' </summary>
    Private Sub BandedGridView1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BandedGridView1.Click
        If GridControl1.IsFocused AndAlso DataTable1.Rows.Count > 0 Then
            ClearInputBox()
            TbxAssetCode.Text = BandedGridView1.GetFocusedRowCellValue("ASSET_CODE").ToString
            TbxACCode.Text = BandedGridView1.GetFocusedRowCellValue("AC_CODE").ToString
            TbxDesc.Text = BandedGridView1.GetFocusedRowCellValue("DESCRIPTION").ToString
            TbxModel.Text = BandedGridView1.GetFocusedRowCellValue("MODEL").ToString
            TbxPrice.EditValue = Val(BandedGridView1.GetFocusedRowCellValue("PRICE").ToString)
            TbxFirstUseDate.Text = BandedGridView1.GetFocusedRowCellValue("BEGIN_DATE").ToString
            TbxLife.EditValue = Val(BandedGridView1.GetFocusedRowCellValue("LIFE").ToString)
            tbxRATE.EditValue = Val(BandedGridView1.GetFocusedRowCellValue("RATE").ToString)
            TbxExpireDate.Text = BandedGridView1.GetFocusedRowCellValue("EXPIRE_DATE").ToString
            CbxIsReportDisplay.Checked = IIf(BandedGridView1.GetFocusedRowCellValue("REPORT_DP_FLAG").ToString = "*", True, False)
            LoadImage(TbxAssetCode.Text)
            TbxSTATUS.Text = BandedGridView1.GetFocusedRowCellValue("STATUS").ToString
            TbxSTATUS_DESC.Text = BandedGridView1.GetFocusedRowCellValue("STATUS_DESC").ToString
            TbxDEPRE_DATE.Text = BandedGridView1.GetFocusedRowCellValue("DEPRE_DATE").ToString
            TbxAC_DEPRE.EditValue = Val(BandedGridView1.GetFocusedRowCellValue("SUM_AC_DEPRE").ToString)
        End If
    End Sub

    ''' <summary>
    ''' Copies the row the same way as the click handler, so moving through rows with the keyboard
    ''' also updates the boxes. The IsFocused test keeps the focus changes made by LoadDetail and
    ''' UpdateAsset from overwriting what the user is editing.
    ''' </summary>
    Private Sub BandedGridView1_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles BandedGridView1.FocusedRowChanged
        If GridControl1.IsFocused AndAlso DataTable1.Rows.Count > 0 Then
            ClearInputBox()
            TbxAssetCode.Text = BandedGridView1.GetFocusedRowCellValue("ASSET_CODE").ToString
            TbxACCode.Text = BandedGridView1.GetFocusedRowCellValue("AC_CODE").ToString
            TbxDesc.Text = BandedGridView1.GetFocusedRowCellValue("DESCRIPTION").ToString
            TbxModel.Text = BandedGridView1.GetFocusedRowCellValue("MODEL").ToString
            TbxPrice.EditValue = Val(BandedGridView1.GetFocusedRowCellValue("PRICE").ToString)
            TbxFirstUseDate.Text = BandedGridView1.GetFocusedRowCellValue("BEGIN_DATE").ToString
            TbxLife.EditValue = Val(BandedGridView1.GetFocusedRowCellValue("LIFE").ToString)
            tbxRATE.EditValue = Val(BandedGridView1.GetFocusedRowCellValue("RATE").ToString)
            TbxExpireDate.Text = BandedGridView1.GetFocusedRowCellValue("EXPIRE_DATE").ToString
            CbxIsReportDisplay.Checked = IIf(BandedGridView1.GetFocusedRowCellValue("REPORT_DP_FLAG").ToString = "*", True, False)
            LoadImage(TbxAssetCode.Text)
            TbxSTATUS.Text = BandedGridView1.GetFocusedRowCellValue("STATUS").ToString
            TbxSTATUS_DESC.Text = BandedGridView1.GetFocusedRowCellValue("STATUS_DESC").ToString
            TbxDEPRE_DATE.Text = BandedGridView1.GetFocusedRowCellValue("DEPRE_DATE").ToString
            TbxAC_DEPRE.EditValue = Val(BandedGridView1.GetFocusedRowCellValue("SUM_AC_DEPRE").ToString)
        End If
    End Sub

    ''' <summary>
    ''' Derives the expiry date and the yearly rate from the life in years. A life of 0, blank or
    ''' non-numeric text is first replaced by 1, which also keeps the division below from dividing
    ''' by zero.
    ''' </summary>
    Private Sub TbxLife_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxLife.Leave
        If Val(TbxLife.Text) = 0 Then TbxLife.Text = "1"
        Dim DateFirstUseDate As DateTime
        ' The start date is converted and then parsed with en-US culture; if the box is empty or
        ' parsing fails, the expiry date is left as it was.
        If TbxFirstUseDate.Text <> "" And TbxLife.Text <> "" AndAlso Date.TryParse(DateFunction.ThDate2DBDate(TbxFirstUseDate.Text), New CultureInfo("en-US"), DateTimeStyles.None, DateFirstUseDate) Then
            ' Expiry is one day before the anniversary: a start of 15/03/2020 with a life of 5
            ' gives 14/03/2020 plus 5 years, which is 14/03/2025.
            Dim DateExpireDate As DateTime = DateFirstUseDate.AddDays(-1)
            DateExpireDate = DateExpireDate.AddYears(CInt(Val(TbxLife.Text)))
            TbxExpireDate.Text = DateExpireDate.ToString("dd/MM/yyyy", New CultureInfo("en-US"))
        End If
        If TbxLife.Text <> "" Then
            ' The rate is 100 divided by the life, so a life of 5 gives 20 and a life of 3 gives
            ' about 33.33, formatted with "N" and written as text.
            tbxRATE.Text = Val(100 / Val(TbxLife.Text)).ToString("N")
        Else
            tbxRATE.Text = ""
        End If
    End Sub


End Class
