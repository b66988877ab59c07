Imports Microsoft.Win32

''' <summary>Apply Tweaks and Automatic Optimization, read back from the registry (Mono's, under Mono).</summary>
Public Class TweakTests
    Const MemoryManagement As String = "HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Session Manager\Memory Management"
    Const FileSystem As String = "HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\FileSystem"
    Const Tcpip As String = "HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\Tcpip\Parameters"
    Const MediaPlayer As String = "HKEY_CURRENT_USER\Software\Microsoft\MediaPlayer\Preferences"

    ''' <summary>
    ''' Clears values so that each assertion proves the click wrote them. The hive is chosen by
    ''' prefix: HKEY_LOCAL_MACHINE, or else the current user. The part after the first backslash is
    ''' the subkey, so for MediaPlayer it is Software\Microsoft\MediaPlayer\Preferences.
    ''' CreateSubKey opens the key or creates it, and DeleteValue with False does not throw when a
    ''' name is missing.
    ''' </summary>
    Private Shared Sub Forget(ByVal key As String, ByVal ParamArray names() As String)
        Dim hive As RegistryKey = If(key.StartsWith("HKEY_LOCAL_MACHINE"), Registry.LocalMachine, Registry.CurrentUser)
        Using opened As RegistryKey = hive.CreateSubKey(key.Substring(key.IndexOf("\"c) + 1))
            For Each name As String In names
                opened.DeleteValue(name, False)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub ApplyTweaksWritesWhatIsSetAndLeavesUntickedBoxesAlone()
        Forget(MemoryManagement, "DisablePagingExecutive", "LargeSystemCache", "IoPageLockLimit")
        Forget(MemoryManagement & "\PrefetchParameters", "EnablePrefetcher")
        Forget(FileSystem, "NtfsMftZoneReservation", "NtfsDisableEncryption")
        Forget(Tcpip, "TcpWindowSize")
        Using program As New RunningProgram()
            Dim w As CyreVik.Form1 = program.Window
            ' Ticks and fills the tweak controls on the UI thread. The box behind
            ' NtfsDisableEncryption stays unticked, so the test can show that it remains
            ' unwritten.
            program.Run(Sub()
                            w.kryptonCheckBox1.Checked = True
                            w.kryptonRadioButton4.Checked = True
                            w.ComboBox3.SelectedIndex = 1
                            w.kryptonCheckBox2.Checked = True
                            w.ComboBox1.SelectedIndex = 0
                            w.kryptonCheckBox23.Checked = True
                            w.TextBox9.Text = "64240"
                            w.NumericUpDown1.Value = 200
                            w.kryptonCheckBox22.Checked = True
                            w.TextBox1.Text = "2048"
                        End Sub)
            ' One window opens after the click. The registry is read only after the program has
            ' closed.
            Assert.Single(program.Click(w.KryptonButton3))
        End Using
        ' DWORD values read back as Integer, so they are compared with Integer literals.
        Assert.Equal(1, Registry.GetValue(MemoryManagement, "DisablePagingExecutive", Nothing))
        Assert.Equal(1, Registry.GetValue(MemoryManagement, "LargeSystemCache", Nothing))
        Assert.Equal(2, Registry.GetValue(FileSystem, "NtfsMftZoneReservation", Nothing))
        Assert.Equal(1, Registry.GetValue(MemoryManagement & "\PrefetchParameters", "EnablePrefetcher", Nothing))
        Assert.Equal(64240, Registry.GetValue(Tcpip, "TcpWindowSize", Nothing))
        ' MenuShowDelay comes back as the string "200", so the NumericUpDown value is stored as
        ' text rather than as a DWORD.
        Assert.Equal("200", Registry.GetValue("HKEY_CURRENT_USER\Control Panel\Desktop", "MenuShowDelay", Nothing))
        Assert.Null(Registry.GetValue(FileSystem, "NtfsDisableEncryption", Nothing))
        ' TextBox1's 2048 is expected back as &H80000000, which is 2048 × 1,048,576 = 2^31. In VB
        ' that literal is the Integer -2147483648, the signed reading of that DWORD.
        Assert.Equal(&H80000000, Registry.GetValue(MemoryManagement, "IoPageLockLimit", Nothing))
    End Sub

    <Fact>
    Public Sub AutomaticOptimizationTicksTheTweaksAndAppliesThem()
        Forget(MemoryManagement & "\PrefetchParameters", "EnablePrefetcher")
        Forget(Tcpip, "SackOpts")
        Forget(MediaPlayer, "UsageTracking")
        Forget(FileSystem, "NtfsDisableEncryption")
        Using program As New RunningProgram()
            ' A single click both ticks the tweak boxes, such as kryptonCheckBox69, and applies
            ' them, opening one window.
            Assert.Single(program.Click(program.Window.b9))
            Assert.True(program.Window.kryptonCheckBox69.Checked)
        End Using
        ' EnablePrefetcher is 3 here but 1 in the manual test, so the automatic path writes its
        ' own setting.
        Assert.Equal(3, Registry.GetValue(MemoryManagement & "\PrefetchParameters", "EnablePrefetcher", Nothing))
        Assert.Equal(1, Registry.GetValue(Tcpip, "SackOpts", Nothing))
        ' UsageTracking lives under the current user, which is why Forget cleared it in
        ' HKEY_CURRENT_USER.
        Assert.Equal(0, Registry.GetValue(MediaPlayer, "UsageTracking", Nothing))
        Assert.Equal(1, Registry.GetValue(FileSystem, "NtfsDisableEncryption", Nothing))
    End Sub
End Class
