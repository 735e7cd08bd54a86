' Lists asset items of one asset type in a grid, lets the user narrow the list by asset group,
' department and a depreciation-flag option, and writes the report flag of the selected rows back
' to AS_ASSET_ITEM. Each filter change calls LoadTable, which refills DataTable1 from the current
' control values. The two buttons share one update pattern: a single transaction, one
' parameterised UPDATE run once per selected row, then a reload. The form-wide connection is
' opened only by the buttons; the data adapters open and close it themselves because it is closed
' when they fill.
Imports System.Data.SqlClient
Imports DevExpress.Utils

Public Class AS008

    ''' <summary>
    ''' Shared by every query on the form, so it must be closed again after each button handler for
    ''' the adapters to keep working.
    ''' </summary>
    Private Sqlconn As New SqlConnection(Configuration.GetAccountSqlConnString)

    Private Sub ClearControl()
        LueAssetGroup.EditValue = Nothing
        ' The department is reset only for accounts flagged "*", so a department preset for other
        ' users in AS008_Load survives later clears.
        If Configuration.LoginAccountFlag = "*" Then LueDepartCode.EditValue = Nothing

        ' Clearing the data set before the reload empties the grid even if the query fails.
        DataSet1.Clear()
        LoadTable()
    End Sub

    Private Sub BindAssetGroup()
        Try
            ''''' GET DATA FROM DATABASE '''''
            Dim DataAdapter As New SqlClient.SqlDataAdapter
            DataAdapter.SelectCommand = Sqlconn.CreateCommand
            DataAdapter.SelectCommand.CommandText = "select asset_group, asset_group_desc " & _
                                                "from AS_ASSET_GROUP " & _
                                                "where ASSET_TYPE = @ASSET_TYPE"
            ' Groups depend on the asset type, so this must run again whenever CboAssetType1
            ' changes.
            DataAdapter.SelectCommand.Parameters.AddWithValue("@ASSET_TYPE", CboAssetType1.AssetType)
            Dim DataTable1 As New DataTable
            DataAdapter.Fill(DataTable1)
            Dim DataRow As DataRow
            ' A row with an empty code is put first so that choosing it makes LoadTable's
            ' "@ASSET_GROUP = ''" test true, meaning no group filter.
            DataRow = DataTable1.NewRow
            DataRow("asset_group") = ""
            DataRow("asset_group_desc") = "ทั้งหมด"
            DataTable1.Rows.InsertAt(DataRow, 0)

            ''''' BIND DATA TO COMBO '''''
            LueAssetGroup.Properties.DataSource = DataTable1
            LueAssetGroup.Properties.Columns(0).FieldName = "asset_group"
            LueAssetGroup.Properties.Columns(1).FieldName = "asset_group_desc"
            ' The code is both shown and stored, so LueAssetGroup.Text is the group code that
            ' LoadTable passes as @ASSET_GROUP.
            LueAssetGroup.Properties.DisplayMember = "asset_group"
            LueAssetGroup.Properties.ValueMember = "asset_group"

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub BindDepartment()
        Try
            ''''' GET DATA FROM DATABASE '''''
            Dim DataAdapter As New SqlClient.SqlDataAdapter
            DataAdapter.SelectCommand = Sqlconn.CreateCommand
            DataAdapter.SelectCommand.CommandText = "select department_id, department_name " & _
                                                "from AS_ASSET_DEPARTMENT"
            Dim DataTable1 As New DataTable
            DataAdapter.Fill(DataTable1)
            Dim DataRow As DataRow
            ' As with the groups, the empty department code at index 0 switches off the department
            ' filter in LoadTable.
            DataRow = DataTable1.NewRow
            DataRow("department_id") = ""
            DataRow("department_name") = "ทั้งหมด"
            DataTable1.Rows.InsertAt(DataRow, 0)

            ''''' BIND DATA TO COMBO '''''
            LueDepartCode.Properties.DataSource = DataTable1
            LueDepartCode.Properties.Columns(0).FieldName = "department_id"
            LueDepartCode.Properties.Columns(1).FieldName = "department_name"
            LueDepartCode.Properties.DisplayMember = "department_id"
            LueDepartCode.Properties.ValueMember = "department_id"

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub LoadTable()
        Try
            Dim DataAdapter As New SqlClient.SqlDataAdapter
            DataAdapter.SelectCommand = Sqlconn.CreateCommand
            ' Dates come back as text in SQL Server style 103 (day/month/year), LIFE turns null
            ' into 0, and TRANSFER_FROM falls back to TEMP_TRANS_FROM when it is null.
            DataAdapter.SelectCommand.CommandText = _
                " SELECT CONVERT(VARCHAR(20),AI.BUY_DATE,103) BUY_DATE, CONVERT(VARCHAR(20),AI.EXPIRE_DATE,103) EXPIRE_DATE " & _
                " " & vbTab & ", CONVERT(VARCHAR(20),AI.BEGIN_DATE,103) BEGIN_DATE, CONVERT(VARCHAR(20),AI.END_DATE,103) END_DATE " & _
                " " & vbTab & ", CONVERT(VARCHAR(20),AI.TRANS_DATE,103) TRANS_DATE, AI.ASSET_CODE, AI.ASSET_GROUP, AI.ASSET_TYPE, AI.AC_CODE " & _
                " " & vbTab & ", (SELECT AG.ASSET_GROUP_DESC FROM AS_ASSET_GROUP AG WHERE AG.ASSET_GROUP = AI.ASSET_GROUP AND AG.ASSET_TYPE = AI.ASSET_TYPE) [ASSET_GROUP_DESC]   " & _
                " , AI.DESCRIPTION, AI.DEPARTMENT_ID " & _
                " " & vbTab & ", AI.PURCHASE_CODE,AI.MODEL,AI.QTY,AI.PRICE,AI.REF,isnull(AI.LIFE,0) LIFE, AI.RATE" & _
                ",AI.REMARK, AI.CANCEL_FLAG, AI.REPORT_DP_FLAG " & _
                " " & vbTab & ", AI.LOCATION, AI.TRANS_FLAG, CASE WHEN AI.TRANSFER_FROM IS NOT NULL THEN AI.TRANSFER_FROM ELSE AI.TEMP_TRANS_FROM END [TRANSFER_FROM] " & _
                " " & vbTab & ", AI.TRANSFER_TO, AI.DESTROY_FLAG, AI.DEPRE_FLAG, AI.DESTROY_NO, AI.TEMP_TRANS_FROM " & _
                " " & vbTab & ", AI.EXT_BR_FLAG " & _
                " " & vbTab & ", AI.EMP_CODE, E.PNAME EMP_NAME, AI.USER_ID, AI.UPDATE_DATE " & _
                " FROM AS_ASSET_ITEM AI LEFT JOIN AS_ASSET_GROUP AG ON AI.ASSET_GROUP = AG.ASSET_GROUP AND AI.ASSET_TYPE = AG.ASSET_TYPE" & _
                " LEFT JOIN CS_EMPLOYEE E ON AI.EMP_CODE = E.PCODE " & _
                " WHERE AI.ASSET_TYPE = @ASSET_TYPE  " & _
                "  AND (AI.ASSET_GROUP = @ASSET_GROUP or @ASSET_GROUP = '')  " & _
                "  AND (AI.DEPARTMENT_ID = @DEPART_CODE or @DEPART_CODE = '')  " & _
                "  AND ((AI.DEPRE_FLAG = @DEPREE_FLAG) or (AI.DEPRE_FLAG is null and @DEPREE_FLAG is null)) " & _
                " ORDER BY AI.ASSET_GROUP, AI.ASSET_CODE, AI.AC_CODE ASC "

            DataAdapter.SelectCommand.Parameters.AddWithValue("@ASSET_TYPE", CboAssetType1.AssetType)
            DataAdapter.SelectCommand.Parameters.AddWithValue("@ASSET_GROUP", LueAssetGroup.Text)
            DataAdapter.SelectCommand.Parameters.AddWithValue("@DEPART_CODE", LueDepartCode.Text)
            ' Option 0 sends "*" and lists only rows whose DEPRE_FLAG is "*"; any other option
            ' sends NULL, and the query's "is null" branch then lists only rows with no flag,
            ' because NULL = NULL is never true in SQL.
            DataAdapter.SelectCommand.Parameters.AddWithValue("@DEPREE_FLAG", IIf(rdoFixAsset.SelectedIndex = 0, "*", DBNull.Value))

            ' The tag marks the grid as being refilled while Fill runs.
            GridControl1.Tag = "LOADING"
            DataTable1.Clear()
            DataAdapter.Fill(DataTable1)
            GridControl1.Tag = Nothing
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub AS008_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MainMenu.mnuAS008.Enabled = True
    End Sub

    Private Sub AS008_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The asset type must be ready first, since ClearControl already calls LoadTable, and
        ' LoadTable reads CboAssetType1.AssetType.
        CboAssetType1.InitControl()
        Call ClearControl()

        ' Users who are neither "*" accounts nor in group "50" are tied to their own department
        ' and cannot change it.
        If Configuration.LoginAccountFlag <> "*" AndAlso Configuration.LoginUserGroup <> "50" Then
            LueDepartCode.EditValue = Configuration.UserDEP
            LueDepartCode.Properties.ReadOnly = True
        End If

        ' The lookups are bound after the first ClearControl, so LoadTable runs once more
        ' afterwards with the preset department in place.
        BindAssetGroup()
        BindDepartment()
        LoadTable()
    End Sub

    Private Sub CboAssetType1_SelectedIndexChanged(ByVal AssetType As String) Handles CboAssetType1.SelectedIndexChanged
        ' ClearControl resets the group and reloads, and BindAssetGroup then swaps in the groups
        ' of the new type before the final reload.
        ClearControl()
        BindAssetGroup()
        LoadTable()
    End Sub

    Private Sub LueAssetGroup_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LueAssetGroup.EditValueChanged
        LoadTable()
    End Sub

    Private Sub LueDepartCode_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LueDepartCode.EditValueChanged
        ' The focus check reloads only on user edits, so setting the department in code, for
        ' example in AS008_Load, does not start an extra query.
        If LueDepartCode.Focused Then LoadTable()
    End Sub

    Private Sub BtnReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnReport.Click
        ''''' VALIDATE INPUT '''''
        If BandedGridView1.SelectedRowsCount = 0 Then
            MsgBox("กรุณาเลือก ทรัพย์สินที่ต้องการ [ให้แสดงในรายงาน] ในตารางก่อน")
            GridControl1.Focus()
            Exit Sub
        End If

        ''''' SAVE DATA '''''
        Try
            Sqlconn.Open()

            Dim tran As SqlTransaction
            tran = Sqlconn.BeginTransaction

            Dim Sqlcomm As SqlCommand
            Sqlcomm = Sqlconn.CreateCommand
            Sqlcomm.Connection = Sqlconn
            Sqlcomm.Transaction = tran

            ' Setting report_dp_flag to null is the opposite of BtnNoReport_Click, which sets it
            ' to '*'; both also stamp the user and the time.
            Sqlcomm.CommandText = " update AS_ASSET_ITEM " & _
                                  " set report_dp_flag = null " & _
                                  "   , [USER_ID] = @USER_ID " & _
                                  "   , UPDATE_DATE = GETDATE() " & _
                                  " where ASSET_TYPE = @ASSET_TYPE " & _
                                  "   and ASSET_CODE = @ASSET_CODE "

            Sqlcomm.Parameters.AddWithValue("@ASSET_TYPE", CboAssetType1.AssetType)
            Sqlcomm.Parameters.AddWithValue("@USER_ID", Configuration.LoginUser)
            ' Only the asset code changes from row to row, so it is declared once with a fixed
            ' type and filled inside the loop.
            Sqlcomm.Parameters.Add("@ASSET_CODE", SqlDbType.VarChar, 255)

            Dim ix As Integer
            Dim myDatarow As DataRow
            For ix = 0 To BandedGridView1.SelectedRowsCount - 1
                ' Selected rows are view row handles; GetDataSourceRowIndex maps each one to its
                ' position in DataTable1, which differs from the view order once the grid is
                ' sorted or filtered.
                myDatarow = DataTable1.Rows(BandedGridView1.GetDataSourceRowIndex(BandedGridView1.GetSelectedRows(ix)))
                Sqlcomm.Parameters("@ASSET_CODE").Value = myDatarow("ASSET_CODE")

                Sqlcomm.ExecuteNonQuery()

            Next

            ' All rows are committed together; if any update throws, Commit is skipped and none of
            ' them are saved.
            tran.Commit()
            LoadTable()
            MsgBox("เปลี่ยนให้ [แสดงในรายงาน] เรียบร้อยแล้ว")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Closing here returns the connection to the closed state that the adapters in
            ' LoadTable expect.
            Sqlconn.Close()
        End Try
    End Sub

    Private Sub BtnNoReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNoReport.Click
        ''''' VALIDATE INPUT '''''
        If BandedGridView1.SelectedRowsCount = 0 Then
            MsgBox("กรุณาเลือก ทรัพย์สินที่ต้องการ [ไม่ให้แสดงในรายงาน] ในตารางก่อน")
            GridControl1.Focus()
            Exit Sub
        End If

        ''''' SAVE DATA '''''
        Try
            Sqlconn.Open()

            Dim tran As SqlTransaction
            tran = Sqlconn.BeginTransaction

            Dim Sqlcomm As SqlCommand
            Sqlcomm = Sqlconn.CreateCommand
            Sqlcomm.Connection = Sqlconn
            Sqlcomm.Transaction = tran

            ' Same steps as BtnReport_Click, except that the flag is set to '*'.
            Sqlcomm.CommandText = " update AS_ASSET_ITEM " & _
                                  " set report_dp_flag = '*' " & _
                                  "   , [USER_ID] = @USER_ID " & _
                                  "   , UPDATE_DATE = GETDATE() " & _
                                  " where ASSET_TYPE = @ASSET_TYPE " & _
                                  "   and ASSET_CODE = @ASSET_CODE "

            Sqlcomm.Parameters.AddWithValue("@ASSET_TYPE", CboAssetType1.AssetType)
            Sqlcomm.Parameters.AddWithValue("@USER_ID", Configuration.LoginUser)
            Sqlcomm.Parameters.Add("@ASSET_CODE", SqlDbType.VarChar, 255)

            Dim ix As Integer
            Dim myDatarow As DataRow
            For ix = 0 To BandedGridView1.SelectedRowsCount - 1
                ' The mapping from view row handle to DataTable1 row is the same as in
                ' BtnReport_Click.
                myDatarow = DataTable1.Rows(BandedGridView1.GetDataSourceRowIndex(BandedGridView1.GetSelectedRows(ix)))
                Sqlcomm.Parameters("@ASSET_CODE").Value = myDatarow("ASSET_CODE")

                Sqlcomm.ExecuteNonQuery()

            Next

            ' The reload runs only after a successful commit, so the grid shows the new flags.
            tran.Commit()
            LoadTable()
            MsgBox("เปลี่ยนให้ [ไม่แสดงในรายงาน] เรียบร้อยแล้ว")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            Sqlconn.Close()
        End Try
    End Sub

    Private Sub rdoFixAsset_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoFixAsset.SelectedIndexChanged
        ' The option feeds @DEPREE_FLAG, so each change needs a fresh query.
        LoadTable()
    End Sub

End Class
