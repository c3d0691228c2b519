' Stand-in for System.Drawing.IconLib's SingleIcon: only the members that FFHG calls.
' One icon with its images, written as a Windows .ico file of 32-bit images with 1-bit AND masks.
Public Class SingleIcon

    Private ReadOnly Images As New List(Of KeyValuePair(Of Bitmap, Bitmap))

    Friend Sub New()
    End Sub

    'Add an image; the mask's light pixels mark where the icon is transparent
    Public Sub Add(ByVal Image As Bitmap, ByVal Mask As Bitmap)
        Images.Add(New KeyValuePair(Of Bitmap, Bitmap)(Image, Mask))
    End Sub

    Public Sub Save(ByVal FileName As String)
        Dim Entries As New List(Of Byte())
        For Each Pair In Images
            Entries.Add(EncodeImage(Pair.Key, Pair.Value))
        Next

        Using Writer As New BinaryWriter(File.Create(FileName))
            ' ICONDIR: reserved, type 1 (icon), image count
            Writer.Write(CUShort(0))
            Writer.Write(CUShort(1))
            Writer.Write(CUShort(Images.Count))

            ' ICONDIRENTRY for each image; the data follows the directory
            Dim Offset As Integer = 6 + 16 * Images.Count
            For i As Integer = 0 To Images.Count - 1
                Dim Image As Bitmap = Images(i).Key
                Writer.Write(CByte(Image.Width And 255))   ' 256 is written as 0
                Writer.Write(CByte(Image.Height And 255))
                Writer.Write(CByte(0))                    ' no palette
                Writer.Write(CByte(0))
                Writer.Write(CUShort(1))                  ' planes
                Writer.Write(CUShort(32))                 ' bits per pixel
                Writer.Write(Entries(i).Length)
                Writer.Write(Offset)
                Offset += Entries(i).Length
            Next

            For Each Entry In Entries
                Writer.Write(Entry)
            Next
        End Using
    End Sub

    'A BITMAPINFOHEADER with the height doubled, the BGRA rows bottom-up, then the AND mask rows
    Private Shared Function EncodeImage(ByVal Image As Bitmap, ByVal Mask As Bitmap) As Byte()
        Dim MaskStride As Integer = ((Image.Width + 31) \ 32) * 4
        Dim Stream As New MemoryStream()
        Using Writer As New BinaryWriter(Stream)
            Writer.Write(40)
            Writer.Write(Image.Width)
            Writer.Write(Image.Height * 2)
            Writer.Write(CUShort(1))
            Writer.Write(CUShort(32))
            Writer.Write(0)                                ' no compression
            Writer.Write(Image.Height * (Image.Width * 4 + MaskStride))
            Writer.Write(0)
            Writer.Write(0)
            Writer.Write(0)
            Writer.Write(0)

            For y As Integer = Image.Height - 1 To 0 Step -1
                For x As Integer = 0 To Image.Width - 1
                    Writer.Write(Image.GetPixel(x, y).ToArgb())   ' little-endian: B, G, R, A
                Next
            Next

            For y As Integer = Image.Height - 1 To 0 Step -1
                Dim Row(MaskStride - 1) As Byte
                For x As Integer = 0 To Image.Width - 1
                    If Mask.GetPixel(x, y).GetBrightness() > 0.5 Then
                        Row(x \ 8) = Row(x \ 8) Or CByte(&H80 >> (x Mod 8))
                    End If
                Next
                Writer.Write(Row)
            Next
        End Using
        Return Stream.ToArray()
    End Function

End Class
