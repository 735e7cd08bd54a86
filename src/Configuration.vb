' Reads an INI file and picks the database profile whose IPFORMAT matches the first three octets
' of this machine's first IPv4 address. It stores that profile's settings in module-level fields.
' The connection-string builders read those fields, so ConfigLoader must run before
' GetSqlConnString or GetAccountSqlConnString. The login and authentication fields are also shared
' here, but nothing in this module writes them.
Option Strict Off
Option Explicit On

Imports System.Data.SqlClient

Module Configuration
    Public CFDescription As Object
    Public CFDataSource As Object
    Public CFDatabase As Object
    Public CFAccountDatabase As Object
    Public CFGLDatabase As Object
    Public CFUser As Object
    Public CFPasswd As Object
    Public CF_ACC_BRANCH_CODE As Object

    Public AuthenStatus As Boolean

    Public LoginUser As Object
    Public LoginName As Object
    Public LoginLevel As Object
    Public LoginManagerFlag As Object
    Public LoginAccountFlag As Object
    Public LoginUserGroup As String
    Public UserDEP As String

    Public Function ConfigLoader(ByVal inipath As String) As ArrayList

        ' GetHostEntry with an empty string resolves the local host; Exit For keeps only the first
        ' IPv4 address, so serverlist_detail ends with zero or one entry.
        Dim IP_Lists As System.Net.IPAddress() = System.Net.Dns.GetHostEntry(String.Empty).AddressList
        Dim serverlist_detail As New System.Collections.Generic.List(Of String)
        Dim AUTO_SELECT_SERVER As String
        For Each ip In IP_Lists
            If ip.AddressFamily = System.Net.Sockets.AddressFamily.InterNetwork Then
                serverlist_detail.Add(ip.ToString)
                Exit For
            End If
        Next

        ConfigLoader = New ArrayList
        Dim inipath_loader As New IniFile(inipath)
        Dim ipformat_list As New ArrayList
        ' A missing file shows a message and End terminates the whole application instead of
        ' returning to the caller.
        If inipath_loader.IsCFGFileExist = False Then
            MsgBox("Program Config File not Exit.")
            End
        End If

        ' Val turns a non-numeric value into 0, so no profile sections are read; an absent key
        ' defaults to 5 sections.
        Dim n As Integer = Val(inipath_loader.GetString("GENERAL", "DATABASE_COUNT", "5"))

        AUTO_SELECT_SERVER = inipath_loader.GetString("GENERAL", "AUTO_SELECT_SERVER", "")

        ' An empty list comes back when auto-selection is set to FALSE (compared
        ' case-insensitively) or no IPv4 address was found.
        If ((AUTO_SELECT_SERVER.ToUpper.CompareTo("FALSE") = 0) Or serverlist_detail.Count = 0) Then Return ConfigLoader

        ' Section names are zero-padded, e.g. i = 3 reads section DATABASE_03.
        For i As Integer = 1 To n
            ipformat_list.Add(inipath_loader.GetString("DATABASE_" & i.ToString("00"), "IPFORMAT", "192.168.1"))
        Next

        Dim selecteddatabase As Integer = 0

        For i As Integer = 0 To ipformat_list.Count - 1
            For Each statement In serverlist_detail
                Dim chkstring As String = statement.Substring(0, statement.LastIndexOf("."))
                If (String.Compare(ipformat_list.Item(i).ToString, chkstring) = 0) Then
                    ' Adds the 1-based section number; profiles sharing one IPFORMAT each add
                    ' their own number.
                    ConfigLoader.Add(i + 1)
                End If
            Next
        Next

        ' An empty result means no profile matched, and the CF fields keep whatever values they
        ' held before.
        If ConfigLoader.Count = 0 Then
            Return ConfigLoader
        End If

        ' Settings load only when exactly one profile matched; with several matches the numbers
        ' are returned and no fields are set here.
        If ConfigLoader.Count = 1 Then
            selecteddatabase = ConfigLoader.Item(0)
            Try
                CFDescription = inipath_loader.GetString("DATABASE_" & selecteddatabase.ToString("00"), "DESCRIPTION", "")
                CFDataSource = inipath_loader.GetString("DATABASE_" & selecteddatabase.ToString("00"), "DATASOURCE", "XXX")
                CFDatabase = inipath_loader.GetString("DATABASE_" & selecteddatabase.ToString("00"), "DATABASE_FACTORY", "XXX")
                CFAccountDatabase = inipath_loader.GetString("DATABASE_" & selecteddatabase.ToString("00"), "DATABASE_ACCOUNT", "XXX")
                CFUser = inipath_loader.GetString("DATABASE_" & selecteddatabase.ToString("00"), "SQLUSER", "XXX")
                CFPasswd = inipath_loader.GetString("DATABASE_" & selecteddatabase.ToString("00"), "SQLPASSWD", "YOUR_SQL_PASSWORD")

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
        Return ConfigLoader

    End Function

    ''' <summary>
    ''' The string is built from the field values at call time, so it reflects whichever profile
    ''' ConfigLoader loaded last.
    ''' </summary>
    Public Function GetSqlConnString()
        Dim tmpConStr As String

        tmpConStr = "workstation id=" + _
            CFDataSource + _
            ";packet size=4096;user id=" + _
            CFUser + _
            ";Password=YOUR_SQL_PASSWORD;data source=" + _
            CFDataSource + _
            ";persist security info=False;initial catalog=" + _
            CFDatabase
        Return tmpConStr

    End Function

    ''' <summary>
    ''' Identical to GetSqlConnString except that the initial catalog comes from CFAccountDatabase.
    ''' </summary>
    Public Function GetAccountSqlConnString()

        Dim tmpConStr As String

        tmpConStr = "workstation id=" + _
            CFDataSource + _
            ";packet size=4096;user id=" + _
            CFUser + _
            ";Password=YOUR_SQL_PASSWORD;data source=" + _
            CFDataSource + _
            ";persist security info=False;initial catalog=" + _
            CFAccountDatabase
        Return tmpConStr

    End Function

End Module
