Partial Class AboutForm
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    Private TableLayoutPanel As System.Windows.Forms.TableLayoutPanel
    Private LogoPictureBox As System.Windows.Forms.PictureBox
    Private LabelProductName As System.Windows.Forms.Label
    Private LabelVersion As System.Windows.Forms.Label
    Private LabelCopyright As System.Windows.Forms.Label
    Private LabelCompanyName As System.Windows.Forms.Label
    Private TextBoxDescription As System.Windows.Forms.TextBox
    Private OKButton As System.Windows.Forms.Button
    Private LinkLabel1 As System.Windows.Forms.LinkLabel
    Private LinkLabel2 As System.Windows.Forms.LinkLabel
    Private LinkLabel3 As System.Windows.Forms.LinkLabel

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
