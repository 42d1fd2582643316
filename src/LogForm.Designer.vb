Partial Class LogForm
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    Private RichTextBox1 As System.Windows.Forms.RichTextBox
    Private Button1 As System.Windows.Forms.Button

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
End Class
