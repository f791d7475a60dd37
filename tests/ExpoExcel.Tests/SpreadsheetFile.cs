using System;
using System.Linq;
using System.Xml.Linq;

namespace ExpoExcel.Tests
{
	/// <summary>
	/// Reads a workbook saved as an "XML Spreadsheet 2003" document: cells by sheet, row and
	/// column (1-based, ss:Index honoured) and the style each cell uses.
	/// </summary>
	public class SpreadsheetFile
	{
		public static readonly XNamespace Ss = "urn:schemas-microsoft-com:office:spreadsheet";
		public static readonly XNamespace X = "urn:schemas-microsoft-com:office:excel";
		public readonly XDocument Document;

		public SpreadsheetFile(string path)
		{
			Document = XDocument.Load(path);
		}

		public XElement Sheet(string name)
		{
			return Document.Root.Elements(Ss + "Worksheet").Single(w => (string)w.Attribute(Ss + "Name") == name);
		}

		/// <summary>The cell element, or null when the file holds none there.</summary>
		public XElement Cell(string sheet, int row, int column)
		{
			XElement found = null;
			int r = 0;
			foreach (XElement rowElement in Sheet(sheet).Element(Ss + "Table").Elements(Ss + "Row"))
			{
				r = (int?)rowElement.Attribute(Ss + "Index") ?? r + 1;
				int c = 0;
				foreach (XElement cell in rowElement.Elements(Ss + "Cell"))
				{
					c = (int?)cell.Attribute(Ss + "Index") ?? c + 1;
					if (r == row && c == column)
						found = cell;
				}
			}
			return found;
		}

		public string Value(string sheet, int row, int column)
		{
			XElement cell = Cell(sheet, row, column);
			return cell == null ? null : (string)cell.Element(Ss + "Data");
		}

		/// <summary>An attribute of the cell's style, e.g. Style(..., "Font", "Bold").</summary>
		public string Style(string sheet, int row, int column, string element, string attribute)
		{
			string id = (string)Cell(sheet, row, column).Attribute(Ss + "StyleID");
			XElement style = Document.Root.Element(Ss + "Styles").Elements(Ss + "Style").Single(s => (string)s.Attribute(Ss + "ID") == id);
			XElement part = style.Element(Ss + element);
			return part == null ? null : (string)part.Attribute(Ss + attribute);
		}

		public static void Check(bool condition, string message)
		{
			if (!condition)
				throw new Exception(message);
		}
	}
}
