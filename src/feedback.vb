''' <summary>
''' Declares an empty class; both feedback menu items must show its default instance.
''' </summary>
Public Class feedback

End Class
