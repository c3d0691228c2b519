' Turns a chosen image file into a 16×16 single-frame icon file. The path typed or browsed into
' the text box is loaded into SourceImage. UpdatePreview derives FinalImage from it, either
' letterboxed or stretched, and shows both images. Converting saves FinalImage and then opens
' FrmHTML with only the saved file's name. Each bitmap that is replaced is disposed first.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.Drawing.IconLib
Imports System.IO

Public Class FrmMain

    'Images
    Private SourceImage As Bitmap
    ''' <summary>
    ''' The 16×16 result shown in IconPreviewPB and written by ConvertBtn_Click; it is Nothing until
    ''' a source image has loaded.
    ''' </summary>
    Private FinalImage As Bitmap

#Region "   Subs and Functions  "
    Private Sub UpdatePreview()
        If SourceImage IsNot Nothing Then
            ImagePreviewPB.Image = SourceImage
            ' The old result is disposed before it is replaced, since each preview refresh creates
            ' a new bitmap.
            If FinalImage IsNot Nothing Then FinalImage.Dispose()
            FinalImage = ResizeImage(SourceImage, AspectRatioCB.Checked)
            IconPreviewPB.Image = FinalImage
        Else
            ImagePreviewPB.Image = Nothing
            IconPreviewPB.Image = Nothing
        End If
    End Sub

#End Region

#Region "   Image Selection     "

    'Browse for image
    Private Sub BrowseBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BrowseBtn.Click
        If OpenImageDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' Setting Text raises ImagePathTB_TextChanged, so a browsed path and a typed path load
            ' the same way.
            ImagePathTB.Text = OpenImageDialog.FileName
        End If
    End Sub

    'Open the selected image
    Private Sub ImagePathTB_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImagePathTB.TextChanged
        ' The previous image is released first, so its file and its GDI resources are not held.
        If SourceImage IsNot Nothing Then SourceImage.Dispose()
        Try
            ' A missing path and a file Bitmap cannot read both end with SourceImage as Nothing
            ' and the output group disabled.
            If File.Exists(ImagePathTB.Text) Then
                SourceImage = New Bitmap(ImagePathTB.Text)
                OutputGB.Enabled = True
            Else
                SourceImage = Nothing
                OutputGB.Enabled = False
            End If
        Catch ex As Exception
            SourceImage = Nothing
            OutputGB.Enabled = False
        End Try
        UpdatePreview()
    End Sub

#End Region

#Region "   Resizing            "

    'Resize image
    Private Function ResizeImage(ByVal InputImage As Image, ByVal AspectRatio As Boolean) As Image
        If AspectRatio Then
            Dim FinalImage As New Bitmap(16, 16)
            Dim Graphic As Graphics = Graphics.FromImage(FinalImage)

            ' `/` divides as floating point and the Integer assignment rounds. For 30×20, Height =
            ' 20*16/30 ≈ 10.67, which becomes 11, and y = CInt(2.5) = 2. The rows above and below
            ' are left empty. A square source takes the Else branch with Width 16 at x 0.
            If InputImage.Width > InputImage.Height Then
                Dim Height As Integer = InputImage.Height * 16 / InputImage.Width
                Graphic.DrawImage(InputImage, 0, CInt((16 - Height) / 2), 16, Height)
            Else
                Dim Width As Integer = InputImage.Width * 16 / InputImage.Height
                Graphic.DrawImage(InputImage, CInt((16 - Width) / 2), 0, Width, 16)
            End If
            Graphic.Dispose()

            Return FinalImage
        Else
            ' Without aspect ratio the source is stretched to exactly 16×16, whatever its
            ' proportions.
            Return New Bitmap(InputImage, New Size(16, 16))
        End If
    End Function

    Private Sub AspectRatioCB_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AspectRatioCB.CheckedChanged
        UpdatePreview()
    End Sub

#End Region

#Region "   Conversion          "

    Private Sub ConvertBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConvertBtn.Click

        StatusLabel.Text = "Generating..."

        If SaveIconDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim Ico As New MultiIcon
            Dim IcoFrame As SingleIcon = Ico.Add("Frame")
            ' The frame gets FinalImage plus a new 1-bit-per-pixel bitmap of the same size as the
            ' second argument.
            IcoFrame.Add(FinalImage, New Bitmap(FinalImage.Width, FinalImage.Height, PixelFormat.Format1bppIndexed))
            IcoFrame.Save(SaveIconDialog.FileName)

            ' Only the file name is passed on, so "C:\site\favicon.ico" or "/site/favicon.ico" becomes "favicon.ico".
            Dim FrmHTML As FrmHTML = New FrmHTML(Path.GetFileName(SaveIconDialog.FileName))
            FrmHTML.ShowDialog(Me)
        End If

        ' The status returns to Ready whether or not the save dialog was confirmed.
        StatusLabel.Text = "Ready"
    End Sub

#End Region

    Private Sub ExitStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitStripMenuItem.Click
        Close()
    End Sub

    Private Sub AboutStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutStripMenuItem.Click
        My.Forms.FrmAbout.ShowDialog(Me)
    End Sub

    Private Sub LabelCompanyWebsite_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LabelCompanyWebsite.LinkClicked
        LabelCompanyWebsite.LinkVisited = True
        System.Diagnostics.Process.Start("http://www.sample-apps.example")
    End Sub

End Class
