' Loads, checks and saves one asset's yearly depreciation figures for the DP003 form, using the
' single shared connection Sqlconn, which each method opens at its start and closes in its own
' Finally. getDepreYear fills TbxDepreYear, and LoadDetail, CheckDepreLock, ValidateSave and
' UpdateAsset all read the year from that box. LoadDetail reads the asset row joined with that
' year's depreciation row, fills the boxes and then calls CheckDepreLock to disable the boxes of
' locked months. A save goes through ValidateSave, whose last check queries isExistDepre, and then
' UpdateAsset, which runs a stored procedure and reloads the grid. Because every method opens
' Sqlconn itself, one can call another only after its own connection is closed, as LoadDetail and
' UpdateAsset do.
Imports System.Data.SqlClient

Partial Public Class DP003
    Inherits System.Windows.Forms.Form

#Region "Method"

    ''' <summary>
    ''' Fills the detail boxes for one asset code of the type chosen in CboAssetType1, with the
    ''' depreciation figures for the year in TbxDepreYear. If no row matches, for example because
    ''' the type is wrong or DEPRE_FLAG is not '*', the boxes keep whatever they showed before.
    ''' </summary>
    Private Sub LoadDetail(ByVal AssetCode As String)
        Try
            Sqlconn.Open()
            Dim cmd As SqlCommand = Sqlconn.CreateCommand
            ' Dates come back as text through CONVERT style 103 (dd/mm/yyyy). The depreciation
            ' subquery is left joined, so an asset with no AS_ASSET_DEPRE row for the year still
            ' returns a row, with DP1 to DP12 null. TRANSFER_FROM falls back to TEMP_TRANS_FROM
            ' when it is null. STATUS maps to a description only for the five codes listed; any
            ' other code gives a null STATUS_DESC.
            cmd.CommandText = " SELECT CONVERT(VARCHAR(20),AI.BUY_DATE,103) BUY_DATE, CONVERT(VARCHAR(20),AI.EXPIRE_DATE,103) EXPIRE_DATE  " & _
                                "	, CONVERT(VARCHAR(20),AI.BEGIN_DATE,103) BEGIN_DATE, CONVERT(VARCHAR(20),AI.END_DATE,103) END_DATE  " & _
                                "	, CONVERT(VARCHAR(20),AI.TRANS_DATE,103) TRANS_DATE, AI.ASSET_CODE, AI.ASSET_GROUP, AI.ASSET_TYPE, AI.AC_CODE  " & _
                                "	, (SELECT AG.ASSET_GROUP_DESC FROM AS_ASSET_GROUP AG WHERE AG.ASSET_GROUP = AI.ASSET_GROUP AND AG.ASSET_TYPE = AI.ASSET_TYPE) [ASSET_GROUP_DESC]  " & _
                                "  , AI.[DESCRIPTION]  " & _
                                "	, AI.PURCHASE_CODE,AI.MODEL,AI.QTY,AI.PRICE,AI.REF,isnull(AI.LIFE,0) LIFE, ISNULL(AI.RATE,0) RATE,AI.REMARK, AI.CANCEL_FLAG, AI.REPORT_DP_FLAG  " & _
                                "	, AI.LOCATION, AI.TRANS_FLAG, CASE WHEN AI.TRANSFER_FROM IS NOT NULL THEN AI.TRANSFER_FROM ELSE AI.TEMP_TRANS_FROM END [TRANSFER_FROM]  " & _
                                "	, AI.TRANSFER_TO, AI.DESTROY_FLAG, AI.DEPRE_FLAG, AI.DESTROY_NO, AI.SOLD_FLAG, AI.TEMP_TRANS_FROM  " & _
                                "	,  AI.EXT_BR_FLAG  " & _
                                "	, AI.EMP_CODE, E.PNAME EMP_NAME, AI.USER_ID, AI.UPDATE_DATE  " & _
                                "	, ISNULL(DC.SUM_AC_DEPRE,0) SUM_AC_DEPRE  " & _
                                "	, AI.STATUS, CASE AI.STATUS WHEN '0' THEN 'เริ่มต้นทรัพย์สินใหม่'   " & _
                                "								WHEN '*' THEN 'กำลังหักค่าเสื่อมอยู่'   " & _
                                "								WHEN '#' THEN 'กำลังหักค่าเสื่อมจะหมดในปีนี้'   " & _
                                "								WHEN 'E' THEN 'หักค่าเสื่อมหมดแล้ว'   " & _
                                "								WHEN '@' THEN 'ปิดบัญชี, ขายไปแล้ว' END STATUS_DESC  " & _
                                "	, convert(varchar(10),AI.DEPRE_DATE,103) DEPRE_DATE  " & _
                                "	, DC.DP1, DC.DP2, DC.DP3, DC.DP4, DC.DP5, DC.DP6  " & _
                                "	, DC.DP7, DC.DP8, DC.DP9, DC.DP10, DC.DP11, DC.DP12  " & _
                                "FROM AS_ASSET_ITEM AI LEFT JOIN AS_ASSET_GROUP AG ON AI.ASSET_GROUP = AG.ASSET_GROUP AND AI.ASSET_TYPE = AG.ASSET_TYPE   " & _
                                "	LEFT JOIN CS_EMPLOYEE E ON AI.EMP_CODE = E.PCODE  " & _
                                "	LEFT JOIN (  " & _
                                "		SELECT ASSET_CODE, DEPRE_YEAR, ISNULL(AC_DEPRE, 0) SUM_AC_DEPRE, ISNULL(DP1,0) DP1, ISNULL(DP2,0) DP2, ISNULL(DP3,0) DP3  " & _
                                "			, ISNULL(DP4,0) DP4, ISNULL(DP5,0) DP5, ISNULL(DP6,0) DP6  " & _
                                "			, ISNULL(DP7,0) DP7, ISNULL(DP8,0) DP8, ISNULL(DP9,0) DP9  " & _
                                "			, ISNULL(DP10,0) DP10, ISNULL(DP11,0) DP11, ISNULL(DP12,0) DP12  " & _
                                "		FROM AS_ASSET_DEPRE WHERE DEPRE_YEAR = @ASSET_YEAR   " & _
                                "	) DC ON AI.ASSET_CODE = DC.ASSET_CODE " & _
                                " WHERE AI.ASSET_TYPE = @ASSET_TYPE  " & _
                                "  AND AI.ASSET_CODE = @ASSET_CODE  " & _
                                "  AND AI.DEPRE_FLAG = '*' "
            cmd.Parameters.AddWithValue("@ASSET_TYPE", CboAssetType1.AssetType)
            cmd.Parameters.AddWithValue("@ASSET_CODE", AssetCode)
            ' The year is passed as trimmed text straight from TbxDepreYear, so that box must
            ' already hold a year; getDepreYear is the method here that fills it.
            cmd.Parameters.AddWithValue("@ASSET_YEAR", TbxDepreYear.Text.Trim)
            Dim dr As SqlDataReader = cmd.ExecuteReader
            If dr.Read = True Then
                TbxAssetCode.Text = dr("ASSET_CODE").ToString
                TbxACCode.Text = dr("AC_CODE").ToString
                TbxDesc.Text = dr("DESCRIPTION").ToString
                TbxModel.Text = dr("MODEL").ToString
                ' Val turns the reader's text into a number. A null column gives "", and Val("")
                ' is 0, so months without a depreciation row show 0 rather than staying blank.
                TbxPrice.EditValue = Val(dr("PRICE").ToString)
                TbxFirstUseDate.Text = dr("BEGIN_DATE").ToString
                TbxLife.Text = dr("LIFE").ToString
                tbxRATE.Text = dr("RATE").ToString
                TbxExpireDate.Text = dr("EXPIRE_DATE").ToString
                TbxEndDate.Text = dr("END_DATE").ToString
                ' The flags store '*' when set. Any other value, null included, leaves the check
                ' box unchecked.
                CbxIsReportDisplay.Checked = IIf(dr("REPORT_DP_FLAG").ToString = "*", True, False)
                CbxDestroyed.Checked = IIf(dr("DESTROY_FLAG").ToString = "*", True, False)
                CbxSold.Checked = IIf(dr("SOLD_FLAG").ToString = "*", True, False)
                TbxSTATUS.Text = dr("STATUS").ToString
                TbxSTATUS_DESC.Text = dr("STATUS_DESC").ToString
                TbxDEPRE_DATE.Text = dr("DEPRE_DATE").ToString
                TbxAC_DEPRE.EditValue = Val(dr("SUM_AC_DEPRE").ToString)
                TbxDP1.EditValue = Val(dr("DP1").ToString)
                TbxDP2.EditValue = Val(dr("DP2").ToString)
                TbxDP3.EditValue = Val(dr("DP3").ToString)
                TbxDP4.EditValue = Val(dr("DP4").ToString)
                TbxDP5.EditValue = Val(dr("DP5").ToString)
                TbxDP6.EditValue = Val(dr("DP6").ToString)
                TbxDP7.EditValue = Val(dr("DP7").ToString)
                TbxDP8.EditValue = Val(dr("DP8").ToString)
                TbxDP9.EditValue = Val(dr("DP9").ToString)
                TbxDP10.EditValue = Val(dr("DP10").ToString)
                TbxDP11.EditValue = Val(dr("DP11").ToString)
                TbxDP12.EditValue = Val(dr("DP12").ToString)

                ' Find the asset record and show on the screen.
                Dim RowFocus As Integer = FindGridRow(GridControl1, BandedGridView1, "ASSET_CODE", TbxAssetCode.Text.Trim)
                ' The grid focus moves only when FindGridRow returns something other than -999999;
                ' otherwise the focused row stays where it was.
                If RowFocus <> -999999 Then
                    BandedGridView1.FocusedRowHandle = RowFocus
                End If
                dr.Close()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            Sqlconn.Close()
        End Try
        ' Runs after Finally has closed Sqlconn, because CheckDepreLock opens that same connection
        ' itself. It runs even when the load above failed or found no row.
        CheckDepreLock()
    End Sub

    ''' <summary>
    ''' Shows the item's own photo, or its group's photo when the item has none, through the CASE
    ''' and the left join to AS_ASSET_GROUP. ImageFromStream receives the raw column value, which is
    ''' DBNull when neither table has a photo. The image is left unchanged when no item row matches.
    ''' </summary>
    Private Sub LoadImage(ByVal AssetCode As String)
        Try
            Sqlconn.Open()
            Dim cmd As SqlCommand = Sqlconn.CreateCommand
            cmd.CommandText = " select CASE WHEN AI.PHOTO_ASSET IS NULL THEN AG.PHOTO_ASSET ELSE AI.PHOTO_ASSET END PHOTO_ASSET " & _
                                " from AS_ASSET_ITEM AI LEFT JOIN AS_ASSET_GROUP AG ON AI.ASSET_GROUP = AG.ASSET_GROUP AND AI.ASSET_TYPE = AG.ASSET_TYPE " & _
                                " WHERE AI.ASSET_TYPE = @ASSET_TYPE  " & _
                                "  AND AI.ASSET_CODE = @ASSET_CODE "
            cmd.Parameters.AddWithValue("@ASSET_TYPE", CboAssetType1.AssetType)
            cmd.Parameters.AddWithValue("@ASSET_CODE", AssetCode)
            Dim dr As SqlDataReader = cmd.ExecuteReader
            If dr.Read = True Then
                ImgAsset.Image = ImageFromStream(dr("PHOTO_ASSET")) ' Set image to imagecontrol
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            Sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Returns the earliest DEPRE_YEAR recorded for the asset. MIN over no rows still yields one
    ''' row with a null value; ToString makes that "", and Val turns it into 0. So 0 means no
    ''' depreciation year was found, and 0 is also returned when the query fails.
    ''' </summary>
    Private Function selectMinDepreYear(ByVal assetCode As String) As Integer
        Dim yeaer As Integer = 0
        Try
            Sqlconn.Open()
            Dim cmd As SqlCommand = Sqlconn.CreateCommand
            cmd.CommandText = " SELECT MIN(DEPRE_YEAR) DEPRE_YEAR FROM AS_ASSET_DEPRE WHERE ASSET_CODE = @ASSET_CODE "
            cmd.Parameters.AddWithValue("ASSET_CODE", assetCode)
            Dim dr As SqlDataReader = cmd.ExecuteReader
            If dr.Read = True Then
                yeaer = CInt(Val(dr("DEPRE_YEAR").ToString))
            End If
            dr.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            Sqlconn.Close()
        End Try
        Return yeaer
    End Function

    ''' <summary>
    ''' True only when AS_ASSET_DEPRE has a row for this asset and year. It returns false when no
    ''' such row exists, and also when the query throws, after showing the error.
    ''' </summary>
    Private Function isExistDepre(ByVal assetCode As String, ByVal year As String) As Boolean
        Dim result As Boolean = False
        Try
            Sqlconn.Open()
            Dim dr As SqlDataReader
            Dim cmd As SqlCommand = Sqlconn.CreateCommand
            cmd.CommandText = " SELECT ASSET_CODE FROM AS_ASSET_DEPRE WHERE ASSET_CODE = @ASSET_CODE AND DEPRE_YEAR = @YEAR "
            cmd.Parameters.AddWithValue("ASSET_CODE", assetCode)
            cmd.Parameters.AddWithValue("YEAR", year)
            dr = cmd.ExecuteReader
            If dr.Read = True Then
                result = True
            End If
            dr.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            Sqlconn.Close()
        End Try
        Return result
    End Function

#End Region

#Region "DB Method"

    ''' <summary>
    ''' Checks the fields in a fixed order and stops at the first failure, showing a message and,
    ''' for most checks, moving focus to the control at fault. The final check queries the database
    ''' through isExistDepre, so it runs only when every form check passes, and Sqlconn must be
    ''' closed at that point.
    ''' </summary>
    Private Function ValidateSave() As Boolean
        If TbxDesc.Text = "" Then
            MsgBox("กรุณาระบุชื่อหรือคำอธิบายทรัพย์สิน")
            TbxDesc.Focus()
            Return False
        ElseIf TbxPrice.EditValue Is Nothing Then
            MsgBox("กรุณาระบุราคาทรัพย์สิน")
            TbxPrice.Focus()
            Return False
        ElseIf TbxLife.Text = "" Then
            MsgBox("กรุณาระบุอายุทรัพย์สิน")
            TbxLife.Focus()
            Return False
        ElseIf TbxFirstUseDate.Text = "" Then
            MsgBox("กรุณาระบุวันที่เริ่มใช้ทรัพย์สิน")
            TbxFirstUseDate.Focus()
            Return False
        ElseIf TbxAssetCode.Text = "" Then
            MsgBox("ยังไม่ได้ระบุ รหัสทรัพย์สินบริษัท ที่ต้องการบันทึก")
            TbxAssetCode.Focus()
            Return False
        ElseIf LueAssetGroup.Text <> "" And GlobalFunction.GetAssetGroup(Me.TbxAssetCode.Text) <> LueAssetGroup.Text Then
            MsgBox("กรอกหมวดทรัพย์สินในรหัสทรัพย์สินไม่ถูกต้อง")
            TbxAssetCode.Focus()
            ' Selects 8 characters starting at index 2, which in a 10-character code are
            ' characters 3 to 10.
            TbxAssetCode.Select(2, 8)
            Return False
        ElseIf CbxDestroyed.Checked = True And TbxEndDate.Text.Trim = "" Then
            MsgBox("กรุณาระบุวันที่ทำลาย")
            CbxDestroyed.Focus()
            Return False
        ElseIf CbxSold.Checked = True And TbxEndDate.Text.Trim = "" Then
            MsgBox("กรุณาระบุวันที่ขาย")
            CbxSold.Focus()
            Return False
        ElseIf isExistDepre(TbxAssetCode.Text.Trim, TbxDepreYear.Text.Trim) = False Then
            MsgBox("ทรัพย์สินนี้ ยังไม่มีค่าเสื่อมราคาสำหรับปีนี้")
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Sends the form's values to the stored procedure AS_DP003_UPDATE. On success it reloads the
    ''' grid through LoadTable, but only after Finally has closed Sqlconn, and then refocuses the
    ''' saved asset's row. On failure it shows the error and leaves the grid as it was.
    ''' </summary>
    Private Sub UpdateAsset()
        Dim result As Boolean = False
        Try
            Sqlconn.Open()
            Dim cmd As SqlCommand = Sqlconn.CreateCommand
            cmd.CommandType = CommandType.StoredProcedure
            cmd.CommandText = "[AS_DP003_UPDATE]"
            ' The group is recomputed from the asset code rather than read from LueAssetGroup;
            ' ValidateSave has already checked that the two agree whenever a group is chosen.
            cmd.Parameters.AddWithValue("@p_ASSET_GROUP", GlobalFunction.GetAssetGroup(TbxAssetCode.Text))
            cmd.Parameters.AddWithValue("@p_ASSET_TYPE", CboAssetType1.AssetType)
            cmd.Parameters.AddWithValue("@p_AC_CODE", ParamText(TbxACCode.Text))
            ' An empty depreciation date is sent as DBNull; otherwise the trimmed text goes
            ' through DateFunction.ThDate2DBDate first.
            cmd.Parameters.AddWithValue("@p_DEPRE_DATE", IIf(TbxDEPRE_DATE.Text = "", DBNull.Value, DateFunction.ThDate2DBDate(TbxDEPRE_DATE.Text.Trim)))
            cmd.Parameters.AddWithValue("@p_ASSET_CODE", TbxAssetCode.Text)
            cmd.Parameters.AddWithValue("@p_DEPRE_YEAR", ParamText(TbxDepreYear.Text))
            ' Val gives 0 for an empty box, so a cleared amount is saved as 0, not as null.
            cmd.Parameters.AddWithValue("@p_AC_DEPRE", Val(TbxAC_DEPRE.EditValue))
            cmd.Parameters.AddWithValue("@p_PRICE", Val(TbxPrice.EditValue))
            cmd.Parameters.AddWithValue("@p_DP1", Val(TbxDP1.EditValue))
            cmd.Parameters.AddWithValue("@p_DP2", Val(TbxDP2.EditValue))
            cmd.Parameters.AddWithValue("@p_DP3", Val(TbxDP3.EditValue))
            cmd.Parameters.AddWithValue("@p_DP4", Val(TbxDP4.EditValue))
            cmd.Parameters.AddWithValue("@p_DP5", Val(TbxDP5.EditValue))
            cmd.Parameters.AddWithValue("@p_DP6", Val(TbxDP6.EditValue))
            cmd.Parameters.AddWithValue("@p_DP7", Val(TbxDP7.EditValue))
            cmd.Parameters.AddWithValue("@p_DP8", Val(TbxDP8.EditValue))
            cmd.Parameters.AddWithValue("@p_DP9", Val(TbxDP9.EditValue))
            cmd.Parameters.AddWithValue("@p_DP10", Val(TbxDP10.EditValue))
            cmd.Parameters.AddWithValue("@p_DP11", Val(TbxDP11.EditValue))
            cmd.Parameters.AddWithValue("@p_DP12", Val(TbxDP12.EditValue))
            ' A checked box sends '*', matching the flag LoadDetail reads back; an unchecked box
            ' sends null instead of an empty string.
            cmd.Parameters.AddWithValue("@p_REPORT_DP_FLAG", IIf(CbxIsReportDisplay.Checked, "*", DBNull.Value))
            cmd.Parameters.AddWithValue("@p_USER_ID", Configuration.LoginUser)
            cmd.ExecuteNonQuery()
            MsgBox("บันทึกข้อมูลเรียบร้อย")
            result = True
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            Sqlconn.Close()
        End Try
        If result = True Then
            LoadTable()
            Dim RowFocus As Integer = FindGridRow(GridControl1, BandedGridView1, "ASSET_CODE", TbxAssetCode.Text.Trim)
            If RowFocus <> -999999 Then
                BandedGridView1.FocusedRowHandle = RowFocus
            End If
        End If
    End Sub

    ''' <summary>
    ''' Puts the latest ASSET_YEAR from AS_ASSET_YEAR into TbxDepreYear. MAX over an empty table
    ''' still returns one null row, so the box is set to "" in that case.
    ''' </summary>
    Private Sub getDepreYear()
        Try
            Sqlconn.Open()
            Dim cmd As SqlCommand = Sqlconn.CreateCommand
            cmd.CommandText = "select max(ASSET_YEAR) ASSET_YEAR from AS_ASSET_YEAR"
            Dim dr As SqlDataReader = cmd.ExecuteReader
            If dr.Read = True Then
                TbxDepreYear.Text = dr("ASSET_YEAR").ToString
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            Sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Disables the month boxes DP1 to DP12 for each month of the year in TbxDepreYear whose lock
    ''' row has LOCK_FLAG '*'. Rows for unlocked months, or with MONTH outside 1 to 12, change
    ''' nothing.
    ''' </summary>
    Private Sub CheckDepreLock()
        Try
            Sqlconn.Open()
            Dim cmd As SqlCommand = Sqlconn.CreateCommand
            cmd.CommandText = " select [YEAR], [MONTH], LOCK_FLAG " & _
                                " from AS_ASSET_DEPRE_LOCK " & _
                                " where [YEAR] = @YEAR "
            cmd.Parameters.AddWithValue("@YEAR", TbxDepreYear.Text.Trim)
            Dim dr As SqlDataReader = cmd.ExecuteReader
            While dr.Read
                ' MONTH is compared as text, so a stored value must read exactly "1" to "12"; for
                ' example, "01" matches no branch.
                If dr("MONTH").ToString = "1" And dr("LOCK_FLAG").ToString = "*" Then
                    TbxDP1.Enabled = False
                ElseIf dr("MONTH").ToString = "2" And dr("LOCK_FLAG").ToString = "*" Then
                    TbxDP2.Enabled = False
                ElseIf dr("MONTH").ToString = "3" And dr("LOCK_FLAG").ToString = "*" Then
                    TbxDP3.Enabled = False
                ElseIf dr("MONTH").ToString = "4" And dr("LOCK_FLAG").ToString = "*" Then
                    TbxDP4.Enabled = False
                ElseIf dr("MONTH").ToString = "5" And dr("LOCK_FLAG").ToString = "*" Then
                    TbxDP5.Enabled = False
                ElseIf dr("MONTH").ToString = "6" And dr("LOCK_FLAG").ToString = "*" Then
                    TbxDP6.Enabled = False
                ElseIf dr("MONTH").ToString = "7" And dr("LOCK_FLAG").ToString = "*" Then
                    TbxDP7.Enabled = False
                ElseIf dr("MONTH").ToString = "8" And dr("LOCK_FLAG").ToString = "*" Then
                    TbxDP8.Enabled = False
                ElseIf dr("MONTH").ToString = "9" And dr("LOCK_FLAG").ToString = "*" Then
                    TbxDP9.Enabled = False
                ElseIf dr("MONTH").ToString = "10" And dr("LOCK_FLAG").ToString = "*" Then
                    TbxDP10.Enabled = False
                ElseIf dr("MONTH").ToString = "11" And dr("LOCK_FLAG").ToString = "*" Then
                    TbxDP11.Enabled = False
                ElseIf dr("MONTH").ToString = "12" And dr("LOCK_FLAG").ToString = "*" Then
                    TbxDP12.Enabled = False
                End If
            End While
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            Sqlconn.Close()
        End Try
    End Sub

#End Region

#Region "Form Event"

    ''' <summary>
    ''' Enables the MainMenu entry for this form again when the form closes.
    ''' </summary>
    Private Sub DP003_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MainMenu.mnuDP003.Enabled = True
    End Sub

#End Region

End Class
