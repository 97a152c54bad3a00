/*
 * Starts the program by running the message loop on Form1 until it closes.
 */
namespace notepad
{
	internal static class Program
	{
		[global::System.STAThread]
		private static void Main()
		{
			global::System.Windows.Forms.Application.Run(new global::notepad.Form1());
		}
	}
}
