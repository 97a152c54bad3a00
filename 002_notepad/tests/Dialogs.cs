using System;
using System.Collections.Generic;
using System.Linq;
using System.Windows.Forms;

namespace notepad.tests
{
	/// <summary>
	/// Answers, in order, the modal dialogs that the program opens while it is alive, as a user
	/// would: types the file name into a file dialog when one is given, then clicks the button.
	/// A dialog beyond the answers, or without the answer's button, is closed, so a test never hangs; Seen lists every title.
	/// </summary>
	internal sealed class Dialogs : IDisposable
	{
		private readonly Timer timer = new Timer { Interval = 100 };
		private readonly Queue<(string button, string file)> answers;
		internal readonly List<string> Seen = new List<string>();

		internal Dialogs(params (string button, string file)[] answers)
		{
			this.answers = new Queue<(string, string)>(answers);
			this.timer.Tick += this.Answer;
			this.timer.Start();
		}

		private void Answer(object sender, EventArgs e)
		{
			Form dialog = Application.OpenForms.Cast<Form>().LastOrDefault(f => f.Modal && f.Visible);
			if (dialog == null)
			{
				return;
			}
			this.Seen.Add(dialog.Text);
			var (button, file) = this.answers.Count > 0 ? this.answers.Dequeue() : (null, null);
			Button answer = dialog.Controls.OfType<Button>().FirstOrDefault(b => b.Text == button);
			if (answer == null)
			{
				dialog.Close();
				return;
			}
			if (file != null)
			{
				dialog.Controls.OfType<ComboBox>().First(c => c.GetType() == typeof(ComboBox) && !c.Text.StartsWith("textfiles")).Text = file;
			}
			answer.PerformClick();
		}

		public void Dispose()
		{
			this.timer.Dispose();
		}
	}
}
