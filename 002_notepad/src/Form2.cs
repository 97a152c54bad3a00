/*
 * Builds the about dialog: a fixed-size box with a label and an OK button, which is also the
 * AcceptButton so Enter presses it. The OK_Button setter moves its Click handler, which closes the
 * form, from any old button to the new one. This means the assignment in InitializeComponent is
 * what wires the button up.
 */
namespace notepad
{
	/// <summary>
	/// The about box that Help > about shows modally through notepad.My.MyProject.Forms.Form2.
	/// </summary>
	[global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
	public partial class Form2 : global::System.Windows.Forms.Form
	{
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("Label1")]
		private global::System.Windows.Forms.Label _Label1;
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("OK_Button")]
		private global::System.Windows.Forms.Button _OK_Button;

		[global::System.Diagnostics.DebuggerNonUserCode()]
		public Form2()
		{
			this.InitializeComponent();
		}

		[global::System.Diagnostics.DebuggerStepThrough()]
		private void InitializeComponent()
		{
			this.Label1 = new global::System.Windows.Forms.Label();
			this.OK_Button = new global::System.Windows.Forms.Button();
			this.SuspendLayout();
			this.Label1.AutoSize = true;
			this.Label1.Location = new global::System.Drawing.Point(12, 20);
			this.Label1.Name = "Label1";
			this.Label1.Size = new global::System.Drawing.Size(45, 13);
			this.Label1.TabIndex = 0;
			this.Label1.Text = "notepad";
			this.OK_Button.Location = new global::System.Drawing.Point(105, 60);
			this.OK_Button.Name = "OK_Button";
			this.OK_Button.Size = new global::System.Drawing.Size(75, 23);
			this.OK_Button.TabIndex = 1;
			this.OK_Button.Text = "OK";
			this.AcceptButton = this.OK_Button;
			this.AutoScaleDimensions = new global::System.Drawing.SizeF(6f, 13f);
			this.AutoScaleMode = global::System.Windows.Forms.AutoScaleMode.Font;
			this.ClientSize = new global::System.Drawing.Size(284, 101);
			this.Controls.Add(this.OK_Button);
			this.Controls.Add(this.Label1);
			this.FormBorderStyle = global::System.Windows.Forms.FormBorderStyle.FixedDialog;
			this.MaximizeBox = false;
			this.MinimizeBox = false;
			this.Name = "Form2";
			this.ShowInTaskbar = false;
			this.Text = "about";
			this.ResumeLayout(false);
			this.PerformLayout();
		}

		internal virtual global::System.Windows.Forms.Label Label1
		{
			[global::System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return this._Label1;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized), global::System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				this._Label1 = value;
			}
		}

		internal virtual global::System.Windows.Forms.Button OK_Button
		{
			[global::System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return this._OK_Button;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized), global::System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				// Removing with this fresh delegate still works because delegates compare equal by
				// target and method; without the removal, a replaced button would still close the
				// form.
				global::System.EventHandler onClickEventHandler = new global::System.EventHandler(this.OK_Button_Click);
				if (this._OK_Button != null)
				{
					this._OK_Button.Click -= onClickEventHandler;
				}
				this._OK_Button = value;
				if (this._OK_Button != null)
				{
					this._OK_Button.Click += onClickEventHandler;
				}
			}
		}
	}
}
