' Lists the assets of one asset type, filtered by group and department, and lets the user start or
' cancel department transfers for them. The left grid (DataTable1) holds assets that have no
' transfer with status TRANSFERING, and the second grid (DataTable2) holds those pending transfers
' for the chosen source department. Check-out and cancel each run one stored procedure per
' selected row inside a single transaction, then reload both tables. On load, the asset type
' control is initialised before the lookups are bound, and those are bound before the first
' queries run. Every query shares one connection field.
Imports System.Data.SqlClient
Public Class AS002
    ''' <summary>
    ''' One connection is shared by every query. The adapters' Fill opens and closes it on its own
    ''' when it is closed. The button handlers open it themselves so that one transaction can span
    ''' many procedure calls, and they close it in Finally.
    ''' </summary>
    Private Sqlconn As New SqlConnection(GetAccountSqlConnString)


    ''' <summary>
    ''' Finds the first row, counting from row 0, whose ColumnName cell equals SearchText, focuses
    ''' it, and returns its handle. If an exception is raised it shows the message and returns 0.
    ''' </summary>
    Private Function FindGridRow(ByVal GridCtr As DevExpress.XtraGrid.GridControl, ByVal GridViewCtr As DevExpress.XtraGrid.Views.Grid.GridView, _
                                 ByVal ColumnName As String, ByVal SearchText As String) As Integer
        Dim bandView As DevExpress.XtraGrid.Views.Base.ColumnView = GridCtr.MainView
        Dim rowHandle As Integer = 0

        Try
            Dim column As DevExpress.XtraGrid.Columns.GridColumn = bandView.Columns(ColumnName)
            rowHandle = bandView.LocateByValue(0, column, SearchText)
            GridViewCtr.FocusedRowHandle = rowHandle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Return rowHandle
    End Function

    ''' <summary>
    ''' Empties every table in DataSet1, so the grids start blank before the first load.
    ''' </summary>
    Private Sub ClearControl()
        DataSet1.Clear()
    End Sub

    ''' <summary>
    ''' Fills the group lookup for the current asset type, so it must run after CboAssetType1 is
    ''' initialised and again whenever the type changes.
    ''' </summary>
    Private Sub BindAssetGroup()
        Try
            Dim daassetgroup As New SqlClient.SqlDataAdapter
            daassetgroup.SelectCommand = Sqlconn.CreateCommand
            daassetgroup.SelectCommand.CommandText = "select asset_group, asset_group_desc from AS_ASSET_GROUP where ASSET_TYPE = @ASSET_TYPE"
            daassetgroup.SelectCommand.Parameters.AddWithValue("@ASSET_TYPE", CboAssetType1.AssetType)

            Dim dtassetgroup As New DataTable
            daassetgroup.Fill(dtassetgroup)

            ' Adds a row with a blank group key at the top. Choosing it makes LueAssetGroup.Text
            ' empty, and LoadTable's condition "@ASSET_GROUP = ''" then matches every group.
            Dim drAll As DataRow
            drAll = dtassetgroup.NewRow
            drAll("asset_group") = ""
            drAll("asset_group_desc") = "ทั้งหมด"
            dtassetgroup.Rows.InsertAt(drAll, 0)

            Me.LueAssetGroup.Properties.DataSource = dtassetgroup
            Me.LueAssetGroup.Properties.Columns(0).FieldName = "asset_group"
            Me.LueAssetGroup.Properties.Columns(1).FieldName = "asset_group_desc"
            ' Display and value are both the group code, so the Text that LoadTable sends as
            ' @ASSET_GROUP is the code itself and not the description.
            Me.LueAssetGroup.Properties.DisplayMember = "asset_group"
            Me.LueAssetGroup.Properties.ValueMember = "asset_group"
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' One department table feeds both the source lookup (LueDepartCode) and the destination lookup
    ''' (LueDepartCode_OUT). No blank row is added, so the source filter is empty only while nothing
    ''' is selected.
    ''' </summary>
    Private Sub BindDepartment()
        Try
            Dim dadepartment As New SqlClient.SqlDataAdapter
            dadepartment.SelectCommand = Sqlconn.CreateCommand
            dadepartment.SelectCommand.CommandText = "select department_id, department_name from AS_ASSET_DEPARTMENT"
            Dim dtdepartment As New DataTable
            dadepartment.Fill(dtdepartment)

            Me.LueDepartCode_OUT.Properties.DataSource = dtdepartment
            Me.LueDepartCode_OUT.Properties.Columns(0).FieldName = "department_id"
            Me.LueDepartCode_OUT.Properties.Columns(1).FieldName = "department_name"
            ' The displayed member is the department id. Query parameters and the same-department
            ' check in BtnCheckOut_Click read Text, so Text must be the id.
            Me.LueDepartCode_OUT.Properties.DisplayMember = "department_id"
            Me.LueDepartCode_OUT.Properties.ValueMember = "department_id"

            Me.LueDepartCode.Properties.DataSource = dtdepartment
            Me.LueDepartCode.Properties.Columns(0).FieldName = "department_id"
            Me.LueDepartCode.Properties.Columns(1).FieldName = "department_name"
            Me.LueDepartCode.Properties.DisplayMember = "department_id"
            Me.LueDepartCode.Properties.ValueMember = "department_id"
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Reloads the asset grid. Dates are returned as text in style 103 (dd/mm/yyyy), and a null
    ''' LIFE comes back as 0. Example: type A, group '' and department D01 gives every group's
    ''' assets in D01 in ascending group, code and account code order. Assets with a TRANSFERING
    ''' transfer are left out, so an asset already checked out cannot be sent again.
    ''' </summary>
    Private Sub LoadTable()
        Try
            Dim da As New SqlClient.SqlDataAdapter
            da.SelectCommand = Sqlconn.CreateCommand
            da.SelectCommand.CommandText = " SELECT CONVERT(VARCHAR(20),AI.BUY_DATE,103) BUY_DATE, CONVERT(VARCHAR(20),AI.EXPIRE_DATE,103) EXPIRE_DATE " & _
                            " 	, CONVERT(VARCHAR(20),AI.BEGIN_DATE,103) BEGIN_DATE, CONVERT(VARCHAR(20),AI.END_DATE,103) END_DATE " & _
                            " 	, CONVERT(VARCHAR(20),AI.TRANS_DATE,103) TRANS_DATE, AI.ASSET_CODE, AI.ASSET_GROUP, AI.ASSET_TYPE, AI.AC_CODE " & _
                            " 	, (SELECT AG.ASSET_GROUP_DESC FROM AS_ASSET_GROUP AG WHERE AG.ASSET_GROUP = AI.ASSET_GROUP AND AG.ASSET_TYPE = AI.ASSET_TYPE) [ASSET_GROUP_DESC] " & _
                            "   , AI.DESCRIPTION, AI.DEPARTMENT_ID " & _
                            " 	, AI.PURCHASE_CODE,AI.MODEL,AI.QTY,AI.PRICE,AI.REF,isnull(AI.LIFE,0) LIFE, AI.RATE,AI.REMARK, AI.CANCEL_FLAG, AI.REPORT_DP_FLAG " & _
                            " 	, AI.LOCATION_ID, L.LOCATION_NAME LOCATION, AI.DESTROY_FLAG, AI.DEPRE_FLAG, AI.DESTROY_NO " & _
                            " 	, AI.EXT_BR_FLAG " & _
                            " 	, AI.EMP_CODE, E.PNAME EMP_NAME, AI.USER_ID, AI.UPDATE_DATE " & _
                            " FROM AS_ASSET_ITEM AI LEFT JOIN AS_ASSET_GROUP AG ON AI.ASSET_GROUP = AG.ASSET_GROUP AND AI.ASSET_TYPE = AG.ASSET_TYPE" & _
                            " LEFT JOIN CS_EMPLOYEE E ON AI.EMP_CODE = E.PCODE " & _
                            " LEFT JOIN AS_ASSET_LOCATION L ON AI.LOCATION_ID = L.LOCATION_ID " & _
                            " WHERE AI.ASSET_TYPE = @ASSET_TYPE   " & _
                            " AND (AI.ASSET_GROUP = @ASSET_GROUP or @ASSET_GROUP = '')   " & _
                            " AND (AI.DEPARTMENT_ID = @DEPART_CODE or @DEPART_CODE = '')   " & _
                            " AND AI.ASSET_CODE not in (select ASSET_CODE from AS_ASSET_TRANSFER where STATUS = 'TRANSFERING') " & _
                            " ORDER BY AI.ASSET_GROUP, AI.ASSET_CODE, AI.AC_CODE ASC "
            da.SelectCommand.Parameters.AddWithValue("@ASSET_TYPE", CboAssetType1.AssetType)
            da.SelectCommand.Parameters.AddWithValue("@ASSET_GROUP", LueAssetGroup.Text)
            da.SelectCommand.Parameters.AddWithValue("@DEPART_CODE", LueDepartCode.Text)
            ' Clearing first keeps rows from the previous filter out of the result.
            DataTable1.Clear()
            da.Fill(DataTable1)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Reloads the pending transfers, filtered only by source department. An empty department lists
    ''' every pending transfer. Asset type and group are not applied here.
    ''' </summary>
    Private Sub LoadTableTransfer()
        Try
            Dim da As New SqlClient.SqlDataAdapter
            da.SelectCommand = Sqlconn.CreateCommand
            da.SelectCommand.CommandText = " select ASSET_TYPE, ASSET_GROUP, ASSET_CODE, FROM_DP, TO_DP, STATUS, CHECK_OUT_USER, CHECK_OUT_DATE " & _
                                " from AS_ASSET_TRANSFER " & _
                                " where STATUS = 'TRANSFERING'   " & _
                                " and (FROM_DP = @FROM_DP or @FROM_DP = '') "
            da.SelectCommand.Parameters.AddWithValue("@FROM_DP", LueDepartCode.Text)
            DataTable2.Clear()
            da.Fill(DataTable2)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Re-enables the main menu entry for this form once the form is closed.
    ''' </summary>
    Private Sub AS002_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MainMenu.mnuAS002.Enabled = True
    End Sub

    Private Sub AS002_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CboAssetType1.InitControl()
        ClearControl()
        BindAssetGroup()
        BindDepartment()

        ' Unless the account flag is "*" or the user group is "50", the source department is fixed
        ' to the user's own department and made read-only. This happens before the first load, so
        ' that load uses that department.
        If LoginAccountFlag <> "*" AndAlso LoginUserGroup <> "50" Then
            LueDepartCode.EditValue = UserDEP
            LueDepartCode.Properties.ReadOnly = True
        End If

        LoadTable()
        LoadTableTransfer()
    End Sub

    ''' <summary>
    ''' A new group only changes the asset grid. The pending list does not depend on group.
    ''' </summary>
    Private Sub LueAssetGroup_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LueAssetGroup.EditValueChanged
        LoadTable()
    End Sub

    ''' <summary>
    ''' The department filters both grids, so both are reloaded.
    ''' </summary>
    Private Sub LueDepartCode_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LueDepartCode.EditValueChanged
        LoadTable()
        LoadTableTransfer()
    End Sub

    ''' <summary>
    ''' Checks run in order: a source department is chosen, a destination is chosen, the two differ,
    ''' and at least one asset is selected. Each failing check focuses the relevant control and
    ''' stops.
    ''' </summary>
    Private Sub BtnCheckOut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCheckOut.Click
        If Me.LueDepartCode.Text = "" Then
            MsgBox("กรุณาเลือก แผนก ก่อน")
            Me.LueDepartCode.Focus()
            Exit Sub
        End If

        If Me.LueDepartCode_OUT.Text = "" Then
            MsgBox("กรุณาเลือก แผนกที่ต้องการโอนไปก่อน")
            Me.LueDepartCode_OUT.Focus()
            Exit Sub
        End If

        If Me.LueDepartCode.Text = Me.LueDepartCode_OUT.Text Then
            MsgBox("แผนกที่ต้องการโอนไป ห้ามเป็นแผนกเดิม")
            Me.LueDepartCode_OUT.Focus()
            Exit Sub
        End If

        If Me.BandedGridView1.SelectedRowsCount = 0 Then
            MsgBox("กรุณาเลือก ทรัพย์สินที่ต้องการโอนในตารางทางซ้ายมือก่อน")
            Me.GridControl1.Focus()
            Exit Sub
        End If

        Try
            Sqlconn.Open()
            Dim transaction As SqlTransaction = Sqlconn.BeginTransaction()
            ' One command is prepared once. Only the group and code parameters change per row, and
            ' the type, departments and user stay fixed for the whole batch.
            Dim sqlcmd As SqlCommand = Sqlconn.CreateCommand
            sqlcmd.Connection = Sqlconn
            sqlcmd.Transaction = transaction
            sqlcmd.CommandType = CommandType.StoredProcedure
            sqlcmd.CommandText = "[AS_AS002_TRANSFER_OUT]"
            sqlcmd.Parameters.AddWithValue("@p_ASSET_TYPE", CboAssetType1.AssetType)
            sqlcmd.Parameters.AddWithValue("@p_FROM_DP", Me.LueDepartCode.Text)
            sqlcmd.Parameters.AddWithValue("@p_TO_DP", Me.LueDepartCode_OUT.Text)
            sqlcmd.Parameters.AddWithValue("@p_USER_ID", LoginUser)
            sqlcmd.Parameters.Add("@p_ASSET_GROUP", SqlDbType.VarChar, 255)
            sqlcmd.Parameters.Add("@p_ASSET_CODE", SqlDbType.VarChar, 255)

            Dim i As Integer
            Dim dr As DataRow
            ' GetSelectedRows gives view row handles. GetDataSourceRowIndex maps each handle to
            ' its DataTable1 index, so sorting or grouping in the grid does not pick the wrong
            ' row. Example: three selected rows lead to three procedure calls and then one commit.
            For i = 0 To BandedGridView1.SelectedRowsCount - 1
                dr = Me.DataTable1.Rows(Me.BandedGridView1.GetDataSourceRowIndex(BandedGridView1.GetSelectedRows(i)))
                ' The group passed comes from GetAssetGroup applied to the asset code, not from
                ' the row's ASSET_GROUP column.
                sqlcmd.Parameters("@p_ASSET_GROUP").Value = GetAssetGroup(dr("ASSET_CODE").ToString)
                sqlcmd.Parameters("@p_ASSET_CODE").Value = dr("ASSET_CODE")
                sqlcmd.ExecuteNonQuery()
            Next
            ' Commit runs only after every row's call has succeeded. The reloads then show the new
            ' state of both grids.
            transaction.Commit()

            LoadTable()
            LoadTableTransfer()
            MsgBox("โอนออกเรียบร้อยแล้ว")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            Sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Only the asset code of each selected pending row and the current user are passed. The source
    ''' and destination departments are not needed here.
    ''' </summary>
    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        If Me.GridView2.SelectedRowsCount = 0 Then
            MsgBox("กรุณาเลือก Asset ที่ต้องการยกเลิกโอนในตารางก่อน")
            Exit Sub
        End If

        Try
            Sqlconn.Open()
            Dim transaction As SqlTransaction = Sqlconn.BeginTransaction()
            Dim sqlcmd As SqlCommand = Sqlconn.CreateCommand
            sqlcmd.Connection = Sqlconn
            sqlcmd.Transaction = transaction
            sqlcmd.CommandType = CommandType.StoredProcedure
            sqlcmd.CommandText = "[AS_AS002_TRANSFER_CANCEL]"
            sqlcmd.Parameters.AddWithValue("@p_USER_ID", LoginUser)
            sqlcmd.Parameters.Add("@p_ASSET_CODE", SqlDbType.VarChar, 255)

            Dim i As Integer
            Dim dr As DataRow
            For i = 0 To Me.GridView2.SelectedRowsCount - 1
                ' Maps each selected handle in GridView2 back to its DataTable2 row, as in
                ' BtnCheckOut_Click.
                dr = DataTable2.Rows(GridView2.GetDataSourceRowIndex(GridView2.GetSelectedRows(i)))
                sqlcmd.Parameters("@p_ASSET_CODE").Value = dr("ASSET_CODE")
                sqlcmd.ExecuteNonQuery()
            Next
            transaction.Commit()

            LoadTable()
            LoadTableTransfer()
            MsgBox("ยกเลิกรายการโอนตามที่เลือกเรียบร้อยแล้ว")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            Sqlconn.Close()
        End Try

    End Sub

    ''' <summary>
    ''' A new asset type changes the valid groups, so the group lookup is rebound before the asset
    ''' grid is reloaded. The pending list is not reloaded because it does not filter by type.
    ''' </summary>
    Private Sub CboAssetType1_SelectedIndexChanged(ByVal AssetType As String) Handles CboAssetType1.SelectedIndexChanged
        BindAssetGroup()
        LoadTable()
    End Sub
End Class
