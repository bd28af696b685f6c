Option Strict Off
Option Explicit On

Imports Microsoft.Office.Interop.Excel
Public Class ResultingTable
    Public sX1 As String
    Public sX2 As String
End Class

Module SP

    ' API functions for screen resolution info
    Private Const HWND_DESKTOP As Integer = 0
    Private Const LOGPIXELSX As Integer = 88
    Private Const LOGPIXELSY As Integer = 90

    Declare Function GetDC Lib "user32" _
    (ByVal hwnd As Integer) As Integer

    Declare Function ReleaseDC Lib "user32" _
    (ByVal hwnd As Integer, ByVal hdc As Integer) As Integer

    Declare Function GetDeviceCaps Lib "gdi32" _
    (ByVal hdc As Integer, ByVal nIndex As Integer) As Integer


    ' get number of TWIPS per horizontal screen pixel
    Public Function TwipsPerPixelX() As Double

        ' divide 1440 (twips per inch) by the screen x resolution
        Dim intTwipsPerPixelX As Single
        ' LOGPIXELSX is the GDI index for logical pixels per inch, so at 96 per inch this gives
        ' 1440 / 96 = 15 twips per pixel. A zero result gives Infinity, not an error, since /
        ' divides as floating point.
        intTwipsPerPixelX = (1440 / LogPixels(LOGPIXELSX))

        TwipsPerPixelX = intTwipsPerPixelX

    End Function

    ' get number of twips per vertical screen pixel
    Public Function TwipsPerPixelY() As Double
        ' divide 1440 (twips per inch) by the screen y resolution
        Dim intTwipsPerPixelY As Single
        intTwipsPerPixelY = (1440 / LogPixels(LOGPIXELSY))

        TwipsPerPixelY = intTwipsPerPixelY
    End Function

    ' logical pixels per inch of the desktop (LOGPIXELSX or LOGPIXELSY)
    Private Function LogPixels(ByVal nIndex As Integer) As Single
        Try
            ' use HWND_DESKTOP to get the desktop device context, and release it afterwards
            Dim lngDC As Integer
            lngDC = GetDC(HWND_DESKTOP)
            LogPixels = GetDeviceCaps(lngDC, nIndex)
            ReleaseDC(HWND_DESKTOP, lngDC)
        Catch ex As Exception When TypeOf ex Is DllNotFoundException OrElse TypeOf ex Is EntryPointNotFoundException
            ' no user32/gdi32 on this system: the same resolution from GDI+
            Using g As System.Drawing.Graphics = System.Drawing.Graphics.FromHwnd(IntPtr.Zero)
                LogPixels = IIf(nIndex = LOGPIXELSX, g.DpiX, g.DpiY)
            End Using
        End Try
    End Function

    ' convert pixels to twips
    Public Function PixelsToTwipsX(ByVal x As Double) As Double
        ' Each call queries the device context again, costing a GetDC/ReleaseDC pair.
        PixelsToTwipsX = x * SP.TwipsPerPixelX
    End Function

    Public Function PixelsToTwipsY(ByVal y As Double) As Double
        PixelsToTwipsY = y * SP.TwipsPerPixelY
    End Function

    ' convert twips to pixels
    Public Function TwipsToPixelsX(ByVal x As Double) As Double
        ' At 15 twips per pixel, 1440 twips become 96 pixels.
        TwipsToPixelsX = x / SP.TwipsPerPixelX
    End Function

    Public Function TwipsToPixelsY(ByVal y As Double) As Double
        TwipsToPixelsY = y / SP.TwipsPerPixelY
    End Function

End Module
