' Imports asset-check records from an XML file into DataTable1, checks each ASSET_CODE for
' duplicates within the file and against AS_ASSET_CHECK, and saves the rows that pass through the
' AS_ASC01_SAVE stored procedure. The user browses for a file, loads it, runs Get Data, then
' saves. Save is enabled only after Get Data finishes without error, and Clear resets the form.
' Both database handlers share the one Sqlconn field, opening it at the start and closing it in
' Finally.
Imports System.Data.SqlClient
Imports System.IO

Public Class ASC01
    ''' <summary>
    ''' Created once per form and reused by both database handlers; each one opens it and closes it
    ''' in a Finally block, so it is not left open between clicks.
    ''' </summary>
    Dim Sqlconn As New SqlClient.SqlConnection(CStr(Configuration.GetAccountSqlConnString()))

    Private Sub ClearControl()

        ' Also run on Load, so the form starts with today's date from DateFunction, an empty path,
        ' Save disabled and no rows.
        TbxInputDate.Text = DateFunction.THDateNow()
        TbeBrowse.Text = ""
        btnSave.Enabled = False
        Dataset1.Clear()

    End Sub

    Private Function ValidateSave() As Boolean

        Return True

    End Function

    Private Sub ASC01_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MainMenu.mnuASC01.Enabled = True

    End Sub


    Private Sub ASC01_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call ClearControl()
    End Sub

    Private Sub TbeBrowse_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles TbeBrowse.ButtonClick
        If e.Button Is TbeBrowse.Properties.Buttons.Item(0) Then
            If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                TbeBrowse.Text = OpenFileDialog1.FileName
            End If
        End If
    End Sub

    Private Sub BtnLoadXML_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnLoadXML.Click
        Try

            If TbeBrowse.Text = "" Then
                MsgBox("Please select XML File first.")
            Else
                DataTable1.Clear()
                ' The table is cleared first, so a second load replaces the rows shown instead of
                ' adding to them.
                DataTable1.ReadXml(TbeBrowse.Text)

            End If

        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub BtnGetData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnGetData.Click
        Dim DupInFile As Boolean = False

        ' Compares each pair of rows once. The outer bound stops at the second-to-last row, so a
        ' table with zero or one row skips the loop. For codes A, B, A, the pair (0, 2) matches
        ' and both rows are marked DUT.
        For i As Integer = 0 To DataTable1.Rows.Count - 2
            Dim Dr As DataRow = DataTable1.Rows(i)
            For j As Integer = i + 1 To DataTable1.Rows.Count - 1


                If Dr("ASSET_CODE").ToString = DataTable1.Rows(j).Item("ASSET_CODE").ToString Then

                    Dr("CHECK_STATUS") = "DUT"
                    DataTable1.Rows(j)("CHECK_STATUS") = "DUT"
                    DupInFile = True
                End If

            Next
        Next

        ' Any duplicate within the file stops the check before the database is queried, and Save
        ' keeps its current state.
        If DupInFile = True Then
            MsgBox("ใน Table นี้มีหมายเลข Mat No. ซ้ำ กรุณาลบหมายเลขที่ซ้ำ แล้วตรวจสอบใหม่อีกครั้ง")
            Exit Sub
        End If

        Try
            Sqlconn.Open()

            Dim SqlComm As SqlCommand = Sqlconn.CreateCommand

            SqlComm.CommandText = " select count(*) NCOUNT from AS_ASSET_CHECK  where ASSET_CODE = @ASSET_CODE "
            SqlComm.Parameters.Add("@ASSET_CODE", SqlDbType.VarChar, 255)

            Dim SqlRead As SqlDataReader = Nothing

            For Each Dr As DataRow In DataTable1.Rows

                ' Resets each status, including earlier DUT marks, so a row's result comes only
                ' from this run.
                Dr("CHECK_STATUS") = DBNull.Value

                SqlComm.Parameters("@ASSET_CODE").Value = Dr("ASSET_CODE").ToString

                ' The reader is closed after every row because the same connection cannot run the
                ' next ExecuteReader while it is open.
                SqlRead = SqlComm.ExecuteReader

                If SqlRead.Read Then
                    If Val(SqlRead("NCOUNT").ToString) > 0 Then

                        Dr("CHECK_STATUS") = "DUP"

                    End If
                End If
                SqlRead.Close()


                ' A null status reads as an empty string here, so any row not marked DUP becomes
                ' OK.
                If Dr("CHECK_STATUS").ToString = "" Then
                    Dr("CHECK_STATUS") = "OK"
                End If

            Next

            ' Save is enabled only when every row was checked without an exception.
            btnSave.Enabled = True

        Catch ex As Exception

            Call MsgBox(ex.Message)
        Finally
            Sqlconn.Close()

        End Try
    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        Call ClearControl()

    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If ValidateSave() = False Then
            Exit Sub
        End If


        Try


            Sqlconn.Open()

            ' All inserts share one transaction, so the rows are committed together.
            Dim SqlTrans As SqlTransaction = Sqlconn.BeginTransaction

            Dim SqlCmd As SqlCommand = Sqlconn.CreateCommand
            SqlCmd.Transaction = SqlTrans
            SqlCmd.Connection = Sqlconn

            SqlCmd.CommandType = CommandType.StoredProcedure
            SqlCmd.CommandText = "[AS_ASC01_SAVE]"

            SqlCmd.Parameters.AddWithValue("@p_INPUT_DATE", DateFunction.ThDate2DBDate(TbxInputDate.Text))
            SqlCmd.Parameters.AddWithValue("@p_USER_ID", Configuration.LoginUser)

            SqlCmd.Parameters.Add("@p_ASSET_CODE", SqlDbType.VarChar, 255)
            SqlCmd.Parameters.Add("@p_DEPARTMENT_ID", SqlDbType.VarChar, 255)
            SqlCmd.Parameters.Add("@p_STATUS", SqlDbType.VarChar, 255)
            SqlCmd.Parameters.Add("@p_CHECKER", SqlDbType.VarChar, 255)

            Dim ArtableAssetChecked As New ArrayList


            For Each Dr As DataRow In DataTable1.Rows

                ' Only OK rows are sent. DUP rows stay in the table for the user to see.
                If Dr("CHECK_STATUS").ToString = "OK" Then
                    SqlCmd.Parameters("@p_ASSET_CODE").Value = Dr("ASSET_CODE")
                    SqlCmd.Parameters("@p_DEPARTMENT_ID").Value = Dr("DEPARTMENT")
                    SqlCmd.Parameters("@p_STATUS").Value = Dr("STATUS")
                    SqlCmd.Parameters("@p_CHECKER").Value = Dr("CHECKER")
                    SqlCmd.ExecuteNonQuery()

                    ArtableAssetChecked.Add(Dr)
                End If

            Next

            SqlTrans.Commit()

            ' Saved rows are deleted only after Commit succeeds. They are collected in a list
            ' first because deleting inside the loop over DataTable1 would change the collection
            ' being looped over.
            For Each Dr As DataRow In ArtableAssetChecked
                Dr.Delete()
            Next

            ' AcceptChanges makes the deletions final, so the saved rows leave the table instead
            ' of staying as deleted rows.
            DataTable1.AcceptChanges()

            MsgBox("บันทึกข้อมูลเรียบร้อยแล้ว")


        Catch ex As Exception
            MsgBox(ex.Message)

        Finally

            Sqlconn.Close()
        End Try

    End Sub
End Class
