''' <summary>
''' Runs one screen capture per button click, optionally hiding the form and opening the result in
''' Paint.
''' </summary>
Public Class FormMain

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim filename As String = "Capture_" & Now.ToFileTime() & ".jpg"

        If checkHideMe.Checked Then
            Me.Hide()
            ' Gives the window time to vanish from the screen so the capture leaves it out.
            System.Threading.Thread.Sleep(500)
        End If
        Call Logic.ScreenCaptureEx(filename, checkShowCursor.Checked)
        If checkHideMe.Checked Then
            Me.Show()
        End If
        If checkEdit.Checked Then
            Shell("mspaint.exe " & filename, AppWinStyle.NormalFocus)
        End If
    End Sub
End Class
