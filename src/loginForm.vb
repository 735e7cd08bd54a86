Imports BraroVio.Configuration
''' <summary>
''' Shown by selectServerForm once a server is chosen. A user id and password found in CS_USER of
''' the account database set the login settings and AuthenStatus; closing it any other way leaves
''' AuthenStatus False, and MainMenu then ends the program.
''' </summary>
Public Class loginForm
    Protected Overrides Sub OnPaintBackground(ByVal e As PaintEventArgs)
        e.Graphics.DrawImage(My.Resources.dialog, New Rectangle(0, 0, Me.Width, Me.Height))
    End Sub

    Private Sub loginForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LblServer.Text = CFDescription & ""
        TbxPassword.Text = ""
    End Sub

    Private Sub BtnLogin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnLogin.Click
        Dim ConX As New SqlClient.SqlConnection(GetAccountSqlConnString)
        Try
            ConX.Open()
            Dim CmdTmp As SqlClient.SqlCommand = ConX.CreateCommand
            CmdTmp.CommandText = "select [USER_ID], USER_NAME, USER_LEVEL, MANAGER_FLAG, ACCOUNT_FLAG, USER_GROUP, DEPARTMENT_ID " & _
                                 " from CS_USER where [USER_ID] = @USER_ID and PASSWD = @PASSWD"
            CmdTmp.Parameters.AddWithValue("@USER_ID", TbxUserID.Text.Trim)
            CmdTmp.Parameters.AddWithValue("@PASSWD", TbxPassword.Text)
            Dim Reader As SqlClient.SqlDataReader = CmdTmp.ExecuteReader
            If Reader.Read Then
                LoginUser = Reader.Item("USER_ID").ToString
                LoginName = Reader.Item("USER_NAME").ToString
                LoginLevel = Reader.Item("USER_LEVEL").ToString
                LoginManagerFlag = Reader.Item("MANAGER_FLAG").ToString
                LoginAccountFlag = Reader.Item("ACCOUNT_FLAG").ToString
                LoginUserGroup = Reader.Item("USER_GROUP").ToString
                UserDEP = Reader.Item("DEPARTMENT_ID").ToString
                AuthenStatus = True
                Me.Close()
            Else
                MsgBox("รหัสผู้ใช้หรือรหัสผ่านไม่ถูกต้อง")
                TbxPassword.Text = ""
                TbxPassword.Focus()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ConX.Close()
        End Try
    End Sub

    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        AuthenStatus = False
        Me.Close()
    End Sub
End Class
