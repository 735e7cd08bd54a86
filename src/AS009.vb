' Edits the AS_ASSET_LOCATION table of location IDs and names. LoadTable fills DataTable1 with
' every row, ordered by LOCATION_ID, and DataTable1 holds pending changes until the save button
' sends them. Saving gives one SqlDataAdapter hand-built insert, update and delete commands, all
' on the same form-level connection. Grid validation stops rows with an empty LOCATION_ID.
Imports System.Data.SqlClient

Public Class AS009
    ''' <summary>
    ''' The connection is never opened here because SqlDataAdapter Fill and Update open a closed
    ''' connection themselves and close it afterwards.
    ''' </summary>
    Dim Sqlconn As New SqlConnection(GetAccountSqlConnString())


    Private Sub LoadTable()

        Try

            Dim COMMAND As New SqlDataAdapter

            COMMAND.SelectCommand = Sqlconn.CreateCommand()
            COMMAND.SelectCommand.CommandText = " select LOCATION_ID, LOCATION_NAME from AS_ASSET_LOCATION " & _
                    "order by LOCATION_ID "
            ' Clearing first means a reload replaces the old rows instead of adding the new ones
            ' beside them.
            DataTable1.Clear()

            COMMAND.Fill(DataTable1)

        Catch ex As Exception

            MsgBox(ex.Message)
            Exit Sub

        End Try

    End Sub

    Private Sub AS009_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MainMenu.mnuAS009.Enabled = True
    End Sub

    Private Sub AS009_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadTable()
    End Sub

    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        Try
            Dim COMMAND As New SqlDataAdapter
            COMMAND.UpdateCommand = Sqlconn.CreateCommand()
            ' Changing the key is allowed. @LOCATION_ID takes the edited value, while
            ' @ORI_LOCATION_ID takes the value as loaded, so the WHERE clause still finds the row.
            ' For example, editing A01 to A02 runs set LOCATION_ID = 'A02' where LOCATION_ID =
            ' 'A01'.
            COMMAND.UpdateCommand.CommandText = " update AS_ASSET_LOCATION  set LOCATION_ID = @LOCATION_ID   " & _
                   " , LOCATION_NAME = @LOCATION_NAME   " & _
                   " , [USER_ID] = @USER_ID   " & _
                   " , UPDATE_TIME = GETDATE() " & _
                   " where LOCATION_ID = @ORI_LOCATION_ID "

            ' USER_ID is a fixed value read from LoginUser when the command is built, not from a
            ' column, so every row in this save gets the same user.
            COMMAND.UpdateCommand.Parameters.AddWithValue("@USER_ID", LoginUser)
            COMMAND.UpdateCommand.Parameters.Add("@LOCATION_ID", SqlDbType.VarChar, 50)
            COMMAND.UpdateCommand.Parameters.Add("@ORI_LOCATION_ID", SqlDbType.VarChar, 50)
            COMMAND.UpdateCommand.Parameters.Add("@LOCATION_NAME", SqlDbType.VarChar, 50)

            COMMAND.UpdateCommand.Parameters("@LOCATION_ID").SourceColumn = "LOCATION_ID"
            COMMAND.UpdateCommand.Parameters("@LOCATION_ID").SourceVersion = DataRowVersion.Current
            COMMAND.UpdateCommand.Parameters("@ORI_LOCATION_ID").SourceColumn = "LOCATION_ID"
            COMMAND.UpdateCommand.Parameters("@ORI_LOCATION_ID").SourceVersion = DataRowVersion.Original
            COMMAND.UpdateCommand.Parameters("@LOCATION_NAME").SourceColumn = "LOCATION_NAME"

            COMMAND.InsertCommand = Sqlconn.CreateCommand()
            COMMAND.InsertCommand.CommandText = " insert into AS_ASSET_LOCATION (LOCATION_ID, LOCATION_NAME, [USER_ID], UPDATE_TIME) " & _
                                            " values (@LOCATION_ID, @LOCATION_NAME, @USER_ID, GETDATE()) "

            COMMAND.InsertCommand.Parameters.AddWithValue("@USER_ID", LoginUser)
            COMMAND.InsertCommand.Parameters.Add("@LOCATION_ID", SqlDbType.VarChar, 50)
            COMMAND.InsertCommand.Parameters.Add("@LOCATION_NAME", SqlDbType.VarChar, 50)
            COMMAND.InsertCommand.Parameters("@LOCATION_ID").SourceColumn = "LOCATION_ID"
            COMMAND.InsertCommand.Parameters("@LOCATION_NAME").SourceColumn = "LOCATION_NAME"

            COMMAND.DeleteCommand = Sqlconn.CreateCommand()
            COMMAND.DeleteCommand.CommandText = "delete AS_ASSET_LOCATION where LOCATION_ID = @LOCATION_ID"

            COMMAND.DeleteCommand.Parameters.Add("@LOCATION_ID", SqlDbType.VarChar, 50)
            COMMAND.DeleteCommand.Parameters("@LOCATION_ID").SourceColumn = "LOCATION_ID"
            ' Update runs the insert, update or delete command for each row according to its
            ' RowState. An error stops the save at that row and jumps to the catch, and rows
            ' written before it stay written.
            COMMAND.Update(DataTable1)
            ' AcceptChanges marks all rows unchanged so they are not sent again. It is skipped
            ' when Update throws, so failed edits stay pending.
            DataTable1.AcceptChanges()
            MsgBox("บันทึกข้อมูลเรียบร้อยแล้ว")
        Catch ex As Exception
            MsgBox(ex.Message())
        End Try
    End Sub

    Private Sub GridView1_ValidateRow(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.ValidateRowEventArgs) Handles GridView1.ValidateRow
        Dim View As DataRowView = CType(e.Row, DataRowView)
        ' ToString turns DBNull into an empty string, so this blocks both null and empty IDs
        ' before the row is committed.
        If View.Row("LOCATION_ID").ToString() = "" Then
            e.ErrorText = "รหัสสถานที่ ห้ามเป็นค่าว่าง "
            e.Valid = False
            Exit Sub
        End If
    End Sub
End Class
