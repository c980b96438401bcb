' Runs a webcam capture form: a timer refreshes a live preview from the first camera the
' TouchlessLib manager lists, and each snap copies the current frame into the first empty one of
' six thumbnail slots. Clicking a thumbnail stops the preview timer and shows that snap in the
' main picture box, where the main save button writes it out. Deleting a slot or resetting
' restarts the live view and greys out the main save button. Every save uses a SaveFileDialog
' whose chosen filter picks the image format through SaveFormat, and a second timer counts the
' delay button's caption down before firing a snap.
Imports System.IO
Imports System.Drawing.Imaging
Imports TouchlessLib


Public Class KiwiCamerar

    ''' <summary>
    ''' Created together with the form; every frame the form shows or saves comes from this
    ''' manager's CurrentCamera.
    ''' </summary>
    Public Touchless As New TouchlessMgr
    ''' <summary>
    ''' Runs when the form is constructed, before Load; ElementAt(0) throws on an empty sequence, so
    ''' the form cannot be built unless at least one camera is listed.
    ''' </summary>
    Public Camera1 As Camera = Touchless.Cameras.ElementAt(0)

    ''' <summary>
    ''' All six slots start empty, so their per-slot delete and save buttons stay hidden until
    ''' cmdSnap_Click fills a slot.
    ''' </summary>
    Private Sub Camera_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cmdOneDelete.Hide()
        cmdOneSave.Hide()
        cmdTwoDelete.Hide()
        cmdTwoSave.Hide()
        cmdThreeDelete.Hide()
        cmdThreeSave.Hide()
        cmdFourDelete.Hide()
        cmdFourSave.Hide()
        cmdFiveDelete.Hide()
        cmdFiveSave.Hide()
        cmdSixDelete.Hide()
        cmdSixSave.Hide()
        cmdSave.BackColor = Color.DarkGray

        ' Timer1_Tick and cmdSnap_Click both read Touchless.CurrentCamera, so the camera must be
        ' assigned here before either of them runs.
        Touchless.CurrentCamera = Camera1

    End Sub

    'Snap Function
    Private Sub cmdSnap_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSnap.Click
        ' Fills only the lowest-numbered empty slot, in order one to six, and does nothing when
        ' all six hold images. For example, with slots one to three filled and slot two then
        ' deleted, the next snap goes back into slot two.
        If snapOne.BackgroundImage Is Nothing Then
            snapOne.BackgroundImage = Touchless.CurrentCamera.GetCurrentImage
            snapOne.BackgroundImageLayout = ImageLayout.Stretch
            ' The slot's buttons are shown only while it holds an image, so the per-slot save
            ' handlers always find an image to save.
            cmdOneDelete.Show()
            cmdOneSave.Show()
        ElseIf snapTwo.BackgroundImage Is Nothing Then
            snapTwo.BackgroundImage = Touchless.CurrentCamera.GetCurrentImage
            snapTwo.BackgroundImageLayout = ImageLayout.Stretch
            cmdTwoDelete.Show()
            cmdTwoSave.Show()
        ElseIf snapThree.BackgroundImage Is Nothing Then
            snapThree.BackgroundImage = Touchless.CurrentCamera.GetCurrentImage
            snapThree.BackgroundImageLayout = ImageLayout.Stretch
            cmdThreeDelete.Show()
            cmdThreeSave.Show()
        ElseIf snapFour.BackgroundImage Is Nothing Then
            snapFour.BackgroundImage = Touchless.CurrentCamera.GetCurrentImage
            snapFour.BackgroundImageLayout = ImageLayout.Stretch
            cmdFourDelete.Show()
            cmdFourSave.Show()
        ElseIf SnapFive.BackgroundImage Is Nothing Then
            SnapFive.BackgroundImage = Touchless.CurrentCamera.GetCurrentImage
            SnapFive.BackgroundImageLayout = ImageLayout.Stretch
            cmdFiveDelete.Show()
            cmdFiveSave.Show()
        ElseIf SnapSix.BackgroundImage Is Nothing Then
            SnapSix.BackgroundImage = Touchless.CurrentCamera.GetCurrentImage
            SnapSix.BackgroundImageLayout = ImageLayout.Stretch
            cmdSixDelete.Show()
            cmdSixSave.Show()
        End If
    End Sub

    'Camera Image Function
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Each tick replaces the preview with a fresh frame, so any snap shown in PictureBox1 is
        ' overwritten unless a thumbnail click has stopped this timer.
        PictureBox1.BackgroundImage = Touchless.CurrentCamera.GetCurrentImage
        PictureBox1.BackgroundImageLayout = ImageLayout.Stretch
    End Sub

    'Home Button
    Private Sub cmdHome_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHome.Click
        ' The other form is shown before this one closes.
        WelroNor.Show()
        Me.Close()
    End Sub

    'Save Image Function
    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        ' Saves whatever PictureBox1 shows: the chosen snap while Timer1 is stopped, otherwise the
        ' latest live frame.
        Dim dlgSave As New SaveFileDialog
        Try
            dlgSave.Title = "Save File"
            dlgSave.FileName = "KiwiCam"
            dlgSave.Filter = "JPEG|*.jpg|Bitmap|*.bmp|GIF|*.gif|PNG|*.png"
            ' The dialog starts on the Bitmap filter; after it closes, FilterIndex holds the
            ' filter the user picked.
            dlgSave.FilterIndex = 2

            If dlgSave.ShowDialog() = Windows.Forms.DialogResult.OK Then
                ' The format comes from the selected filter, not from the extension typed into the
                ' file name. Choosing the PNG entry gives FilterIndex 4, and SaveFormat returns
                ' Png.
                PictureBox1.BackgroundImage.Save(dlgSave.FileName, SaveFormat(dlgSave.FilterIndex))
            End If

        Catch ex As Exception
            ' Every exception is caught here, so a failed save only shows a message and execution
            ' still reaches Dispose below.
            MsgBox("The image was not saved: " & ex.Message, MsgBoxStyle.Exclamation)
        End Try
        dlgSave.Dispose()
    End Sub

    ' The image format of each Filter entry, in order: FilterIndex is one-based, so 2 gives Bitmap.
    Private Function SaveFormat(ByVal filterIndex As Integer) As ImageFormat
        Return {ImageFormat.Jpeg, ImageFormat.Bmp, ImageFormat.Gif, ImageFormat.Png}(filterIndex - 1)
    End Function

    'Open Snap
    Private Sub snapOne_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles snapOne.Click
        ' Stopping the preview timer first keeps Timer1_Tick from overwriting the chosen snap in
        ' PictureBox1 before it is saved.
        Timer1.Stop()
        PictureBox1.BackgroundImage = snapOne.BackgroundImage
        PictureBox1.BackgroundImageLayout = ImageLayout.Stretch
        ' The main save button becomes active only while a snap is frozen in the preview.
        cmdSave.Enabled = True
        cmdSave.BackColor = Color.CornflowerBlue
    End Sub
    ''' <summary>
    ''' Works like snapOne_Click, for the second slot.
    ''' </summary>
    Private Sub snapTwo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles snapTwo.Click
        Timer1.Stop()
        PictureBox1.BackgroundImage = snapTwo.BackgroundImage
        PictureBox1.BackgroundImageLayout = ImageLayout.Stretch
        cmdSave.Enabled = True
        cmdSave.BackColor = Color.CornflowerBlue
    End Sub
    Private Sub snapThree_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles snapThree.Click
        Timer1.Stop()
        PictureBox1.BackgroundImage = snapThree.BackgroundImage
        PictureBox1.BackgroundImageLayout = ImageLayout.Stretch
        cmdSave.Enabled = True
        cmdSave.BackColor = Color.CornflowerBlue
    End Sub
    Private Sub snapFour_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles snapFour.Click
        Timer1.Stop()
        PictureBox1.BackgroundImage = snapFour.BackgroundImage
        PictureBox1.BackgroundImageLayout = ImageLayout.Stretch
        cmdSave.Enabled = True
        cmdSave.BackColor = Color.CornflowerBlue
    End Sub
    Private Sub SnapFive_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SnapFive.Click
        Timer1.Stop()
        PictureBox1.BackgroundImage = SnapFive.BackgroundImage
        PictureBox1.BackgroundImageLayout = ImageLayout.Stretch
        cmdSave.Enabled = True
        cmdSave.BackColor = Color.CornflowerBlue
    End Sub

    ''' <summary>
    ''' Works like snapOne_Click, for the sixth slot.
    ''' </summary>
    Private Sub SnapSix_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SnapSix.Click
        Timer1.Stop()
        PictureBox1.BackgroundImage = SnapSix.BackgroundImage
        PictureBox1.BackgroundImageLayout = ImageLayout.Stretch
        cmdSave.Enabled = True
        cmdSave.BackColor = Color.CornflowerBlue
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        ' Clicking the live preview goes through cmdSnap_Click, so it uses the same
        ' first-empty-slot rule.
        cmdSnap.PerformClick()
    End Sub
    Private Sub cmdDelay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelay.Click
        ' Start does not reset the caption, so clicking again during a countdown lets it continue
        ' from where it is.
        Timer2.Enabled = True
        Timer2.Start()
    End Sub
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ' The caption itself serves as the counter. CDbl parses it, so a caption that is not a
        ' number throws here, and CStr of a whole Double gives "4" rather than "4.0", so the test
        ' below can match "0".
        cmdDelay.Text = CStr(CDbl(cmdDelay.Text) - 1)
        ' Starting from "5", the fifth tick reaches "0", takes the snap, stops the timer and
        ' restores "5" for the next delayed shot.
        If cmdDelay.Text = "0" Then
            cmdSnap.PerformClick()
            Timer2.Stop()
            cmdDelay.Text = "5"
        End If
    End Sub


'Delete
    Private Sub cmdOneDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOneDelete.Click
        ' Clearing the image marks the slot as empty again for cmdSnap_Click.
        snapOne.BackgroundImage = Nothing
        cmdOneDelete.Hide()
        cmdOneSave.Hide()
        ' The main save is disabled and the live view restarted no matter which snap was shown in
        ' the preview.
        cmdSave.Enabled = False
        cmdSave.BackColor = Color.DarkGray
        Timer1.Start()
    End Sub
    Private Sub cmdTwoDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTwoDelete.Click
        snapTwo.BackgroundImage = Nothing
        cmdTwoDelete.Hide()
        cmdTwoSave.Hide()
        cmdSave.Enabled = False
        cmdSave.BackColor = Color.DarkGray
        Timer1.Start()
    End Sub
    Private Sub cmdThreeDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdThreeDelete.Click
        snapThree.BackgroundImage = Nothing
        cmdThreeDelete.Hide()
        cmdThreeSave.Hide()
        cmdSave.Enabled = False
        cmdSave.BackColor = Color.DarkGray
        Timer1.Start()
    End Sub

    Private Sub cmdFourDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFourDelete.Click
        snapFour.BackgroundImage = Nothing
        cmdFourDelete.Hide()
        cmdFourSave.Hide()
        cmdSave.Enabled = False
        cmdSave.BackColor = Color.DarkGray
        Timer1.Start()
    End Sub
    Private Sub cmdFiveDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFiveDelete.Click
        SnapFive.BackgroundImage = Nothing
        cmdFiveDelete.Hide()
        cmdFiveSave.Hide()
        cmdSave.Enabled = False
        cmdSave.BackColor = Color.DarkGray
        Timer1.Start()
    End Sub
    Private Sub cmdSixDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSixDelete.Click
        SnapSix.BackgroundImage = Nothing
        cmdSixDelete.Hide()
        cmdSixSave.Hide()
        cmdSave.Enabled = False
        cmdSave.BackColor = Color.DarkGray
        Timer1.Start()
    End Sub

    'Save Snaps
    Private Sub cmdOneSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOneSave.Click
        ' Works like cmdSave_Click but saves slot one's own image, whatever the main preview
        ' shows.
        Dim dlgSave As New SaveFileDialog
        Try
            dlgSave.Title = "Save File"
            dlgSave.FileName = "KiwiCam"
            dlgSave.Filter = "JPEG|*.jpg|Bitmap|*.bmp|GIF|*.gif|PNG|*.png"
            dlgSave.FilterIndex = 2

            If dlgSave.ShowDialog() = Windows.Forms.DialogResult.OK Then
                snapOne.BackgroundImage.Save(dlgSave.FileName, SaveFormat(dlgSave.FilterIndex))
            End If

        Catch ex As Exception
            MsgBox("The image was not saved: " & ex.Message, MsgBoxStyle.Exclamation)
        End Try
        dlgSave.Dispose()
    End Sub

    ''' <summary>
    ''' Works like cmdOneSave_Click, for the second slot.
    ''' </summary>
    Private Sub cmdTwoSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTwoSave.Click
        Dim dlgSave As New SaveFileDialog
        Try
            dlgSave.Title = "Save File"
            dlgSave.FileName = "KiwiCam"
            dlgSave.Filter = "JPEG|*.jpg|Bitmap|*.bmp|GIF|*.gif|PNG|*.png"
            dlgSave.FilterIndex = 2

            If dlgSave.ShowDialog() = Windows.Forms.DialogResult.OK Then
                snapTwo.BackgroundImage.Save(dlgSave.FileName, SaveFormat(dlgSave.FilterIndex))
            End If

        Catch ex As Exception
            MsgBox("The image was not saved: " & ex.Message, MsgBoxStyle.Exclamation)
        End Try
        dlgSave.Dispose()
    End Sub
    Private Sub cmdThreeSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdThreeSave.Click
        Dim dlgSave As New SaveFileDialog
        Try
            dlgSave.Title = "Save File"
            dlgSave.FileName = "KiwiCam"
            dlgSave.Filter = "JPEG|*.jpg|Bitmap|*.bmp|GIF|*.gif|PNG|*.png"
            dlgSave.FilterIndex = 2

            If dlgSave.ShowDialog() = Windows.Forms.DialogResult.OK Then
                snapThree.BackgroundImage.Save(dlgSave.FileName, SaveFormat(dlgSave.FilterIndex))
            End If

        Catch ex As Exception
            MsgBox("The image was not saved: " & ex.Message, MsgBoxStyle.Exclamation)
        End Try
        dlgSave.Dispose()
    End Sub

    Private Sub cmdFourSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFourSave.Click
        Dim dlgSave As New SaveFileDialog
        Try
            dlgSave.Title = "Save File"
            dlgSave.FileName = "KiwiCam"
            dlgSave.Filter = "JPEG|*.jpg|Bitmap|*.bmp|GIF|*.gif|PNG|*.png"
            dlgSave.FilterIndex = 2

            If dlgSave.ShowDialog() = Windows.Forms.DialogResult.OK Then
                snapFour.BackgroundImage.Save(dlgSave.FileName, SaveFormat(dlgSave.FilterIndex))
            End If

        Catch ex As Exception
            MsgBox("The image was not saved: " & ex.Message, MsgBoxStyle.Exclamation)
        End Try
        dlgSave.Dispose()
    End Sub
    Private Sub cmdFiveSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFiveSave.Click
        Dim dlgSave As New SaveFileDialog
        Try
            dlgSave.Title = "Save File"
            dlgSave.FileName = "KiwiCam"
            dlgSave.Filter = "JPEG|*.jpg|Bitmap|*.bmp|GIF|*.gif|PNG|*.png"
            dlgSave.FilterIndex = 2

            If dlgSave.ShowDialog() = Windows.Forms.DialogResult.OK Then
                SnapFive.BackgroundImage.Save(dlgSave.FileName, SaveFormat(dlgSave.FilterIndex))
            End If

        Catch ex As Exception
            MsgBox("The image was not saved: " & ex.Message, MsgBoxStyle.Exclamation)
        End Try
        dlgSave.Dispose()
    End Sub

    ''' <summary>
    ''' Works like cmdOneSave_Click, for the sixth slot.
    ''' </summary>
    Private Sub cmdSixSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSixSave.Click
        Dim dlgSave As New SaveFileDialog
        Try
            dlgSave.Title = "Save File"
            dlgSave.FileName = "KiwiCam"
            dlgSave.Filter = "JPEG|*.jpg|Bitmap|*.bmp|GIF|*.gif|PNG|*.png"
            dlgSave.FilterIndex = 2

            If dlgSave.ShowDialog() = Windows.Forms.DialogResult.OK Then
                SnapSix.BackgroundImage.Save(dlgSave.FileName, SaveFormat(dlgSave.FilterIndex))
            End If

        Catch ex As Exception
            MsgBox("The image was not saved: " & ex.Message, MsgBoxStyle.Exclamation)
        End Try
        dlgSave.Dispose()
    End Sub
    ''' <summary>
    ''' Returns to the live view without clearing any slot, so all existing snaps are kept.
    ''' </summary>
    Private Sub cmdReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdReset.Click
        Timer1.Start()
        cmdSave.Enabled = False
        cmdSave.BackColor = Color.DarkGray
    End Sub
End Class
