Imports System.Data.SqlClient
Imports System.Diagnostics
Imports System.IO
Imports System.Threading
Imports System.Windows.Forms
Imports Xunit

Public Class AppTests

    <Fact>
    Public Sub EachWindowShowsAndIsDisposedOnceClosed()
        ' Close on a form shown modelessly with Show disposes it, which the second assertion
        ' relies on, and the type name labels whichever form fails.
        For Each form As Form In New Form() {New MainForm(), New AboutForm(), New InputForm(), New LogForm(), New BaseForm()}
            form.Show()
            Assert.True(form.Visible, form.GetType().Name)
            form.Close()
            Assert.True(form.IsDisposed, form.GetType().Name)
        Next
    End Sub

    <Fact>
    Public Sub DevicePowerCallThrowsOnTheDesktop()
        ' The test only requires that this call fails to find its native library when run here.
        Assert.Throws(Of DllNotFoundException)(Sub() PowerManagement.SetSystemPowerState(Nothing, 8388608, 0))
    End Sub

    <Fact>
    Public Sub DatabaseKeepsTheConnectionThatStoodAtFirstUse()
        ' Database is first used inside the lambda, not when this method is compiled.
        Dim connection As Func(Of SqlConnection) = Function() Database.Connection
        ' This instance is assigned before the first call to connection(), so Database holds it,
        ' and the later reassignment must not replace it.
        Dim first As New SqlConnection()
        AppConfig.DbConnection = first
        Assert.Same(first, connection())
        AppConfig.DbConnection = New SqlConnection()
        Assert.Same(first, connection())
        ' The label must end with the running product version followed by a closing parenthesis.
        Assert.EndsWith(Application.ProductVersion & ")", AppConfig.VersionLabel)
    End Sub

    <Fact>
    Public Sub TheProgramStartsAndKeepsItsMainWindowOpen()
        Dim exe As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "App.exe")
        ' The quotes keep a path containing spaces as one argument to mono.
        Using program As Process = Process.Start(New ProcessStartInfo("mono", """" & exe & """") With {.UseShellExecute = False})
            Thread.Sleep(4000)
            ' This is read before Kill, so the assertion reflects whether the program outlived the
            ' wait, not whether the kill ended it.
            Dim running As Boolean = Not program.HasExited
            If running Then program.Kill()
            Assert.True(running, "App.exe ended at its start")
        End Using
    End Sub

End Class
