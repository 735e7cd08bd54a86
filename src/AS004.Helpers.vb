' Backs an asset-item form with grid lookups, database loading, image conversion and asset-code
' numbering. The Bind methods fill the group, department and employee lookups. Each lookup gets an
' extra first row with an empty key, and the empty group and department text doubles as "no
' filter" in LoadTable. SetAssetCodeMask builds a regular-expression mask from branch, type and
' group codes. GetLastAssetCode and IncreaseAssetCode then turn the typed prefix into the next
' free number. LoadDetail fills the inputs from one row and refocuses the grid. Each method that
' opens the shared Sqlconn closes it in Finally, so the next caller finds it closed.
Imports System.Data.SqlClient
Imports System.IO
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Mask
Partial Public Class AS004
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Turns a database image column into an Image, giving Nothing for DBNull. The MemoryStream is
    ''' not disposed, because Image.FromStream needs its stream for as long as the image lives.
    ''' </summary>
    Private Function ImageFromStream(ByVal DataStream As Object) As Image
        If DataStream Is DBNull.Value Then
            Return Nothing
        End If
        Dim _ms As New System.IO.MemoryStream(CType(DataStream, Byte()), 0, DataStream.Length)
        Return Image.FromStream(_ms)
    End Function

    ''' <summary>
    ''' Turns an image into bytes for storing. With no image, the Blank resource is saved as BMP
    ''' instead, so a byte array is always returned; any other image is saved as PNG.
    ''' </summary>
    Private Function ImageToStream(ByVal InputImage As Image) As Byte()
        Dim _ms As New System.IO.MemoryStream
        If InputImage Is Nothing Then
            My.Resources.Blank.Save(_ms, Imaging.ImageFormat.Bmp)
        Else
            InputImage.Save(_ms, Imaging.ImageFormat.Png)
        End If
        Return _ms.ToArray
    End Function

    ''' <summary>
    ''' Searches the grid control's main view but moves focus on the view that is passed in, so both
    ''' arguments should refer to the same view. LocateByValue starts at row 0 and returns the first
    ''' matching row handle, or an invalid (negative) handle when nothing matches. Errors are shown
    ''' in a message box, and the function then returns the handle found so far.
    ''' </summary>
    Private Function FindGridRow(ByVal GridCtr As DevExpress.XtraGrid.GridControl, ByVal GridViewCtr As DevExpress.XtraGrid.Views.Grid.GridView, ByVal ColumnName As String, ByVal SearchText As String) As Integer
        Dim _GridView = CType(GridCtr.MainView, ColumnView)
        Dim i As Integer = 0
        Try
            Dim MyColumn As GridColumn = _GridView.Columns(ColumnName)
            i = _GridView.LocateByValue(0, MyColumn, SearchText)

            ' The Tag holds "FINDING" only while the focused row changes, so code that reads the
            ' Tag during that change can tell a programmatic move from a user click.
            GridCtr.Tag = "FINDING"
            GridViewCtr.FocusedRowHandle = i
            GridCtr.Tag = Nothing
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Return i
    End Function

    ''' <summary>
    ''' Empties every input control for one asset item. The employee lookup gets Nothing rather than
    ''' the empty-key placeholder row.
    ''' </summary>
    Private Sub ClearInputBox()
        TbxACCode.Text = ""
        TbxAssetCode.Text = ""
        TbxPurchaseCode.Text = ""
        TbxDesc.Text = ""
        TbxModel.Text = ""
        TbxQty.Text = ""
        TbxPrice.Text = ""
        TbxREF.Text = ""
        TbxBuyDate.Text = ""
        TbxFirstUseDate.Text = ""
        TbxEndDate.Text = ""
        TbxLife.Text = ""
        TbxRATE.Text = ""
        TbxExpireDate.Text = ""
        TbxRemark.Text = ""
        TbxLocation.Text = ""
        tbxDestroyNo.Text = ""
        CbxIsReportDisplay.Checked = False
        CbxDestroyed.Checked = False
        CbxSold.Checked = False
        LueEmpCode.EditValue = Nothing
        TbxEmpName.Text = ""
    End Sub

    ''' <summary>
    ''' Resets the whole form. The department is cleared only when LoginAccountFlag is "*"; other
    ''' logins keep their department, so the reloaded list stays limited to it. The group is cleared
    ''' before SetAssetCodeMask, so the mask is rebuilt from all groups of the current type.
    ''' LoadTable then runs with an empty group filter and lists every group.
    ''' </summary>
    Private Sub ClearControl()
        LueAssetGroup.EditValue = Nothing
        If LoginAccountFlag = "*" Then
            LueDepartCode.EditValue = Nothing
        End If
        ClearInputBox()
        ImgAsset.Image = Nothing
        SetAssetCodeMask()
        DataSet1.Clear()
        LoadTable()
    End Sub

    ''' <summary>
    ''' Fills the group lookup for the current asset type. Code and value are both the asset_group
    ''' column, so LueAssetGroup.Text is the group code that other methods use as a filter. The
    ''' lookup must already define at least two columns, because Columns(0) and Columns(1) are
    ''' addressed directly.
    ''' </summary>
    Private Sub BindAssetGroup()
        Try
            Dim ad As New SqlDataAdapter
            Dim dt As DataTable
            Dim dr As DataRow
            ad.SelectCommand = Sqlconn.CreateCommand()
            ad.SelectCommand.CommandText = "select asset_group, asset_group_desc from AS_ASSET_GROUP where ASSET_TYPE = @ASSET_TYPE"
            ad.SelectCommand.Parameters.AddWithValue("@ASSET_TYPE", CboAssetType1.AssetType)
            dt = New DataTable()
            ad.Fill(dt)

            ' The placeholder row has an empty key. Choosing it leaves LueAssetGroup.Text empty,
            ' which LoadTable reads as all groups.
            dr = dt.NewRow
            dr("asset_group") = ""
            dr("asset_group_desc") = "ทั้งหมด"
            dt.Rows.InsertAt(dr, 0)

            LueAssetGroup.Properties.DataSource = dt
            LueAssetGroup.Properties.Columns(0).FieldName = "asset_group"
            LueAssetGroup.Properties.Columns(1).FieldName = "asset_group_desc"
            LueAssetGroup.Properties.DisplayMember = "asset_group"
            LueAssetGroup.Properties.ValueMember = "asset_group"
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the department lookup with every department and puts an empty-key placeholder first.
    ''' LoadDetail writes the stored department as text, so an asset with no department shows the
    ''' placeholder.
    ''' </summary>
    Private Sub BindDepartment()
        Try
            Dim ad As New SqlDataAdapter
            Dim dt As DataTable
            Dim dr As DataRow
            ad.SelectCommand = Sqlconn.CreateCommand()
            ad.SelectCommand.CommandText = "select department_id, department_name from AS_ASSET_DEPARTMENT"
            dt = New DataTable()
            ad.Fill(dt)

            dr = dt.NewRow
            dr("department_id") = ""
            dr("department_name") = "ทั้งหมด"
            dt.Rows.InsertAt(dr, 0)

            LueDepartCode.Properties.DataSource = dt
            LueDepartCode.Properties.Columns(0).FieldName = "department_id"
            LueDepartCode.Properties.Columns(1).FieldName = "department_name"
            LueDepartCode.Properties.DisplayMember = "department_id"
            LueDepartCode.Properties.ValueMember = "department_id"
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Lists only employees whose CANCEL_FLAG is null, ordered by code, with an empty-key
    ''' placeholder first. LoadDetail turns a null EMP_CODE into "", which selects this placeholder.
    ''' </summary>
    Private Sub BindEmployee()
        Try
            Dim ad As New SqlDataAdapter
            Dim dt As DataTable
            Dim dr As DataRow
            ad.SelectCommand = Sqlconn.CreateCommand()
            ad.SelectCommand.CommandText = "SELECT PCODE, PNAME FROM CS_EMPLOYEE WHERE CANCEL_FLAG IS NULL ORDER BY PCODE ASC"
            dt = New DataTable()
            ad.Fill(dt)

            dr = dt.NewRow
            dr("PCODE") = ""
            dr("PNAME") = "ว่าง"
            dt.Rows.InsertAt(dr, 0)

            LueEmpCode.Properties.DataSource = dt
            LueEmpCode.Properties.Columns(0).FieldName = "PCODE"
            LueEmpCode.Properties.Columns(1).FieldName = "PNAME"
            LueEmpCode.Properties.DisplayMember = "PCODE"
            LueEmpCode.Properties.ValueMember = "PCODE"
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Builds a regular-expression mask for the asset code: branch code, asset type, a group
    ''' alternative, a dash, then four digits. Example: with no group chosen and groups G1 and G2 in
    ''' the database, the mask is branch &amp; type &amp; "(G1|G2)-(\d\d\d\d)". With a group chosen,
    ''' only that group's code goes inside the brackets.
    ''' </summary>
    Private Sub SetAssetCodeMask()

        Dim AssetGroupMaskText As String = LueAssetGroup.Text
        Dim AssetTypeMaskText, BranchCodeMaskText As String

        ' The connection is opened here, so it must be closed on entry; if Open fails, the message
        ' box shows the error and the mask step still runs.
        If AssetGroupMaskText = "" Then
            Try
                Sqlconn.Open()

                Dim Mycmd As SqlCommand = Sqlconn.CreateCommand
                Mycmd.CommandText = "select ASSET_GROUP from AS_ASSET_GROUP where ASSET_TYPE = @ASSET_TYPE order by ASSET_GROUP"
                Mycmd.Parameters.AddWithValue("@ASSET_TYPE", CboAssetType1.AssetType)
                Dim MyDr As SqlDataReader = Mycmd.ExecuteReader
                While MyDr.Read()
                    AssetGroupMaskText &= MyDr.Item("ASSET_GROUP")
                    AssetGroupMaskText &= "|"
                End While
                ' Drops the trailing "|" left by the loop, so "G1|G2|" becomes "G1|G2".
                If AssetGroupMaskText <> "" Then
                    AssetGroupMaskText = AssetGroupMaskText.Remove(AssetGroupMaskText.Length - 1, 1)
                End If
                MyDr.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                Sqlconn.Close()
            End Try
        End If

        BranchCodeMaskText = GetBranchCode()
        AssetTypeMaskText = CboAssetType1.AssetType
        TbxAssetCode.Properties.Mask.MaskType = MaskType.RegEx
        ' When the type has no groups, EditMask is left unchanged and keeps the previous mask.
        If AssetGroupMaskText <> "" Then
            TbxAssetCode.Properties.Mask.EditMask = BranchCodeMaskText & AssetTypeMaskText & "(" & AssetGroupMaskText & ")-(\d\d\d\d)"
        End If
    End Sub

    ''' <summary>
    ''' Returns the highest stored code that shares the first 11 characters of the typed code, or ""
    ''' when there is none. The first 11 characters are the part before the 4-digit number. "top 1
    ''' ... desc" compares codes as text, which matches numeric order only while every suffix has
    ''' four digits. If the typed code is shorter than 15 characters, Remove throws; the Catch shows
    ''' the message and "" is returned.
    ''' </summary>
    Private Function GetLastAssetCode() As String
        Dim LastAssetCode As String = ""
        Try
            Sqlconn.Open()
            Dim MyDr As SqlDataReader
            Dim Mycmd As SqlCommand = Sqlconn.CreateCommand
            Mycmd.CommandText = "select top 1 asset_code from AS_ASSET_ITEM where asset_code like @asset_code + '%' order by asset_code desc"
            Mycmd.Parameters.AddWithValue("@asset_code", TbxAssetCode.Text.Remove(11, 4))
            MyDr = Mycmd.ExecuteReader

            If MyDr.Read Then
                LastAssetCode = MyDr("asset_code").ToString
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            Sqlconn.Close()
        End Try
        Return LastAssetCode
    End Function

    ''' <summary>
    ''' Replaces the typed code with one more than the highest stored code with the same prefix. It
    ''' relies on the 11-plus-4 layout that the mask enforces.
    ''' </summary>
    Private Sub IncreaseAssetCode()
        If TbxAssetCode.Text <> "" Then
            Dim LastAssetCode, NewAssetCode As String
            Dim NumberFormat As String = ""
            ' Builds the format "0000", so the new number is zero-padded back to four digits.
            For i As Integer = 1 To 4
                NumberFormat &= "0"
            Next

            'Get LastAsset Code from Database
            LastAssetCode = GetLastAssetCode()
            ' With fewer than 15 characters, as when the look-up failed, the code is left as it is.
            If LastAssetCode.Length < 15 Then
                Exit Sub
            End If
            'Concatenate left string and right string. the right must increase by 1
            NewAssetCode = LastAssetCode.Substring(0, 11) & (Val(LastAssetCode.Substring(11, 4)) + 1).ToString(NumberFormat)
            TbxAssetCode.Text = NewAssetCode
            ' Selects from index 10 for 5 characters, which covers the dash and the four digits,
            ' so the user can overtype the number directly.
            TbxAssetCode.Select(10, 5)
        End If
    End Sub

    ''' <summary>
    ''' Shows the photo stored on the selected group. The image is cleared first, so it stays empty
    ''' when the group has no row or an error occurs. DBNull photos also come back as Nothing.
    ''' </summary>
    Private Sub LoadAssetGroupImage()
        Try
            ImgAsset.Image = Nothing
            Sqlconn.Open()
            Dim Mycmd As SqlCommand = Sqlconn.CreateCommand
            Mycmd.CommandText = "select ASSET_GROUP, PHOTO_ASSET from AS_ASSET_GROUP where ASSET_TYPE = @ASSET_TYPE and ASSET_GROUP = @ASSET_GROUP"
            Mycmd.Parameters.AddWithValue("@ASSET_TYPE", CboAssetType1.AssetType)
            Mycmd.Parameters.AddWithValue("@ASSET_GROUP", LueAssetGroup.Text)
            Dim MyDr As SqlDataReader = Mycmd.ExecuteReader
            If MyDr.Read Then
                ImgAsset.Image = ImageFromStream(MyDr("PHOTO_ASSET"))
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            Sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Reloads the grid data for the current type. An empty group or department text means no
    ''' filter on that field. Fill opens and closes the connection by itself when it is closed, so
    ''' Sqlconn is not opened here. Dates come back as dd/mm/yyyy text (style 103), not as date
    ''' values.
    ''' </summary>
    Private Sub LoadTable()
        Try
            Dim ad As New SqlDataAdapter
            ad.SelectCommand = Sqlconn.CreateCommand()

            ad.SelectCommand.CommandText = " SELECT CONVERT(VARCHAR(20),AI.BUY_DATE,103) BUY_DATE, CONVERT(VARCHAR(20),AI.EXPIRE_DATE,103) EXPIRE_DATE " & _
                                " 	, CONVERT(VARCHAR(20),AI.BEGIN_DATE,103) BEGIN_DATE, CONVERT(VARCHAR(20),AI.END_DATE,103) END_DATE " & _
                                " 	, CONVERT(VARCHAR(20),AI.TRANS_DATE,103) TRANS_DATE, AI.ASSET_CODE, AI.ASSET_GROUP, AI.ASSET_TYPE, AI.AC_CODE " & _
                                " 	, (SELECT AG.ASSET_GROUP_DESC FROM AS_ASSET_GROUP AG WHERE AG.ASSET_GROUP = AI.ASSET_GROUP AND AG.ASSET_TYPE = AI.ASSET_TYPE) [ASSET_GROUP_DESC]   " & _
                                " , AI.DESCRIPTION, AI.DEPARTMENT_ID " & _
                                " 	, AI.PURCHASE_CODE,AI.MODEL,AI.QTY,AI.PRICE,AI.REF,isnull(AI.LIFE,0) LIFE, AI.RATE,AI.REMARK, AI.CANCEL_FLAG, AI.REPORT_DP_FLAG " & _
                                " 	, AI.LOCATION_ID, L.LOCATION_NAME LOCATION, AI.TRANS_FLAG, CASE WHEN AI.TRANSFER_FROM IS NOT NULL THEN AI.TRANSFER_FROM ELSE AI.TEMP_TRANS_FROM END [TRANSFER_FROM] " & _
                                " 	, AI.TRANSFER_TO, AI.DESTROY_FLAG, AI.SOLD_FLAG, AI.DEPRE_FLAG, AI.DESTROY_NO, AI.TEMP_TRANS_FROM " & _
                                " 	, AI.EXT_BR_FLAG " & _
                                " 	, AI.EMP_CODE, E.PNAME EMP_NAME, AI.USER_ID, AI.UPDATE_DATE " & _
                                " FROM AS_ASSET_ITEM AI " & _
                                "LEFT JOIN AS_ASSET_GROUP AG ON AI.ASSET_GROUP = AG.ASSET_GROUP AND AI.ASSET_TYPE = AG.ASSET_TYPE " & _
                                "LEFT JOIN CS_EMPLOYEE E ON AI.EMP_CODE = E.PCODE " & _
                                "LEFT JOIN AS_ASSET_LOCATION L ON AI.LOCATION_ID = L.LOCATION_ID " & _
                                " WHERE AI.ASSET_TYPE = @ASSET_TYPE " & _
                                "   AND (AI.ASSET_GROUP = @ASSET_GROUP or @ASSET_GROUP = '') " & _
                                "   AND (AI.DEPARTMENT_ID = @DEPART_CODE or @DEPART_CODE = '') " & _
                                "   AND ((AI.DEPRE_FLAG = @DEPREE_FLAG) or (AI.DEPRE_FLAG is null and @DEPREE_FLAG is null)) " & _
                                " ORDER BY AI.ASSET_GROUP, AI.ASSET_CODE, AI.AC_CODE ASC "

            ad.SelectCommand.Parameters.AddWithValue("@ASSET_TYPE", CboAssetType1.AssetType)
            ad.SelectCommand.Parameters.AddWithValue("@ASSET_GROUP", LueAssetGroup.Text)
            ad.SelectCommand.Parameters.AddWithValue("@DEPART_CODE", LueDepartCode.Text)
            ' In form mode "AS004" only rows whose DEPRE_FLAG is "*" are listed; in any other mode
            ' only rows with a null DEPRE_FLAG are listed. The null case needs its own test,
            ' because "=" never matches null.
            ad.SelectCommand.Parameters.AddWithValue("@DEPREE_FLAG", IIf(FormMode = "AS004", "*", DBNull.Value))
            ' The Tag reads "LOADING" only while the table is cleared and refilled, so code that
            ' reads the Tag during grid updates can spot a reload.
            GridControl1.Tag = "LOADING"
            DataTable1.Clear()
            ad.Fill(DataTable1)
            GridControl1.Tag = Nothing
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Loads one asset into the input controls, using the same type and DEPRE_FLAG filters as
    ''' LoadTable. If no row matches, the controls keep their previous values. The photo falls back
    ''' to the group photo when the item has none. After filling the controls it focuses the
    ''' matching grid row.
    ''' </summary>
    Private Sub LoadDetail(ByVal AssetCode As String)
        Try
            Sqlconn.Open()
            Dim Mycmd As SqlCommand = Sqlconn.CreateCommand
            Mycmd.CommandText = " SELECT CONVERT(VARCHAR(20),AI.BUY_DATE,103) BUY_DATE, CONVERT(VARCHAR(20),AI.EXPIRE_DATE,103) EXPIRE_DATE " & _
                                " 	, CONVERT(VARCHAR(20),AI.BEGIN_DATE,103) BEGIN_DATE, CONVERT(VARCHAR(20),AI.END_DATE,103) END_DATE " & _
                                " 	, CONVERT(VARCHAR(20),AI.TRANS_DATE,103) TRANS_DATE, AI.ASSET_CODE, AI.ASSET_GROUP, AI.ASSET_TYPE, AI.AC_CODE " & _
                                " 	, (SELECT AG.ASSET_GROUP_DESC FROM AS_ASSET_GROUP AG WHERE AG.ASSET_GROUP = AI.ASSET_GROUP AND AG.ASSET_TYPE = AI.ASSET_TYPE) [ASSET_GROUP_DESC]   " & _
                                " , AI.DESCRIPTION, AI.DEPARTMENT_ID " & _
                                " 	, AI.PURCHASE_CODE,AI.MODEL,AI.QTY,AI.PRICE,AI.REF,isnull(AI.LIFE,0) LIFE, ISNULL(AI.RATE,0) RATE,AI.REMARK, AI.CANCEL_FLAG, AI.REPORT_DP_FLAG " & _
                                " 	, AI.LOCATION_ID, L.LOCATION_NAME LOCATION, AI.TRANS_FLAG, CASE WHEN AI.TRANSFER_FROM IS NOT NULL THEN AI.TRANSFER_FROM ELSE AI.TEMP_TRANS_FROM END [TRANSFER_FROM] " & _
                                " 	, AI.TRANSFER_TO, AI.DESTROY_FLAG, AI.SOLD_FLAG, AI.DEPRE_FLAG, AI.DESTROY_NO, AI.TEMP_TRANS_FROM " & _
                                " 	, CASE WHEN AI.PHOTO_ASSET IS NULL THEN AG.PHOTO_ASSET ELSE AI.PHOTO_ASSET END PHOTO_ASSET, AI.EXT_BR_FLAG " & _
                                " 	, AI.EMP_CODE, E.PNAME EMP_NAME, AI.USER_ID, AI.UPDATE_DATE " & _
                                " FROM AS_ASSET_ITEM AI " & _
                                "LEFT JOIN AS_ASSET_GROUP AG ON AI.ASSET_GROUP = AG.ASSET_GROUP AND AI.ASSET_TYPE = AG.ASSET_TYPE " & _
                                "LEFT JOIN AS_ASSET_LOCATION L ON AI.LOCATION_ID = L.LOCATION_ID " & _
                                " 	LEFT JOIN CS_EMPLOYEE E ON AI.EMP_CODE = E.PCODE " & _
                                " WHERE AI.ASSET_TYPE = @ASSET_TYPE " & _
                                "   AND AI.ASSET_CODE = @ASSET_CODE " & _
                                "   AND ((AI.DEPRE_FLAG = @DEPREE_FLAG) or (AI.DEPRE_FLAG is null and @DEPREE_FLAG is null)) " & _
                                " ORDER BY AI.ASSET_GROUP, AI.ASSET_CODE, AI.AC_CODE ASC "

            Mycmd.Parameters.AddWithValue("@ASSET_TYPE", CboAssetType1.AssetType)
            Mycmd.Parameters.AddWithValue("@ASSET_CODE", AssetCode)
            Mycmd.Parameters.AddWithValue("@DEPREE_FLAG", IIf(FormMode = "AS004", "*", DBNull.Value))
            Dim MyDr As SqlDataReader = Mycmd.ExecuteReader
            If MyDr.Read Then
                TbxAssetCode.Text = MyDr("ASSET_CODE").ToString
                TbxACCode.Text = MyDr("AC_CODE").ToString
                TbxPurchaseCode.Text = MyDr("PURCHASE_CODE").ToString
                TbxDesc.Text = MyDr("DESCRIPTION").ToString
                TbxModel.Text = MyDr("MODEL").ToString
                TbxQty.Text = MyDr("QTY").ToString
                TbxPrice.Text = MyDr("PRICE").ToString
                TbxREF.Text = MyDr("REF").ToString
                TbxBuyDate.Text = MyDr("BUY_DATE").ToString
                TbxFirstUseDate.Text = MyDr("BEGIN_DATE").ToString
                TbxEndDate.Text = MyDr("END_DATE").ToString
                TbxLife.Text = MyDr("LIFE").ToString
                TbxRATE.Text = MyDr("RATE").ToString
                TbxExpireDate.Text = MyDr("EXPIRE_DATE").ToString
                TbxRemark.Text = MyDr("REMARK").ToString
                TbxLocation.Text = MyDr("LOCATION").ToString
                tbxDestroyNo.Text = MyDr("DESTROY_NO").ToString
                ' A flag counts as set only when it equals "*"; null and any other value leave the
                ' box unchecked.
                CbxIsReportDisplay.Checked = IIf(MyDr("REPORT_DP_FLAG").ToString = "*", True, False)
                CbxDestroyed.Checked = IIf(MyDr("DESTROY_FLAG").ToString = "*", True, False)
                CbxSold.Checked = IIf(MyDr("SOLD_FLAG").ToString = "*", True, False)
                LueEmpCode.EditValue = MyDr("EMP_CODE").ToString
                TbxEmpName.Text = MyDr("EMP_NAME").ToString
                ImgAsset.Image = ImageFromStream(MyDr("PHOTO_ASSET"))
                ' Null department and location values become "", which matches the empty-key
                ' placeholder rows in the lookups.
                LueDepartCode.EditValue = MyDr("DEPARTMENT_ID").ToString
                LueLocationID.EditValue = MyDr("LOCATION_ID").ToString
                FindGridRow(GridControl1, BandedGridView1, "ASSET_CODE", AssetCode)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            Sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Shows the item's own photo or, when it is null, its group's photo. If the asset is not
    ''' found, the current image is kept.
    ''' </summary>
    Private Sub LoadImage(ByVal AssetCode As String)
        Try
            Sqlconn.Open()
            Dim Mycmd As SqlCommand = Sqlconn.CreateCommand
            Mycmd.CommandText = " select CASE WHEN AI.PHOTO_ASSET IS NULL THEN AG.PHOTO_ASSET ELSE AI.PHOTO_ASSET END PHOTO_ASSET " & _
            " from AS_ASSET_ITEM AI LEFT JOIN AS_ASSET_GROUP AG ON AI.ASSET_GROUP = AG.ASSET_GROUP AND AI.ASSET_TYPE = AG.ASSET_TYPE " & _
            " WHERE AI.ASSET_TYPE = @ASSET_TYPE " & _
            "   AND AI.ASSET_CODE = @ASSET_CODE "
            Mycmd.Parameters.AddWithValue("@ASSET_TYPE", CboAssetType1.AssetType)
            Mycmd.Parameters.AddWithValue("@ASSET_CODE", AssetCode)
            Dim MyDr As SqlDataReader = Mycmd.ExecuteReader
            If MyDr.Read Then
                ImgAsset.Image = ImageFromStream(MyDr("PHOTO_ASSET"))
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            Sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Returns the stored department of an asset of the current type. It returns "" when the asset
    ''' is missing, its department is null, or the query fails.
    ''' </summary>
    Private Function GetDepartment(ByVal AssetCode As String) As String
        Dim Temp As String = ""
        Try
            Sqlconn.Open()
            Dim Mycmd As SqlCommand = Sqlconn.CreateCommand
            Mycmd.CommandText = " select AI.DEPARTMENT_ID " & _
            " from AS_ASSET_ITEM AI " & _
            " WHERE AI.ASSET_TYPE = @ASSET_TYPE " & _
            "   AND AI.ASSET_CODE = @ASSET_CODE "
            Mycmd.Parameters.AddWithValue("@ASSET_TYPE", CboAssetType1.AssetType)
            Mycmd.Parameters.AddWithValue("@ASSET_CODE", AssetCode)
            Dim MyDr As SqlDataReader = Mycmd.ExecuteReader
            If MyDr.Read Then
                Temp = MyDr("DEPARTMENT_ID").ToString
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            Sqlconn.Close()
        End Try
        Return Temp
    End Function

End Class
