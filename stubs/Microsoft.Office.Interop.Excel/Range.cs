// Stand-in for Microsoft Excel's interop library: ranges of cells, rows and columns, with their
// values and formats (font, fill, borders, alignment, number format, wrapping, merging, sizes).
using System;

namespace Microsoft.Office.Interop.Excel
{
	internal enum RangeKind
	{
		Cells,
		Rows,
		Columns,
	}

	public class Range
	{
		internal readonly Worksheet Sheet;
		internal readonly int FirstRow, FirstColumn, LastRow, LastColumn;
		internal readonly RangeKind Kind;

		internal Range(Worksheet sheet, int firstRow, int firstColumn, int lastRow, int lastColumn, RangeKind kind)
		{
			Sheet = sheet;
			FirstRow = firstRow;
			FirstColumn = firstColumn;
			LastRow = lastRow;
			LastColumn = lastColumn;
			Kind = kind;
		}

		internal static Range Spanning(Range first, Range last)
		{
			return new Range(first.Sheet, Math.Min(first.FirstRow, last.FirstRow), Math.Min(first.FirstColumn, last.FirstColumn),
				Math.Max(first.LastRow, last.LastRow), Math.Max(first.LastColumn, last.LastColumn), RangeKind.Cells);
		}

		/// <summary>
		/// Cells[row, column] is one cell (1-based, from this range's corner); Rows[n] and
		/// Columns[n] are one row or column. Setting it sets the value: Cells(r, c) = v.
		/// </summary>
		public dynamic this[object RowIndex, object ColumnIndex = null]
		{
			get
			{
				int index = Convert.ToInt32(RowIndex);
				if (Kind == RangeKind.Rows)
					return new Range(Sheet, FirstRow + index - 1, FirstColumn, FirstRow + index - 1, LastColumn, Kind);
				if (Kind == RangeKind.Columns)
					return new Range(Sheet, FirstRow, FirstColumn + index - 1, LastRow, FirstColumn + index - 1, Kind);
				int row = FirstRow + index - 1;
				int column = FirstColumn + (ColumnIndex == null ? 1 : Convert.ToInt32(ColumnIndex)) - 1;
				return new Range(Sheet, row, column, row, column, RangeKind.Cells);
			}
			set { ((Range)this[RowIndex, ColumnIndex]).Value = value; }
		}

		public Range _Default
		{
			get { return this; }
		}

		/// <summary>The value of the first cell (null when empty); setting it fills every cell.</summary>
		public object Value
		{
			get
			{
				Cell cell = Sheet.GetCell(FirstRow, FirstColumn, false);
				return cell == null ? null : cell.Value;
			}
			set { ForEachCell(c => c.Value = value); }
		}

		public Range Columns
		{
			get { return new Range(Sheet, FirstRow, FirstColumn, LastRow, LastColumn, RangeKind.Columns); }
		}

		public Font Font
		{
			get { return new Font(this); }
		}

		public Interior Interior
		{
			get { return new Interior(this); }
		}

		public Borders Borders
		{
			get { return new Borders(this); }
		}

		public object NumberFormat
		{
			set { ForEachCell(c => c.Format.NumberFormat = Convert.ToString(value)); }
		}

		public object HorizontalAlignment
		{
			set { ForEachCell(c => c.Format.HorizontalAlignment = Convert.ToInt32(value)); }
		}

		public object VerticalAlignment
		{
			set { ForEachCell(c => c.Format.VerticalAlignment = Convert.ToInt32(value)); }
		}

		public object WrapText
		{
			set { ForEachCell(c => c.Format.WrapText = Convert.ToBoolean(value)); }
		}

		/// <summary>True merges the range into one cell, dropping merges it overlaps; false unmerges.</summary>
		public object MergeCells
		{
			set
			{
				Sheet.Merges.RemoveAll(m => m[0] <= LastRow && m[2] >= FirstRow && m[1] <= LastColumn && m[3] >= FirstColumn);
				if (Convert.ToBoolean(value))
					Sheet.Merges.Add(new[] { FirstRow, FirstColumn, LastRow, LastColumn });
			}
		}

		/// <summary>Row height in points; a row without one fits its tallest cell (lines of wrapped text times the font's line height).</summary>
		public object RowHeight
		{
			get
			{
				double height;
				if (Sheet.RowHeights.TryGetValue(FirstRow, out height))
					return height;
				height = Worksheet.DefaultRowHeight;
				for (int column = 1; column <= Sheet.LastColumn; column++)
				{
					Cell cell = Sheet.GetCell(FirstRow, column, false);
					if (cell == null)
						continue;
					int lines = cell.Format.WrapText == true ? cell.Text.TrimEnd('\r', '\n').Split('\n').Length : 1;
					height = Math.Max(height, lines * (cell.Format.FontSize ?? 11) * Worksheet.DefaultRowHeight / 11);
				}
				return height;
			}
			set
			{
				for (int row = FirstRow; row <= ClampedLastRow; row++)
					Sheet.RowHeights[row] = Convert.ToDouble(value);
			}
		}

		/// <summary>Column width in characters.</summary>
		public object ColumnWidth
		{
			set
			{
				for (int column = FirstColumn; column <= ClampedLastColumn; column++)
					Sheet.ColumnWidths[column] = Convert.ToDouble(value);
			}
		}

		/// <summary>Widens or narrows each column to its longest text in this range.</summary>
		public object AutoFit()
		{
			for (int column = FirstColumn; column <= ClampedLastColumn; column++)
			{
				int longest = 0;
				for (int row = FirstRow; row <= ClampedLastRow; row++)
				{
					Cell cell = Sheet.GetCell(row, column, false);
					if (cell != null && cell.Value != null)
						longest = Math.Max(longest, cell.Text.Length);
				}
				if (longest > 0)
					Sheet.ColumnWidths[column] = longest + 1;
			}
			return true;
		}

		internal int ClampedLastRow
		{
			get { return LastRow == Worksheet.MaxRows ? Math.Max(FirstRow, Sheet.LastRow) : LastRow; }
		}

		internal int ClampedLastColumn
		{
			get { return LastColumn == Worksheet.MaxColumns ? Math.Max(FirstColumn, Sheet.LastColumn) : LastColumn; }
		}

		/// <summary>Every cell of the range, created when missing; whole rows or columns stop at the used area.</summary>
		internal void ForEachCell(Action<Cell> action)
		{
			for (int row = FirstRow; row <= ClampedLastRow; row++)
				for (int column = FirstColumn; column <= ClampedLastColumn; column++)
					action(Sheet.GetCell(row, column, true));
		}
	}

	public class Font
	{
		private readonly Range _Range;

		internal Font(Range range)
		{
			_Range = range;
		}

		public object Name
		{
			set { _Range.ForEachCell(c => c.Format.FontName = Convert.ToString(value)); }
		}

		public object Size
		{
			set { _Range.ForEachCell(c => c.Format.FontSize = Convert.ToDouble(value)); }
		}

		public object Bold
		{
			set { _Range.ForEachCell(c => c.Format.Bold = Convert.ToBoolean(value)); }
		}

		public object Italic
		{
			set { _Range.ForEachCell(c => c.Format.Italic = Convert.ToBoolean(value)); }
		}

		public object Underline
		{
			set { _Range.ForEachCell(c => c.Format.Underline = Convert.ToBoolean(value)); }
		}

		/// <summary>Colour from the workbook palette (1 black, 2 white, 3 red, ...).</summary>
		public object ColorIndex
		{
			set { _Range.ForEachCell(c => c.Format.FontColorIndex = Convert.ToInt32(value)); }
		}

		/// <summary>A style name such as "Grassetto Corsivo" or "Bold Italic" (Italian or English).</summary>
		public object FontStyle
		{
			set
			{
				string style = Convert.ToString(value).ToLowerInvariant();
				bool bold = style.Contains("grassetto") || style.Contains("bold");
				bool italic = style.Contains("corsivo") || style.Contains("italic");
				_Range.ForEachCell(c => { c.Format.Bold = bold; c.Format.Italic = italic; });
			}
		}
	}

	public class Interior
	{
		private readonly Range _Range;

		internal Interior(Range range)
		{
			_Range = range;
		}

		/// <summary>Fill colour from the workbook palette.</summary>
		public object ColorIndex
		{
			set { _Range.ForEachCell(c => c.Format.FillColorIndex = Convert.ToInt32(value)); }
		}
	}

	/// <summary>The borders of every cell of a range; Borders[edge] is one edge.</summary>
	public class Borders
	{
		private readonly Range _Range;

		internal Borders(Range range)
		{
			_Range = range;
		}

		public Border this[XlBordersIndex Index]
		{
			get { return new Border(_Range, Index); }
		}

		public object Weight
		{
			set
			{
				foreach (XlBordersIndex edge in Enum.GetValues(typeof(XlBordersIndex)))
					this[edge].Weight = value;
			}
		}
	}

	public class Border
	{
		private readonly Range _Range;
		private readonly XlBordersIndex _Edge;

		internal Border(Range range, XlBordersIndex edge)
		{
			_Range = range;
			_Edge = edge;
		}

		public object Weight
		{
			set { _Range.ForEachCell(c => c.Format.Borders[_Edge] = (XlBorderWeight)Convert.ToInt32(value)); }
		}
	}
}
