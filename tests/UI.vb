Imports System.IO
Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True, MaxParallelThreads:=1)> ' One thread for all the windows, as in the program.

''' <summary>
''' Answers the modal windows that the program opens, and reads what the stand-ins write.
''' </summary>
Friend Module UI
    ''' <summary>The update server that the tests point the program at; UpdateTests starts it.</summary>
    Public Const UpdateServer = "http://127.0.0.1:18089/"

    ''' <summary>
    ''' Runs action. While it runs, a timer looks for a shown window that answer takes (answer
    ''' returns True); it is answered once.
    ''' </summary>
    Sub WhileOpen(action As Action, answer As Func(Of Form, Boolean))
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
                                   If f.Visible AndAlso t.Enabled Then
                                       t.Stop()
                                       If Not answer(f) Then t.Start()
                                   End If
                               Next
                           End Sub
        t.Start()
        action()
        t.Dispose()
    End Sub

    ''' <summary>Runs action, answers the dialog of type T that it opens and disposes it.</summary>
    Sub Answer(Of T As Form)(action As Action, handle As Action(Of T))
        Dim answered As Form = Nothing
        WhileOpen(action, Function(f)
                              If Not TypeOf f Is T Then Return False
                              answered = f
                              handle(DirectCast(f, T))
                              Return True
                          End Function)
        answered?.Dispose() ' A dialog that the program never disposes would be finalized on unload, which Mono cannot do.
    End Sub

    ''' <summary>
    ''' Runs action, answers the first message box with the button of that text and returns the
    ''' message, or Nothing when none was shown.
    ''' </summary>
    Function Message(action As Action, Optional button As String = "OK") As String
        Dim text As String = Nothing
        WhileOpen(action, Function(f)
                              If f.GetType().Name <> "MessageBoxForm" Then Return False
                              text = CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f))
                              f.Controls.OfType(Of Button).First(Function(b) b.Text.Replace("&", "") = button).PerformClick()
                              Return True
                          End Function)
        Return text
    End Function

    ''' <summary>Calls a control's or the tray icon's own On... method, as the user's click or key does.</summary>
    Sub Raise(c As Object, method As String, e As EventArgs)
        c.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {e})
    End Sub

    ''' <summary>Runs action and returns what was written to standard output meanwhile.</summary>
    Function Output(action As Action) As String
        Dim saved = Console.Out
        Dim w As New StringWriter
        Console.SetOut(w)
        Try
            action()
        Finally
            Console.SetOut(saved)
        End Try
        Return w.ToString()
    End Function

    ''' <summary>
    ''' Each test starts from the default settings, with the pointer off the windows: Mono 6.8 sends the
    ''' pointer's events to a window even after its form is disposed, and fails there.
    ''' </summary>
    Sub Fresh()
        JalsaTix.My.Settings.Reset()
        JalsaTix.My.Settings("UpdateFolder") = UpdateServer
        Cursor.Position = Point.Empty
    End Sub

    ''' <summary>Shows the form and lets it take the window manager's first events while it lives.</summary>
    Sub Shown(f As Form)
        f.Show()
        Pump(100)
    End Sub

    ''' <summary>Pumps messages for the given time, so that timers tick.</summary>
    Sub Pump(milliseconds As Integer)
        Dim until = Date.Now.AddMilliseconds(milliseconds)
        While Date.Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
    End Sub
End Module
