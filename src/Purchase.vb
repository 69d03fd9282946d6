''' <summary>
''' Empty class that declares no fields, methods or event handlers.
''' </summary>
Public Class Purchase

End Class
