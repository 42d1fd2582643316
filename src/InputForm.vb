''' <summary>
''' Public class declared with an empty body and no members.
''' </summary>
Public Class InputForm
End Class
