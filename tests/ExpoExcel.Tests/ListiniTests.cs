/*
 * Each test writes a price-list file, made of a style block, sheet blocks and data lines, and runs
 * the program on it. It then reads the saved .xls or checks the error message and that no workbook
 * exists. The Styles constant is shared by both tests, so line numbers in expected messages count
 * from its first line.
 */
using System.Globalization;
using System.IO;
using System.Linq;
using static ExpoExcel.Tests.SpreadsheetFile;

namespace ExpoExcel.Tests
{
	/// <summary>The price-list export (@LISTINI=LISTINI files), from the program's start.</summary>
	public static class ListiniTests
	{
		private const string Styles = "@LISTINI=LISTINI\r\n@STILE_INI\r\n"
			+ "1{\r\nfont=Arial\r\ngrassetto=True\r\nfont-size=14\r\nbackground-color=3\r\nallineamento_oriz=centro\r\nunionecelle=01-03\r\nrow-size=30\r\n}\r\n"
			+ "2{\r\ndecimali=2\r\nborderdown=2\r\n}\r\n"
			+ "3{\r\ntesto_capo=1\r\ncorsivo=True\r\n}\r\n"
			+ "4{\r\nmargintop_print=2\r\norizalign_print=True\r\n}\r\n";

		public static void TestPriceListWritesStyledSheets()
		{
			string file = Path.Combine(AppRunner.NewFolder(), "listino.txt");
			// Style 6 merges three rows, so Tre righe spans rows 2–4 of the second sheet and Dopo
			// lands on row 5. @PAGE breaks the page before the next row. Lines between @ci|3 and
			// @cf form one cell. The second sheet, with an empty NOME, is expected as Hotel0.
			File.WriteAllText(file, Styles + "6{\r\nunionecelle=01-02-03\r\n}\r\n"
				+ "@FOGLIO_INI|4\r\nNOME=Prezzi\r\nORIENTAMENTO=ORIZZONTALE\r\nLARGHEZZA_COLONNA=01:30;02-03:12\r\n@FOGLIO_FIN\r\n"
				+ "@DATI\r\nListino 2024|1\r\nSingola|3\t80|2\t95|2\r\n@PAGE\r\n@ci|3\r\nRiga uno\r\nRiga due\r\n@cf\r\n"
				+ "@FOGLIO_INI\r\nNOME=\r\n@FOGLIO_FIN\r\n@DATI\r\nDoppia|3\t120|2\tsenza stile\r\nTre righe|6\r\nDopo|3\r\n");
			var messages = AppRunner.Run(60, file);
			Check(messages.Count == 0, "unexpected message: " + string.Join(" | ", messages));

			var book = new SpreadsheetFile(Path.ChangeExtension(file, ".xls"));
			var names = book.Document.Root.Elements(Ss + "Worksheet").Select(w => (string)w.Attribute(Ss + "Name")).ToList();
			// The file declares two sheets, yet three are expected, with Hotel0 first; only the
			// first two names are checked.
			Check(names.Count == 3 && names[0] == "Hotel0" && names[1] == "Prezzi", "sheets: " + string.Join(", ", names));
			Check(book.Value("Prezzi", 1, 1) == "Listino 2024" && (string)book.Cell("Prezzi", 1, 1).Attribute(Ss + "MergeAcross") == "2"
				&& book.Style("Prezzi", 1, 1, "Font", "FontName") == "Arial" && book.Style("Prezzi", 1, 1, "Font", "Size") == "14"
				&& book.Style("Prezzi", 1, 1, "Font", "Bold") == "1" && book.Style("Prezzi", 1, 1, "Interior", "Color") == "#FF0000"
				&& book.Style("Prezzi", 1, 1, "Alignment", "Horizontal") == "Center", "title cell");
			var table = book.Sheet("Prezzi").Element(Ss + "Table");
			Check((string)table.Elements(Ss + "Row").First().Attribute(Ss + "Height") == "30", "title row height");
			// Column 1 is given 30 and columns 2–3 are given 12, which read back as 161.25 and
			// 66.75.
			Check(table.Elements(Ss + "Column").Select(c => (string)c.Attribute(Ss + "Width")).SequenceEqual(new[] { "161.25", "66.75", "66.75" }), "column widths");
			bool italian = CultureInfo.CurrentUICulture.LCID == 1040;
			string priceStyle = (string)book.Cell("Prezzi", 2, 2).Attribute(Ss + "StyleID");
			// The border sits one level deeper, under Borders, than the Style helper reads, so the
			// cell's style is looked up directly.
			var border = book.Document.Descendants(Ss + "Style").Single(s => (string)s.Attribute(Ss + "ID") == priceStyle).Descendants(Ss + "Border").Single();
			Check(book.Value("Prezzi", 2, 2) == "80" && book.Style("Prezzi", 2, 2, "NumberFormat", "Format") == (italian ? "€ #.##0,00" : "€ #,##0.00")
				&& (string)border.Attribute(Ss + "Position") == "Bottom" && (string)border.Attribute(Ss + "Weight") == "3", "price cell");
			// Every line of the @ci block, the last included, ends with a newline.
			Check(book.Value("Prezzi", 3, 1) == "Riga uno\nRiga due\n", "multi-line cell: " + book.Value("Prezzi", 3, 1));
			Check(book.Style("Prezzi", 3, 1, "Alignment", "WrapText") == "1" && book.Style("Prezzi", 3, 1, "Font", "Italic") == "1", "multi-line cell style");
			var options = book.Sheet("Prezzi").Element(X + "WorksheetOptions").Element(X + "PageSetup");
			Check((string)options.Element(X + "Layout").Attribute(X + "Orientation") == "Landscape" && (string)options.Element(X + "Layout").Attribute(X + "CenterHorizontal") == "1"
				&& ((string)options.Element(X + "PageMargins").Attribute(X + "Top")).StartsWith("0.787"), "page setup");
			// SequenceEqual allows exactly one break, stored as row 2, the row before the break.
			Check(book.Sheet("Prezzi").Descendants(X + "RowBreak").Select(b => (string)b.Element(X + "Row")).SequenceEqual(new[] { "2" }), "page break before row 3");
			Check(book.Value("Hotel0", 1, 2) == "120" && book.Value("Hotel0", 1, 3) == "senza stile", "second sheet");
			Check(book.Value("Hotel0", 2, 1) == "Tre righe" && (string)book.Cell("Hotel0", 2, 1).Attribute(Ss + "MergeDown") == "2"
				&& book.Value("Hotel0", 5, 1) == "Dopo", "three merged rows");
		}

		public static void TestPriceListUndefinedStyleShowsListiniMessage()
		{
			string file = Path.Combine(AppRunner.NewFolder(), "listino.txt");
			// Style 7 is not defined in Styles.
			File.WriteAllText(file, Styles + "@FOGLIO_INI\r\nNOME=Prezzi\r\n@FOGLIO_FIN\r\n@DATI\r\nListino 2024|1\r\nSingola|7\r\n");
			var messages = AppRunner.Run(60, file);
			Check(messages.Count == 1 && messages[0].StartsWith("Listini\r\nTipo: Dati\r\nNrRiga Excel: 2|NrRiga file: 29\r\nRiga: Singola|7\r\n"),
				"messages: " + string.Join(" | ", messages));
			Check(!File.Exists(Path.ChangeExtension(file, ".xls")), "no workbook is saved");
		}
	}
}
