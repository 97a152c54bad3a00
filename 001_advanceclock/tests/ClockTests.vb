<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' These tests drive the program's shared default Form1 instance and change the process PATH, so
''' the assembly attribute above turns off parallel runs to keep tests from touching the same form
''' or environment at once.
''' </summary>
Public Class ClockTests
    Implements IDisposable

    ''' <summary>
    ''' My.MyProject.Forms hands back the same default Form1 on each access until it is closed, so
    ''' this field and the form's own code share one instance.
    ''' </summary>
    Private ReadOnly clock As Global.advance_clock.Form1 = Global.advance_clock.My.MyProject.Forms.Form1

    Public Sub New()
        clock.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Closing the default instance lets the next test start with a new one.
        clock.Close()
    End Sub

    ' Pumps the message loop, as the running program does, until the condition holds.
    Private Shared Function WaitFor(ByVal condition As Func(Of Boolean), ByVal seconds As Double) As Boolean
        ' On timeout the function returns False rather than throwing, so the caller's Assert.True
        ' fails instead of the test hanging.
        Dim deadline = Now.AddSeconds(seconds)
        Do Until condition()
            If Now > deadline Then Return False
            ' WinForms timers tick only when this thread's message queue is pumped, so without
            ' DoEvents no Tick would fire while the test waits.
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        Return True
    End Function

    Private Shared Function Later(ByVal seconds As Integer) As String
        ' The format matches the one Form3 uses; for example, at 13:05:59 Later(1) gives
        ' "13:06:00", and Later(-1) gives the previous second.
        Return Now.AddSeconds(seconds).ToString("HH:mm:ss", Globalization.CultureInfo.InvariantCulture)
    End Function

    ' Clicks the menu item and answers its dialog as a user would: types the text into its box and presses Enter (OK).
    Private Sub Answer(ByVal item As ToolStripMenuItem, ByVal text As String)
        ' The timer must start before PerformClick, because opening the dialog blocks that call;
        ' the dialog's own modal loop pumps messages, so this Tick still runs.
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   ' Ticks that fire before the dialog appears find Nothing and
                                   ' wait for the next one.
                                   Dim dialog = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Modal AndAlso f.Visible)
                                   If dialog Is Nothing Then Return
                                   ' Stopping first means the dialog is answered only once, even
                                   ' if a later tick would find another modal form.
                                   timer.Stop()
                                   ' Single throws unless the dialog holds exactly one TextBox.
                                   dialog.Controls.OfType(Of TextBox)().Single().Text = text
                                   dialog.AcceptButton.PerformClick()
                               End Sub
        timer.Start()
        item.PerformClick()
        timer.Dispose()
    End Sub

    ' Sets the alarm through the alarm dialog for the next second and waits until it has rung and that second is over.
    Private Sub Ring()
        Dim at = Later(1)
        ' A 100 ms interval makes the clock check several times within each second.
        clock.Timer1.Interval = 100
        Answer(clock.AlarmToolStripMenuItem, at)
        Assert.True(WaitFor(Function() clock.b2.Visible, 3))
        ' Waiting for the second to pass keeps the same alarm second from still matching when the
        ' test goes on.
        Assert.True(WaitFor(Function() TimeString <> at, 2))
    End Sub

    <Fact>
    Public Sub Clock_shows_the_time_and_moves_on_each_second()
        Assert.True(WaitFor(Function() clock.t1.Text <> "", 2))
        Dim first = clock.t1.Text
        ' The first reading may come from the second before Later(0) is taken, so either value is
        ' accepted.
        Assert.Contains(first, {Later(-1), Later(0)})
        Assert.True(WaitFor(Function() clock.t1.Text <> first, 2))
    End Sub

    <Fact>
    Public Sub Alarm_rings_at_the_time_typed_with_snooze_focused()
        Dim at = Later(2)
        clock.Timer1.Interval = 100
        Answer(clock.AlarmToolStripMenuItem, at)
        Assert.Equal("", Global.advance_clock.My.MyProject.Forms.Form2.t2.Text)
        Assert.True(WaitFor(Function() clock.b2.Visible, 4))
        Assert.Equal(at, clock.t1.Text)
        Assert.True(clock.b1.Visible)
        Assert.Same(clock.b2, clock.ActiveControl)
        Assert.True(File.Exists("z.wav"))
    End Sub

    <Fact>
    Public Sub Stop_hides_both_buttons()
        Ring()
        clock.b1.PerformClick()
        Assert.False(clock.b1.Visible)
        Assert.False(clock.b2.Visible)
        Assert.False(clock.Timer2.Enabled)
    End Sub

    <Fact>
    Public Sub Snooze_hides_both_buttons_and_rings_once_more_after_five_minutes()
        Ring()
        ' 300000 ms is five minutes; the test then shortens it to 200 ms so the second ring comes
        ' quickly.
        Assert.Equal(300000, clock.Timer2.Interval)
        clock.Timer2.Interval = 200
        clock.b2.PerformClick()
        Assert.False(clock.b1.Visible)
        Assert.False(clock.b2.Visible)
        Assert.True(WaitFor(Function() clock.b2.Visible, 2))
        Assert.True(clock.b1.Visible)
        Assert.False(clock.Timer2.Enabled)
    End Sub

    <Fact>
    Public Sub Timer_rings_the_minutes_typed_after_OK()
        ' Taking the time before and after the click covers a second boundary that falls while the
        ' dialog is open.
        Dim before = Later(60)
        Answer(clock.TimerToolStripMenuItem, "1")
        Dim after = Later(60)
        Assert.Contains(clock.alarmTime, {before, after})
        Assert.Equal("", Global.advance_clock.My.MyProject.Forms.Form3.t3.Text)
    End Sub

    <Fact>
    Public Sub Turn_off_restart_and_log_off_run_shutdown_at_the_time_typed()
        ' The stand-in stubs/shutdown goes first on PATH, so the system's own command is never reached.
        Dim stubs = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "..", "stubs"))
        ' Shell starts its process with this process's environment, so the lookup of "shutdown"
        ' goes through the changed PATH.
        Environment.SetEnvironmentVariable("PATH", stubs & Path.PathSeparator & Environment.GetEnvironmentVariable("PATH"))
        Dim found = Environment.GetEnvironmentVariable("PATH").Split(Path.PathSeparator).First(Function(d) File.Exists(Path.Combine(d, "shutdown")))
        Assert.Equal(stubs, found)
        ' Each run adds one line to the log, so starting from no file lets the loop expect exactly
        ' i + 1 lines.
        File.Delete("shutdown.log")
        Dim shutdownDialog = Global.advance_clock.My.MyProject.Forms.Form4
        shutdownDialog.Timer1.Interval = 100
        Dim items = {clock.TernoffToolStripMenuItem, clock.RestartToolStripMenuItem, clock.LogoffToolStripMenuItem}
        Dim flags = {"-s", "-r", "-l"}
        For i = 0 To 2
            ' Copying the count into a local keeps the number the lambda reads fixed for this
            ' iteration.
            Dim lines = i + 1
            Answer(items(i), Later(1))
            Assert.True(WaitFor(Function() File.Exists("shutdown.log") AndAlso File.ReadAllLines("shutdown.log").Length = lines, 3))
            Assert.Equal(flags(i), File.ReadAllLines("shutdown.log")(i))
        Next
        Assert.False(shutdownDialog.Timer1.Enabled)
    End Sub

    <Fact>
    Public Sub Exit_closes_the_program()
        clock.ExitToolStripMenuItem.PerformClick()
        ' Exit must close and dispose the form, not merely hide it.
        Assert.True(clock.IsDisposed)
    End Sub
End Class
