' Form for looking up asset groups. On load it fills the asset-type dropdown from AS_ASSET_TYPE,
' and the search button queries AS_ASSET_GROUP with the chosen type and text filters, putting the
' matches into DataTable1. Both handlers share one connection field: load opens and closes it
' itself, and Fill opens and closes it when it finds it closed.
Imports System.Data.SqlClient

Public Class SearchAssetGroup

    Dim Sqlconn As New SqlConnection(GetAccountSqlConnString)

    Private Sub SearchAssetGroup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Sqlconn.Open()

            Dim frmcmd As SqlCommand = Sqlconn.CreateCommand

            frmcmd.CommandText = "select ASSET_TYPE from AS_ASSET_TYPE order by ASSET_TYPE"
            Dim TypeRtn As SqlDataReader = frmcmd.ExecuteReader

            CboAssetType.Properties.Items.Clear()
            While TypeRtn.Read

                CboAssetType.Properties.Items.Add(TypeRtn("ASSET_TYPE").ToString)

            End While

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Closing here, even after an error, leaves the connection closed so the later Fill
            ' can open it again.
            Sqlconn.Close()
        End Try

        Me.DataSet1.Clear()
    End Sub

    Private Sub BtnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSearch.Click
        Try

            Dim SearchData As New SqlDataAdapter

            SearchData.SelectCommand = Sqlconn.CreateCommand

            ' An empty @TYPE turns off the type filter. Empty text fields become '%%', which
            ' matches any non-null value. A group of "PC" matches "LAPTOP-PC1". A row with NULL in
            ' a filtered column is never returned.
            SearchData.SelectCommand.CommandText = " select ASSET_GROUP, ASSET_GROUP_DESC, ASSET_TYPE, MODEL, PURCHASE_CODE " & _
                                                   " from AS_ASSET_GROUP " & _
                                                   " where (ASSET_TYPE = @TYPE or @TYPE = '') " & _
                                                   "   and (ASSET_GROUP like '%'+@GROUP+'%') " & _
                                                   "   and (ASSET_GROUP_DESC like '%'+@DESC+'%') " & _
                                                   "   and (MODEL like '%'+@MODEL+'%') " & _
                                                   "   and (PURCHASE_CODE like '%'+@PURCHASE_CODE+'%') "

            SearchData.SelectCommand.Parameters.AddWithValue("@TYPE", CboAssetType.EditValue)
            SearchData.SelectCommand.Parameters.AddWithValue("@GROUP", TbxAssetGroup.Text.Trim)
            SearchData.SelectCommand.Parameters.AddWithValue("@DESC", TbxAssetGroupDesc.Text.Trim)
            SearchData.SelectCommand.Parameters.AddWithValue("@MODEL", TbxModel.Text.Trim)
            SearchData.SelectCommand.Parameters.AddWithValue("@PURCHASE_CODE", TbxPurchaseCode.Text.Trim)


            ' Clearing first makes each search replace the earlier rows instead of adding to them.
            Me.DataTable1.Clear()

            SearchData.Fill(Me.DataTable1)


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
End Class
