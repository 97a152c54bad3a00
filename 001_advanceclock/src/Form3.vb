Public Class Form3

    Private Sub b1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b1.Click
        ' The timer rings through the alarm: Form1.alarmTime is set to the time that many minutes from now.
        Form1.alarmTime = Now.AddMinutes(Val(t3.Text)).ToString("HH:mm:ss", Globalization.CultureInfo.InvariantCulture)
        Me.Close()
    End Sub
End Class
