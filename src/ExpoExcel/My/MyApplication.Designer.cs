using System;
using System.Diagnostics;
using System.ComponentModel;
using System.Windows.Forms;
using System.Runtime.CompilerServices;

namespace ExpoExcel.My
{
	[System.CodeDom.Compiler.GeneratedCode("MyTemplate", "8.0.0.0")]
	[EditorBrowsable(EditorBrowsableState.Never)]
	internal class MyApplication : Microsoft.VisualBasic.ApplicationServices.WindowsFormsApplicationBase
	{
		[DebuggerStepThrough()]
		public MyApplication() : base(Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
		{
			Startup += MyApplication_Startup;
			Shutdown += MyApplication_Shutdown;
			UnhandledException += MyApplication_UnhandledException;
			IsSingleInstance = true;
			EnableVisualStyles = true;
			SaveMySettingsOnExit = false;
			ShutdownStyle = Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterMainFormCloses;
		}

		[DebuggerStepThrough()]
		protected override void OnCreateMainForm()
		{
			MainForm = MyProject.Forms.MainHiddenForm;
		}		[MethodImpl(MethodImplOptions.NoInlining | MethodImplOptions.NoOptimization)]
		[EditorBrowsable(EditorBrowsableState.Advanced)]
		[DebuggerHidden()]
		[STAThread()]
		internal static void Main(string[] Args)
		{
			try
			{
				System.Windows.Forms.Application.SetCompatibleTextRenderingDefault(UseCompatibleTextRendering);
			}
			finally
			{
			}
			MyProject.Application.Run(Args);
		}
		[MethodImpl(MethodImplOptions.NoInlining | MethodImplOptions.NoOptimization)]
		private void MyApplication_Startup(object sender, Microsoft.VisualBasic.ApplicationServices.StartupEventArgs e)
		{
			MyApp.Initialize();
			if (!MyApp.Initialized)
			{
				MessageBox.Show("Errore imprevisto durante l\'inizializzazione del programma. Consultare i file di log per maggiori informazioni", MyProject.Application.Info.Title, MessageBoxButtons.OK, MessageBoxIcon.Error);
				e.Cancel = true;
			}
			else
			{
				MyApp.Logs.AppendInfo(string.Format("{0} avviato con la seguente linea di comando: {1}", MyApp.FullAppTitle, Environment.CommandLine));
			}
		}

		private void MyApplication_Shutdown(object sender, EventArgs e)
		{
			if (MyApp.Initialized)
			{
				MyApp.Logs.AppendInfo("Applicazione terminata");
			}
			MyApp.Dispose();
		}

		[MethodImpl(MethodImplOptions.NoInlining | MethodImplOptions.NoOptimization)]
		private void MyApplication_UnhandledException(object sender, Microsoft.VisualBasic.ApplicationServices.UnhandledExceptionEventArgs e)
		{
			if (MyApp.Initialized)
			{
				MyApp.Logs.AppendError(e.Exception);
			}
			MessageBox.Show("Si è verificato un errore imprevisto e l\'applicazione verrà terminata.\r\n" + e.Exception.Message, MyProject.Application.Info.Title, MessageBoxButtons.OK, MessageBoxIcon.Error);
			e.ExitApplication = true;
		}
	}
}
