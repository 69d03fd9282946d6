''' <summary>
''' Empty class with no members, so it adds no behavior of its own.
''' </summary>
Public Class online

End Class
