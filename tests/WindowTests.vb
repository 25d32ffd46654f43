''' <summary>
''' Jobs 8 to 13: the title bar, the tray and its menu, About, Check for updates, Feedback and Exit.
''' </summary>
Public Class WindowTests

    <Fact> Public Sub Close_box_closes_the_program_when_nothing_is_armed()
        If Parent() Then Return
        Dim f = MainWindow
        ' With nothing armed, the close box (Label5) closes the window outright.
        Raise(f.Label5, "OnClick")
        Assert.True(f.IsDisposed)
    End Sub

    <Fact> Public Sub Close_box_during_a_countdown_minimises_out_of_the_taskbar_and_the_countdown_goes_on()
        If Parent() Then Return
        Dim f = MainWindow
        f.sec.Checked = True
        f.TextBox1.Text = "30"
        f.st.PerformClick()
        Raise(f.Label5, "OnClick")
        ' With a countdown running, the close box minimises the window and drops its taskbar
        ' button; StateSet reads the state the program set. Thirty seconds give 300 ms ticks, so
        ' about three run during the one-second pump.
        Assert.Equal(FormWindowState.Minimized, StateSet(f))
        Assert.False(f.ShowInTaskbar)
        Pump(1000)
        Assert.InRange(f.ProgressBar1.Value, 1, 10)
    End Sub

    <Fact> Public Sub Tray_Open_and_double_click_bring_back_a_window_hidden_while_a_clock_action_is_armed()
        If Parent() Then Return
        Dim f = MainWindow
        Raise(f.cs, "OnClick")
        ' An armed clock action also makes the close box take the window out of the taskbar.
        f.cst.PerformClick()
        Raise(f.Label5, "OnClick")
        Assert.False(f.ShowInTaskbar)
        ' Tray Open restores the normal state, the taskbar button and visibility; a tray
        ' double-click does the same after the window is hidden again.
        f.OpenToolStripMenuItem.PerformClick()
        Assert.Equal(FormWindowState.Normal, StateSet(f))
        Assert.True(f.ShowInTaskbar)
        Assert.True(f.Visible)
        Raise(f.Label5, "OnClick")
        Raise(f.NotifyIcon1, "OnMouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0))
        Assert.Equal(FormWindowState.Normal, StateSet(f))
        Assert.True(f.ShowInTaskbar)
    End Sub

    <Fact> Public Sub Minimise_keeps_the_taskbar_button()
        If Parent() Then Return
        Dim f = MainWindow
        Raise(f.Label3, "OnClick")
        Assert.Equal(FormWindowState.Minimized, StateSet(f))
        Assert.True(f.ShowInTaskbar)
    End Sub

    <Fact> Public Sub Tray_Abort_Process_closes_the_window()
        If Parent() Then Return
        Dim f = MainWindow
        f.AbortProcessToolStripMenuItem.PerformClick()
        Assert.True(f.IsDisposed)
    End Sub

    <Fact> Public Sub About_shows_the_name_and_version_and_closes()
        If Parent() Then Return
        MainWindow.Button2.PerformClick()
        Dim window = Application.OpenForms.OfType(Of about)().Single()
        Assert.Equal("Shutisstor", window.Label1.Text)
        ' The version is shown to three parts after V, so 14.1.2 reads V 14.1.2.
        Assert.Equal("V 14.1.2", window.Label2.Text)
        window.Button1.PerformClick()
        Assert.True(window.IsDisposed)
    End Sub

    ''' <summary>
    ''' Points UpdateUrl at version.txt in the working folder, writes the newest version there
    ''' (none: no file), clicks the item and returns what the update window says.
    ''' </summary>
    Private Function UpdateSays(item As Object, newest As String) As String
        ' The file lands in the child's working folder, the temporary folder that Parent creates
        ' and deletes; passing Nothing leaves no file, so the download fails and the catch text
        ' shows.
        If newest IsNot Nothing Then File.WriteAllText("version.txt", newest)
        ' A file URI lets WebClient read the local file in place of a web address.
        Shutisstor_V_14._1._2.My.MySettings.Default("UpdateUrl") = New Uri(Path.GetFullPath("version.txt")).AbsoluteUri
        item.PerformClick()
        ' Load has already run when the click returns, so the label holds its result.
        Return Application.OpenForms.OfType(Of update)().Single().Label1.Text
    End Function

    <Fact> Public Sub Updates_says_the_program_is_up_to_date()
        If Parent() Then Return
        ' Equal versions are not newer, so 14.1.2 gives the up-to-date message, while 14.2.0 is
        ' greater and is named.
        Assert.Equal("Shutisstor is up to date", UpdateSays(MainWindow.Button3, "14.1.2"))
    End Sub

    <Fact> Public Sub Updates_names_a_newer_version()
        If Parent() Then Return
        Assert.Equal("Version 14.2.0 is available", UpdateSays(MainWindow.Button3, "14.2.0"))
    End Sub

    <Fact> Public Sub Updates_says_when_it_could_not_check()
        If Parent() Then Return
        Assert.Equal("Could not check for updates", UpdateSays(MainWindow.Button3, Nothing))
    End Sub

    <Fact> Public Sub Tray_Check_updates_opens_the_update_window()
        If Parent() Then Return
        Assert.Equal("Version 14.2.0 is available", UpdateSays(MainWindow.CheckUpdatesToolStripMenuItem, "14.2.0"))
    End Sub

    ''' <summary>
    ''' Mono opens an address through the shell only where it names a program (NOTES.md), so a
    ''' recorder stands at the path that the address names, relative to the working folder.
    ''' </summary>
    <Fact> Public Sub Feedback_button_and_tray_item_open_the_feedback_page()
        ' Two log lines are expected, one from the button and one from the tray item. The recorder
        ' strips the working folder from its own path before logging it, and Parent(False) expects
        ' the body to finish without End.
        If Parent(False, {"http://feedback-site.example/feedback.html", "http://feedback-site.example/feedback.html"}) Then Return
        Directory.CreateDirectory("http:/feedback-site.example")
        File.WriteAllText("http:/feedback-site.example/feedback.html", "#!/bin/sh" & vbLf & "echo ""${0#""$PWD""/}"" >> ""$SHUTISSTOR_LOG""" & vbLf)
        ' The recorder must be executable for the shell to run it.
        Process.Start("chmod", "+x http:/feedback-site.example/feedback.html").WaitForExit()
        MainWindow.Button4.PerformClick()
        MainWindow.FeedbackToolStripMenuItem.PerformClick()
    End Sub

    <Fact> Public Sub Exit_then_yes_ends_the_program()
        If Parent(True) Then Return
        MainWindow.ExitToolStripMenuItem.PerformClick()
        ' Yes (Button1) runs End, so the child exits with 0, which Parent(True) requires.
        Application.OpenForms.OfType(Of Form2)().Single().Button1.PerformClick()
        Pump(5000)
    End Sub

    <Fact> Public Sub Exit_then_no_closes_the_question_and_the_program_goes_on()
        If Parent() Then Return
        MainWindow.ExitToolStripMenuItem.PerformClick()
        Dim question = Application.OpenForms.OfType(Of Form2)().Single()
        ' No (Button2) closes only the question; the main window stays visible.
        question.Button2.PerformClick()
        Assert.True(question.IsDisposed)
        Assert.True(MainWindow.Visible)
    End Sub
End Class
