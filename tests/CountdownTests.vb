''' <summary>
''' Jobs 1 to 5: the start and the window, the countdown input, the six countdown actions, act now
''' and abort.
''' </summary>
Public Class CountdownTests

    <Fact> Public Sub Program_starts_with_Form1_as_main_window_and_its_resources()
        If Parent() Then Return
        Dim f = MainWindow
        ' Form1's default instance must be the first open form and visible, with its window and
        ' tray icons and every listed image loaded.
        Assert.Same(f, Application.OpenForms(0))
        Assert.True(f.Visible)
        Assert.NotNull(f.Icon)
        Assert.NotNull(f.NotifyIcon1.Icon)
        For Each image In {f.PictureBox3.Image, f.timer.Image, f.cs.Image, f.ts.Image, f.OpenToolStripMenuItem.Image, f.CheckUpdatesToolStripMenuItem.Image,
                           f.FeedbackToolStripMenuItem.Image, f.ExitToolStripMenuItem.Image, f.AbortProcessToolStripMenuItem.Image}
            Assert.NotNull(image)
        Next
    End Sub

    <Fact> Public Sub Header_drags_the_borderless_window()
        If Parent() Then Return
        Dim f = MainWindow
        Dim start = f.Location
        ' The cursor starts 50 by 20 inside the window, as the mouse-down reports, then moves 100
        ' right and 60 down; the window must follow by the same offset, so the grab point stays
        ' under the cursor.
        Cursor.Position = start + New Size(50, 20)
        Raise(f.Label1, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 50, 20, 0))
        Cursor.Position = start + New Size(150, 80)
        Raise(f.Label1, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, 50, 20, 0))
        Assert.Equal(start + New Size(100, 60), f.Location)
    End Sub

    <Fact> Public Sub Hover_highlights_and_leaving_restores()
        If Parent() Then Return
        Dim f = MainWindow
        Dim size = f.PictureBox3.Size
        Raise(f.logo, "OnMouseEnter")
        Raise(f.PictureBox3, "OnMouseEnter")
        Raise(f.st, "OnMouseEnter")
        ' Hovering enlarges the picture by 4 pixels each way and the label's font from 24 to 26
        ' points; leaving restores both.
        Assert.Equal(Color.MediumTurquoise, f.logo.ForeColor)
        Assert.Equal(26.0F, f.logo.Font.Size)
        Assert.Equal(size + New Size(4, 4), f.PictureBox3.Size)
        Assert.Equal(Color.MediumTurquoise, f.st.BackColor)
        Raise(f.logo, "OnMouseLeave")
        Raise(f.PictureBox3, "OnMouseLeave")
        Raise(f.st, "OnMouseLeave")
        Assert.Equal(Color.LightSeaGreen, f.logo.ForeColor)
        Assert.Equal(24.0F, f.logo.Font.Size)
        Assert.Equal(size, f.PictureBox3.Size)
        Assert.Equal(Color.LightSeaGreen, f.st.BackColor)
    End Sub

    <Fact> Public Sub Each_unit_shows_its_hint()
        If Parent() Then Return
        Dim f = MainWindow
        ' Hiding the hint first shows that choosing a unit makes it visible again.
        f.down.Hide()
        f.min.Checked = True
        Assert.True(f.down.Visible)
        Assert.Equal("The time specified will be in minutes", f.down.Text)
        f.sec.Checked = True
        Assert.Equal("The time specified will be in seconds", f.down.Text)
        f.hr.Checked = True
        Assert.Equal("The time specified will be in hours", f.down.Text)
    End Sub

    <Fact> Public Sub Field_keeps_its_placeholder_on_focus_clears_it_on_click_and_takes_only_numbers_in_range()
        If Parent() Then Return
        Dim f = MainWindow
        ' Focus alone keeps the placeholder text, while a click clears it; non-numeric text is
        ' removed as soon as it is set.
        Raise(f.TextBox1, "OnGotFocus")
        Assert.Equal("Enter the requird time here", f.TextBox1.Text)
        Raise(f.TextBox1, "OnClick")
        Assert.Equal("", f.TextBox1.Text)
        f.TextBox1.Text = "1a"
        Assert.Equal("", f.TextBox1.Text)
        ' The upper limit follows the unit: with hours, 12 passes and 13 is cleared; with seconds,
        ' 60 passes and 61 is cleared.
        f.hr.Checked = True
        f.TextBox1.Text = "12"
        Assert.Equal("12", f.TextBox1.Text)
        f.TextBox1.Text = "13"
        Assert.Equal("", f.TextBox1.Text)
        f.sec.Checked = True
        f.TextBox1.Text = "60"
        Assert.Equal("60", f.TextBox1.Text)
        f.TextBox1.Text = "61"
        Assert.Equal("", f.TextBox1.Text)
    End Sub

    <Fact> Public Sub Hours_countdown_ticks_every_hour_times_36_seconds_and_disables_the_six()
        If Parent() Then Return
        Dim f = MainWindow
        f.hr.Checked = True
        f.TextBox1.Text = "2"
        f.st.PerformClick()
        Assert.True(f.shut.Enabled)
        ' Two hours give an interval of 2 × 36000 = 72000 ms; over 100 ticks that is 7200 s, or
        ' two hours. Arming disables all six countdown buttons.
        Assert.Equal(72000, f.shut.Interval)
        For Each button In {f.st, f.rt, f.lt, f.ht, f.rlt, f.et}
            Assert.False(button.Enabled)
        Next
    End Sub

    <Fact> Public Sub Minutes_countdown_ticks_every_minute_times_600_ms_and_advances_the_bar()
        If Parent() Then Return
        Dim f = MainWindow
        f.min.Checked = True
        f.TextBox1.Text = "1"
        f.rt.PerformClick()
        ' One minute gives 600 ms per tick; after 1500 ms about two ticks have run, so the bar,
        ' now shown in place of the hint, holds 1 to 3.
        Assert.Equal(600, f.restart.Interval)
        Pump(1500)
        Assert.True(f.ProgressBar1.Visible)
        Assert.False(f.down.Visible)
        Assert.InRange(f.ProgressBar1.Value, 1, 3)
    End Sub

    <Fact> Public Sub Zero_or_no_unit_arms_nothing_and_leaves_the_six_enabled()
        If Parent() Then Return
        Dim f = MainWindow
        f.sec.Checked = True
        ' Zero seconds arms nothing; once the seconds choice is cleared no unit is chosen, so 5
        ' arms nothing either. Both timers stay off and all six buttons stay enabled.
        f.TextBox1.Text = "0"
        f.st.PerformClick()
        f.sec.Checked = False
        f.TextBox1.Text = "5"
        f.lt.PerformClick()
        Assert.False(f.shut.Enabled Or f.logoff.Enabled)
        For Each button In {f.st, f.rt, f.lt, f.ht, f.rlt, f.et}
            Assert.True(button.Enabled)
        Next
    End Sub

    ''' <summary>A one-second countdown: 100 ticks of 10 ms.</summary>
    Private Sub CountDown(button As Button)
        MainWindow.sec.Checked = True
        MainWindow.TextBox1.Text = "1"
        button.PerformClick()
        ' Ten seconds is far past the one-second countdown; if its action never ends the program,
        ' the body finishes and Parent(True) fails on the exit code.
        Pump(10000)
    End Sub

    <Fact> Public Sub Shutdown_countdown_runs_its_command()
        If Parent(True, {"shutdown -s -t 00"}) Then Return
        CountDown(MainWindow.st)
    End Sub

    <Fact> Public Sub Restart_countdown_runs_its_command()
        ' The countdown restart is expected to log plain shutdown -r, without -t 00.
        If Parent(True, {"shutdown -r"}) Then Return
        CountDown(MainWindow.rt)
    End Sub

    <Fact> Public Sub Logoff_countdown_runs_its_command()
        If Parent(True, {"shutdown -l"}) Then Return
        CountDown(MainWindow.lt)
    End Sub

    <Fact> Public Sub Hibernate_countdown_runs_its_commands()
        If Parent(True, {"powercfg -h on", "shutdown -h"}) Then Return
        CountDown(MainWindow.ht)
    End Sub

    <Fact> Public Sub Sleep_countdown_runs_its_command()
        If Parent(True, {"rundll32.exe powrprof.dll,SetSuspendState 0,1,0"}) Then Return
        CountDown(MainWindow.rlt)
    End Sub

    <Fact> Public Sub Lock_countdown_runs_its_command()
        If Parent(True, {"Rundll32.exe User32.dll,LockWorkStation"}) Then Return
        CountDown(MainWindow.et)
    End Sub

    <Fact> Public Sub Action_with_the_placeholder_still_in_the_field_acts_at_once()
        ' With the placeholder still in the field and no unit chosen, restart runs at once and
        ' ends the program within the pump.
        If Parent(True, {"shutdown -r -t 00"}) Then Return
        MainWindow.rt.PerformClick()
        Pump(5000)
    End Sub

    <Fact> Public Sub Abort_stops_the_countdown_enables_the_six_clears_the_field_and_closes()
        If Parent() Then Return
        Dim f = MainWindow
        f.sec.Checked = True
        f.TextBox1.Text = "2"
        f.ht.PerformClick()
        Pump(300)
        f.Button1.PerformClick()
        ' Abort (Button1) stops the hibernate timer, re-enables the six buttons, empties the field
        ' and closes the window.
        Assert.False(f.hibernate.Enabled)
        For Each button In {f.st, f.rt, f.lt, f.ht, f.rlt, f.et}
            Assert.True(button.Enabled)
        Next
        Assert.Equal("", f.TextBox1.Text)
        Assert.True(f.IsDisposed)
        ' Pumping past the two-second countdown shows that the stopped timer stays stopped:
        ' Parent() expects an empty log and the finished exit code.
        Pump(2500)
    End Sub
End Class
