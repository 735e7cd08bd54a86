' Lists assets of one asset type, filtered by group and department, beside a list of pending
' transfers into the chosen department, and lets the user receive selected transfers through a
' stored procedure. On load the lookups are bound, the department may be locked to the user's own,
' and both grids are filled. Changing the department reloads both grids, changing the asset type
' rebinds the groups and reloads the assets, and changing the group reloads only the assets. Every
' query shares the one connection field: the adapters open and close it themselves, while the
' check-out handler opens it explicitly and closes it in Finally.
Imports System.Data.SqlClient

Public Class AS003
    ''' <summary>
    ''' Shared by every adapter and by the transfer command; a closed connection is opened and
    ''' closed again by each Fill, and an open one is left open.
    ''' </summary>
    Dim Sqlconn As New SqlConnection(GetAccountSqlConnString)

    ''' <summary>
    ''' Searches the main view from row 0 for the first row whose ColumnName value equals
    ''' SearchText, focuses that row and returns its handle; if the column lookup throws, it shows
    ''' the message and returns 0.
    ''' </summary>
    Private Function FindGridRow(ByVal GridCtr As DevExpress.XtraGrid.GridControl, ByVal GridViewCtr As DevExpress.XtraGrid.Views.Grid.GridView, ByVal ColumnName As String, ByVal SearchText As String) As Integer
        Dim GridView As DevExpress.XtraGrid.Views.Base.ColumnView = GridCtr.MainView
        Dim myRow As Integer = 0
        Try
            Dim GridColumn As DevExpress.XtraGrid.Columns.GridColumn = GridView.Columns(ColumnName)
            myRow = GridView.LocateByValue(0, GridColumn, SearchText)
            GridViewCtr.FocusedRowHandle = myRow
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Return myRow
    End Function

    Private Sub ClearControl()
        DataSet1.Clear()
    End Sub

    Private Sub BindAssetGroup()
        Try
            Dim Da As SqlDataAdapter
            Dim Dt As New DataTable
            Dim R As DataRow

            Da = New SqlClient.SqlDataAdapter
            Da.SelectCommand = Sqlconn.CreateCommand
            Da.SelectCommand.CommandText = "select asset_group, asset_group_desc " & _
                                           "from AS_ASSET_GROUP " & _
                                           "where ASSET_TYPE = @ASSET_TYPE"
            ' The groups depend on the type chosen in CboAssetType1, so this is re-run whenever
            ' the type changes.
            Da.SelectCommand.Parameters.AddWithValue("@ASSET_TYPE", CboAssetType1.AssetType)
            Da.Fill(Dt)

            ''Add All
            R = Dt.NewRow
            ' The empty code on the "all" row reaches LoadTable through LueAssetGroup.Text, and
            ' its SQL treats @ASSET_GROUP = '' as no group filter.
            R("asset_group") = ""
            R("asset_group_desc") = "ทั้งหมด"
            Dt.Rows.InsertAt(R, 0)

            LueAssetGroup.Properties.DataSource = Dt
            LueAssetGroup.Properties.Columns(0).FieldName = "asset_group"
            LueAssetGroup.Properties.Columns(1).FieldName = "asset_group_desc"
            ' DisplayMember matches ValueMember, so the control's Text is the group code itself,
            ' which LoadTable sends as a parameter.
            LueAssetGroup.Properties.DisplayMember = "asset_group"
            LueAssetGroup.Properties.ValueMember = "asset_group"
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub BindDepartment()
        Try
            Dim Da As SqlDataAdapter
            Dim Dt As New DataTable

            Da = New SqlClient.SqlDataAdapter
            Da.SelectCommand = Sqlconn.CreateCommand
            ' No "all" row is added here; an empty department only arises when nothing is
            ' selected, which both queries treat as every department.
            Da.SelectCommand.CommandText = "select department_id, department_name " & _
                                           "from AS_ASSET_DEPARTMENT"
            Da.Fill(Dt)

            LueDepartCode.Properties.DataSource = Dt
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
            Dim Da As SqlDataAdapter

            Da = New SqlClient.SqlDataAdapter
            Da.SelectCommand = Sqlconn.CreateCommand
            ' Dates come back as style-103 text, LIFE becomes 0 when null, and assets already in a
            ' TRANSFERING transfer are left out, so they show only in the transfer grid.
            Da.SelectCommand.CommandText = " SELECT CONVERT(VARCHAR(20),AI.BUY_DATE,103) BUY_DATE" & _
                                           ", CONVERT(VARCHAR(20),AI.EXPIRE_DATE,103) EXPIRE_DATE " & _
                                           " 	, CONVERT(VARCHAR(20),AI.BEGIN_DATE,103) BEGIN_DATE" & _
                                           ", CONVERT(VARCHAR(20),AI.END_DATE,103) END_DATE " & _
                                           " 	, CONVERT(VARCHAR(20),AI.TRANS_DATE,103) TRANS_DATE" & _
                                           ", AI.ASSET_CODE, AI.ASSET_GROUP, AI.ASSET_TYPE, AI.AC_CODE " & _
                                           " 	, (SELECT AG.ASSET_GROUP_DESC FROM AS_ASSET_GROUP AG WHERE AG.ASSET_GROUP = AI.ASSET_GROUP AND AG.ASSET_TYPE = AI.ASSET_TYPE) [ASSET_GROUP_DESC] " & _
                                           "   , AI.DESCRIPTION, AI.DEPARTMENT_ID " & _
                                           " 	, AI.PURCHASE_CODE,AI.MODEL,AI.QTY,AI.PRICE,AI.REF,isnull(AI.LIFE,0) LIFE" & _
                                           ", AI.RATE,AI.REMARK" & _
                                           ", AI.CANCEL_FLAG, AI.REPORT_DP_FLAG " & _
                                           " 	, AI.LOCATION_ID, L.LOCATION_NAME LOCATION" & _
                                           ", AI.DESTROY_FLAG, AI.DEPRE_FLAG, AI.DESTROY_NO " & _
                                           " 	, AI.EXT_BR_FLAG " & _
                                           " 	, AI.EMP_CODE, E.PNAME EMP_NAME" & _
                                           ", AI.USER_ID, AI.UPDATE_DATE " & _
                                           " FROM AS_ASSET_ITEM AI " & _
                                           "LEFT JOIN AS_ASSET_GROUP AG ON AI.ASSET_GROUP = AG.ASSET_GROUP AND AI.ASSET_TYPE = AG.ASSET_TYPE " & _
                                           "LEFT JOIN CS_EMPLOYEE E ON AI.EMP_CODE = E.PCODE " & _
                                           "LEFT JOIN AS_ASSET_LOCATION L ON AI.LOCATION_ID = L.LOCATION_ID " & _
                                           " WHERE AI.ASSET_TYPE = @ASSET_TYPE " & _
                                           "   AND (AI.ASSET_GROUP = @ASSET_GROUP or @ASSET_GROUP = '') " & _
                                           "   AND (AI.DEPARTMENT_ID = @DEPART_CODE or @DEPART_CODE = '') " & _
                                           "   AND AI.ASSET_CODE not in (select ASSET_CODE " & _
                                           "from AS_ASSET_TRANSFER " & _
                                           "where STATUS = 'TRANSFERING') " & _
                                           " ORDER BY AI.ASSET_GROUP, AI.ASSET_CODE, AI.AC_CODE ASC "
            Da.SelectCommand.Parameters.AddWithValue("@ASSET_TYPE", CboAssetType1.AssetType)
            ' Both filters use the controls' Text, so an empty group or department widens the
            ' result instead of matching nothing.
            Da.SelectCommand.Parameters.AddWithValue("@ASSET_GROUP", LueAssetGroup.Text)
            Da.SelectCommand.Parameters.AddWithValue("@DEPART_CODE", LueDepartCode.Text)
            ' Clearing before Fill makes each reload replace the rows rather than merge into them.
            DataTable1.Clear()
            Da.Fill(DataTable1)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub LoadTableTransfer()
        Try
            Dim Da As SqlDataAdapter

            Da = New SqlClient.SqlDataAdapter
            Da.SelectCommand = Sqlconn.CreateCommand
            Da.SelectCommand.CommandText = " select ASSET_TYPE, ASSET_GROUP, ASSET_CODE, FROM_DP, TO_DP, STATUS, CHECK_OUT_USER, CHECK_OUT_DATE " & _
                                           " from AS_ASSET_TRANSFER " & _
                                           " where STATUS = 'TRANSFERING'  " & _
                                           "  and (TO_DP = @TO_DP or @TO_DP = '') "
            Da.SelectCommand.Parameters.AddWithValue("@TO_DP", LueDepartCode.Text)
            DataTable2.Clear()
            Da.Fill(DataTable2)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub AS003_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Re-enables the main menu entry so this form can be opened again.
        MainMenu.mnuAS003.Enabled = True
    End Sub

    Private Sub AS003_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Must run before BindAssetGroup and LoadTable, which read CboAssetType1.AssetType.
        CboAssetType1.InitControl()
        ClearControl()
        BindAssetGroup()
        BindDepartment()
        ' Unless LoginAccountFlag is "*" or the user group is "50", the department is fixed to
        ' UserDEP and made read-only, so the user sees and receives only their own department's
        ' transfers.
        If LoginAccountFlag <> "*" Then
            If LoginUserGroup <> "50" Then
                LueDepartCode.EditValue = UserDEP
                LueDepartCode.Properties.ReadOnly = True
            End If
        End If

        LoadTable()
        LoadTableTransfer()
    End Sub

    Private Sub LueDepartCode_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LueDepartCode.EditValueChanged
        LoadTable()
        LoadTableTransfer()
    End Sub

    Private Sub CboAssetType1_SelectedIndexChanged(ByVal AssetType As String) Handles CboAssetType1.SelectedIndexChanged
        BindAssetGroup()
        LoadTable()
    End Sub

    Private Sub LueAssetGroup_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LueAssetGroup.EditValueChanged
        LoadTable()
    End Sub

    Private Sub BtnCheckOut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCheckOut.Click
        ' A department is required because the transfer list is filtered on TO_DP, so receiving is
        ' limited to one target department.
        If LueDepartCode.Text = "" Then
            MsgBox("กรุณาเลือก แผนก ก่อน")
            LueDepartCode.Focus()
            Exit Sub
        End If

        If GridView2.SelectedRowsCount = 0 Then
            MsgBox("กรุณาเลือก ทรัพย์สินที่ต้องการโอนเข้าในตารางทางซ้ายมือก่อน")
            GridControl2.Focus()
            Exit Sub
        End If

        Try
            Sqlconn.Open()
            ' All procedure calls run in one transaction; if any call throws, Commit is skipped
            ' and closing the connection in Finally drops the uncommitted work.
            Dim Sqltran As SqlTransaction = Sqlconn.BeginTransaction
            Dim cm As SqlClient.SqlCommand
            cm = Sqlconn.CreateCommand
            cm.Connection = Sqlconn
            cm.Transaction = Sqltran
            cm.CommandType = CommandType.StoredProcedure
            cm.CommandText = "[AS_AS003_TRANSFER_IN]"
            cm.Parameters.AddWithValue("@p_USER_ID", LoginUser)
            ' Declared once with no value; each loop pass sets only its value before executing.
            cm.Parameters.Add("@p_ASSET_CODE", SqlDbType.VarChar, 255)

            Dim R As DataRow
            Dim I As Integer
            For I = 0 To GridView2.SelectedRowsCount - 1
                ' Selected handles are view positions, so they are mapped back to DataTable2
                ' indexes; for example, if sorting shows DataTable2 row 3 at handle 0, selecting
                ' that grid row reads row 3.
                R = DataTable2.Rows.Item(GridView2.GetDataSourceRowIndex(GridView2.GetSelectedRows(I)))

                With cm
                    .Parameters("@p_ASSET_CODE").Value = R.Item("ASSET_CODE")
                    .ExecuteNonQuery()
                End With
            Next

            Sqltran.Commit()
            ' The reload runs while the connection is still open, so each Fill leaves it open;
            ' both grids then reflect what the procedure changed.
            LoadTable()
            LoadTableTransfer()
            MsgBox("รับเข้าเรียบร้อยแล้ว")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Runs after success or failure, returning the connection to the closed state that
            ' later Fill calls expect.
            Sqlconn.Close()
        End Try

    End Sub

End Class
