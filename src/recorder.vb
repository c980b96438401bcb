''' <summary>
''' Records the screen and the default audio device to a .wmv file under the user's Documents folder
''' with a Windows Media Encoder, then plays the file back in an embedded player. cmdStart_Click
''' requires a name and then calls MakeVideo. MakeVideo builds a new encoder, picks the profile
''' whose name equals quality, sets recordingPath and starts capture. Stop and Home call Stop on
''' that same encoder, so a Start must come first. A change to chkQuality only applies at the next
''' Start.
''' </summary>
Public Class recorder
    Private encoder As WMEncoderLib.WMEncoder
    ''' <summary>
    ''' This must equal an encoder profile's Name exactly, because MakeVideo matches profiles by
    ''' string comparison.
    ''' </summary>
    Private quality = "Windows Media Video 8 for Local Area Network (384 Kbps)"
    ''' <summary>
    ''' MakeVideo sets this to the full output path and cmdWatch_Click reads it, so it stays empty
    ''' until the first recording starts.
    ''' </summary>
    Private recordingPath

    Private Sub recorder_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        cmdWatch.Enabled = False
        If IO.Directory.Exists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\WelroNors\ScreenRecordings\") = False Then
            IO.Directory.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\WelroNors\ScreenRecordings\")
        End If
        cmdStop.Enabled = False
        If Dir(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\WelroNors\ScreenRecordings", FileAttribute.Directory) = "" Then
            MkDir(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\WelroNors\ScreenRecordings")
        End If
    End Sub

    Private Sub cmdStart_Click(sender As System.Object, e As System.EventArgs) Handles cmdStart.Click
        If TextBox1.Text = "" Then
            MsgBox("Please type a name for the recording", MsgBoxStyle.OkOnly)
            TextBox1.Focus()
        Else
            Label1.Text = "Recording..."
            ' While the encoder runs, only Stop is enabled, so Start cannot create a second
            ' encoder over the running one.
            cmdStart.Enabled = False
            cmdStop.Enabled = True
            cmdWatch.Enabled = False
            MakeVideo()
        End If

    End Sub

    Private Sub cmdStop_Click(sender As System.Object, e As System.EventArgs) Handles cmdStop.Click
        cmdStop.Enabled = False
        cmdStart.Enabled = True
        cmdWatch.Enabled = True
        encoder.Stop()
        Label1.Text = "Enter a name for the recording:"
    End Sub

    Private Sub cmdWatch_Click(sender As System.Object, e As System.EventArgs) Handles cmdWatch.Click
        Me.Size = Me.MaximumSize
        Try
            ' recordingPath is the file MakeVideo wrote, so an edit to the name box after Stop does
            ' not change what plays.
            AxWindowsMediaPlayer1.URL = recordingPath
        Catch ex As Exception
        End Try


    End Sub

    Private Sub chkQuality_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkQuality.CheckedChanged
        If chkQuality.Checked = True Then
            quality = "Screen Video/Audio High (CBR)"
        Else
            quality = "Windows Media Video 8 for Local Area Network (384 Kbps)"
        End If
    End Sub

    Private Sub MakeVideo()
        ' Each recording gets a new encoder, which replaces the field that Stop and Home use.
        encoder = New WMEncoderLib.WMEncoder()
        Dim objSrcGrp As WMEncoderLib.IWMEncSourceGroup2
        Dim objSrcGrpColl As WMEncoderLib.IWMEncSourceGroupCollection
        Dim objAudSrc As WMEncoderLib.IWMEncAudioSource
        Dim objVidSrc As WMEncoderLib.IWMEncVideoSource2
        Dim i As Long
        Dim j As Integer
        Dim objProfCol As WMEncoderLib.IWMEncProfileCollection
        Dim objPro As WMEncoderLib.IWMEncProfile
        Dim objFil As WMEncoderLib.IWMEncFile

        objSrcGrpColl = encoder.SourceGroupCollection
        objSrcGrp = objSrcGrpColl.Add("SG_1")
        objVidSrc = objSrcGrp.AddSource(WMEncoderLib.WMENC_SOURCE_TYPE.WMENC_VIDEO)

        objAudSrc = objSrcGrp.AddSource(WMEncoderLib.WMENC_SOURCE_TYPE.WMENC_AUDIO)


        objVidSrc.SetInput("ScreenCap://ScreenCapture1")
        objAudSrc.SetInput("Device://Default_Audio_Device")

        objProfCol = encoder.ProfileCollection

        i = objProfCol.Count

        ' The loop walks indexes 0 to Count-1, and the first profile whose name matches wins; if
        ' none matches, no profile is assigned.
        For j = 0 To i - 1
            objPro = objProfCol.Item(j)
            If objPro.Name = quality Then
                objSrcGrp.Profile = objPro
                Exit For
            End If
        Next

        objFil = encoder.File
        ' For a name "demo", the file is Documents\WelroNors\ScreenRecordings\demo.wmv. An
        ' existing file with that name is the target again.
        recordingPath = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\WelroNors\ScreenRecordings\" & TextBox1.Text & ".wmv"
        objFil.LocalFileName = recordingPath

        ' Each edge of the captured screen is trimmed by 2 pixels.
        objVidSrc.CroppingBottomMargin = 2
        objVidSrc.CroppingTopMargin = 2
        objVidSrc.CroppingLeftMargin = 2
        objVidSrc.CroppingRightMargin = 2
        encoder.Start()

    End Sub

    Private Sub cmdHome_Click(sender As System.Object, e As System.EventArgs) Handles cmdHome.Click
        ' Stop is enabled only while a recording runs.
        If cmdStop.Enabled Then encoder.Stop()
        WelroNor.Show()
        Me.Close()
    End Sub
End Class
