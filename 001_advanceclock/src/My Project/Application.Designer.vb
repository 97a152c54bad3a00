Namespace My

    Partial Friend Class MyApplication

        ' The compiler's My.Application (MyType WindowsForms) starts the program with this form.
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.advance_clock.Form1
        End Sub
    End Class
End Namespace
