''' <summary>
''' Form1 shows a live clock and, when the current time matches alarmTime, plays a sound and reveals
''' two buttons. b2 arms a five-minute snooze through Timer2, and b1 simply dismisses the alarm.
''' Menu items open Form2, Form3 and Form4 as modal dialogs. Before Form4 opens, op is set to a code
''' for the chosen menu and the prompt text is filled in, so each Form4 visit depends on that setup.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Compared exactly against TimeString in "HH:mm:ss" form, so a value in any other format never
    ''' triggers the alarm.
    ''' </summary>
    Public alarmTime As String
    ''' <summary>
    ''' Set to 1 for turnoff, 2 for restart and 3 for logoff just before Form4 is shown.
    ''' </summary>
    Public op As Integer

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Timer1.Interval = 1000
        Timer1.Enabled = True
        ' 300000 ms is five minutes; Timer2 stays disabled here and is only started by b2.
        Timer2.Interval = 300000
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        t1.Text = TimeString
        ' A match holds for only one second, so the alarm sounds when a tick lands inside that
        ' second.
        If alarmTime = TimeString Then
            My.Computer.Audio.Play("z.wav")
            b1.Visible = True
            b2.Visible = True
            b2.Focus()
        End If
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub AlarmToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Form2.ShowDialog()
        ' Runs after the modal dialog closes, so the next opening starts with an empty box.
        Form2.t2.Text = ""

    End Sub

    Private Sub AlarmToolStripMenuItem_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AlarmToolStripMenuItem.Click
        Form2.ShowDialog()
        Form2.t2.Text = ""

    End Sub

    Private Sub ExitToolStripMenuItem_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()

    End Sub

    Private Sub TimerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerToolStripMenuItem.Click
        Form3.ShowDialog()
        Form3.t3.Text = ""
    End Sub

    Private Sub t1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t1.TextChanged

    End Sub

    Private Sub ClockToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClockToolStripMenuItem.Click

    End Sub

    Private Sub LogoffToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LogoffToolStripMenuItem.Click
        op = 3
        Form4.t1.AccessibleName = "enter time for logoff computer"
        Form4.l1.Text = "enter time for logoff computer"
        Form4.ShowDialog()
    End Sub

    Private Sub RestartToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RestartToolStripMenuItem.Click
        op = 2
        Form4.t1.AccessibleName = "enter time for restart computer"
        Form4.l1.Text = "enter time for restart computer"
        Form4.ShowDialog()
    End Sub

    Private Sub TernoffToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TernoffToolStripMenuItem.Click
        op = 1
        Form4.t1.AccessibleName = "enter time for ternoff computer"
        Form4.l1.Text = "enter time for turnoff computer"
        Form4.ShowDialog()
    End Sub

    Private Sub b2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b2.Click
        My.Computer.Audio.Stop()
        ' Snooze: re-arms Timer2 so the alarm repeats five minutes later.
        Timer2.Enabled = True
        b1.Visible = False
        b2.Visible = False

    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        My.Computer.Audio.Play("z.wav")
        b1.Visible = True
        b2.Visible = True
        b2.Focus()
        ' Disabling here makes each snooze fire just once.
        Timer2.Enabled = False
    End Sub

    Private Sub b1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b1.Click
        ' Dismisses without starting Timer2, so no repeat follows.
        My.Computer.Audio.Stop()
        b1.Visible = False
        b2.Visible = False

    End Sub
End Class
