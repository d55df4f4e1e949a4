Imports System.IO
Imports System.Threading

''' <summary>
''' Runs the built program as its users start it, under Mono on the display that DISPLAY names,
''' and finds its windows with xdotool: Mono names each control's X window after its text.
''' </summary>
<TestFixture>
Public Class ProgramTests
    Private Program As Process

    <SetUp>
    Public Sub StartProgram()
        Dim ExePath As String = Path.Combine(TestContext.CurrentContext.TestDirectory, "WindowsApplication1.exe")
        Program = Process.Start(New ProcessStartInfo("mono", """" & ExePath & """") With {.UseShellExecute = False})
    End Sub

    <TearDown>
    Public Sub StopProgram()
        If Not Program.HasExited Then Program.Kill()
        Program.Dispose()
    End Sub

    ''' <summary>Waits up to 30 seconds for a visible window whose name matches the pattern; returns its id, or "".</summary>
    Private Function FindWindow(pattern As String) As String
        For attempt As Integer = 1 To 60
            Dim Search As Process = Process.Start(New ProcessStartInfo("xdotool", "search --onlyvisible --name """ & pattern & """") With {.UseShellExecute = False, .RedirectStandardOutput = True})
            Dim Ids As String = Search.StandardOutput.ReadToEnd().Trim()
            Search.WaitForExit()
            If Ids <> "" Then Return Ids.Split(ControlChars.Lf)(0)
            Thread.Sleep(500)
        Next
        Return ""
    End Function

    <Test>
    Public Sub Start_OpensTheStoreWindow()
        Assert.IsNotEmpty(FindWindow("^The LEGO Store$"), "no window shows The LEGO Store")
        Assert.IsNotEmpty(FindWindow("^10245 Workshop$"), "the sets are not shown")
        Assert.IsFalse(Program.HasExited)
    End Sub

    <Test>
    Public Sub Exit_EndsTheProgram()
        Dim ExitButton As String = FindWindow("^E&xit$")
        Assert.IsNotEmpty(ExitButton, "no Exit button is shown")
        Process.Start("xdotool", "mousemove --window " & ExitButton & " 10 10 click 1").WaitForExit()
        Assert.IsTrue(Program.WaitForExit(30000), "the program still runs")
        Assert.AreEqual(0, Program.ExitCode)
    End Sub
End Class
