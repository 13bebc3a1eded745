' Stand-in for the maker's albevanFrmWk library, which can't be had here: the image helpers
' that albevan_PhotoSelectorCTRL calls, done with System.Drawing.
Imports System.IO

Namespace albevanFrmWk

    Public Class CWR
        ''' <summary>
        ''' Encodes the image in the format it was read in.
        ''' </summary>
        Public Shared Function ImageToByteArray(ByVal img As Image) As Byte()
            Using ms As New MemoryStream
                img.Save(ms, img.RawFormat)
                Return ms.ToArray()
            End Using
        End Function
    End Class

    Public Class albevanImage
        Public Shared Function resizeImg(ByVal img As Image, ByVal width As Integer, ByVal height As Integer) As Image
            Dim bmp As New Bitmap(Math.Max(1, width), Math.Max(1, height))
            Using g As Graphics = Graphics.FromImage(bmp)
                g.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
                g.DrawImage(img, 0, 0, bmp.Width, bmp.Height)
            End Using
            Return bmp
        End Function
    End Class

End Namespace
