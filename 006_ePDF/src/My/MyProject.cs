namespace ePDF.My
{
	// What Visual Basic's My namespace gives a Windows Forms program, as far as this part calls it:
	// the application that Main runs and the main form's default instance.
	internal static class MyProject
	{
		private static MyApplication _application;

		internal static MyApplication Application
		{
			get { return _application ?? (_application = new MyApplication()); }
		}

		internal static readonly MyForms Forms = new MyForms();

		internal sealed class MyForms
		{
			private global::ePDF.ePDF _ePDF;

			// Made anew when first asked for or after the last one was disposed.
			public global::ePDF.ePDF ePDF
			{
				get
				{
					if (_ePDF == null || _ePDF.IsDisposed)
					{
						_ePDF = new global::ePDF.ePDF();
					}
					return _ePDF;
				}
			}
		}
	}
}
