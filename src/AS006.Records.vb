' Code-behind for a form that splits the assets of the chosen asset type into two grids: rows
' whose DEPRE_FLAG is '*' fill DataTable1 in the upper grid, and rows whose flag is null fill
' DataTable2 in the lower grid. The asset type combo, the group lookup and the department lookup
' act as filters, and any change to them reloads both grids. Each lookup carries a leading
' blank-code row that turns its filter off. Two buttons move the selected rows between the grids
' by rewriting DEPRE_FLAG in one transaction, then reload both tables so each row reappears in its
' other grid.
Option Strict Off

Imports System.Data.SqlClient


Partial Public Class AS006
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Searches the view's given column, starting at row handle 0, for the first cell equal to
    ''' SearchText, focuses that row in GridViewCtr and returns its handle. The search runs on
    ''' GridCtr.MainView but the focus is set on GridViewCtr, so both must be the same view for the
    ''' focused row to be the match. On an exception it shows the message and returns 0.
    ''' </summary>
    Private Function FindGridRow(ByVal GridCtr As DevExpress.XtraGrid.GridControl, _
                                 ByVal GridViewCtr As DevExpress.XtraGrid.Views.Grid.GridView, _
                                 ByVal ColumnName As String, _
                                 ByVal SearchText As String) As Integer
        'Function usage (To find dataset row in grid row)
        'veriable

        Dim MyGridView As DevExpress.XtraGrid.Views.Base.ColumnView
        Dim GridCol As DevExpress.XtraGrid.Columns.GridColumn
        Dim SrcResult As Integer


        MyGridView = GridCtr.MainView
        SrcResult = 0


        Try

            GridCol = MyGridView.Columns.Item(ColumnName)
            SrcResult = MyGridView.LocateByValue(0, GridCol, SearchText)

            GridViewCtr.FocusedRowHandle = SrcResult

        Catch ex As Exception

            MsgBox(ex.Message)

        End Try

        Return SrcResult
    End Function
    ''' <summary>
    ''' Empties every table in DataSet1, so the grids show nothing until the loaders fill them
    ''' again.
    ''' </summary>
    Private Sub ClearControl()
        DataSet1.Clear()
    End Sub
    ''' <summary>
    ''' Fills the group lookup with the groups of the currently selected asset type, so
    ''' CboAssetType1 must be initialised before this runs.
    ''' </summary>
    Private Sub BindAssetGroup()
        Try

            Dim SqlDa As New SqlDataAdapter

            Dim Sqldt As DataTable

            Dim Sqldr As DataRow

            SqlDa.SelectCommand = Sqlconn.CreateCommand

            With SqlDa.SelectCommand

                .CommandText = "select asset_group, asset_group_desc from AS_ASSET_GROUP where ASSET_TYPE = @ASSET_TYPE"

                .Parameters.AddWithValue("@ASSET_TYPE", CboAssetType1.AssetType)

            End With

            Sqldt = New DataTable

            SqlDa.Fill(Sqldt)

            ' The added row has a blank code. The loaders pass LueAssetGroup.Text straight into
            ' @ASSET_GROUP, and the clause "@ASSET_GROUP = ''" then matches every group, so
            ' picking this row shows all groups.
            Sqldr = Sqldt.NewRow
            Sqldr("asset_group") = ""
            Sqldr("asset_group_desc") = "ทั้งหมด"

            Sqldt.Rows.InsertAt(Sqldr, 0)

            LueAssetGroup.Properties.DataSource = Sqldt

            LueAssetGroup.Properties.Columns(0).FieldName = "asset_group"
            LueAssetGroup.Properties.Columns(1).FieldName = "asset_group_desc"

            ' The code serves as both display and value, so the lookup's Text is the code the
            ' loader queries need, not the description.
            LueAssetGroup.Properties.DisplayMember = "asset_group"
            LueAssetGroup.Properties.ValueMember = "asset_group"

        Catch ex As Exception

            MsgBox(ex.Message)

        End Try

    End Sub
    Private Sub BindDepartment()
        Try

            Dim SqlDa As New SqlDataAdapter

            Dim Sqldt As DataTable

            Dim Sqldr As DataRow

            SqlDa.SelectCommand = Sqlconn.CreateCommand

            With SqlDa.SelectCommand

                .CommandText = "select department_id, department_name from AS_ASSET_DEPARTMENT"

            End With

            Sqldt = New DataTable

            SqlDa.Fill(Sqldt)

            Sqldr = Sqldt.NewRow
            Sqldr("department_id") = ""
            Sqldr("department_name") = "ทั้งหมด"

            Sqldt.Rows.InsertAt(Sqldr, 0)

            LueDepartCode.Properties.DataSource = Sqldt

            LueDepartCode.Properties.Columns(0).FieldName = "department_id"
            LueDepartCode.Properties.Columns(1).FieldName = "department_name"

            LueDepartCode.Properties.DisplayMember = "department_id"
            LueDepartCode.Properties.ValueMember = "department_id"

        Catch ex As Exception

            MsgBox(ex.Message)

        End Try

    End Sub
    ''' <summary>
    ''' Loads the upper grid with the rows whose DEPRE_FLAG is '*'. Fill opens and closes Sqlconn
    ''' itself when it is closed.
    ''' </summary>
    Private Sub LoadTableFixedAsset()
        Try

            Dim SqlDa As New SqlDataAdapter

            SqlDa.SelectCommand = Sqlconn.CreateCommand

            With SqlDa.SelectCommand

                ' Style 103 turns each date into a dd/mm/yyyy string, so these columns reach the
                ' grid as text, not dates. A null LIFE is returned as 0. TRANSFER_FROM falls back
                ' to TEMP_TRANS_FROM when it is null. The last WHERE clause compares the flag in a
                ' null-aware way: with '*' only flagged rows match, and with a null parameter only
                ' null-flag rows match, because "= NULL" is never true.
                .CommandText = " SELECT CONVERT(VARCHAR(20),AI.BUY_DATE,103) BUY_DATE, CONVERT(VARCHAR(20),AI.EXPIRE_DATE,103) EXPIRE_DATE " & _
                                " " & vbTab & ", CONVERT(VARCHAR(20),AI.BEGIN_DATE,103) BEGIN_DATE, CONVERT(VARCHAR(20),AI.END_DATE,103) END_DATE " & _
                                " " & vbTab & ", CONVERT(VARCHAR(20),AI.TRANS_DATE,103) TRANS_DATE, AI.ASSET_CODE, AI.ASSET_GROUP, AI.ASSET_TYPE, AI.AC_CODE " & _
                                " " & vbTab & ", (SELECT AG.ASSET_GROUP_DESC FROM AS_ASSET_GROUP AG WHERE AG.ASSET_GROUP = AI.ASSET_GROUP AND AG.ASSET_TYPE = AI.ASSET_TYPE) [ASSET_GROUP_DESC] " & _
                                "   , AI.DESCRIPTION, AI.DEPARTMENT_ID " & _
                                " " & vbTab & ", AI.PURCHASE_CODE,AI.MODEL,AI.QTY,AI.PRICE,AI.REF,isnull(AI.LIFE,0) LIFE, AI.RATE,AI.REMARK, AI.CANCEL_FLAG, AI.REPORT_DP_FLAG " & _
                                " " & vbTab & ", AI.LOCATION_ID, L.LOCATION_NAME LOCATION, AI.TRANS_FLAG, CASE WHEN AI.TRANSFER_FROM IS NOT NULL THEN AI.TRANSFER_FROM ELSE AI.TEMP_TRANS_FROM END [TRANSFER_FROM] " & _
                                " " & vbTab & ", AI.TRANSFER_TO, AI.DESTROY_FLAG, AI.DEPRE_FLAG, AI.DESTROY_NO, AI.TEMP_TRANS_FROM " & _
                                " " & vbTab & ", AI.EXT_BR_FLAG " & _
                                " " & vbTab & ", AI.EMP_CODE, E.PNAME EMP_NAME, AI.USER_ID, AI.UPDATE_DATE " & _
                                " FROM AS_ASSET_ITEM AI LEFT JOIN AS_ASSET_GROUP AG ON AI.ASSET_GROUP = AG.ASSET_GROUP AND AI.ASSET_TYPE = AG.ASSET_TYPE" & _
                                " LEFT JOIN CS_EMPLOYEE E ON AI.EMP_CODE = E.PCODE LEFT JOIN AS_ASSET_LOCATION L ON AI.LOCATION_ID = L.LOCATION_ID " & _
                                " WHERE AI.ASSET_TYPE = @ASSET_TYPE " & _
                                "   AND (AI.ASSET_GROUP = @ASSET_GROUP or @ASSET_GROUP = '') " & _
                                "   AND (AI.DEPARTMENT_ID = @DEPART_CODE or @DEPART_CODE = '') " & _
                                "   AND ((AI.DEPRE_FLAG = @DEPREE_FLAG) or (AI.DEPRE_FLAG is null and @DEPREE_FLAG is null)) " & _
                                " ORDER BY AI.ASSET_GROUP, AI.ASSET_CODE, AI.AC_CODE ASC "

                .Parameters.AddWithValue("@ASSET_TYPE", CboAssetType1.AssetType)
                .Parameters.AddWithValue("@ASSET_GROUP", LueAssetGroup.Text)
                .Parameters.AddWithValue("@DEPART_CODE", LueDepartCode.Text)
                .Parameters.AddWithValue("@DEPREE_FLAG", "*")

            End With
            ' The grid's Tag holds "LOADING" only while Fill runs and is set back to Nothing
            ' afterwards.
            GridControl1.Tag = "LOADING"

            ' Clearing first stops the fill from adding onto the previous result.
            DataTable1.Clear()
            SqlDa.Fill(DataTable1)

            GridControl1.Tag = Nothing

        Catch ex As Exception

            MsgBox(ex.Message)

        End Try
    End Sub
    ''' <summary>
    ''' Same query as LoadTableFixedAsset. It differs only in the flag parameter and the target
    ''' table and grid, so an edit to one query must also be made to the other.
    ''' </summary>
    Private Sub LoadTableConsumableAsset()
        Try

            Dim SqlDa As New SqlDataAdapter

            SqlDa.SelectCommand = Sqlconn.CreateCommand

            With SqlDa.SelectCommand

                .CommandText = " SELECT CONVERT(VARCHAR(20),AI.BUY_DATE,103) BUY_DATE, CONVERT(VARCHAR(20),AI.EXPIRE_DATE,103) EXPIRE_DATE " & _
                                " " & vbTab & ", CONVERT(VARCHAR(20),AI.BEGIN_DATE,103) BEGIN_DATE, CONVERT(VARCHAR(20),AI.END_DATE,103) END_DATE " & _
                                " " & vbTab & ", CONVERT(VARCHAR(20),AI.TRANS_DATE,103) TRANS_DATE, AI.ASSET_CODE, AI.ASSET_GROUP, AI.ASSET_TYPE, AI.AC_CODE " & _
                                " " & vbTab & ", (SELECT AG.ASSET_GROUP_DESC FROM AS_ASSET_GROUP AG WHERE AG.ASSET_GROUP = AI.ASSET_GROUP AND AG.ASSET_TYPE = AI.ASSET_TYPE) [ASSET_GROUP_DESC] " & _
                                "   , AI.DESCRIPTION, AI.DEPARTMENT_ID " & _
                                " " & vbTab & ", AI.PURCHASE_CODE,AI.MODEL,AI.QTY,AI.PRICE,AI.REF,isnull(AI.LIFE,0) LIFE, AI.RATE,AI.REMARK, AI.CANCEL_FLAG, AI.REPORT_DP_FLAG " & _
                                " " & vbTab & ", AI.LOCATION_ID, L.LOCATION_NAME LOCATION, AI.TRANS_FLAG, CASE WHEN AI.TRANSFER_FROM IS NOT NULL THEN AI.TRANSFER_FROM ELSE AI.TEMP_TRANS_FROM END [TRANSFER_FROM] " & _
                                " " & vbTab & ", AI.TRANSFER_TO, AI.DESTROY_FLAG, AI.DEPRE_FLAG, AI.DESTROY_NO, AI.TEMP_TRANS_FROM " & _
                                " " & vbTab & ", AI.EXT_BR_FLAG " & _
                                " " & vbTab & ", AI.EMP_CODE, E.PNAME EMP_NAME, AI.USER_ID, AI.UPDATE_DATE " & _
                                " FROM AS_ASSET_ITEM AI LEFT JOIN AS_ASSET_GROUP AG ON AI.ASSET_GROUP = AG.ASSET_GROUP AND AI.ASSET_TYPE = AG.ASSET_TYPE" & _
                                " LEFT JOIN CS_EMPLOYEE E ON AI.EMP_CODE = E.PCODE LEFT JOIN AS_ASSET_LOCATION L ON AI.LOCATION_ID = L.LOCATION_ID " & _
                                " WHERE AI.ASSET_TYPE = @ASSET_TYPE " & _
                                "   AND (AI.ASSET_GROUP = @ASSET_GROUP or @ASSET_GROUP = '') " & _
                                "   AND (AI.DEPARTMENT_ID = @DEPART_CODE or @DEPART_CODE = '') " & _
                                "   AND ((AI.DEPRE_FLAG = @DEPREE_FLAG) or (AI.DEPRE_FLAG is null and @DEPREE_FLAG is null)) " & _
                                " ORDER BY AI.ASSET_GROUP, AI.ASSET_CODE, AI.AC_CODE ASC "

                .Parameters.AddWithValue("@ASSET_TYPE", CboAssetType1.AssetType)
                .Parameters.AddWithValue("@ASSET_GROUP", LueAssetGroup.Text)
                .Parameters.AddWithValue("@DEPART_CODE", LueDepartCode.Text)
                ' Passing DBNull makes the "is null and is null" branch the only one that can
                ' match, so this grid gets exactly the rows with no DEPRE_FLAG.
                .Parameters.AddWithValue("@DEPREE_FLAG", DBNull.Value)

            End With
            GridControl2.Tag = "LOADING"

            DataTable2.Clear()
            SqlDa.Fill(DataTable2)

            GridControl2.Tag = Nothing

        Catch ex As Exception

            MsgBox(ex.Message)

        End Try
    End Sub
    Private Sub AS006_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Re-enables the main-menu entry that opens this form.
        MainMenu.mnuAS006.Enabled = True
    End Sub
    Private Sub AS006_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' Must run before BindAssetGroup, which reads CboAssetType1.AssetType for its query.
        CboAssetType1.InitControl()

        ClearControl()

        BindAssetGroup()

        BindDepartment()

        ' Users whose account flag is not '*' and whose group is not "50" are locked to their own
        ' department. Both grids load after this, so they use the locked filter value.
        If LoginAccountFlag <> "*" AndAlso LoginUserGroup <> "50" Then
            LueDepartCode.EditValue = UserDEP
            LueDepartCode.Properties.ReadOnly = True
        End If

        LoadTableFixedAsset()
        LoadTableConsumableAsset()
    End Sub
    ''' <summary>
    ''' A new asset type changes which groups exist, so the group list is rebuilt before both grids
    ''' reload.
    ''' </summary>
    Private Sub CboAssetType1_SelectedIndexChanged(ByVal AssetType As String) Handles CboAssetType1.SelectedIndexChanged
        BindAssetGroup()
        LoadTableFixedAsset()
        LoadTableConsumableAsset()
    End Sub
    Private Sub LueAssetGroup_EditValueChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LueAssetGroup.EditValueChanged
        LoadTableFixedAsset()
        LoadTableConsumableAsset()
    End Sub
    Private Sub LueDepartCode_EditValueChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LueDepartCode.EditValueChanged
        LoadTableFixedAsset()
        LoadTableConsumableAsset()
    End Sub
    ''' <summary>
    ''' Moves the rows selected in the upper grid to the lower grid by clearing their DEPRE_FLAG.
    ''' </summary>
    Private Sub BtnToConsume_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BtnToConsume.Click
        If BandedGridView1.SelectedRowsCount = 0 Then
            MsgBox("กรุณาเลือก ทรัพย์สินที่ต้องการโอนในตารางด้านบนก่อน")
            GridControl1.Focus()
            Exit Sub
        End If
        Try

            ' The connection is opened explicitly here because the transaction needs one open
            ' connection for every update. It is closed in Finally.
            Sqlconn.Open()

            Dim SqlTransaction As SqlTransaction = Sqlconn.BeginTransaction
            Dim SqlCmd As SqlClient.SqlCommand

            Dim Row As Integer
            Dim dr As DataRow

            SqlCmd = Sqlconn.CreateCommand
            SqlCmd.Connection = Sqlconn
            SqlCmd.Transaction = SqlTransaction

            SqlCmd.CommandText = " update AS_ASSET_ITEM "

            ' Only ASSET_TYPE and ASSET_CODE pick the row. ASSET_TYPE comes from the combo, which
            ' matches the loaded rows because changing the combo reloads the grids.
            SqlCmd.CommandText = SqlCmd.CommandText & _
                                 " set DEPRE_FLAG = null " & _
                                 "   , [USER_ID] = @USER_ID " & _
                                 "   , UPDATE_DATE = GETDATE() " & _
                                 " where ASSET_TYPE = @ASSET_TYPE " & _
                                 "   and ASSET_CODE = @ASSET_CODE "

            With SqlCmd.Parameters

                .AddWithValue("@ASSET_TYPE", CboAssetType1.AssetType)
                .AddWithValue("@USER_ID", LoginUser)
                ' Declared once with a fixed type and size. The loop below only swaps the value,
                ' so the same command runs once per selected row.
                .Add("@ASSET_CODE", SqlDbType.VarChar, 255)

            End With
            For Row = 0 To BandedGridView1.SelectedRowsCount - 1

                ' Selected rows are grid row handles, which differ from table positions once the
                ' grid is sorted or grouped. GetDataSourceRowIndex maps each handle back to its
                ' DataTable1 index. For example, if the grid is sorted so that handle 0 shows
                ' table row 5, the code comes from DataTable1 row 5.
                dr = DataTable1.Rows.Item(BandedGridView1.GetDataSourceRowIndex(BandedGridView1.GetSelectedRows(Row)))
                SqlCmd.Parameters.Item("@ASSET_CODE").Value = dr.Item("ASSET_CODE")
                SqlCmd.ExecuteNonQuery()

            Next

            ' If any update throws, control jumps to Catch before Commit, so none of the updates
            ' in this batch are committed.
            SqlTransaction.Commit()

            ' Reloading both tables makes the changed rows leave this grid and appear in the other
            ' one.
            LoadTableFixedAsset()
            LoadTableConsumableAsset()

            MsgBox("เปลี่ยนประเภทเรียบร้อยแล้ว")

        Catch ex As Exception

            MsgBox(ex.Message)

        Finally

            Sqlconn.Close()

        End Try
    End Sub
    ''' <summary>
    ''' Mirror of BtnToConsume_Click. It sets DEPRE_FLAG to '*' for the rows selected in the lower
    ''' grid, mapping their handles into DataTable2, so the rows move to the upper grid.
    ''' </summary>
    Private Sub BtnToFixed_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BtnToFixed.Click
        If BandedGridView2.SelectedRowsCount = 0 Then
            MsgBox("กรุณาเลือก ทรัพย์สินที่ต้องการโอนในตารางด้านล่างก่อน")
            GridControl2.Focus()
            Exit Sub
        End If
        Try

            Sqlconn.Open()

            Dim SqlTransaction As SqlTransaction = Sqlconn.BeginTransaction
            Dim SqlCmd As SqlClient.SqlCommand

            Dim Row As Integer
            Dim dr As DataRow

            SqlCmd = Sqlconn.CreateCommand
            SqlCmd.Connection = Sqlconn
            SqlCmd.Transaction = SqlTransaction

            SqlCmd.CommandText = " update AS_ASSET_ITEM "

            ' '*' is the value the upper grid's loader filters on.
            SqlCmd.CommandText = SqlCmd.CommandText & _
                                 " set DEPRE_FLAG = '*' " & _
                                 "   , [USER_ID] = @USER_ID " & _
                                 "   , UPDATE_DATE = GETDATE() " & _
                                 " where ASSET_TYPE = @ASSET_TYPE " & _
                                 "   and ASSET_CODE = @ASSET_CODE "

            With SqlCmd.Parameters

                .AddWithValue("@ASSET_TYPE", CboAssetType1.AssetType)
                .AddWithValue("@USER_ID", LoginUser)
                .Add("@ASSET_CODE", SqlDbType.VarChar, 255)

            End With
            For Row = 0 To BandedGridView2.SelectedRowsCount - 1

                dr = DataTable2.Rows.Item(BandedGridView2.GetDataSourceRowIndex(BandedGridView2.GetSelectedRows(Row)))
                SqlCmd.Parameters.Item("@ASSET_CODE").Value = dr.Item("ASSET_CODE")
                SqlCmd.ExecuteNonQuery()

            Next

            SqlTransaction.Commit()

            LoadTableFixedAsset()
            LoadTableConsumableAsset()

            MsgBox("เปลี่ยนประเภทเรียบร้อยแล้ว")

        Catch ex As Exception

            MsgBox(ex.Message)

        Finally

            Sqlconn.Close()

        End Try
    End Sub
End Class
