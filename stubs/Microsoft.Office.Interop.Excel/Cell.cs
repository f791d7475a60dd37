// Stand-in for Microsoft Excel's interop library: one cell's value and format, as kept in memory.
using System;
using System.Collections.Generic;
using System.Globalization;
using System.Text;

namespace Microsoft.Office.Interop.Excel
{
	/// <summary>
	/// Keeps one cell's value and format in memory.
	/// </summary>
	internal class Cell
	{
		public readonly int Row, Column;
		public object Value;
		public readonly CellFormat Format = new CellFormat();

		public Cell(int row, int column)
		{
			Row = row;
			Column = column;
		}

		/// <summary>The value as shown, roughly: dates as day/month/year.</summary>
		public string Text
		{
			// Dates always show as dd/MM/yyyy, unlike Excel, where Text follows the number format.
			get { return Value is DateTime ? ((DateTime)Value).ToString("dd/MM/yyyy") : Convert.ToString(Value, CultureInfo.CurrentCulture); }
		}
	}

	internal class CellFormat
	{
		public string FontName;
		public double? FontSize;
		public bool? Bold, Italic, Underline, WrapText;
		public int? FontColorIndex, FillColorIndex, HorizontalAlignment, VerticalAlignment;
		public string NumberFormat;
		public readonly SortedDictionary<XlBordersIndex, XlBorderWeight> Borders = new SortedDictionary<XlBordersIndex, XlBorderWeight>();

		public bool IsEmpty
		{
			get
			{
				return FontName == null && FontSize == null && Bold == null && Italic == null && Underline == null && WrapText == null
					&& FontColorIndex == null && FillColorIndex == null && HorizontalAlignment == null && VerticalAlignment == null
					&& NumberFormat == null && Borders.Count == 0;
			}
		}
	}
}
