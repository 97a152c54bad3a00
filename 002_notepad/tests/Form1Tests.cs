/*
 * Drives Form1 through its menu items in xUnit tests, each with a freshly shown form and an
 * emptied files folder that both file dialogs start in. Click pairs a menu click with a Dialogs
 * helper that answers the modal dialogs the click opens, and returns the helper so a test can
 * check the dialog titles it saw. Parallel runs are off since every test shares that folder. Exit
 * is checked in a separate process that runs this assembly's own Main.
 */
using System;
using System.Diagnostics;
using System.Drawing;
using System.IO;
using System.Windows.Forms;
using Xunit;

[assembly: CollectionBehavior(DisableTestParallelization = true)]

namespace notepad.tests
{
	public class Form1Tests : IDisposable
	{
		private readonly Form1 form = new Form1();
		// Made afresh for each test and left in place: the file dialogs remember the last folder.
		private readonly string folder = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "files");

		public Form1Tests()
		{
			if (Directory.Exists(this.folder))
			{
				Directory.Delete(this.folder, true);
			}
			Directory.CreateDirectory(this.folder);
			this.form.OpenFileDialog1.InitialDirectory = this.form.SaveFileDialog1.InitialDirectory = this.folder;
			this.form.Show();
		}

		public void Dispose()
		{
			this.form.Dispose();
		}

		/// <summary>
		/// The helper must exist before the click, because a modal dialog blocks PerformClick until
		/// it closes, and the timer ticks inside that dialog's loop to answer it.
		/// </summary>
		private Dialogs Click(ToolStripMenuItem item, params (string button, string file)[] answers)
		{
			var dialogs = new Dialogs(answers);
			item.PerformClick();
			dialogs.Dispose();
			return dialogs;
		}

		[Fact]
		public void New_asks_to_save_and_No_clears_while_Yes_clears_only_once_saved()
		{
			this.form.rt1.Text = "draft";
			// Yes on the save prompt titled notepad opens Save As; cancelling that must leave the
			// text, so New clears only after a save.
			Assert.Equal(new[] { "notepad", "Save As" }, this.Click(this.form.NewToolStripMenuItem, ("Yes", null), ("Cancel", null)).Seen);
			Assert.Equal("draft", this.form.rt1.Text);
			string file = Path.Combine(this.folder, "d.txt");
			this.Click(this.form.NewToolStripMenuItem, ("Yes", null), ("Save", file));
			Assert.Equal("draft", File.ReadAllText(file).TrimEnd());
			Assert.Equal("", this.form.rt1.Text);
			this.form.rt1.Text = "draft";
			this.Click(this.form.NewToolStripMenuItem, ("No", null));
			Assert.Equal("", this.form.rt1.Text);
		}

		[Fact]
		public void Open_shows_the_chosen_files_lines_and_cancel_changes_nothing()
		{
			string file = Path.Combine(this.folder, "a.txt");
			File.WriteAllText(file, "first\nsecond\n");
			this.form.rt1.Text = "before";
			this.Click(this.form.OpenToolStripMenuItem, ("Cancel", null));
			Assert.Equal("before", this.form.rt1.Text);
			this.Click(this.form.OpenToolStripMenuItem, ("Open", file));
			// The box may hold line breaks as \r\n, so they are normalized before comparing.
			Assert.Equal("first\nsecond\n", this.form.rt1.Text.Replace("\r\n", "\n"));
		}

		[Fact]
		public void Save_as_writes_the_text_and_shows_an_error_in_a_message_box()
		{
			string file = Path.Combine(this.folder, "b.txt");
			this.form.rt1.Text = "saved text";
			this.Click(this.form.SaveAsToolStripMenuItem, ("Save", file));
			Assert.Equal("saved text", File.ReadAllText(file).TrimEnd());
			string missing = Path.Combine(this.folder, "no such folder", "c.txt");
			// A folder that does not exist makes the save fail, and the form is expected to show a
			// message box titled notepad after Save As.
			Assert.Equal(new[] { "Save As", "notepad" }, this.Click(this.form.SaveAsToolStripMenuItem, ("Save", missing), ("OK", null)).Seen);
			Assert.False(File.Exists(missing));
		}

		[Fact]
		public void Paste_stays_disabled_until_a_copy_then_pastes_and_undo_reverts()
		{
			var box = this.form.rt1;
			box.Text = "word";
			box.Select(4, 0);
			box.SelectedText = "s";
			this.form.UndoToolStripMenuItem.PerformClick();
			Assert.Equal("word", box.Text);
			// Paste is expected to be disabled here even though the box has text, since nothing
			// has been copied yet.
			Assert.False(this.form.PasteToolStripMenuItem.Enabled);
			box.SelectAll();
			this.form.CopyToolStripMenuItem.PerformClick();
			Assert.True(this.form.PasteToolStripMenuItem.Enabled);
			box.Select(4, 0);
			this.form.PasteToolStripMenuItem.PerformClick();
			Assert.Equal("wordword", box.Text);
		}

		[Fact]
		public void Text_color_background_color_and_font_apply_on_OK_only()
		{
			var box = this.form.rt1;
			Color fore = box.ForeColor, back = box.BackColor;
			Font font = box.Font;
			this.form.ColorDialog1.Color = Color.Red;
			this.Click(this.form.TextColorToolStripMenuItem, ("Cancel", null));
			this.Click(this.form.BackgroundColorToolStripMenuItem, ("Cancel", null));
			this.form.FontDialog1.Font = new Font(FontFamily.GenericMonospace, 20f);
			this.Click(this.form.FontToolStripMenuItem, ("Cancel", null));
			Assert.Equal(fore, box.ForeColor);
			Assert.Equal(back, box.BackColor);
			Assert.Equal(font, box.Font);
			this.Click(this.form.TextColorToolStripMenuItem, ("OK", null));
			// Compared by ARGB because Color equality also compares the name, and the box may
			// return an unnamed red.
			Assert.Equal(Color.Red.ToArgb(), box.ForeColor.ToArgb());
			this.form.ColorDialog1.Color = Color.Yellow;
			this.Click(this.form.BackgroundColorToolStripMenuItem, ("OK", null));
			Assert.Equal(Color.Yellow.ToArgb(), box.BackColor.ToArgb());
			// FontDialog1 still holds the 20-point font set above, so OK applies it.
			this.Click(this.form.FontToolStripMenuItem, ("OK", null));
			Assert.Equal(20f, box.Font.Size);
		}

		[Fact]
		public void About_shows_Form2_modally_and_again_after_it_was_closed()
		{
			Assert.Equal(new[] { "about" }, this.Click(this.form.AboutToolStripMenuItem, ("OK", null)).Seen);
			// The second click checks that the about box opens again once OK has closed the first
			// one.
			Assert.Equal(new[] { "about" }, this.Click(this.form.AboutToolStripMenuItem, ("OK", null)).Seen);
		}

		[Fact]
		public void Exit_ends_the_program()
		{
			// Runs the test assembly itself under mono, whose entry point is Main below; the wait
			// is bounded to 30 seconds.
			var start = new ProcessStartInfo("mono", "\"" + Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "notepad.tests.exe") + "\"") { UseShellExecute = false };
			using (Process process = Process.Start(start))
			{
				Assert.True(process.WaitForExit(30000));
				// Exit code 0 means the exit item ended the process before Main could return 3.
				Assert.Equal(0, process.ExitCode);
			}
		}

		/// <summary>Run by Exit_ends_the_program in a process of its own: 3 if exit did not end it.</summary>
		public static int Main()
		{
			var form = new Form1();
			form.Show();
			form.ExitToolStripMenuItem.PerformClick();
			return 3;
		}
	}
}
