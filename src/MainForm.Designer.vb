Partial Class MainForm
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    Private Button1 As System.Windows.Forms.Button
    Private TextBox1 As System.Windows.Forms.TextBox
    Private Label1 As System.Windows.Forms.Label
    Private OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Private Button2 As System.Windows.Forms.Button
    Private GroupBox1 As System.Windows.Forms.GroupBox
    Private GroupBox2 As System.Windows.Forms.GroupBox
    Private TextBox2 As System.Windows.Forms.TextBox
    Private GroupBox3 As System.Windows.Forms.GroupBox
    Private TextBox3 As System.Windows.Forms.TextBox
    Private RadioButton1 As System.Windows.Forms.RadioButton
    Private RadioButton2 As System.Windows.Forms.RadioButton
    Private CheckBox1 As System.Windows.Forms.CheckBox
    Private CheckBox2 As System.Windows.Forms.CheckBox
    Private CheckBox3 As System.Windows.Forms.CheckBox
    Private CheckBox4 As System.Windows.Forms.CheckBox
    Private GroupBox4 As System.Windows.Forms.GroupBox
    Private Label2 As System.Windows.Forms.Label
    Private Button3 As System.Windows.Forms.Button
    Private TextBox4 As System.Windows.Forms.TextBox
    Private FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Private GroupBox5 As System.Windows.Forms.GroupBox
    Private GroupBox6 As System.Windows.Forms.GroupBox
    Private Label3 As System.Windows.Forms.Label
    Private TextBox5 As System.Windows.Forms.TextBox
    Private MenuStrip1 As System.Windows.Forms.MenuStrip
    Private ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Private ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Private ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Private ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Private ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Private ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Private ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Private ToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Private ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Private ToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Private Button4 As System.Windows.Forms.Button
    Private ToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Private ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
End Class
