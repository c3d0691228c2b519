' Stand-in for System.Drawing.IconLib's MultiIcon: only the members that FFHG calls.
' A collection of named icons; FFHG saves each SingleIcon itself, so this stand-in keeps none of them.
Public Class MultiIcon

    'Add a new, empty icon; its name is not written to the .ico file
    Public Function Add(ByVal Name As String) As SingleIcon
        Return New SingleIcon()
    End Function

End Class
