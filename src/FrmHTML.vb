Public Class FrmHTML

    'Show the HTML that links the saved icon by its file name
    Public Sub New(ByVal FileName As String)
        InitializeComponent()
        HTMLTB.Text = "<link rel=""shortcut icon"" href=""" & FileName & """ type=""image/x-icon"" />"
    End Sub

End Class
