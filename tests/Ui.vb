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
End Module
