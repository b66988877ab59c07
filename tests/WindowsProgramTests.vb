Imports System.IO

''' <summary>The buttons that start Windows programs, read from what the stand-in in stubs/bin recorded.</summary>
Public Class WindowsProgramTests
    Private ReadOnly log As String = Path.GetTempFileName()

    Public Sub New()
        Environment.SetEnvironmentVariable("WINDOWS_PROGRAMS_LOG", log)
    End Sub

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
        Dim opened As List(Of String) = Started(Function(w) New Control() {w.b2, w.KryptonCheckButton4, w.KryptonButton1}, {"bcdedit.exe /set {current} nx AlwaysOff"})
        Assert.Single(opened)
    End Sub

    <Fact>
    Public Sub AutoTuningButtonsSetTheReceiveWindowLevel()
        Started(Function(w) New Control() {w.b3, w.KryptonButton5, w.KryptonButton6}, _
            {"netsh.exe interface tcp set global autotuninglevel=normal", "netsh.exe interface tcp set global autotuninglevel=disabled"})
    End Sub

    <Fact>
    Public Sub DonateOpensThePayPalPage()
        Started(Function(w) New Control() {w.PictureBox2}, {"explorer.exe https://www.paypal.com/donate"})
    End Sub
End Class
