' Schedules a shutdown, restart, log-off, hibernate, sleep or lock, either after a countdown or at
' a wall-clock time, and runs the matching Windows command when it is due. In countdown mode, an
' action button turns the typed amount and the checked unit into a per-tick interval for that
' action's timer. Each tick advances ProgressBar1 by one, and the action runs at 100. In clock
' mode, Timer1 writes the current time into Label9, the h, m and s boxes build a target string in
' Label10, and an armed clock timer fires when the two label texts are equal. Every action ends
' the process with End straight after launching its command.
Imports System.Drawing.Drawing2D
Imports System.Drawing
Imports System.Drawing.Imaging

Public Class Form1
    ''' <summary>
    ''' Offset of the cursor from the form's top-left corner, recorded on mouse-down so that
    ''' dragging keeps the grab point under the cursor.
    ''' </summary>
    Dim x As Integer
    Dim y As Integer
    ''' <summary>
    ''' Reused on every drag move as the form's new location.
    ''' </summary>
    Dim np As New Point
    ''' <summary>
    ''' Per-tick interval in milliseconds, shared by all six countdown handlers; the last armed
    ''' action overwrites it.
    ''' </summary>
    Dim calc As Integer
    Dim str As String
    Dim str1 As String
    Dim img As Icon

    ''' <summary>
    ''' Used only with &amp;H410, which is PBM_SETSTATE (WM_USER + 16), and wParam 2, which is
    ''' PBST_ERROR, to draw the progress bar in its error colour for the last stretch of a
    ''' countdown.
    ''' </summary>
    Public Declare Function SendMessage Lib "user32" Alias "SendMessageA" (ByVal hwnd As Integer, ByVal wMsg As Integer, ByVal wParam As Integer, ByVal lParam As Integer) As Integer

    ''' <summary>
    ''' Has no Handles clause, so it runs only if something wires it up; Label3_Click does the same
    ''' job.
    ''' </summary>
    Private Sub PictureBox2_Click(sender As Object, e As EventArgs)
        Me.WindowState = FormWindowState.Minimized

    End Sub
    Private Sub PictureBox3_MouseClick(sender As Object, e As MouseEventArgs) Handles PictureBox3.MouseClick

    End Sub
    ''' <summary>
    ''' Grows the picture by 4 pixels each way, and the leave handler takes the same 4 back, so the
    ''' size is restored only if enter and leave stay paired.
    ''' </summary>
    Private Sub PictureBox3_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox3.MouseEnter
        PictureBox3.Width = PictureBox3.Width + 4
        PictureBox3.Height = PictureBox3.Height + 4
    End Sub

    Private Sub PictureBox3_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox3.MouseLeave
        PictureBox3.Width = PictureBox3.Width - 4
        PictureBox3.Height = PictureBox3.Height - 4
    End Sub

    ''' <summary>
    ''' Enlarges the logo text from 24 to 26 points on hover; the leave handler restores 24, so both
    ''' sizes must change together.
    ''' </summary>
    Private Sub logo_MouseEnter(sender As Object, e As EventArgs) Handles logo.MouseEnter
        logo.ForeColor = Color.MediumTurquoise
        logo.Font = New Font("Adobe Gothic Std B", 26, FontStyle.Bold)
    End Sub

    Private Sub logo_MouseLeave(sender As Object, e As EventArgs) Handles logo.MouseLeave
        logo.ForeColor = Color.LightSeaGreen
        logo.Font = New Font("Adobe Gothic Std B", 24, FontStyle.Bold)
    End Sub

    Private Sub ver_MouseEnter(sender As Object, e As EventArgs) Handles ver.MouseEnter
        ver.ForeColor = Color.MediumTurquoise
        ver.Font = New Font("Adobe Gothic Std B", 15.25, FontStyle.Bold)

    End Sub

    Private Sub ver_MouseLeave(sender As Object, e As EventArgs) Handles ver.MouseLeave
        ver.ForeColor = Color.LightSeaGreen
        ver.Font = New Font("Adobe Gothic Std B", 14.25, FontStyle.Bold)

    End Sub

#Region "for title bar"
    ''' <summary>
    ''' Bound to both the form and Label1, so either can be grabbed to drag the borderless window.
    ''' Example: form at (100,100) and click at (130,110) give x=30, y=10.
    ''' </summary>
    Private Sub Label1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown, Label1.MouseDown
        x = MousePosition.X - Me.Location.X
        y = MousePosition.Y - Me.Location.Y
    End Sub

    ''' <summary>
    ''' Continuing that example, a cursor at (200,150) moves the form to (170,140), keeping the grab
    ''' offset. Nothing moves unless the left button is held.
    ''' </summary>
    Private Sub Label1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove, Label1.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            np = MousePosition
            np.X = np.X - x
            np.Y = np.Y - y
            Me.Location = np
        End If
    End Sub
#End Region

    ''' <summary>
    ''' The unit hint stays hidden until one of hr, min or sec is checked.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        down.Hide()


    End Sub


    ''' <summary>
    ''' Only the newly checked radio button updates the hint, because the unchecked one also raises
    ''' CheckedChanged and falls through.
    ''' </summary>
    Private Sub hr_CheckedChanged(sender As Object, e As EventArgs) Handles hr.CheckedChanged
        If (hr.Checked = True) Then
            down.Text = "The time specified will be in hours"
            down.Show()
        End If
    End Sub

    Private Sub min_CheckedChanged(sender As Object, e As EventArgs) Handles min.CheckedChanged
        If (min.Checked = True) Then
            down.Text = "The time specified will be in minutes"
            down.Show()
        End If
    End Sub

    Private Sub sec_CheckedChanged(sender As Object, e As EventArgs) Handles sec.CheckedChanged
        If (sec.Checked = True) Then
            down.Text = "The time specified will be in seconds"
            down.Show()
        End If
    End Sub

    Private Sub Label2_MouseEnter(sender As Object, e As EventArgs) Handles Label2.MouseEnter
        Label2.ForeColor = Color.MediumTurquoise
    End Sub

    Private Sub Label2_MouseLeave(sender As Object, e As EventArgs) Handles Label2.MouseLeave
        Label2.ForeColor = Color.LightSeaGreen
    End Sub

    ''' <summary>
    ''' Clicking wipes the placeholder or the old value and switches the box to the entry style
    ''' before any typing.
    ''' </summary>
    Private Sub TextBox1_Click(sender As Object, e As EventArgs) Handles TextBox1.Click
        TextBox1.Text = ""
        TextBox1.TextAlign = HorizontalAlignment.Center
        TextBox1.Font = New Font("Microsoft Sans Serif", 18, FontStyle.Bold)
        TextBox1.ForeColor = Color.Black

    End Sub

    ''' <summary>
    ''' Also bound to Click and GotFocus, so the checks run on entry as well as on every edit.
    ''' Clearing the text raises TextChanged again, and an empty box then passes through without
    ''' further change.
    ''' </summary>
    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.Click, TextBox1.GotFocus, TextBox1.TextChanged
        ' The placeholder is allowed through so the box can show it; any other non-numeric text,
        ' such as "5m", is wiped.
        If (IsNumeric(TextBox1.Text) = False And TextBox1.Text <> "Enter the requird time here") Then
            TextBox1.Text = ""
        End If
        Dim amount As Integer
        amount = Val(TextBox1.Text)
        ' Hours are capped at 12: "13" with hr checked is cleared.
        If ((hr.Checked = True) And (amount > 12)) Then
            TextBox1.Text = ""
        End If
        ' This cap applies whatever the unit is, so "90" is cleared even when minutes or seconds
        ' are chosen.
        If (Val(TextBox1.Text) > 60) Then
            TextBox1.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Shutdown countdown. Each tick is one percent of the total time, so 100 ticks at the interval
    ''' set by st_Click add up to the requested time.
    ''' </summary>
    Private Sub shut_Tick(sender As Object, e As EventArgs) Handles shut.Tick
        ProgressBar1.Increment(1)
        down.Hide()
        ProgressBar1.Show()
        ' At 90 the bar switches to its error state, marking the final ten percent.
        If (ProgressBar1.Value = 90) Then

            SendMessage(ProgressBar1.Handle, &H410, 2, 0)

        End If

        If (ProgressBar1.Value = 100) Then
            ' End stops the whole program at once, so no later tick or handler runs after the
            ' command is launched.
            Shell("shutdown -s -t 00", vbMinimizedFocus)
            End
        End If

    End Sub

    ''' <summary>
    ''' An empty box or the untouched placeholder means "now": the shutdown runs at once and the
    ''' program ends, whatever the unit selection.
    ''' </summary>
    Private Sub st_Click(sender As Object, e As EventArgs) Handles st.Click
        If (TextBox1.Text = "" Or TextBox1.Text = "Enter the requird time here") Then
            Shell("shutdown -s -t 00", vbMinimizedFocus)
            End
        End If
        Dim amount As Double
        ' Val reads the leading number. calc is an Integer, so the Double product is rounded when
        ' stored: 1.25 seconds gives 12.5, which rounds to 12 ms per tick and 1200 ms in total.
        amount = Val(TextBox1.Text)
        ' A time of 0, or a number with no unit picked, arms nothing and leaves the buttons enabled.
        If (amount <= 0 Or (hr.Checked = False And min.Checked = False And sec.Checked = False)) Then
            Exit Sub
        End If
        If (hr.Checked = True) Then
            ' Example: 2 hours gives 2 * 3600 * 10 = 72000 ms per tick, and 100 ticks make
            ' 7,200,000 ms, which is 2 hours.
            calc = (amount * 3600) * 10
            shut.Interval = calc
            shut.Enabled = True
        ElseIf (min.Checked = True) Then
            calc = (amount * 60) * 10
            shut.Interval = calc
            shut.Enabled = True
        ElseIf (sec.Checked = True) Then
            calc = amount * 10
            shut.Interval = calc
            shut.Enabled = True
        End If
        ' Locks all six action buttons while a countdown is armed. Button1_Click re-enables them,
        ' and Label5_Click reads st.Enabled to tell that a countdown is pending.
        st.Enabled = False
        rt.Enabled = False
        lt.Enabled = False
        rlt.Enabled = False
        et.Enabled = False
        ht.Enabled = False

    End Sub

    ''' <summary>
    ''' Restart countdown. Same tick scheme as shut_Tick; only the final command differs.
    ''' </summary>
    Private Sub restart_Tick(sender As Object, e As EventArgs) Handles restart.Tick
        ProgressBar1.Increment(1)
        down.Hide()
        ProgressBar1.Show()
        If (ProgressBar1.Value = 90) Then

            SendMessage(ProgressBar1.Handle, &H410, 2, 0)

        End If
        If (ProgressBar1.Value = 100) Then
            ' Unlike the immediate restart in rt_Click, this command passes no -t value.
            Shell("shutdown -r", vbMinimizedFocus)
            End
        End If

    End Sub

    ''' <summary>
    ''' Log-off countdown. Same tick scheme as shut_Tick.
    ''' </summary>
    Private Sub logoff_Tick(sender As Object, e As EventArgs) Handles logoff.Tick
        ProgressBar1.Increment(1)
        down.Hide()
        ProgressBar1.Show()
        If (ProgressBar1.Value = 90) Then

            SendMessage(ProgressBar1.Handle, &H410, 2, 0)

        End If
        If (ProgressBar1.Value = 100) Then
            Shell("shutdown -l", vbMinimizedFocus)
            End
        End If

    End Sub

    ''' <summary>
    ''' Hibernate countdown. Same tick scheme as shut_Tick.
    ''' </summary>
    Private Sub hibernate_Tick(sender As Object, e As EventArgs) Handles hibernate.Tick
        ProgressBar1.Increment(1)
        down.Hide()
        ProgressBar1.Show()
        If (ProgressBar1.Value = 90) Then

            SendMessage(ProgressBar1.Handle, &H410, 2, 0)

        End If
        If (ProgressBar1.Value = 100) Then
            ' WaitForExit makes sure hibernation is switched on before shutdown -h asks for it.
            Process.Start("powercfg", "-h on").WaitForExit()
            Process.Start("shutdown", "-h")
            End
        End If

    End Sub

    ''' <summary>
    ''' Sleep countdown. Same tick scheme as shut_Tick; it calls the SetSuspendState export through
    ''' rundll32.
    ''' </summary>
    Private Sub sleep_Tick(sender As Object, e As EventArgs) Handles sleep.Tick
        ProgressBar1.Increment(1)
        down.Hide()
        ProgressBar1.Show()
        If (ProgressBar1.Value = 90) Then

            SendMessage(ProgressBar1.Handle, &H410, 2, 0)

        End If
        If (ProgressBar1.Value = 100) Then
            Shell("rundll32.exe powrprof.dll,SetSuspendState 0,1,0", vbMinimizedFocus)
            End
        End If

    End Sub

    ''' <summary>
    ''' Lock countdown. Same tick scheme as shut_Tick; it calls LockWorkStation through rundll32.
    ''' </summary>
    Private Sub lock_Tick(sender As Object, e As EventArgs) Handles lock.Tick
        ProgressBar1.Increment(1)
        down.Hide()
        ProgressBar1.Show()
        If (ProgressBar1.Value = 90) Then

            SendMessage(ProgressBar1.Handle, &H410, 2, 0)

        End If
        If (ProgressBar1.Value = 100) Then
            Shell("Rundll32.exe User32.dll,LockWorkStation", vbMinimizedFocus)
            End
        End If

    End Sub

    ''' <summary>
    ''' Cancels a countdown. It stops and disables all six countdown timers, restores the action
    ''' buttons and empties the time box. The clock-mode timers are left to the Close below.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        shut.Stop()
        restart.Stop()
        logoff.Stop()
        hibernate.Stop()
        sleep.Stop()
        lock.Stop()
        shut.Enabled = False
        restart.Enabled = False
        logoff.Enabled = False
        hibernate.Enabled = False
        sleep.Enabled = False
        lock.Enabled = False

        st.Enabled = True
        rt.Enabled = True
        lt.Enabled = True
        ht.Enabled = True
        rlt.Enabled = True
        et.Enabled = True
        TextBox1.Text = ""
        ' Close ends this form along with the timers it holds.
        Me.Show()
        Me.Close()

    End Sub

    ''' <summary>
    ''' Restart counterpart of st_Click, with the same empty-input, zero and no-unit rules.
    ''' </summary>
    Private Sub rt_Click(sender As Object, e As EventArgs) Handles rt.Click
        If (TextBox1.Text = "" Or TextBox1.Text = "Enter the requird time here") Then
            Shell("shutdown -r -t 00", vbMinimizedFocus)
            End
        End If
        Dim amount As Double
        amount = Val(TextBox1.Text)
        If (amount <= 0 Or (hr.Checked = False And min.Checked = False And sec.Checked = False)) Then
            Exit Sub
        End If
        If (hr.Checked = True) Then
            calc = (amount * 3600) * 10
            restart.Enabled = True
            ' Interval is set after Enabled, but a running Windows Forms timer picks up the new
            ' value when Interval changes, so the first tick still uses calc.
            restart.Interval = calc
        ElseIf (min.Checked = True) Then
            calc = (amount * 60) * 10
            restart.Enabled = True
            restart.Interval = calc
        ElseIf (sec.Checked = True) Then
            calc = amount * 10
            restart.Enabled = True
            restart.Interval = calc
        End If
        rt.Enabled = False
        st.Enabled = False
        lt.Enabled = False
        rlt.Enabled = False
        et.Enabled = False
        ht.Enabled = False



    End Sub

    ''' <summary>
    ''' Log-off counterpart of st_Click. An empty box logs off at once.
    ''' </summary>
    Private Sub lt_Click(sender As Object, e As EventArgs) Handles lt.Click
        If (TextBox1.Text = "" Or TextBox1.Text = "Enter the requird time here") Then
            Shell("shutdown -l", vbMinimizedFocus)
            End
        End If
        Dim amount As Double
        amount = Val(TextBox1.Text)
        If (amount <= 0 Or (hr.Checked = False And min.Checked = False And sec.Checked = False)) Then
            Exit Sub
        End If
        If (hr.Checked = True) Then
            calc = (amount * 3600) * 10
            logoff.Enabled = True
            logoff.Interval = calc
        ElseIf (min.Checked = True) Then
            calc = (amount * 60) * 10
            logoff.Enabled = True
            logoff.Interval = calc
        ElseIf (sec.Checked = True) Then
            calc = amount * 10
            logoff.Enabled = True
            logoff.Interval = calc
        End If
        lt.Enabled = False
        rt.Enabled = False
        st.Enabled = False
        rlt.Enabled = False
        et.Enabled = False
        ht.Enabled = False

    End Sub

    ''' <summary>
    ''' Hibernate counterpart of st_Click.
    ''' </summary>
    Private Sub ht_Click(sender As Object, e As EventArgs) Handles ht.Click
        If (TextBox1.Text = "" Or TextBox1.Text = "Enter the requird time here") Then
            ' Hibernation is switched on before it is requested, as in hibernate_Tick.
            Process.Start("powercfg", "-h on").WaitForExit()
            Process.Start("shutdown", "-h")
            End
        End If
        Dim amount As Double
        amount = Val(TextBox1.Text)
        If (amount <= 0 Or (hr.Checked = False And min.Checked = False And sec.Checked = False)) Then
            Exit Sub
        End If
        If (hr.Checked = True) Then
            calc = (amount * 3600) * 10
            hibernate.Enabled = True
            hibernate.Interval = calc
        ElseIf (min.Checked = True) Then
            calc = (amount * 60) * 10
            hibernate.Enabled = True
            hibernate.Interval = calc
        ElseIf (sec.Checked = True) Then
            calc = amount * 10
            hibernate.Enabled = True
            hibernate.Interval = calc
        End If
        ht.Enabled = False
        rt.Enabled = False
        lt.Enabled = False
        rlt.Enabled = False
        et.Enabled = False
        st.Enabled = False

    End Sub

    ''' <summary>
    ''' Sleep counterpart of st_Click, arming the sleep timer.
    ''' </summary>
    Private Sub rlt_Click(sender As Object, e As EventArgs) Handles rlt.Click
        If (TextBox1.Text = "" Or TextBox1.Text = "Enter the requird time here") Then
            Shell("rundll32.exe powrprof.dll,SetSuspendState 0,1,0", vbMinimizedFocus)
            End
        End If
        Dim amount As Double
        amount = Val(TextBox1.Text)
        If (amount <= 0 Or (hr.Checked = False And min.Checked = False And sec.Checked = False)) Then
            Exit Sub
        End If
        If (hr.Checked = True) Then
            calc = (amount * 3600) * 10
            sleep.Enabled = True
            sleep.Interval = calc
        ElseIf (min.Checked = True) Then
            calc = (amount * 60) * 10
            sleep.Enabled = True
            sleep.Interval = calc
        ElseIf (sec.Checked = True) Then
            calc = amount * 10
            sleep.Enabled = True
            sleep.Interval = calc
        End If
        rlt.Enabled = False
        rt.Enabled = False
        lt.Enabled = False
        st.Enabled = False
        et.Enabled = False
        ht.Enabled = False

    End Sub

    ''' <summary>
    ''' Lock counterpart of st_Click, arming the lock timer.
    ''' </summary>
    Private Sub et_Click(sender As Object, e As EventArgs) Handles et.Click
        If (TextBox1.Text = "" Or TextBox1.Text = "Enter the requird time here") Then
            Shell("Rundll32.exe User32.dll,LockWorkStation", vbMinimizedFocus)
            End
        End If
        Dim amount As Double
        amount = Val(TextBox1.Text)
        If (amount <= 0 Or (hr.Checked = False And min.Checked = False And sec.Checked = False)) Then
            Exit Sub
        End If
        If (hr.Checked = True) Then
            calc = (amount * 3600) * 10
            lock.Interval = calc
            lock.Enabled = True
        ElseIf (min.Checked = True) Then
            calc = (amount * 60) * 10
            lock.Interval = calc
            lock.Enabled = True
        ElseIf (sec.Checked = True) Then
            calc = amount * 10
            lock.Interval = calc
            lock.Enabled = True
        End If
        et.Enabled = False
        rt.Enabled = False
        lt.Enabled = False
        rlt.Enabled = False
        st.Enabled = False
        ht.Enabled = False

    End Sub
    ''' <summary>
    ''' Has no Handles clause, so it is not connected to any menu item by this file.
    ''' </summary>
    Private Sub RToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Me.Show()
        Me.Close()

    End Sub

    ''' <summary>
    ''' Brings the window back from the tray state that Label5_Click puts it in, by restoring
    ''' ShowInTaskbar and the normal window state.
    ''' </summary>
    Private Sub OpenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OpenToolStripMenuItem.Click
        Me.ShowInTaskbar = True
        Me.Show()
        Me.WindowState = FormWindowState.Normal
    End Sub

    ''' <summary>
    ''' Shows the Form2 default instance and does not close this form.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Form2.Show()

    End Sub

    ''' <summary>
    ''' Double-clicking the tray icon undoes Label5_Click's hide-to-tray.
    ''' </summary>
    Private Sub NotifyIcon1_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles NotifyIcon1.MouseDoubleClick
        Me.Show()
        Me.WindowState = FormWindowState.Normal
        Me.ShowInTaskbar = True

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        about.Show()

    End Sub

    ''' <summary>
    ''' Creates a new update window on each click, so repeated clicks open separate windows.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click, CheckUpdatesToolStripMenuItem.Click
        Dim f As New update
        f.Show()
    End Sub

    ''' <summary>
    ''' Opens the feedback page through Process.Start, which hands the address to the shell's
    ''' default handler.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click, FeedbackToolStripMenuItem.Click
        System.Diagnostics.Process.Start("http://feedback-site.example/feedback.html")
    End Sub

    Private Sub Label5_MouseEnter(sender As Object, e As EventArgs) Handles Label5.MouseEnter
        Label5.ForeColor = Color.LightGray

    End Sub

    Private Sub Label5_MouseLeave(sender As Object, e As EventArgs) Handles Label5.MouseLeave
        Label5.ForeColor = Color.DimGray
    End Sub

    ''' <summary>
    ''' Close button. If anything is pending, it hides the window to the tray instead of quitting,
    ''' so the armed timers keep running.
    ''' </summary>
    Private Sub Label5_Click(sender As Object, e As EventArgs) Handles Label5.Click
        ' ProgressBar1 is non-zero once a countdown has ticked, and st is disabled by every
        ' countdown arm and cst by the clock-mode arms, so any armed schedule leads to the
        ' minimise branch.
        If ((ProgressBar1.Value <> 0) Or cst.Enabled = False Or st.Enabled = False) Then
            Me.WindowState = FormWindowState.Minimized
            Me.ShowInTaskbar = False
        Else
            assistors.Close()
            Me.Close()
        End If
    End Sub

    Private Sub Label3_Click(sender As Object, e As EventArgs) Handles Label3.Click
        Me.WindowState = FormWindowState.Minimized

    End Sub

    Private Sub Label3_MouseEnter(sender As Object, e As EventArgs) Handles Label3.MouseEnter
        Label3.ForeColor = Color.LightGray
    End Sub

    Private Sub Label3_MouseLeave(sender As Object, e As EventArgs) Handles Label3.MouseLeave
        Label3.ForeColor = Color.DimGray
    End Sub


    Private Sub CheckUpdatesToolStripMenuItem_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub PictureBox3_Click(sender As Object, e As EventArgs) Handles PictureBox3.Click

    End Sub

    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening

    End Sub

    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click

    End Sub

    ''' <summary>
    ''' Switches to the clock panel and forces 12-hour mode, which through h12_CheckedChanged shows
    ''' ComboBox1 and hides Button6.
    ''' </summary>
    Private Sub cs_Click(sender As Object, e As EventArgs) Handles cs.Click
        ts.Image = My.Resources.timer
        cs.Image = My.Resources.clk_call
        clkp.Show()
        down.Hide()
        h12.Checked = True


    End Sub

    ''' <summary>
    ''' Switches back to the countdown panel and shows the unit hint again.
    ''' </summary>
    Private Sub ts_Click(sender As Object, e As EventArgs) Handles ts.Click
        ts.Image = My.Resources.timer_call
        cs.Image = My.Resources.clk
        down.Show()
        clkp.Hide()
        clkp.Refresh()

    End Sub

    ''' <summary>
    ''' TimeOfDay converts to text in the current culture's time format. That text sets both the
    ''' separator used when building Label10 and the exact string the clock timers must match.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Label9.Text = TimeOfDay

    End Sub

    ''' <summary>
    ''' Acts only when the clock label equals the target and rStr is exactly "lock"; any other rStr
    ''' does nothing.
    ''' </summary>
    Sub handle_all(ByVal rStr As String)
        If (Label9.Text = Label10.Text) Then
            If (rStr = "lock") Then
                Shell("Rundll32.exe User32.dll,LockWorkStation", vbMinimizedFocus)
                End
            End If
        End If

    End Sub

    ''' <summary>
    ''' The timer starts even when Label10 is empty, but then it can only fire if Label9 ever shows
    ''' that same text. The buttons are locked only when Label10 holds some text.
    ''' </summary>
    Private Sub cst_Click(sender As Object, e As EventArgs) Handles cst.Click
        cstime.Enabled = True
        cstime.Start()
        ' The placeholder is not empty, so the second test adds nothing: any non-empty Label10,
        ' including "Time Format Mis-Match", locks the buttons.
        If (Label10.Text <> "" Or Label10.Text = "Enter the requird time here") Then
            crt.Enabled = False
            cst.Enabled = False
            clt.Enabled = False
            clot.Enabled = False
            cslt.Enabled = False
            cht.Enabled = False
        End If

    End Sub

    Private Sub crt_Click(sender As Object, e As EventArgs) Handles crt.Click
        crtime.Enabled = True
        crtime.Start()
        If (Label10.Text <> "" Or Label10.Text = "Enter the requird time here") Then
            crt.Enabled = False
            cst.Enabled = False
            clt.Enabled = False
            clot.Enabled = False
            cslt.Enabled = False
            cht.Enabled = False
        End If

    End Sub

    Private Sub clt_Click(sender As Object, e As EventArgs) Handles clt.Click
        cloff.Enabled = True
        cloff.Start()
        If (Label10.Text <> "" Or Label10.Text = "Enter the requird time here") Then
            crt.Enabled = False
            cst.Enabled = False
            clt.Enabled = False
            clot.Enabled = False
            cslt.Enabled = False
            cht.Enabled = False
        End If

    End Sub

    Private Sub cht_Click(sender As Object, e As EventArgs) Handles cht.Click
        chtime.Enabled = True
        chtime.Start()
        If (Label10.Text <> "" Or Label10.Text = "Enter the requird time here") Then
            crt.Enabled = False
            cst.Enabled = False
            clt.Enabled = False
            clot.Enabled = False
            cslt.Enabled = False
            cht.Enabled = False
        End If

    End Sub

    Private Sub cslt_Click(sender As Object, e As EventArgs) Handles cslt.Click
        csleep.Enabled = True
        csleep.Start()
        If (Label10.Text <> "" Or Label10.Text = "Enter the requird time here") Then
            crt.Enabled = False
            cst.Enabled = False
            clt.Enabled = False
            clot.Enabled = False
            cslt.Enabled = False
            cht.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Lock-at-time arm. Unlike the other five clock buttons, its test below uses And.
    ''' </summary>
    Private Sub clot_Click(sender As Object, e As EventArgs) Handles clot.Click
        cltime.Enabled = True
        cltime.Start()
        ' Here the placeholder text leaves the clock buttons enabled, while any other non-empty
        ' target locks them.
        If (Label10.Text <> "" And Label10.Text <> "Enter the requird time here") Then
            crt.Enabled = False
            cst.Enabled = False
            clt.Enabled = False
            clot.Enabled = False
            cslt.Enabled = False
            cht.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Same close path as Button1_Click, without stopping anything first.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Me.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Lock at the wall-clock time. Fires on the first tick where the two label texts are equal.
    ''' </summary>
    Private Sub cltime_Tick(sender As Object, e As EventArgs) Handles cltime.Tick
        ' The match is on exact text, so the target must copy Label9's format. For example,
        ' "7:05:00 PM" matches but "7:5:00 PM" never does. The texts stay equal only for the
        ' second Label9 shows, so this timer has to tick within that second.
        If (Label9.Text = Label10.Text) Then
            Shell("Rundll32.exe User32.dll,LockWorkStation", vbMinimizedFocus)
            End
        End If
    End Sub

    ''' <summary>
    ''' Shutdown at the wall-clock time, using the same exact-text match as cltime_Tick.
    ''' </summary>
    Private Sub cstime_Tick(sender As Object, e As EventArgs) Handles cstime.Tick
        If (Label9.Text = Label10.Text) Then
            Shell("shutdown -s -t 00", vbMinimizedFocus)
            End
        End If
    End Sub

    ''' <summary>
    ''' Restart at the wall-clock time, with an explicit zero delay.
    ''' </summary>
    Private Sub crtime_Tick(sender As Object, e As EventArgs) Handles crtime.Tick
        If (Label9.Text = Label10.Text) Then
            Shell("shutdown -r -t 00", vbMinimizedFocus)
            End
        End If

    End Sub

    ''' <summary>
    ''' Log-off at the wall-clock time.
    ''' </summary>
    Private Sub cloff_Tick(sender As Object, e As EventArgs) Handles cloff.Tick
        If (Label9.Text = Label10.Text) Then
            Shell("shutdown -l", vbMinimizedFocus)
            End
        End If

    End Sub

    ''' <summary>
    ''' Hibernate at the wall-clock time, switching hibernation on first as hibernate_Tick does.
    ''' </summary>
    Private Sub chtime_Tick(sender As Object, e As EventArgs) Handles chtime.Tick
        If (Label9.Text = Label10.Text) Then
            Process.Start("powercfg", "-h on").WaitForExit()
            Process.Start("shutdown", "-h")
            End
        End If


    End Sub

    ''' <summary>
    ''' Sleep at the wall-clock time.
    ''' </summary>
    Private Sub csleep_Tick(sender As Object, e As EventArgs) Handles csleep.Tick
        If (Label9.Text = Label10.Text) Then
            Shell("rundll32.exe powrprof.dll,SetSuspendState 0,1,0", vbMinimizedFocus)
            End
        End If
    End Sub


    ''' <summary>
    ''' Grows the icon by 2 pixels each way, and ts_MouseLeave takes them back.
    ''' </summary>
    Private Sub ts_MouseEnter(sender As Object, e As EventArgs) Handles ts.MouseEnter
        ts.Width = ts.Width + 2
        ts.Height = ts.Height + 2


    End Sub

    Private Sub ts_MouseLeave(sender As Object, e As EventArgs) Handles ts.MouseLeave
        ts.Width = ts.Width - 2
        ts.Height = ts.Height - 2

    End Sub

    Private Sub cs_MouseEnter(sender As Object, e As EventArgs) Handles cs.MouseEnter
        cs.Width = cs.Width + 2
        cs.Height = cs.Height + 2


    End Sub

    Private Sub cs_MouseLeave(sender As Object, e As EventArgs) Handles cs.MouseLeave
        cs.Width = cs.Width - 2
        cs.Height = cs.Height - 2

    End Sub

    Private Sub logo_Click(sender As Object, e As EventArgs) Handles logo.Click

    End Sub

    Private Sub cst_MouseEnter(sender As Object, e As EventArgs) Handles cst.MouseEnter
        cst.BackColor = Color.MediumTurquoise

    End Sub

    Private Sub cst_MouseLeave(sender As Object, e As EventArgs) Handles cst.MouseLeave
        cst.BackColor = Color.LightSeaGreen


    End Sub

    Private Sub crt_MouseEnter(sender As Object, e As EventArgs) Handles crt.MouseEnter
        crt.BackColor = Color.MediumTurquoise

    End Sub

    Private Sub crt_MouseLeave(sender As Object, e As EventArgs) Handles crt.MouseLeave
        crt.BackColor = Color.LightSeaGreen

    End Sub

    Private Sub clt_MouseEnter(sender As Object, e As EventArgs) Handles clt.MouseEnter
        clt.BackColor = Color.MediumTurquoise

    End Sub

    Private Sub clt_MouseLeave(sender As Object, e As EventArgs) Handles clt.MouseLeave
        clt.BackColor = Color.LightSeaGreen

    End Sub

    Private Sub cht_MouseEnter(sender As Object, e As EventArgs) Handles cht.MouseEnter
        cht.BackColor = Color.MediumTurquoise

    End Sub

    Private Sub cht_MouseLeave(sender As Object, e As EventArgs) Handles cht.MouseLeave
        cht.BackColor = Color.LightSeaGreen

    End Sub

    Private Sub cslt_MouseEnter(sender As Object, e As EventArgs) Handles cslt.MouseEnter
        cslt.BackColor = Color.MediumTurquoise

    End Sub

    Private Sub cslt_MouseLeave(sender As Object, e As EventArgs) Handles cslt.MouseLeave
        cslt.BackColor = Color.LightSeaGreen

    End Sub

    Private Sub clot_MouseEnter(sender As Object, e As EventArgs) Handles clot.MouseEnter
        clot.BackColor = Color.MediumTurquoise

    End Sub

    Private Sub clot_MouseLeave(sender As Object, e As EventArgs) Handles clot.MouseLeave
        clot.BackColor = Color.LightSeaGreen

    End Sub

    Private Sub Button5_MouseEnter(sender As Object, e As EventArgs) Handles Button5.MouseEnter
        Button5.BackColor = Color.PaleVioletRed

    End Sub

    Private Sub Button5_MouseLeave(sender As Object, e As EventArgs) Handles Button5.MouseLeave
        Button5.BackColor = Color.Crimson

    End Sub

    Private Sub st_MouseEnter(sender As Object, e As EventArgs) Handles st.MouseEnter
        st.BackColor = Color.MediumTurquoise

    End Sub

    Private Sub st_MouseLeave(sender As Object, e As EventArgs) Handles st.MouseLeave
        st.BackColor = Color.LightSeaGreen

    End Sub

    Private Sub rt_MouseEnter(sender As Object, e As EventArgs) Handles rt.MouseEnter
        rt.BackColor = Color.MediumTurquoise

    End Sub

    Private Sub rt_MouseLeave(sender As Object, e As EventArgs) Handles rt.MouseLeave
        rt.BackColor = Color.LightSeaGreen

    End Sub

    Private Sub lt_MouseEnter(sender As Object, e As EventArgs) Handles lt.MouseEnter
        lt.BackColor = Color.MediumTurquoise

    End Sub

    Private Sub lt_MouseLeave(sender As Object, e As EventArgs) Handles lt.MouseLeave
        lt.BackColor = Color.LightSeaGreen

    End Sub

    Private Sub ht_MouseEnter(sender As Object, e As EventArgs) Handles ht.MouseEnter
        ht.BackColor = Color.MediumTurquoise

    End Sub

    Private Sub ht_MouseLeave(sender As Object, e As EventArgs) Handles ht.MouseLeave
        ht.BackColor = Color.LightSeaGreen

    End Sub

    Private Sub rlt_MouseEnter(sender As Object, e As EventArgs) Handles rlt.MouseEnter
        rlt.BackColor = Color.MediumTurquoise

    End Sub

    Private Sub rlt_MouseLeave(sender As Object, e As EventArgs) Handles rlt.MouseLeave
        rlt.BackColor = Color.LightSeaGreen

    End Sub

    Private Sub et_MouseEnter(sender As Object, e As EventArgs) Handles et.MouseEnter
        et.BackColor = Color.MediumTurquoise

    End Sub

    Private Sub et_MouseLeave(sender As Object, e As EventArgs) Handles et.MouseLeave
        et.BackColor = Color.LightSeaGreen

    End Sub

    Private Sub Button1_MouseEnter(sender As Object, e As EventArgs) Handles Button1.MouseEnter
        Button1.BackColor = Color.PaleVioletRed

    End Sub

    Private Sub Button1_MouseLeave(sender As Object, e As EventArgs) Handles Button1.MouseLeave
        Button1.BackColor = Color.Crimson

    End Sub

    ''' <summary>
    ''' Builds the 12-hour target once a ComboBox1 item is chosen, so picking the item is what
    ''' commits the h, m and s values.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' The hour must be below 13, and minutes and seconds below 60. Otherwise all three fields
        ' are emptied and Label10 shows the mismatch message.
        If (IsNumeric(h.Text) And IsNumeric(m.Text) And IsNumeric(s.Text) And Val(h.Text) < 13 And Val(m.Text) < 60 And Val(s.Text) < 60) Then


            ' The separator is copied from the live clock so the strings can match. Label9
            ' "7.05.00 PM" gives "." and Label9 "7:05:00 PM" gives ":".
            If (Label9.Text.Contains(".") = True) Then
                ' The chosen item is appended after one space. With h=7, m=05, s=00 and an item
                ' "PM", the result is "7:05:00 PM".
                Label10.Text = h.Text & "." & m.Text & "." & s.Text & " " & ComboBox1.SelectedItem.ToString()
            ElseIf (Label9.Text.Contains(":")) Then
                Label10.Text = h.Text & ":" & m.Text & ":" & s.Text & " " & ComboBox1.SelectedItem.ToString()

            End If
        Else
            ' All three fields are cleared even if only one was out of range.
            h.Text = ""
            m.Text = ""
            s.Text = ""
            Label10.Text = "Time Format Mis-Match"
            wn.Text = " (Enter Correct time format)"
            Exit Sub

        End If

    End Sub

    ''' <summary>
    ''' Bound to Click as well as GotFocus, so clicking an already-focused box still empties it.
    ''' Each time entry starts, the format hint wn is shown.
    ''' </summary>
    Private Sub h_GotFocus(sender As Object, e As EventArgs) Handles h.GotFocus, h.Click

        h.Text = ""
        h.ForeColor = Color.Black


        wn.Show()

    End Sub


    Private Sub m_GotFocus(sender As Object, e As EventArgs) Handles m.GotFocus, m.Click
        m.Text = ""
        m.ForeColor = Color.Black


        wn.Show()
    End Sub

    Private Sub s_GotFocus(sender As Object, e As EventArgs) Handles s.GotFocus, s.Click
        s.Text = ""
        s.ForeColor = Color.Black

        wn.Show()
    End Sub

    ''' <summary>
    ''' Grows Label13 by 3 pixels each way on hover and recolours it; the leave handler reverses
    ''' both.
    ''' </summary>
    Private Sub Label13_MouseEnter(sender As Object, e As EventArgs) Handles Label13.MouseEnter
        Label13.Width = Label13.Width + 3
        Label13.Height = Label13.Height + 3
        Label13.BackColor = Color.MediumTurquoise
    End Sub

    Private Sub Label13_MouseLeave(sender As Object, e As EventArgs) Handles Label13.MouseLeave
        Label13.Width = Label13.Width - 3
        Label13.Height = Label13.Height - 3
        Label13.BackColor = Color.LightSeaGreen

    End Sub

    ''' <summary>
    ''' Commits a 24-hour target. ComboBox1 is enabled only in 12-hour mode, so the empty first
    ''' branch makes this button do nothing there.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        If (ComboBox1.Enabled = True) Then

        Else

            Button6.Visible = True

            ' The hour limit is 24 here against 13 in ComboBox1_SelectedIndexChanged, and no AM/PM
            ' suffix is added. So "19:05:00" is accepted, and it matches only when Label9 shows a
            ' 24-hour time.
            If (IsNumeric(h.Text) And IsNumeric(m.Text) And IsNumeric(s.Text) And Val(h.Text) < 24 And Val(m.Text) < 60 And Val(s.Text) < 60) Then


                If (Label9.Text.Contains(".") = True) Then
                    Label10.Text = h.Text & "." & m.Text & "." & s.Text
                ElseIf (Label9.Text.Contains(":")) Then
                    Label10.Text = h.Text & ":" & m.Text & ":" & s.Text

                End If
            Else
                h.Text = ""
                m.Text = ""
                s.Text = ""
                Label10.Text = "Time Format Mis-Match"
                wn.Text = " (Enter Correct time format)"
                Exit Sub

            End If

        End If

    End Sub

    ''' <summary>
    ''' Each change to the target re-applies the current mode's controls: the suffix picker for
    ''' 12-hour, Button6 for 24-hour.
    ''' </summary>
    Private Sub Label10_TextChanged(sender As Object, e As EventArgs) Handles Label10.TextChanged
        If (h12.Checked = True) Then
            ComboBox1.Enabled = True
        ElseIf (h24.Checked = True) Then
            ComboBox1.Enabled = False
            Button6.Show()
        End If

    End Sub

    ''' <summary>
    ''' In 24-hour mode the picker is disabled and hidden, which routes Button6_Click into its
    ''' validation branch.
    ''' </summary>
    Private Sub h24_CheckedChanged(sender As Object, e As EventArgs) Handles h24.CheckedChanged
        ComboBox1.Enabled = False
        ComboBox1.Visible = False
        Button6.Visible = True

    End Sub

    ''' <summary>
    ''' Going back to 12-hour mode re-enables the picker and hides Button6. cs_Click triggers this
    ''' by checking h12.
    ''' </summary>
    Private Sub h12_CheckedChanged(sender As Object, e As EventArgs) Handles h12.CheckedChanged
        ComboBox1.Enabled = True
        ComboBox1.Show()
        Button6.Visible = False

    End Sub


    ''' <summary>
    ''' Tray-menu abort. It takes the same close path as Button1_Click but stops no timer itself.
    ''' </summary>
    Private Sub AbortProcessToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AbortProcessToolStripMenuItem.Click
        clkp.Refresh()
        Me.Show()
        Me.Close()


    End Sub
End Class
