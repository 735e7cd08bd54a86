' Lists the database servers defined in the INI file and stores the chosen server's connection
' settings before opening the login form. On load it fills listServer either from every numbered
' DATABASE_nn section or only from the indexes ConfigLoader returns. FiltedServerList is kept so
' setServer can map a list position back to its section. The select button and double-clicking the
' list both run setServer, then hide this form and show loginForm modally.
Imports BraroVio.Configuration
Public Class selectServerForm
    Public inipath As String = ".\CFG_MULTISERVER.INI"
    Public FiltedServerList As ArrayList
    Protected Overrides Sub OnPaintBackground(ByVal e As PaintEventArgs)
        ' Copies the screen area behind the form first, a fixed 400x250 region, and then stretches
        ' the dialog image over the form's full size.
        e.Graphics.CopyFromScreen(Me.PointToScreen(New Point(0, 0)), New Point(0, 0), New System.Drawing.Size(400, 250))
        e.Graphics.DrawImage(My.Resources.dialog, New Rectangle(0, 0, Me.Width, Me.Height))
    End Sub
    Private Sub selectServerForm_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        Me.WindowState = Windows.Forms.FormWindowState.Normal
    End Sub
  
    Private Sub selectServerForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim ini As New IniFile(inipath)
        ' Val turns a missing or non-numeric DATABASE_COUNT into 0, so the unfiltered loop adds no
        ' rows.
        Dim maxnumDB As Integer = CInt(Val(ini.GetString("GENERAL", "DATABASE_COUNT", "5")))

        FiltedServerList = ConfigLoader(inipath)

        If FiltedServerList.Count = 0 Then
            For i As Integer = 1 To maxnumDB
                ' The "00" format pads the index, so 7 reads section DATABASE_07.
                listServer.Items.Add(ini.GetString("DATABASE_" & i.ToString("00"), "DESCRIPTION", ""))
            Next
        Else
            ' Each filtered entry is a section number, and its list position must match the row
            ' order that setServer relies on.
            For Each Item As Integer In FiltedServerList
                listServer.Items.Add(ini.GetString("DATABASE_" & Item.ToString("00"), "DESCRIPTION", ""))

            Next

        End If
    End Sub

    ''' <summary>
    ''' End stops the whole application at once, not just this form.
    ''' </summary>
    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        End

    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        If setServer() Then
            Me.Hide()
            loginForm.ShowDialog()

        End If
    End Sub
    Private Function setServer() As Boolean
        Dim Result As Boolean = False
        Dim selectServerIndex As Integer
        If listServer.SelectedIndex <> -1 Then
            Dim ini As New IniFile(inipath)
            If FiltedServerList.Count > 0 Then
                ' With a filter, the row position indexes FiltedServerList, so row 0 maps to
                ' whatever section number comes first in that list.
                selectServerIndex = CInt(FiltedServerList.Item(listServer.SelectedIndex))
            Else
                ' Sections are numbered from 1, so the third row (index 2) maps to DATABASE_03.
                selectServerIndex = listServer.SelectedIndex + 1

            End If

            ' Copies the chosen section's settings into the CF variables, using the given fallback
            ' text for any key that is missing.
            CFDescription = ini.GetString("DATABASE_" & selectServerIndex.ToString("00"), "DESCRIPTION", "")
            CFDataSource = ini.GetString("DATABASE_" & selectServerIndex.ToString("00"), "DATASOURCE", "XXX")
            CFDatabase = ini.GetString("DATABASE_" & selectServerIndex.ToString("00"), "DATABASE_FACTORY", "XXX")
            CFAccountDatabase = ini.GetString("DATABASE_" & selectServerIndex.ToString("00"), "DATABASE_ACCOUNT", "XXX")
            CFGLDatabase = ini.GetString("DATABASE_" & selectServerIndex.ToString("00"), "DATABASE_GL", "XXX")
            CFUser = ini.GetString("DATABASE_" & selectServerIndex.ToString("00"), "SQLUSER", "XXX")
            CFPasswd = ini.GetString("DATABASE_" & selectServerIndex.ToString("00"), "SQLPASSWD", "YOUR_SQL_PASSWORD")
            Result = True
        Else
            ' Shows a message and returns False when nothing is selected, so callers keep this
            ' form open.
            MsgBox("กรุณาเลือก Server ก่อน")
            Result = False


        End If
        Return Result


    End Function

    Private Sub listServer_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listServer.DoubleClick
        If setServer() Then
            Me.Hide()
            ' ShowDialog blocks here until loginForm closes.
            loginForm.ShowDialog()

        End If

    End Sub
End Class
