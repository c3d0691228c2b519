' Stand-in for System.Drawing.IconLib's MultiIcon: only the members that FFHG calls.
' A collection of named icons.
Public Class MultiIcon

    Private ReadOnly Icons As New List(Of SingleIcon)

    'Add a new, empty icon under the given name
    Public Function Add(ByVal Name As String) As SingleIcon
        Dim Icon As New SingleIcon(Name)
        Icons.Add(Icon)
        Return Icon
    End Function

End Class
