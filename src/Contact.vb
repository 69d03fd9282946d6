''' <summary>
''' Declares Contact with no members in this declaration, adding no behavior.
''' </summary>
Public Class Contact

End Class
