Public Class Form2

    Private Sub b1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b1.Click
        ' The alarm rings when Form1's clock shows this time (HH:mm:ss).
        Form1.alarmTime = t2.Text
        Me.Close()
    End Sub
End Class
