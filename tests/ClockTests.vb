''' <summary>
''' Jobs 6 and 7: the clock panel, a target time in 12- and 24-hour form, and the six clock
''' actions, which run their command when the clock (Label9) reads the target (Label10).
''' </summary>
Public Class ClockTests

    ''' <summary>
    ''' The chosen tab's image is LightSeaGreen at its corner pixel and the other tab's is
    ''' Gainsboro; the colours swap back when the timer tab is clicked, and the 12-hour choice is
    ''' checked from the start.
    ''' </summary>
    <Fact> Public Sub Clock_tab_shows_the_panel_and_the_time_and_timer_tab_goes_back()
        If Parent() Then Return
        Dim f = MainWindow
        Raise(f.cs, "OnClick")
        Assert.True(f.clkp.Visible)
        Assert.True(f.h12.Checked)
        Assert.Equal(Color.LightSeaGreen.ToArgb(), CType(f.cs.Image, Bitmap).GetPixel(0, 0).ToArgb())
        Assert.Equal(Color.Gainsboro.ToArgb(), CType(f.ts.Image, Bitmap).GetPixel(0, 0).ToArgb())
        ' The pump lets the clock's timer write Label9, whose text must parse as a time within two
        ' seconds of now.
        Pump(300)
        Assert.InRange((Date.Parse(f.Label9.Text) - Now).Duration().TotalSeconds, 0, 2)
        Raise(f.ts, "OnClick")
        Assert.False(f.clkp.Visible)
        Assert.Equal(Color.LightSeaGreen.ToArgb(), CType(f.ts.Image, Bitmap).GetPixel(0, 0).ToArgb())
        Assert.Equal(Color.Gainsboro.ToArgb(), CType(f.cs.Image, Bitmap).GetPixel(0, 0).ToArgb())
    End Sub

    ''' <summary>Types a target time into the three fields of the clock tab.</summary>
    Private Sub Target(hour As String, minute As String, second As String)
        MainWindow.h.Text = hour
        MainWindow.m.Text = minute
        MainWindow.s.Text = second
    End Sub

    <Fact> Public Sub Twelve_hour_target_takes_the_clock_separator_and_the_designator()
        If Parent() Then Return
        Pump(300)
        Raise(MainWindow.cs, "OnClick")
        Target("09", "30", "00")
        ' Choosing the designator after the three fields fills Label10: the fields joined by
        ' colons, then a space and PM.
        MainWindow.ComboBox1.SelectedItem = "PM"
        Assert.Equal("09:30:00 PM", MainWindow.Label10.Text)
    End Sub

    <Fact> Public Sub Wrong_time_empties_the_fields_and_shows_the_mismatch_and_the_hint()
        If Parent() Then Return
        Dim f = MainWindow
        Raise(f.cs, "OnClick")
        ' A minute of 75 fails the check, which also shows the hint and empties all three fields.
        Target("10", "75", "00")
        f.ComboBox1.SelectedItem = "AM"
        Assert.Equal("Time Format Mis-Match", f.Label10.Text)
        Assert.Equal(" (Enter Correct time format)", f.wn.Text)
        Assert.Equal("", f.h.Text & f.m.Text & f.s.Text)
    End Sub

    <Fact> Public Sub Twenty_four_hour_target_is_set_by_Set_Time_and_again_after_a_mismatch()
        If Parent() Then Return
        Dim f = MainWindow
        Pump(300)
        Raise(f.cs, "OnClick")
        f.h24.Checked = True
        Target("25", "10", "00")
        f.Button6.PerformClick()
        Assert.Equal("Time Format Mis-Match", f.Label10.Text)
        ' The mismatch emptied the fields, so all three are typed again; after a success they keep
        ' their text, so only the hour changes next.
        Target("21", "10", "00")
        f.Button6.PerformClick()
        Assert.Equal("21:10:00", f.Label10.Text)
        f.h.Text = "22"
        f.Button6.PerformClick()
        Assert.Equal("22:10:00", f.Label10.Text)
    End Sub

    <Fact> Public Sub Armed_clock_action_disables_the_six_clock_buttons()
        If Parent() Then Return
        Dim f = MainWindow
        Raise(f.cs, "OnClick")
        f.cht.PerformClick()
        Assert.True(f.chtime.Enabled)
        ' Arming one clock action disables all six, the armed one included.
        For Each button In {f.cst, f.crt, f.clt, f.cht, f.cslt, f.clot}
            Assert.False(button.Enabled)
        Next
    End Sub

    <Fact> Public Sub Abort_on_the_clock_panel_closes_the_window()
        If Parent() Then Return
        Dim f = MainWindow
        Raise(f.cs, "OnClick")
        ' Close returns to the body, which then exits with the finished code that Parent()
        ' expects.
        f.Button5.PerformClick()
        Assert.True(f.IsDisposed)
    End Sub

    ''' <summary>Arms a clock action for two seconds ahead, in the clock's own format.</summary>
    Private Sub AtClock(button As Button)
        Raise(MainWindow.cs, "OnClick")
        ' Two seconds ahead gives the click time to arm before the clock reaches the target; CStr
        ' of a time of day gives just the time.
        MainWindow.Label10.Text = CStr(TimeOfDay.AddSeconds(2))
        button.PerformClick()
        ' If the clock never fires, the body finishes instead of ending through End, and
        ' Parent(True) fails on the exit code.
        Pump(10000)
    End Sub

    <Fact> Public Sub Shutdown_at_the_target_time_runs_its_command()
        If Parent(True, {"shutdown -s -t 00"}) Then Return
        AtClock(MainWindow.cst)
    End Sub

    <Fact> Public Sub Restart_at_the_target_time_runs_its_command()
        If Parent(True, {"shutdown -r -t 00"}) Then Return
        AtClock(MainWindow.crt)
    End Sub

    <Fact> Public Sub Logoff_at_the_target_time_runs_its_command()
        If Parent(True, {"shutdown -l"}) Then Return
        AtClock(MainWindow.clt)
    End Sub

    <Fact> Public Sub Hibernate_at_the_target_time_runs_its_commands()
        ' Parent sorts both lists before comparing them, so the two hibernate commands may be
        ' logged in either order.
        If Parent(True, {"powercfg -h on", "shutdown -h"}) Then Return
        AtClock(MainWindow.cht)
    End Sub

    <Fact> Public Sub Sleep_at_the_target_time_runs_its_command()
        If Parent(True, {"rundll32.exe powrprof.dll,SetSuspendState 0,1,0"}) Then Return
        AtClock(MainWindow.cslt)
    End Sub

    <Fact> Public Sub Lock_at_the_target_time_runs_its_command()
        If Parent(True, {"Rundll32.exe User32.dll,LockWorkStation"}) Then Return
        AtClock(MainWindow.clot)
    End Sub
End Class
