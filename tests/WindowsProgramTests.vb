Imports System.IO

''' <summary>The buttons that start Windows programs, read from what the stand-in in stubs/bin recorded.</summary>
Public Class WindowsProgramTests
    ''' <summary>
    ''' GetTempFileName creates a new empty file, so each test instance reads a log that holds only
    ''' its own starts.
    ''' </summary>
    Private ReadOnly log As String = Path.GetTempFileName()

    Public Sub New()
        ' The variable is set in this process, so child processes started afterwards inherit it.
        Environment.SetEnvironmentVariable("WINDOWS_PROGRAMS_LOG", log)
    End Sub

    ''' <summary>
    ''' Clicks the controls in order and collects the titles of the windows they opened. Started
    ''' programs run on their own schedule, so it waits until the log holds at least as many lines
    ''' as expected, up to WaitFor's 20 seconds. It then requires the lines to match exactly and in
    ''' order.
    ''' </summary>
    Private Function Started(ByVal clicks As Func(Of CyreVik.Form1, Control()), ByVal expected As String()) As List(Of String)
        Dim opened As New List(Of String)
        Using program As New RunningProgram()
            For Each control As Control In clicks(program.Window)
                opened.AddRange(program.Click(control))
            Next
        End Using
        Assert.Equal(expected, RunningProgram.WaitFor(Function() If(File.ReadAllLines(log).Length >= expected.Length, File.ReadAllLines(log), Nothing)))
        Return opened
    End Function

    <Fact>
    Public Sub UtilityButtonStartsItsTool()
        Started(Function(w) New Control() {w.b7, w.KryptonButton8, w.KryptonButton17}, {"regedit.exe", "control.exe userpasswords"})
    End Sub

    <Fact>
    Public Sub BackupRestoreCenterStartsSystemRestore()
        Started(Function(w) New Control() {w.b99}, {"rstrui.exe"})
    End Sub

    <Fact>
    Public Sub DisableDepSetsNoExecuteOffAndAsksForARestart()
        ' Exactly one window opens, and the started command line is checked exactly, {current}
        ' included.
        Dim opened As List(Of String) = Started(Function(w) New Control() {w.b2, w.KryptonCheckButton4, w.KryptonButton1}, {"bcdedit.exe /set {current} nx AlwaysOff"})
        Assert.Single(opened)
    End Sub

    <Fact>
    Public Sub DisableDepThatBcdeditRefusesSaysSo()
        ' A shell script named bcdedit.exe that exits with 1 stands in for a bcdedit that refuses.
        ' It is made executable and put first on PATH, which is colon-separated as on Unix.
        Dim refusing As String = Path.Combine(Path.GetTempPath(), "refusing-bcdedit")
        Directory.CreateDirectory(refusing)
        File.WriteAllText(Path.Combine(refusing, "bcdedit.exe"), "#!/bin/sh" & vbLf & "exit 1" & vbLf)
        Process.Start("chmod", "+x " & Path.Combine(refusing, "bcdedit.exe")).WaitForExit()
        Dim searchPath As String = Environment.GetEnvironmentVariable("PATH")
        Environment.SetEnvironmentVariable("PATH", refusing & ":" & searchPath)
        Try
            Using program As New RunningProgram()
                program.Click(program.Window.b2)
                program.Click(program.Window.KryptonCheckButton4)
                Assert.Equal({"DEP could not be turned off. Run the program as administrator and try again."}, program.Click(program.Window.KryptonButton1))
            End Using
        Finally
            ' Restores PATH and removes the script even if the assertion fails.
            Environment.SetEnvironmentVariable("PATH", searchPath)
            Directory.Delete(refusing, True)
        End Try
    End Sub

    <Fact>
    Public Sub AutoTuningButtonsSetTheReceiveWindowLevel()
        Started(Function(w) New Control() {w.b3, w.KryptonButton5, w.KryptonButton6}, _
            {"netsh.exe interface tcp set global autotuninglevel=normal", "netsh.exe interface tcp set global autotuninglevel=disabled"})
    End Sub

    <Fact>
    Public Sub DonateOpensThePayPalPage()
        ' The only start expected is explorer.exe with the donation page.
        Started(Function(w) New Control() {w.PictureBox2}, {"explorer.exe https://www.paypal.com/donate"})
    End Sub
End Class
