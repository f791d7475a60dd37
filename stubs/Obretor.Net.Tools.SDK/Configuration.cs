// Stand-in for the vendor's Obretor .NET Tools SDK (not to be had): the INI file reader that
// ExpoExcel uses for terminal.ini.
using System;
using System.IO;

namespace Obretor.Net.Tools.SDK.Core.Configuration
{
	public class IniFile
	{
		public class IniFileInitializationSettings
		{
			public IniFileInitializationSettings(bool caseSensitive)
			{
				CaseSensitive = caseSensitive;
			}

			/// <summary>When false, section and key names match whatever their case.</summary>
			public bool CaseSensitive { get; private set; }
		}

		private readonly string _Path;
		private readonly IniFileInitializationSettings _Settings;

		public IniFile(string path, IniFileInitializationSettings settings)
		{
			_Path = path;
			_Settings = settings;
		}

		/// <summary>
		/// Reads key=value from [section]; the file is read on every call, and a missing file,
		/// section or key gives the default.
		/// </summary>
		public string GetValue(string section, string key, string defaultValue)
		{
			if (!File.Exists(_Path))
				return defaultValue;
			var comparison = _Settings.CaseSensitive ? StringComparison.Ordinal : StringComparison.OrdinalIgnoreCase;
			string currentSection = null;
			foreach (string rawLine in File.ReadAllLines(_Path))
			{
				string line = rawLine.Trim();
				if (line.StartsWith("[") && line.EndsWith("]"))
					currentSection = line.Substring(1, line.Length - 2).Trim();
				else if (line.Length > 0 && !line.StartsWith(";") && line.Contains("=")
					&& string.Equals(currentSection, section, comparison)
					&& string.Equals(line.Substring(0, line.IndexOf('=')).Trim(), key, comparison))
					return line.Substring(line.IndexOf('=') + 1).Trim();
			}
			return defaultValue;
		}
	}
}
