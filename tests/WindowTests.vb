''' <summary>The window, its sections and pages, Close and the connection-speed dialog.</summary>
Public Class WindowTests

    <Fact>
    Public Sub StartOpensMainWindowOnPerformanceTweaks()
        Using program As New RunningProgram()
            ' At start, the window titled Gartalin Vista Force shows PerfPan and its first page,
            ' GroupBox11. The tools panel and GroupBox9 are hidden.
            Assert.Equal("Gartalin Vista Force", program.Window.Text)
            Assert.True(program.Window.b1.Checked)
            Assert.True(program.Window.PerfPan.Visible)
            Assert.False(program.Window.useful_tools_panel.Visible)
            Assert.True(program.Window.GroupBox11.Visible)
            Assert.False(program.Window.GroupBox9.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub SideBarShowsOnlyTheClickedSectionAndKeepsItsButtonChecked()
        Using program As New RunningProgram()
            Dim w As CyreVik.Form1 = program.Window
            ' Clicking a section button shows its section, hides the others and unchecks the other
            ' section buttons.
            program.Click(w.b5)
            Assert.True(w.MozFir.Visible)
            Assert.False(w.PerfPan.Visible)
            Assert.True(w.b5.Checked)
            Assert.False(w.b1.Checked)
            ' A second click on the checked button leaves it checked and its section shown,
            ' although a check button would normally toggle off.
            program.Click(w.b5)
            Assert.True(w.b5.Checked)
            Assert.True(w.MozFir.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub PageButtonsSwitchThePagesOfASection()
        Using program As New RunningProgram()
            Dim w As CyreVik.Form1 = program.Window
            ' Switching pages shows GroupBox9 and GroupBox12 together and hides GroupBox11 and
            ' GroupBox26.
            program.Click(w.KryptonCheckButton2)
            Assert.True(w.GroupBox9.Visible)
            Assert.True(w.GroupBox12.Visible)
            Assert.False(w.GroupBox11.Visible)
            Assert.False(w.GroupBox26.Visible)
            Assert.True(w.KryptonCheckButton2.Checked)
            Assert.False(w.KryptonCheckButton1.Checked)
        End Using
    End Sub

    <Fact>
    Public Sub CloseEndsTheProgram()
        Using program As New RunningProgram()
            ' Ended waits up to 20 seconds for the UI thread. Dispose then finds the window
            ' already disposed and skips closing it.
            program.Click(program.Window.KryptonButton4)
            Assert.True(program.Ended())
            Assert.True(program.Window.IsDisposed)
        End Using
    End Sub

    <Fact>
    Public Sub ChosenSpeedWritesTheWindowSizeIntoTheRunningWindow()
        Using program As New RunningProgram()
            Dim w As CyreVik.Form1 = program.Window
            program.Click(w.b3)
            ' The answer sets the dialog's speed and presses its KryptonButton1. That closes the
            ' dialog, so Click can return.
            Dim opened As List(Of String) = program.Click(w.KryptonButton26, _
                Sub(dialog)
                    Dim speed As CyreVik.Dialog1 = CType(dialog, CyreVik.Dialog1)
                    speed.TrackBar1.Value = 512
                    speed.KryptonButton1.PerformClick()
                End Sub)
            Assert.Equal({"Choose connection speed..."}, opened)
            ' 512 on the track bar gives 32120 and 1000 gives 64240, exactly twice as much. The
            ' second click opens the dialog afresh.
            Assert.Equal("32120", w.TextBox9.Text)
            program.Click(w.KryptonButton26, _
                Sub(dialog)
                    CType(dialog, CyreVik.Dialog1).TrackBar1.Value = 1000
                    CType(dialog, CyreVik.Dialog1).KryptonButton1.PerformClick()
                End Sub)
            Assert.Equal("64240", w.TextBox9.Text)
        End Using
    End Sub
End Class
