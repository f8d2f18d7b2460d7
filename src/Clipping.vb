Imports System.Drawing.Drawing2D

''' <summary>
''' Shapes a form to a bitmap: ScanBitmap reads the picture and the region of its pixels that are
''' not transparent (magenta, 255 0 255, counts as transparent), and the Apply
''' members give a form that size, picture and region.
''' </summary>
Public Class Clipping
    Private scannedBitmap As Bitmap
    Private scannedRegion As Region

    Public Sub ScanBitmap(ByVal fileName As String)
        Dim x, y, startX As Integer
        Dim path As New GraphicsPath
        scannedBitmap = New Bitmap(fileName)
        For y = 0 To scannedBitmap.Height - 1
            x = 0
            Do While x < scannedBitmap.Width
                If Not IsOpaque(x, y) Then
                    x += 1
                Else
                    startX = x
                    Do While x < scannedBitmap.Width AndAlso IsOpaque(x, y)
                        x += 1
                    Loop
                    path.AddRectangle(New Rectangle(startX, y, x - startX, 1))
                End If
            Loop
        Next
        scannedRegion = New Region(path)
    End Sub

    Private Function IsOpaque(ByVal x As Integer, ByVal y As Integer) As Boolean
        Dim pixel As Color = scannedBitmap.GetPixel(x, y)
        Return pixel.A <> 0 AndAlso pixel.ToArgb <> Color.Magenta.ToArgb
    End Function

    Public Sub ApplyScannedBitmapSize(ByVal form As Form)
        form.ClientSize = scannedBitmap.Size
    End Sub

    Public Sub ApplyScannedBitmap(ByRef image As Image)
        image = scannedBitmap
    End Sub

    Public Sub ApplyScannedBitmapRegion(ByRef region As Region)
        region = scannedRegion
    End Sub
End Class
