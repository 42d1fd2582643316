''' <summary>
''' Declares an assembly-internal class whose body holds no members.
''' </summary>
Friend Class AboutForm
End Class
