/*
 * Handles the editor's menu commands around the rich text box rt1. Paste is disabled when the form
 * loads and enabled by the first Copy. New asks whether to save, and on Yes it runs Save As and
 * uses the Modified flag to tell whether the save happened. Open and Save As both read or write
 * through file number 1 and close it in a finally block.
 */
namespace notepad
{
	public partial class Form1
	{
		private void MenuStrip1_ItemClicked(object sender, global::System.Windows.Forms.ToolStripItemClickedEventArgs e)
		{
		}

		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.NoInlining | global::System.Runtime.CompilerServices.MethodImplOptions.NoOptimization)]
		private void ExitToolStripMenuItem_Click(object sender, global::System.EventArgs e)
		{
			global::Microsoft.VisualBasic.CompilerServices.ProjectData.EndApp();
		}

		private void TextColorToolStripMenuItem_Click(object sender, global::System.EventArgs e)
		{
			// The text and background color commands share ColorDialog1, so each opens on the last
			// color picked; Cancel leaves the box unchanged.
			if (this.ColorDialog1.ShowDialog() == global::System.Windows.Forms.DialogResult.OK)
			{
				this.rt1.ForeColor = this.ColorDialog1.Color;
			}
		}

		private void BackgroundColorToolStripMenuItem_Click(object sender, global::System.EventArgs e)
		{
			if (this.ColorDialog1.ShowDialog() == global::System.Windows.Forms.DialogResult.OK)
			{
				this.rt1.BackColor = this.ColorDialog1.Color;
			}
		}

		private void FontToolStripMenuItem_Click(object sender, global::System.EventArgs e)
		{
			if (this.FontDialog1.ShowDialog() == global::System.Windows.Forms.DialogResult.OK)
			{
				this.rt1.Font = this.FontDialog1.Font;
			}
		}

		private void UndoToolStripMenuItem_Click(object sender, global::System.EventArgs e)
		{
			this.rt1.Undo();
		}

		private void CopyToolStripMenuItem_Click(object sender, global::System.EventArgs e)
		{
			this.rt1.Copy();
			// Copying with the keyboard or the context menu does not reach this handler, so Paste
			// stays disabled until this menu item is used.
			this.PasteToolStripMenuItem.Enabled = true;
		}

		private void Form1_Load(object sender, global::System.EventArgs e)
		{
			this.PasteToolStripMenuItem.Enabled = false;
		}

		private void PasteToolStripMenuItem_Click(object sender, global::System.EventArgs e)
		{
			this.rt1.Paste();
		}

		private void NewToolStripMenuItem_Click(object sender, global::System.EventArgs e)
		{
			global::Microsoft.VisualBasic.MsgBoxResult answer = global::Microsoft.VisualBasic.Interaction.MsgBox("do you want save", global::Microsoft.VisualBasic.MsgBoxStyle.YesNo, null);
			// With the YesNo style only these two answers can come back, so exactly one branch
			// runs.
			if (answer == global::Microsoft.VisualBasic.MsgBoxResult.No)
			{
				this.rt1.Text = "";
			}
			if (answer == global::Microsoft.VisualBasic.MsgBoxResult.Yes)
			{
				// Save As clears Modified only after the text is written, so it serves as a
				// success signal: if the dialog is cancelled or writing throws, it stays true and
				// the text is kept.
				this.rt1.Modified = true;
				this.SaveAsToolStripMenuItem_Click(sender, e);
				if (!this.rt1.Modified)
				{
					this.rt1.Text = "";
				}
			}
		}

		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.NoInlining | global::System.Runtime.CompilerServices.MethodImplOptions.NoOptimization)]
		private void OpenToolStripMenuItem_Click(object sender, global::System.EventArgs e)
		{
			string text = "";
			// Each line is read without its line ending, so "\r\n" is added back; a file holding
			// "a" and "b" becomes "a\r\nb\r\n", with a trailing newline even if the file had none.
			this.OpenFileDialog1.Filter = "textfiles(*.txt)|*.txt";
			if (this.OpenFileDialog1.ShowDialog() == global::System.Windows.Forms.DialogResult.OK && global::Microsoft.VisualBasic.CompilerServices.Operators.CompareString(this.OpenFileDialog1.FileName, "", false) != 0)
			{
				try
				{
					global::Microsoft.VisualBasic.FileSystem.FileOpen(1, this.OpenFileDialog1.FileName, global::Microsoft.VisualBasic.OpenMode.Input, global::Microsoft.VisualBasic.OpenAccess.Default, global::Microsoft.VisualBasic.OpenShare.Default, -1);
					while (!global::Microsoft.VisualBasic.FileSystem.EOF(1))
					{
						text = text + global::Microsoft.VisualBasic.FileSystem.LineInput(1) + "\r\n";
					}
					this.rt1.Text = text;
				}
				catch (global::System.Exception ex)
				{
					global::Microsoft.VisualBasic.Interaction.MsgBox(ex.Message, global::Microsoft.VisualBasic.MsgBoxStyle.OkOnly, null);
				}
				finally
				{
					// Closing here runs even when FileOpen threw, so file number 1 is freed for
					// the next Open or Save As.
					global::Microsoft.VisualBasic.FileSystem.FileClose(1);
				}
			}
		}

		private void AboutToolStripMenuItem_Click(object sender, global::System.EventArgs e)
		{
			// Shows the project's default Form2 instance modally, blocking this form until it
			// closes.
			notepad.My.MyProject.Forms.Form2.ShowDialog();
		}

		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.NoInlining | global::System.Runtime.CompilerServices.MethodImplOptions.NoOptimization)]
		private void SaveAsToolStripMenuItem_Click(object sender, global::System.EventArgs e)
		{
			try
			{
				try
				{
					this.SaveFileDialog1.Filter = "textfiles(*.txt)|*.txt";
					if (this.SaveFileDialog1.ShowDialog() == global::System.Windows.Forms.DialogResult.OK && global::Microsoft.VisualBasic.CompilerServices.Operators.CompareString(this.SaveFileDialog1.FileName, "", false) != 0)
					{
						global::Microsoft.VisualBasic.FileSystem.FileOpen(1, this.SaveFileDialog1.FileName, global::Microsoft.VisualBasic.OpenMode.Output, global::Microsoft.VisualBasic.OpenAccess.Default, global::Microsoft.VisualBasic.OpenShare.Default, -1);
						// OpenMode.Output replaces any existing file, and PrintLine adds a line
						// ending after the text.
						global::Microsoft.VisualBasic.FileSystem.PrintLine(1, this.rt1.Text);
						this.rt1.Modified = false;
					}
				}
				catch (global::System.Exception ex)
				{
					global::Microsoft.VisualBasic.Interaction.MsgBox(ex.Message, global::Microsoft.VisualBasic.MsgBoxStyle.OkOnly, null);
				}
			}
			finally
			{
				global::Microsoft.VisualBasic.FileSystem.FileClose(1);
			}
		}
	}
}
