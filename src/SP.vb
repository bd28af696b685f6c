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

        ' make call to GetDC to get the display device context
        ' use HWND_DESKTOP to get the desktop device context
        Dim lngDC As Integer
        lngDC = GetDC(HWND_DESKTOP)

        ' next, get the screen x resolution
        ' divide 1440 (twips per inch) by resolution
        Dim intTwipsPerPixelX As Single
        ' LOGPIXELSX is the GDI index for logical pixels per inch, so at 96 per inch this gives
        ' 1440 / 96 = 15 twips per pixel. A zero result gives Infinity, not an error, since /
        ' divides as floating point.
        intTwipsPerPixelX = (1440 / GetDeviceCaps(lngDC, LOGPIXELSX))

        ' finally, release the device context handle
        ReleaseDC(HWND_DESKTOP, lngDC)

        TwipsPerPixelX = intTwipsPerPixelX

    End Function

    ' get number of twips per vertical screen pixel
    Public Function TwipsPerPixelY() As Double
        ' make call to GetDC to get the display device context
        Dim lngDC As Integer
        lngDC = GetDC(HWND_DESKTOP)

        ' next, get the screen y resolution
        ' divide 1440 (twips per inch) by resolution
        Dim intTwipsPerPixelY As Single
        intTwipsPerPixelY = (1440 / GetDeviceCaps(lngDC, LOGPIXELSY))

        ' finally, release the device context handle
        ReleaseDC(HWND_DESKTOP, lngDC)

        TwipsPerPixelY = intTwipsPerPixelY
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
