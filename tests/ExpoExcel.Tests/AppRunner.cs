using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Reflection;
using System.Runtime.InteropServices;
using System.Windows.Forms;

namespace ExpoExcel.Tests
{
	/// <summary>
	/// Starts ExpoExcel in this process as `ExpoExcel.exe args...` would: the process command line
	/// is set to the program and args, then the program's own entry point runs until it ends.
	/// Message boxes it shows are closed and their texts returned.
	/// </summary>
	public static class AppRunner
	{
		[DllImport("__Internal")]
		private static extern int mono_runtime_set_main_args(int argc, string[] argv);

		public static string ExePath
		{
			get { return typeof(ExpoExcel.MainHiddenForm).Assembly.Location; }
		}

		/// <summary>A new empty folder for one test's files.</summary>
		public static string NewFolder()
		{
			string dir = Path.Combine(Path.GetTempPath(), "expoexcel-tests", Guid.NewGuid().ToString("N"));
			Directory.CreateDirectory(dir);
			return dir;
		}

		/// <summary>Runs the program; fails after timeoutSeconds. Returns the message box texts.</summary>
		public static List<string> Run(int timeoutSeconds, params string[] args)
		{
			return Run(timeoutSeconds, false, args);
		}

		/// <summary>As Run, and once a message box has been closed, closes the progress window as a user would.</summary>
		public static List<string> RunClosingProgressWindow(int timeoutSeconds, params string[] args)
		{
			return Run(timeoutSeconds, true, args);
		}

		private static List<string> Run(int timeoutSeconds, bool closeProgressWindow, string[] args)
		{
			var messages = new List<string>();
			string[] commandLine = new[] { ExePath }.Concat(args).ToArray();
			mono_runtime_set_main_args(commandLine.Length, commandLine);
			DateTime deadline = DateTime.Now.AddSeconds(timeoutSeconds);
			bool timedOut = false;
			var timer = new Timer { Interval = 100 };
			timer.Tick += (s, e) =>
			{
				foreach (Form form in Application.OpenForms.Cast<Form>().ToArray())
				{
					FieldInfo text = form.GetType().GetField("msgbox_text", BindingFlags.Instance | BindingFlags.NonPublic);
					if (text != null && form.Visible)
					{
						messages.Add((string)text.GetValue(form));
						form.Close();
					}
					else if (closeProgressWindow && messages.Count > 0 && form.Visible && !(form is ExpoExcel.MainHiddenForm))
						form.Close();
				}
				if (DateTime.Now > deadline && !timedOut)
				{
					timedOut = true;
					Application.Exit();
				}
			};
			timer.Start();
			try
			{
				typeof(ExpoExcel.MainHiddenForm).Assembly.EntryPoint.Invoke(null, new object[] { args });
			}
			finally
			{
				timer.Dispose();
				mono_runtime_set_main_args(1, new[] { typeof(AppRunner).Assembly.Location });
			}
			if (timedOut)
				throw new Exception("ExpoExcel did not end within " + timeoutSeconds + " s; messages: " + string.Join(" | ", messages));
			return messages;
		}
	}
}
