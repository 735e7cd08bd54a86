Imports System.IO

''' <summary>The start: the server list from the INI, choosing a server, and the date rules.</summary>
<Collection("UI")>
Public Class StartTests
    ''' <summary>
    ''' Writes to a new GUID-named temp file on each call, so no two tests share an INI.
    ''' </summary>
    Private Function WriteIni(ByVal text As String) As String
        Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid.ToString("N") & ".INI")
        File.WriteAllText(path, text)
        Return path
    End Function

    ''' <summary>
    ''' Line ends are LF only, and the second section has a lower-case header and spaces around '='.
    ''' Tests that use it therefore also check that lookup ignores case and trims spaces.
    ''' </summary>
    Private Const TwoServers As String = "[GENERAL]" & vbLf & "DATABASE_COUNT=2" & vbLf & "AUTO_SELECT_SERVER=FALSE" & vbLf &
        "[DATABASE_01]" & vbLf & "DESCRIPTION=First" & vbLf & "DATASOURCE=127.0.0.1,1" & vbLf & "DATABASE_FACTORY=f1" & vbLf & "DATABASE_ACCOUNT=a1" & vbLf & "DATABASE_GL=g1" & vbLf & "SQLUSER=u1" & vbLf &
        "[database_02]" & vbLf & "description = Second" & vbLf & "DATASOURCE=127.0.0.1,2" & vbLf & "DATABASE_FACTORY=f2" & vbLf & "DATABASE_ACCOUNT=a2" & vbLf & "DATABASE_GL=g2" & vbLf & "SQLUSER=u2" & vbLf

    <Fact>
    Public Sub ServerListShowsEverySectionWhenAutoSelectIsOff()
        Dim ini As String = WriteIni(TwoServers)
        Ui.Run(Sub()
                   Dim f As New selectServerForm
                   f.inipath = ini
                   f.Show()
                   ' With AUTO_SELECT_SERVER=FALSE the list holds the DESCRIPTION of each section,
                   ' in section order.
                   Assert.Equal(New Object() {"First", "Second"}, f.listServer.Items.Cast(Of Object).ToArray())
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub ConfigLoaderKeepsOnlyTheSubnetOfThisComputer()
        Dim ip As String = Net.Dns.GetHostEntry(String.Empty).AddressList.First(Function(a) a.AddressFamily = Net.Sockets.AddressFamily.InterNetwork).ToString
        Dim subnet As String = ip.Substring(0, ip.LastIndexOf("."))
        ' Each section gets an IPFORMAT: the first a subnet foreign to this host, the second this
        ' host's own. Only section 2 can match.
        Dim ini As String = WriteIni(TwoServers.Replace("AUTO_SELECT_SERVER=FALSE", "").Replace("SQLUSER=u1", "SQLUSER=u1" & vbLf & "IPFORMAT=10.254.254").Replace("SQLUSER=u2", "SQLUSER=u2" & vbLf & "IPFORMAT=" & subnet))
        ' ConfigLoader returns the numbers of the matching sections and fills the CF settings from
        ' the match.
        Dim found As ArrayList = ConfigLoader(ini)
        Assert.Equal(New Object() {2}, found.ToArray())
        Assert.Equal("127.0.0.1,2", CFDataSource)
        Assert.Equal("a2", CFAccountDatabase)
        Assert.Equal("u2", CFUser)
    End Sub

    <Fact>
    Public Sub ChoosingAServerSetsTheSettingsAndOpensTheLogin()
        Dim ini As String = WriteIni(TwoServers)
        Dim loginShown As Boolean = False
        Ui.Run(Sub()
                   Dim f As New selectServerForm
                   f.inipath = ini
                   f.Show()
                   f.listServer.SelectedIndex = 1
                   ' The watcher starts before the click. If the login is shown as a dialog,
                   ' PerformClick returns only after this watcher closes it.
                   Dim t = Ui.WhenShown(Of loginForm)(Sub(l)
                                                          loginShown = True
                                                          l.Close()
                                                      End Sub)
                   f.btnSelect.PerformClick()
                   ' Stops the watcher in case the login never appeared.
                   t.Dispose()
                   f.Close()
               End Sub)
        Assert.True(loginShown)
        Assert.Equal("Second", CFDescription)
        Assert.Equal("127.0.0.1,2", CFDataSource)
        Assert.Equal("f2", CFDatabase)
        Assert.Equal("a2", CFAccountDatabase)
        Assert.Equal("g2", CFGLDatabase)
        Assert.Equal("u2", CFUser)
    End Sub

    <Fact>
    Public Sub ChoosingNoServerShowsItsMessage()
        Dim ini As String = WriteIni(TwoServers)
        Ui.ClearMessages()
        Ui.Run(Sub()
                   Dim f As New selectServerForm
                   f.inipath = ini
                   f.Show()
                   ' With nothing selected, the click only shows a message and the form stays
                   ' open.
                   f.btnSelect.PerformClick()
                   Assert.True(f.Visible)
                   f.Close()
               End Sub)
        Assert.Contains("กรุณาเลือก Server ก่อน", Ui.Messages)
    End Sub

    <Fact>
    Public Sub IniFileReadsKeysAndFallsBackToDefaults()
        ' The ';' line is skipped, the first of the two KEY lines wins, and section and key match
        ' regardless of case.
        Dim ini As New IniFile(WriteIni("; comment" & vbLf & "[A]" & vbLf & "KEY = value" & vbLf & "KEY=second"))
        Assert.True(ini.IsCFGFileExist)
        Assert.Equal("value", ini.GetString("a", "key", "d"))
        Assert.Equal("d", ini.GetString("A", "OTHER", "d"))
        ' For a file that does not exist, GetString returns the caller's default.
        Dim missing As New IniFile(IO.Path.Combine(IO.Path.GetTempPath(), "none-" & Guid.NewGuid.ToString("N") & ".INI"))
        Assert.False(missing.IsCFGFileExist)
        Assert.Equal("5", missing.GetString("GENERAL", "DATABASE_COUNT", "5"))
    End Sub

    <Fact>
    Public Sub DatesConvertBetweenScreenAndDatabaseForms()
        ' 5/3/2024 is day 5, month 3, so it becomes 2024-03-05. The reverse pads both parts to two
        ' digits.
        Assert.Equal("2024-03-05", ThDate2DBDate("5/3/2024"))
        Assert.Equal("", ThDate2DBDate(""))
        Assert.Equal("05/03/2024", DBDate2ThDate("2024-03-05"))
        Assert.Matches("^\d\d/\d\d/\d{4}$", THDateNow())
    End Sub

    <Fact>
    Public Sub AMalformedDateShowsTheErrorAndGivesBlank()
        Ui.ClearMessages()
        Dim result As String = Nothing
        ' Runs through the helper so that the error box it shows is answered instead of blocking
        ' the test.
        Ui.Run(Sub() result = ThDate2DBDate("2024"))
        Assert.Equal("", result)
        Assert.Equal(1, Ui.Messages.Count)
    End Sub
End Class
