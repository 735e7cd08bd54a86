' Provides a grid form for editing the AS_ASSET_DEPARTMENT table. On load, LoadTable fills
' DataTable1 through the shared Sqlconn. Edits made in GridView1 stay in DataTable1 until
' BtnSave_Click sends every added, changed or deleted row back in one adapter Update call.
' ValidateRow stops a row with no department id from being committed to the table.
Imports System.Data.SqlClient

Public Class AS010


    ''' <summary>
    ''' Shared by LoadTable and BtnSave_Click; each adapter opens this connection when it is closed
    ''' and closes it again after Fill or Update.
    ''' </summary>
    Dim Sqlconn As New SqlClient.SqlConnection(GetAccountSqlConnString)

    Private Sub LoadTable()

        Try
            'Reload Table
            Dim Sqlcomm As New SqlDataAdapter

            Sqlcomm.SelectCommand = Sqlconn.CreateCommand()
            Sqlcomm.SelectCommand.CommandText = " select department_id, department_name from AS_ASSET_DEPARTMENT order by department_id "

            ' Clearing first means a reload replaces the rows instead of appending duplicates.
            DataTable1.Clear()
            Sqlcomm.Fill(DataTable1)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub AS010_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Turns the main menu entry for this form back on when the form closes.
        MainMenu.mnuAS010.Enabled = True
    End Sub

    Private Sub AS010_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        LoadTable()
    End Sub

    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click

        Try
            Dim Sqlcomm As New SqlDataAdapter

            Sqlcomm.UpdateCommand = Sqlconn.CreateCommand()
            ' Filters on the original key, so the id itself can be renamed: a row loaded as D01
            ' and edited to D02 binds @ORI_DEPARTMENT_ID=D01 and @department_ID=D02.
            Sqlcomm.UpdateCommand.CommandText = " update AS_ASSET_DEPARTMENT " & _
                                                " set department_id = @department_ID " & _
                                                "   , department_name = @department_NAME " & _
                                                "   , [USER_ID] = @USER_ID " & _
                                                "   , UPDATE_DATE = GETDATE() " & _
                                                " where department_id = @ORI_DEPARTMENT_ID "
            ' A fixed value, not bound to a column, so every saved row is stamped with the same
            ' logged-in user.
            Sqlcomm.UpdateCommand.Parameters.AddWithValue("@USER_ID", LoginUser)
            Sqlcomm.UpdateCommand.Parameters.Add("@department_ID", SqlDbType.VarChar, 50)
            Sqlcomm.UpdateCommand.Parameters.Add("@ORI_DEPARTMENT_ID", SqlDbType.VarChar, 50)
            Sqlcomm.UpdateCommand.Parameters.Add("@department_NAME", SqlDbType.VarChar, 50)
            Sqlcomm.UpdateCommand.Parameters("@department_ID").SourceColumn = "department_id"
            Sqlcomm.UpdateCommand.Parameters("@department_ID").SourceVersion = DataRowVersion.Current
            Sqlcomm.UpdateCommand.Parameters("@ORI_DEPARTMENT_ID").SourceColumn = "department_id"
            Sqlcomm.UpdateCommand.Parameters("@ORI_DEPARTMENT_ID").SourceVersion = DataRowVersion.Original
            Sqlcomm.UpdateCommand.Parameters("@department_NAME").SourceColumn = "department_name"


            Sqlcomm.InsertCommand = Sqlconn.CreateCommand()
            Sqlcomm.InsertCommand.CommandText = " insert into AS_ASSET_DEPARTMENT " & _
                                                " (department_id, department_name, [USER_ID], UPDATE_DATE) " & _
                                                " values " & _
                                                " (@department_ID, @department_NAME, @USER_ID, GETDATE()) "

            Sqlcomm.InsertCommand.Parameters.AddWithValue("@USER_ID", LoginUser)
            Sqlcomm.InsertCommand.Parameters.Add("@department_ID", SqlDbType.VarChar, 50)
            Sqlcomm.InsertCommand.Parameters.Add("@department_NAME", SqlDbType.VarChar, 50)
            Sqlcomm.InsertCommand.Parameters("@department_ID").SourceColumn = "department_id"
            Sqlcomm.InsertCommand.Parameters("@department_NAME").SourceColumn = "department_name"

            Sqlcomm.DeleteCommand = Sqlconn.CreateCommand()
            Sqlcomm.DeleteCommand.CommandText = "delete AS_ASSET_DEPARTMENT where department_id = @department_id"
            Sqlcomm.DeleteCommand.Parameters.Add("@department_id", SqlDbType.VarChar, 50)
            Sqlcomm.DeleteCommand.Parameters("@department_id").SourceColumn = "department_id"


            ' Runs the insert, update or delete command for each row according to its RowState.
            ' Rows sent before a failing row stay saved, and the exception goes to the catch
            ' below.
            Sqlcomm.Update(DataTable1)
            ' Marks all rows unchanged so the next save does not send them again.
            DataTable1.AcceptChanges()
            MsgBox("บันทึกข้อมูลเรียบร้อยแล้ว")
        Catch ex As Exception
            ' The error is only shown. Unsaved row states stay in DataTable1, so Save can be tried
            ' again.
            MsgBox(ex.Message)
        End Try


    End Sub

    Private Sub GridView1_ValidateRow(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.ValidateRowEventArgs) Handles GridView1.ValidateRow
        Dim view As DataRowView = CType(e.Row, DataRowView)
        ' Resolve the value being analyzed and cast it to the correct type.
        If view.Row("department_id").ToString() = "" Then
            ' Set the error text.
            e.ErrorText = "รหัสแผนก ห้ามเป็นค่าว่าง "
            ' Keeps the grid on the row and shows ErrorText until an id is entered.
            e.Valid = False
        End If
    End Sub
End Class
