Imports System.Diagnostics
Imports System.IO

Public Class StartTests
    <Fact>
    Public Sub BuiltProgramStartsAndStaysUp()
        ' The program as the README starts it: src/bin/<configuration>/net48/TorveNex.exe, beside
        ' its own .exe.config.
        Dim output As New DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory.TrimEnd(Path.DirectorySeparatorChar))
        Dim exe = Path.Combine(output.Parent.Parent.Parent.Parent.FullName, "src", "bin", output.Parent.Name, output.Name, "TorveNex.exe")
        Dim program = Process.Start(New ProcessStartInfo("mono", """" & exe & """") With {.UseShellExecute = False, .RedirectStandardError = True})
        Try
            If program.WaitForExit(8000) Then Assert.Fail(program.StandardError.ReadToEnd())
        Finally
            If Not program.HasExited Then program.Kill()
        End Try
    End Sub

    <Fact>
    Public Sub WelcomeStandsInFrontOfTheMainForm()
        OnUiThread(Sub()
                       Dim main = StartMain()
                       Assert.True(My.MyProject.Forms.Form2.Visible)
                       Assert.Same(main, My.MyProject.Forms.Form2.Owner)
                   End Sub)
    End Sub
End Class
