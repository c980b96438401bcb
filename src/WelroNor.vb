'WelroNor: a simple webcam and screen capture program

Public Class WelroNor

    ''' <summary>
    ''' Each button opens the chosen window and then closes this one; the recorder's Home button
    ''' shows it again.
    ''' </summary>
    Private Sub cmdScreen_Click(sender As System.Object, e As System.EventArgs) Handles cmdScreen.Click
        Screen.Show()
        Me.Close()
    End Sub

    Private Sub cmdCamera_Click(sender As System.Object, e As System.EventArgs) Handles cmdCamera.Click
        KiwiCamerar.Show()
        Me.Close()
    End Sub

    Private Sub lnkKiwi_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkKiwi.LinkClicked
        Process.Start("http://fernleaf.example")
    End Sub

    Private Sub cmdRecord_Click(sender As System.Object, e As System.EventArgs) Handles cmdRecord.Click
        recorder.Show()
        Me.Close()
    End Sub

    Private Sub WelroNor_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The start window makes sure the recordings folder exists before any tool runs, so the
        ' recorder always has somewhere to write its .wmv file. CreateDirectory also creates the
        ' WelroNors parent.
        If IO.Directory.Exists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\WelroNors\ScreenRecordings\") = False Then
            IO.Directory.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\WelroNors\ScreenRecordings\")
        End If
    End Sub
End Class
