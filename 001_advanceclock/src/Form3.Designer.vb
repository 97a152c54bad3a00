<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3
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
        Me.t3 = New System.Windows.Forms.TextBox
        Me.b1 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        't3
        '
        Me.t3.AccessibleName = "enter minutes for timer"
        Me.t3.Location = New System.Drawing.Point(93, 40)
        Me.t3.Name = "t3"
        Me.t3.Size = New System.Drawing.Size(100, 20)
        Me.t3.TabIndex = 0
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
        'Form3
        '
        Me.AcceptButton = Me.b1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 131)
        Me.Controls.Add(Me.b1)
        Me.Controls.Add(Me.t3)
        Me.Name = "Form3"
        Me.Text = "timer"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents t3 As System.Windows.Forms.TextBox
    Friend WithEvents b1 As System.Windows.Forms.Button

End Class
