// Stand-in for Microsoft Excel's interop library: writes a workbook as an "XML Spreadsheet 2003"
// (SpreadsheetML) document with its values, styles, merges, sizes, page setup, page breaks and
// frozen panes.
using System;
using System.Collections.Generic;
using System.Globalization;
using System.Linq;
using System.Text;
using System.Xml;

namespace Microsoft.Office.Interop.Excel
{
	internal static class SpreadsheetWriter
	{
		private const string Ss = "urn:schemas-microsoft-com:office:spreadsheet";
		private const string X = "urn:schemas-microsoft-com:office:excel";

		/// <summary>Excel's default palette, ColorIndex 1 to 56.</summary>
		private static readonly string[] Palette =
		{
			"000000", "FFFFFF", "FF0000", "00FF00", "0000FF", "FFFF00", "FF00FF", "00FFFF",
			"800000", "008000", "000080", "808000", "800080", "008080", "C0C0C0", "808080",
			"9999FF", "993366", "FFFFCC", "CCFFFF", "660066", "FF8080", "0066CC", "CCCCFF",
			"000080", "FF00FF", "FFFF00", "00FFFF", "800080", "800000", "008080", "0000FF",
			"00CCFF", "CCFFFF", "CCFFCC", "FFFF99", "99CCFF", "FF99CC", "CC99FF", "FFCC99",
			"3366FF", "33CCCC", "99CC00", "FFCC00", "FF9900", "FF6600", "666699", "969696",
			"003366", "339966", "003300", "333300", "993300", "993366", "333399", "333333",
		};

		public static void Save(Workbook workbook, string fileName)
		{
			// Each distinct format becomes one named style, s1, s2, ...
			var styleIds = new Dictionary<string, string>();
			var styleXml = new List<string>();
			foreach (Worksheet sheet in workbook.Sheets.Items)
			{
				foreach (Cell cell in sheet.Cells_.Values)
				{
					string xml = StyleContent(cell.Format);
					if (xml.Length > 0 && !styleIds.ContainsKey(xml) && !Hidden(sheet, cell))
					{
						styleIds[xml] = "s" + (styleIds.Count + 1);
						styleXml.Add(xml);
					}
				}
			}

			var settings = new XmlWriterSettings { Indent = true, Encoding = new UTF8Encoding(false) };
			using (XmlWriter w = XmlWriter.Create(fileName, settings))
			{
				w.WriteStartDocument();
				w.WriteProcessingInstruction("mso-application", "progid=\"Excel.Sheet\"");
				w.WriteStartElement("", "Workbook", Ss);
				w.WriteAttributeString("xmlns", "o", null, "urn:schemas-microsoft-com:office:office");
				w.WriteAttributeString("xmlns", "x", null, X);
				w.WriteAttributeString("xmlns", "ss", null, Ss);
				w.WriteStartElement("", "Styles", Ss);
				foreach (string xml in styleXml)
				{
					w.WriteStartElement("", "Style", Ss);
					w.WriteAttributeString("ss", "ID", Ss, styleIds[xml]);
					w.WriteRaw(xml);
					w.WriteEndElement();
				}
				w.WriteEndElement();
				foreach (Worksheet sheet in workbook.Sheets.Items)
				{
					WriteSheet(w, sheet, styleIds);
				}
				w.WriteEndElement();
			}
		}

		private static void WriteSheet(XmlWriter w, Worksheet sheet, Dictionary<string, string> styleIds)
		{
			w.WriteStartElement("", "Worksheet", Ss);
			w.WriteAttributeString("ss", "Name", Ss, sheet.Name);
			w.WriteStartElement("", "Table", Ss);
			foreach (KeyValuePair<int, double> width in sheet.ColumnWidths)
			{
				// A width in characters of the standard font, about 7 pixels each plus 5 of padding, as points.
				w.WriteStartElement("", "Column", Ss);
				w.WriteAttributeString("ss", "Index", Ss, Num(width.Key));
				w.WriteAttributeString("ss", "AutoFitWidth", Ss, "0");
				w.WriteAttributeString("ss", "Width", Ss, Num((width.Value * 7 + 5) * 0.75));
				w.WriteEndElement();
			}

			// Rows that hold cells, a height or the corner of a merge; cells hidden under a merge are left out.
			var cellsByRow = new SortedDictionary<int, SortedDictionary<int, Cell>>();
			Func<int, SortedDictionary<int, Cell>> rowOf = r =>
			{
				SortedDictionary<int, Cell> cells;
				if (!cellsByRow.TryGetValue(r, out cells))
					cellsByRow[r] = cells = new SortedDictionary<int, Cell>();
				return cells;
			};
			foreach (Cell cell in sheet.Cells_.Values)
			{
				if (!Hidden(sheet, cell))
					rowOf(cell.Row)[cell.Column] = cell;
			}
			foreach (int[] merge in sheet.Merges)
			{
				if (!rowOf(merge[0]).ContainsKey(merge[1]))
					rowOf(merge[0])[merge[1]] = new Cell(merge[0], merge[1]);
			}
			foreach (int row in sheet.RowHeights.Keys)
				rowOf(row);

			foreach (KeyValuePair<int, SortedDictionary<int, Cell>> row in cellsByRow)
			{
				w.WriteStartElement("", "Row", Ss);
				w.WriteAttributeString("ss", "Index", Ss, Num(row.Key));
				double height;
				if (sheet.RowHeights.TryGetValue(row.Key, out height))
				{
					w.WriteAttributeString("ss", "AutoFitHeight", Ss, "0");
					w.WriteAttributeString("ss", "Height", Ss, Num(height));
				}
				foreach (Cell cell in row.Value.Values)
				{
					w.WriteStartElement("", "Cell", Ss);
					w.WriteAttributeString("ss", "Index", Ss, Num(cell.Column));
					string xml = StyleContent(cell.Format);
					if (xml.Length > 0)
						w.WriteAttributeString("ss", "StyleID", Ss, styleIds[xml]);
					int[] merge = sheet.Merges.FirstOrDefault(m => m[0] == cell.Row && m[1] == cell.Column);
					if (merge != null && merge[3] > merge[1])
						w.WriteAttributeString("ss", "MergeAcross", Ss, Num(merge[3] - merge[1]));
					if (merge != null && merge[2] > merge[0])
						w.WriteAttributeString("ss", "MergeDown", Ss, Num(merge[2] - merge[0]));
					if (cell.Value != null)
					{
						w.WriteStartElement("", "Data", Ss);
						object value = cell.Value;
						if (value is DateTime)
						{
							w.WriteAttributeString("ss", "Type", Ss, "DateTime");
							w.WriteString(((DateTime)value).ToString("yyyy-MM-ddTHH:mm:ss.fff", CultureInfo.InvariantCulture));
						}
						else if (value is bool)
						{
							w.WriteAttributeString("ss", "Type", Ss, "Boolean");
							w.WriteString((bool)value ? "1" : "0");
						}
						else if (value is double || value is float || value is decimal || value is int || value is short || value is long || value is byte)
						{
							w.WriteAttributeString("ss", "Type", Ss, "Number");
							w.WriteString(Num(Convert.ToDouble(value)));
						}
						else
						{
							w.WriteAttributeString("ss", "Type", Ss, "String");
							w.WriteString(Convert.ToString(value, CultureInfo.InvariantCulture));
						}
						w.WriteEndElement();
					}
					w.WriteEndElement();
				}
				w.WriteEndElement();
			}
			w.WriteEndElement();

			// Print settings (margins in inches) and frozen panes.
			PageSetup page = sheet.PageSetup;
			w.WriteStartElement("WorksheetOptions", X);
			w.WriteStartElement("PageSetup", X);
			w.WriteStartElement("Layout", X);
			if (page.OrientationSet)
				w.WriteAttributeString("x", "Orientation", X, page.Orientation == XlPageOrientation.xlLandscape ? "Landscape" : "Portrait");
			if (page.CenterHorizontally)
				w.WriteAttributeString("x", "CenterHorizontal", X, "1");
			w.WriteEndElement();
			w.WriteStartElement("Header", X);
			w.WriteAttributeString("x", "Margin", X, Num(page.HeaderMargin / 72));
			w.WriteEndElement();
			w.WriteStartElement("Footer", X);
			w.WriteAttributeString("x", "Margin", X, Num(page.FooterMargin / 72));
			w.WriteEndElement();
			w.WriteStartElement("PageMargins", X);
			w.WriteAttributeString("x", "Bottom", X, Num(page.BottomMargin / 72));
			w.WriteAttributeString("x", "Left", X, Num(page.LeftMargin / 72));
			w.WriteAttributeString("x", "Right", X, Num(page.RightMargin / 72));
			w.WriteAttributeString("x", "Top", X, Num(page.TopMargin / 72));
			w.WriteEndElement();
			w.WriteEndElement();
			if (sheet.FreezePanes && (sheet.SplitRow > 0 || sheet.SplitColumn > 0))
			{
				w.WriteElementString("FreezePanes", X, "");
				w.WriteElementString("FrozenNoSplit", X, "");
				if (sheet.SplitRow > 0)
				{
					w.WriteElementString("SplitHorizontal", X, Num(sheet.SplitRow));
					w.WriteElementString("TopRowBottomPane", X, Num(sheet.SplitRow));
				}
				if (sheet.SplitColumn > 0)
				{
					w.WriteElementString("SplitVertical", X, Num(sheet.SplitColumn));
					w.WriteElementString("LeftColumnRightPane", X, Num(sheet.SplitColumn));
				}
				w.WriteElementString("ActivePane", X, sheet.SplitColumn == 0 ? "2" : sheet.SplitRow == 0 ? "1" : "0");
			}
			w.WriteEndElement();

			// Manual breaks, each given as the 0-based row that starts a new page.
			if (sheet.HPageBreaks.Rows.Count > 0)
			{
				w.WriteStartElement("PageBreaks", X);
				w.WriteStartElement("RowBreaks", X);
				foreach (int row in sheet.HPageBreaks.Rows)
				{
					w.WriteStartElement("RowBreak", X);
					w.WriteElementString("Row", X, Num(row - 1));
					w.WriteEndElement();
				}
				w.WriteEndElement();
				w.WriteEndElement();
			}
			w.WriteEndElement();
		}

		/// <summary>Whether a cell lies under a merge other than at its top-left corner.</summary>
		private static bool Hidden(Worksheet sheet, Cell cell)
		{
			return sheet.Merges.Any(m => m[0] <= cell.Row && cell.Row <= m[2] && m[1] <= cell.Column && cell.Column <= m[3] && (m[0] != cell.Row || m[1] != cell.Column));
		}

		/// <summary>The inner XML of a Style element for a format; empty for no format.</summary>
		private static string StyleContent(CellFormat f)
		{
			if (f.IsEmpty)
				return "";
			var sb = new StringBuilder();
			if (f.HorizontalAlignment != null || f.VerticalAlignment != null || f.WrapText != null)
			{
				sb.Append("<Alignment");
				if (f.HorizontalAlignment != null)
					sb.Append(Attr("Horizontal", AlignmentName(f.HorizontalAlignment.Value)));
				if (f.VerticalAlignment != null)
					sb.Append(Attr("Vertical", AlignmentName(f.VerticalAlignment.Value)));
				if (f.WrapText == true)
					sb.Append(Attr("WrapText", "1"));
				sb.Append("/>");
			}
			if (f.Borders.Count > 0)
			{
				sb.Append("<Borders>");
				foreach (KeyValuePair<XlBordersIndex, XlBorderWeight> border in f.Borders)
				{
					string position = border.Key.ToString().Substring("xlEdge".Length);
					// Every border is written as a solid line, and every weight except thick is
					// written as 1. A medium border, which Excel saves with weight 2, therefore
					// comes out thin here.
					sb.Append("<Border").Append(Attr("Position", position)).Append(Attr("LineStyle", "Continuous"))
						.Append(Attr("Weight", border.Value == XlBorderWeight.xlThick ? "3" : "1")).Append("/>");
				}
				sb.Append("</Borders>");
			}
			if (f.FontName != null || f.FontSize != null || f.Bold != null || f.Italic != null || f.Underline != null || f.FontColorIndex != null)
			{
				sb.Append("<Font");
				if (f.FontName != null)
					sb.Append(Attr("FontName", f.FontName));
				if (f.FontSize != null)
					sb.Append(Attr("Size", Num(f.FontSize.Value)));
				if (f.Bold == true)
					sb.Append(Attr("Bold", "1"));
				if (f.Italic == true)
					sb.Append(Attr("Italic", "1"));
				if (f.Underline == true)
					sb.Append(Attr("Underline", "Single"));
				if (Color(f.FontColorIndex) != null)
					sb.Append(Attr("Color", Color(f.FontColorIndex)));
				sb.Append("/>");
			}
			if (Color(f.FillColorIndex) != null)
				sb.Append("<Interior").Append(Attr("Color", Color(f.FillColorIndex))).Append(Attr("Pattern", "Solid")).Append("/>");
			if (f.NumberFormat != null)
				sb.Append("<NumberFormat").Append(Attr("Format", f.NumberFormat)).Append("/>");
			return sb.ToString();
		}

		private static string AlignmentName(int value)
		{
			// Only the five alignments below get their own name. Any other value, such as justify
			// or distributed, is written as General, whereas Excel keeps those alignments.
			switch ((Constants)value)
			{
				case Constants.xlLeft: return "Left";
				case Constants.xlRight: return "Right";
				case Constants.xlCenter: return "Center";
				case Constants.xlTop: return "Top";
				case Constants.xlBottom: return "Bottom";
				default: return "General";
			}
		}

		/// <summary>"#RRGGBB" for a palette index; null for none or automatic.</summary>
		private static string Color(int? index)
		{
			// Colors always come from Excel's default palette, whatever palette the workbook
			// holds. An index outside 1 to 56, or a null index, gives no color attribute at all,
			// so the cell keeps Excel's automatic color.
			return index >= 1 && index <= Palette.Length ? "#" + Palette[index.Value - 1] : null;
		}

		private static string Attr(string name, string value)
		{
			return " ss:" + name + "=\"" + System.Security.SecurityElement.Escape(value) + "\"";
		}

		private static string Num(double value)
		{
			return value.ToString("R", CultureInfo.InvariantCulture);
		}
	}
}
