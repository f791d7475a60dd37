using System;
using System.IO;
using System.Runtime.CompilerServices;
using System.Threading;
using System.Windows.Forms;
using Obretor.Net.Tools.SDK.Core;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using Constants = Microsoft.Office.Interop.Excel.Constants;

namespace ExpoExcel
{
    public partial class MainHiddenForm : Form
    {
        /// <summary>
        /// Optimisation and inlining are switched off for this method, so it keeps its own stack
        /// frame and its steps run exactly as written.
        /// </summary>
        [MethodImpl(MethodImplOptions.NoOptimization | MethodImplOptions.NoInlining)]
        private bool ExportWorker_ExportWithExcel(ref ApplicationParametersInfo appParams, Microsoft.Office.Interop.Excel.Application ExcelApp, bool FlagControllaSERKEY, ReportExportWorkerProgress progressDelegate)
        {
            // exported keeps its default false until the save has succeeded, and it is the value
            // handed back at the end.
            bool exported = default;
            // Non-empty lines found by the counting pass. It is the divisor of the parse-pass
            // percentage, so for a file whose lines are all empty it stays 0 and that division
            // throws, which ends in the catch.
            long totalNumberOfLines = 0L;
            // Non-empty lines seen so far in the parse pass. It skips empty lines the same way
            // totalNumberOfLines does, so the percentage reaches 100 on the last non-empty line.
            long numeroRigaImport = 0L;
            // Number of columns named in the type line, capped at maxNumberOfColumns. It is the
            // width passed to ApplyCommandOnRow and used for the SERKEY highlight and AutoFit
            // ranges, and it can differ from the caption count used for row 1.
            long numeroColonne = 0L;
            // Lines read since the last extra progress call in the parse pass.
            int counterIncrAvvClbk = 0;
            // type, decimalPositions and columnsDescription are indexed from 1 to match sheet
            // columns, so slot 0 is never used. In type, 1 marks a numeric column, 2 text and 4 a
            // date, and OpenText reads these as Excel's XlColumnDataType values for general, text
            // and day-month-year columns.
            var type = new object[1000];
            // A slot here is set only for numeric columns. For every other column it stays null
            // and is never read, because formats are chosen by decimals only where type is 1.
            var decimalPositions = new object[1000];
            var columnsDescription = new object[1000];
            // Stays null when the type line is never read, as with an empty file, and the format
            // loop further down is then skipped.
            string[] tipiCampi = null;
            int maxNumberOfColumns;
            try
            {
                // Stage 1 of 3 of the progress text. Each stage sends a title and message pair,
                // then a call with two nulls, then a short pause.
                progressDelegate("Generazione foglio Excel (1/3)", "Preparazione all'elaborazione dei dati in corso...");
                progressDelegate(null, null);
                Thread.Sleep(50);
                // This is cleared through the ref parameter, so the caller's copy is empty after
                // this call whatever happens later.
                appParams.contenutoFile = "";

                // The installed-language id is stored in appParams, and the format loop below
                // reads it to choose the decimal and grouping separators and the date format
                // string.
                appParams.excelLanguageId = ExcelApp.LanguageSettings.LanguageID[Microsoft.Office.Core.MsoAppLanguageID.msoLanguageIDInstall];
                // ExcelApp.Version is parsed as a System.Version, such as "11.0" or "16.0". A
                // string that Version cannot parse throws and ends in the catch. "11.0" compares
                // below 11.5 and gets the 256 limit, and "16.0" gets 1048576.
                var excelVersionObj = new Version(ExcelApp.Version);

                // Versions up to 11.5 get a 256 limit and later ones get 1048576. The value is
                // only used to cap the column lists taken from the header lines.
                if (excelVersionObj.CompareTo(new Version(11, 5)) <= 0)
                {
                    maxNumberOfColumns = 256;
                }
                else
                {
                    maxNumberOfColumns = 1048576;
                }

                // This is set on the Excel application, not on a workbook, and it is not restored
                // here, so it stays in effect for that instance afterwards.
                ExcelApp.SheetsInNewWorkbook = 1;
                // Starting at 1 leaves slot 0 untouched, which matches the 1-based column
                // numbering of these arrays.
                var index = 1;

                // Every column slot from 1 to 999 starts as text (2). Any column the type line
                // does not describe is therefore imported as text, and this keeps codes with
                // leading zeros intact.
                do
                {
                    type[index] = 2;
                    checked
                    {
                        index += 1;
                    }
                }
                while (index <= 999);

                // Counts every line of the parse pass, empty ones included, unlike
                // numeroRigaImport. After the loop it is turned into the last sheet row.
                long numOfRows = 0L;
                // The temporary file sits beside the source with .tmp appended. For example,
                // "list.txt" is written as "list.txt.tmp" and later renamed back to "list.txt".
                var fileName1 = appParams.nomefile + ".tmp";
                // FreeFile is asked for a number before files 1 and 2 are opened. The reading
                // loops below test EOF(1) and close file 1 while they read through this number, so
                // they rely on this number being 1.
                var nFileNum2RemoveCR = RuntimeHelpers.GetObjectValue(FileSystem.FreeFile());
                // Both mapping loops index Utils.f_winpc by character code, and this single call
                // prepares the table for both passes.
                Utils.InitializeWinpc();
                // The source is read as file 1 and the converted copy is written as file 2. These
                // fixed numbers are the ones that the EOF, LineInput and PrintLine calls of this
                // pass use.
                FileSystem.FileOpen(1, appParams.nomefile, OpenMode.Input);
                FileSystem.FileOpen(2, fileName1, OpenMode.Output);

                // The whole source file is rewritten to a .tmp file and then renamed over the
                // original. Every later pass, and OpenText itself, sees the converted text.
                while (!FileSystem.EOF(1))
                {
                    // LineInput returns the line without its terminator, and PrintLine below adds
                    // its own, so every line of the rewritten file ends the same way.
                    var linea2RemoveCR = FileSystem.LineInput(1);
                    {
                        // Each replacement swaps exactly one character for one character, so the
                        // line length never changes and this bound, taken once, stays correct for
                        // the whole loop.
                        var loopTo1 = Strings.Len(linea2RemoveCR);

                        // i is 1-based because Mid and MidStmtStr count positions from 1.
                        for (var i = 1; i <= loopTo1; i = checked(i + 1))
                        {
                            // Characters above 0x7F are replaced with the character that the
                            // Utils.f_winpc table maps them to. This is done in place, one
                            // character at a time. Utils.InitializeWinpc must run before this
                            // loop.
                            if (Strings.Asc(Strings.Mid(linea2RemoveCR, i, 1)) > 0x7F)
                                StringType.MidStmtStr(ref linea2RemoveCR, i, 1, Conversions.ToString(Strings.Chr((int)Utils.f_winpc[Strings.Asc(Strings.Mid(linea2RemoveCR, i, 1))])));
                        }
                    }

                    // A line ending in a tab plus underscore has that marker removed before it is
                    // written. This keeps the marker out of the imported cells.
                    if (linea2RemoveCR.EndsWith("\t_")) {
                            // The string TrimEnd extension repeats until the ending is gone and
                            // ignores case. For example, "a\tb\t_\t_" becomes "a\tb".
                            linea2RemoveCR = linea2RemoveCR.TrimEnd("\t_", StringComparison.CurrentCultureIgnoreCase);
                        }
                    
                    // Every line is written back, empty ones included, so the counting and parse
                    // passes still see the same line layout as the source.
                    FileSystem.PrintLine(2, linea2RemoveCR);
                }

                // Both files are closed before the delete and the rename, so the rename works on a
                // complete copy that no file number still holds.
                FileSystem.FileClose(1);
                FileSystem.FileClose(2);

                // The original is deleted first so that the rename of the .tmp file cannot collide
                // with an existing file.
                if (FileSystem.Dir(appParams.nomefile) != "")
                {
                    // Dir returns "" when no file matches, so Kill only runs while the original
                    // still exists.
                    FileSystem.Kill(appParams.nomefile);
                }

                // From here on, the path in appParams.nomefile holds the converted text. That path
                // is reopened twice more and finally passed to OpenText.
                FileSystem.Rename(fileName1, appParams.nomefile);
                // Second open of the file, used for the counting pass only.
                FileSystem.FileOpen(Conversions.ToInteger(nFileNum2RemoveCR), appParams.nomefile, OpenMode.Input);

                //First do a pass to know how many rows must be imported
                while (!FileSystem.EOF(1))
                {
                    // Lines are read through nFileNum2RemoveCR, which Conversions.ToInteger turns
                    // back into a file number.
                    var lineToCheck = FileSystem.LineInput(Conversions.ToInteger(nFileNum2RemoveCR));

                    // Empty lines are skipped. For example, a file of 10 lines with 2 blank ones
                    // gives totalNumberOfLines = 8.
                    if (lineToCheck != "")
                    {
                        totalNumberOfLines = checked(totalNumberOfLines + 1L);
                    }
                }

                // A file opened for Input is read forward only, so the file is closed and opened
                // again to restart at its first line for the parse pass.
                FileSystem.FileClose(1);
                // startRow counts the header lines actually read, so it ends as 0, 1 or 2. It is
                // later passed to OpenText as the first line to import, and it is also subtracted
                // from numOfRows.
                var startRow = checked((short)0);
                // Third open of the file, for the parse pass, again from the first line.
                FileSystem.FileOpen(Conversions.ToInteger(nFileNum2RemoveCR), appParams.nomefile, OpenMode.Input);

                // header stays null until the second line is read, and the caption loop further
                // down reads its Length.
                string[] header = null;

                // A 500 ms pause and the two progress calls separate the counting pass from the
                // parse pass. The message text is cleared with string.Empty.
                Thread.Sleep(500);
                progressDelegate(null, string.Empty);
                progressDelegate(null, null);
                Thread.Sleep(50);

                // In the parse pass every line is mapped again, counted and reported, but only the
                // first two lines are split into column data.
                while (!FileSystem.EOF(1))
                {
                    // The line goes through the same f_winpc mapping as in the conversion pass, so
                    // the header lines are examined in the form that mapping produces.
                    var linea2RemoveCR = FileSystem.LineInput(Conversions.ToInteger(nFileNum2RemoveCR));

                    {
                        var loopTo2 = Strings.Len(linea2RemoveCR);

                        for (var i = 1; i <= loopTo2; i = checked(i + 1))
                        {
                            {
                                if (Strings.Asc(Strings.Mid(linea2RemoveCR, i, 1)) > 0x7F)
                                    StringType.MidStmtStr(ref linea2RemoveCR, i, 1, Conversions.ToString(Strings.Chr((int)Utils.f_winpc[Strings.Asc(Strings.Mid(linea2RemoveCR, i, 1))])));
                            }
                        }
                    }

                    // The binary comparison with "" mirrors the counting pass. Example: with 8
                    // non-empty lines, the fourth one reports 4 * 100 / 8 = 50%.
                    if (Operators.CompareString(linea2RemoveCR, "", false) != 0)
                    {
                        numeroRigaImport = checked(numeroRigaImport + 1L);
                    }

                    // Integer division gives a whole percentage. Example: 37 of 200 lines gives
                    // 3700 / 200 = 18%.
                    progressDelegate(@"Generazione foglio Excel (2/3)", string.Format(@"Esportazione dati in corso... ({0}%)", (checked(numeroRigaImport * 100L) / totalNumberOfLines).ToString()));

                    // The numOfRows test below counts empty lines too, so a blank first line is
                    // still taken as the type line.
                    numOfRows = checked(numOfRows + 1L);

                    // Only the first two lines are parsed. Line 1 holds the column types and line
                    // 2 holds the captions. Later lines are only counted here and are left for
                    // OpenText to load.
                    if (numOfRows <= 2 && numOfRows >= 1)
                    {
                        switch (checked(numOfRows - 1L))
                        {
                            case 0:
                            {
                                // startRow becomes 1 once the type line has been read.
                                startRow = checked((short)(startRow + 1));
                                // columnCode collects the characters of the current code.
                                // AddObject concatenates the boxed string with each new character.
                                var columnCode = RuntimeHelpers.GetObjectValue("");
                                // ArrCounter is the sheet column that the code just closed belongs
                                // to. It is advanced at each tab, so the first code fills slot 1.
                                var ArrCounter = 0;
                                // The first code always starts at position 1 of the line.
                                columnsDescription[1] = 1;
                                var loopTo3 = Strings.Len(linea2RemoveCR);

                                for (var i = 1; i <= loopTo3; i = checked(i + 1))
                                {
                                    // Any character other than a tab is added to the current code,
                                    // and a tab closes it.
                                    if (Operators.CompareString(Strings.Mid(linea2RemoveCR, i, 1), "\t", false) != 0)
                                    {
                                        columnCode = Operators.AddObject(columnCode, Strings.Mid(linea2RemoveCR, i, 1));
                                    }
                                    else
                                    {
                                        // ArrCounter only advances when a tab is reached, so a
                                        // column code counts only if a tab follows it. Only the
                                        // first character of each code decides the column's type.
                                        ArrCounter = checked(ArrCounter + 1);
                                        // Two tabs in a row give an empty code, for which Mid
                                        // returns "". No branch matches that, so the column keeps
                                        // the text type set at the start. A code such as "9XY" is
                                        // judged by its "9" alone.
                                        var formatType = Strings.Mid(Conversions.ToString(columnCode), 1, 1);

                                        // Codes are compared exactly, so a lowercase "a" or "d"
                                        // matches nothing and the column stays text.
                                        if (Operators.CompareString(formatType, "A", false) == 0)
                                        {
                                            type[ArrCounter] = 2;
                                        }
                                        else if (Operators.CompareString(formatType, "9", false) == 0)
                                        {
                                            // A '9' code and a '2' code both end with type 1 and 2
                                            // decimals, so they produce the same number format
                                            // later.
                                            type[ArrCounter] = 1;
                                            // A '9' code means a numeric column shown with 2
                                            // decimals.
                                            decimalPositions[ArrCounter] = 2;
                                        }
                                        else if (Operators.CompareString(formatType, "0", false) == 0 || Operators.CompareString(formatType, "1", false) == 0 || Operators.CompareString(formatType, "2", false) == 0 || Operators.CompareString(formatType, "3", false) == 0 || Operators.CompareString(formatType, "4", false) == 0 || Operators.CompareString(formatType, "5", false) == 0 || Operators.CompareString(formatType, "6", false) == 0 || Operators.CompareString(formatType, "7", false) == 0)
                                        {
                                            // Conversion.Val returns a Double, for example 3.0 for
                                            // a "3" code. The later comparisons with the integers
                                            // 0 to 7 match it by value.
                                            type[ArrCounter] = 1;
                                            // A digit code from 0 to 7 means a numeric column. The
                                            // digit's value becomes decimalPositions, which later
                                            // picks the number format.
                                            decimalPositions[ArrCounter] = Conversion.Val(Strings.Mid(Conversions.ToString(columnCode), 1, 1));
                                        }
                                        else if (Operators.CompareString(formatType, "D", false) == 0)
                                        {
                                            // Type 4 makes OpenText read the column as a date, and
                                            // the format loop later gives the column a dd/mm/yyyy
                                            // style display format.
                                            type[ArrCounter] = 4;
                                        }
                                        else if (Operators.CompareString(formatType, "Z", false) == 0)
                                        {
                                            // A 'Z' code ends the type line. ArrCounter is
                                            // stepped back, so the 'Z' itself does not count as a
                                            // column.
                                            ArrCounter = checked(ArrCounter - 1);

                                            // This break leaves the character loop, not the switch
                                            // case, so the text after the 'Z' code and the
                                            // column-start record below are both skipped.
                                            break;
                                        }

                                        // columnsDescription records the 1-based position just
                                        // after each tab, which is where the next column's code
                                        // starts.
                                        columnsDescription[ArrCounter + 1] = checked(i + 1);
                                        // The code is reset after each tab so that the next column
                                        // starts empty.
                                        columnCode = "";
                                    }
                                }

                                // The column count is taken again, from the text before the first
                                // 'Z', matched case-insensitively. Example: "A\t2\tD\tZ" gives
                                // {"A","2","D"}, so numeroColonne is 3.
                                int tempIndex = linea2RemoveCR.IndexOf("Z", StringComparison.CurrentCultureIgnoreCase);
                                // charZ is the part of the line used for the column count. The
                                // search above also stops at a lowercase 'z' or at a 'Z' inside a
                                // code, while the type loop reacts only to a code that starts with
                                // 'Z'.
                                string charZ;
                                if (tempIndex >= 0)
                                {
                                    charZ = linea2RemoveCR.Substring(0, tempIndex);
                                }
                                else
                                {
                                    // With no 'Z' at all, the whole line is used, so every field
                                    // counts as a column, including a last field with no tab after
                                    // it.
                                    charZ = linea2RemoveCR;
                                }

                                // Trim also removes tabs and spaces at the start, and TrimEnd
                                // drops trailing tabs, so "A\t9\t" and "A\t9" both give {"A","9"}.
                                // Without a tab after "9", the type loop never closes that code,
                                // so column 2 keeps the text type even though it is counted here.
                                tipiCampi = charZ.Trim().TrimEnd('\t').Split('\t');

                                // The type list and the caption list are each cut against the
                                // sheet's column limit. A warning is logged once, for the type
                                // line only.
                                if (tipiCampi.Length > maxNumberOfColumns)
                                {
                                    // SubArray keeps the first maxNumberOfColumns entries, so the
                                    // columns after them are never formatted.
                                    tipiCampi = tipiCampi.SubArray(maxNumberOfColumns);

                                    ExportWorker_ReportLogProgress($"La versione di Microsoft Excel installata supporta massimo {maxNumberOfColumns} colonne, pertanto le eccedenti verranno ignorate.", ExportWorkerProgressInfo.LogTypes.AlertLog);
                                }

                                // numeroColonne is fixed here and not changed again, so later rows
                                // cannot widen the formatted area.
                                numeroColonne = tipiCampi.Length;

                                break;
                            }

                            case 1:
                            {
                                // startRow reaches 2 after the caption line, which is its final
                                // value for any file of two or more lines.
                                startRow = checked((short)(startRow + 1));
                                // Captions are split on tabs with no trimming. An empty field
                                // still takes a column slot, so captions stay aligned with sheet
                                // columns.
                                header = Strings.Split(linea2RemoveCR, "\t");

                                // Captions past the limit are dropped without a log entry, unlike
                                // the type line.
                                if (header.Length > maxNumberOfColumns)
                                {
                                    header = header.SubArray(maxNumberOfColumns);
                                }

                                break;
                            }
                        }
                    }

                    // The counter runs from 0 to 100 and then resets, so the extra progress call
                    // and 50 ms pause happen once every 101 lines.
                    if (counterIncrAvvClbk == 100)
                    {
                        counterIncrAvvClbk = 0;
                        progressDelegate(null, null);
                        Thread.Sleep(50);
                    }
                    else
                    {
                        counterIncrAvvClbk = checked(counterIncrAvvClbk + 1);
                    }
                }

                progressDelegate(@"Generazione foglio Excel (3/3)", "Elaborazione dati completata");
                progressDelegate(null, null);
                Thread.Sleep(50);
                // numOfRows counted every line read, including empty ones. Subtracting the two
                // header lines and adding one gives the last sheet row. Example: 12 lines in the
                // file gives 12 - 2 + 1 = 11, which is the caption row plus 10 data rows.
                numOfRows = checked(numOfRows - startRow + 1L);
                // The file is closed here, before OpenText opens the same path.
                FileSystem.FileClose(Conversions.ToInteger(nFileNum2RemoveCR));

                // A zero here returns true with only a log entry, and no workbook is opened.
                if (numOfRows == 0L)
                {
                    MyApp.Logs.AppendInfo("Nessun record da processare");
                    return true;
                }

                // startRow is 2 after both header lines were read, so the column-type
                // line is never imported, and the caption line becomes sheet row 1.
                ExcelApp.Workbooks.OpenText(appParams.nomefile, Microsoft.Office.Interop.Excel.XlPlatform.xlWindows, startRow, Microsoft.Office.Interop.Excel.XlTextParsingType.xlDelimited, Microsoft.Office.Interop.Excel.XlTextQualifier.xlTextQualifierDoubleQuote,
                    false, true, false, false, false, false, Type.Missing, new object[]{new object[] {1, RuntimeHelpers.GetObjectValue(type[1])},
                        new object[] {2, RuntimeHelpers.GetObjectValue(type[2])},
                        new object[] {3, RuntimeHelpers.GetObjectValue(type[3])},
                        new object[] {4, RuntimeHelpers.GetObjectValue(type[4])},
                        new object[] {5, RuntimeHelpers.GetObjectValue(type[5])},
                        new object[] {6, RuntimeHelpers.GetObjectValue(type[6])},
                        new object[] {7, RuntimeHelpers.GetObjectValue(type[7])},
                        new object[] {8, RuntimeHelpers.GetObjectValue(type[8])},
                        new object[] {9, RuntimeHelpers.GetObjectValue(type[9])},
                        new object[] {10, RuntimeHelpers.GetObjectValue(type[10])},
                        new object[] {11, RuntimeHelpers.GetObjectValue(type[11])},
                        new object[] {12, RuntimeHelpers.GetObjectValue(type[12])},
                        new object[] {13, RuntimeHelpers.GetObjectValue(type[13])},
                        new object[] {14, RuntimeHelpers.GetObjectValue(type[14])},
                        new object[] {15, RuntimeHelpers.GetObjectValue(type[15])},
                        new object[] {16, RuntimeHelpers.GetObjectValue(type[16])},
                        new object[] {17, RuntimeHelpers.GetObjectValue(type[17])},
                        new object[] {18, RuntimeHelpers.GetObjectValue(type[18])},
                        new object[] {19, RuntimeHelpers.GetObjectValue(type[19])},
                        new object[] {20, RuntimeHelpers.GetObjectValue(type[20])},
                        new object[] {21, RuntimeHelpers.GetObjectValue(type[21])},
                        new object[] {22, RuntimeHelpers.GetObjectValue(type[22])},
                        new object[] {23, RuntimeHelpers.GetObjectValue(type[23])},
                        new object[] {24, RuntimeHelpers.GetObjectValue(type[24])},
                        new object[] {25, RuntimeHelpers.GetObjectValue(type[25])},
                        new object[] {26, RuntimeHelpers.GetObjectValue(type[26])},
                        new object[] {27, RuntimeHelpers.GetObjectValue(type[27])},
                        new object[] {28, RuntimeHelpers.GetObjectValue(type[28])},
                        new object[] {29, RuntimeHelpers.GetObjectValue(type[29])},
                        new object[] {30, RuntimeHelpers.GetObjectValue(type[30])},
                        new object[] {31, RuntimeHelpers.GetObjectValue(type[31])},
                        new object[] {32, RuntimeHelpers.GetObjectValue(type[32])},
                        new object[] {33, RuntimeHelpers.GetObjectValue(type[33])},
                        new object[] {34, RuntimeHelpers.GetObjectValue(type[34])},
                        new object[] {35, RuntimeHelpers.GetObjectValue(type[35])},
                        new object[] {36, RuntimeHelpers.GetObjectValue(type[36])},
                        new object[] {37, RuntimeHelpers.GetObjectValue(type[37])},
                        new object[] {38, RuntimeHelpers.GetObjectValue(type[38])},
                        new object[] {39, RuntimeHelpers.GetObjectValue(type[39])},
                        new object[] {40, RuntimeHelpers.GetObjectValue(type[40])},
                        new object[] {41, RuntimeHelpers.GetObjectValue(type[41])},
                        new object[] {42, RuntimeHelpers.GetObjectValue(type[42])},
                        new object[] {43, RuntimeHelpers.GetObjectValue(type[43])},
                        new object[] {44, RuntimeHelpers.GetObjectValue(type[44])},
                        new object[] {45, RuntimeHelpers.GetObjectValue(type[45])},
                        new object[] {46, RuntimeHelpers.GetObjectValue(type[46])},
                        new object[] {47, RuntimeHelpers.GetObjectValue(type[47])},
                        new object[] {48, RuntimeHelpers.GetObjectValue(type[48])},
                        new object[] {49, RuntimeHelpers.GetObjectValue(type[49])},
                        new object[] {50, RuntimeHelpers.GetObjectValue(type[50])},
                        new object[] {51, RuntimeHelpers.GetObjectValue(type[51])},
                        new object[] {52, RuntimeHelpers.GetObjectValue(type[52])},
                        new object[] {53, RuntimeHelpers.GetObjectValue(type[53])},
                        new object[] {54, RuntimeHelpers.GetObjectValue(type[54])},
                        new object[] {55, RuntimeHelpers.GetObjectValue(type[55])},
                        new object[] {56, RuntimeHelpers.GetObjectValue(type[56])},
                        new object[] {57, RuntimeHelpers.GetObjectValue(type[57])},
                        new object[] {58, RuntimeHelpers.GetObjectValue(type[58])},
                        new object[] {59, RuntimeHelpers.GetObjectValue(type[59])},
                        new object[] {60, RuntimeHelpers.GetObjectValue(type[60])},
                        new object[] {61, RuntimeHelpers.GetObjectValue(type[61])},
                        new object[] {62, RuntimeHelpers.GetObjectValue(type[62])},
                        new object[] {63, RuntimeHelpers.GetObjectValue(type[63])},
                        new object[] {64, RuntimeHelpers.GetObjectValue(type[64])},
                        new object[] {65, RuntimeHelpers.GetObjectValue(type[65])},
                        new object[] {66, RuntimeHelpers.GetObjectValue(type[66])},
                        new object[] {67, RuntimeHelpers.GetObjectValue(type[67])},
                        new object[] {68, RuntimeHelpers.GetObjectValue(type[68])},
                        new object[] {69, RuntimeHelpers.GetObjectValue(type[69])},
                        new object[] {70, RuntimeHelpers.GetObjectValue(type[70])},
                        new object[] {71, RuntimeHelpers.GetObjectValue(type[71])},
                        new object[] {72, RuntimeHelpers.GetObjectValue(type[72])},
                        new object[] {73, RuntimeHelpers.GetObjectValue(type[73])},
                        new object[] {74, RuntimeHelpers.GetObjectValue(type[74])},
                        new object[] {75, RuntimeHelpers.GetObjectValue(type[75])},
                        new object[] {76, RuntimeHelpers.GetObjectValue(type[76])},
                        new object[] {77, RuntimeHelpers.GetObjectValue(type[77])},
                        new object[] {78, RuntimeHelpers.GetObjectValue(type[78])},
                        new object[] {79, RuntimeHelpers.GetObjectValue(type[79])},
                        new object[] {80, RuntimeHelpers.GetObjectValue(type[80])},
                        new object[] {81, RuntimeHelpers.GetObjectValue(type[81])},
                        new object[] {82, RuntimeHelpers.GetObjectValue(type[82])},
                        new object[] {83, RuntimeHelpers.GetObjectValue(type[83])},
                        new object[] {84, RuntimeHelpers.GetObjectValue(type[84])},
                        new object[] {85, RuntimeHelpers.GetObjectValue(type[85])},
                        new object[] {86, RuntimeHelpers.GetObjectValue(type[86])},
                        new object[] {87, RuntimeHelpers.GetObjectValue(type[87])},
                        new object[] {88, RuntimeHelpers.GetObjectValue(type[88])},
                        new object[] {89, RuntimeHelpers.GetObjectValue(type[89])},
                        new object[] {90, RuntimeHelpers.GetObjectValue(type[90])},
                        new object[] {91, RuntimeHelpers.GetObjectValue(type[91])},
                        new object[] {92, RuntimeHelpers.GetObjectValue(type[92])},
                        new object[] {93, RuntimeHelpers.GetObjectValue(type[93])},
                        new object[] {94, RuntimeHelpers.GetObjectValue(type[94])},
                        new object[] {95, RuntimeHelpers.GetObjectValue(type[95])},
                        new object[] {96, RuntimeHelpers.GetObjectValue(type[96])},
                        new object[] {97, RuntimeHelpers.GetObjectValue(type[97])},
                        new object[] {98, RuntimeHelpers.GetObjectValue(type[98])},
                        new object[] {99, RuntimeHelpers.GetObjectValue(type[99])},
                        new object[] {100, RuntimeHelpers.GetObjectValue(type[100])},
                        new object[] {101, RuntimeHelpers.GetObjectValue(type[101])},
                        new object[] {102, RuntimeHelpers.GetObjectValue(type[102])},
                        new object[] {103, RuntimeHelpers.GetObjectValue(type[103])},
                        new object[] {104, RuntimeHelpers.GetObjectValue(type[104])},
                        new object[] {105, RuntimeHelpers.GetObjectValue(type[105])},
                        new object[] {106, RuntimeHelpers.GetObjectValue(type[106])},
                        new object[] {107, RuntimeHelpers.GetObjectValue(type[107])},
                        new object[] {108, RuntimeHelpers.GetObjectValue(type[108])},
                        new object[] {109, RuntimeHelpers.GetObjectValue(type[109])},
                        new object[] {110, RuntimeHelpers.GetObjectValue(type[110])},
                        new object[] {111, RuntimeHelpers.GetObjectValue(type[111])},
                        new object[] {112, RuntimeHelpers.GetObjectValue(type[112])},
                        new object[] {113, RuntimeHelpers.GetObjectValue(type[113])},
                        new object[] {114, RuntimeHelpers.GetObjectValue(type[114])},
                        new object[] {115, RuntimeHelpers.GetObjectValue(type[115])},
                        new object[] {116, RuntimeHelpers.GetObjectValue(type[116])},
                        new object[] {117, RuntimeHelpers.GetObjectValue(type[117])},
                        new object[] {118, RuntimeHelpers.GetObjectValue(type[118])},
                        new object[] {119, RuntimeHelpers.GetObjectValue(type[119])},
                        new object[] {120, RuntimeHelpers.GetObjectValue(type[120])},
                        new object[] {121, RuntimeHelpers.GetObjectValue(type[121])},

                        new object[] {122, RuntimeHelpers.GetObjectValue(type[122])},
                        new object[] {123, RuntimeHelpers.GetObjectValue(type[123])},
                        new object[] {124, RuntimeHelpers.GetObjectValue(type[124])},
                        new object[] {125, RuntimeHelpers.GetObjectValue(type[125])},
                        new object[] {126, RuntimeHelpers.GetObjectValue(type[126])},
                        new object[] {127, RuntimeHelpers.GetObjectValue(type[127])},
                        new object[] {128, RuntimeHelpers.GetObjectValue(type[128])},
                        new object[] {129, RuntimeHelpers.GetObjectValue(type[129])},
                        new object[] {130, RuntimeHelpers.GetObjectValue(type[130])},
                        new object[] {131, RuntimeHelpers.GetObjectValue(type[131])},
                        new object[] {132, RuntimeHelpers.GetObjectValue(type[132])},
                        new object[] {133, RuntimeHelpers.GetObjectValue(type[133])},
                        new object[] {134, RuntimeHelpers.GetObjectValue(type[134])},
                        new object[] {135, RuntimeHelpers.GetObjectValue(type[135])},
                        new object[] {136, RuntimeHelpers.GetObjectValue(type[136])},
                        new object[] {137, RuntimeHelpers.GetObjectValue(type[137])},
                        new object[] {138, RuntimeHelpers.GetObjectValue(type[138])},
                        new object[] {139, RuntimeHelpers.GetObjectValue(type[139])},
                        new object[] {140, RuntimeHelpers.GetObjectValue(type[140])},
                        new object[] {141, RuntimeHelpers.GetObjectValue(type[141])},
                        new object[] {142, RuntimeHelpers.GetObjectValue(type[142])},
                        new object[] {143, RuntimeHelpers.GetObjectValue(type[143])},
                        new object[] {144, RuntimeHelpers.GetObjectValue(type[144])},
                        new object[] {145, RuntimeHelpers.GetObjectValue(type[145])},
                        new object[] {146, RuntimeHelpers.GetObjectValue(type[146])},
                        new object[] {147, RuntimeHelpers.GetObjectValue(type[147])},
                        new object[] {148, RuntimeHelpers.GetObjectValue(type[148])},
                        new object[] {149, RuntimeHelpers.GetObjectValue(type[149])},
                        new object[] {150, RuntimeHelpers.GetObjectValue(type[150])},
                        new object[] {151, RuntimeHelpers.GetObjectValue(type[151])},
                        new object[] {152, RuntimeHelpers.GetObjectValue(type[152])},
                        new object[] {153, RuntimeHelpers.GetObjectValue(type[153])},
                        new object[] {154, RuntimeHelpers.GetObjectValue(type[154])},
                        new object[] {155, RuntimeHelpers.GetObjectValue(type[155])},
                        new object[] {156, RuntimeHelpers.GetObjectValue(type[156])},
                        new object[] {157, RuntimeHelpers.GetObjectValue(type[157])},
                        new object[] {158, RuntimeHelpers.GetObjectValue(type[158])},
                        new object[] {159, RuntimeHelpers.GetObjectValue(type[159])},
                        new object[] {160, RuntimeHelpers.GetObjectValue(type[160])},
                        new object[] {161, RuntimeHelpers.GetObjectValue(type[161])},
                        new object[] {162, RuntimeHelpers.GetObjectValue(type[162])},
                        new object[] {163, RuntimeHelpers.GetObjectValue(type[163])},
                        new object[] {164, RuntimeHelpers.GetObjectValue(type[164])},
                        new object[] {165, RuntimeHelpers.GetObjectValue(type[165])},
                        new object[] {166, RuntimeHelpers.GetObjectValue(type[166])},
                        new object[] {167, RuntimeHelpers.GetObjectValue(type[167])},
                        new object[] {168, RuntimeHelpers.GetObjectValue(type[168])},
                        new object[] {169, RuntimeHelpers.GetObjectValue(type[169])},

                        new object[] {170, RuntimeHelpers.GetObjectValue(type[170])},
                        new object[] {171, RuntimeHelpers.GetObjectValue(type[171])},
                        new object[] {172, RuntimeHelpers.GetObjectValue(type[172])},
                        new object[] {173, RuntimeHelpers.GetObjectValue(type[173])},
                        new object[] {174, RuntimeHelpers.GetObjectValue(type[174])},
                        new object[] {175, RuntimeHelpers.GetObjectValue(type[175])},
                        new object[] {176, RuntimeHelpers.GetObjectValue(type[176])},
                        new object[] {177, RuntimeHelpers.GetObjectValue(type[177])},
                        new object[] {178, RuntimeHelpers.GetObjectValue(type[178])},
                        new object[] {179, RuntimeHelpers.GetObjectValue(type[179])},
                        new object[] {180, RuntimeHelpers.GetObjectValue(type[180])},
                        new object[] {181, RuntimeHelpers.GetObjectValue(type[181])},
                        new object[] {182, RuntimeHelpers.GetObjectValue(type[182])},
                        new object[] {183, RuntimeHelpers.GetObjectValue(type[183])},
                        new object[] {184, RuntimeHelpers.GetObjectValue(type[184])},
                        new object[] {185, RuntimeHelpers.GetObjectValue(type[185])},
                        new object[] {186, RuntimeHelpers.GetObjectValue(type[186])},
                        new object[] {187, RuntimeHelpers.GetObjectValue(type[187])},
                        new object[] {188, RuntimeHelpers.GetObjectValue(type[188])},
                        new object[] {189, RuntimeHelpers.GetObjectValue(type[189])},
                        new object[] {190, RuntimeHelpers.GetObjectValue(type[190])},
                        new object[] {191, RuntimeHelpers.GetObjectValue(type[191])},
                        new object[] {192, RuntimeHelpers.GetObjectValue(type[192])},
                        new object[] {193, RuntimeHelpers.GetObjectValue(type[193])},
                        new object[] {194, RuntimeHelpers.GetObjectValue(type[194])},
                        new object[] {195, RuntimeHelpers.GetObjectValue(type[195])},
                        new object[] {196, RuntimeHelpers.GetObjectValue(type[196])},
                        new object[] {197, RuntimeHelpers.GetObjectValue(type[197])},
                        new object[] {198, RuntimeHelpers.GetObjectValue(type[198])},
                        new object[] {199, RuntimeHelpers.GetObjectValue(type[199])},
                        new object[] {200, RuntimeHelpers.GetObjectValue(type[200])},
                        new object[] {201, RuntimeHelpers.GetObjectValue(type[201])},
                        new object[] {202, RuntimeHelpers.GetObjectValue(type[202])},
                        new object[] {203, RuntimeHelpers.GetObjectValue(type[203])},
                        new object[] {204, RuntimeHelpers.GetObjectValue(type[204])},
                        new object[] {205, RuntimeHelpers.GetObjectValue(type[205])},
                        new object[] {206, RuntimeHelpers.GetObjectValue(type[206])},
                        new object[] {207, RuntimeHelpers.GetObjectValue(type[207])},
                        new object[] {208, RuntimeHelpers.GetObjectValue(type[208])},
                        new object[] {209, RuntimeHelpers.GetObjectValue(type[209])},
                        new object[] {210, RuntimeHelpers.GetObjectValue(type[210])},
                        new object[] {211, RuntimeHelpers.GetObjectValue(type[211])},
                        new object[] {212, RuntimeHelpers.GetObjectValue(type[212])},
                        new object[] {213, RuntimeHelpers.GetObjectValue(type[213])},
                        new object[] {214, RuntimeHelpers.GetObjectValue(type[214])},
                        new object[] {215, RuntimeHelpers.GetObjectValue(type[215])},
                        new object[] {216, RuntimeHelpers.GetObjectValue(type[216])},
                        new object[] {217, RuntimeHelpers.GetObjectValue(type[217])},
                        new object[] {218, RuntimeHelpers.GetObjectValue(type[218])},
                        new object[] {219, RuntimeHelpers.GetObjectValue(type[219])},
                        new object[] {220, RuntimeHelpers.GetObjectValue(type[220])},
                        new object[] {221, RuntimeHelpers.GetObjectValue(type[221])},
                        new object[] {222, RuntimeHelpers.GetObjectValue(type[222])},
                        new object[] {223, RuntimeHelpers.GetObjectValue(type[223])},
                        new object[] {224, RuntimeHelpers.GetObjectValue(type[224])},
                        new object[] {225, RuntimeHelpers.GetObjectValue(type[225])},
                        new object[] {226, RuntimeHelpers.GetObjectValue(type[226])},
                        new object[] {227, RuntimeHelpers.GetObjectValue(type[227])},
                        new object[] {228, RuntimeHelpers.GetObjectValue(type[228])},
                        new object[] {229, RuntimeHelpers.GetObjectValue(type[229])},
                        new object[] {230, RuntimeHelpers.GetObjectValue(type[230])},
                        new object[] {231, RuntimeHelpers.GetObjectValue(type[231])},
                        new object[] {232, RuntimeHelpers.GetObjectValue(type[232])},
                        new object[] {233, RuntimeHelpers.GetObjectValue(type[233])},
                        new object[] {234, RuntimeHelpers.GetObjectValue(type[234])},
                        new object[] {235, RuntimeHelpers.GetObjectValue(type[235])},
                        new object[] {236, RuntimeHelpers.GetObjectValue(type[236])},
                        new object[] {237, RuntimeHelpers.GetObjectValue(type[237])},
                        new object[] {238, RuntimeHelpers.GetObjectValue(type[238])},
                        new object[] {239, RuntimeHelpers.GetObjectValue(type[239])},
                        new object[] {240, RuntimeHelpers.GetObjectValue(type[240])},
                        new object[] {241, RuntimeHelpers.GetObjectValue(type[241])},
                        new object[] {242, RuntimeHelpers.GetObjectValue(type[242])},
                        new object[] {243, RuntimeHelpers.GetObjectValue(type[243])},
                        new object[] {244, RuntimeHelpers.GetObjectValue(type[244])},
                        new object[] {245, RuntimeHelpers.GetObjectValue(type[245])},
                        new object[] {246, RuntimeHelpers.GetObjectValue(type[246])},
                        new object[] {247, RuntimeHelpers.GetObjectValue(type[247])},
                        new object[] {248, RuntimeHelpers.GetObjectValue(type[248])},
                        new object[] {249, RuntimeHelpers.GetObjectValue(type[249])},
                        new object[] {250, RuntimeHelpers.GetObjectValue(type[250])},
                        new object[] {251, RuntimeHelpers.GetObjectValue(type[251])},
                        new object[] {252, RuntimeHelpers.GetObjectValue(type[252])},
                        new object[] {253, RuntimeHelpers.GetObjectValue(type[253])},
                        new object[] {254, RuntimeHelpers.GetObjectValue(type[254])},
                        new object[] {255, RuntimeHelpers.GetObjectValue(type[255])},
                        new object[] {256, RuntimeHelpers.GetObjectValue(type[256])},
                        new object[] {257, RuntimeHelpers.GetObjectValue(type[257])},
                        new object[] {258, RuntimeHelpers.GetObjectValue(type[258])},
                        new object[] {259, RuntimeHelpers.GetObjectValue(type[259])},
                        new object[] {260, RuntimeHelpers.GetObjectValue(type[260])},
                        new object[] {261, RuntimeHelpers.GetObjectValue(type[261])},
                        new object[] {262, RuntimeHelpers.GetObjectValue(type[262])},
                        new object[] {263, RuntimeHelpers.GetObjectValue(type[263])},
                        new object[] {264, RuntimeHelpers.GetObjectValue(type[264])},
                        new object[] {265, RuntimeHelpers.GetObjectValue(type[265])},
                        new object[] {266, RuntimeHelpers.GetObjectValue(type[266])},
                        new object[] {267, RuntimeHelpers.GetObjectValue(type[267])},
                        new object[] {268, RuntimeHelpers.GetObjectValue(type[268])},
                        new object[] {269, RuntimeHelpers.GetObjectValue(type[269])},
                        new object[] {270, RuntimeHelpers.GetObjectValue(type[270])},
                        new object[] {271, RuntimeHelpers.GetObjectValue(type[271])},
                        new object[] {272, RuntimeHelpers.GetObjectValue(type[272])},
                        new object[] {273, RuntimeHelpers.GetObjectValue(type[273])},
                        new object[] {274, RuntimeHelpers.GetObjectValue(type[274])},
                        new object[] {275, RuntimeHelpers.GetObjectValue(type[275])},
                        new object[] {276, RuntimeHelpers.GetObjectValue(type[276])},
                        new object[] {277, RuntimeHelpers.GetObjectValue(type[277])},
                        new object[] {278, RuntimeHelpers.GetObjectValue(type[278])},
                        new object[] {279, RuntimeHelpers.GetObjectValue(type[279])},
                        new object[] {280, RuntimeHelpers.GetObjectValue(type[280])},
                        new object[] {281, RuntimeHelpers.GetObjectValue(type[281])},
                        new object[] {282, RuntimeHelpers.GetObjectValue(type[282])},
                        new object[] {283, RuntimeHelpers.GetObjectValue(type[283])},
                        new object[] {284, RuntimeHelpers.GetObjectValue(type[284])},
                        new object[] {285, RuntimeHelpers.GetObjectValue(type[285])},
                        new object[] {286, RuntimeHelpers.GetObjectValue(type[286])},
                        new object[] {287, RuntimeHelpers.GetObjectValue(type[287])},
                        new object[] {288, RuntimeHelpers.GetObjectValue(type[288])},
                        new object[] {289, RuntimeHelpers.GetObjectValue(type[289])},
                        new object[] {290, RuntimeHelpers.GetObjectValue(type[290])},
                        new object[] {291, RuntimeHelpers.GetObjectValue(type[291])},
                        new object[] {292, RuntimeHelpers.GetObjectValue(type[292])},
                        new object[] {293, RuntimeHelpers.GetObjectValue(type[293])},
                        new object[] {294, RuntimeHelpers.GetObjectValue(type[294])},
                        new object[] {295, RuntimeHelpers.GetObjectValue(type[295])},
                        new object[] {296, RuntimeHelpers.GetObjectValue(type[296])},
                        new object[] {297, RuntimeHelpers.GetObjectValue(type[297])},
                        new object[] {298, RuntimeHelpers.GetObjectValue(type[298])},
                        new object[] {299, RuntimeHelpers.GetObjectValue(type[299])},
                        new object[] {300, RuntimeHelpers.GetObjectValue(type[300])},
                        new object[] {301, RuntimeHelpers.GetObjectValue(type[301])},
                        new object[] {302, RuntimeHelpers.GetObjectValue(type[302])},
                        new object[] {303, RuntimeHelpers.GetObjectValue(type[303])},
                        new object[] {304, RuntimeHelpers.GetObjectValue(type[304])},
                        new object[] {305, RuntimeHelpers.GetObjectValue(type[305])},
                        new object[] {306, RuntimeHelpers.GetObjectValue(type[306])},
                        new object[] {307, RuntimeHelpers.GetObjectValue(type[307])},
                        new object[] {308, RuntimeHelpers.GetObjectValue(type[308])},
                        new object[] {309, RuntimeHelpers.GetObjectValue(type[309])},
                        new object[] {310, RuntimeHelpers.GetObjectValue(type[310])}}, Type.Missing, Type.Missing, Type.Missing, Type.Missing, Type.Missing);

                // The workbook that OpenText just opened is taken as the last one in the
                // collection.
                var workbook = ExcelApp.Workbooks[ExcelApp.Workbooks.Count];
                // OpenText above received type slots for columns 1 to 310 only. Its workbook is
                // the one taken above, and its ActiveSheet is the sheet that every later step
                // formats.
                var xlSheet = (Microsoft.Office.Interop.Excel.Worksheet) workbook.ActiveSheet;
                // The sheet gets a fixed name in place of the one that OpenText gave it.
                xlSheet.Name = "OBRETOR";
                // i2 is reused for several jobs. It is first the window-wait counter, then the
                // start index of the two column loops, and finally the row counter of the styling
                // loop.
                int i2 = 0;

                // This waits up to 10 × 500 ms = 5 s for a window to appear, because freezing
                // panes needs ActiveWindow.
                while (ExcelApp.ActiveWindow == null && i2 < 10)
                {
                    Thread.Sleep(500);
                    i2 = checked(i2 + 1);
                }

                // With HideHeader set, the caption line is still row 1 from OpenText, but it gets
                // no frozen pane, no colours and no text format.
                if (!appParams.HideHeader)
                {
                    Microsoft.Office.Interop.Excel.Window activeWindow = ExcelApp.ActiveWindow;
                    // A split at row 1 with no column split freezes just the caption row.
                    activeWindow.SplitColumn = 0;
                    activeWindow.SplitRow = 1;
                    activeWindow.FreezePanes = true;
                    // Only the local reference is dropped, and the window settings stay in place.
                    activeWindow = null;
                    i2 = 1;
                    var loopTo4 = header.Length;

                    // Sheet cells are 1-based and header is 0-based, hence header[i - 1].
                    for (var i = i2; i <= loopTo4; i = checked(i + 1))
                    {
                        // Each cell property is set through a separate call into Excel, so every
                        // caption cell costs several calls.
                        xlSheet.Cells._Default[1, i].Interior.ColorIndex = 3;

                        xlSheet.Cells._Default[1, i].Font.FontStyle = "Grassetto";

                        xlSheet.Cells._Default[1, i].Font.ColorIndex = 2;

                        // The text format is set before the value is written, so a caption that
                        // looks like a number or a date is kept as text.
                        xlSheet.Cells._Default[1, i].NumberFormat = "@";

                        xlSheet.Cells._Default[1, i].Value = header[i - 1];
                    }
                }
                // Formats are applied from row 2 to the last row, which leaves the caption row
                // untouched.
                if (tipiCampi != null)
                {
                    // The loop runs over tipiCampi.Length, which equals numeroColonne, and reads
                    // the type and decimal slots for the same sheet columns.
                    i2 = 1;
                    var loopTo5 = tipiCampi.Length;

                    for (var i = i2; i <= loopTo5; i = checked(i + 1))
                    {
                        // type and decimalPositions are indexed from 1, the same as sheet columns.
                        var campo = type[i];

                        // ConditionalCompareObjectEqual compares the boxed values as numbers, so
                        // the int 1 stored in type matches here.
                        if (Operators.ConditionalCompareObjectEqual(campo, 1, false))
                        {
                            // The right alignment and the number format below cover rows 2 to
                            // numOfRows of column i only.
                            xlSheet.Range[xlSheet.Cells._Default[2, i], xlSheet.Cells._Default[numOfRows, i]].HorizontalAlignment = Constants.xlRight;
                            // decimali holds an int 2 for a '9' code or a Double from Val for a
                            // digit code, and both compare by value with the integers below.
                            var decimali = decimalPositions[i];

                            // The number of zeros after the separator equals decimali, and 0 gives
                            // no decimal part. Example: a '3' code gives "#,##0.000", or
                            // "#.##0,000" for id 1040.
                            if (Operators.ConditionalCompareObjectEqual(decimali, 0, false))
                            {
                                // A language id of 1040 gets formats with '.' for grouping and ','
                                // for decimals. Every other id gets ',' and '.'.
                                if (appParams.excelLanguageId == 1040)
                                {
                                    xlSheet.Range[xlSheet.Cells._Default[2, i], xlSheet.Cells._Default[numOfRows, i]].NumberFormat = "#.##0";
                                }
                                else
                                {
                                    xlSheet.Range[xlSheet.Cells._Default[2, i], xlSheet.Cells._Default[numOfRows, i]].NumberFormat = "#,##0";
                                }
                            }
                            else if (Operators.ConditionalCompareObjectEqual(decimali, 1, false))
                            {
                                if (appParams.excelLanguageId == 1040)
                                {
                                    xlSheet.Range[xlSheet.Cells._Default[2, i], xlSheet.Cells._Default[numOfRows, i]].NumberFormat = "#.##0,0";
                                }
                                else
                                {
                                    xlSheet.Range[xlSheet.Cells._Default[2, i], xlSheet.Cells._Default[numOfRows, i]].NumberFormat = "#,##0.0";
                                }
                            }
                            else if (Operators.ConditionalCompareObjectEqual(decimali, 2, false))
                            {
                                if (appParams.excelLanguageId == 1040)
                                {
                                    xlSheet.Range[xlSheet.Cells._Default[2, i], xlSheet.Cells._Default[numOfRows, i]].NumberFormat = "#.##0,00";
                                }
                                else
                                {
                                    xlSheet.Range[xlSheet.Cells._Default[2, i], xlSheet.Cells._Default[numOfRows, i]].NumberFormat = "#,##0.00";
                                }
                            }
                            else if (Operators.ConditionalCompareObjectEqual(decimali, 3, false))
                            {
                                if (appParams.excelLanguageId == 1040)
                                {
                                    xlSheet.Range[xlSheet.Cells._Default[2, i], xlSheet.Cells._Default[numOfRows, i]].NumberFormat = "#.##0,000";
                                }
                                else
                                {
                                    xlSheet.Range[xlSheet.Cells._Default[2, i], xlSheet.Cells._Default[numOfRows, i]].NumberFormat = "#,##0.000";
                                }
                            }
                            else if (Operators.ConditionalCompareObjectEqual(decimali, 4, false))
                            {
                                if (appParams.excelLanguageId == 1040)
                                {
                                    xlSheet.Range[xlSheet.Cells._Default[2, i], xlSheet.Cells._Default[numOfRows, i]].NumberFormat = "#.##0,0000";
                                }
                                else
                                {
                                    xlSheet.Range[xlSheet.Cells._Default[2, i], xlSheet.Cells._Default[numOfRows, i]].NumberFormat = "#,##0.0000";
                                }
                            }
                            else if (Operators.ConditionalCompareObjectEqual(decimali, 5, false))
                            {
                                if (appParams.excelLanguageId == 1040)
                                {
                                    xlSheet.Range[xlSheet.Cells._Default[2, i], xlSheet.Cells._Default[numOfRows, i]].NumberFormat = "#.##0,00000";
                                }
                                else
                                {
                                    xlSheet.Range[xlSheet.Cells._Default[2, i], xlSheet.Cells._Default[numOfRows, i]].NumberFormat = "#,##0.00000";
                                }
                            }
                            else if (Operators.ConditionalCompareObjectEqual(decimali, 6, false))
                            {
                                if (appParams.excelLanguageId == 1040)
                                {
                                    xlSheet.Range[xlSheet.Cells._Default[2, i], xlSheet.Cells._Default[numOfRows, i]].NumberFormat = "#.##0,000000";
                                }
                                else
                                {
                                    xlSheet.Range[xlSheet.Cells._Default[2, i], xlSheet.Cells._Default[numOfRows, i]].NumberFormat = "#,##0.000000";
                                }
                            }
                            else if (Operators.ConditionalCompareObjectEqual(decimali, 7, false))
                            {
                                // Code 7 gives a plain two-decimal format with no thousands
                                // grouping.
                                if (appParams.excelLanguageId == 1040)
                                {
                                    xlSheet.Range[xlSheet.Cells._Default[2, i], xlSheet.Cells._Default[numOfRows, i]].NumberFormat = "0,00";
                                }
                                else
                                {
                                    xlSheet.Range[xlSheet.Cells._Default[2, i], xlSheet.Cells._Default[numOfRows, i]].NumberFormat = "0.00";
                                }
                            }
                        }
                        else if (Operators.ConditionalCompareObjectEqual(campo, 4, false))
                        {
                            // Date columns get one of two format strings, chosen by the same
                            // language-id test as the number formats.
                            if (appParams.excelLanguageId == 1040)
                            {
                                xlSheet.Range[xlSheet.Cells._Default[2, i], xlSheet.Cells._Default[numOfRows, i]].NumberFormat = "gg/mm/aaaa";
                            }
                            else
                            {
                                xlSheet.Range[xlSheet.Cells._Default[2, i], xlSheet.Cells._Default[numOfRows, i]].NumberFormat = "dd/mm/yyyy";
                            }
                        }
                    }
                }

                // Stage 3 continues with row styling. Each row below makes its own calls into
                // Excel and reports its own percentage.
                progressDelegate(@"Generazione foglio Excel (3/3)", "Applicazione stili in corso...");
                progressDelegate(null, null);
                Thread.Sleep(50);
                // Rows are counted from 1, so the caption row goes through the same per-row
                // handling as the data rows.
                i2 = 1;

                // The loop always runs at least once, for row 1. It stops after the row equal to
                // numOfRows, which is the last data row.
                for (;; i2 = checked(i2 + 1))
                {
                    // ApplyCommandOnRow gets the sheet, the row and the column count. It runs
                    // before the highlight check, so on a highlighted row any fill, font or format
                    // it sets is overwritten.
                    ApplyCommandOnRow(ExcelApp, xlSheet, i2, numeroColonne);

                    // When FlagControllaSERKEY is false, no row is checked, and the loop only
                    // makes the per-row call and reports progress.
                    if (FlagControllaSERKEY)
                    {
                        // A row for which ControllaRiga returns true gets the same red, bold, text
                        // styling as the caption row, across all numeroColonne columns.
                        if (ControllaRiga(ExcelApp, i2, (int) numeroColonne, @"int=SERKEY", "SERKEY"))
                        {
                            xlSheet.Range[xlSheet.Cells._Default[i2, 1], xlSheet.Cells._Default[i2, numeroColonne]].Interior.ColorIndex = 3;
                            xlSheet.Range[xlSheet.Cells._Default[i2, 1], xlSheet.Cells._Default[i2, numeroColonne]].Font.FontStyle = "Grassetto";
                            xlSheet.Range[xlSheet.Cells._Default[i2, 1], xlSheet.Cells._Default[i2, numeroColonne]].Font.ColorIndex = 2;
                            xlSheet.Range[xlSheet.Cells._Default[i2, 1], xlSheet.Cells._Default[i2, numeroColonne]].NumberFormat = "@";
                        }
                    }

                    // The progress value is the current row as a whole percentage of the last row.
                    // Example: row 50 of 200 gives 25%.
                    progressDelegate(null, string.Format("Applicazione stili in corso... ({0}%)", (checked(i2 * 100L) / numOfRows).ToString()));

                    // numOfRows is at least 1 after the subtraction above, because startRow never
                    // exceeds the number of lines read. This test is therefore always met, and the
                    // percentage never divides by zero.
                    if (i2 == numOfRows)
                        break;
                }

                // AutoFit covers every row and the numeroColonne columns, so it runs after all
                // formats and highlights are applied.
                xlSheet.Range[xlSheet.Cells._Default[1, 1], xlSheet.Cells._Default[numOfRows, numeroColonne]].Columns.AutoFit();
                progressDelegate(null, "Applicazione stili completata");
                // The progress text switches to the save step.
                progressDelegate("Generazione foglio Excel", "Creazione del foglio Excel in corso...");
                progressDelegate(null, null);
                Thread.Sleep(50);

                // The last three characters of the path are replaced with "xls". Example:
                // "out.txt" becomes "out.xls". This assumes a three-letter extension.
                appParams.nomefile = string.Concat(Strings.Mid(appParams.nomefile, 1, checked(Strings.Len(appParams.nomefile) - 3)), "xls");
                // The Excel window is shown before the save and is left visible when the method
                // returns.
                ExcelApp.Visible = true;

                // Only this local name changes when the target is in use. appParams.nomefile keeps
                // the .xls name, so the caller does not see the other name.
                var newExcelFileName = appParams.nomefile;

                // When the target file is in use, the workbook is saved under a new name from
                // GetNotInUseFileName, based on the original name plus "-". The original file is
                // left in place.
                if (FilesUtils.CheckIfFileIsInUse(appParams.nomefile))
                {
                    // FileInfo supplies the directory and the extension with its leading dot, such
                    // as ".xls", for building the new name.
                    var fileInf = new FileInfo(appParams.nomefile);
                    var uniqueFileName = FilesUtils.GetNotInUseFileName(fileInf.Directory.FullName, PathsUtils.GetFileName(fileInf.FullName, true) + "-", "", fileInf.Extension, FilesUtils.NotExistentFileNameIdentifiers.ByIndex);

                    newExcelFileName = PathsUtils.CombineWinPath(fileInf.Directory.FullName, uniqueFileName);
                    // Any file already at the new name is passed to TryToDelete before SaveAs
                    // writes there.
                    FilesUtils.TryToDelete(newExcelFileName, true);
                }
                else
                {
                    // When the target is not in use, an existing file at that path is passed to
                    // TryToDelete first, so SaveAs writes to a path with no earlier file whenever
                    // that delete succeeds.
                    if (File.Exists(newExcelFileName))
                        FilesUtils.TryToDelete(newExcelFileName);
                }

                // xlWorkbookNormal writes the legacy .xls format, which matches the extension set
                // above.
                workbook.SaveAs(newExcelFileName, Microsoft.Office.Interop.Excel.XlFileFormat.xlWorkbookNormal, "", "", false, false, Microsoft.Office.Interop.Excel.XlSaveAsAccessMode.xlNoChange);

                // This line is reached only when SaveAs returned without throwing.
                exported = true;
            }
            catch (Exception ex)
            {
                // SetProjectError fills Err() so that its numeric code can pick the message below.
                ProjectData.SetProjectError(ex);
                // The full exception text, including its stack trace, is logged as an error before
                // any cleanup.
                ExportWorker_ReportLogProgress(ex.ToString(), ExportWorkerProgressInfo.LogTypes.ErrorLog);
                // Any application processes started for this export are killed before the
                // exception is rethrown.
                ProcessesUtils.TryToKillProcesses(CreatedExcelInstancesPids);

                // Codes 1004 and 62 get their own messages. Every other failure is wrapped with
                // the original message text.
                switch (Information.Err().Number)
                {
                    // Each branch throws an ExportException with ex as its inner exception, so the
                    // first error stays available to the caller.
                    case 1004:
                        throw new ExportException("Errore di runtime", ex);
                    case 62:
                        throw new ExportException("Non sono presenti dati negli intervalli selezionati", ex);
                    default:
                        throw new ExportException("Errore imprevisto: " + ex.Message, ex);
                }
            }

            // Only the success path reaches this line, so the value returned here is always true.
            // A failure always leaves the method by an exception.
            return exported;
        }
    }
}
