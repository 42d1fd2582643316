''' <summary>
''' Public class whose declaration adds no members of its own.
''' </summary>
Public Class BaseForm

End Class
