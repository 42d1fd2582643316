Partial Class InputForm
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    Private Button1 As System.Windows.Forms.Button
    Private Button2 As System.Windows.Forms.Button
    Private TextBox1 As System.Windows.Forms.TextBox
    Private Label1 As System.Windows.Forms.Label
    Private Label2 As System.Windows.Forms.Label
    Private Label3 As System.Windows.Forms.Label
    Private MaskedTextBox1 As System.Windows.Forms.MaskedTextBox

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
