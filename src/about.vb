''' <summary>
''' Declares an empty class; the About menu item must show its default instance.
''' </summary>
Public Class about

End Class
