' Drives an asset search form backed by SQL Server. On load it fills the asset-group and
' department lookups, each with an extra empty-key row at the top. Search runs the
' GET_ASSET_ALL_BRANCH procedure with filters from the controls and fills DataTable1. Export and
' Print both work from GridView1, and Print copies only the rows the grid currently shows.
' Changing the asset type reloads the groups and clears the results.
Imports System.Data.SqlClient

Public Class ASR03

    ''' <summary>
    ''' All three queries build their commands on this one connection, and SqlDataAdapter.Fill opens
    ''' and closes it when it is closed.
    ''' </summary>
    Private Sqlconn As New SqlConnection(GetAccountSqlConnString)

    Private Sub BindAssetGroup()

        Try
            Dim _da As SqlDataAdapter
            _da = New SqlDataAdapter()
            _da.SelectCommand = Sqlconn.CreateCommand()
            _da.SelectCommand.CommandText = "select asset_group, asset_group_desc from AS_ASSET_GROUP where ASSET_TYPE = @ASSET_TYPE"
            ' The type code is the combo index plus one, so the first item gives "1", and no
            ' selection (-1) gives "0". The combo items must stay in code order.
            _da.SelectCommand.Parameters.AddWithValue("@ASSET_TYPE", (CboAssetType.SelectedIndex + 1).ToString)

            Dim _dt As New DataTable
            _da.Fill(_dt)

            Dim _dr As DataRow
            ' An extra row with an empty key goes first. Picking it leaves the editor text empty,
            ' and that empty text becomes @ASSET_GROUP in BtnSearch_Click.
            _dr = _dt.NewRow
            _dr("asset_group") = ""
            _dr("asset_group_desc") = "ทั้งหมด"
            _dt.Rows.InsertAt(_dr, 0)

            LueAssetGroup.Properties.DataSource = _dt

            ' Field names are set by position, so the lookup needs at least two predefined
            ' columns. Otherwise the index error is shown by the Catch.
            LueAssetGroup.Properties.Columns(0).FieldName = "asset_group"
            LueAssetGroup.Properties.Columns(1).FieldName = "asset_group_desc"

            ' The key is also the display member, so the editor's Text holds the group code that
            ' the search sends.
            LueAssetGroup.Properties.DisplayMember = "asset_group"
            LueAssetGroup.Properties.ValueMember = "asset_group"
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    Private Sub BindDepartment()

        Try
            Dim _da As SqlDataAdapter
            _da = New SqlDataAdapter
            _da.SelectCommand = Sqlconn.CreateCommand
            _da.SelectCommand.CommandText = "select department_id, department_name from AS_ASSET_DEPARTMENT"
            Dim _dt As New DataTable
            _da.Fill(_dt)

            Dim _dr As DataRow
            ' This is the same empty-key first row as in BindAssetGroup; picking it makes
            ' @DEPARTMENT_CODE empty.
            _dr = _dt.NewRow
            _dr("department_id") = ""
            _dr("department_name") = "ทั้งหมด"
            _dt.Rows.InsertAt(_dr, 0)

            LueDepartCode.Properties.DataSource = _dt

            LueDepartCode.Properties.Columns(0).FieldName = "department_id"
            LueDepartCode.Properties.Columns(1).FieldName = "department_name"

            LueDepartCode.Properties.DisplayMember = "department_id"
            LueDepartCode.Properties.ValueMember = "department_id"

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    Private Sub ASR03_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MainMenu.mnuASR03.Enabled = True
    End Sub

    Private Sub ASR03_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' BindAssetGroup reads CboAssetType.SelectedIndex, so the groups match whatever type is
        ' selected when the form loads.
        Call BindAssetGroup()
        Call BindDepartment()
    End Sub

    Private Sub BtnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSearch.Click
        Try
            Dim _da As New SqlDataAdapter
            _da.SelectCommand = Sqlconn.CreateCommand
            _da.SelectCommand.CommandType = CommandType.StoredProcedure
            _da.SelectCommand.CommandText = "[GET_ASSET_ALL_BRANCH]"

            ' The same index-plus-one type code as BindAssetGroup, but here it is passed through
            ' GlobalFunction.ParamText.
            _da.SelectCommand.Parameters.AddWithValue("@ASSET_TYPE", GlobalFunction.ParamText((CboAssetType.SelectedIndex + 1).ToString))
            _da.SelectCommand.Parameters.AddWithValue("@ASSET_GROUP", LueAssetGroup.Text)
            _da.SelectCommand.Parameters.AddWithValue("@DEPARTMENT_CODE", LueDepartCode.Text)
            _da.SelectCommand.Parameters.AddWithValue("@AC_CODE_FROM", TbxACCodeFrom.Text.Trim)
            _da.SelectCommand.Parameters.AddWithValue("@AC_CODE_TO", TbxACCodeTo.Text.Trim)
            _da.SelectCommand.Parameters.AddWithValue("@ASSET_CODE", TbxAssetCode.Text.Trim)
            ' Empty date boxes still go through ThDate2DBDate, so the procedure gets whatever that
            ' returns for an empty string.
            _da.SelectCommand.Parameters.AddWithValue("@BDATE", ThDate2DBDate(TbxBuyDateFrom.Text.Trim))
            _da.SelectCommand.Parameters.AddWithValue("@EDATE", ThDate2DBDate(TbxBuyDateTo.Text.Trim))
            ' Checked sends "*"; unchecked sends an empty string.
            _da.SelectCommand.Parameters.AddWithValue("@DESTROY_FLAG", IIf(ChkDestroyed.Checked, "*", ""))
            _da.SelectCommand.Parameters.AddWithValue("@EMP_CODE", TbxEmpName.Text.Trim)

            ' Clearing first makes the results replace the last search instead of being added to
            ' them.
            Me.DataSet1.Clear()
            _da.Fill(Me.DataTable1)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub BtnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExport.Click
        ' Nothing is written unless the dialog returns OK.
        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
            Try
                GridView1.ExportToXls(SaveFileDialog1.FileName)
                MsgBox("บันทึกข้อมูลเรียบร้อยแล้ว")
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Dim Rpt As New ASR03_Report

        Rpt.LblDate.Text = THDateNow()
        Rpt.LblTime.Text = Date.Now.ToString("HH:mm:ss")
        Rpt.LblDestroyed.Text = IIf(ChkDestroyed.Checked, "(เฉพาะทรัพย์สินที่ถูกทำลาย)", "(สถานะทรัพย์สินทั้งหมด)")

        ' The four branches cover both dates empty, only the start date, only the end date, and
        ' both. The tests use the untrimmed text.
        If TbxBuyDateFrom.Text = "" And TbxBuyDateTo.Text = "" Then
            Rpt.LblDateRange.Text = "วันที่ซื้อ : ทุกช่วงระยะเวลา"
        ElseIf TbxBuyDateFrom.Text <> "" And TbxBuyDateTo.Text = "" Then
            Rpt.LblDateRange.Text = "วันที่ซื้อ : ตั้งแต่วันที่ " & TbxBuyDateFrom.Text.Trim & " เป็นต้นไป"
        ElseIf TbxBuyDateFrom.Text = "" And TbxBuyDateTo.Text <> "" Then
            Rpt.LblDateRange.Text = "วันที่ซื้อ : ตั้งแต่เริ่มต้นจนถึงวันที่ " & TbxBuyDateTo.Text.Trim
        Else
            Rpt.LblDateRange.Text = "วันที่ซื้อ : ตั้งแต่วันที่ " & TbxBuyDateFrom.Text.Trim & " จนถึงวันที่ " & TbxBuyDateTo.Text.Trim
        End If
        ' Clone copies the columns but no rows. The loop then maps each visible grid row to its
        ' source row, so the report keeps the grid's sort and filter.
        Rpt.DataSet1.Tables.Add(DataTable1.Clone)
        For i As Integer = 0 To GridView1.RowCount - 1
            Rpt.DataSet1.Tables(0).ImportRow(DataTable1.Rows(GridView1.GetDataSourceRowIndex(i)))
        Next
        Rpt.ShowPreviewDialog()
    End Sub

    Private Sub CboAssetType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CboAssetType.SelectedIndexChanged
        Call BindAssetGroup()
        ' Old results belong to the previous type, so they are cleared along with the group
        ' reload.
        DataTable1.Clear()
    End Sub
End Class
