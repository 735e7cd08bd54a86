' Drives the asset register form. It loads one asset record by type and code into the edit
' controls, validates it, saves it through a stored procedure, deletes it, and reacts to changes
' of asset type, group, department and code. Every database method opens the form's shared
' Sqlconn, runs one command and closes it in Finally, so these methods run one after another,
' never nested. Follow-up work such as LoadTable is called only after that close. FormMode is
' compared with "A001" and "A002"; it sets the captions, the menu item re-enabled on close, and
' whether DEPRE_FLAG is matched or written as "*" or NULL.
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid

Partial Public Class A001
    Inherits System.Windows.Forms.Form

    '===============================================================================
    Private Sub LoadDetail(ByVal AssetCode As String)

        ' Fills the edit controls from the first matching AS_ASSET_ITEM row. If nothing matches,
        ' the controls keep their current values. Any error is shown in a message box and
        ' swallowed, and the connection is still closed.
        Try
            Sqlconn.Open()
            Dim Sqlcmd As SqlCommand = Sqlconn.CreateCommand()

            ' CONVERT style 103 returns the dates as dd/mm/yyyy text, so the date boxes receive
            ' strings, not date values. PHOTO_ASSET falls back to the group's picture when the
            ' item has none, and TRANSFER_FROM falls back to TEMP_TRANS_FROM.
            Sqlcmd.CommandText = " SELECT CONVERT(VARCHAR(20),AI.BUY_DATE,103) BUY_DATE, CONVERT(VARCHAR(20),AI.EXPIRE_DATE,103) EXPIRE_DATE " & _
                                 " 	, CONVERT(VARCHAR(20),AI.BEGIN_DATE,103) BEGIN_DATE, CONVERT(VARCHAR(20),AI.END_DATE,103) END_DATE " & _
                                 " 	, CONVERT(VARCHAR(20),AI.TRANS_DATE,103) TRANS_DATE, AI.ASSET_CODE, AI.ASSET_GROUP, AI.ASSET_TYPE, AI.AC_CODE " & _
                                 " 	, (SELECT AG.ASSET_GROUP_DESC FROM AS_ASSET_GROUP AG WHERE AG.ASSET_GROUP = AI.ASSET_GROUP AND AG.ASSET_TYPE = AI.ASSET_TYPE) [ASSET_GROUP_DESC]   " & _
                                 " " & _
                                 ", AI.DESCRIPTION, AI.DEPARTMENT_ID " & _
                                 " 	, AI.PURCHASE_CODE,AI.MODEL,AI.QTY,AI.PRICE,AI.REF,isnull(AI.LIFE,0) LIFE, ISNULL(AI.RATE,0) RATE,AI.REMARK, AI.CANCEL_FLAG, AI.REPORT_DP_FLAG " & _
                                 " 	, AI.LOCATION_ID, L.LOCATION_NAME LOCATION, AI.TRANS_FLAG, CASE WHEN AI.TRANSFER_FROM IS NOT NULL THEN AI.TRANSFER_FROM ELSE AI.TEMP_TRANS_FROM END [TRANSFER_FROM] " & _
                                 " 	, AI.TRANSFER_TO, AI.DESTROY_FLAG, AI.DEPRE_FLAG, AI.DESTROY_NO, AI.TEMP_TRANS_FROM " & _
                                 " 	, CASE WHEN AI.PHOTO_ASSET IS NULL THEN AG.PHOTO_ASSET ELSE AI.PHOTO_ASSET END PHOTO_ASSET, AI.EXT_BR_FLAG " & _
                                 " 	, AI.EMP_CODE, E.PNAME EMP_NAME, AI.USER_ID, AI.UPDATE_DATE " & _
                                 " FROM AS_ASSET_ITEM AI LEFT JOIN AS_ASSET_GROUP AG ON AI.ASSET_GROUP = AG.ASSET_GROUP AND AI.ASSET_TYPE = AG.ASSET_TYPE LEFT JOIN AS_ASSET_LOCATION L ON AI.LOCATION_ID = L.LOCATION_ID " & _
                                 " 	LEFT JOIN CS_EMPLOYEE E ON AI.EMP_CODE = E.PCODE " & _
                                 " WHERE AI.ASSET_TYPE = @ASSET_TYPE   " & _
                                 " AND AI.ASSET_CODE = @ASSET_CODE   " & _
                                 " AND ((AI.DEPRE_FLAG = @DEPREE_FLAG) or (AI.DEPRE_FLAG is null and @DEPREE_FLAG is null)) " & _
                                 " ORDER BY AI.ASSET_GROUP, AI.ASSET_CODE, AI.AC_CODE ASC "

            Sqlcmd.Parameters.AddWithValue("@ASSET_TYPE", CboAssetType1.AssetType)
            Sqlcmd.Parameters.AddWithValue("@ASSET_CODE", AssetCode)
            ' In "A001" mode only rows whose DEPRE_FLAG is "*" match. In any other mode DBNull is
            ' passed, and the "is null and @DEPREE_FLAG is null" branch of the WHERE clause then
            ' matches rows whose flag is NULL, because NULL = NULL is never true in SQL.
            Sqlcmd.Parameters.AddWithValue("@DEPREE_FLAG", IIf(FormMode = "A001", "*", DBNull.Value))

            Dim Sdr As SqlDataReader = Sqlcmd.ExecuteReader()


            If Sdr.Read Then
                TbxAssetCode.Text = Sdr("ASSET_CODE").ToString
                TbxACCode.Text = Sdr("AC_CODE").ToString
                TbxPurchaseCode.Text = Sdr("PURCHASE_CODE").ToString
                TbxDesc.Text = Sdr("DESCRIPTION").ToString
                TbxModel.Text = Sdr("MODEL").ToString
                TbxQty.Text = Sdr("QTY").ToString
                ' Val turns a NULL column (ToString gives "") into 0, so the numeric editors
                ' receive a number. LIFE and RATE are also wrapped in ISNULL(...,0) in the query.
                TbxPrice.EditValue = Val(Sdr("PRICE").ToString)
                TbxREF.Text = Sdr("REF").ToString
                TbxBuyDate.Text = Sdr("BUY_DATE").ToString
                TbxFirstUseDate.Text = Sdr("BEGIN_DATE").ToString
                TbxEndDate.Text = Sdr("END_DATE").ToString
                TbxLife.EditValue = Val(Sdr("LIFE").ToString)
                TbxRATE.EditValue = Val(Sdr("RATE").ToString)
                TbxExpireDate.Text = Sdr("EXPIRE_DATE").ToString
                TbxRemark.Text = Sdr("REMARK").ToString
                TbxLocation.Text = Sdr("LOCATION").ToString
                tbxDestroyNo.Text = Sdr("DESTROY_NO").ToString
                ' Flag columns hold "*" when set and NULL otherwise, the same convention SaveAsset
                ' writes back.
                CbxIsReportDisplay.Checked = IIf(Sdr("REPORT_DP_FLAG").ToString = "*", True, False)
                CbxDestroyed.Checked = IIf(Sdr("DESTROY_FLAG").ToString = "*", True, False)
                LueEmpCode.EditValue = Sdr("EMP_CODE").ToString
                TbxEmpName.Text = Sdr("EMP_NAME").ToString

                ' The raw column value is passed, and it is DBNull when neither the item nor its
                ' group has a photo.
                ImageBox1.LoadImageFromStream(Sdr("PHOTO_ASSET"))
                LueDepartCode.EditValue = Sdr("DEPARTMENT_ID").ToString
                LueLocationID.EditValue = Sdr("LOCATION_ID").ToString


                ' The row index returned by FindGridRow is discarded here, while SaveAsset uses
                ' the same call and compares the result with -999999.
                Call FindGridRow(GridControl1, BandedGridView1, "ASSET_CODE", AssetCode)
            End If


        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            Sqlconn.Close()
        End Try
    End Sub
    '===============================================================================
    Private Sub LoadImage(ByVal AssetCode As String)

        ' Refreshes only the picture, using the same item-then-group fallback as LoadDetail, and
        ' leaves every other control alone.
        Try
            Sqlconn.Open()
            Dim Sqlcmd As SqlCommand = Sqlconn.CreateCommand()

            Sqlcmd.CommandText = " select CASE WHEN AI.PHOTO_ASSET IS NULL THEN AG.PHOTO_ASSET ELSE AI.PHOTO_ASSET END PHOTO_ASSET " & _
                                 " from AS_ASSET_ITEM AI LEFT JOIN AS_ASSET_GROUP AG ON AI.ASSET_GROUP = AG.ASSET_GROUP AND AI.ASSET_TYPE = AG.ASSET_TYPE " & _
                                 " WHERE AI.ASSET_TYPE = @ASSET_TYPE   " & _
                                 " AND AI.ASSET_CODE = @ASSET_CODE "

            Sqlcmd.Parameters.AddWithValue("@ASSET_TYPE", CboAssetType1.AssetType)
            Sqlcmd.Parameters.AddWithValue("@ASSET_CODE", AssetCode)


            Dim Sdr As SqlDataReader = Sqlcmd.ExecuteReader()


            If Sdr.Read Then
                ImageBox1.LoadImageFromStream(Sdr("PHOTO_ASSET"))
            End If


        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            Sqlconn.Close()
        End Try
    End Sub
    '===============================================================================
    Private Function GetDepartment(ByVal AssetCode As String) As String

        ' The result defaults to "", so both a missing row and a failed query return an empty
        ' string. TbxAssetCode_Leave treats that as "no department known".
        GetDepartment = ""
        Try
            Sqlconn.Open()
            Dim Sqlcmd As SqlCommand = Sqlconn.CreateCommand()

            Sqlcmd.CommandText = " select AI.DEPARTMENT_ID " & _
                                 " from AS_ASSET_ITEM AI " & _
                                 " WHERE AI.ASSET_TYPE = @ASSET_TYPE   " & _
                                 " AND AI.ASSET_CODE = @ASSET_CODE "

            Sqlcmd.Parameters.AddWithValue("@ASSET_TYPE", CboAssetType1.AssetType)
            Sqlcmd.Parameters.AddWithValue("@ASSET_CODE", AssetCode)


            Dim Sdr As SqlDataReader = Sqlcmd.ExecuteReader()


            If Sdr.Read Then
                GetDepartment = Sdr("DEPARTMENT_ID").ToString
            End If


            ' Exit Function inside Try still runs the Finally block, so the connection is closed
            ' on this path too.
            Exit Function
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            Sqlconn.Close()
        End Try
    End Function
    '===============================================================================
    Private Function ValidateSave() As Boolean
        ' The checks run in a fixed order and stop at the first failure. A failure shows a
        ' message, focuses the offending control and leaves the result False; True is returned
        ' only when every check passes.
        ValidateSave = False

        If LueDepartCode.Text = "" Then
            MsgBox("กรุณาระบุ แผนก")
            LueDepartCode.Focus()
            Exit Function
        End If

        If TbxDesc.Text = "" Then
            MsgBox("กรุณาระบุชื่อหรือคำอธิบายทรัพย์สิน")
            TbxDesc.Focus()
            Exit Function
        End If

        ' Price and life are tested for Nothing, not for "", because these editors carry their
        ' value in EditValue. A value of 0 passes.
        If TbxPrice.EditValue Is Nothing Then
            MsgBox("กรุณาระบุราคาทรัพย์สิน")
            TbxPrice.Focus()
            Exit Function
        End If

        If TbxLife.EditValue Is Nothing Then
            MsgBox("กรุณาระบุอายุทรัพย์สิน")
            TbxLife.Focus()
            Exit Function
        End If

        If TbxAssetCode.Text = "" Then
            MsgBox("ยังไม่ได้ระบุ รหัสทรัพย์สินบริษัท ที่ต้องการบันทึก")
            TbxAssetCode.Focus()
            Exit Function
        End If

        ' VB's And evaluates both sides, so GetAssetGroup runs even when no group is selected. The
        ' group derived from the typed code must equal the selected group. On a mismatch the
        ' selection starts at character index 2 and spans 8 characters of the code.
        If LueAssetGroup.Text <> "" And GlobalFunction.GetAssetGroup(TbxAssetCode.Text) <> LueAssetGroup.Text Then
            MsgBox("กรอกหมวดทรัพย์สินในรหัสทรัพย์สินไม่ถูกต้อง")
            TbxAssetCode.Focus()
            TbxAssetCode.Select(2, 8)
            Exit Function
        End If

        ' A destroyed asset must carry an end date; for other assets the end date is optional.
        If CbxDestroyed.Checked And TbxEndDate.Text = "" Then
            MsgBox("กรุณากรอกวันที่ขาย/ทำลาย")
            TbxEndDate.Focus()
            Exit Function
        End If



        Return True
    End Function
    '===============================================================================
    Private Sub SaveAsset()
        ' IsSave becomes True only after ExecuteNonQuery returns without error. A failed save
        ' therefore skips the reload and code-advance steps at the end.
        Dim IsSave As Boolean = False
        Try
            Sqlconn.Open()
            Dim Sqlcmd As SqlCommand = Sqlconn.CreateCommand()

            Sqlcmd.CommandType = CommandType.StoredProcedure
            Sqlcmd.CommandText = "[AS_A001_SAVE]"

            ' The group is derived from the asset code, not read from LueAssetGroup. When a group
            ' is selected, ValidateSave has already checked that the two agree.
            Sqlcmd.Parameters.AddWithValue("@ASSET_GROUP", GlobalFunction.GetAssetGroup(TbxAssetCode.Text))
            Sqlcmd.Parameters.AddWithValue("@ASSET_TYPE", CboAssetType1.AssetType)
            Sqlcmd.Parameters.AddWithValue("@AC_CODE", GlobalFunction.ParamText(TbxACCode.Text))
            Sqlcmd.Parameters.AddWithValue("@DEPARTMENT_ID", GlobalFunction.ParamText(LueDepartCode.Text))
            Sqlcmd.Parameters.AddWithValue("@ASSET_CODE", TbxAssetCode.Text)
            Sqlcmd.Parameters.AddWithValue("@PURCHASE_CODE", GlobalFunction.ParamText(TbxPurchaseCode.Text))
            Sqlcmd.Parameters.AddWithValue("@DESCRIPTION", GlobalFunction.ParamText(TbxDesc.Text))
            Sqlcmd.Parameters.AddWithValue("@MODEL", GlobalFunction.ParamText(TbxModel.Text))
            Sqlcmd.Parameters.AddWithValue("@QTY", GlobalFunction.ParamText(TbxQty.Text))
            ' CStr(Nothing) yields Nothing, which ParamText turns into DBNull as it does "", so an
            ' empty Rate is saved as NULL. Price and Life are stopped earlier by ValidateSave.
            Sqlcmd.Parameters.AddWithValue("@PRICE", GlobalFunction.ParamText(CStr(TbxPrice.EditValue)))
            Sqlcmd.Parameters.AddWithValue("@REF", GlobalFunction.ParamText(TbxREF.Text))
            Sqlcmd.Parameters.AddWithValue("@BUY_DATE", GlobalFunction.ParamText(DateFunction.ThDate2DBDate(TbxBuyDate.Text)))
            Sqlcmd.Parameters.AddWithValue("@BEGIN_DATE", GlobalFunction.ParamText(DateFunction.ThDate2DBDate(TbxFirstUseDate.Text)))
            Sqlcmd.Parameters.AddWithValue("@LIFE", GlobalFunction.ParamText(CStr(TbxLife.EditValue)))
            Sqlcmd.Parameters.AddWithValue("@RATE", GlobalFunction.ParamText(CStr(TbxRATE.EditValue)))
            Sqlcmd.Parameters.AddWithValue("@EXPIRE_DATE", GlobalFunction.ParamText(DateFunction.ThDate2DBDate(TbxExpireDate.Text)))
            Sqlcmd.Parameters.AddWithValue("@END_DATE", GlobalFunction.ParamText(DateFunction.ThDate2DBDate(TbxEndDate.Text)))
            Sqlcmd.Parameters.AddWithValue("@REMARK", GlobalFunction.ParamText(TbxRemark.Text))
            Sqlcmd.Parameters.AddWithValue("@REPORT_DP_FLAG", IIf(CbxIsReportDisplay.Checked, "*", DBNull.Value))

            Sqlcmd.Parameters.AddWithValue("@DESTROY_FLAG", IIf(CbxDestroyed.Checked, "*", DBNull.Value))
            Sqlcmd.Parameters.AddWithValue("@LOCATION_ID", GlobalFunction.ParamText(LueLocationID.Text))
            Sqlcmd.Parameters.AddWithValue("@DESTROY_NO", GlobalFunction.ParamText(tbxDestroyNo.Text))
            ' This is the same FormMode rule as the DEPREE_FLAG filter in LoadDetail. A record
            ' saved in "A001" mode is found again only in that mode, and one saved in another mode
            ' only where the flag is NULL.
            Sqlcmd.Parameters.AddWithValue("@DEPRE_FLAG", IIf(FormMode = "A001", "*", DBNull.Value))


            ' The parameter is declared with SqlDbType.Image and not through AddWithValue, so its
            ' type is fixed whatever GetImageStream returns.
            Sqlcmd.Parameters.Add("@PHOTO_ASSET", SqlDbType.Image)
            Sqlcmd.Parameters("@PHOTO_ASSET").Value = ImageBox1.GetImageStream

            Sqlcmd.Parameters.AddWithValue("@EMP_CODE", GlobalFunction.ParamText(LueEmpCode.Text))

            Sqlcmd.Parameters.AddWithValue("@USER_ID", LoginUser)


            Sqlcmd.ExecuteNonQuery()
            MsgBox("บันทึกข้อมูลเรียบร้อย")
            IsSave = True

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            Sqlconn.Close()

        End Try

        ' This block runs after Finally has closed the connection. The saved row is looked up in
        ' the refreshed grid and focused when FindGridRow returns anything other than -999999.
        If IsSave Then
            LoadTable()
            Dim rn As Integer = FindGridRow(GridControl1, BandedGridView1, "ASSET_CODE", TbxAssetCode.Text.Trim)
            If rn <> -999999 Then
                BandedGridView1.FocusedRowHandle = rn
            End If
            TbxAssetCode.Focus()
            If CbxOption3.Checked Then  'รับขึ้นทะเบียนโดยอัตโนมัติ 
                IncreaseAssetCode()
            Else
                ' Without automatic numbering, the 5 characters from index 10 of the code are
                ' selected, so typing replaces that part of the code.
                TbxAssetCode.Select(10, 5)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Deletes the asset identified by the current type and code through AS_A001_DELETE, passing
    ''' LoginUser. Only on success are the inputs cleared and the grid reloaded; on failure the form
    ''' is left as it was.
    ''' </summary>
    Private Sub DeleteAsset()
        Dim IsDel As Boolean = False

        Try
            Sqlconn.Open()
            Dim Sqlcmd As SqlCommand = Sqlconn.CreateCommand()


            Sqlcmd.CommandType = CommandType.StoredProcedure
            Sqlcmd.CommandText = "[AS_A001_DELETE]"

            Sqlcmd.Parameters.AddWithValue("@ASSET_TYPE", CboAssetType1.AssetType)
            Sqlcmd.Parameters.AddWithValue("@ASSET_CODE", TbxAssetCode.Text)
            Sqlcmd.Parameters.AddWithValue("@USER_ID", LoginUser)

            Sqlcmd.ExecuteNonQuery()
            MsgBox("ลบข้อมูลเรียบร้อยแล้ว")
            IsDel = True

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            Sqlconn.Close()

        End Try

        If IsDel Then
            Call ClearInputBox()
            TbxDesc.Text = ""
            LoadTable()
        End If

    End Sub

    '===============================================================================
    Private Sub A001_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Re-enables the main-menu entry for the current mode. A FormMode other than "A001" or
        ' "A002" re-enables nothing.
        If FormMode = "A001" Then
            My.Forms.MainMenu.mnuA001.Enabled = True
        ElseIf FormMode = "A002" Then
            My.Forms.MainMenu.mnuA002.Enabled = True
        End If

    End Sub
    '===============================================================================
    Private Sub A001_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The type selector is initialised first, because CboAssetType1.AssetType feeds every
        ' query in this file.
        CboAssetType1.InitControl()


        If FormMode = "A001" Then
            Me.Text = "A001"
            LblHeader.Text = "[A001]  Fixed Asset Manager"
        ElseIf FormMode = "A002" Then
            Me.Text = "A002"
            LblHeader.Text = "[A002]  Consumable Manager"
        End If

        ' Sets the size limit of 800 by 600 and the JPEG format that ImageBox1 applies to pictures
        ' before SaveAsset stores them.
        ImageBox1.LimitImageSize = New Size(800, 600)
        ImageBox1.ImageFormat = System.Drawing.Imaging.ImageFormat.Jpeg


        Call ClearControl()

        ' Users without the "*" account flag and outside group "50" are fixed to their own
        ' department, UserDEP, and cannot change it.
        If LoginAccountFlag <> "*" Then
            If LoginUserGroup <> "50" Then 'กลุ่มผู้ใช้ ADMIN
                LueDepartCode.EditValue = UserDEP
                LueDepartCode.Properties.ReadOnly = True
            End If
        End If


        If LoginUserGroup = "60" Then ' อ่านอย่างเดียว
            BtnSave.Visible = False
            BtnDel.Visible = False
        End If

        ' The asset-code mask and all four lookups are set up before the first LoadTable call.
        SetAssetCodeMask()
        BindAssetGroup()
        BindDepartment()
        BindEmployee()
        BindLocation()

        LoadTable()

    End Sub
    '===============================================================================
    Private Sub CboAssetType1_SelectedIndexChanged(ByVal AssetType As String) Handles CboAssetType1.SelectedIndexChanged

        ' Changing the asset type repeats the load sequence: clear the form, rebind every lookup
        ' for the new type, then reload the grid.
        ClearControl()

        BindAssetGroup()
        BindDepartment()
        BindEmployee()
        BindLocation()

        LoadTable()
    End Sub
    '===============================================================================
    Private Sub LueAssetGroup_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LueAssetGroup.EditValueChanged
        ' After clearing, the description, model and purchase code are prefilled from the chosen
        ' group's lookup row, so they act as defaults that the user can overwrite.
        ClearInputBox()
        If LueAssetGroup.Text <> "" Then
            Dim drv As DataRowView = LueAssetGroup.Properties.GetDataSourceRowByKeyValue(LueAssetGroup.Text)

            TbxDesc.Text = drv.Row("ASSET_GROUP_DESC").ToString
            TbxModel.Text = drv.Row("MODEL").ToString
            TbxPurchaseCode.Text = drv.Row("PURCHASE_CODE").ToString
        End If

        SetAssetCodeMask()
        ' The mask, group picture, grid and last asset number are refreshed in that order, and
        ' IncreaseAssetCode runs only after LoadLastAssetNo.
        LoadAssetGroupImage()
        LoadTable()
        LoadLastAssetNo()

        If CbxOption4.Checked Then ' เพิ่มอัตโนมัติหลัง เปลี่ยนข้อมูล
            IncreaseAssetCode()
        End If


    End Sub
    '===============================================================================
    Private Sub LueDepartCode_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LueDepartCode.EditValueChanged

        ' The handler reacts only when the lookup itself has focus. Values assigned in code, as in
        ' A001_Load and TbxAssetCode_Leave, therefore do not clear the inputs or the picture.
        If LueDepartCode.Focused Then
            ClearInputBox()

            ImageBox1.Image = Nothing
            LoadTable()

        End If
    End Sub
    '===============================================================================
    Private Sub TbxAssetCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxAssetCode.Leave
        ' A blank or space-only code does nothing. GetDepartment is queried twice, once to test
        ' and once to assign, and a code with no stored department keeps the current one. The grid
        ' then reloads before LoadDetail fills the fields, and each call opens and closes Sqlconn
        ' in turn.
        If TbxAssetCode.Text.Trim <> "" Then
            If GetDepartment(TbxAssetCode.Text.Trim) <> "" Then
                LueDepartCode.EditValue = GetDepartment(TbxAssetCode.Text.Trim)
            End If
            LoadTable()
            LoadDetail(TbxAssetCode.Text.Trim)
        End If

    End Sub

    Private Sub TbxAssetCode_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TbxAssetCode.KeyDown
        ' With CbxOption5 checked, Ctrl+Right in the code box moves focus straight to the employee
        ' name box.
        If CbxOption5.Checked Then
            If e.Control And e.KeyCode = System.Windows.Forms.Keys.Right Then
                TbxEmpName.Focus()
            End If
        End If
    End Sub

End Class
