''' <summary>
''' Checks how FrmMain responds when a path is put into ImagePathTB. DrawImage writes solid red PNGs
''' of a chosen size to temp files, and each test assigns one of those paths and then reads the
''' previews and the output group straight away, with no other call in between.
''' </summary>
Public Class FrmMainTests

    'Draws a solid image of the given size to a temporary file
    Friend Shared Function DrawImage(ByVal Width As Integer, ByVal Height As Integer) As String
        Dim FileName As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".png")
        Using Image As New Bitmap(Width, Height)
            Using Graphic As Graphics = Graphics.FromImage(Image)
                Graphic.Clear(Color.Red)
            End Using
            Image.Save(FileName, Imaging.ImageFormat.Png)
        End Using
        Return FileName
    End Function

    <Fact>
    Public Sub LoadsAnImageAndClearsOnABadPath()
        Using Form As New FrmMain()
            Form.ImagePathTB.Text = DrawImage(300, 200)
            Assert.Equal(New Size(300, 200), Form.ImagePreviewPB.Image.Size)
            Assert.Equal(New Size(16, 16), Form.IconPreviewPB.Image.Size)
            Assert.True(Form.OutputGB.Enabled)

            Dim NotAnImage As String = Path.GetTempFileName()
            File.WriteAllText(NotAnImage, "not an image")
            ' Each bad path follows a good 20×20 image, so the nulls and the disabled group show
            ' that a missing or unreadable file clears what was loaded before.
            For Each BadPath In {Path.Combine(Path.GetTempPath(), "missing.png"), NotAnImage}
                Form.ImagePathTB.Text = DrawImage(20, 20)
                Form.ImagePathTB.Text = BadPath
                Assert.Null(Form.ImagePreviewPB.Image)
                Assert.Null(Form.IconPreviewPB.Image)
                Assert.False(Form.OutputGB.Enabled)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub AspectRatioRedrawsTheFavicon()
        Using Form As New FrmMain()
            Form.ImagePathTB.Text = DrawImage(300, 200)
            Dim Stretched As Bitmap = Form.IconPreviewPB.Image
            ' With aspect ratio off, the 300×200 image is stretched over all 16 rows, so the top
            ' and bottom pixels of the middle column are opaque.
            Assert.Equal(255, Stretched.GetPixel(8, 0).A)
            Assert.Equal(255, Stretched.GetPixel(8, 15).A)

            Form.AspectRatioCB.Checked = True
            Dim Wide As Bitmap = Form.IconPreviewPB.Image
            For y As Integer = 0 To 15
                ' Kept to its ratio, the wide image covers only rows 2 through 12, an 11-row band
                ' centred in the 16; the tall image below is checked the same way across columns.
                Assert.Equal(y >= 2 AndAlso y <= 12, Wide.GetPixel(8, y).A > 0)
            Next

            Form.ImagePathTB.Text = DrawImage(200, 300)
            Dim Tall As Bitmap = Form.IconPreviewPB.Image
            For x As Integer = 0 To 15
                Assert.Equal(x >= 2 AndAlso x <= 12, Tall.GetPixel(x, 8).A > 0)
            Next
        End Using
    End Sub

End Class
