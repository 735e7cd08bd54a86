Imports System.Data.SqlClient

''' <summary>
''' Locks and unlocks a depreciation year and month in AS_ASSET_DEPRE_LOCK. DP003 disables the
''' month boxes of a locked month (LOCK_FLAG "*", MONTH "1" to "12").
''' </summary>
Public Class DP005

    ''' <summary>
    ''' SetLock opens and closes this connection itself. In LoadTable the adapter opens the closed
    ''' connection for Fill and closes it again afterwards.
    ''' </summary>
    Dim Sqlconn As New SqlConnection(GetAccountSqlConnString)

    Private Sub LoadTable()
        Try
            Dim da As New SqlDataAdapter
            da.SelectCommand = Sqlconn.CreateCommand
            da.SelectCommand.CommandText = " select [YEAR], [MONTH], LOCK_FLAG " & _
                                           " from AS_ASSET_DEPRE_LOCK " & _
                                           " where [YEAR] = @YEAR " & _
                                           " order by [MONTH] "
            da.SelectCommand.Parameters.AddWithValue("@YEAR", TbxYear.Text.Trim)
            ' Fill appends to a table, so the rows of the previously shown year are cleared first.
            DataTable1.Clear()
            da.Fill(DataTable1)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' A LockFlag of "*" locks the month and DBNull unlocks it. The delete and the insert run as
    ''' one batch, so each year and month keeps a single row. Unlocking leaves a row whose flag is
    ''' NULL, and DP003 treats that month as editable because it only disables months flagged "*".
    ''' </summary>
    Private Sub SetLock(ByVal LockFlag As Object)
        If TbxYear.Text.Trim = "" Then
            MsgBox("กรุณาระบุปี")
            TbxYear.Focus()
            Exit Sub
        End If
        If CboMonth.SelectedIndex < 0 Then
            MsgBox("กรุณาเลือกเดือน")
            CboMonth.Focus()
            Exit Sub
        End If
        Try
            Sqlconn.Open()
            Dim cmd As SqlCommand = Sqlconn.CreateCommand
            cmd.CommandText = " delete from AS_ASSET_DEPRE_LOCK where [YEAR] = @YEAR and [MONTH] = @MONTH; " & _
                              " insert into AS_ASSET_DEPRE_LOCK ([YEAR], [MONTH], LOCK_FLAG, [USER_ID], UPDATE_DATE) " & _
                              " values (@YEAR, @MONTH, @LOCK_FLAG, @USER_ID, GETDATE()) "
            cmd.Parameters.AddWithValue("@YEAR", TbxYear.Text.Trim)
            ' The month is stored without zero padding, matching the "1" to "12" text DP003
            ' compares. For example, index 8 becomes "9".
            cmd.Parameters.AddWithValue("@MONTH", (CboMonth.SelectedIndex + 1).ToString)
            cmd.Parameters.AddWithValue("@LOCK_FLAG", LockFlag)
            cmd.Parameters.AddWithValue("@USER_ID", LoginUser)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            Sqlconn.Close()
        End Try
        ' The grid reloads after the connection is closed, and it also reloads when the save
        ' failed.
        LoadTable()
    End Sub

    Private Sub DP005_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MainMenu.mnuDP005.Enabled = True
    End Sub

    Private Sub DP005_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TbxYear.Text = DateTime.Now.Year.ToString
        ' A SelectedIndex is zero-based, so for March, with Month 3, the combo shows index 2.
        CboMonth.SelectedIndex = DateTime.Now.Month - 1
        LoadTable()
    End Sub

    ''' <summary>
    ''' The grid follows whichever year was typed once focus leaves the box.
    ''' </summary>
    Private Sub TbxYear_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxYear.Leave
        LoadTable()
    End Sub

    Private Sub BtnLock_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnLock.Click
        SetLock("*")
    End Sub

    Private Sub BtnUnlock_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnUnlock.Click
        SetLock(DBNull.Value)
    End Sub
End Class
