Imports System.IO

''' <summary>The Mozilla Firefox section, on a profile made under the application data folder.</summary>
Public Class FirefoxTests
    Implements IDisposable

    ''' <summary>
    ''' A profile folder of its own under the Firefox profiles directory. xUnit builds a new
    ''' instance for each test, so the constructor seeds this folder and Dispose deletes it around
    ''' every test.
    ''' </summary>
    Private ReadOnly profile As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "Mozilla", "Firefox", "Profiles", "tests.default")

    Public Sub New()
        Directory.CreateDirectory(profile)
        ' Deleting any user.js left by an earlier test lets each test start without one.
        ' File.Delete does not fail when the file is absent.
        File.Delete(Path.Combine(profile, "user.js"))
        ' prefs.js starts with two preferences. The undo test later expects the
        ' nglayout.initialpaint.delay line to be gone from it.
        File.WriteAllLines(Path.Combine(profile, "prefs.js"), {"user_pref(""browser.startup.homepage"", ""about:blank"");", "user_pref(""nglayout.initialpaint.delay"", 250);"})
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If Directory.Exists(profile) Then Directory.Delete(profile, True)
    End Sub

    <Fact>
    Public Sub OptimizeWritesTheChosenPreferencesAndUndoTakesThemAway()
        Dim own As String = "user_pref(""browser.startup.homepage"", ""about:home"");"
        ' An existing user.js line, used to show that Optimize appends after it and that undo
        ' leaves it in place.
        File.WriteAllText(Path.Combine(profile, "user.js"), own)
        Using program As New RunningProgram()
            Dim w As CyreVik.Form1 = program.Window
            program.Click(w.b5)
            ' Index 2 is the choice whose preferences include the 250 paint delay and a 16384
            ' memory cache, both checked below.
            program.Run(Sub() w.ComboBox10.SelectedIndex = 2)
            Assert.Single(program.Click(w.KryptonButton2))
            Dim userJs As String = File.ReadAllText(Path.Combine(profile, "user.js"))
            Assert.Contains("user_pref(""nglayout.initialpaint.delay"", 250);", userJs)
            Assert.Contains("user_pref(""browser.cache.memory.capacity"", 16384);", userJs)
            Assert.StartsWith(own & Environment.NewLine, userJs)
            Assert.Single(program.Click(w.KryptonButton25))
        End Using
        Assert.Equal({own}, File.ReadAllLines(Path.Combine(profile, "user.js")))
        ' Undo also strips the delay preference from prefs.js, even though that line was there
        ' before Optimize ran.
        Assert.Equal({"user_pref(""browser.startup.homepage"", ""about:blank"");"}, File.ReadAllLines(Path.Combine(profile, "prefs.js")))
    End Sub

    <Fact>
    Public Sub OptimizeWithoutAChoiceWritesNothing()
        Using program As New RunningProgram()
            program.Click(program.Window.b5)
            Assert.Single(program.Click(program.Window.KryptonButton2))
        End Using
        Assert.False(File.Exists(Path.Combine(profile, "user.js")))
    End Sub

    <Fact>
    Public Sub OptimizeWithNoProfileSaysSo()
        ' Removes the profile directory entirely, which is why Dispose checks that the folder
        ' exists before deleting it.
        Directory.Delete(profile, True)
        Using program As New RunningProgram()
            program.Click(program.Window.b5)
            program.Run(Sub() program.Window.ComboBox10.SelectedIndex = 0)
            Assert.Equal({"No Mozilla Firefox profile was found."}, program.Click(program.Window.KryptonButton2))
        End Using
    End Sub
End Class
