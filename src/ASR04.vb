' Lists the asset items of one asset type in a grid, filtered by asset group, department and a
' depreciation-flag choice, and prints or exports the rows the user selects. On load, the asset
' type control is set up, and the group and department lookups are filled from the database with
' an "All" row at the top. LoadTable then fills DataTable1. Every filter change calls LoadTable
' again, and a change of asset type rebuilds the group list first. Printing copies the selected
' rows into a new table for an AssetLabel report, and exporting copies them into DataTable2 and
' writes GridView1 to an XLS file.
Imports System.Data.SqlClient
Public Class ASR04

    ''' <summary>
    ''' Every query on the form shares this one connection. Fill opens it when it is closed and
    ''' closes it again afterwards, so no method opens it itself.
    ''' </summary>
    Dim Sqlconn As New SqlConnection(GetAccountSqlConnString)


    Private Sub ClearControl()
        ' Empties every table in DataSet1 before Load fills anything.
        DataSet1.Clear()
    End Sub

    ''' <summary>
    ''' Fills the group lookup with the groups of the chosen asset type, so it must run after
    ''' CboAssetType1 holds a type.
    ''' </summary>
    Private Sub BindAssetGroup()
        Try
            Dim Dr As DataRow
            Dim Sqladp As New SqlDataAdapter
            Dim Dt As New DataTable
            Sqladp.SelectCommand = Me.Sqlconn.CreateCommand
            Sqladp.SelectCommand.CommandText = "select asset_group, asset_group_desc from AS_ASSET_GROUP" & _
            " where ASSET_TYPE = @ASSET_TYPE"
            Sqladp.SelectCommand.Parameters.AddWithValue("@ASSET_TYPE", CboAssetType1.AssetType.ToString)
            Sqladp.Fill(Dt)
            ' An extra row with an empty code and the Thai caption for "All" goes first. Choosing
            ' it sends an empty code, which turns off the group filter in LoadTable.
            Dr = Dt.NewRow
            Dr.Item("asset_group") = ""
            Dr.Item("asset_group_desc") = "ทั้งหมด"
            Dt.Rows.InsertAt(Dr, 0)
            LueAssetGroup.Properties.DataSource = Dt
            LueAssetGroup.Properties.Columns(0).FieldName = "asset_group"
            LueAssetGroup.Properties.Columns(1).FieldName = "asset_group_desc"
            ' Display and value are both the code, so LueAssetGroup.Text is the group code that
            ' LoadTable sends as @ASSET_GROUP.
            LueAssetGroup.Properties.DisplayMember = "asset_group"
            LueAssetGroup.Properties.ValueMember = "asset_group"
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Follows the same pattern as BindAssetGroup, but lists every department and does not depend
    ''' on the asset type.
    ''' </summary>
    Private Sub BindDepartment()
        Try
            Dim Dr As DataRow
            Dim Sqladp As New SqlDataAdapter
            Dim Dt As New DataTable
            Sqladp.SelectCommand = Me.Sqlconn.CreateCommand
            Sqladp.SelectCommand.CommandText = "select department_id, department_name from AS_ASSET_DEPARTMENT"
            Sqladp.Fill(Dt)
            Dr = Dt.NewRow
            Dr.Item("department_id") = ""
            Dr.Item("department_name") = "ทั้งหมด"
            Dt.Rows.InsertAt(Dr, 0)
            LueDepartCode.Properties.DataSource = Dt
            LueDepartCode.Properties.Columns(0).FieldName = "department_id"
            LueDepartCode.Properties.Columns(1).FieldName = "department_name"
            ' As with the group lookup, Text yields the department id that LoadTable filters on.
            LueDepartCode.Properties.DisplayMember = "department_id"
            LueDepartCode.Properties.ValueMember = "department_id"
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub LoadTable()
        Try
            Dim Sqladp As New SqlDataAdapter
            Sqladp.SelectCommand = Me.Sqlconn.CreateCommand
            ' Style 103 turns each date into a dd/mm/yyyy string. An empty parameter makes its
            ' "or" branch true for every row; for example, @ASSET_GROUP = '' keeps all groups of
            ' the type. The flag test needs its IS NULL branch because DEPRE_FLAG = NULL is never
            ' true.
            Sqladp.SelectCommand.CommandText = " SELECT" & _
" CONVERT(VARCHAR(20),AI.BUY_DATE,103) BUY_DATE," & _
" CONVERT(VARCHAR(20),AI.EXPIRE_DATE,103) EXPIRE_DATE " & _
" , CONVERT(VARCHAR(20),AI.BEGIN_DATE,103) BEGIN_DATE," & _
" CONVERT(VARCHAR(20),AI.END_DATE,103) END_DATE " & _
" , CONVERT(VARCHAR(20),AI.TRANS_DATE,103) TRANS_DATE," & _
" AI.ASSET_CODE," & _
" AI.ASSET_CODE ASSET_CODE_BARCODE," & _
" AI.ASSET_GROUP," & _
" AI.ASSET_TYPE," & _
" AI.AC_CODE " & _
" , (SELECT AG.ASSET_GROUP_DESC FROM AS_ASSET_GROUP AG WHERE AG.ASSET_GROUP = AI.ASSET_GROUP AND AG.ASSET_TYPE = AI.ASSET_TYPE) [ASSET_GROUP_DESC]  " & _
" , AI.DESCRIPTION," & _
" AI.DEPARTMENT_ID " & _
" , AI.PURCHASE_CODE,AI.MODEL,AI.QTY,AI.PRICE,AI.REF,isnull(AI.LIFE,0) LIFE,AI.RATE,AI.REMARK," & _
" AI.CANCEL_FLAG, AI.REPORT_DP_FLAG " & _
" ,AI.LOCATION, AI.DESTROY_FLAG," & _
" AI.DEPRE_FLAG, AI.DESTROY_NO " & _
" , AI.EXT_BR_FLAG " & _
" , AI.EMP_CODE," & _
" E.PNAME EMP_NAME," & _
" AI.USER_ID," & _
" AI.UPDATE_DATE  " & _
"  , AD.DEPARTMENT_NAME" & _
"  , AI.LOCATION_ID" & _
"  FROM AS_ASSET_ITEM AI" & _
" LEFT JOIN AS_ASSET_GROUP AG ON AI.ASSET_GROUP = AG.ASSET_GROUP AND AI.ASSET_TYPE = AG.ASSET_TYPE" & _
" LEFT JOIN CS_EMPLOYEE E ON AI.EMP_CODE = E.PCODE" & _
" LEFT JOIN AS_ASSET_DEPARTMENT AD ON AI.DEPARTMENT_ID = AD.DEPARTMENT_ID " & _
" WHERE AI.ASSET_TYPE = @ASSET_TYPE  " & _
"  AND (AI.ASSET_GROUP = @ASSET_GROUP or @ASSET_GROUP = '')  " & _
"  AND (AI.DEPARTMENT_ID = @DEPART_CODE or @DEPART_CODE = '')  " & _
"  AND ((AI.DEPRE_FLAG = @DEPREE_FLAG) or (AI.DEPRE_FLAG is null and @DEPREE_FLAG is null))" & _
" ORDER BY AI.ASSET_GROUP, AI.ASSET_CODE, AI.AC_CODE ASC "

            Sqladp.SelectCommand.Parameters.AddWithValue("@ASSET_TYPE", CboAssetType1.AssetType.ToString)
            Sqladp.SelectCommand.Parameters.AddWithValue("@ASSET_GROUP", LueAssetGroup.Text)
            Sqladp.SelectCommand.Parameters.AddWithValue("@DEPART_CODE", LueDepartCode.Text)
            ' Index 0 of RdoType keeps rows whose DEPRE_FLAG is '*'. Any other index sends NULL
            ' and keeps rows whose flag is null.
            Sqladp.SelectCommand.Parameters.AddWithValue("@DEPREE_FLAG", IIf(RdoType.SelectedIndex = 0, "*", DBNull.Value))

            ' Cleared first so rows from the previous filter do not stay beside the new ones.
            DataTable1.Clear()
            Sqladp.Fill(DataTable1)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ASR04_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Enables the main menu entry for this form again once the form closes.
        My.Forms.MainMenu.mnuASR04.Enabled = True
    End Sub

    Private Sub ASR04_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Set up before the binds, because BindAssetGroup and LoadTable both read its AssetType.
        Me.CboAssetType1.InitControl()
        ClearControl()
        BindAssetGroup()
        BindDepartment()
        LoadTable()
    End Sub

    Private Sub RdoType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RdoType.SelectedIndexChanged
        LoadTable()
    End Sub

    Private Sub LueAssetGroup_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LueAssetGroup.EditValueChanged
        LoadTable()
    End Sub

    Private Sub LueDepartCode_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LueDepartCode.EditValueChanged
        LoadTable()
    End Sub

    Private Sub BtnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrint.Click

        ' With no selected rows, the user is asked to choose assets in the table first and the
        ' grid gets focus.
        If BandedGridView1.SelectedRowsCount = 0 Then
            MsgBox("กรุณาเลือก ทรัพย์สินที่ต้องการพิมพ์ในตารางก่อน")
            GridControl1.Focus()
            Return
        End If

        Try
            Dim RptLb As New AssetLabel
            ' Only these ten columns reach the label report. ImportRow copies values for the
            ' matching column names and leaves the other columns of DataTable1 behind.
            Dim dt As New DataTable
            dt.Columns.Add("ASSET_CODE")
            dt.Columns.Add("AC_CODE")
            dt.Columns.Add("DESCRIPTION")
            dt.Columns.Add("MODEL")
            dt.Columns.Add("BEGIN_DATE")
            dt.Columns.Add("DEPARTMENT_NAME")
            dt.Columns.Add("LOCATION_ID")
            dt.Columns.Add("EMP_CODE")
            dt.Columns.Add("EMP_NAME")
            dt.Columns.Add("REF")

            For rdx As Integer = 0 To BandedGridView1.SelectedRowsCount - 1
                ' Selected handles are positions in the view, which may be sorted or filtered.
                ' GetDataSourceRowIndex maps each one back to its row in DataTable1.
                Dim dr As DataRow = DataTable1.Rows(BandedGridView1.GetDataSourceRowIndex((BandedGridView1.GetSelectedRows(rdx))))
                dt.ImportRow(dr)
            Next

            dt.TableName = "datatable1"
            RptLb.DataSet1.Tables.Add(dt)
            ' Index 0 prints XrLabel8 without a border; any other index draws all four sides with
            ' width 2.
            RptLb.XrLabel8.Borders = CInt(IIf(RdoType.SelectedIndex = 0, DevExpress.XtraPrinting.BorderSide.None, DevExpress.XtraPrinting.BorderSide.All))
            RptLb.XrLabel8.BorderWidth = 2
            RptLb.ShowPreview()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' The group list depends on the asset type, so it is rebuilt before the rows are reloaded.
    ''' </summary>
    Private Sub CboAssetType1_SelectedIndexChanged(ByVal AssetType As String) Handles CboAssetType1.SelectedIndexChanged
        BindAssetGroup()
        LoadTable()
    End Sub

    Private Sub BtnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExport.Click

        ' Cleared on every click so the export holds only the current selection.
        DataTable2.Clear()

        ' DataTable2 is filled only when the focused row handle differs from this value. The save
        ' dialog still follows in either case.
        If BandedGridView1.FocusedRowHandle <> -999999 Then
            Dim listSelectRows = New List(Of DataRow)()
            Dim row As DataRow
            For i As Integer = 0 To BandedGridView1.GetSelectedRows.Length - 1
                row = DataTable1.Rows(BandedGridView1.GetDataSourceRowIndex(BandedGridView1.GetSelectedRows(i)))
                listSelectRows.Add(row)
            Next
            For Each dr As DataRow In listSelectRows
                DataTable2.ImportRow(dr)
            Next
            ' Marks the imported rows as unchanged.
            DataTable2.AcceptChanges()
        End If

        If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' Writes GridView1, not BandedGridView1, to the chosen file. Nothing is written if the
            ' dialog is cancelled.
            GridView1.ExportToXls(SaveFileDialog1.FileName)
            MessageBox.Show("Export Completed.", "", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub
  
End Class
