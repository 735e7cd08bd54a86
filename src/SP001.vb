''' <summary>
''' Shows the asset items of the asset type chosen in CboAssetType1, optionally narrowed to one
''' asset group, and lets the user change each item's department and save it. On load the form sets
''' up the type control, clears DataSet1, fills the group and department lookups and then loads
''' DataTable1. Changing the type refills the groups and reloads the items, and changing the group
''' only reloads them. Saving writes the modified rows back in one transaction on the shared
''' connection.
''' </summary>
Public Class SP001

    ''' <summary>
    ''' This one connection is shared by every method. When the connection is closed, a data
    ''' adapter's Fill opens it and closes it again itself. BtnSave_Click opens it explicitly and
    ''' closes it in its Finally block.
    ''' </summary>
    Dim Sqlconn As New SqlClient.SqlConnection(GetAccountSqlConnString)
    ''' <summary>
    ''' Finds the first row, searching from handle 0, whose ColumnName cell equals SearchText,
    ''' focuses that row and returns its handle. On an exception the message is shown and the handle
    ''' found so far is returned, which is 0 if the search itself failed.
    ''' </summary>
    Private Function FindGridRow(ByVal GridCtr As DevExpress.XtraGrid.GridControl, ByVal GridViewCtr As DevExpress.XtraGrid.Views.Grid.GridView, ByVal ColumnName As String, ByVal SearchText As String) As Integer
        Dim iRowIndex As Integer
        Dim objView As DevExpress.XtraGrid.Views.Base.ColumnView = CType(GridCtr.MainView, DevExpress.XtraGrid.Views.Base.ColumnView)
        iRowIndex = 0
        Try
            Dim Column As DevExpress.XtraGrid.Columns.GridColumn
            Column = objView.Columns(ColumnName)

            iRowIndex = objView.LocateByValue(0, Column, SearchText)
            GridViewCtr.FocusedRowHandle = iRowIndex

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Return iRowIndex
    End Function

    Private Sub ClearControl()
        DataSet1.Clear()
    End Sub

    ''' <summary>
    ''' Reloads the group lookup with the groups of the current asset type, so it must run after
    ''' CboAssetType1 has a type.
    ''' </summary>
    Private Sub BindAssetGroup()
        Try
            Dim Dr As DataRow
            Dim da As New SqlClient.SqlDataAdapter
            da.SelectCommand = Sqlconn.CreateCommand
            da.SelectCommand.CommandText = "select asset_group, asset_group_desc from AS_ASSET_GROUP " & _
                                           "where ASSET_TYPE = @ASSET_TYPE"
            da.SelectCommand.Parameters.AddWithValue("@ASSET_TYPE", CboAssetType1.AssetType)

            Dim dt As New DataTable
            da.Fill(dt)

            ' The extra first row has an empty asset_group. When it is selected,
            ' LueAssetGroup.Text is empty, so LoadTable's "@ASSET_GROUP = ''" test lets every
            ' group through.
            Dr = dt.NewRow
            Dr("asset_group") = ""
            Dr("asset_group_desc") = "ทั้งหมด"
            dt.Rows.InsertAt(Dr, 0)

            LueAssetGroup.Properties.DataSource = dt
            ' Columns(0) and Columns(1) must already exist on the lookup. Otherwise the exception
            ' ends in the message box.
            LueAssetGroup.Properties.Columns(0).FieldName = "asset_group"
            LueAssetGroup.Properties.Columns(1).FieldName = "asset_group_desc"
            LueAssetGroup.Properties.DisplayMember = "asset_group"
            LueAssetGroup.Properties.ValueMember = "asset_group"
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Fills ResDepartment with every department plus a first row whose id and name are empty, so
    ''' an item can be given an empty department id.
    ''' </summary>
    Private Sub BindDepartment()
        Try
            Dim Dr As DataRow
            Dim da As New SqlClient.SqlDataAdapter
            da.SelectCommand = Sqlconn.CreateCommand
            da.SelectCommand.CommandText = "select department_id, department_name from AS_ASSET_DEPARTMENT"

            Dim dt As New DataTable
            da.Fill(dt)

            Dr = dt.NewRow
            Dr("department_id") = ""
            Dr("department_name") = ""
            dt.Rows.InsertAt(Dr, 0)

            ResDepartment.DataSource = dt
            ResDepartment.Columns(0).FieldName = "department_id"
            ResDepartment.Columns(1).FieldName = "department_name"
            ResDepartment.DisplayMember = "department_id"
            ResDepartment.ValueMember = "department_id"
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub LoadTable()
        Try
            Dim Da As New SqlClient.SqlDataAdapter
            Da.SelectCommand = Sqlconn.CreateCommand
            ' Dates come back as text in SQL Server style 103 (dd/mm/yyyy), and a null LIFE
            ' becomes 0. The NOT IN filter hides any asset that has a transfer row with status
            ' TRANSFERING.
            Da.SelectCommand.CommandText = " SELECT CONVERT(VARCHAR(20),AI.BUY_DATE,103) BUY_DATE" & _
                                           ", CONVERT(VARCHAR(20),AI.EXPIRE_DATE,103) EXPIRE_DATE  " & vbTab & _
                                           ", CONVERT(VARCHAR(20),AI.BEGIN_DATE,103) BEGIN_DATE" & _
                                           ", CONVERT(VARCHAR(20),AI.END_DATE,103) END_DATE  " & vbTab & _
                                           ", CONVERT(VARCHAR(20),AI.TRANS_DATE,103) TRANS_DATE" & _
                                           ", AI.ASSET_CODE, AI.ASSET_GROUP, AI.ASSET_TYPE, AI.AC_CODE  " & vbTab & _
                                           ", (SELECT AG.ASSET_GROUP_DESC FROM AS_ASSET_GROUP AG " & _
                                           "WHERE AG.ASSET_GROUP = AI.ASSET_GROUP AND AG.ASSET_TYPE = AI.ASSET_TYPE) [ASSET_GROUP_DESC] " & _
                                           "   , AI.DESCRIPTION, AI.DEPARTMENT_ID  " & vbTab & _
                                           ", AI.PURCHASE_CODE,AI.MODEL,AI.QTY,AI.PRICE,AI.REF,isnull(AI.LIFE,0) LIFE" & _
                                           ", AI.RATE,AI.REMARK, AI.CANCEL_FLAG, AI.REPORT_DP_FLAG " & _
                                           " " & vbTab & ", AI.LOCATION_ID, L.LOCATION_NAME LOCATION, AI.DESTROY_FLAG, AI.DEPRE_FLAG, AI.DESTROY_NO " & _
                                           " " & vbTab & ", AI.EXT_BR_FLAG " & _
                                           " " & vbTab & ", AI.EMP_CODE, E.PNAME EMP_NAME, AI.USER_ID, AI.UPDATE_DATE " & _
                                           " FROM AS_ASSET_ITEM AI LEFT JOIN AS_ASSET_GROUP AG ON AI.ASSET_GROUP = AG.ASSET_GROUP " & _
                                           "AND AI.ASSET_TYPE = AG.ASSET_TYPE LEFT JOIN CS_EMPLOYEE E ON AI.EMP_CODE = E.PCODE " & _
                                           "LEFT JOIN AS_ASSET_LOCATION L ON AI.LOCATION_ID = L.LOCATION_ID " & _
                                           " WHERE AI.ASSET_TYPE = @ASSET_TYPE " & _
                                           "   AND (AI.ASSET_GROUP = @ASSET_GROUP or @ASSET_GROUP = '') " & _
                                           "   AND AI.ASSET_CODE not in (select ASSET_CODE from AS_ASSET_TRANSFER where STATUS = 'TRANSFERING') " & _
                                           " ORDER BY AI.ASSET_GROUP, AI.ASSET_CODE, AI.AC_CODE ASC "
            Da.SelectCommand.Parameters.AddWithValue("@ASSET_TYPE", CboAssetType1.AssetType)
            ' The group's Text is passed rather than its EditValue. DisplayMember and ValueMember
            ' are both asset_group, so the text is the group code.
            Da.SelectCommand.Parameters.AddWithValue("@ASSET_GROUP", LueAssetGroup.Text)

            ' Clearing first stops repeated reloads from piling up duplicate rows. It also throws
            ' away any department edits that were not saved.
            DataTable1.Clear()
            Da.Fill(DataTable1)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Turns the main menu entry back on so the form can be opened again.
    ''' </summary>
    Private Sub SP001_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MainMenu.mnuSP001.Enabled = True
    End Sub

    ''' <summary>
    ''' The order matters. The type control is initialised before anything reads AssetType, and
    ''' groups are bound before LoadTable reads LueAssetGroup.Text.
    ''' </summary>
    Private Sub SP001_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CboAssetType1.InitControl()
        ClearControl()
        BindAssetGroup()
        BindDepartment()
        LoadTable()

    End Sub

    ''' <summary>
    ''' Groups are rebound for the new type before the items are reloaded.
    ''' </summary>
    Private Sub CboAssetType1_SelectedIndexChanged(ByVal AssetType As String) Handles CboAssetType1.SelectedIndexChanged
        BindAssetGroup()
        LoadTable()
    End Sub

    Private Sub LueAssetGroup_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LueAssetGroup.EditValueChanged
        LoadTable()
    End Sub

    ''' <summary>
    ''' Sends the department of each edited row to AS_ASSET_ITEM inside one transaction, stamping it
    ''' with LoginUser and the server time.
    ''' </summary>
    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        Dim Comm As SqlClient.SqlCommand
        Dim Trans As SqlClient.SqlTransaction

        Try
            Sqlconn.Open()
            Trans = Sqlconn.BeginTransaction
            Comm = Sqlconn.CreateCommand
            Comm.Transaction = Trans

            Comm.CommandText = " UPDATE AS_ASSET_ITEM " & _
                               " SET DEPARTMENT_ID = @DEPARTMENT_ID " & _
                               "   , USER_ID = @USER_ID " & _
                               "   , UPDATE_DATE = GETDATE() " & _
                               " WHERE ASSET_CODE = @ASSET_CODE "
            ' The parameters are created once, and only their values change for each row.
            Comm.Parameters.Add("@ASSET_CODE", SqlDbType.VarChar, 255)
            Comm.Parameters.Add("@DEPARTMENT_ID", SqlDbType.VarChar, 255)
            Comm.Parameters.AddWithValue("@USER_ID", LoginUser)

            For Each row As DataRow In DataTable1.Rows
                ' Only Modified rows are sent, and only ASSET_CODE and DEPARTMENT_ID are taken
                ' from them. Added or deleted rows, and edits to other columns, are not written.
                If row.RowState = DataRowState.Modified Then
                    Comm.Parameters("@ASSET_CODE").Value = row("ASSET_CODE")
                    Comm.Parameters("@DEPARTMENT_ID").Value = row("DEPARTMENT_ID")
                    Comm.ExecuteNonQuery()
                End If
            Next

            ' AcceptChanges runs only after Commit, which marks the rows Unchanged so they are not
            ' sent again. If any step throws, it is skipped and the rows stay Modified.
            Trans.Commit()
            DataTable1.AcceptChanges()
            MsgBox("บันทึกข้อมูลเรียบร้อยแล้ว")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Closing in Finally leaves the shared connection closed for the adapters' next Fill,
            ' whether or not the save succeeded.
            Sqlconn.Close()
        End Try
    End Sub

End Class
