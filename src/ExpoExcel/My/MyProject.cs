namespace ExpoExcel.My
{
	/// <summary>
	/// The C# form of Visual Basic's My project object: My.Application, My.Computer and
	/// My.Forms, one of each per thread, with only the members this program uses.
	/// </summary>
	internal static class MyProject
	{
		[System.ThreadStatic] private static MyApplication _Application;
		[System.ThreadStatic] private static MyComputer _Computer;
		[System.ThreadStatic] private static MyForms _Forms;

		internal static MyApplication Application
		{
			get { return _Application ?? (_Application = new MyApplication()); }
		}

		internal static MyComputer Computer
		{
			get { return _Computer ?? (_Computer = new MyComputer()); }
		}

		internal static MyForms Forms
		{
			get { return _Forms ?? (_Forms = new MyForms()); }
		}

		internal sealed class MyForms
		{
			private MainHiddenForm _MainHiddenForm;

			/// <summary>The default instance, created again once it has been disposed.</summary>
			public MainHiddenForm MainHiddenForm
			{
				get
				{
					if (_MainHiddenForm == null || _MainHiddenForm.IsDisposed)
						_MainHiddenForm = new MainHiddenForm();
					return _MainHiddenForm;
				}
			}
		}
	}
}
