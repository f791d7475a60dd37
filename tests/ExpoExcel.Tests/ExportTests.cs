/*
 * Each test writes an input file into a new empty folder and runs the program on it through
 * AppRunner, as if the file were its only command-line argument. It then checks the message box
 * texts that come back and, for a successful export, reads the .xls saved beside the input with
 * SpreadsheetFile. Expected number and date formats depend on whether the UI culture's LCID is
 * 1040 (Italian).
 */
using System.Globalization;
using System.IO;
using System.Linq;
using static ExpoExcel.Tests.SpreadsheetFile;

namespace ExpoExcel.Tests
{
	/// <summary>The data-file export and its error paths, from the program's start.</summary>
	public static class ExportTests
	{
		public static void TestDataFileExportWritesWorkbookBesideIt()
		{
			string file = Path.Combine(AppRunner.NewFolder(), "dati.txt");
			// The first line does not become a sheet row: row 1 holds Codice/Prezzo/Data. The next
			// three lines land on rows 2, 3 and 4. The <%%...%%> prefixes are row commands that
			// must be applied and stripped from the cell text.
			File.WriteAllText(file, "A\t9\tD\tZ\r\nCodice\tPrezzo\tData\r\n<%%ROW?F_BOLD=1%%>001\t12\t01/02/2024\r\n002\t7\t15/03/2024\r\n<%%HEADER?LCK=1%%>003\t5\tint=SERKEY\r\n");
			var messages = AppRunner.Run(60, file);
			// An empty list means no message box was shown during the run.
			Check(messages.Count == 0, "unexpected message: " + string.Join(" | ", messages));

			bool italian = CultureInfo.CurrentUICulture.LCID == 1040;
			var book = new SpreadsheetFile(Path.ChangeExtension(file, ".xls"));
			Check(book.Value("OBRETOR", 1, 1) == "Codice" && book.Value("OBRETOR", 1, 3) == "Data", "caption row");
			// The caption style is checked on column 2, the numeric column, which still gets text
			// format "@".
			Check(book.Style("OBRETOR", 1, 2, "Interior", "Color") == "#FF0000" && book.Style("OBRETOR", 1, 2, "Font", "Color") == "#FFFFFF"
				&& book.Style("OBRETOR", 1, 2, "Font", "Bold") == "1" && book.Style("OBRETOR", 1, 2, "NumberFormat", "Format") == "@", "caption style");
			Check(book.Sheet("OBRETOR").Descendants(X + "FreezePanes").Any(), "caption row frozen");
			Check(book.Value("OBRETOR", 2, 1) == "001" && book.Style("OBRETOR", 2, 1, "Font", "Bold") == "1", "row command applied and removed");
			Check(book.Value("OBRETOR", 3, 2) == "7" && book.Style("OBRETOR", 3, 2, "Alignment", "Horizontal") == "Right"
				&& book.Style("OBRETOR", 3, 2, "NumberFormat", "Format") == (italian ? "#.##0,00" : "#,##0.00"), "numeric column");
			Check(book.Style("OBRETOR", 3, 3, "NumberFormat", "Format") == (italian ? "gg/mm/aaaa" : "dd/mm/yyyy"), "date column");
			// Single() requires exactly one freeze, placed at row 4 where the HEADER command sits,
			// which also covers the caption-row freeze checked above.
			Check((string)book.Sheet("OBRETOR").Descendants(X + "SplitHorizontal").Single() == "4", "header command freezes its own row");
			// The int=SERKEY field shows only SERKEY, and its row gets the same red fill as the
			// caption.
			Check(book.Value("OBRETOR", 4, 3) == "SERKEY" && book.Style("OBRETOR", 4, 1, "Interior", "Color") == "#FF0000", "SERKEY row after a number");
		}

		public static void TestMissingFileShowsInvalidPathMessage()
		{
			// This variant also closes every other visible form except MainHiddenForm once a
			// message has been captured.
			var messages = AppRunner.RunClosingProgressWindow(30, Path.Combine(AppRunner.NewFolder(), "assente.txt"));
			// The whole text must match exactly, and only one box may appear.
			Check(messages.Count == 1 && messages[0] == "Il percorso del file specificato non è valido o il file non esiste", "messages: " + string.Join(" | ", messages));
		}

		public static void TestEmptyFileShowsAccessWarning()
		{
			string file = Path.Combine(AppRunner.NewFolder(), "vuoto.txt");
			File.WriteAllText(file, "");
			var messages = AppRunner.Run(30, file);
			// Only a substring is required, so any other text around it is allowed.
			Check(messages.Count == 1 && messages[0].Contains("- Impossibile accedere al file di esportazione"), "messages: " + string.Join(" | ", messages));
		}
	}
}
