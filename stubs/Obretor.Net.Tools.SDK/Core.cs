// Stand-in for the vendor's Obretor .NET Tools SDK (not to be had): the path, file, process,
// command line and terminal helpers that ExpoExcel calls, written from their callers.
using System;
using System.Diagnostics;
using System.IO;
using System.Linq;
using System.Runtime.InteropServices;
using System.Text;

namespace Obretor.Net.Tools.SDK.Core
{
	public static class PathsUtils
	{
		/// <summary>Joins two path parts written with \ or /, in this machine's separator.</summary>
		public static string CombineWinPath(string path1, string path2)
		{
			return Path.Combine(path1.TrimEnd('\\', '/'), path2.TrimStart('\\', '/')).Replace('\\', Path.DirectorySeparatorChar);
		}

		public static string GetFileName(string path, bool removeExtension)
		{
			return removeExtension ? Path.GetFileNameWithoutExtension(path) : Path.GetFileName(path);
		}
	}

	public static class FilesUtils
	{
		public enum NotExistentFileNameIdentifiers
		{
			ByIndex = 0,
		}

		[DllImport("libc", SetLastError = true)]
		private static extern int readlink(string path, byte[] buffer, int size);

		/// <summary>
		/// True when the file exists and can't be opened for exclusive use, or (where /proc
		/// tells, as Mono only keeps share modes within one process) another process holds it open.
		/// </summary>
		public static bool CheckIfFileIsInUse(string path)
		{
			if (!System.IO.File.Exists(path))
				return false;
			try
			{
				using (new FileStream(path, FileMode.Open, FileAccess.ReadWrite, FileShare.None)) { }
			}
			catch (IOException) { return true; }
			catch (UnauthorizedAccessException) { return true; }
			if (!Directory.Exists("/proc/self/fd"))
				return false;
			string fullPath = Path.GetFullPath(path);
			var buffer = new byte[4096];
			foreach (string fdDirectory in Directory.GetDirectories("/proc", "*").Where(d => Path.GetFileName(d).All(char.IsDigit)))
			{
				string[] links;
				try { links = Directory.GetFiles(fdDirectory + "/fd"); }
				catch (Exception) { continue; }
				foreach (string link in links)
				{
					int length = readlink(link, buffer, buffer.Length);
					if (length > 0 && Encoding.UTF8.GetString(buffer, 0, length) == fullPath)
						return true;
				}
			}
			return false;
		}

		/// <summary>
		/// Gives the first name prefix + identifier + suffix + extension in the folder that is
		/// free or not in use. ByIndex counts 1, 2, 3...
		/// </summary>
		public static string GetNotInUseFileName(string directory, string prefix, string suffix, string extension, NotExistentFileNameIdentifiers identifier)
		{
			for (int index = 1; ; index++)
			{
				string name = prefix + index + suffix + extension;
				if (!CheckIfFileIsInUse(Path.Combine(directory, name)))
					return name;
			}
		}

		/// <summary>Deletes the file if it exists; returns false instead of throwing.</summary>
		public static bool TryToDelete(string path, bool clearAttributes = false)
		{
			try
			{
				if (System.IO.File.Exists(path))
				{
					if (clearAttributes)
						System.IO.File.SetAttributes(path, FileAttributes.Normal);
					System.IO.File.Delete(path);
				}
				return true;
			}
			catch (Exception)
			{
				return false;
			}
		}
	}

	public static class ProcessesUtils
	{
		/// <summary>Kills the processes with the given ids, ignoring those that are gone.</summary>
		public static void TryToKillProcesses(int[] processIds)
		{
			foreach (int id in processIds ?? new int[0])
			{
				try { Process.GetProcessById(id).Kill(); }
				catch (Exception) { }
			}
		}
	}

	public static class ApplicationsUtils
	{
		/// <summary>
		/// The arguments as typed, without the program. The shell has taken away the quotes that
		/// kept them apart, so an argument is quoted again when it holds a blank or when there
		/// are several.
		/// </summary>
		public static string GetFullCommandLine()
		{
			string[] args = Environment.GetCommandLineArgs().Skip(1).ToArray();
			return string.Join(" ", args.Select(arg => args.Length > 1 || arg.Any(char.IsWhiteSpace) ? "\"" + arg + "\"" : arg));
		}
	}

	public static class ObretorUtils
	{
		public static class App
		{
			/// <summary>The version in the form the terminal client reads: major.minor.build[.revision].</summary>
			public static string GetObretorTerminalFormatVersion(Version version, bool includeRevision)
			{
				return version.ToString(includeRevision ? 4 : 3);
			}
		}

		public static class File
		{
			/// <summary>Opens an export file for reading, in the machine's default encoding.</summary>
			public static StreamReader OpenExportFile(string path)
			{
				return new StreamReader(path, Encoding.Default, true);
			}
		}
	}

	public static class WinAPI
	{
		/// <summary>Opens the file (or runs the program) with the desktop's handler; above 32 on success, as on Windows.</summary>
		public static int ShellExecute(int hwnd, string lpOperation, string lpFile, string lpParameters, string lpDirectory, int nShowCmd)
		{
			try
			{
				var info = new ProcessStartInfo(lpFile, lpParameters ?? "") { UseShellExecute = true };
				if (!string.IsNullOrEmpty(lpDirectory))
					info.WorkingDirectory = lpDirectory;
				Process.Start(info);
				return 33;
			}
			catch (Exception)
			{
				return 2;
			}
		}
	}
}
