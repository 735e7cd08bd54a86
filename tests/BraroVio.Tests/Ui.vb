Imports System.Collections.Concurrent
Imports System.Threading

''' <summary>
''' Runs test code on one long-lived UI thread, and answers every message box shown meanwhile,
''' recording its text, so that no modal box hangs a test.
''' </summary>
Public Module Ui
    Private ReadOnly Work As New BlockingCollection(Of Action)
    Private ReadOnly UiThread As Thread = StartThread()
    Public ReadOnly Messages As New List(Of String)
    ''' <summary>The button the helper presses on a message box that asks; otherwise it is closed.</summary>
    Public Answer As DialogResult = DialogResult.None

    Private Function StartThread() As Thread
        Dim t As New Thread(Sub()
                                For Each a As Action In Work.GetConsumingEnumerable()
                                    a()
                                Next
                            End Sub)
        t.IsBackground = True
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        Return t
    End Function

    ''' <summary>Runs the action on the UI thread with the message-box helper running, and rethrows its failure.</summary>
    Public Sub Run(ByVal action As Action)
        If Thread.CurrentThread Is UiThread Then
            action()
            Return
        End If
        Dim failure As Exception = Nothing
        Dim done As New ManualResetEventSlim
        Work.Add(Sub()
                     Dim timer As New System.Windows.Forms.Timer With {.Interval = 100}
                     AddHandler timer.Tick, AddressOf AnswerMessageBoxes
                     timer.Start()
                     Try
                         action()
                     Catch ex As Exception
                         failure = ex
                     Finally
                         timer.Stop()
                         timer.Dispose()
                         done.Set()
                     End Try
                 End Sub)
        If Not done.Wait(TimeSpan.FromSeconds(120)) Then Throw New TimeoutException("UI action did not finish")
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ''' <summary>Lets the UI thread handle pending events for a while, so timers and posted work run.</summary>
    Public Sub Pump(Optional ByVal milliseconds As Integer = 300)
        Dim until As DateTime = DateTime.Now.AddMilliseconds(milliseconds)
        While DateTime.Now < until
            Application.DoEvents()
            Thread.Sleep(10)
        End While
    End Sub

    Private Sub AnswerMessageBoxes(ByVal sender As Object, ByVal e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If f.GetType().Name = "MessageBoxForm" Then
                Dim field = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                SyncLock Messages
                    Messages.Add(If(field Is Nothing, f.Text, CStr(field.GetValue(f))))
                End SyncLock
                If Answer <> DialogResult.None Then f.DialogResult = Answer Else f.Close()
            End If
        Next
    End Sub

    ''' <summary>Acts once on the first visible form of type T, as a user would on a modal dialog.</summary>
    Public Function WhenShown(Of T As Form)(ByVal act As Action(Of T)) As System.Windows.Forms.Timer
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 150}
        AddHandler timer.Tick, Sub()
                                   Dim f As T = Application.OpenForms.OfType(Of T).FirstOrDefault(Function(x) x.Visible)
                                   If f Is Nothing Then Return
                                   timer.Stop()
                                   act(f)
                               End Sub
        timer.Start()
        Return timer
    End Function

    ''' <summary>Answers the next file dialog: types the path and presses its button (Open or Save).</summary>
    Public Function AnswerFileDialog(ByVal path As String, ByVal button As String) As System.Windows.Forms.Timer
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 150}
        AddHandler timer.Tick, Sub()
                                   Dim dialog As Form = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.GetType().Name = "DialogForm" AndAlso f.Visible)
                                   If dialog Is Nothing Then Return
                                   timer.Stop()
                                   dialog.Controls.OfType(Of ComboBox).First(Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.DropDownStyle = ComboBoxStyle.DropDown).Text = path
                                   dialog.Controls.OfType(Of Button).First(Function(b) b.Text = button).PerformClick()
                               End Sub
        timer.Start()
        Return timer
    End Function

    ''' <summary>Clicks a row of a grid with the mouse.</summary>
    Public Sub ClickCell(ByVal dgv As DataGridView, ByVal row As Integer)
        Dim r As Drawing.Rectangle = dgv.GetCellDisplayRectangle(0, row, False)
        Dim args As New MouseEventArgs(MouseButtons.Left, 1, r.X + 2, r.Y + 2, 0)
        Dim raise = GetType(DataGridView).GetMethod("OnCellClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        raise.Invoke(dgv, New Object() {New DataGridViewCellEventArgs(0, row)})
    End Sub

    Public Sub ClearMessages()
        Answer = DialogResult.None
        SyncLock Messages
            Messages.Clear()
        End SyncLock
    End Sub
End Module

''' <summary>The tests that drive forms share the UI thread; when they are done every form is disposed there.</summary>
<CollectionDefinition("UI")>
Public Class UiCollection
    Implements ICollectionFixture(Of UiCleanup)
End Class

Public Class UiCleanup
    Implements IDisposable

    ''' <summary>Disposes the forms left open or hidden, so that no control is finalized after the display is gone.</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Ui.Run(Sub()
                   For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                       f.Dispose()
                   Next
                   GC.Collect()
                   GC.WaitForPendingFinalizers()
               End Sub)
    End Sub
End Class
