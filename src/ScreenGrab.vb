Imports System.Runtime.InteropServices

Module ScreenGrab
    Private Declare Function CreateDC Lib "GDI32" Alias "CreateDCA" (ByVal lpDriverName As String, ByVal lpDeviceName As String, ByVal lpOutput As String, ByVal lpInitData As String) As IntPtr
    Private Declare Function CreateCompatibleDC Lib "GDI32" (ByVal hDC As IntPtr) As IntPtr
    Private Declare Function CreateCompatibleBitmap Lib "GDI32" (ByVal hDC As IntPtr, _
    ByVal nWidth As Integer, _
    ByVal nHeight As Integer) As IntPtr
    Private Declare Function SelectObject Lib "GDI32" (ByVal hDC As IntPtr, _
        ByVal hObject As IntPtr) As IntPtr
    Private Declare Function BitBlt Lib "GDI32" (ByVal srchDC As IntPtr, _
        ByVal srcX As Integer, _
        ByVal srcY As Integer, _
        ByVal srcW As Integer, _
        ByVal srcH As Integer, _
        ByVal desthDC As IntPtr, _
            ByVal destX As Integer, _
            ByVal destY As Integer, _
            ByVal op As Integer) As Integer
    Private Declare Function DeleteDC Lib "GDI32" (ByVal hDC As IntPtr) As Integer
    Private Declare Function DeleteObject Lib "GDI32" (ByVal hObj As IntPtr) As Integer
    ''' <summary>
    ''' Raster operation code passed as BitBlt's last argument.
    ''' </summary>
    Private Const SRCCOPY As Integer = &HCC0020
    Public Function GetScreen() As Bitmap
        Dim sDriver As String = "DISPLAY", sMonitor As String = "", sPort As String = "", sFile As String = ""
        ' A device context for the whole display is the copy source; hMemoryDC plus hBitmap form
        ' the off-screen target sized to the primary screen, for example 1920x1080.
        Dim hCaptureDC As IntPtr = CreateDC(sDriver, sMonitor, sPort, sFile)
        Dim hMemoryDC As IntPtr = CreateCompatibleDC(hCaptureDC)
        Dim hBitmap As IntPtr = CreateCompatibleBitmap(hCaptureDC, Screen.PrimaryScreen.Bounds.Width,
                                                       Screen.PrimaryScreen.Bounds.Height)
        Dim hPrevBitmap As IntPtr = SelectObject(hMemoryDC, hBitmap)
        ' Copies from origin (0,0) of the display DC into the bitmap selected into hMemoryDC, so
        ' the captured area is the primary screen's size taken from that origin.
        BitBlt(hMemoryDC, 0, 0, Screen.PrimaryScreen.Bounds.Width,
            Screen.PrimaryScreen.Bounds.Height, hCaptureDC, 0, 0, SRCCOPY)

        ' Reselecting the previous object detaches the bitmap from hMemoryDC before that DC is
        ' deleted, and SelectObject hands back hBitmap.
        hBitmap = SelectObject(hMemoryDC, hPrevBitmap)
        DeleteDC(hCaptureDC)
        DeleteDC(hMemoryDC)
        GetScreen = Image.FromHbitmap(hBitmap)
        ' The GDI bitmap is freed only after the managed Bitmap has been built from it.
        DeleteObject(hBitmap)
    End Function
End Module
