Public Class Form4

    Private Sub b1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b1.Click
        ' The timer goes on after the dialog closes and watches for the time typed in t1.
        Timer1.Enabled = True
        Me.Close()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If TimeString = t1.Text Then
            Timer1.Enabled = False
            ' Form1.op: 1 turn off, 2 restart, 3 log off.
            Shell("shutdown " & Choose(Form1.op, "-s", "-r", "-l"))
        End If
    End Sub
End Class
