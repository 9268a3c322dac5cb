Imports System.Drawing.Imaging

''' <summary>
''' Draws bitmaps given by handle onto device contexts.
''' </summary>
Module Gdip
    ''' <summary>
    ''' Draws the source rectangle of the bitmap hBitmap onto the device context hdc, into the
    ''' parallelogram of the destination points (upper-left, upper-right, lower-left).
    ''' </summary>
    Public Function GdipDrawImagePointsRect(hdc As IntPtr, hBitmap As IntPtr, destPoints As Point(), count As Integer,
                                            srcX As Integer, srcY As Integer, srcWidth As Integer, srcHeight As Integer,
                                            srcUnit As GraphicsUnit, imageAttributes As ImageAttributes,
                                            callback As Boolean, callbackData As Integer, reserved As Integer) As Integer
        Using g As Graphics = Graphics.FromHdc(hdc), bitmap As Image = Image.FromHbitmap(hBitmap)
            g.DrawImage(bitmap, destPoints, New Rectangle(srcX, srcY, srcWidth, srcHeight), srcUnit, imageAttributes)
        End Using
        Return 0
    End Function
End Module
