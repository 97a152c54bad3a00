namespace notepad.My
{
	/// <summary>
	/// The part of Visual Basic's My namespace that Form1 calls: My.Forms' default instance of Form2.
	/// </summary>
	internal static class MyProject
	{
		internal static class Forms
		{
			private static global::notepad.Form2 _Form2;

			/// <summary>
			/// The one live Form2; a new one when there is none yet or the last one was disposed.
			/// </summary>
			internal static global::notepad.Form2 Form2
			{
				get
				{
					if (_Form2 == null || _Form2.IsDisposed)
					{
						_Form2 = new global::notepad.Form2();
					}
					return _Form2;
				}
			}
		}
	}
}
