''' <summary>
''' WelroNor's home and its three tools, driven through their own controls as the program joins them.
''' </summary>
Public Class HomeTests

    <Fact>
    Public Sub LoadMakesTheRecordingsFolderAndCameraOpensTheCamera()
        ' The folder is deleted only when it exists and is empty, so that loading the home form
        ' has to create it again; a folder that holds recordings is left alone.
        If IO.Directory.Exists(RecordingsFolder) AndAlso Not IO.Directory.EnumerateFileSystemEntries(RecordingsFolder).Any() Then
            IO.Directory.Delete(RecordingsFolder)
        End If
        Dim home As New WelroNor()
        home.Show()
        Assert.True(IO.Directory.Exists(RecordingsFolder))
        ' The camera button must hide the home form and open exactly one KiwiCamerar, since Single
        ' throws if there are none or several.
        home.cmdCamera.PerformClick()
        Assert.False(home.Visible)
        Dim camera = Application.OpenForms.OfType(Of KiwiCamerar)().Single()
        Assert.True(camera.Visible)
        camera.Close()
    End Sub
End Class

Public Class ScreenTests

    <Fact>
    Public Sub CaptureFillsThePictureWithTheWindowAndTheChoiceSetsItsLayout()
        Using form As New Screen()
            form.Show()
            form.cmdCapture.PerformClick()
            ' The picture has the form's outer size, so the capture covers the whole window,
            ' border included.
            Assert.Equal(form.Bounds.Size, form.picCapture.BackgroundImage.Size)
            form.chkStretch.Checked = True
            Assert.Equal(ImageLayout.Stretch, form.picCapture.BackgroundImageLayout)
            ' Checking Zoom after Stretch shows that the later choice replaces the earlier layout.
            form.chkZoom.Checked = True
            Assert.Equal(ImageLayout.Zoom, form.picCapture.BackgroundImageLayout)
        End Using
    End Sub
End Class

Public Class CameraTests

    <Fact>
    Public Sub SnapsFillTheFirstEmptySlotAndSixFullTakeNoSeventh()
        Using camera As New KiwiCamerar()
            camera.Show()
            ' The slots are listed in the order they fill, so all six images can be compared in
            ' one step.
            Dim slots = {camera.snapOne, camera.snapTwo, camera.snapThree, camera.snapFour, camera.SnapFive, camera.SnapSix}
            camera.cmdSnap.PerformClick()
            Assert.NotNull(camera.snapOne.BackgroundImage)
            Assert.Null(camera.snapTwo.BackgroundImage)
            Assert.True(camera.cmdOneSave.Visible)
            Assert.False(camera.cmdTwoSave.Visible)
            For i = 2 To 6
                camera.cmdSnap.PerformClick()
            Next
            Assert.True(camera.cmdSixDelete.Visible)
            ' The images are taken before the seventh snap and then compared by reference, so a
            ' full row that replaced any slot would fail as well as one that added a snap.
            Dim full = slots.Select(Function(s) s.BackgroundImage).ToArray()
            camera.cmdSnap.PerformClick()
            Assert.Equal(full, slots.Select(Function(s) s.BackgroundImage).ToArray())

            ' With slot two emptied, the next snap must go back into that gap and not past slot
            ' six, which shows that snaps look for the first empty slot.
            camera.cmdTwoDelete.PerformClick()
            Assert.Null(camera.snapTwo.BackgroundImage)
            Assert.False(camera.cmdTwoSave.Visible)
            camera.cmdSnap.PerformClick()
            Assert.NotNull(camera.snapTwo.BackgroundImage)
            Assert.True(camera.cmdTwoDelete.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub OpeningASlotStopsThePreviewAndRemoveOrResetRestartsIt()
        Using camera As New KiwiCamerar()
            camera.Show()
            ' Pumping lets the preview timer run, for up to three seconds, until a first camera
            ' frame reaches the main picture.
            Pump(Function() camera.PictureBox1.BackgroundImage IsNot Nothing, 3000)
            Assert.NotNull(camera.PictureBox1.BackgroundImage)
            camera.cmdSnap.PerformClick()
            Raise(camera.snapOne, "OnClick", EventArgs.Empty)
            ' Opening slot one stops the preview, shows that very image object in the main picture
            ' and enables Save.
            Assert.False(camera.Timer1.Enabled)
            Assert.Same(camera.snapOne.BackgroundImage, camera.PictureBox1.BackgroundImage)
            Assert.True(camera.cmdSave.Enabled)
            ' Reset restarts the preview and disables Save again.
            camera.cmdReset.PerformClick()
            Assert.True(camera.Timer1.Enabled)
            Assert.False(camera.cmdSave.Enabled)

            Raise(camera.snapOne, "OnClick", EventArgs.Empty)
            ' Deleting the slot that is open has the same effect as Reset, and it also empties the
            ' slot.
            camera.cmdOneDelete.PerformClick()
            Assert.True(camera.Timer1.Enabled)
            Assert.False(camera.cmdSave.Enabled)
            Assert.Null(camera.snapOne.BackgroundImage)
        End Using
    End Sub

    <Fact>
    Public Sub TheDelayCountsDownSnapsOnceAndShowsFiveAgain()
        Using camera As New KiwiCamerar()
            camera.Show()
            ' The delay counts down in the button's caption from 5, and the first wait ends at the
            ' first change, which must be to 4, with no snap taken yet.
            camera.cmdDelay.PerformClick()
            Pump(Function() camera.cmdDelay.Text <> "5", 3000)
            Assert.Equal("4", camera.cmdDelay.Text)
            Assert.Null(camera.snapOne.BackgroundImage)
            ' Eight seconds leaves room for the remaining ticks, and the countdown is over when
            ' Timer2 turns itself off.
            Pump(Function() Not camera.Timer2.Enabled, 8000)
            ' When the countdown ends, the caption is back to 5 and exactly one snap fills slot
            ' one.
            Assert.Equal("5", camera.cmdDelay.Text)
            Assert.NotNull(camera.snapOne.BackgroundImage)
            Assert.Null(camera.snapTwo.BackgroundImage)
        End Using
    End Sub

    <Fact>
    Public Sub SaveImageWritesTheChosenTypeAndTellsOfAFailedSave()
        ' The path has no extension: the save adds .bmp, which is why the file is read back with
        ' that ending.
        Dim file = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N"))
        Try
            Using camera As New KiwiCamerar()
                camera.Show()
                camera.cmdSnap.PerformClick()
                Raise(camera.snapOne, "OnClick", EventArgs.Empty)
                ' One answered window means the save dialog was accepted and no message box
                ' followed.
                Assert.Equal(1, Answer({file}, AddressOf camera.cmdSave.PerformClick))
                Using saved = Image.FromFile(file & ".bmp")
                    ' RawFormat shows that the image was really encoded as a bitmap, not only
                    ' named as one.
                    Assert.Equal(Imaging.ImageFormat.Bmp, saved.RawFormat)
                End Using

                ' Nothing, not even root, can write a file into /proc.
                Assert.Equal(2, Answer({"/proc/KiwiCam", Nothing}, AddressOf camera.cmdSave.PerformClick))
            End Using
        Finally
            IO.File.Delete(file & ".bmp")
        End Try
    End Sub
End Class

Public Class RecorderTests

    <Fact>
    Public Sub StartRecordsTheNamedFileStopEnablesWatchAndWatchPointsThePlayerAtIt()
        Dim name = "test-" & Guid.NewGuid().ToString("N")
        ' The recorder is expected to write the typed name with .wmv into the shared recordings
        ' folder.
        Dim file = IO.Path.Combine(RecordingsFolder, name & ".wmv")
        Try
            Using rec As New recorder()
                rec.Show()
                rec.TextBox1.Text = name
                rec.cmdStart.PerformClick()
                Assert.False(rec.cmdStart.Enabled)
                Assert.False(rec.cmdWatch.Enabled)
                rec.cmdStop.PerformClick()
                Assert.True(rec.cmdWatch.Enabled)
                ' The stub encoder's lines show the default first profile, then the screen source
                ' with 2 cropped from each side, then the audio device, which means video is added
                ' before audio.
                Assert.Equal({"Windows Media Video 8 for Local Area Network (384 Kbps)", "ScreenCap://ScreenCapture1", "Cropping margins (top right bottom left): 2 2 2 2", "Device://Default_Audio_Device"}, IO.File.ReadAllLines(file))

                ' The quality box picks the second profile, and the new recording overwrites the
                ' same file.
                rec.chkQuality.Checked = True
                rec.cmdStart.PerformClick()
                rec.cmdStop.PerformClick()
                Assert.Equal("Screen Video/Audio High (CBR)", IO.File.ReadAllLines(file)(0))

                rec.cmdWatch.PerformClick()
                Assert.Equal(rec.MaximumSize, rec.Size)
                ' Backslashes are turned into slashes so that the comparison holds whichever
                ' separator the recorder used to build the path.
                Assert.Equal(file, rec.AxWindowsMediaPlayer1.URL.Replace("\", "/"))

                ' Home is pressed without Stop; opening the file with FileShare.None succeeds only
                ' if nothing holds it open, so leaving through Home must close the encoder's
                ' output.
                rec.cmdStart.PerformClick()
                rec.cmdHome.PerformClick()
                IO.File.Open(file, IO.FileMode.Open, IO.FileAccess.ReadWrite, IO.FileShare.None).Dispose()
                ' Home must have opened exactly one WelroNor, and closing it ends the test's open
                ' windows.
                Application.OpenForms.OfType(Of WelroNor)().Single().Close()
            End Using
        Finally
            IO.File.Delete(file)
        End Try
    End Sub
End Class
