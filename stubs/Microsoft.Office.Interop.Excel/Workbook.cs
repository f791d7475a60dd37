// Stand-in for Microsoft Excel's interop library: workbooks, their sheets, page setup and page breaks.
using System;
using System.Collections.Generic;
using System.Runtime.InteropServices;

namespace Microsoft.Office.Interop.Excel
{
	public class Workbook
	{
		private readonly Sheets _Sheets;

		internal Workbook()
		{
			_Sheets = new Sheets(this);
			Window = new Window(this);
		}

		internal Window Window { get; private set; }

		internal Worksheet Active { get; set; }

		public Sheets Sheets
		{
			get { return _Sheets; }
		}

		public object ActiveSheet
		{
			get { return Active; }
		}

		/// <summary>Writes the workbook to Filename as an "XML Spreadsheet 2003" document, whatever the format asked.</summary>
		public void SaveAs(object Filename, object FileFormat, object Password, object WriteResPassword,
			object ReadOnlyRecommended, object CreateBackup, XlSaveAsAccessMode AccessMode)
		{
			SpreadsheetWriter.Save(this, Convert.ToString(Filename));
		}
	}

	public class Sheets
	{
		private readonly Workbook _Workbook;
		internal readonly List<Worksheet> Items = new List<Worksheet>();

		internal Sheets(Workbook workbook)
		{
			_Workbook = workbook;
		}

		internal void Append(Worksheet sheet)
		{
			Items.Add(sheet);
			if (_Workbook.Active == null)
				_Workbook.Active = sheet;
		}

		/// <summary>A sheet by name (any case) or by 1-based position.</summary>
		public object this[object Index]
		{
			get
			{
				if (Index is string)
				{
					Worksheet found = Items.Find(s => string.Equals(s.Name, (string)Index, StringComparison.OrdinalIgnoreCase));
					if (found != null)
						return found;
				}
				else if (Index != null)
				{
					int position = Convert.ToInt32(Index);
					if (position >= 1 && position <= Items.Count)
						return Items[position - 1];
				}
				// DISP_E_BADINDEX
				throw new COMException("Subscript out of range: no sheet " + Index, unchecked((int)0x8002000B));
			}
		}

		/// <summary>
		/// A new empty sheet, named like Excel's (Sheet/Foglio and the next free number), put
		/// before the active sheet (the callers give no position); it becomes the active sheet.
		/// </summary>
		public object Add(object Before, object After, object Count, object Type)
		{
			Worksheet first = Items[0];
			string prefix = first.DefaultPrefix;
			int number = Items.Count + 1;
			while (Items.Exists(s => string.Equals(s.Name, prefix + number, StringComparison.OrdinalIgnoreCase)))
				number++;
			var sheet = new Worksheet(_Workbook, prefix + number);
			Items.Insert(Items.IndexOf(_Workbook.Active), sheet);
			_Workbook.Active = sheet;
			return sheet;
		}
	}

	public class Worksheet
	{
		internal const int MaxRows = 1048576;
		internal const int MaxColumns = 16384;
		internal const double DefaultRowHeight = 15.0;

		private readonly Workbook _Workbook;
		private string _Name;
		internal readonly SortedDictionary<long, Cell> Cells_ = new SortedDictionary<long, Cell>();
		internal readonly SortedDictionary<int, double> RowHeights = new SortedDictionary<int, double>();
		internal readonly SortedDictionary<int, double> ColumnWidths = new SortedDictionary<int, double>();
		/// <summary>Merged areas: first row, first column, last row, last column.</summary>
		internal readonly List<int[]> Merges = new List<int[]>();
		internal int SplitColumn;
		internal int SplitRow;
		internal bool FreezePanes;
		internal readonly string DefaultPrefix;
		private readonly PageSetup _PageSetup = new PageSetup();
		private readonly HPageBreaks _HPageBreaks = new HPageBreaks();

		internal Worksheet(Workbook workbook, string name)
		{
			_Workbook = workbook;
			_Name = name;
			DefaultPrefix = name.StartsWith("Foglio") ? "Foglio" : "Sheet";
		}

		/// <summary>The sheet name; like Excel, a name already used by another sheet, empty, longer than 31 characters or holding : \ / ? * [ ] is refused.</summary>
		public string Name
		{
			get { return _Name; }
			set
			{
				if (string.IsNullOrEmpty(value) || value.Length > 31 || value.IndexOfAny(":\\/?*[]".ToCharArray()) >= 0
					|| _Workbook.Sheets.Items.Exists(s => s != this && string.Equals(s.Name, value, StringComparison.OrdinalIgnoreCase)))
				{
					throw new COMException("Impossibile rinominare un foglio con lo stesso nome di un altro foglio o con un nome non valido: " + value, unchecked((int)0x800A03EC));
				}
				_Name = value;
			}
		}

		public Range Cells
		{
			get { return new Range(this, 1, 1, MaxRows, MaxColumns, RangeKind.Cells); }
		}

		public Range Rows
		{
			get { return new Range(this, 1, 1, MaxRows, MaxColumns, RangeKind.Rows); }
		}

		public Range Columns
		{
			get { return new Range(this, 1, 1, MaxRows, MaxColumns, RangeKind.Columns); }
		}

		/// <summary>Range[cell1, cell2]: the area from one cell range to the other.</summary>
		public SheetRanges Range
		{
			get { return new SheetRanges(this); }
		}

		public Range get_Range(object Cell1, object Cell2)
		{
			return global::Microsoft.Office.Interop.Excel.Range.Spanning((Range)Cell1, (Range)(Cell2 ?? Cell1));
		}

		public PageSetup PageSetup
		{
			get { return _PageSetup; }
		}

		public HPageBreaks HPageBreaks
		{
			get { return _HPageBreaks; }
		}

		internal Cell GetCell(int row, int column, bool create)
		{
			long key = (long)row * (MaxColumns + 1) + column;
			Cell cell;
			if (!Cells_.TryGetValue(key, out cell) && create)
			{
				cell = new Cell(row, column);
				Cells_[key] = cell;
			}
			return cell;
		}

		internal int LastRow
		{
			get
			{
				int last = 0;
				foreach (Cell cell in Cells_.Values)
					last = Math.Max(last, cell.Row);
				return last;
			}
		}

		internal int LastColumn
		{
			get
			{
				int last = 0;
				foreach (Cell cell in Cells_.Values)
					last = Math.Max(last, cell.Column);
				return last;
			}
		}
	}

	/// <summary>What Worksheet.Range[cell1, cell2] indexes.</summary>
	public class SheetRanges
	{
		private readonly Worksheet _Sheet;

		internal SheetRanges(Worksheet sheet)
		{
			_Sheet = sheet;
		}

		public Range this[object Cell1, object Cell2 = null]
		{
			get { return _Sheet.get_Range(Cell1, Cell2); }
		}
	}

	/// <summary>Print settings; margins in points.</summary>
	public class PageSetup
	{
		internal bool OrientationSet;
		private XlPageOrientation _Orientation = XlPageOrientation.xlPortrait;

		public XlPageOrientation Orientation
		{
			get { return _Orientation; }
			set { _Orientation = value; OrientationSet = true; }
		}

		public double TopMargin { get; set; } = 0.75 * 72;
		public double BottomMargin { get; set; } = 0.75 * 72;
		public double LeftMargin { get; set; } = 0.7 * 72;
		public double RightMargin { get; set; } = 0.7 * 72;
		public double HeaderMargin { get; set; } = 0.3 * 72;
		public double FooterMargin { get; set; } = 0.3 * 72;
		public bool CenterHorizontally { get; set; }
	}

	/// <summary>Manual page breaks above rows.</summary>
	public class HPageBreaks
	{
		/// <summary>1-based rows that start a new page.</summary>
		internal readonly SortedSet<int> Rows = new SortedSet<int>();

		public object Add(object Before)
		{
			Rows.Add(((Range)Before).FirstRow);
			return null;
		}
	}
}
