namespace notepad
{
	public partial class Form2
	{
		private void OK_Button_Click(object sender, global::System.EventArgs e)
		{
			this.Close();
		}
	}
}
