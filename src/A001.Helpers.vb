' Helpers for the asset item form: they fill the lookup editors, build the asset code input mask,
' work out the next asset code from the database, load the group picture and the last used code,
' and refill the item grid. Each lookup gets an extra first row with an empty key, and an empty
' group or department text means "no filter" in LoadTable and "all groups" in SetAssetCodeMask.
' Methods that use a reader open and close the shared Sqlconn themselves, while the adapter-based
' ones let Fill open and close it. ClearControl ties these together: it clears the inputs,
' rebuilds the mask and then reloads the grid.
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraEditors
Imports System.Data.SqlClient
Imports DevExpress
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.Mask

Partial Public Class A001
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "


#End Region

    ''' <summary>
    ''' Finds the first row, starting at handle 0, whose ColumnName value equals SearchText, then
    ''' focuses it and returns its handle. The column is looked up through GridCtr.MainView but the
    ''' focus is set on GridViewCtr, so both arguments are expected to refer to the same grid.
    ''' </summary>
    Private Function FindGridRow(ByVal GridCtr As DevExpress.XtraGrid.GridControl, ByVal GridViewCtr As DevExpress.XtraGrid.Views.Grid.GridView, ByVal ColumnName As String, ByVal SearchText As String) As Integer
        Dim GridView As ColumnView = CType(GridCtr.MainView, ColumnView)
        ' Nothing converts to 0 for an Integer, so if an exception occurs the function returns 0,
        ' which is also the handle of the first row.
        Dim FindRow As Integer = Nothing
        Try
            Dim DColum As DevExpress.XtraGrid.Columns.GridColumn = GridView.Columns(ColumnName)
            FindRow = GridView.LocateByValue(0, DColum, SearchText)
            ' The grid's Tag holds "FINDING" only while the focused row is changed by code, and is
            ' reset to Nothing afterwards.
            GridCtr.Tag = "FINDING"
            GridViewCtr.FocusedRowHandle = FindRow
            GridCtr.Tag = Nothing
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Return FindRow
    End Function

    ''' <summary>
    ''' Resets every entry field for one item. Numeric and lookup editors get EditValue = Nothing,
    ''' and text editors get an empty Text. The group, department and description editors are not
    ''' touched here.
    ''' </summary>
    Private Sub ClearInputBox()
        TbxACCode.Text = ""
        TbxAssetCode.Text = ""
        TbxPurchaseCode.Text = ""
        TbxModel.Text = ""
        TbxQty.Text = ""
        TbxPrice.EditValue = Nothing
        TbxREF.Text = ""
        TbxBuyDate.Text = ""
        TbxFirstUseDate.Text = ""
        TbxEndDate.Text = ""
        TbxLife.EditValue = Nothing
        TbxRATE.EditValue = Nothing
        TbxExpireDate.Text = ""
        TbxRemark.Text = ""
        LueLocationID.EditValue = Nothing
        TbxLocation.Text = ""
        tbxDestroyNo.Text = ""
        CbxIsReportDisplay.Checked = False
        CbxDestroyed.Checked = False
        LueEmpCode.EditValue = Nothing
        TbxEmpName.Text = ""
    End Sub

    Private Sub ClearControl()
        LueAssetGroup.EditValue = Nothing
        ' The department filter is reset only when LoginAccountFlag is "*". Otherwise the
        ' department stays selected, so the LoadTable call below still filters by it.
        If LoginAccountFlag = "*" Then
            LueDepartCode.EditValue = Nothing
        End If

        ClearInputBox()

        TbxDesc.Text = ""
        ImageBox1.Image = Nothing

        ' This runs after LueAssetGroup is cleared, so the mask is rebuilt to accept the codes of
        ' every group of the current asset type.
        Call SetAssetCodeMask()
        ' The dataset is emptied before LoadTable refills DataTable1 with the now-unfiltered group
        ' selection.
        DataSet1.Clear()
        Call LoadTable()
    End Sub

    ''' <summary>
    ''' Fills the group lookup with the groups of the current asset type. An extra row is inserted
    ''' at index 0 whose key is an empty string, and picking it leaves LueAssetGroup.Text empty. The
    ''' lookup must already have at least two columns, because only Columns(0) and Columns(1) are
    ''' remapped here. If it has fewer, the index fails and the error is shown by MsgBox.
    ''' </summary>
    Private Sub BindAssetGroup()
        Try
            Dim mySDA As New SqlClient.SqlDataAdapter
            mySDA.SelectCommand = Sqlconn.CreateCommand
            mySDA.SelectCommand.CommandText = "select asset_group, asset_group_desc, MODEL, PURCHASE_CODE from AS_ASSET_GROUP where ASSET_TYPE = @ASSET_TYPE"
            mySDA.SelectCommand.Parameters.AddWithValue("@ASSET_TYPE", CboAssetType1.AssetType)

            Dim myds As DataTable = New DataTable
            Dim myRow As DataRow
            ' Fill opens the closed connection and closes it again, so this method does not call
            ' Sqlconn.Open.
            mySDA.Fill(myds)
            myRow = myds.NewRow
            myRow("asset_group") = ""
            myRow("asset_group_desc") = "ทั้งหมด"
            myds.Rows.InsertAt(myRow, 0)

            LueAssetGroup.Properties.DataSource = myds
            LueAssetGroup.Properties.Columns(0).FieldName = "asset_group"
            LueAssetGroup.Properties.Columns(1).FieldName = "asset_group_desc"
            LueAssetGroup.Properties.DisplayMember = "asset_group"
            LueAssetGroup.Properties.ValueMember = "asset_group"
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Lists every department with no filter, then puts an empty-key row first so LoadTable can be
    ''' run without a department filter.
    ''' </summary>
    Private Sub BindDepartment()
        Try
            Dim mySDA As New SqlClient.SqlDataAdapter
            mySDA.SelectCommand = Sqlconn.CreateCommand
            mySDA.SelectCommand.CommandText = "select department_id, department_name from AS_ASSET_DEPARTMENT"

            Dim myds As DataTable = New DataTable
            Dim myRow As DataRow
            mySDA.Fill(myds)
            myRow = myds.NewRow
            myRow("department_id") = ""
            myRow("department_name") = "ทั้งหมด"
            myds.Rows.InsertAt(myRow, 0)

            LueDepartCode.Properties.DataSource = myds
            LueDepartCode.Properties.Columns(0).FieldName = "department_id"
            LueDepartCode.Properties.Columns(1).FieldName = "department_name"

            LueDepartCode.Properties.DisplayMember = "department_id"
            LueDepartCode.Properties.ValueMember = "department_id"

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Only employees whose CANCEL_FLAG is null are listed, sorted by PCODE, with an empty-key row
    ''' at the top so an item can be left without an employee.
    ''' </summary>
    Private Sub BindEmployee()
        Try
            Dim mySDA As New SqlClient.SqlDataAdapter
            mySDA.SelectCommand = Sqlconn.CreateCommand
            mySDA.SelectCommand.CommandText = "SELECT PCODE, PNAME FROM CS_EMPLOYEE WHERE CANCEL_FLAG IS NULL ORDER BY PCODE ASC"

            Dim myds As DataTable = New DataTable

            mySDA.Fill(myds)
            Dim myRow As DataRow
            myRow = myds.NewRow
            myRow("PCODE") = ""
            myRow("PNAME") = "ว่าง"
            myds.Rows.InsertAt(myRow, 0)

            LueEmpCode.Properties.DataSource = myds
            LueEmpCode.Properties.Columns(0).FieldName = "PCODE"
            LueEmpCode.Properties.Columns(1).FieldName = "PNAME"

            LueEmpCode.Properties.DisplayMember = "PCODE"
            LueEmpCode.Properties.ValueMember = "PCODE"

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Lists locations by LOCATION_ID, with an empty-key row first so an item can be left without a
    ''' location.
    ''' </summary>
    Private Sub BindLocation()
        Try
            Dim mySDA As New SqlClient.SqlDataAdapter
            mySDA.SelectCommand = Sqlconn.CreateCommand
            mySDA.SelectCommand.CommandText = "select LOCATION_ID, LOCATION_NAME from AS_ASSET_LOCATION order by LOCATION_ID"

            Dim myds As DataTable = New DataTable
            mySDA.Fill(myds)
            Dim myRow As DataRow
            myRow = myds.NewRow
            myRow("LOCATION_ID") = ""
            myRow("LOCATION_NAME") = "ว่าง"
            myds.Rows.InsertAt(myRow, 0)

            LueLocationID.Properties.DataSource = myds
            LueLocationID.Properties.Columns(0).FieldName = "LOCATION_ID"
            LueLocationID.Properties.Columns(1).FieldName = "LOCATION_NAME"

            LueLocationID.Properties.DisplayMember = "LOCATION_ID"
            LueLocationID.Properties.ValueMember = "LOCATION_ID"

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Builds a regex mask of the form branch code + asset type + (group alternatives) + "-" + four
    ''' digits. For example, with branch "B1", type "X" and groups G1 and G2, the mask is
    ''' B1X(G1|G2)-(\d\d\d\d). When a group is selected, the alternation holds only that group's
    ''' text.
    ''' </summary>
    Private Sub SetAssetCodeMask()
        Dim myAssetType As String
        Dim myAssetGroup As String
        Dim myBranchCode As String
        myAssetGroup = LueAssetGroup.Text
        If myAssetGroup = "" Then
            Try
                Sqlconn.Open()
                Dim myCmd As SqlClient.SqlCommand
                myCmd = Sqlconn.CreateCommand
                myCmd.CommandText = "select ASSET_GROUP from AS_ASSET_GROUP where ASSET_TYPE = @ASSET_TYPE order by ASSET_GROUP"
                myCmd.Parameters.AddWithValue("@ASSET_TYPE", CboAssetType1.AssetType)
                Dim myReader As SqlClient.SqlDataReader = myCmd.ExecuteReader
                While myReader.Read
                    ' Each group code is followed by "|", which gives "G1|G2|" before the trailing
                    ' separator is removed below.
                    myAssetGroup = myAssetGroup & myReader.Item("ASSET_GROUP")
                    myAssetGroup = myAssetGroup & "|"
                End While
                If myAssetGroup <> "" Then
                    myAssetGroup = myAssetGroup.Remove(myAssetGroup.Length - 1, 1)
                End If
                myReader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                Sqlconn.Close()
            End Try
        End If
        myBranchCode = GetBranchCode()
        myAssetType = CboAssetType1.AssetType
        TbxAssetCode.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        ' If the type has no groups, the mask type is still set to RegEx but the old EditMask
        ' stays in place.
        If myAssetGroup <> "" Then
            TbxAssetCode.Properties.Mask.EditMask = myBranchCode & myAssetType & "(" & myAssetGroup & ")-(\d\d\d\d)"
        End If
    End Sub

    ''' <summary>
    ''' Uses the typed code with the four characters at index 11 removed as a LIKE prefix and
    ''' returns the highest matching asset_code. It returns "" when nothing matches or an error
    ''' occurs. For "XXXXXXXXXX-0007" the prefix is "XXXXXXXXXX-". Text shorter than 15 characters
    ''' makes Remove throw, which ends up in the message box.
    ''' </summary>
    Private Function GetLastAssetCode() As String
        Dim myLastAssetCode As String = ""
        Try
            Sqlconn.Open()
            Dim myCmd As SqlClient.SqlCommand
            myCmd = Sqlconn.CreateCommand
            myCmd.CommandText = "select top 1 asset_code from AS_ASSET_ITEM where asset_code like @asset_code + '%' order by asset_code desc"
            myCmd.Parameters.AddWithValue("@asset_code", TbxAssetCode.Text.Remove(11, 4))
            Dim myReader As SqlClient.SqlDataReader = myCmd.ExecuteReader
            If myReader.Read Then
                myLastAssetCode = myReader.Item("asset_code").ToString
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            Sqlconn.Close()
        End Try
        Return myLastAssetCode
    End Function

    ''' <summary>
    ''' Replaces the typed code with the next number after the highest stored code that has the same
    ''' prefix. For example, a last code of "XXXXXXXXXX-0041" keeps "XXXXXXXXXX-", and Val("0041") +
    ''' 1 = 42 is formatted as "0042". After 9999 the result is "10000", which makes the code 16
    ''' characters long.
    ''' </summary>
    Private Sub IncreaseAssetCode()
        Dim myLastAssetCode As String
        If TbxAssetCode.Text = "" Then
            Exit Sub
        End If
        Dim myAssetCodeFormat As String = ""
        Dim myOldAssetCode As String
        Dim myNewItem As Double
        Dim myNewAssetCode As String
        ' Builds the format string "0000", which pads the number to four digits.
        For myItem As Integer = 1 To 4
            myAssetCodeFormat = myAssetCodeFormat & "0"
        Next
        myLastAssetCode = GetLastAssetCode()
        ' This needs at least 15 characters back from GetLastAssetCode; with fewer, the code is
        ' left as it is.
        If myLastAssetCode.Length < 15 Then
            Exit Sub
        End If
        myOldAssetCode = myLastAssetCode.Substring(0, 11)
        ' Val reads only the leading digits, so "12A4" gives 12 and the result becomes 13.
        myNewItem = Val(myLastAssetCode.Substring(11, 4)) + 1
        myNewAssetCode = myOldAssetCode & myNewItem.ToString(myAssetCodeFormat)
        TbxAssetCode.Text = myNewAssetCode
        ' The selection starts at index 10, so it covers the "-" and the four digits.
        TbxAssetCode.Select(10, 5)
    End Sub

    ''' <summary>
    ''' Clearing the image first means a group with no matching row leaves the picture box empty
    ''' instead of showing the previous group's photo.
    ''' </summary>
    Private Sub LoadAssetGroupImage()
        Try
            ImageBox1.Image = Nothing
            Sqlconn.Open()
            Dim myCmd As SqlClient.SqlCommand
            myCmd = Sqlconn.CreateCommand
            myCmd.CommandText = "select ASSET_GROUP, PHOTO_ASSET from AS_ASSET_GROUP where ASSET_TYPE = @ASSET_TYPE and ASSET_GROUP = @ASSET_GROUP"
            myCmd.Parameters.AddWithValue("@ASSET_TYPE", CboAssetType1.AssetType)
            myCmd.Parameters.AddWithValue("@ASSET_GROUP", LueAssetGroup.Text)
            Dim myReader As SqlClient.SqlDataReader = myCmd.ExecuteReader
            If myReader.Read() Then
                ImageBox1.LoadImageFromStream(myReader.Item("PHOTO_ASSET"))
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            Sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Reads only the first row, which is the highest ASSET_CODE for the current type and group.
    ''' When no row exists, TbxLasetAssetCode keeps its previous text because it is not cleared.
    ''' </summary>
    Private Sub LoadLastAssetNo()
        Try
            Sqlconn.Open()
            Dim myCmd As SqlClient.SqlCommand
            myCmd = Sqlconn.CreateCommand
            myCmd.CommandText = "select asset_code from as_asset_item where ASSET_TYPE = @ASSET_TYPE and ASSET_GROUP = @ASSET_GROUP ORDER BY ASSET_CODE DESC "
            myCmd.Parameters.AddWithValue("@ASSET_TYPE", CboAssetType1.AssetType)
            myCmd.Parameters.AddWithValue("@ASSET_GROUP", LueAssetGroup.Text)
            Dim myReader As SqlClient.SqlDataReader = myCmd.ExecuteReader
            If myReader.Read() Then
                TbxLasetAssetCode.Text = myReader.Item("asset_code").ToString
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            Sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Same query as LoadLastAssetNo, but the group comes from the argument instead of the lookup
    ''' editor.
    ''' </summary>
    Private Sub LoadLastAssetNoFromTable(ByVal assetgroup As String)
        Try
            Sqlconn.Open()
            Dim myCmd As SqlClient.SqlCommand
            myCmd = Sqlconn.CreateCommand
            myCmd.CommandText = "select asset_code from as_asset_item where ASSET_TYPE = @ASSET_TYPE and ASSET_GROUP = @ASSET_GROUP ORDER BY ASSET_CODE DESC "
            myCmd.Parameters.AddWithValue("@ASSET_TYPE", CboAssetType1.AssetType)
            myCmd.Parameters.AddWithValue("@ASSET_GROUP", assetgroup)
            Dim myReader As SqlClient.SqlDataReader = myCmd.ExecuteReader
            If myReader.Read() Then
                TbxLasetAssetCode.Text = myReader.Item("asset_code").ToString
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            Sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Refills DataTable1 with the asset items of the current type, including group description,
    ''' location name and employee name from the joins. Dates are returned as dd/mm/yyyy strings
    ''' (style 103), so the grid sorts them as text. TRANSFER_FROM falls back to TEMP_TRANS_FROM
    ''' when it is null, and a null LIFE becomes 0.
    ''' </summary>
    Private Sub LoadTable()
        Try
            Dim mySDA As New SqlClient.SqlDataAdapter
            mySDA.SelectCommand = Sqlconn.CreateCommand

            mySDA.SelectCommand.CommandText = " SELECT CONVERT(VARCHAR(20),AI.BUY_DATE,103) BUY_DATE, CONVERT(VARCHAR(20),AI.EXPIRE_DATE,103) EXPIRE_DATE " & _
           " " & vbTab & ", CONVERT(VARCHAR(20),AI.BEGIN_DATE,103) BEGIN_DATE, CONVERT(VARCHAR(20),AI.END_DATE,103) END_DATE " & _
           " " & vbTab & ", CONVERT(VARCHAR(20),AI.TRANS_DATE,103) TRANS_DATE, AI.ASSET_CODE, AI.ASSET_GROUP, AI.ASSET_TYPE, AI.AC_CODE " & _
           " " & vbTab & ", (SELECT AG.ASSET_GROUP_DESC FROM AS_ASSET_GROUP AG WHERE AG.ASSET_GROUP = AI.ASSET_GROUP AND AG.ASSET_TYPE = AI.ASSET_TYPE) [ASSET_GROUP_DESC]  " & _
           "  , AI.DESCRIPTION, AI.DEPARTMENT_ID " & _
           " " & vbTab & ", AI.PURCHASE_CODE,AI.MODEL,AI.QTY,AI.PRICE,AI.REF,isnull(AI.LIFE,0) LIFE, AI.RATE,AI.REMARK, AI.CANCEL_FLAG, AI.REPORT_DP_FLAG " & _
           " " & vbTab & ", AI.LOCATION_ID, L.LOCATION_NAME LOCATION, AI.TRANS_FLAG, CASE WHEN AI.TRANSFER_FROM IS NOT NULL THEN AI.TRANSFER_FROM ELSE AI.TEMP_TRANS_FROM END [TRANSFER_FROM] " & _
           " " & vbTab & ", AI.TRANSFER_TO, AI.DESTROY_FLAG, AI.DEPRE_FLAG, AI.DESTROY_NO, AI.TEMP_TRANS_FROM " & _
           " " & vbTab & ", AI.EXT_BR_FLAG " & _
           " " & vbTab & ", AI.EMP_CODE, E.PNAME EMP_NAME, AI.USER_ID, AI.UPDATE_DATE " & _
           " FROM AS_ASSET_ITEM AI LEFT JOIN AS_ASSET_GROUP AG ON AI.ASSET_GROUP = AG.ASSET_GROUP AND AI.ASSET_TYPE = AG.ASSET_TYPE" & _
           " LEFT JOIN CS_EMPLOYEE E ON AI.EMP_CODE = E.PCODE" & _
           " LEFT JOIN AS_ASSET_LOCATION L ON AI.LOCATION_ID = L.LOCATION_ID " & _
           " WHERE AI.ASSET_TYPE = @ASSET_TYPE  " & _
           "  AND (AI.ASSET_GROUP = @ASSET_GROUP or @ASSET_GROUP = '')  " & _
           "  AND (AI.DEPARTMENT_ID = @DEPART_CODE or @DEPART_CODE = '')  " & _
           "  AND ((AI.DEPRE_FLAG = @DEPREE_FLAG) or (AI.DEPRE_FLAG is null and @DEPREE_FLAG is null)) " & _
           " ORDER BY AI.ASSET_GROUP, AI.ASSET_CODE, AI.AC_CODE ASC "
            mySDA.SelectCommand.Parameters.AddWithValue("@ASSET_TYPE", CboAssetType1.AssetType)
            ' An empty group or department text matches the "or @param = ''" branch, which turns
            ' that filter off. This is what the empty-key lookup rows rely on.
            mySDA.SelectCommand.Parameters.AddWithValue("@ASSET_GROUP", LueAssetGroup.Text)
            mySDA.SelectCommand.Parameters.AddWithValue("@DEPART_CODE", LueDepartCode.Text)

            ' In mode "A001" only rows with DEPRE_FLAG '*' are returned, and in any other mode
            ' only rows where DEPRE_FLAG is null. The separate IS NULL test is needed because
            ' comparing with NULL using = never matches.
            mySDA.SelectCommand.Parameters.AddWithValue("@DEPREE_FLAG", IIf(FormMode = "A001", "*", DBNull.Value))


            ' DataTable1 is cleared before Fill so rows are not appended to the previous result.
            ' Tag holds "LOADING" only while the fill runs.
            GridControl1.Tag = "LOADING"
            DataTable1.Clear()
            mySDA.Fill(DataTable1)
            GridControl1.Tag = Nothing
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub


End Class
