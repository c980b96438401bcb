''' <summary>
''' Captures the primary screen to a JPEG file through Win32 GDI calls. ScreenCaptureEx gets the
''' desktop device context, copies it into a compatible memory bitmap, optionally draws the cursor
''' on it, frees the device contexts, and passes the bitmap to System.Drawing for saving. Cursor
''' drawing must happen before the memory DC is deleted.
''' </summary>
Module Logic

    'API Declarations for Screen CAPTURE
    Private Const SM_CXSCREEN As Integer = 0
    Private Const SM_CYSCREEN As Integer = 1
    Private Const SRCCOPY As Integer = &HCC0020
    Private Const WS_EX_TRANSPARENT As Long = 32


    Declare Function GetSystemMetrics Lib "user32" (ByVal nIndex As Integer) As Integer
    Declare Function GetDesktopWindow Lib "user32" () As IntPtr
    Declare Function GetDC Lib "user32" (ByVal hwnd As IntPtr) As IntPtr

    Declare Function CreateCompatibleDC Lib "gdi32" (ByVal hdc As IntPtr) As IntPtr
    Declare Function CreateCompatibleBitmap Lib "gdi32" (ByVal hdc As IntPtr, ByVal nWidth As Integer, ByVal nHeight As Integer) As IntPtr
    Declare Function SelectObject Lib "gdi32" (ByVal hdc As IntPtr, ByVal hObject As IntPtr) As IntPtr
    Declare Function BitBlt Lib "gdi32" (ByVal hDestDC As IntPtr, ByVal x As Integer, ByVal y As Integer, ByVal nWidth As Integer, ByVal nHeight As Integer, ByVal hSrcDC As IntPtr, ByVal xSrc As Integer, ByVal ySrc As Integer, ByVal dwRop As Integer) As Integer
    Declare Function ReleaseDC Lib "user32" (ByVal hwnd As IntPtr, ByVal hdc As IntPtr) As Integer
    Declare Function DeleteDC Lib "gdi32" (ByVal hdc As IntPtr) As Integer

    Declare Function DeleteObject Lib "gdi32" (ByVal hObject As IntPtr) As Integer
    Declare Function GetCursor Lib "user32" () As IntPtr
    Declare Function CopyIcon Lib "user32" (ByVal hIcon As IntPtr) As IntPtr
    Declare Function DrawIcon Lib "user32" (ByVal hdc As IntPtr, ByVal x As Integer, ByVal y As Integer, ByVal hIcon As IntPtr) As Integer
    Declare Function DestroyIcon Lib "user32" (ByVal hIcon As IntPtr) As Integer
    ''' <summary>
    ''' Receives the cursor position from GetCursorPos in screen coordinates.
    ''' </summary>
    Public Structure POINTAPI
        Dim x As UInt32
        Dim y As UInt32
    End Structure
    Declare Function GetCursorPos Lib "user32" (ByRef lpPoint As POINTAPI) As Integer

    Public Structure RECT
        Dim Left As UInt32
        Dim Top As UInt32
        Dim Right As UInt32
        Dim Bottom As UInt32
    End Structure

    Declare Function DrawText Lib "user32" Alias "DrawTextA" (ByVal hdc As Long, ByVal lpStr As String, ByVal nCount As Long, ByVal lpRect As RECT, ByVal wFormat As Long) As Long
    Declare Function SetTextColor Lib "gdi32" (ByVal hdc As Long, ByVal crColor As Long) As Long
    Declare Function SetBkColor Lib "gdi32" (ByVal hdc As Long, ByVal crColor As Long) As Long
    Declare Function SetBkMode Lib "gdi32" (ByVal hdc As Long, ByVal nBkMode As Long) As Long

    ''' <summary>
    ''' Saves the primary screen to filename as JPEG, adding the mouse cursor when bCursor is set; a
    ''' relative filename resolves against the current directory.
    ''' </summary>
    Sub ScreenCaptureEx(ByVal filename As String, Optional ByVal bCursor As Boolean = False)

        Dim nXEnd, nYEnd As Long
        Dim nXDest As Integer = 0
        Dim nYDest As Integer = 0


        ' End coordinates are inclusive, so a 1920 by 1080 screen gives nXEnd 1919 and nYEnd 1079,
        ' and the width and height below come back to 1920 and 1080.
        nXEnd = GetSystemMetrics(SM_CXSCREEN) - 1 ' get screen width and height

        nYEnd = GetSystemMetrics(SM_CYSCREEN) - 1

        Dim nWidth As Long = nXEnd - nXDest + 1

        Dim nHeight As Long = nYEnd - nYDest + 1

        ' Scren Capture
        Dim hDesktopWnd As IntPtr
        hDesktopWnd = GetDesktopWindow()

        Dim hDesktopDC As IntPtr ' get te hDC of the desktop window

        hDesktopDC = GetDC(hDesktopWnd)

        Dim hCaptureDC As IntPtr ' create a memory DC compatible with the desktop DC

        hCaptureDC = CreateCompatibleDC(hDesktopDC)

        Dim hCaptureBitmap As IntPtr ' Create a memory Bitmap compatible with the desktop DC

        ' Matching the desktop DC's format lets BitBlt copy pixels without conversion; selecting
        ' it into the memory DC makes it BitBlt's target.
        hCaptureBitmap = CreateCompatibleBitmap(hDesktopDC, nWidth, nHeight)

        ' select then new Bitmap
        SelectObject(hCaptureDC, hCaptureBitmap)

        ' Copy the Portion of the Screen we want  in our memory bitmap
        BitBlt(hCaptureDC, 0, 0, nWidth, nHeight, hDesktopDC, nXDest, nYDest, SRCCOPY)

        If bCursor Then
            'Include cursor on the screenshot
            Dim hc As IntPtr = GetCursor()
            ' The cursor is drawn from a private copy, which is destroyed right after use.
            Dim hc2 As IntPtr = CopyIcon(hc)
            Dim p As POINTAPI
            GetCursorPos(p)
            ' Screen coordinates minus the capture origin give bitmap coordinates; with the origin
            ' at 0,0 they are equal.
            DrawIcon(hCaptureDC, p.x - nXDest, p.y - nYDest, hc2)
            DestroyIcon(hc2)
        End If

        ' Both DCs are freed before the bitmap is read; deleting the memory DC also leaves the
        ' bitmap no longer selected into any DC.
        ReleaseDC(hDesktopWnd, hDesktopDC)

        DeleteDC(hCaptureDC)

        'Next, save the image to a file
        Using img As System.Drawing.Image = Bitmap.FromHbitmap(hCaptureBitmap)

            ' The GDI bitmap is freed only after FromHbitmap has built the Image, which keeps its
            ' own copy of the pixels.
            DeleteObject(hCaptureBitmap)

            ' Written as JPEG whatever extension filename carries.
            img.Save(filename, System.Drawing.Imaging.ImageFormat.Jpeg)
        End Using

    End Sub

End Module
