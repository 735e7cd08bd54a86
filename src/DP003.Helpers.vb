' Helper routines for a depreciation form: they fill the asset-group and department lookup
' filters, build a regex input mask for asset codes, and load the filtered assets with the chosen
' year's monthly depreciation into DataTable1. ClearControl is the reset path: it clears filters
' and inputs, rebuilds the mask for all groups, reloads the table, then calls getDepreYear. Every
' query uses the form's shared Sqlconn. SetAssetCodeMask opens and closes it itself, while the
' adapter fills let SqlDataAdapter open the closed connection. Database errors are shown in a
' message box rather than thrown, so callers carry on with whatever state was left.
Imports System.IO
Imports System.Data.SqlClient

Partial Public Class DP003
    Inherits System.Windows.Forms.Form

#Region "Asset Member Variables"

#End Region

#Region "Private Functions"

    ''' <summary>
    ''' Returns Nothing for a database null; otherwise wraps the whole value, read late-bound as a
    ''' byte array, in a MemoryStream and decodes it as an image, so a non-array value fails only at
    ''' runtime.
    ''' </summary>
    Private Function ImageFromStream(ByVal DataStream) As Image
        If DataStream Is System.DBNull.Value Then Return Nothing
        Dim File As New MemoryStream(DataStream, 0, DataStream.Length)

        Return Image.FromStream(File)
    End Function

    ''' <summary>
    ''' Searches the grid's main view from row 0 for the first row whose ColumnName cell equals
    ''' SearchText and focuses it on GridViewCtr, so both arguments must refer to the same view.
    ''' When nothing matches, LocateByValue yields a negative invalid handle, which is returned. On
    ''' an exception the message is shown and 0 is returned.
    ''' </summary>
    Private Function FindGridRow(ByVal GridCtr As DevExpress.XtraGrid.GridControl, ByVal GridViewCtr As DevExpress.XtraGrid.Views.Grid.GridView, ByVal ColumnName As String, ByVal SearchText As String) As Integer
        Dim MainView As DevExpress.XtraGrid.Views.Base.ColumnView
        MainView = CType(GridCtr.MainView, DevExpress.XtraGrid.Views.Base.ColumnView)
        Dim RowHandle As Integer = 0
        Try
            Dim Col As DevExpress.XtraGrid.Columns.GridColumn = MainView.Columns(ColumnName)
            RowHandle = MainView.LocateByValue(0, Col, SearchText)
            GridViewCtr.FocusedRowHandle = RowHandle
        Catch except As Exception
            MsgBox(except.Message)
        End Try
        Return RowHandle
    End Function

    ''' <summary>
    ''' Trims the text, so "  A01 " becomes "A01". Whitespace-only input also counts as blank. A
    ''' Nothing argument throws because Trim is called on it.
    ''' </summary>
    Private Function ParamText(ByVal t As String)
        ' If string is empty, return DBNull for use in SqlCommand parameters
        If t.Trim() = "" Then
            Return System.DBNull.Value
        Else
            Return t.Trim
        End If
    End Function

    ''' <summary>
    ''' Resets only the detail editors, not the filter lookups, and re-enables all twelve monthly
    ''' depreciation boxes so the next record starts editable.
    ''' </summary>
    Private Sub ClearInputBox()
        TbxACCode.Text = ""
        TbxAssetCode.Text = ""
        TbxDesc.Text = ""
        TbxModel.Text = ""
        TbxPrice.EditValue = Nothing
        TbxFirstUseDate.Text = ""
        TbxLife.Text = ""
        tbxRATE.Text = ""
        TbxExpireDate.Text = ""
        TbxAC_DEPRE.EditValue = Nothing
        TbxDEPRE_DATE.Text = ""
        TbxSTATUS.Text = ""
        TbxSTATUS_DESC.Text = ""
        CbxIsReportDisplay.Checked = False
        TbxDP1.EditValue = Nothing
        TbxDP2.EditValue = Nothing
        TbxDP3.EditValue = Nothing
        TbxDP4.EditValue = Nothing
        TbxDP5.EditValue = Nothing
        TbxDP6.EditValue = Nothing
        TbxDP7.EditValue = Nothing
        TbxDP8.EditValue = Nothing
        TbxDP9.EditValue = Nothing
        TbxDP10.EditValue = Nothing
        TbxDP11.EditValue = Nothing
        TbxDP12.EditValue = Nothing

        TbxDP1.Enabled = True
        TbxDP2.Enabled = True
        TbxDP3.Enabled = True
        TbxDP4.Enabled = True
        TbxDP5.Enabled = True
        TbxDP6.Enabled = True
        TbxDP7.Enabled = True
        TbxDP8.Enabled = True
        TbxDP9.Enabled = True
        TbxDP10.Enabled = True
        TbxDP11.Enabled = True
        TbxDP12.Enabled = True

        ImgAsset.Image = Nothing
    End Sub

    Private Sub ClearControl()
        LueAssetGroup.EditValue = Nothing
        LueDepartCode.EditValue = Nothing

        ' Filters are cleared first, so SetAssetCodeMask below sees an empty group and builds a
        ' mask covering every group of the asset type.
        ClearInputBox()
        ImgAsset.Image = Nothing

        SetAssetCodeMask()
        ' Empties every table in the dataset before LoadTable refills DataTable1 with the
        ' unfiltered list.
        DataSet1.Clear()
        LoadTable()

        getDepreYear()
    End Sub


    ''' <summary>
    ''' Loads the groups of the current asset type and puts a blank-key row first. Because display
    ''' and value are both the group code, choosing that row leaves the lookup's Text empty, which
    ''' LoadTable reads as no group filter.
    ''' </summary>
    Private Sub BindAssetGroup()
        Try
            Dim da As New SqlDataAdapter
            da.SelectCommand = Sqlconn.CreateCommand()
            da.SelectCommand.CommandText = "select asset_group, asset_group_desc from AS_ASSET_GROUP where ASSET_TYPE = @ASSET_TYPE"
            da.SelectCommand.Parameters.AddWithValue("@ASSET_TYPE", CboAssetType1.AssetType)

            Dim dt6 As New DataTable
            da.Fill(dt6)

            Dim row6 As DataRow = dt6.NewRow()
            row6.Item("asset_group") = ""
            row6.Item("asset_group_desc") = "ทั้งหมด"
            dt6.Rows.InsertAt(row6, 0)

            LueAssetGroup.Properties.DataSource = dt6
            ' Relies on the lookup already having at least two columns; otherwise the exception is
            ' caught and shown.
            LueAssetGroup.Properties.Columns(0).FieldName = "asset_group"
            LueAssetGroup.Properties.Columns(1).FieldName = "asset_group_desc"
            LueAssetGroup.Properties.DisplayMember = "asset_group"
            LueAssetGroup.Properties.ValueMember = "asset_group"
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as BindAssetGroup, but departments are not limited by asset type; the blank-key
    ''' row again means no department filter.
    ''' </summary>
    Private Sub BindDepartment()
        Try
            Dim da As New SqlDataAdapter
            da.SelectCommand = Sqlconn.CreateCommand()
            da.SelectCommand.CommandText = "select department_id, department_name from AS_ASSET_DEPARTMENT"

            Dim dt6 As New DataTable
            da.Fill(dt6)

            Dim row6 As DataRow = dt6.NewRow()
            row6.Item("department_id") = ""
            row6.Item("department_name") = "ทั้งหมด"
            dt6.Rows.InsertAt(row6, 0)

            LueDepartCode.Properties.DataSource = dt6
            LueDepartCode.Properties.Columns(0).FieldName = "department_id"
            LueDepartCode.Properties.Columns(1).FieldName = "department_name"
            LueDepartCode.Properties.DisplayMember = "department_id"
            LueDepartCode.Properties.ValueMember = "department_id"
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' With no group chosen, joins every group code of the type into an alternation such as "A|B".
    ''' Example: branch "01", type "F", groups A and B give 01F(A|B)-(\d\d\d\d), which accepts
    ''' "01FA-0001". Branch and type are inserted without escaping, so any regex metacharacters in
    ''' them act as pattern syntax.
    ''' </summary>
    Private Sub SetAssetCodeMask()
        Dim AssetGroupMask As String = LueAssetGroup.Text

        If AssetGroupMask = "" Then
            Try
                ' The reader needs an open connection; the Finally block closes it even after an
                ' error so the adapter fills elsewhere still find it closed.
                Sqlconn.Open()
                Dim cmd As SqlCommand = Sqlconn.CreateCommand()
                cmd.CommandText = "select ASSET_GROUP from AS_ASSET_GROUP where ASSET_TYPE = @ASSET_TYPE order by ASSET_GROUP"
                cmd.Parameters.AddWithValue("@ASSET_TYPE", CboAssetType1.AssetType)
                Dim reader As SqlDataReader = cmd.ExecuteReader()
                While reader.Read
                    AssetGroupMask &= reader("ASSET_GROUP")
                    AssetGroupMask += "|"
                End While
                ' remove trailing | if not empty
                If AssetGroupMask <> "" Then
                    ' Drops the single "|" appended after the last code, so "A|B|" becomes "A|B".
                    AssetGroupMask = AssetGroupMask.Remove(AssetGroupMask.Length - 1, 1)
                End If
                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                Sqlconn.Close()
            End Try
        End If

        Dim BranchCodeMask As String = GlobalFunction.GetBranchCode()
        Dim AssetTypeMask As String = CboAssetType1.AssetType
        TbxAssetCode.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        ' If no group exists for the type, the editor keeps whatever mask it had before.
        If AssetGroupMask <> "" Then
            TbxAssetCode.Properties.Mask.EditMask = BranchCodeMask + AssetTypeMask + "(" + _
                        AssetGroupMask + ")-(\d\d\d\d)"
        End If
    End Sub

    Private Sub LoadTable()
        Try
            ' Load data from asset database
            Dim da As New SqlDataAdapter
            da.SelectCommand = Sqlconn.CreateCommand()

            ' Dates come back as dd/mm/yyyy strings (style 103). Only assets with DEPRE_FLAG '*'
            ' are listed, and an empty group or department parameter disables that filter. The
            ' depreciation subquery is limited to the chosen year and left-joined, so an asset
            ' without a row for that year gets SUM_AC_DEPRE 0 but NULL in DP1 to DP12. Status
            ' codes outside the five listed give a NULL STATUS_DESC, and TRANSFER_FROM falls back
            ' to TEMP_TRANS_FROM.
            da.SelectCommand.CommandText = _
                " SELECT CONVERT(VARCHAR(20),AI.BUY_DATE,103) BUY_DATE, CONVERT(VARCHAR(20),AI.EXPIRE_DATE,103) EXPIRE_DATE " & _
                   " , CONVERT(VARCHAR(20),AI.BEGIN_DATE,103) BEGIN_DATE, CONVERT(VARCHAR(20),AI.END_DATE,103) END_DATE " & _
                   " , CONVERT(VARCHAR(20),AI.TRANS_DATE,103) TRANS_DATE, AI.ASSET_CODE, AI.ASSET_GROUP, AI.ASSET_TYPE, AI.AC_CODE " & _
                   " , (SELECT AG.ASSET_GROUP_DESC FROM AS_ASSET_GROUP AG WHERE AG.ASSET_GROUP = AI.ASSET_GROUP AND AG.ASSET_TYPE = AI.ASSET_TYPE) [ASSET_GROUP_DESC] " & _
                   " , AI.[DESCRIPTION], AI.DEPARTMENT_ID " & _
                   " , AI.PURCHASE_CODE,AI.MODEL,AI.QTY,AI.PRICE,AI.REF,isnull(AI.LIFE,0) LIFE, ISNULL(AI.RATE,0) RATE,AI.REMARK, AI.CANCEL_FLAG, AI.REPORT_DP_FLAG " & _
                   " , AI.LOCATION_ID, L.LOCATION_NAME, AI.TRANS_FLAG, CASE WHEN AI.TRANSFER_FROM IS NOT NULL THEN AI.TRANSFER_FROM ELSE AI.TEMP_TRANS_FROM END [TRANSFER_FROM] " & _
                   " , AI.TRANSFER_TO, AI.DESTROY_FLAG, AI.DEPRE_FLAG, AI.DESTROY_NO, AI.SOLD_FLAG, AI.TEMP_TRANS_FROM " & _
                   " , AI.EXT_BR_FLAG " & _
                   " , AI.EMP_CODE, E.PNAME EMP_NAME, AI.USER_ID, AI.UPDATE_DATE " & _
                   " , ISNULL(DC.SUM_AC_DEPRE,0) SUM_AC_DEPRE " & _
                   " , AI.STATUS, CASE AI.STATUS WHEN '0' THEN 'เริ่มต้นทรัพย์สินใหม่' " & _
        " WHEN '*' THEN 'กำลังหักค่าเสื่อมอยู่' " & _
        " WHEN '#' THEN 'กำลังหักค่าเสื่อมจะหมดในปีนี้' " & _
        " WHEN 'E' THEN 'หักค่าเสื่อมหมดแล้ว' " & _
        " WHEN '@' THEN 'ปิดบัญชี, ขายไปแล้ว' END STATUS_DESC " & _
                   " , convert(varchar(10),AI.DEPRE_DATE,103) DEPRE_DATE " & _
                   " , DC.DP1, DC.DP2, DC.DP3, DC.DP4, DC.DP5, DC.DP6 " & _
                   " , DC.DP7, DC.DP8, DC.DP9, DC.DP10, DC.DP11, DC.DP12 " & _
           " FROM AS_ASSET_ITEM AI LEFT JOIN AS_ASSET_GROUP AG ON AI.ASSET_GROUP = AG.ASSET_GROUP AND AI.ASSET_TYPE = AG.ASSET_TYPE" & _
                   " LEFT JOIN AS_ASSET_LOCATION L ON AI.LOCATION_ID = L.LOCATION_ID " & _
                   " LEFT JOIN CS_EMPLOYEE E ON AI.EMP_CODE = E.PCODE" & _
                   " LEFT JOIN (  " & _
                   " SELECT ASSET_CODE, ISNULL(AC_DEPRE,0) SUM_AC_DEPRE, ISNULL(DP1,0) DP1, ISNULL(DP2,0) DP2, ISNULL(DP3,0) DP3  " & _
                   " , ISNULL(DP4,0) DP4, ISNULL(DP5,0) DP5, ISNULL(DP6,0) DP6  " & _
                   " , ISNULL(DP7,0) DP7, ISNULL(DP8,0) DP8, ISNULL(DP9,0) DP9  " & _
                   " , ISNULL(DP10,0) DP10, ISNULL(DP11,0) DP11, ISNULL(DP12,0) DP12  " & _
                   " FROM AS_ASSET_DEPRE WHERE DEPRE_YEAR = @ASSET_YEAR   " & _
                   " ) DC ON AI.ASSET_CODE = DC.ASSET_CODE                                              " & _
                   " WHERE AI.ASSET_TYPE = @ASSET_TYPE   " & _
                   " AND (AI.ASSET_GROUP = @ASSET_GROUP or @ASSET_GROUP = '')   " & _
                   " AND (AI.DEPARTMENT_ID = @DEPART_CODE or @DEPART_CODE = '')   " & _
                   " AND (AI.DEPRE_FLAG = '*')   " & _
                   " ORDER BY AI.ASSET_GROUP, AI.ASSET_CODE, AI.AC_CODE ASC "

            da.SelectCommand.Parameters.AddWithValue("@ASSET_TYPE", CboAssetType1.AssetType)
            ' Lookup Text is the code itself because DisplayMember is the code column; the blank
            ' row supplies "".
            da.SelectCommand.Parameters.AddWithValue("@ASSET_GROUP", LueAssetGroup.Text)
            da.SelectCommand.Parameters.AddWithValue("@DEPART_CODE", LueDepartCode.Text)
            ' The year goes in as trimmed text, so a blank box matches no depreciation rows and
            ' every DP column comes back NULL.
            da.SelectCommand.Parameters.AddWithValue("@ASSET_YEAR", TbxDepreYear.Text.Trim())

            ' Cleared first so a reload replaces the previous rows instead of adding to them.
            DataTable1.Clear()
            da.Fill(DataTable1)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

#End Region

End Class
