Imports System.IO

''' <summary>
''' The program's start (My.MyApplication → gshsck.FrmHsck → FrmEndlessT): this machine has no hardware key, so the
''' licence check fails and the program ends itself with exit code 1, without an unhandled exception.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub StartEndsAtTheLicenceCheck()
        Dim psi As New ProcessStartInfo("mono", "WindowsApplication1.exe") With {
            .UseShellExecute = False, .RedirectStandardError = True, .WorkingDirectory = Directory.GetCurrentDirectory()}
        Using p As Process = Process.Start(psi)
            Dim ended As Boolean = p.WaitForExit(30000)
            If Not ended Then p.Kill()
            Assert.True(ended, "the start ends by itself")
            Assert.Equal(1, p.ExitCode)
            Assert.DoesNotContain("Exception", p.StandardError.ReadToEnd())
        End Using
    End Sub

End Class
