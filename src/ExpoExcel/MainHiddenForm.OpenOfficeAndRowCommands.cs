/*
 * Exports data to spreadsheets and styles them. One part reads a text file, skips its first line,
 * and opens a new OpenOffice Calc document through late-bound UNO automation. It then pastes the
 * text with a Ctrl+V keystroke and styles the pasted first row. Another part scans a row of the
 * active Excel sheet for a marker of the form <%%...%%>, parses it into a HEADER or ROW command,
 * styles the row, and then removes the marker from the cell. The Excel helpers read cells through
 * ExcellApp.ActiveSheet but style through workSheet, so both must refer to the same sheet.
 */
namespace ExpoExcel
{
    using System;
    using System.Collections.Generic;
    using System.Runtime.CompilerServices;
    using System.Threading;
    using System.Windows.Forms;
    using Microsoft.VisualBasic;
    using Microsoft.VisualBasic.CompilerServices;
    using Microsoft.Office.Interop.Excel;
    using System.Drawing;

    public partial class MainHiddenForm : System.Windows.Forms.Form
    {
        /// <summary>
        /// Returns true once the text is pasted and the header row styled, and false after logging
        /// and showing any exception; the finally block logs the end in both cases.
        /// </summary>
        [MethodImpl(MethodImplOptions.NoInlining | MethodImplOptions.NoOptimization)]
        private bool ExportWorker_ExportWithOpenOffice(ref string nomefile)
        {
            // Accumulates every line after the first, each ending in CRLF. For a file "H / a / b",
            // content becomes "a\r\nb\r\n".
            string content = string.Empty;
            try
            {
                MyApp.Logs.AppendDebug("Avvio esportazione");
                // Uses the fixed file number 1, which FileOpen requires to be free; it is closed
                // again only on the success path.
                Microsoft.VisualBasic.FileSystem.FileOpen(1, nomefile, OpenMode.Input, OpenAccess.Default, OpenShare.Default, -1);
                // Discards the first line without storing it; the EOF guard lets an empty file
                // give an empty content string.
                if(!Microsoft.VisualBasic.FileSystem.EOF(1))
                    Microsoft.VisualBasic.FileSystem.LineInput(1);

                while(!Microsoft.VisualBasic.FileSystem.EOF(1))
                {
                    string line = Microsoft.VisualBasic.FileSystem.LineInput(1);
                    content = content + line + "\r\n";
                }

                // FileClose with no numbers closes every file opened through FileOpen, not just
                // number 1.
                Microsoft.VisualBasic.FileSystem.FileClose(new int[0]);
                // Creates the UNO service manager by its COM ProgID; this throws into the catch
                // block when no OpenOffice-compatible suite is registered.
                object serviceManager = RuntimeHelpers.GetObjectValue(Interaction.CreateObject("com.sun.star.ServiceManager", ""));
                object desktop = RuntimeHelpers.GetObjectValue(NewLateBinding.LateGet(serviceManager, null, "createInstance", new object[1]
                {
                    "com.sun.star.frame.Desktop"
                }, null, null, null));
                // The scalc factory URL with the _blank target opens a new, empty Calc document in
                // a new frame; 0 is the search flags and null the load arguments.
                object document = RuntimeHelpers.GetObjectValue(NewLateBinding.LateGet(desktop, null, "loadComponentFromURL", new object[4]
                {
                    "private:factory/scalc",
                    "_blank",
                    0,
                    null
                }, null, null, null));
                // Takes the first sheet of the new document (index 0), which receives the paste
                // and the header styling.
                object sheet = RuntimeHelpers.GetObjectValue(NewLateBinding.LateGet(NewLateBinding.LateGet(document, null, "getSheets", new object[0], null, null, null), null, "getByIndex", new object[1]
                {
                    0
                }, null, null, null));
                // Passes the text to ExportWorker_ReportClipboardProgress before pasting; the
                // three-second sleep gives the new Calc window time to appear before the
                // keystroke.
                ExportWorker_ReportClipboardProgress(content, true);
                Thread.Sleep(3000);
                // Writes an empty formula into cell (0,0), the top-left cell, before the paste.
                NewLateBinding.LateCall(NewLateBinding.LateGet(sheet, null, "getCellByPosition", new object[2]
                {
                    0,
                    0
                }, null, null, null), null, "Setformula", new object[1]
                {
                    ""
                }, null, null, null, true);
                // SendWait delivers Ctrl+V to whichever window has focus at that moment, so the
                // paste lands in Calc only if Calc is in front.
                SendKeys.SendWait("^v");
                // Walks row 0 from column 0 and stops at the first cell whose trimmed text is
                // empty. For pasted headers "A", "B", "", "D", only columns 0 and 1 are styled.
                // The checked increment throws on overflow rather than wrapping.
                for(int currentColumn = 0; Microsoft.VisualBasic.CompilerServices.Operators.CompareString(Microsoft.VisualBasic.Strings.Trim(Conversions.ToString(NewLateBinding.LateGet(NewLateBinding.LateGet(sheet, null, "getCellByPosition", new object[2]
                {
                    currentColumn,
                    0
                }, null, null, null), null, "String", new object[0], null, null, null))), "", TextCompare: false) != 0; currentColumn = checked(currentColumn + 1))
                {
                    NewLateBinding.LateSetComplex(NewLateBinding.LateGet(sheet, null, "getCellByPosition", new object[2]
                    {
                        currentColumn,
                        0
                    }, null, null, null), null, "CellBackColor", new object[1]
                    {
                        16711680
                    }, null, null, OptimisticSet: false, RValueBase: true);
                    // Raises the cell's current font height by one through late-bound object
                    // addition, so 10 becomes 11.
                    NewLateBinding.LateSetComplex(NewLateBinding.LateGet(sheet, null, "getCellByPosition", new object[2]
                    {
                        currentColumn,
                        0
                    }, null, null, null), null, "CharHeight", new object[1]
                    {
                        Microsoft.VisualBasic.CompilerServices.Operators.AddObject(NewLateBinding.LateGet(NewLateBinding.LateGet(sheet, null, "getCellByPosition", new object[2]
                        {
                            currentColumn,
                            0
                        }, null, null, null), null, "CharHeight", new object[0], null, null, null), 1)
                    }, null, null, OptimisticSet: false, RValueBase: true);
                    // Sets a fixed character weight on each header cell after the height change.
                    NewLateBinding.LateSetComplex(NewLateBinding.LateGet(sheet, null, "getCellByPosition", new object[2]
                    {
                        currentColumn,
                        0
                    }, null, null, null), null, "CharWeight", new object[1]
                    {
                        200
                    }, null, null, OptimisticSet: false, RValueBase: true);
                }

                MyApp.Logs.AppendDebug("Esportazione completata con successo");
                return true;
            }
            catch(Exception ex)
            {
                // The ProjectData calls keep the Visual Basic error state in step around the
                // handler; the user sees the exception message as well as the log entry.
                ProjectData.SetProjectError(ex);
                MyApp.Logs.AppendError(ex);
                ShowErrorMessage("Errore imprevisto\r\n" + ex.Message);
                ProjectData.ClearProjectError();
                return false;
            }
            finally
            {
                MyApp.Logs.AppendDebug("Esportazione terminata");
            }
        }

        /// <summary>
        /// Returns true only when a marker cell was found, parsed, and cleared. It returns false
        /// when columns are fewer than 1, when the first cell is empty or lacks either delimiter,
        /// when no cell yields a command, or on any exception.
        /// </summary>
        private bool ApplyCommandOnRow(Microsoft.Office.Interop.Excel.Application ExcellApp, Microsoft.Office.Interop.Excel.Worksheet workSheet, long rowIndex, long colsCount)
        {
            bool result = false;
            try
            {
                // Limits the scan to at most 10 columns: colsCount 25 gives 10, 4 gives 4, and 0
                // returns false.
                int maxColumns = (int)((colsCount > 10L) ? 10 : colsCount);
                if(maxColumns < 1)
                    return false;

                // Cells takes row and column 1-based, so this is column A of the row.
                object firstCell = RuntimeHelpers.GetObjectValue(NewLateBinding.LateGet(ExcellApp.ActiveSheet, null, "Cells", new object[2]
                {
                    rowIndex,
                    1
                }, null, null, null));
                object cellValue = RuntimeHelpers.GetObjectValue(NewLateBinding.LateGet(firstCell, null, "Value", new object[0], null, null, null));
                if(cellValue == null)
                    return false;

                // Both delimiter positions come from column A's text and are reused as offsets
                // into every cell the loop reads.
                int startIndex = cellValue.ToString().IndexOf("<%%");
                if(startIndex < 0)
                    return false;

                int endIndex = cellValue.ToString().IndexOf("%%>");
                if(endIndex < 0)
                    return false;

                int firstColumn = 1;
                int lastColumn = maxColumns;
                for(int i = firstColumn; i <= lastColumn; i++)
                {
                    object cell = RuntimeHelpers.GetObjectValue(NewLateBinding.LateGet(ExcellApp.ActiveSheet, null, "Cells", new object[2]
                    {
                        rowIndex,
                        i
                    }, null, null, null));
                    cellValue = RuntimeHelpers.GetObjectValue(NewLateBinding.LateGet(cell, null, "Value", new object[0], null, null, null));
                    if(cellValue == null)
                        continue;

                    // Cuts from the start of "<%%" up to, but not including, "%%>". For
                    // "<%%HEADER%%>Name", startIndex is 0 and endIndex is 9, giving "<%%HEADER";
                    // the next line strips the opening delimiter to leave "HEADER".
                    string commandText = cellValue.ToString().Substring(startIndex, endIndex - startIndex);
                    string commandBody = commandText.ReplaceStart("<%%", "").ReplaceEnd("%%>", "");
                    // A null result means the body could not be parsed as a command, so the loop
                    // moves on to the next cell.
                    ExpoExcel.ExcelCommands.RowCommandInfo rowCommandInfo = ExpoExcel.ExcelCommands.RowCommandInfo.GetNew(commandBody);
                    if(rowCommandInfo == null)
                        continue;

                    // The command name is upper-cased, so "header" and "Header" also match. A name
                    // other than HEADER or ROW applies no style, but the marker is still removed
                    // and true is returned.
                    string commandName = rowCommandInfo.CommandName.ToUpper();
                    if (string.Equals(commandName, "HEADER"))
                    {
                        ExpoExcel.ExcelCommands.HeaderStyleCommandInfo headerStyleCommandInfo = new ExpoExcel.ExcelCommands.HeaderStyleCommandInfo();
                        foreach (KeyValuePair<string, string> item in rowCommandInfo.Parameters)
                        {
                            string paramName = item.Key.ToUpper();

                            if (paramName == "IEC")
                            {
                                // Only the value "1" gives true, and any other value gives false.
                                // An absent parameter leaves the property as constructed, and the
                                // style helpers skip a property that is null.
                                headerStyleCommandInfo.IncludeEmptyCells = item.Value == "1";
                            }
                            else if (paramName == "LCK")
                            {
                                headerStyleCommandInfo.LockRowScroll = item.Value == "1";
                            }
                        }

                        // The checked cast throws for rows above 32767; the catch turns that into
                        // a false result.
                        ApplyHeaderStyleOnRow(ExcellApp, workSheet, checked((short)rowIndex), colsCount, headerStyleCommandInfo);
                    }
                    else if (string.Equals(commandName, "ROW"))
                    {
                        ExpoExcel.ExcelCommands.RowStyleCommandInfo rowStyleCommandInfo = new ExpoExcel.ExcelCommands.RowStyleCommandInfo();
                        foreach (KeyValuePair<string, string> item2 in rowCommandInfo.Parameters)
                        {
                            string paramName = item2.Key.ToUpper();

                            if (paramName == "F_BOLD")
                            {
                                rowStyleCommandInfo.Font_Bold = item2.Value == "1";
                            }
                        }

                        ApplyRowStyleOnRow(ExcellApp, workSheet, checked((short)rowIndex), colsCount, rowStyleCommandInfo);
                    }
                    // Advances endIndex past "%%>" so that the removed text includes the closing
                    // delimiter. In the example, endIndex becomes 12 and oldValue is
                    // "<%%HEADER%%>", leaving "Name" in the cell.
                    endIndex = endIndex + "%%>".Length;
                    string oldValue = cellValue.ToString().Substring(startIndex, endIndex - startIndex);
                    cellValue = cellValue.ToString().Replace(oldValue, string.Empty, true);
                    NewLateBinding.LateSetComplex(NewLateBinding.LateGet(ExcellApp.ActiveSheet, null, "Cells", new object[2]
                    {
                        rowIndex,
                        i
                    }, null, null, null), null, "Value", new object[1]
                    {
                        RuntimeHelpers.GetObjectValue(cellValue)
                    }, null, null, OptimisticSet: false, RValueBase: true);
                    result = true;
                    // Stops after the first cell that yields a command, so a row applies at most
                    // one command.
                    break;
                }
            }
            catch(Exception ex)
            {
                // Exceptions are swallowed here without logging; the caller only sees false.
                ProjectData.SetProjectError(ex);
                result = false;
                ProjectData.ClearProjectError();
            }

            return result;
        }

        /// <summary>
        /// Applies header colours, the font style and text number format to row cells when IEC was
        /// given, and freezes or unfreezes panes at the row when LCK was given.
        /// </summary>
        private void ApplyHeaderStyleOnRow(Microsoft.Office.Interop.Excel.Application ExcellApp, Microsoft.Office.Interop.Excel.Worksheet workSheet, short rowIndex, long maxColIndex, ExpoExcel.ExcelCommands.HeaderStyleCommandInfo headerStyle)
        {
            if(headerStyle.IncludeEmptyCells != null)
            {
                int firstColumn = 1;
                int lastColumn = (int)maxColIndex;
                int column = firstColumn;
                while(column <= lastColumn)
                {
                    // The range spans from column 1 to the current column. With values "a", empty,
                    // "c" and IEC=0, column 2 is skipped, but styling column 3 covers A through C,
                    // including the empty B.
                    Microsoft.Office.Interop.Excel.Range range = workSheet.Range[RuntimeHelpers.GetObjectValue(workSheet.Cells[rowIndex, 1]), RuntimeHelpers.GetObjectValue(workSheet.Cells[rowIndex, column])];
                    object cell = RuntimeHelpers.GetObjectValue(NewLateBinding.LateGet(ExcellApp.ActiveSheet, null, "Cells", new object[2]
                    {
                        rowIndex,
                        column
                    }, null, null, null));
                    object cellValue = RuntimeHelpers.GetObjectValue(NewLateBinding.LateGet(cell, null, "Value", new object[0], null, null, null));
                    // An empty cell is skipped only when IEC is false; with IEC true every column
                    // up to maxColIndex is styled.
                    if ((cellValue == null) && !headerStyle.IncludeEmptyCells.Value)
                    {
                        column++;
                        continue;
                    }

                    range.Interior.ColorIndex = 3;
                    range.Font.FontStyle = "Grassetto";
                    range.Font.ColorIndex = 2;
                    // "@" is Excel's text number format, so later entries in these cells are kept
                    // as text.
                    range.NumberFormat = "@";
                    column++;
                }
            }

            // Panes are frozen only when LCK was given. SplitRow is rowIndex, so for header
            // row 3 the first 3 rows, header included, stay fixed. A value of 0 unfreezes the panes.
            if(headerStyle.LockRowScroll != null)
            {
                Microsoft.Office.Interop.Excel.Window window = ExcellApp.ActiveWindow;
                window.SplitColumn = 0;
                // For row 1 this gives SplitRow 1, so the header row itself stays fixed.
                window.SplitRow = rowIndex;
                window.FreezePanes = headerStyle.LockRowScroll.Value;
            }
        }

        /// <summary>
        /// Applies the row font style to cells when F_BOLD was given at all. The check is on
        /// presence, and Font_Bold's value is not read further.
        /// </summary>
        private void ApplyRowStyleOnRow(Microsoft.Office.Interop.Excel.Application ExcellApp, Microsoft.Office.Interop.Excel.Worksheet workSheet, short rowIndex, long maxColIndex, ExpoExcel.ExcelCommands.RowStyleCommandInfo rowStyle)
        {
            if(rowStyle.Font_Bold != null)
            {
                int firstColumn = 1;
                int lastColumn = (int)maxColIndex;
                int column = firstColumn;
                while(column <= lastColumn)
                {
                    // As in the header helper, each range runs from column 1 to the current
                    // column, and only non-empty cells trigger styling.
                    Microsoft.Office.Interop.Excel.Range range = workSheet.Range[RuntimeHelpers.GetObjectValue(workSheet.Cells[rowIndex, 1]), RuntimeHelpers.GetObjectValue(workSheet.Cells[rowIndex, column])];
                    object cell = RuntimeHelpers.GetObjectValue(NewLateBinding.LateGet(ExcellApp.ActiveSheet, null, "Cells", new object[2]
                    {
                        rowIndex,
                        column
                    }, null, null, null));
                    object cellValue = RuntimeHelpers.GetObjectValue(NewLateBinding.LateGet(cell, null, "Value", new object[0], null, null, null));
                    if(cellValue != null)
                    {
                        range.Font.FontStyle = "Grassetto";
                    }

                    column++;
                }
            }
        }

        /// <summary>
        /// Searches at most the first 30 columns of row NrRiga for a cell whose text equals
        /// txtCercato. It writes txtReplace into the first match only and returns whether a match
        /// was made; any exception yields false.
        /// </summary>
        private bool ControllaRiga(Microsoft.Office.Interop.Excel.Application ExcellApp, long NrRiga, int NrColonne, string txtCercato, string txtReplace)
        {
            bool found = false;
            try
            {
                found = false;
                // The upper bound is 30, or NrColonne when that is smaller. NrColonne 12 scans
                // columns 1 to 12, and NrColonne 0 makes the loop body never run.
                object toValue = 30;
                if(NrColonne <= 30)
                    toValue = NrColonne;

                object NrCellula = null;
                object step = null;
                // The Visual Basic object-typed For loop runs NrCellula from 1 to toValue in steps
                // of 1; ForNextCheckObj advances it and reports whether to continue.
                if(ObjectFlowControl.ForLoopControl.ForLoopInitObj(NrCellula, 1, toValue, 1, ref step, ref NrCellula))
                {
                    do
                    {
                        object cellValue = RuntimeHelpers.GetObjectValue(NewLateBinding.LateGet(NewLateBinding.LateGet(ExcellApp.ActiveSheet, null, "Cells", new object[2]
                        {
                            NrRiga,
                            RuntimeHelpers.GetObjectValue(NrCellula)
                        }, null, null, null), null, "Value", new object[0], null, null, null));
                        // The comparison is case-sensitive because the text-compare argument is
                        // false. Cells holding numbers are compared by their text form.
                        if(Operators.CompareString(Conversions.ToString(cellValue), txtCercato, false) == 0)
                        {
                            NewLateBinding.LateSetComplex(NewLateBinding.LateGet(ExcellApp.ActiveSheet, null, "Cells", new object[2]
                            {
                                NrRiga,
                                RuntimeHelpers.GetObjectValue(NrCellula)
                            }, null, null, null), null, "Value", new object[1]
                            {
                                txtReplace
                            }, null, null, OptimisticSet: false, RValueBase: true);
                            found = true;
                            // Leaves the loop at the first match, so later cells with the same
                            // text are left unchanged.
                            break;
                        }
                    } while(ObjectFlowControl.ForLoopControl.ForNextCheckObj(NrCellula, step, ref NrCellula));
                }

                return found;
            }
            catch(Exception ex)
            {
                // The error state is cleared without logging, so the caller cannot tell a failure
                // from "not found".
                ProjectData.SetProjectError(ex);
                ProjectData.ClearProjectError();
                return false;
            }
        }
    }
}
