' Maintains the AS_ASSET_GROUP rows of one asset type in a grid, with an optional photo for each
' row. LoadTable fills the shared DataTable1 for the type chosen in CboAssetType1, and runs on
' form load and whenever that type changes. Grid edits and image box events change DataTable1 in
' memory only. Nothing reaches the database until BtnSave_Click sends every pending insert, update
' and delete through one SqlDataAdapter.
Imports System.Data.SqlClient

Public Class AS001
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Every adapter uses this one connection without opening it, because SqlDataAdapter.Fill and
    ''' Update open a closed connection for the call and close it again.
    ''' </summary>
    Dim Sqlconn As New SqlClient.SqlConnection(GetAccountSqlConnString)

    Private Sub LoadTable()
        Try
            Dim da As New SqlClient.SqlDataAdapter
            da.SelectCommand = Sqlconn.CreateCommand
            ' Only the selected asset type is queried, so the grid holds one type's groups at a
            ' time; ASSET_TYPE is not selected, and the save supplies it from the combo instead.
            da.SelectCommand.CommandText = " select ASSET_GROUP, ASSET_GROUP_DESC, MODEL, PURCHASE_CODE, PHOTO_ASSET, [USER_ID], UPDATE_DATE " & _
                                           " from AS_ASSET_GROUP " & _
                                           " where ASSET_TYPE = @ASSET_TYPE "
            da.SelectCommand.Parameters.AddWithValue("@ASSET_TYPE", CboAssetType1.AssetType)
            ' Fill appends to existing rows, so clearing first keeps a reload from duplicating
            ' them. It also drops unsaved edits, and the photo is blanked because its row is gone.
            DataTable1.Clear()
            ImageBox1.Image = Nothing
            da.Fill(DataTable1)
        Catch ex As Exception
            ' Errors are shown and swallowed, which leaves the grid empty after a failed query.
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub AS001_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Re-enables the main menu entry for this form once it closes.
        MainMenu.mnuAS001.Enabled = True
    End Sub


    Private Sub AS001_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Must run before LoadTable, because the query reads CboAssetType1.AssetType.
        CboAssetType1.InitControl()
        ImageBox1.LimitImageSize = New Size(800, 600)
        ImageBox1.ImageFormat = System.Drawing.Imaging.ImageFormat.Jpeg

        ' The built pattern is (\p{Lu}|\d){8}, so a group must be exactly eight uppercase letters
        ' or digits: "AB12CD34" passes, while "ab12cd34" and "AB12" fail.
        ResAssetGroup.Mask.EditMask = "(\p{Lu}|\d){" & (8).ToString() & "}"
        LoadTable()

    End Sub

    Private Sub GridView1_FocusedRowChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        ' Skips an empty table and the focused handle -999999, where there is no photo cell to
        ' read.
        If (DataTable1.Rows.Count > 0) And (GridView1.FocusedRowHandle <> -999999) Then
            ImageBox1.LoadImageFromStream(GridView1.GetFocusedRowCellValue("PHOTO_ASSET"))
        End If
    End Sub


    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        Try

            Dim da As New SqlClient.SqlDataAdapter

            da.UpdateCommand = Sqlconn.CreateCommand
            ' ASSET_GROUP is editable yet forms the row key with ASSET_TYPE, so the new value goes
            ' in the set clause and the original value locates the row.
            da.UpdateCommand.CommandText = " update AS_ASSET_GROUP " & _
                                           "   set ASSET_GROUP = @p_ASSET_GROUP " & _
                                           " 	, ASSET_GROUP_DESC = @p_ASSET_GROUP_DESC " & _
                                           "   , MODEL = @p_MODEL " & _
                                           "   , PURCHASE_CODE = @p_PURCHASE_CODE " & _
                                           " 	, PHOTO_ASSET = @p_PHOTO_ASSET " & _
                                           " 	, [USER_ID] = @p_USER_ID " & _
                                           " 	, UPDATE_DATE = GETDATE() " & _
                                           " where ASSET_TYPE = @p_ASSET_TYPE " & _
                                           "   and ASSET_GROUP = @p_ORI_ASSET_GROUP "
            ' Type and user are bound once as fixed values, so every row in this save gets the
            ' currently selected type and the same user; UPDATE_DATE comes from the server through
            ' GETDATE().
            da.UpdateCommand.Parameters.AddWithValue("@p_ASSET_TYPE", CboAssetType1.AssetType)
            da.UpdateCommand.Parameters.AddWithValue("@p_USER_ID", LoginUser)
            da.UpdateCommand.Parameters.Add("@p_ASSET_GROUP", SqlDbType.VarChar, 50)
            da.UpdateCommand.Parameters.Add("@p_ORI_ASSET_GROUP", SqlDbType.VarChar, 50)
            da.UpdateCommand.Parameters.Add("@p_ASSET_GROUP_DESC", SqlDbType.VarChar, 50)
            da.UpdateCommand.Parameters.Add("@p_MODEL", SqlDbType.VarChar, 50)
            da.UpdateCommand.Parameters.Add("@p_PURCHASE_CODE", SqlDbType.VarChar, 50)
            da.UpdateCommand.Parameters.Add("@p_PHOTO_ASSET", SqlDbType.Image)
            ' Example: renaming "AB000001" to "AB000002" binds @p_ASSET_GROUP to the current
            ' "AB000002" and @p_ORI_ASSET_GROUP to the original "AB000001", so the where clause
            ' still finds the stored row.
            da.UpdateCommand.Parameters("@p_ASSET_GROUP").SourceColumn = "ASSET_GROUP"
            da.UpdateCommand.Parameters("@p_ASSET_GROUP").SourceVersion = DataRowVersion.Current
            da.UpdateCommand.Parameters("@p_ORI_ASSET_GROUP").SourceColumn = "ASSET_GROUP"
            da.UpdateCommand.Parameters("@p_ORI_ASSET_GROUP").SourceVersion = DataRowVersion.Original
            da.UpdateCommand.Parameters("@p_ASSET_GROUP_DESC").SourceColumn = "ASSET_GROUP_DESC"
            da.UpdateCommand.Parameters("@p_MODEL").SourceColumn = "MODEL"
            da.UpdateCommand.Parameters("@p_PURCHASE_CODE").SourceColumn = "PURCHASE_CODE"
            da.UpdateCommand.Parameters("@p_PHOTO_ASSET").SourceColumn = "PHOTO_ASSET"

            da.InsertCommand = Sqlconn.CreateCommand
            da.InsertCommand.CommandText = " insert into AS_ASSET_GROUP (ASSET_GROUP, ASSET_GROUP_DESC, MODEL, PURCHASE_CODE, ASSET_TYPE, [USER_ID], UPDATE_DATE, PHOTO_ASSET) " & _
                                           " values (@p_ASSET_GROUP, @p_ASSET_GROUP_DESC, @p_MODEL, @p_PURCHASE_CODE, @p_ASSET_TYPE, @p_USER_ID, GETDATE(), @p_PHOTO_ASSET) "
            da.InsertCommand.Parameters.AddWithValue("@p_ASSET_TYPE", CboAssetType1.AssetType)
            da.InsertCommand.Parameters.AddWithValue("@p_USER_ID", LoginUser)
            da.InsertCommand.Parameters.Add("@p_ASSET_GROUP", SqlDbType.VarChar, 50)
            da.InsertCommand.Parameters.Add("@p_ASSET_GROUP_DESC", SqlDbType.VarChar, 50)
            da.InsertCommand.Parameters.Add("@p_MODEL", SqlDbType.VarChar, 50)
            da.InsertCommand.Parameters.Add("@p_PURCHASE_CODE", SqlDbType.VarChar, 50)
            da.InsertCommand.Parameters.Add("@p_PHOTO_ASSET", SqlDbType.Image)
            da.InsertCommand.Parameters("@p_ASSET_GROUP").SourceColumn = "ASSET_GROUP"
            da.InsertCommand.Parameters("@p_ASSET_GROUP_DESC").SourceColumn = "ASSET_GROUP_DESC"
            da.InsertCommand.Parameters("@p_MODEL").SourceColumn = "MODEL"
            da.InsertCommand.Parameters("@p_PURCHASE_CODE").SourceColumn = "PURCHASE_CODE"
            da.InsertCommand.Parameters("@p_PHOTO_ASSET").SourceColumn = "PHOTO_ASSET"

            da.DeleteCommand = Sqlconn.CreateCommand
            da.DeleteCommand.CommandText = "delete AS_ASSET_GROUP where ASSET_TYPE = @p_ASSET_TYPE and ASSET_GROUP = @p_ASSET_GROUP"
            da.DeleteCommand.Parameters.AddWithValue("@p_ASSET_TYPE", CboAssetType1.AssetType)
            da.DeleteCommand.Parameters.Add("@p_ASSET_GROUP", SqlDbType.VarChar, 50)
            da.DeleteCommand.Parameters("@p_ASSET_GROUP").SourceColumn = "ASSET_GROUP"


            ' Update picks the insert, update or delete command per row from its RowState. A
            ' failing row raises into the catch, and rows sent before it stay saved because no
            ' transaction wraps them.
            da.Update(DataTable1)
            DataTable1.AcceptChanges()

            ' Reached only after every change was sent without error.
            MsgBox("บันทึกข้อมูลเรียบร้อยแล้ว")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub GridView1_ValidateRow(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.ValidateRowEventArgs) Handles GridView1.ValidateRow
        Dim View As DataRowView = CType(e.Row, DataRowView)
        ' DBNull.ToString gives an empty string, so both a null and an empty group are rejected
        ' and the grid keeps focus on the row.
        If View.Row("ASSET_GROUP").ToString = "" Then
            e.ErrorText = "กลุ่มทรัพย์สิน ห้ามเป็นค่าว่าง "
            e.Valid = False
        End If
    End Sub

    Private Sub CboAssetType1_SelectedIndexChanged(ByVal AssetType As String) Handles CboAssetType1.SelectedIndexChanged
        ' Each type change reloads the grid and discards unsaved edits.
        LoadTable()
    End Sub

    Private Sub ImageBox1_AfterOpenImage() Handles ImageBox1.AfterOpenImage
        If GridView1.FocusedRowHandle <> -999999 Then
            ' The data row is taken from the view handle because sorting in the grid changes
            ' handle order.
            GridView1.GetDataRow(GridView1.FocusedRowHandle).Item("PHOTO_ASSET") = ImageBox1.GetImageStream
        End If

    End Sub

    Private Sub ImageBox1_OnClearImage() Handles ImageBox1.OnClearImage
        If GridView1.FocusedRowHandle <> -999999 Then
            ' Setting DBNull marks the row modified, so the next save writes a null photo.
            GridView1.GetDataRow(GridView1.FocusedRowHandle).Item("PHOTO_ASSET") = DBNull.Value
        End If
    End Sub


End Class
