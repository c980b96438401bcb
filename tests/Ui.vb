''' <summary>
''' What the tests share for driving forms.
''' </summary>
Friend Module Ui
    Friend ReadOnly RecordingsFolder As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "WelroNors", "ScreenRecordings")

    ''' <summary>Runs the message loop until the condition holds or the time is up.</summary>
    Friend Sub Pump(ByVal condition As Func(Of Boolean), ByVal milliseconds As Integer)
        Dim watch = Stopwatch.StartNew()
        Do Until condition() OrElse watch.ElapsedMilliseconds > milliseconds
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
    End Sub

    ''' <summary>Raises an event through the control's protected On method, for input that has no
    ''' public trigger, such as a click on a picture box or a typed key.</summary>
    Friend Sub Raise(ByVal target As Control, ByVal onMethod As String, ByVal e As EventArgs)
        GetType(Control).GetMethod(onMethod, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(target, {e})
    End Sub

    ''' <summary>Runs the action and answers each modal window that it opens in turn, such as a save
    ''' dialog or a message box: types the given text, if any, into the window's focused box and
    ''' accepts the window. Returns how many windows it answered.</summary>
    Friend Function Answer(ByVal texts As String(), ByVal action As Action) As Integer
        Dim answered As New List(Of Form)
        Dim watcher As New Timer With {.Interval = 300}
        AddHandler watcher.Tick,
            Sub()
                Dim window = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(open) open.Modal)
                If window IsNot Nothing AndAlso Not answered.Contains(window) AndAlso answered.Count < texts.Length Then
                    answered.Add(window)
                    If texts(answered.Count - 1) IsNot Nothing Then window.ActiveControl.Text = texts(answered.Count - 1)
                    window.AcceptButton.PerformClick()
                End If
            End Sub
        watcher.Start()
        action()
        watcher.Dispose()
        Return answered.Count
    End Function
End Module
