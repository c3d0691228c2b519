''' <summary>
''' Checks that the About form, once shown, labels itself with the product name and the assembly's
''' version.
''' </summary>
Public Class FrmAboutTests

    <Fact>
    Public Sub ShowsTheProductNameAndVersion()
        Using Form As New FrmAbout()
            Form.Show()
            Assert.Equal("Free Favicon HTML Generator", Form.LabelProductName.Text)
            Assert.Contains(GetType(FrmAbout).Assembly.GetName().Version.ToString(), Form.LabelVersion.Text)
        End Using
    End Sub

End Class
