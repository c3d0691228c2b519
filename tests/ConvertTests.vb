' Mono's Windows Forms and libgdiplus are not safe to use from several threads at once, so the tests run one by one.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class ConvertTests

    <Fact>
    Public Sub ConvertWritesTheIconAndShowsItsHTML()
        ' A fresh folder for each run, so the existence checks below can't find icons left by
        ' earlier runs.
        Dim Folder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString())).FullName
        Using Form As New FrmMain()
            Form.Show()
            Form.ImagePathTB.Text = FrmMainTests.DrawImage(300, 200)
            Form.AspectRatioCB.Checked = True

            ' The test answers each dialog that Convert opens: Save or Cancel, then reads and closes the HTML.
            Dim Save As Boolean, StatusWhileOpen As String = Nothing, HTML As String = Nothing
            ' Convert's dialogs are modal, so PerformClick does not return until they close; this
            ' Forms timer still ticks inside their message loop and answers them on the UI thread.
            Dim Answer As New Timer() With {.Interval = 200}
            AddHandler Answer.Tick, Sub()
                                        ' The most recently opened form is the dialog on top; when
                                        ' it is the main form, nothing is open yet and this tick
                                        ' does nothing.
                                        Dim Dialog As Form = Application.OpenForms(Application.OpenForms.Count - 1)
                                        If Dialog Is Form Then Return
                                        StatusWhileOpen = Form.StatusLabel.Text
                                        If TypeOf Dialog Is FrmHTML Then
                                            HTML = CType(Dialog, FrmHTML).HTMLTB.Text
                                            Dialog.Close()
                                        ElseIf Save Then
                                            Dialog.AcceptButton.PerformClick()
                                        Else
                                            Dialog.CancelButton.PerformClick()
                                        End If
                                    End Sub
            Answer.Start()

            ' The first pass cancels the save dialog, so no file may appear and the HTML form must
            ' never open.
            Form.SaveIconDialog.FileName = Path.Combine(Folder, "cancelled.ico")
            Form.ConvertBtn.PerformClick()
            Assert.False(File.Exists(Path.Combine(Folder, "cancelled.ico")))
            Assert.Null(HTML)

            Save = True
            Form.SaveIconDialog.FileName = Path.Combine(Folder, "favicon.ico")
            Form.ConvertBtn.PerformClick()
            Answer.Stop()

            ' The last tick before the HTML form closed saw the status during conversion; once
            ' Convert returns, the status is back to Ready.
            Assert.Equal("Generating...", StatusWhileOpen)
            Assert.Equal("Ready", Form.StatusLabel.Text)
            Assert.Equal("<link rel=""shortcut icon"" href=""favicon.ico"" type=""image/x-icon"" />", HTML)
            Dim Preview As Bitmap = Form.IconPreviewPB.Image
            ' With aspect ratio on, the saved 16×16 icon must match the preview pixel for pixel,
            ' transparent margins included.
            Using Icon As New Icon(Path.Combine(Folder, "favicon.ico")), Saved As Bitmap = Icon.ToBitmap()
                Assert.Equal(New Size(16, 16), Saved.Size)
                For y As Integer = 0 To 15
                    For x As Integer = 0 To 15
                        Assert.Equal(Preview.GetPixel(x, y), Saved.GetPixel(x, y))
                    Next
                Next
            End Using
        End Using
    End Sub

End Class
