' Turns the lines of a purchase document into fixed asset records. Leaving the purchase number box
' loads that purchase's items into DataTable2, which GridView2 shows. The import button copies
' each selected item into DataTable1 once per unit of quantity, and GridView1 lets the user
' complete the asset fields. Both grids recalculate expire date and rate when start date or life
' changes, and look up an employee name when the employee code changes. Saving validates every
' non-deleted row, then calls a stored procedure once per new row inside one transaction and
' writes the returned asset code back into that row.
Imports System.Data
Imports System.Data.SqlClient
Public Class AS007
    ''' <summary>
    ''' One connection is shared by every query on the form. Code that opens it explicitly closes it
    ''' in a Finally, while the data adapters open and close it themselves when it is closed.
    ''' </summary>
    Dim Sqlconn As New SqlConnection(GetAccountSqlConnString)

    ''' <summary>
    ''' Resets the form: empties the invoice date box and the tables in DataSet1, and disables
    ''' saving until rows are imported again. Called on load, on clear and each time the purchase
    ''' number box is left.
    ''' </summary>
    Private Sub ClearControl()
        TbxINV_DATE.Text = ""
        DataSet1.Clear()

        BtnSave.Enabled = False

    End Sub

    ''' <summary>
    ''' Builds a fixed in-memory list of asset type codes 1 to 9 with descriptions and binds one
    ''' table to both asset type editors. The code is both the shown text and the stored value, so
    ''' grid cells hold only the code.
    ''' </summary>
    Private Sub BindAssetType()
        Try
            Dim dt As New DataTable
            dt.Columns.Add("ASSET_TYPE")
            dt.Columns.Add("DESCRIPTION")
            dt.Rows.Add("1", "ที่ดินและส่วนปรับปรุงที่ดิน")
            dt.Rows.Add("2", "อาคารโรงงานและสิ่งปลูกสร้าง")
            dt.Rows.Add("3", "เครื่องจักร")
            dt.Rows.Add("4", "อุปกรณ์และเครื่องมือใช้ในโรงงาน")
            dt.Rows.Add("5", "อุปกรณ์สำนักงาน")
            dt.Rows.Add("6", "เครื่องตกแต่ง เฟอร์นิเจอร")
            dt.Rows.Add("7", "ยานพาหนะ")
            dt.Rows.Add("8", "โปรแกรมคอมพิวเตอร์")
            dt.Rows.Add("9", "ทรัพย์สินรอดำเนินการ")

            ResType1.DataSource = dt
            ResType1.Columns(0).FieldName = "ASSET_TYPE"
            ResType1.Columns(1).FieldName = "DESCRIPTION"
            ResType1.DisplayMember = "ASSET_TYPE"
            ResType1.ValueMember = "ASSET_TYPE"

            ResAssetType2.DataSource = dt
            ResAssetType2.Columns(0).FieldName = "ASSET_TYPE"
            ResAssetType2.Columns(1).FieldName = "DESCRIPTION"
            ResAssetType2.DisplayMember = "ASSET_TYPE"
            ResAssetType2.ValueMember = "ASSET_TYPE"

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Loads asset groups from the database and binds one table to both group editors. The list is
    ''' sorted by type, so groups of the same type sit together in the dropdown. On error a message
    ''' is shown and the editors stay unbound.
    ''' </summary>
    Private Sub BindAssetGroup()
        Try
            Dim com As New SqlDataAdapter
            com.SelectCommand = Sqlconn.CreateCommand
            com.SelectCommand.CommandText = "select asset_group, asset_group_desc from AS_ASSET_GROUP order by ASSET_TYPE"
            Dim dt As New DataTable
            com.Fill(dt)

            ResGroup1.DataSource = dt
            ResGroup1.Columns(0).FieldName = "asset_group"
            ResGroup1.Columns(1).FieldName = "asset_group_desc"
            ResGroup1.DisplayMember = "asset_group"
            ResGroup1.ValueMember = "asset_group"

            ResAssetGroup2.DataSource = dt
            ResAssetGroup2.Columns(0).FieldName = "asset_group"
            ResAssetGroup2.Columns(1).FieldName = "asset_group_desc"
            ResAssetGroup2.DisplayMember = "asset_group"
            ResAssetGroup2.ValueMember = "asset_group"

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same binding pattern as the group lookup, for departments. There is no ORDER BY, so the list
    ''' order is whatever the database returns.
    ''' </summary>
    Private Sub BindDepartment()
        Try
            Dim com As New SqlDataAdapter
            com.SelectCommand = Sqlconn.CreateCommand
            com.SelectCommand.CommandText = "select department_id, department_name from AS_ASSET_DEPARTMENT"
            Dim dt As New DataTable
            com.Fill(dt)

            ResDepartment1.DataSource = dt
            ResDepartment1.Columns(0).FieldName = "department_id"
            ResDepartment1.Columns(1).FieldName = "department_name"
            ResDepartment1.DisplayMember = "department_id"
            ResDepartment1.ValueMember = "department_id"

            ResDepartment2.DataSource = dt
            ResDepartment2.Columns(0).FieldName = "department_id"
            ResDepartment2.Columns(1).FieldName = "department_name"
            ResDepartment2.DisplayMember = "department_id"
            ResDepartment2.ValueMember = "department_id"
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Loads employees whose CANCEL_FLAG is null, ordered by code, and binds them to both employee
    ''' editors.
    ''' </summary>
    Private Sub BindEmployee()
        Try
            Dim com As New SqlDataAdapter
            com.SelectCommand = Sqlconn.CreateCommand
            com.SelectCommand.CommandText = "SELECT PCODE, PNAME FROM CS_EMPLOYEE WHERE CANCEL_FLAG IS NULL ORDER BY PCODE ASC"
            Dim dt As New DataTable
            com.Fill(dt)

            ' A leading row with an empty code lets the user pick no employee. ValidateRow does
            ' not require EMP_CODE, so that choice passes validation.
            Dim dr As DataRow
            dr = dt.NewRow
            dr("PCODE") = ""
            dr("PNAME") = "ว่าง"
            dt.Rows.InsertAt(dr, 0)

            ResEmp1.DataSource = dt
            ResEmp1.Columns(0).FieldName = "PCODE"
            ResEmp1.Columns(1).FieldName = "PNAME"
            ResEmp1.DisplayMember = "PCODE"
            ResEmp1.ValueMember = "PCODE"

            ResEmp2.DataSource = dt
            ResEmp2.Columns(0).FieldName = "PCODE"
            ResEmp2.Columns(1).FieldName = "PNAME"
            ResEmp2.DisplayMember = "PCODE"
            ResEmp2.ValueMember = "PCODE"
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Returns False when any required column of the row is empty. It shows one message per missing
    ''' field instead of stopping at the first, so a row missing three fields gives three messages.
    ''' TableIndex is the row's position in DataTable1; it is turned into a grid row handle so focus
    ''' moves to the failing row.
    ''' </summary>
    Private Function ValidateRow(ByVal Row As DataRow, ByVal TableIndex As Integer) As Boolean
        ValidateRow = True
        If Row("ASSET_TYPE").ToString = "" Then
            MsgBox("กรุณาระบุ ประเภททรัพย์สิน")
            ValidateRow = False
        End If
        If Row("ASSET_GROUP").ToString = "" Then
            MsgBox("กรุณาระบุ หมวดทรัพย์สิน")
            ValidateRow = False
        End If
        If Row("DEPARTMENT_ID").ToString = "" Then
            MsgBox("กรุณาระบุ แผนก")
            ValidateRow = False
        End If
        If Row("DESCRIPTION").ToString = "" Then
            MsgBox("กรุณาระบุชื่อหรือคำอธิบายทรัพย์สิน")
            ValidateRow = False
        End If
        If Row("PRICE").ToString = "" Then
            MsgBox("กรุณาระบุราคาทรัพย์สิน")
            ValidateRow = False
        End If
        If Row("LIFE").ToString = "" Then
            MsgBox("กรุณาระบุอายุทรัพย์สิน")
            ValidateRow = False
        End If
        If Row("BUY_DATE").ToString = "" Then
            MsgBox("กรุณาระบุวันที่ซื้อทรัพย์สิน")
            ValidateRow = False
        End If
        If Row("BEGIN_DATE").ToString = "" Then
            MsgBox("กรุณาระบุวันที่เริ่มใช้ทรัพย์สิน")
            ValidateRow = False
        End If


        If Not ValidateRow Then
            GridView1.FocusedRowHandle = GridView1.GetRowHandle(TableIndex)
        End If
    End Function
    Private Sub SaveAsset()
        Dim flagSave As Boolean = False
        ' Holds the rows that received an asset code during this run, so the catch block can clear
        ' those codes if a later step fails.
        Dim codedRows As New System.Collections.Generic.List(Of DataRow)

        Try
            Sqlconn.Open()

            Dim trans As SqlTransaction = Sqlconn.BeginTransaction()
            Dim com As SqlCommand

            com = Sqlconn.CreateCommand
            com.Transaction = trans
            com.CommandType = CommandType.StoredProcedure
            com.CommandText = "[AS_AS007_SAVE]"
            ' Most values are sent as VarChar(255), including quantity, price, life and rate;
            ' dates are sent as converted text.
            com.Parameters.Add("@ASSET_GROUP", SqlDbType.VarChar, 255)
            com.Parameters.Add("@ASSET_TYPE", SqlDbType.VarChar, 255)
            com.Parameters.Add("@AC_CODE", SqlDbType.VarChar, 255)
            com.Parameters.Add("@DEPARTMENT_ID", SqlDbType.VarChar, 255)

            com.Parameters.Add("@ASSET_CODE", SqlDbType.VarChar, 255)
            com.Parameters("@ASSET_CODE").Direction = ParameterDirection.Output

            com.Parameters.Add("@PURCHASE_CODE", SqlDbType.VarChar, 255)
            com.Parameters.Add("@DESCRIPTION", SqlDbType.VarChar, 255)
            com.Parameters.Add("@MODEL", SqlDbType.VarChar, 255)
            com.Parameters.Add("@QTY", SqlDbType.VarChar, 255)
            com.Parameters.Add("@PRICE", SqlDbType.VarChar, 255)
            com.Parameters.Add("@REF", SqlDbType.VarChar, 255)

            com.Parameters.Add("@BUY_DATE", SqlDbType.VarChar, 255)
            com.Parameters.Add("@BEGIN_DATE", SqlDbType.VarChar, 255)
            com.Parameters.Add("@LIFE", SqlDbType.VarChar, 255)
            com.Parameters.Add("@RATE", SqlDbType.VarChar, 255)
            com.Parameters.Add("@EXPIRE_DATE", SqlDbType.VarChar, 255)
            com.Parameters.Add("@END_DATE", SqlDbType.VarChar, 255)
            com.Parameters.Add("@REMARK", SqlDbType.VarChar, 255)
            com.Parameters.Add("@REPORT_DP_FLAG", SqlDbType.VarChar, 255)
            com.Parameters.Add("@LOCATION", SqlDbType.VarChar, 255)
            com.Parameters.Add("@EMP_CODE", SqlDbType.VarChar, 255)
            ' These values are the same for every row: branch, depreciation flag, destroy fields,
            ' photo and user.
            com.Parameters.AddWithValue("@BRANCH", GlobalFunction.GetBranchCode)
            ' The flag is "*" when the first entry of CboDepreType is selected, otherwise NULL.
            com.Parameters.AddWithValue("@DEPRE_FLAG", IIf(CboDepreType.SelectedIndex = 0, "*", DBNull.Value))

            com.Parameters.AddWithValue("@DESTROY_FLAG", DBNull.Value)
            com.Parameters.AddWithValue("@DESTROY_NO", DBNull.Value)
            com.Parameters.Add("@PHOTO_ASSET", SqlDbType.Image)
            com.Parameters("@PHOTO_ASSET").Value = DBNull.Value

            com.Parameters.AddWithValue("@USER_ID", LoginUser)


            For Each dr As DataRow In DataTable1.Rows
                ' Deleted rows and rows that already carry an asset code are skipped, so a
                ' repeated save sends only rows not yet saved.
                If dr.RowState = DataRowState.Deleted OrElse dr("ASSET_CODE").ToString <> "" Then Continue For
                com.Parameters("@ASSET_GROUP").Value = dr("ASSET_GROUP")
                com.Parameters("@ASSET_TYPE").Value = dr("ASSET_TYPE")
                com.Parameters("@AC_CODE").Value = dr("AC_CODE")
                com.Parameters("@DEPARTMENT_ID").Value = dr("DEPARTMENT_ID")


                com.Parameters("@PURCHASE_CODE").Value = dr("PURCHASE_CODE")
                com.Parameters("@DESCRIPTION").Value = dr("DESCRIPTION")
                com.Parameters("@MODEL").Value = dr("MODEL")
                com.Parameters("@QTY").Value = dr("QTY")
                com.Parameters("@PRICE").Value = dr("PRICE")
                com.Parameters("@REF").Value = dr("REF")

                ' Grid dates are held as dd/MM/yyyy text and pass through
                ' DateFunction.ThDate2DBDate before being sent.
                com.Parameters("@BUY_DATE").Value = DateFunction.ThDate2DBDate(dr("BUY_DATE").ToString)
                com.Parameters("@BEGIN_DATE").Value = DateFunction.ThDate2DBDate(dr("BEGIN_DATE").ToString)
                com.Parameters("@LIFE").Value = dr("LIFE")
                com.Parameters("@RATE").Value = dr("RATE")
                com.Parameters("@EXPIRE_DATE").Value = DateFunction.ThDate2DBDate(dr("EXPIRE_DATE").ToString)
                com.Parameters("@END_DATE").Value = DateFunction.ThDate2DBDate(dr("END_DATE").ToString)
                com.Parameters("@REMARK").Value = dr("REMARK")
                com.Parameters("@REPORT_DP_FLAG").Value = dr("REPORT_DP_FLAG")

                com.Parameters("@LOCATION").Value = dr("LOCATION")
                com.Parameters("@EMP_CODE").Value = dr("EMP_CODE")

                com.ExecuteNonQuery()

                ' The code is written into the row right away and the row is remembered, so the
                ' catch can undo it if a later row fails.
                dr("ASSET_CODE") = com.Parameters("@ASSET_CODE").Value
                codedRows.Add(dr)
            Next

            ' Commit happens only after every row has run. AcceptChanges then marks the rows
            ' unchanged, and saving stays disabled until another import.
            trans.Commit()
            DataTable1.AcceptChanges()
            MsgBox("บันทึกข้อมูลเรียบร้อย")
            BtnSave.Enabled = False
        Catch ex As Exception
            ' On failure the codes assigned in this run are removed, so those rows look unsaved
            ' again and a retry includes them.
            For Each cr As DataRow In codedRows
                cr("ASSET_CODE") = DBNull.Value
            Next
            MsgBox(ex.Message)
        Finally
            Sqlconn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Re-enables the main menu entry for this form when it closes.
    ''' </summary>
    Private Sub AS007_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MainMenu.mnuAS007.Enabled = True
    End Sub

    ''' <summary>
    ''' Clears the form first, then fills the four lookups; each lookup binds two editors.
    ''' </summary>
    Private Sub AS007_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ClearControl()
        BindAssetType()
        BindAssetGroup()
        BindDepartment()
        BindEmployee()

    End Sub

    ''' <summary>
    ''' Reloads the purchase items each time the box loses focus with a non-empty number. The clear
    ''' runs first, so an empty or unknown number leaves the form empty.
    ''' </summary>
    Private Sub TbxPS_NO_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxPS_NO.Leave
        ClearControl()

        If TbxPS_NO.Text.Trim <> "" Then
            Try

                Dim com As New SqlDataAdapter
                com.SelectCommand = Sqlconn.CreateCommand
                ' All three date columns come from the invoice date in style 103 (dd/mm/yyyy), the
                ' text form the grids and date calculations expect. QTY and PRICE become 0 when
                ' null, and only purchases with ACTYPE '0' match.
                com.SelectCommand.CommandText = " SELECT P.PS_NO, CONVERT(VARCHAR(10), P.INV_DATE, 103) INV_DATE, CONVERT(VARCHAR(10), P.INV_DATE, 103) BUY_DATE, CONVERT(VARCHAR(10), P.INV_DATE, 103) BEGIN_DATE  " _
                                                & vbTab & vbTab & ",PO.ITEM, PO.PNAME DESCRIPTION, PO.PSIZE MODEL, ISNULL(PO.PQTY,0) QTY, ISNULL(PO.PPRC,0) PRICE " _
                                                & " FROM PS_PURCHASE P, PS_PURCHASE_ITEM PO " _
                                                & " WHERE P.PS_NO = PO.PS_NO   " _
                                                & " and P.ACTYPE = '0'   " _
                                                & " and P.PS_NO = @PS_NO " _
                                                & ""
                com.SelectCommand.Parameters.AddWithValue("@PS_NO", TbxPS_NO.Text.Trim)

                ' DataTable2 is emptied before the fill so items of an earlier purchase do not
                ' remain.
                DataTable2.Clear()
                com.Fill(DataTable2)
                ' The invoice date is read from the first row; all rows come from the same
                ' purchase and carry its invoice date.
                If DataTable2.Rows.Count > 0 Then
                    TbxINV_DATE.Text = DataTable2.Rows(0).Item("INV_DATE").ToString
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Copies the selected purchase items into DataTable1, one row per unit. An item with QTY 3
    ''' gives three rows, and an item with QTY 0 gives none.
    ''' </summary>
    Private Sub BtnImport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnImport.Click
        If GridView2.SelectedRowsCount = 0 Then
            MsgBox("กรุณาเลือก ทรัพย์สินที่ต้องการนำเข้าในตารางด้านบนก่อน")
            GridControl2.Focus()
            Exit Sub
        End If

        Dim dr_j As DataRow
        For i As Integer = 0 To GridView2.SelectedRowsCount - 1
            ' Selected row handles are turned into data source indexes, so the right DataTable2
            ' row is read even when the grid is sorted or filtered.
            dr_j = DataTable2.Rows(GridView2.GetDataSourceRowIndex(GridView2.GetSelectedRows(i)))

            For j As Integer = 1 To Val(dr_j("QTY").ToString)
                DataTable1.ImportRow(dr_j)
            Next
        Next
        ' Every non-deleted row in DataTable1, including rows imported earlier, is set to QTY 1,
        ' since each row now stands for one unit.
        For Each r As DataRow In DataTable1.Rows
            If r.RowState <> DataRowState.Deleted Then
                r.Item("QTY") = 1
            End If

        Next
        ' Accepting changes marks imported rows as unchanged. SaveAsset picks rows by their empty
        ' asset code, not by row state.
        DataTable1.AcceptChanges()
        BtnSave.Enabled = True
    End Sub

    ''' <summary>
    ''' Keeps the derived values of a purchase item row in step with its edits, using the same rules
    ''' as the asset grid.
    ''' </summary>
    Private Sub GridView2_CellValueChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView2.CellValueChanged
        Dim dr_j As DataRow = DataTable2.Rows(GridView2.GetDataSourceRowIndex(e.RowHandle))

        ' Expire date is the start date minus one day, plus LIFE years. A start on the first of a
        ' month with LIFE 5 ends on the last day of the previous month, five years later. Rate is
        ' 100 divided by LIFE, so LIFE 4 gives 25 and LIFE 3 gives about 33.33. If either input is
        ' empty, both results are cleared.
        If e.Column Is GridView2.Columns("BEGIN_DATE") Or e.Column Is GridView2.Columns("LIFE") Then
            If dr_j("BEGIN_DATE").ToString <> "" And dr_j("LIFE").ToString <> "" Then
                Dim buydate As DateTime = DateTime.Parse(DateFunction.ThDate2DBDate(dr_j("BEGIN_DATE").ToString), New System.Globalization.CultureInfo("en-US"))
                Dim newdate As DateTime = buydate.AddDays(-1)
                newdate = newdate.AddYears(Val(dr_j("LIFE").ToString))
                dr_j("EXPIRE_DATE") = newdate.ToString("dd/MM/yyyy", New System.Globalization.CultureInfo("en-US"))
                dr_j("RATE") = Val(100 / Val(dr_j("LIFE").ToString))
            Else
                dr_j("EXPIRE_DATE") = DBNull.Value
                dr_j("RATE") = DBNull.Value
            End If
        End If

        ' When the employee code changes, its name is looked up. If no employee has that code,
        ' EMP_NAME keeps its previous value.
        If e.Column Is GridView2.Columns("EMP_CODE") Then
            If dr_j("EMP_CODE").ToString <> "" Then
                Try
                    Sqlconn.Open()
                    Dim cmd As SqlCommand
                    Dim reader As SqlDataReader

                    cmd = Sqlconn.CreateCommand
                    cmd.CommandText = " SELECT PCODE, PNAME FROM CS_EMPLOYEE WHERE PCODE = @PCODE "
                    cmd.Parameters.AddWithValue("@PCODE", dr_j("EMP_CODE").ToString)
                    reader = cmd.ExecuteReader()

                    If reader.Read Then
                        dr_j("EMP_NAME") = reader.Item("PNAME").ToString
                    End If

                Catch ex As Exception
                    MsgBox(ex.Message)
                Finally
                    Sqlconn.Close()
                End Try

            End If

        End If
    End Sub

    ''' <summary>
    ''' Applies the same recalculation and employee lookup as the purchase grid, here to the asset
    ''' rows that will be saved.
    ''' </summary>
    Private Sub GridView1_CellValueChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView1.CellValueChanged
        Dim dr_i As DataRow

        If e.RowHandle = -999998 Then
            dr_i = GridView1.GetDataRow(e.RowHandle)
        Else
            dr_i = GridView1.GetDataRow(e.RowHandle)
        End If

        ' For example, LIFE 10 gives a rate of 10 and an expire date one day short of ten years
        ' after the start.
        If e.Column Is GridView1.Columns("BEGIN_DATE") Or e.Column Is GridView1.Columns("LIFE") Then
            If dr_i("BEGIN_DATE").ToString <> "" And dr_i("LIFE").ToString <> "" Then
                Dim buydate As DateTime = DateTime.Parse(DateFunction.ThDate2DBDate(dr_i("BEGIN_DATE").ToString), New System.Globalization.CultureInfo("en-US"))
                Dim newdate As DateTime = buydate.AddDays(-1)
                newdate = newdate.AddYears(Val(dr_i("LIFE").ToString))
                dr_i("EXPIRE_DATE") = newdate.ToString("dd/MM/yyyy", New System.Globalization.CultureInfo("en-US"))
                dr_i("RATE") = Val(100 / Val(dr_i("LIFE").ToString))
            Else
                dr_i("EXPIRE_DATE") = DBNull.Value
                dr_i("RATE") = DBNull.Value
            End If
        End If

        ' The name lookup opens the shared connection itself and closes it in Finally, so the next
        ' adapter fill finds it closed.
        If e.Column Is GridView1.Columns("EMP_CODE") Then
            If dr_i("EMP_CODE").ToString <> "" Then
                Try
                    Sqlconn.Open()
                    Dim cmd As SqlCommand
                    Dim reader As SqlDataReader

                    cmd = Sqlconn.CreateCommand
                    cmd.CommandText = " SELECT PCODE, PNAME FROM CS_EMPLOYEE WHERE PCODE = @PCODE "
                    cmd.Parameters.AddWithValue("@PCODE", dr_i("EMP_CODE").ToString)
                    reader = cmd.ExecuteReader()

                    If reader.Read Then
                        dr_i("EMP_NAME") = reader.Item("PNAME").ToString
                    End If

                Catch ex As Exception
                    MsgBox(ex.Message)
                Finally
                    Sqlconn.Close()
                End Try

            End If

        End If
    End Sub

    ''' <summary>
    ''' Clears the form and the purchase number, then returns focus to the number box for the next
    ''' entry.
    ''' </summary>
    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ClearControl()

        TbxPS_NO.Text = ""
        TbxPS_NO.Focus()
    End Sub

    ''' <summary>
    ''' Validates every non-deleted asset row before saving anything; SaveAsset runs only if all
    ''' rows pass.
    ''' </summary>
    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        Dim vFlag As Boolean = True
        For i As Integer = 0 To DataTable1.Rows.Count - 1
            If DataTable1.Rows(i).RowState <> DataRowState.Deleted Then
                ' And does not short-circuit, so ValidateRow runs for every row even after one
                ' fails. Messages appear for each invalid row, and focus ends on the last invalid
                ' one.
                vFlag = ValidateRow(DataTable1.Rows(i), i) And vFlag
            End If
        Next

        If vFlag Then
            SaveAsset()
        End If

    End Sub
End Class
