// Stand-in for the vendor's Obretor .NET Tools SDK (not to be had): the logging services that
// ExpoExcel uses (a null logger and a logger writing one file).
using System;
using System.IO;

namespace Obretor.Net.Tools.SDK.Core.Logging
{
	public interface IGenericLoggingService : IDisposable
	{
		void AppendDebug(string message);
		void AppendInfo(string message);
		void AppendAlert(string message);
		void AppendError(string message);
		void AppendError(Exception exception);
	}

	/// <summary>Discards every entry.</summary>
	public class GenericNullLoggingService : IGenericLoggingService
	{
		public void AppendDebug(string message) { }
		public void AppendInfo(string message) { }
		public void AppendAlert(string message) { }
		public void AppendError(string message) { }
		public void AppendError(Exception exception) { }
		public void Dispose() { }
	}

	/// <summary>
	/// Appends timestamped entries to one file, &lt;folder&gt;/&lt;name&gt;&lt;extension&gt;. Nothing is
	/// written while the folder does not exist; writing errors are ignored.
	/// </summary>
	public class SingleFileLoggingService : IGenericLoggingService
	{
		public enum FileSizeFormats
		{
			Mb = 0,
		}

		private readonly string _FilePath;
		private readonly object _Sync = new object();

		private SingleFileLoggingService(string filePath)
		{
			_FilePath = filePath;
		}

		public static SingleFileLoggingService GetNew(string directory, string fileName, string extension)
		{
			return new SingleFileLoggingService(PathsUtils.CombineWinPath(directory, fileName + extension));
		}

		/// <summary>Empties the log file when it has reached the given size.</summary>
		public void CleanOnFileSizeReached(long size, FileSizeFormats format)
		{
			long bytes = size * 1024L * 1024L;
			lock (_Sync)
			{
				var info = new FileInfo(_FilePath);
				if (info.Exists && info.Length >= bytes)
					File.WriteAllText(_FilePath, string.Empty);
			}
		}

		public void AppendDebug(string message) { Append("DEBUG", message); }
		public void AppendInfo(string message) { Append("INFO", message); }
		public void AppendAlert(string message) { Append("ALERT", message); }
		public void AppendError(string message) { Append("ERROR", message); }
		public void AppendError(Exception exception) { Append("ERROR", Convert.ToString(exception)); }

		private void Append(string level, string message)
		{
			lock (_Sync)
			{
				try
				{
					File.AppendAllText(_FilePath, string.Format("{0:yyyy-MM-dd HH:mm:ss} [{1}] {2}{3}", DateTime.Now, level, message, Environment.NewLine));
				}
				catch (IOException) { }
				catch (UnauthorizedAccessException) { }
			}
		}

		public void Dispose() { }
	}
}
