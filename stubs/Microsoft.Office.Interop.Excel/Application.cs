// Stand-in for Microsoft Excel's interop library: the Excel application, its workbooks, language
// settings and window. Excel can't run here; this keeps the workbooks in memory and saves them as
// "XML Spreadsheet 2003" documents. With the environment variable EXCEL_STANDIN_MISSING set (to
// anything), creating an Application throws a COMException, as on a machine without Excel.
using System;
using System.Collections.Generic;
using System.Globalization;
using System.IO;
using System.Runtime.InteropServices;
using System.Text;

namespace Microsoft.Office.Interop.Excel
{
	public class Application
	{
		private readonly Workbooks _Workbooks;
		private readonly LanguageSettings _LanguageSettings = new LanguageSettings();

		public Application()
		{
			if (!string.IsNullOrEmpty(Environment.GetEnvironmentVariable("EXCEL_STANDIN_MISSING")))
			{
				// REGDB_E_CLASSNOTREG, as COM reports for a class that is not installed.
				throw new COMException("Microsoft Excel is not installed (class not registered)", unchecked((int)0x80040154));
			}
			_Workbooks = new Workbooks(this);
			SheetsInNewWorkbook = 1;
		}

		public Workbooks Workbooks
		{
			get { return _Workbooks; }
		}

		public LanguageSettings LanguageSettings
		{
			get { return _LanguageSettings; }
		}

		public string Version
		{
			get { return "16.0"; }
		}

		public int SheetsInNewWorkbook { get; set; }

		public bool Visible { get; set; }

		/// <summary>The active sheet of the last workbook opened or added; null when there is none.</summary>
		public object ActiveSheet
		{
			get { return _Workbooks.Count == 0 ? null : _Workbooks[_Workbooks.Count].ActiveSheet; }
		}

		public Window ActiveWindow
		{
			get { return _Workbooks.Count == 0 ? null : _Workbooks[_Workbooks.Count].Window; }
		}

		public double CentimetersToPoints(double Centimeters)
		{
			return Centimeters * 72.0 / 2.54;
		}
	}

	public class Workbooks
	{
		private readonly Application _Application;
		private readonly List<Workbook> _Items = new List<Workbook>();

		internal Workbooks(Application application)
		{
			_Application = application;
		}

		public int Count
		{
			get { return _Items.Count; }
		}

		/// <summary>The workbook at a 1-based position.</summary>
		public Workbook this[object Index]
		{
			get { return _Items[Convert.ToInt32(Index) - 1]; }
		}

		/// <summary>A new workbook with SheetsInNewWorkbook empty sheets.</summary>
		public Workbook Add(object Template)
		{
			var workbook = new Workbook();
			// Excel names new sheets in its install language.
			string prefix = _Application.LanguageSettings[Core.MsoAppLanguageID.msoLanguageIDInstall] == 1040 ? "Foglio" : "Sheet";
			for (int i = 1; i <= Math.Max(1, _Application.SheetsInNewWorkbook); i++)
			{
				workbook.Sheets.Append(new Worksheet(workbook, prefix + i));
			}
			_Items.Add(workbook);
			return workbook;
		}

		/// <summary>
		/// Opens a delimited text file as a new workbook of one sheet named after the file. Lines
		/// from StartRow (1-based) on become rows 1, 2, ...; fields are split at tabs (Tab) and
		/// lose their double quotes. FieldInfo holds {column, type} pairs: 1 general (numbers in
		/// the current culture become numbers), 2 text, 4 a D/M/Y date.
		/// </summary>
		public void OpenText(string Filename, object Origin, object StartRow, object DataType, object TextQualifier,
			object ConsecutiveDelimiter, object Tab, object Semicolon, object Comma, object Space, object Other,
			object OtherChar, object FieldInfo, object TextVisualLayout, object DecimalSeparator,
			object ThousandsSeparator, object TrailingMinusNumbers, object Local)
		{
			var types = new Dictionary<int, int>();
			var pairs = FieldInfo as object[];
			if (pairs != null)
			{
				foreach (object[] pair in pairs)
				{
					types[Convert.ToInt32(pair[0])] = Convert.ToInt32(pair[1]);
				}
			}
			var separators = new List<char>();
			if (IsTrue(Tab)) separators.Add('\t');
			if (IsTrue(Semicolon)) separators.Add(';');
			if (IsTrue(Comma)) separators.Add(',');
			if (IsTrue(Space)) separators.Add(' ');

			var workbook = new Workbook();
			var sheet = new Worksheet(workbook, Path.GetFileNameWithoutExtension(Filename));
			workbook.Sheets.Append(sheet);
			string[] lines = File.ReadAllLines(Filename, Encoding.Default);
			int first = Convert.ToInt32(StartRow);
			for (int line = first; line <= lines.Length; line++)
			{
				string[] fields = lines[line - 1].Split(separators.ToArray());
				for (int column = 1; column <= fields.Length; column++)
				{
					string text = fields[column - 1];
					if (text.Length >= 2 && text.StartsWith("\"") && text.EndsWith("\""))
					{
						text = text.Substring(1, text.Length - 2).Replace("\"\"", "\"");
					}
					int type;
					if (!types.TryGetValue(column, out type))
						type = 1;
					Cell cell = null;
					if (type == 2)
					{
						cell = sheet.GetCell(line - first + 1, column, true);
						cell.Format.NumberFormat = "@";
					}
					if (text.Length == 0)
						continue;
					cell = cell ?? sheet.GetCell(line - first + 1, column, true);
					cell.Value = ParseField(text, type);
				}
			}
			_Items.Add(workbook);
		}

		private static bool IsTrue(object flag)
		{
			return flag is bool && (bool)flag;
		}

		private static object ParseField(string text, int type)
		{
			double number;
			DateTime date;
			if (type == 1 && double.TryParse(text, NumberStyles.Number, CultureInfo.CurrentCulture, out number))
				return number;
			if (type == 4 && DateTime.TryParseExact(text, new[] { "d/M/yyyy", "d/M/yy", "d-M-yyyy", "d.M.yyyy", "d/M/yyyy H:mm:ss" },
				CultureInfo.InvariantCulture, DateTimeStyles.None, out date))
				return date;
			return text;
		}
	}

	/// <summary>Languages of the installation: the install language is the machine's UI culture.</summary>
	public class LanguageSettings
	{
		public int this[Core.MsoAppLanguageID id]
		{
			get { return CultureInfo.CurrentUICulture.LCID; }
		}

		public LanguageSettings LanguageID
		{
			get { return this; }
		}
	}

	/// <summary>A workbook's window: split and frozen panes act on its active sheet.</summary>
	public class Window
	{
		private readonly Workbook _Workbook;

		internal Window(Workbook workbook)
		{
			_Workbook = workbook;
		}

		private Worksheet Sheet
		{
			get { return (Worksheet)_Workbook.ActiveSheet; }
		}

		public int SplitColumn
		{
			get { return Sheet.SplitColumn; }
			set { Sheet.SplitColumn = value; }
		}

		public int SplitRow
		{
			get { return Sheet.SplitRow; }
			set { Sheet.SplitRow = value; }
		}

		public bool FreezePanes
		{
			get { return Sheet.FreezePanes; }
			set { Sheet.FreezePanes = value; }
		}
	}
}
