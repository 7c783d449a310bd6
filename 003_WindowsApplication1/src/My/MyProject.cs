namespace WindowsApplication1.My
{
	// What Visual Basic's My.Forms gave the code before its conversion: one default instance a form.
	internal static class MyProject
	{
		internal static class Forms
		{
			private static Form2 _Form2;

			// The open Form2, or a new one when there is none or the last one was closed
			internal static Form2 Form2
			{
				get
				{
					if (_Form2 == null || _Form2.IsDisposed)
					{
						_Form2 = new Form2();
					}
					return _Form2;
				}
			}
		}
	}
}
