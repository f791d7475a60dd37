using System;
using System.IO;
using System.Linq;
using System.Windows.Forms;
using OpenOffice;
using static ExpoExcel.Tests.SpreadsheetFile;

namespace ExpoExcel.Tests
{
	/// <summary>The OpenOffice Calc fallback where Excel is not installed, from the program's start.</summary>
	public static class OpenOfficeTests
	{
		// Under this variable the Excel stand-in's Application throws a COMException, as without Excel.
		private const string ExcelMissingVariable = "EXCEL_STANDIN_MISSING";

		public static void TestWithoutExcelTheLinesGoToACalcDocumentWithStyledHeader()
		{
			string folder = AppRunner.NewFolder();
			string file = Path.Combine(folder, "dati.txt");
			File.WriteAllText(file, "A\t9\tZ\r\nCodice\tPrezzo\r\n001\t12\r\n");
			// The document closes with the program, so it is taken while the program runs; its cells stay readable.
			SpreadsheetDocument document = null;
			var timer = new Timer { Interval = 100 };
			timer.Tick += (s, e) => document = document ?? Application.OpenForms.OfType<SpreadsheetDocument>().FirstOrDefault();
			timer.Start();
			Environment.SetEnvironmentVariable(ExcelMissingVariable, "1");
			try
			{
				var messages = AppRunner.Run(60, file);
				Check(messages.Count == 0, "unexpected message: " + string.Join(" | ", messages));
			}
			finally
			{
				timer.Dispose();
				Environment.SetEnvironmentVariable(ExcelMissingVariable, null);
			}

			Check(document != null, "no Calc document opened");
			Sheet sheet = document.getSheets().getByIndex(0);
			Func<int, int, Cell> cell = (column, row) => sheet.getCellByPosition(column, row);
			Check(cell(0, 0).String == "Codice" && cell(1, 0).String == "Prezzo" && cell(0, 1).String == "001" && cell(1, 1).String == "12"
				&& cell(0, 2).String == "" && cell(2, 0).String == "", "cells hold the file's lines from the second on");
			Check(new[] { cell(0, 0), cell(1, 0) }.All(c => c.CellBackColor == 16711680 && c.CharHeight == 11 && c.CharWeight == 200), "header style");
			Check(cell(0, 1).CellBackColor == -1 && cell(0, 1).CharHeight == 10 && cell(2, 0).CellBackColor == -1, "only the header row's filled cells styled");
			Check(Directory.GetFiles(folder).Single() == file, "a workbook was saved");
		}
	}
}
