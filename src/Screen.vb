' Captures the screen area lying under this form into picCapture's background image and saves it
' to a file. Capture makes the form fully transparent, copies the pixels at the form's bounds into
' a new bitmap, swaps it in for the old image and then restores partial transparency. Save maps
' the dialog's filter choice to an image format, and the layout checkboxes change how the held
' image is drawn. Reset shows WelroNor, closes this form, then clicks WelroNor's cmdScreen.
Imports System.IO
Imports System.Drawing.Imaging
Public Class Screen

    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        Dim save As New SaveFileDialog()
        Try
            save.Title = "Save File"
            save.FileName = "Screenshot"
            save.Filter = "JPEG|*.jpg|Bitmap|*.bmp|GIF|*.gif|PNG|*.png"
            If save.ShowDialog() = Windows.Forms.DialogResult.OK Then
                Dim saveFormat As ImageFormat = ImageFormat.Png
                ' FilterIndex is 1-based in filter order, so choosing Bitmap gives 2 and Bmp,
                ' while index 4 keeps the Png default.
                Select Case save.FilterIndex
                    Case 1 : saveFormat = ImageFormat.Jpeg
                    Case 2 : saveFormat = ImageFormat.Bmp
                    Case 3 : saveFormat = ImageFormat.Gif
                End Select
                ' Before any capture BackgroundImage is Nothing, and the Catch reports the
                ' resulting exception.
                picCapture.BackgroundImage.Save(save.FileName, saveFormat)
            End If
        Catch ex As Exception : MsgBox("The image was not saved: " & ex.Message, MsgBoxStyle.Exclamation) : End Try
        ' Reached after the Try whether the save worked or threw, so the dialog is disposed either
        ' way.
        save.Dispose()

    End Sub

    Private Sub cmdCapture_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCapture.Click
        ' Opacity 0 lets CopyFromScreen pick up what lies behind the form rather than the form
        ' itself.
        Me.Opacity = 0
        Dim r As Rectangle
        Dim Image As Bitmap
        Dim G As Graphics
        r = Me.Bounds
        Image = New Bitmap(Me.Bounds.Width, Me.Bounds.Height, PixelFormat.Format32bppArgb)
        G = Graphics.FromImage(Image)
        ' Copies from the form's top-left screen point to the bitmap origin, over exactly the
        ' form's size.
        G.CopyFromScreen(r.X, r.Y, _
            0, _
            0, _
            r.Size, _
            CopyPixelOperation.SourceCopy)
        G.Dispose()

        ' The previous bitmap is disposed before being replaced, so repeated captures don't keep
        ' earlier images alive.
        If picCapture.BackgroundImage IsNot Nothing Then picCapture.BackgroundImage.Dispose()
        picCapture.BackgroundImage = Image
        ' Back to the designer's 0.8, so the next region shows through the form.
        Me.Opacity = 0.8

    End Sub

    Private Sub cmdHome_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHome.Click
        Application.Restart()
    End Sub

    Private Sub chkCenter_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        picCapture.BackgroundImageLayout = ImageLayout.Center
    End Sub

    Private Sub chkZoom_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkZoom.CheckedChanged
        picCapture.BackgroundImageLayout = ImageLayout.Zoom
    End Sub

    Private Sub chkStretch_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkStretch.CheckedChanged
        picCapture.BackgroundImageLayout = ImageLayout.Stretch
    End Sub

    Private Sub lnkKiwi_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkKiwi.LinkClicked
        System.Diagnostics.Process.Start("Iexplore", "http://vendor-site.example")
    End Sub

    Private Sub cmdReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdReset.Click
        WelroNor.Show()
        Me.Close()
        ' Runs only after this form has been closed.
        WelroNor.cmdScreen.PerformClick()
    End Sub
End Class
