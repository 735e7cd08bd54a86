' Helpers for the asset form: loading images from database bytes, focusing a grid row by value,
' turning blank text into DBNull for SQL parameters, clearing inputs, filling the group and
' department lookups, and building the regex mask for asset codes. All queries share Sqlconn. The
' adapters open and close it themselves, while SetAssetCodeMask opens it and closes it in Finally.
' ClearControl empties the group lookup before SetAssetCodeMask, so the rebuilt mask accepts every
' group of the current asset type.
Imports DevExpress.Utils
Imports System.Data.SqlClient
Imports System.IO
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Mask
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Base

Partial Public Class DP001
    Inherits System.Windows.Forms.Form

#Region "Function"
    ''' <summary>
    ''' DataStream is late-bound and is expected to be a byte array. The MemoryStream is left open
    ''' because Image.FromStream needs its stream for as long as the image is used.
    ''' </summary>
    Private Function ImageFromStream(ByVal DataStream As Object) As Image
        If DataStream Is DBNull.Value Then Return Nothing
        Dim ms As New IO.MemoryStream(DataStream, 0, DataStream.Length)
        Return Image.FromStream(ms)
    End Function
    Private Function FindGridRow(ByVal GridCtr As DevExpress.XtraGrid.GridControl, ByVal GridViewCtr As GridView, ByVal ColumnName As String, ByVal SearchText As String) As Integer
        Dim GridMainView As ColumnView = CType(GridCtr.MainView, ColumnView)
        Dim nRowHandle As Integer = 0
        Try
            Dim column As GridColumn = GridMainView.Columns(ColumnName)
            ' The search starts at row handle 0. If nothing matches, the returned handle is
            ' invalid, and it is still assigned to FocusedRowHandle and returned.
            nRowHandle = GridMainView.LocateByValue(0, column, SearchText)
            GridViewCtr.FocusedRowHandle = nRowHandle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' If an exception occurs, the handle held at that point is returned after the message is
        ' shown.
        Return nRowHandle
    End Function
    Private Function ParamText(ByVal t As String) As Object
        ' Empty or whitespace-only input becomes DBNull so the parameter is stored as NULL. Other
        ' input is trimmed, so "  AB " becomes "AB".
        If t.Trim = "" Then
            Return DBNull.Value
        Else
            Return t.Trim
        End If
    End Function
#End Region

#Region "Sub"
    Private Sub ClearInputBox()
        TbxACCode.Text = ""
        TbxAssetCode.Text = ""
        TbxDesc.Text = ""
        TbxModel.Text = ""
        ' Numeric editors are cleared through EditValue, and text editors through Text.
        TbxPrice.EditValue = Nothing
        TbxFirstUseDate.Text = ""
        TbxLife.EditValue = Nothing
        tbxRATE.EditValue = Nothing
        TbxExpireDate.Text = ""
        TbxAC_DEPRE.EditValue = Nothing
        TbxDEPRE_DATE.Text = ""
        TbxSTATUS.Text = ""
        TbxSTATUS_DESC.Text = ""
        CbxIsReportDisplay.Checked = False
        ImgAsset.Image = Nothing
    End Sub
    Private Sub ClearControl()
        LueAssetGroup.EditValue = Nothing
        LueDepartCode.EditValue = Nothing
        ClearInputBox()
        ImgAsset.Image = Nothing
        SetAssetCodeMask()
        ' The dataset is cleared before LoadTable refills it, so old rows are not kept.
        DataSet1.Clear()
        LoadTable()
        getDepreYear()
    End Sub
    Private Sub BindAssetGroup()
        Try
            Dim RowDef As DataRow
            Dim sda As New SqlDataAdapter
            Dim dtb As DataTable
            sda.SelectCommand = Sqlconn.CreateCommand
            ' The group list is limited to the asset type currently chosen in CboAssetType1.
            sda.SelectCommand.CommandText = "select asset_group, asset_group_desc from AS_ASSET_GROUP where ASSET_TYPE = @ASSET_TYPE"
            sda.SelectCommand.Parameters.AddWithValue("@ASSET_TYPE", CboAssetType1.AssetType)
            dtb = New DataTable
            sda.Fill(dtb)
            ' This row with an empty code is inserted at index 0. Choosing it leaves an empty
            ' group text, which SetAssetCodeMask reads as all groups.
            RowDef = dtb.NewRow
            RowDef("asset_group") = ""
            RowDef("asset_group_desc") = "ทั้งหมด"
            dtb.Rows.InsertAt(RowDef, 0)
            LueAssetGroup.Properties.DataSource = dtb
            ' This assumes the lookup already has at least two columns defined.
            LueAssetGroup.Properties.Columns.Item(0).FieldName = "asset_group"
            LueAssetGroup.Properties.Columns.Item(1).FieldName = "asset_group_desc"
            LueAssetGroup.Properties.DisplayMember = "asset_group"
            LueAssetGroup.Properties.ValueMember = "asset_group"
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub BindDepartment()
        Try
            Dim RowDef As DataRow
            Dim sda As New SqlDataAdapter
            Dim dtb As DataTable
            sda.SelectCommand = Sqlconn.CreateCommand
            sda.SelectCommand.CommandText = "select department_id, department_name from AS_ASSET_DEPARTMENT"
            dtb = New DataTable
            sda.Fill(dtb)
            ' This empty-code row at index 0 stands for every department.
            RowDef = dtb.NewRow
            RowDef("department_id") = ""
            RowDef("department_name") = "ทั้งหมด"
            dtb.Rows.InsertAt(RowDef, 0)
            LueDepartCode.Properties.DataSource = dtb
            LueDepartCode.Properties.Columns.Item(0).FieldName = "department_id"
            LueDepartCode.Properties.Columns.Item(1).FieldName = "department_name"
            LueDepartCode.Properties.DisplayMember = "department_id"
            LueDepartCode.Properties.ValueMember = "department_id"
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    Private Sub SetAssetCodeMask()
        Dim asset_group As String = LueAssetGroup.Text
        ' When no group is selected, every group code of the asset type is joined with "|". For
        ' example, A and B give "A|B|", and the last pipe is then removed to give "A|B".
        If asset_group = "" Then
            Try
                Sqlconn.Open()
                Dim sql As SqlCommand
                Dim r As SqlDataReader
                sql = Sqlconn.CreateCommand
                sql.CommandText = "select ASSET_GROUP from AS_ASSET_GROUP where ASSET_TYPE = @ASSET_TYPE order by ASSET_GROUP"
                sql.Parameters.AddWithValue("@ASSET_TYPE", CboAssetType1.AssetType)
                r = sql.ExecuteReader
                While r.Read
                    asset_group = asset_group & r("ASSET_GROUP")
                    asset_group = asset_group & "|"
                End While
                If asset_group <> "" Then
                    asset_group = asset_group.Remove(asset_group.Length - 1, 1)
                End If
                r.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                Sqlconn.Close()
            End Try
        End If

        Dim BranchCode As String = GlobalFunction.GetBranchCode()
        Dim AssetType As String = CboAssetType1.AssetType

        TbxAssetCode.Properties.Mask.MaskType = MaskType.RegEx
        ' If no group code was found, the previous EditMask stays. Otherwise, with branch "01" and
        ' type "X", the mask is "01X(A|B)-(\d\d\d\d)".
        If asset_group <> "" Then
            TbxAssetCode.Properties.Mask.EditMask = BranchCode & AssetType & "(" & asset_group & ")-(\d\d\d\d)"
        End If
    End Sub

#End Region

End Class
