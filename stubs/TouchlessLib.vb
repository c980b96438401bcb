' Stand-in for TouchlessLib, the webcam library, and its camera (a device that is not here):
' one camera whose frames are plain pictures drawn with the time, so successive frames differ.

Namespace TouchlessLib

    Public Class TouchlessMgr
        Public ReadOnly Property Cameras As New List(Of Camera) From {New Camera()}
        Public Property CurrentCamera As Camera
    End Class

    Public Class Camera
        Private frameCount As Integer

        Public Function GetCurrentImage() As Bitmap
            frameCount += 1
            Dim frame As New Bitmap(320, 240)
            Using g As Graphics = Graphics.FromImage(frame)
                g.Clear(Color.DimGray)
                g.DrawString(Now.ToString("HH:mm:ss.fff") & "  #" & frameCount, SystemFonts.DefaultFont, Brushes.White, 10, 10)
            End Using
            Return frame
        End Function
    End Class
End Namespace
