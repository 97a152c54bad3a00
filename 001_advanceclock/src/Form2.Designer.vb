<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.t2 = New System.Windows.Forms.TextBox
        Me.b1 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        't2
        '
        Me.t2.AccessibleName = "enter alarm time (hh:mm:ss)"
        Me.t2.Location = New System.Drawing.Point(93, 40)
        Me.t2.Name = "t2"
        Me.t2.Size = New System.Drawing.Size(100, 20)
        Me.t2.TabIndex = 0
        '
        'b1
        '
        Me.b1.Location = New System.Drawing.Point(105, 80)
        Me.b1.Name = "b1"
        Me.b1.Size = New System.Drawing.Size(75, 23)
        Me.b1.TabIndex = 1
        Me.b1.Text = "OK"
        Me.b1.UseVisualStyleBackColor = True
        '
        'Form2
        '
        Me.AcceptButton = Me.b1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 131)
        Me.Controls.Add(Me.b1)
        Me.Controls.Add(Me.t2)
        Me.Name = "Form2"
        Me.Text = "alarm"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents t2 As System.Windows.Forms.TextBox
    Friend WithEvents b1 As System.Windows.Forms.Button

End Class
