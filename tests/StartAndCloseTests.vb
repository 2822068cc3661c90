Imports System.Diagnostics

''' <summary>
''' The program's start and the Close of the menus, each in a process of its own (Program.vb).
''' </summary>
Public Class StartAndCloseTests
    ''' <summary>
    ''' Starts this test executable again under mono with the job as its one argument, so that
    ''' Program.Main runs that job, and returns what the job printed; it fails if the child doesn't
    ''' exit within 30 s or exits non-zero.
    ''' </summary>
    Private Shared Function RunJob(job As String) As String
        Dim info As New ProcessStartInfo("mono", """" & IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "WeldingDataManagement.Tests.exe") & """ " & job) With {
            .UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True}
        Using child = Process.Start(info)
            ' Both streams are read asynchronously before the wait, so a child that fills either
            ' pipe can't block while WaitForExit is waiting on it.
            Dim output = child.StandardOutput.ReadToEndAsync()
            Dim errors = child.StandardError.ReadToEndAsync()
            Dim ended = child.WaitForExit(30000)
            ' A hung child is killed so it doesn't outlive the test.
            If Not ended Then child.Kill()
            Assert.True(ended, job & " did not end the program: " & output.Result)
            Assert.True(child.ExitCode = 0, errors.Result)
            Return output.Result
        End Using
    End Function

    <Fact>
    Public Sub Start_OpensFrmSelectWhoseButtonsOpenTheMenus()
        Dim output = RunJob("start")
        Assert.Contains("MIG menu: True", output)
        Assert.Contains("TIG menu: True, select: False", output)
    End Sub

    <Fact>
    Public Sub Close_EndsTheProgramFromFrmSelectAndEitherMenu()
        ' Each close gets a process of its own, because each one ends the process it runs in.
        RunJob("select-close")
        RunJob("mig-close")
        RunJob("tig-close")
    End Sub
End Class
