Imports System.Data.SqlClient

''' <summary>Points the program's settings at the local SQL Server stand-in, as choosing its server does.</summary>
Public Module Db
    ''' <summary>
    ''' Copies the DATABASE_01 section of the INI file next to the test assembly into the program's
    ''' connection globals. A missing key gives an empty string.
    ''' </summary>
    Public Sub UseLocalServer()
        Dim ini As New IniFile(IO.Path.Combine(IO.Path.GetDirectoryName(GetType(Db).Assembly.Location), "CFG_MULTISERVER.INI"))
        CFDescription = ini.GetString("DATABASE_01", "DESCRIPTION", "")
        CFDataSource = ini.GetString("DATABASE_01", "DATASOURCE", "")
        CFDatabase = ini.GetString("DATABASE_01", "DATABASE_FACTORY", "")
        CFAccountDatabase = ini.GetString("DATABASE_01", "DATABASE_ACCOUNT", "")
        CFUser = ini.GetString("DATABASE_01", "SQLUSER", "")
    End Sub

    Public Function Exec(ByVal sql As String, ParamArray values() As Object) As Object
        UseLocalServer()
        Using conn As New SqlConnection(GetAccountSqlConnString())
            conn.Open()
            Dim cmd As SqlCommand = conn.CreateCommand
            cmd.CommandText = sql
            For i As Integer = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            Return cmd.ExecuteScalar()
        End Using
    End Function

    Public Sub AddUser(ByVal id As String, ByVal password As String, ByVal group As String, ByVal accountFlag As Object)
        Exec("delete CS_USER where [USER_ID] = @p0", id)
        Exec("insert into CS_USER ([USER_ID], PASSWD, USER_NAME, USER_GROUP, ACCOUNT_FLAG, DEPARTMENT_ID) values (@p0, @p1, @p0, @p2, @p3, 'D1')", id, password, group, accountFlag)
    End Sub
End Module
