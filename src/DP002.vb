' Windows form that runs a depreciation procedure over a range of asset codes. On load it shows
' the latest asset year. When focus leaves either code box, it refills DataTable2 with the
' candidate items in that range. Execute checks the inputs and refuses a period date earlier than
' the latest DEPRE_DATE among those candidates. After a confirmation prompt it calls the stored
' procedure, loads its result into DataTable1, then reloads the candidate list. All database
' access goes through one shared connection that each method opens and closes itself.
Imports System.Data.SqlClient
Imports System.Globalization


Public Class DP002
    ''' <summary>
    ''' One connection is shared by every method, and each method opens it in Try and closes it in
    ''' Finally, so no method may call another database method while the connection is open.
    ''' </summary>
    Dim Sqlconn As New SqlClient.SqlConnection(GetAccountSqlConnString)

    Private Sub GetDepreYear()

        Try
            Sqlconn.Open()

            Dim dr As SqlClient.SqlDataReader
            Dim cmd As SqlClient.SqlCommand

            cmd = Sqlconn.CreateCommand
            cmd.CommandText = "select top 1 asset_year from as_asset_year order by asset_year desc"
            dr = cmd.ExecuteReader()

            ' Only the newest year is read; if the table has no rows, TbxAssetYear keeps whatever
            ' text it already had.
            If dr.Read Then
                TbxAssetYear.Text = dr.Item("asset_year").ToString
            End If
            dr.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            Sqlconn.Close()

        End Try
    End Sub

    ''' <summary>
    ''' Checks the three boxes in screen order and stops at the first empty one after focusing it,
    ''' so at most one message appears per click.
    ''' </summary>
    Private Function ValidateSave() As Boolean

        If tbxBEGIN_CODE.Text.Trim = "" Then
            MessageBox.Show("กรุณากรอก ตั้งแต่รหัสบัญชี ก่อนสั่งดำเนินการ", "Error !!!", MessageBoxButtons.OK, MessageBoxIcon.Error)
            tbxBEGIN_CODE.Focus()
            Return False
        End If

        If tbxEND_CODE.Text.Trim = "" Then
            MessageBox.Show("กรุณากรอก ถึงรหัสบัญชี ก่อนสั่งดำเนินการ", "Error !!!", MessageBoxButtons.OK, MessageBoxIcon.Error)
            tbxEND_CODE.Focus()
            Return False
        End If
        If tbxDEPRE_DATE.Text.Trim = "" Then
            MessageBox.Show("กรุณากรอก วันที่ประจำงวด ก่อนสั่งดำเนินการ", "Error !!!", MessageBoxButtons.OK, MessageBoxIcon.Error)
            tbxDEPRE_DATE.Focus()
            Return False
        End If

        Return True
    End Function

    Private Sub getTotalRecord()

        ' Clearing first means a failed query leaves an empty candidate list rather than rows from
        ' the previous range.
        DataTable2.Clear()


        Try
            Sqlconn.Open()

            Dim cmd As SqlClient.SqlCommand


            cmd = Sqlconn.CreateCommand

            ' An empty bound turns its side of the range off, so a begin code of 'A' with an empty
            ' end code selects every code from 'A' upward. Dates come back as dd/mm/yyyy text
            ' (style 103), which BtnExecute later parses.
            cmd.CommandText = "SELECT ASSET_CODE, AC_CODE, CONVERT(VARCHAR(10), DEPRE_DATE, 103) DEPRE_DATE " & _
                                "FROM AS_ASSET_ITEM  WHERE DEPRE_FLAG = '*'  AND [PRICE] IS NOT NULL  AND [PRICE] > 0 AND STATUS NOT IN ('@','E')  AND (ASSET_CODE >= @BASSET_CODE OR @BASSET_CODE = '')   AND (ASSET_CODE <= @EASSET_CODE OR @EASSET_CODE = '') " & _
                                "ORDER BY ASSET_CODE, AC_CODE "

            cmd.Parameters.AddWithValue("@BASSET_CODE", tbxBEGIN_CODE.Text.Trim)
            cmd.Parameters.AddWithValue("@EASSET_CODE", tbxEND_CODE.Text.Trim)

            Dim da As New SqlDataAdapter
            da.SelectCommand = cmd


            da.Fill(DataTable2)

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            Sqlconn.Close()

        End Try

    End Sub


    Private Sub DP002_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MainMenu.mnuDP002.Enabled = True
    End Sub

    Private Sub DP002_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        GetDepreYear()

    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        GetDepreYear()

        tbxBEGIN_CODE.Text = ""
        tbxEND_CODE.Text = ""
        tbxDEPRE_DATE.Text = ""

        DataSet1.Clear()
    End Sub

    ''' <summary>
    ''' Leaving either code box reloads the candidate list, so DataTable2 follows the range
    ''' currently typed in.
    ''' </summary>
    Private Sub tbxBEGIN_CODE_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbxBEGIN_CODE.Leave
        getTotalRecord()
    End Sub

    Private Sub tbxEND_CODE_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbxEND_CODE.Leave
        getTotalRecord()
    End Sub

    Private Sub BtnExecute_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExecute.Click

        Dim I As Integer
        Dim tmpDate As Date
        Dim DepreDate As Date

        If ValidateSave() Then

            ' DepreDate starts at Date.MinValue, so if no candidate has a DEPRE_DATE, any entered
            ' period date passes the check below.
            For I = 0 To DataTable2.Rows.Count - 1 Step 1
                If DataTable2.Rows(I).Item("DEPRE_DATE").ToString <> "" Then
                    tmpDate = Date.Parse(ThDate2DBDate(DataTable2.Rows(I).Item("DEPRE_DATE").ToString), New CultureInfo("en-US"))
                    If tmpDate > DepreDate Then
                        DepreDate = tmpDate
                    End If
                End If
            Next

            ' The entered date goes through the same conversion and en-US parse as the row dates,
            ' so the two sides compare on one basis; equal dates are allowed.
            If Date.Parse(ThDate2DBDate(tbxDEPRE_DATE.Text.Trim), New CultureInfo("en-US")) < DepreDate Then
                MessageBox.Show("วันที่ประจำงวดต้องมากกว่าหรือเท่ากับ การประมวลผลครั้งล่าสุด", "Error !!!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                tbxDEPRE_DATE.Focus()
                Exit Sub
            End If

            ' The No button is the default, so pressing Enter cancels the run.
            If MessageBox.Show("คุณต้องการประมวลผลค่าเสื่อมราคา และค่าเสื่อมราคาสะสมประจำเดือน สำหรับรหัสกลุ่มทรัพย์สิน [" & tbxBEGIN_CODE.Text & " - " & tbxEND_CODE.Text & "] ใช่หรือไม่ ?", _
               "ยืนยันการดำเนินการ", _
                MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, _
                MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                Try
                    Sqlconn.Open()

                    Dim cmd As SqlClient.SqlCommand
                    cmd = Sqlconn.CreateCommand
                    cmd.CommandType = CommandType.StoredProcedure
                    cmd.CommandText = "[AS_DP002_EXEC]"

                    cmd.Parameters.AddWithValue("@P_CODE_FROM", tbxBEGIN_CODE.Text.Trim)
                    cmd.Parameters.AddWithValue("@P_CODE_TO", tbxEND_CODE.Text.Trim)
                    cmd.Parameters.AddWithValue("@P_CDATE", ThDate2DBDate(tbxDEPRE_DATE.Text.Trim))
                    cmd.Parameters.AddWithValue("@P_USER_ID", LoginUser)

                    Dim da As New SqlDataAdapter
                    da.SelectCommand = cmd
                    ' Clears both Table1 and Table2, so the candidate list is emptied here and
                    ' reloaded after the procedure runs.
                    DataSet1.Clear()

                    da.Fill(DataTable1)
                    MsgBox("ดำเนินการเรียบร้อยแล้ว")

                Catch ex As Exception
                    MsgBox(ex.Message)
                Finally
                    Sqlconn.Close()
                End Try
                ' Runs after Finally has closed the connection, because getTotalRecord opens that
                ' same connection itself, and it runs whether the procedure succeeded or failed.
                getTotalRecord()
            End If
        End If

    End Sub

End Class
