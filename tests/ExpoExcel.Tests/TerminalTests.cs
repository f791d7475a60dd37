/*
 * Two tests run the app on a generated terminal file and check the clipboard, with terminal.ini's
 * presence choosing the route. Without the ini the clipboard holds the header plus the file's
 * lines; with it, the clipboard holds an @FILE reference and the zip holds that text. Each test
 * leaves terminal.ini absent.
 */
using System.IO;
using System.IO.Compression;
using System.Windows.Forms;
using static ExpoExcel.Tests.SpreadsheetFile;

namespace ExpoExcel.Tests
{
	/// <summary>
	/// An @AVES=LOCALE file goes to the terminal client through the clipboard, as text
	/// or, with terminal.ini's paths, as a zip. The clipboard is read in this process, which still
	/// owns it.
	/// </summary>
	public static class TerminalTests
	{
		private const string Header = "@OBRETOR=LOCALE\r\n@OBRETOR=EXPOEX\r\n@VERSIONE=";

		private static string TerminalIni
		{
			get { return Path.Combine(Path.GetDirectoryName(AppRunner.ExePath), "terminal.ini"); }
		}

		private static string WriteTerminalFile(string folder)
		{
			string file = Path.Combine(folder, "term.txt");
			File.WriteAllText(file, "@AVES=LOCALE\r\nRIGA UNO\r\nRIGA DUE\r\n");
			return file;
		}

		public static void TestTerminalFileWithoutPathsGoesToClipboardAsText()
		{
			// Deleting first forces the text route even if an earlier run left an ini behind.
			File.Delete(TerminalIni);
			var messages = AppRunner.Run(60, WriteTerminalFile(AppRunner.NewFolder()));
			string text = Clipboard.GetText();
			Check(messages.Count == 0, "unexpected message: " + string.Join(" | ", messages));
			Check(text.StartsWith(Header) && text.EndsWith("\r\nRIGA UNO\r\nRIGA DUE\r\n"), "clipboard: " + text);
		}

		public static void TestTerminalFileWithPathsGoesAsZip()
		{
			string folder = AppRunner.NewFolder();
			string zipFolder = Directory.CreateDirectory(Path.Combine(folder, "cartella zip")).FullName;
			// PathFileRemoto keeps its trailing backslash, so the expected reference is
			// R:\remoto\term.zip, named after term.txt.
			File.WriteAllText(TerminalIni, "[PATH]\r\nPathFile=" + zipFolder + "\r\nPathFileRemoto=R:\\remoto\\\r\n");
			try
			{
				var messages = AppRunner.Run(90, WriteTerminalFile(folder));
				Check(messages.Count == 0, "unexpected message: " + string.Join(" | ", messages));
				Check(Clipboard.GetText() == @"@FILE=R:\remoto\term.zip", "clipboard: " + Clipboard.GetText());
				using (var zip = ZipFile.OpenRead(Path.Combine(zipFolder, "term.zip")))
				using (var reader = new StreamReader(zip.Entries[0].Open()))
				{
					string text = reader.ReadToEnd();
					Check(text.StartsWith(Header) && text.Contains("\r\nRIGA UNO\r\nRIGA DUE\r\n"), "zip: " + text);
				}
			}
			finally
			{
				// Runs even when a check throws, so the ini never reaches the text test.
				File.Delete(TerminalIni);
			}
		}
	}
}
