/*
 * Writes one value into a cell of an Excel worksheet and can format that cell first from a
 * numbered style record. The stile argument picks a record from appParams.ArrStili. Each non-empty
 * string field of that record turns on one step: alignment, fill, borders, font, cell merge, row
 * height, number format or wrapping. Every cell access goes through activeExcelWorkbook, sheet
 * appParams.foglio and row appParams.Row, mostly by late binding. Because appParams is passed by
 * reference, a multi-row merge moves appParams.Row forward and the caller sees the new row. After
 * the write, the row's current height is read and assigned back.
 */
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using Microsoft.Office.Interop.Excel;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using Constants = Microsoft.Office.Interop.Excel.Constants;

namespace ExpoExcel
{
	public partial class MainHiddenForm : Form
	{
		/// <summary>
		/// Formats and fills the cell at row appParams.Row, column colonna. An empty stile skips
		/// all formatting and writes valore as text. Otherwise stile must be numeric text that is a
		/// valid index into ArrStili. It is converted with Conversions.ToShort at every style
		/// lookup, so a non-numeric or out-of-range value throws.
		/// </summary>
		private void ScriviCella(ref ApplicationParametersInfo appParams, short colonna, string valore, string stile = "")
		{
			// The steps below run in a fixed order, and each is skipped when its style field is
			// empty. Later steps use appParams.Row as it stands at that moment, so after a
			// multi-row merge they address the last merged row.
			if (Operators.CompareString(stile, "", false) != 0)
			{
				// Number of rows merged by UnioneCelle. It stays 0 when no merge is asked for, and
				// at the end it decides which row receives the text value.
				short righeUnite = 0;
				if (Operators.CompareString(appParams.ArrStili[Conversions.ToShort(stile)].AllineamentoOriz, "", false) != 0)
				{
					// The horizontal name is lowercased before matching, so "Centro" and "CENTRO"
					// both center. Any name other than centro, destra or sinistra leaves the
					// alignment as it is.
					string allineamentoOriz = Strings.LCase(appParams.ArrStili[Conversions.ToShort(stile)].AllineamentoOriz);
					if (Operators.CompareString(allineamentoOriz, "centro", false) == 0)
					{
						// Each format step looks up the cell again through the late-bound
						// Sheets(foglio).Cells(Row, colonna) instead of reusing one reference.
						NewLateBinding.LateSetComplex(NewLateBinding.LateGet(activeExcelWorkbook.Sheets[appParams.foglio], null, "Cells", new object[]
						{
							appParams.Row,
							colonna
						}, null, null, null), null, "HorizontalAlignment", new object[]
						{
							Constants.xlCenter
						}, null, null, false, true);
					}
					else if (Operators.CompareString(allineamentoOriz, "destra", false) == 0)
					{
						NewLateBinding.LateSetComplex(NewLateBinding.LateGet(activeExcelWorkbook.Sheets[appParams.foglio], null, "Cells", new object[]
						{
							appParams.Row,
							colonna
						}, null, null, null), null, "HorizontalAlignment", new object[]
						{
							Constants.xlRight
						}, null, null, false, true);
					}
					else if (Operators.CompareString(allineamentoOriz, "sinistra", false) == 0)
					{
						NewLateBinding.LateSetComplex(NewLateBinding.LateGet(activeExcelWorkbook.Sheets[appParams.foglio], null, "Cells", new object[]
						{
							appParams.Row,
							colonna
						}, null, null, null), null, "HorizontalAlignment", new object[]
						{
							Constants.xlLeft
						}, null, null, false, true);
					}
				}
				if (Operators.CompareString(appParams.ArrStili[Conversions.ToShort(stile)].AllineamentoVert, "", false) != 0)
				{
					// The vertical name is not lowercased and the comparison is binary. Only exact
					// lowercase "basso", "centro" or "alto" take effect; anything else leaves the
					// alignment unchanged.
					string allineamentoVert = appParams.ArrStili[Conversions.ToShort(stile)].AllineamentoVert;
					if (Operators.CompareString(allineamentoVert, "basso", false) == 0)
					{
						NewLateBinding.LateSetComplex(NewLateBinding.LateGet(activeExcelWorkbook.Sheets[appParams.foglio], null, "Cells", new object[]
						{
							appParams.Row,
							colonna
						}, null, null, null), null, "VerticalAlignment", new object[]
						{
							Constants.xlBottom
						}, null, null, false, true);
					}
					else if (Operators.CompareString(allineamentoVert, "centro", false) == 0)
					{
						NewLateBinding.LateSetComplex(NewLateBinding.LateGet(activeExcelWorkbook.Sheets[appParams.foglio], null, "Cells", new object[]
						{
							appParams.Row,
							colonna
						}, null, null, null), null, "VerticalAlignment", new object[]
						{
							Constants.xlCenter
						}, null, null, false, true);
					}
					else if (Operators.CompareString(allineamentoVert, "alto", false) == 0)
					{
						NewLateBinding.LateSetComplex(NewLateBinding.LateGet(activeExcelWorkbook.Sheets[appParams.foglio], null, "Cells", new object[]
						{
							appParams.Row,
							colonna
						}, null, null, null), null, "VerticalAlignment", new object[]
						{
							Constants.xlTop
						}, null, null, false, true);
					}
				}
				// BackgroundColor is a palette index assigned to Interior.ColorIndex, so it must
				// convert to a short.
				if (Operators.CompareString(appParams.ArrStili[Conversions.ToShort(stile)].BackgroundColor, "", false) != 0)
				{
					object cella = RuntimeHelpers.GetObjectValue(NewLateBinding.LateGet(activeExcelWorkbook.Sheets[appParams.foglio], null, "Cells", new object[]
					{
						appParams.Row,
						colonna
					}, null, null, null));
					// The fill is set on the cell's Interior object, reached by a second
					// late-bound property read.
					object interno = RuntimeHelpers.GetObjectValue(NewLateBinding.LateGet(cella, null, "Interior", new object[0], null, null, null));
					NewLateBinding.LateSetComplex(interno, null, "ColorIndex", new object[]
					{
						Conversions.ToShort(appParams.ArrStili[Conversions.ToShort(stile)].BackgroundColor)
					}, null, null, false, true);
				}
				// Border sets the weight of every edge of the cell, or of a column span when
				// UnioneCelle is set. A value of 2 gives a thick line and any other number a thin
				// one. Text that does not convert to a number throws.
				if (Operators.CompareString(appParams.ArrStili[Conversions.ToShort(stile)].Border, "", false) != 0)
				{
					if (Operators.CompareString(appParams.ArrStili[Conversions.ToShort(stile)].UnioneCelle, "", false) == 0)
					{
						// Border is compared as a double, so only a value equal to 2 selects
						// xlThick.
						if (Conversions.ToDouble(appParams.ArrStili[Conversions.ToShort(stile)].Border) == 2.0)
						{
							object cella = RuntimeHelpers.GetObjectValue(NewLateBinding.LateGet(activeExcelWorkbook.Sheets[appParams.foglio], null, "Cells", new object[]
							{
								appParams.Row,
								colonna
							}, null, null, null));
							// Borders read without an index covers all edges of the cell, so the
							// weight is applied to each of them.
							object bordi = RuntimeHelpers.GetObjectValue(NewLateBinding.LateGet(cella, null, "Borders", new object[0], null, null, null));
							NewLateBinding.LateSetComplex(bordi, null, "Weight", new object[]
							{
								XlBorderWeight.xlThick
							}, null, null, false, true);
						}
						else
						{
							object cella = RuntimeHelpers.GetObjectValue(NewLateBinding.LateGet(activeExcelWorkbook.Sheets[appParams.foglio], null, "Cells", new object[]
							{
								appParams.Row,
								colonna
							}, null, null, null));
							object bordi = RuntimeHelpers.GetObjectValue(NewLateBinding.LateGet(cella, null, "Borders", new object[0], null, null, null));
							NewLateBinding.LateSetComplex(bordi, null, "Weight", new object[]
							{
								XlBorderWeight.xlThin
							}, null, null, false, true);
						}
					}
					else
					{
						// UnioneCelle holds fixed-width fields read with the 1-based Strings.Mid.
						// Characters 1-2 are the first column and 4-5 the last column; in the
						// merge step below, 7-8 are the row count. For "02;05;03" this gives
						// columns 2 to 5 and 3 rows. A field that is not numeric stays 0.
						short colonnaInizio = 0;
						short colonnaFine = 0;
						if (Versioned.IsNumeric(Strings.Mid(appParams.ArrStili[Conversions.ToShort(stile)].UnioneCelle, 1, 2)))
						{
							colonnaInizio = Conversions.ToShort(Strings.Mid(appParams.ArrStili[Conversions.ToShort(stile)].UnioneCelle, 1, 2));
						}
						if (Versioned.IsNumeric(Strings.Mid(appParams.ArrStili[Conversions.ToShort(stile)].UnioneCelle, 4, 2)))
						{
							colonnaFine = Conversions.ToShort(Strings.Mid(appParams.ArrStili[Conversions.ToShort(stile)].UnioneCelle, 4, 2));
						}
						if (Conversions.ToDouble(appParams.ArrStili[Conversions.ToShort(stile)].Border) == 2.0)
						{
							// The span border covers only the current row, even when the merge
							// step later joins several rows. Nothing is drawn unless both columns
							// parsed to non-zero values.
							if (colonnaInizio != 0 && colonnaFine != 0)
							{
								// This path builds the span with the typed Worksheet interface and
								// get_Range between the first and last cell, not with late
								// binding.
								Worksheet foglio = (Worksheet)activeExcelWorkbook.Sheets[appParams.foglio];
								object primaCella = RuntimeHelpers.GetObjectValue(foglio.Cells[appParams.Row, colonnaInizio]);
								object ultimaCella = RuntimeHelpers.GetObjectValue(foglio.Cells[appParams.Row, colonnaFine]);
								Range intervallo = foglio.get_Range(primaCella, RuntimeHelpers.GetObjectValue(ultimaCella));
								intervallo.Borders.Weight = XlBorderWeight.xlThick;
							}
						}
						else if (colonnaInizio != 0 && colonnaFine != 0)
						{
							Worksheet foglio = (Worksheet)activeExcelWorkbook.Sheets[appParams.foglio];
							object primaCella = RuntimeHelpers.GetObjectValue(foglio.Cells[appParams.Row, colonnaInizio]);
							object ultimaCella = RuntimeHelpers.GetObjectValue(foglio.Cells[appParams.Row, colonnaFine]);
							Range intervallo = foglio.get_Range(primaCella, RuntimeHelpers.GetObjectValue(ultimaCella));
							intervallo.Borders.Weight = XlBorderWeight.xlThin;
						}
					}
				}
				// Each of the four single-edge fields sets one edge of the cell itself and ignores
				// any merge span: 2 means thick, any other number thin, and non-numeric text
				// throws.
				if (Operators.CompareString(appParams.ArrStili[Conversions.ToShort(stile)].BorderDown, "", false) != 0)
				{
					if (Conversions.ToDouble(appParams.ArrStili[Conversions.ToShort(stile)].BorderDown) == 2.0)
					{
						object cella = RuntimeHelpers.GetObjectValue(NewLateBinding.LateGet(activeExcelWorkbook.Sheets[appParams.foglio], null, "Cells", new object[]
						{
							appParams.Row,
							colonna
						}, null, null, null));
						// Passing xlEdgeBottom to Borders selects only the bottom edge, so the
						// other edges keep the weight set by the Border step.
						object bordo = RuntimeHelpers.GetObjectValue(NewLateBinding.LateGet(cella, null, "Borders", new object[]
						{
							XlBordersIndex.xlEdgeBottom
						}, null, null, null));
						NewLateBinding.LateSetComplex(bordo, null, "Weight", new object[]
						{
							XlBorderWeight.xlThick
						}, null, null, false, true);
					}
					else
					{
						object cella = RuntimeHelpers.GetObjectValue(NewLateBinding.LateGet(activeExcelWorkbook.Sheets[appParams.foglio], null, "Cells", new object[]
						{
							appParams.Row,
							colonna
						}, null, null, null));
						object bordo = RuntimeHelpers.GetObjectValue(NewLateBinding.LateGet(cella, null, "Borders", new object[]
						{
							XlBordersIndex.xlEdgeBottom
						}, null, null, null));
						NewLateBinding.LateSetComplex(bordo, null, "Weight", new object[]
						{
							XlBorderWeight.xlThin
						}, null, null, false, true);
					}
				}
				if (Operators.CompareString(appParams.ArrStili[Conversions.ToShort(stile)].BorderTop, "", false) != 0)
				{
					if (Conversions.ToDouble(appParams.ArrStili[Conversions.ToShort(stile)].BorderTop) == 2.0)
					{
						object cella = RuntimeHelpers.GetObjectValue(NewLateBinding.LateGet(activeExcelWorkbook.Sheets[appParams.foglio], null, "Cells", new object[]
						{
							appParams.Row,
							colonna
						}, null, null, null));
						object bordo = RuntimeHelpers.GetObjectValue(NewLateBinding.LateGet(cella, null, "Borders", new object[]
						{
							XlBordersIndex.xlEdgeTop
						}, null, null, null));
						NewLateBinding.LateSetComplex(bordo, null, "Weight", new object[]
						{
							XlBorderWeight.xlThick
						}, null, null, false, true);
					}
					else
					{
						object cella = RuntimeHelpers.GetObjectValue(NewLateBinding.LateGet(activeExcelWorkbook.Sheets[appParams.foglio], null, "Cells", new object[]
						{
							appParams.Row,
							colonna
						}, null, null, null));
						object bordo = RuntimeHelpers.GetObjectValue(NewLateBinding.LateGet(cella, null, "Borders", new object[]
						{
							XlBordersIndex.xlEdgeTop
						}, null, null, null));
						NewLateBinding.LateSetComplex(bordo, null, "Weight", new object[]
						{
							XlBorderWeight.xlThin
						}, null, null, false, true);
					}
				}
				if (Operators.CompareString(appParams.ArrStili[Conversions.ToShort(stile)].BorderRight, "", false) != 0)
				{
					if (Conversions.ToDouble(appParams.ArrStili[Conversions.ToShort(stile)].BorderRight) == 2.0)
					{
						object cella = RuntimeHelpers.GetObjectValue(NewLateBinding.LateGet(activeExcelWorkbook.Sheets[appParams.foglio], null, "Cells", new object[]
						{
							appParams.Row,
							colonna
						}, null, null, null));
						object bordo = RuntimeHelpers.GetObjectValue(NewLateBinding.LateGet(cella, null, "Borders", new object[]
						{
							XlBordersIndex.xlEdgeRight
						}, null, null, null));
						NewLateBinding.LateSetComplex(bordo, null, "Weight", new object[]
						{
							XlBorderWeight.xlThick
						}, null, null, false, true);
					}
					else
					{
						object cella = RuntimeHelpers.GetObjectValue(NewLateBinding.LateGet(activeExcelWorkbook.Sheets[appParams.foglio], null, "Cells", new object[]
						{
							appParams.Row,
							colonna
						}, null, null, null));
						object bordo = RuntimeHelpers.GetObjectValue(NewLateBinding.LateGet(cella, null, "Borders", new object[]
						{
							XlBordersIndex.xlEdgeRight
						}, null, null, null));
						NewLateBinding.LateSetComplex(bordo, null, "Weight", new object[]
						{
							XlBorderWeight.xlThin
						}, null, null, false, true);
					}
				}
				if (Operators.CompareString(appParams.ArrStili[Conversions.ToShort(stile)].BorderLeft, "", false) != 0)
				{
					if (Conversions.ToDouble(appParams.ArrStili[Conversions.ToShort(stile)].BorderLeft) == 2.0)
					{
						object cella = RuntimeHelpers.GetObjectValue(NewLateBinding.LateGet(activeExcelWorkbook.Sheets[appParams.foglio], null, "Cells", new object[]
						{
							appParams.Row,
							colonna
						}, null, null, null));
						object bordo = RuntimeHelpers.GetObjectValue(NewLateBinding.LateGet(cella, null, "Borders", new object[]
						{
							XlBordersIndex.xlEdgeLeft
						}, null, null, null));
						NewLateBinding.LateSetComplex(bordo, null, "Weight", new object[]
						{
							XlBorderWeight.xlThick
						}, null, null, false, true);
					}
					else
					{
						object cella = RuntimeHelpers.GetObjectValue(NewLateBinding.LateGet(activeExcelWorkbook.Sheets[appParams.foglio], null, "Cells", new object[]
						{
							appParams.Row,
							colonna
						}, null, null, null));
						object bordo = RuntimeHelpers.GetObjectValue(NewLateBinding.LateGet(cella, null, "Borders", new object[]
						{
							XlBordersIndex.xlEdgeLeft
						}, null, null, null));
						NewLateBinding.LateSetComplex(bordo, null, "Weight", new object[]
						{
							XlBorderWeight.xlThin
						}, null, null, false, true);
					}
				}
				// Color is a palette index applied to Font.ColorIndex, which is the text color,
				// not the fill.
				if (Operators.CompareString(appParams.ArrStili[Conversions.ToShort(stile)].Color, "", false) != 0)
				{
					object cella = RuntimeHelpers.GetObjectValue(NewLateBinding.LateGet(activeExcelWorkbook.Sheets[appParams.foglio], null, "Cells", new object[]
					{
						appParams.Row,
						colonna
					}, null, null, null));
					object carattere = RuntimeHelpers.GetObjectValue(NewLateBinding.LateGet(cella, null, "Font", new object[0], null, null, null));
					NewLateBinding.LateSetComplex(carattere, null, "ColorIndex", new object[]
					{
						Conversions.ToShort(appParams.ArrStili[Conversions.ToShort(stile)].Color)
					}, null, null, false, true);
				}
				// The font name is passed unchanged to Font.Name.
				if (Operators.CompareString(appParams.ArrStili[Conversions.ToShort(stile)].Font_Renamed, "", false) != 0)
				{
					object cella = RuntimeHelpers.GetObjectValue(NewLateBinding.LateGet(activeExcelWorkbook.Sheets[appParams.foglio], null, "Cells", new object[]
					{
						appParams.Row,
						colonna
					}, null, null, null));
					object carattere = RuntimeHelpers.GetObjectValue(NewLateBinding.LateGet(cella, null, "Font", new object[0], null, null, null));
					NewLateBinding.LateSetComplex(carattere, null, "Name", new object[]
					{
						appParams.ArrStili[Conversions.ToShort(stile)].Font_Renamed
					}, null, null, false, true);
				}
				// FontSize must also pass IsNumeric. It is converted to a short, so a fractional
				// size such as 10.5 ends up as a whole number.
				if (Operators.CompareString(appParams.ArrStili[Conversions.ToShort(stile)].FontSize, "", false) != 0 && Versioned.IsNumeric(appParams.ArrStili[Conversions.ToShort(stile)].FontSize))
				{
					object cella = RuntimeHelpers.GetObjectValue(NewLateBinding.LateGet(activeExcelWorkbook.Sheets[appParams.foglio], null, "Cells", new object[]
					{
						appParams.Row,
						colonna
					}, null, null, null));
					object carattere = RuntimeHelpers.GetObjectValue(NewLateBinding.LateGet(cella, null, "Font", new object[0], null, null, null));
					NewLateBinding.LateSetComplex(carattere, null, "Size", new object[]
					{
						Conversions.ToShort(appParams.ArrStili[Conversions.ToShort(stile)].FontSize)
					}, null, null, false, true);
				}
				// Bold, italic and underline are parsed with Conversions.ToBoolean. "True",
				// "False" and numeric text are accepted (0 is false, any other number true); other
				// text throws.
				if (Operators.CompareString(appParams.ArrStili[Conversions.ToShort(stile)].Grassetto, "", false) != 0)
				{
					object cella = RuntimeHelpers.GetObjectValue(NewLateBinding.LateGet(activeExcelWorkbook.Sheets[appParams.foglio], null, "Cells", new object[]
					{
						appParams.Row,
						colonna
					}, null, null, null));
					object carattere = RuntimeHelpers.GetObjectValue(NewLateBinding.LateGet(cella, null, "Font", new object[0], null, null, null));
					NewLateBinding.LateSetComplex(carattere, null, "Bold", new object[]
					{
						Conversions.ToBoolean(appParams.ArrStili[Conversions.ToShort(stile)].Grassetto)
					}, null, null, false, true);
				}
				if (Operators.CompareString(appParams.ArrStili[Conversions.ToShort(stile)].Corsivo, "", false) != 0)
				{
					object cella = RuntimeHelpers.GetObjectValue(NewLateBinding.LateGet(activeExcelWorkbook.Sheets[appParams.foglio], null, "Cells", new object[]
					{
						appParams.Row,
						colonna
					}, null, null, null));
					object carattere = RuntimeHelpers.GetObjectValue(NewLateBinding.LateGet(cella, null, "Font", new object[0], null, null, null));
					NewLateBinding.LateSetComplex(carattere, null, "Italic", new object[]
					{
						Conversions.ToBoolean(appParams.ArrStili[Conversions.ToShort(stile)].Corsivo)
					}, null, null, false, true);
				}
				if (Operators.CompareString(appParams.ArrStili[Conversions.ToShort(stile)].Sottolineato, "", false) != 0)
				{
					object cella = RuntimeHelpers.GetObjectValue(NewLateBinding.LateGet(activeExcelWorkbook.Sheets[appParams.foglio], null, "Cells", new object[]
					{
						appParams.Row,
						colonna
					}, null, null, null));
					object carattere = RuntimeHelpers.GetObjectValue(NewLateBinding.LateGet(cella, null, "Font", new object[0], null, null, null));
					NewLateBinding.LateSetComplex(carattere, null, "Underline", new object[]
					{
						Conversions.ToBoolean(appParams.ArrStili[Conversions.ToShort(stile)].Sottolineato)
					}, null, null, false, true);
				}
				// The merge covers columns first to last, from appParams.Row to appParams.Row +
				// rows - 1. Example: with Row 10 and "02;05;03", columns 2-5 of rows 10-12 are
				// merged and appParams.Row becomes 12.
				if (Operators.CompareString(appParams.ArrStili[Conversions.ToShort(stile)].UnioneCelle, "", false) != 0)
				{
					short colonnaInizio = 0;
					short colonnaFine = 0;
					righeUnite = 0;
					if (Versioned.IsNumeric(Strings.Mid(appParams.ArrStili[Conversions.ToShort(stile)].UnioneCelle, 1, 2)))
					{
						colonnaInizio = Conversions.ToShort(Strings.Mid(appParams.ArrStili[Conversions.ToShort(stile)].UnioneCelle, 1, 2));
					}
					if (Versioned.IsNumeric(Strings.Mid(appParams.ArrStili[Conversions.ToShort(stile)].UnioneCelle, 4, 2)))
					{
						colonnaFine = Conversions.ToShort(Strings.Mid(appParams.ArrStili[Conversions.ToShort(stile)].UnioneCelle, 4, 2));
					}
					if (Versioned.IsNumeric(Strings.Mid(appParams.ArrStili[Conversions.ToShort(stile)].UnioneCelle, 7, 2)))
					{
						righeUnite = Conversions.ToShort(Strings.Mid(appParams.ArrStili[Conversions.ToShort(stile)].UnioneCelle, 7, 2));
					}
					if (colonnaInizio != 0 && colonnaFine != 0)
					{
						Worksheet foglio = (Worksheet)activeExcelWorkbook.Sheets[appParams.foglio];
						// A row count of 0, from a missing or non-numeric field, merges within the
						// current row only and leaves appParams.Row unchanged.
						if (righeUnite != 0)
						{
							object primaCella = RuntimeHelpers.GetObjectValue(foglio.Cells[appParams.Row, colonnaInizio]);
							// The last row is computed unchecked and cast to short, so a sum
							// beyond the short range wraps around instead of throwing.
							object ultimaCella = RuntimeHelpers.GetObjectValue(foglio.Cells[(short)unchecked(appParams.Row + righeUnite - 1), colonnaFine]);
							Range intervallo = foglio.get_Range(primaCella, RuntimeHelpers.GetObjectValue(ultimaCella));
							intervallo.MergeCells = true;
							// Because appParams is a ref parameter, this advance is still in place
							// after the call. The text write at the end subtracts righeUnite - 1
							// again to land in the first merged row.
							appParams.Row = (short)(appParams.Row + righeUnite - 1);
						}
						else
						{
							object primaCella = RuntimeHelpers.GetObjectValue(foglio.Cells[appParams.Row, colonnaInizio]);
							object ultimaCella = RuntimeHelpers.GetObjectValue(foglio.Cells[appParams.Row, colonnaFine]);
							Range intervallo = foglio.get_Range(primaCella, RuntimeHelpers.GetObjectValue(ultimaCella));
							intervallo.MergeCells = true;
						}
					}
				}
				// RowSize becomes the height of row appParams.Row and must convert to a double.
				if (Operators.CompareString(appParams.ArrStili[Conversions.ToShort(stile)].RowSize, "", false) != 0)
				{
					object righe = RuntimeHelpers.GetObjectValue(NewLateBinding.LateGet(activeExcelWorkbook.Sheets[appParams.foglio], null, "Rows", new object[]
					{
						appParams.Row
					}, null, null, null));
					NewLateBinding.LateSetComplex(righe, null, "RowHeight", new object[]
					{
						Conversions.ToDouble(appParams.ArrStili[Conversions.ToShort(stile)].RowSize)
					}, null, null, false, true);
				}
				// Decimali "0" through "6" picks a euro currency format with that many decimals.
				// When excelLanguageId equals 1040, the format uses dot for thousands and comma
				// for decimals: for "2" that is "€ #.##0,00" instead of "€ #,##0.00". Any other
				// non-empty value sets no format, but the value is still written as a number
				// below.
				if (Operators.CompareString(appParams.ArrStili[Conversions.ToShort(stile)].Decimali, "", false) != 0)
				{
					string decimali = appParams.ArrStili[Conversions.ToShort(stile)].Decimali;
					if (Operators.CompareString(decimali, Conversions.ToString(0), false) == 0)
					{
						// excelLanguageId is converted to an integer at each check, so it must
						// hold numeric text whenever Decimali is one of the recognised digits.
						if (Conversions.ToInteger(appParams.excelLanguageId) == 1040)
						{
							object cella = RuntimeHelpers.GetObjectValue(NewLateBinding.LateGet(activeExcelWorkbook.Sheets[appParams.foglio], null, "Cells", new object[]
							{
								appParams.Row,
								colonna
							}, null, null, null));
							NewLateBinding.LateSetComplex(cella, null, "NumberFormat", new object[]
							{
								"€ #.##0"
							}, null, null, false, true);
						}
						else
						{
							object cella = RuntimeHelpers.GetObjectValue(NewLateBinding.LateGet(activeExcelWorkbook.Sheets[appParams.foglio], null, "Cells", new object[]
							{
								appParams.Row,
								colonna
							}, null, null, null));
							NewLateBinding.LateSetComplex(cella, null, "NumberFormat", new object[]
							{
								"€ #,##0"
							}, null, null, false, true);
						}
					}
					else if (Operators.CompareString(decimali, Conversions.ToString(1), false) == 0)
					{
						if (Conversions.ToInteger(appParams.excelLanguageId) == 1040)
						{
							object cella = RuntimeHelpers.GetObjectValue(NewLateBinding.LateGet(activeExcelWorkbook.Sheets[appParams.foglio], null, "Cells", new object[]
							{
								appParams.Row,
								colonna
							}, null, null, null));
							NewLateBinding.LateSetComplex(cella, null, "NumberFormat", new object[]
							{
								"€ #.##0,0"
							}, null, null, false, true);
						}
						else
						{
							object cella = RuntimeHelpers.GetObjectValue(NewLateBinding.LateGet(activeExcelWorkbook.Sheets[appParams.foglio], null, "Cells", new object[]
							{
								appParams.Row,
								colonna
							}, null, null, null));
							NewLateBinding.LateSetComplex(cella, null, "NumberFormat", new object[]
							{
								"€ #,##0.0"
							}, null, null, false, true);
						}
					}
					else if (Operators.CompareString(decimali, Conversions.ToString(2), false) == 0)
					{
						if (Conversions.ToInteger(appParams.excelLanguageId) == 1040)
						{
							object cella = RuntimeHelpers.GetObjectValue(NewLateBinding.LateGet(activeExcelWorkbook.Sheets[appParams.foglio], null, "Cells", new object[]
							{
								appParams.Row,
								colonna
							}, null, null, null));
							NewLateBinding.LateSetComplex(cella, null, "NumberFormat", new object[]
							{
								"€ #.##0,00"
							}, null, null, false, true);
						}
						else
						{
							object cella = RuntimeHelpers.GetObjectValue(NewLateBinding.LateGet(activeExcelWorkbook.Sheets[appParams.foglio], null, "Cells", new object[]
							{
								appParams.Row,
								colonna
							}, null, null, null));
							NewLateBinding.LateSetComplex(cella, null, "NumberFormat", new object[]
							{
								"€ #,##0.00"
							}, null, null, false, true);
						}
					}
					else if (Operators.CompareString(decimali, Conversions.ToString(3), false) == 0)
					{
						if (Conversions.ToInteger(appParams.excelLanguageId) == 1040)
						{
							object cella = RuntimeHelpers.GetObjectValue(NewLateBinding.LateGet(activeExcelWorkbook.Sheets[appParams.foglio], null, "Cells", new object[]
							{
								appParams.Row,
								colonna
							}, null, null, null));
							NewLateBinding.LateSetComplex(cella, null, "NumberFormat", new object[]
							{
								"€ #.##0,000"
							}, null, null, false, true);
						}
						else
						{
							object cella = RuntimeHelpers.GetObjectValue(NewLateBinding.LateGet(activeExcelWorkbook.Sheets[appParams.foglio], null, "Cells", new object[]
							{
								appParams.Row,
								colonna
							}, null, null, null));
							NewLateBinding.LateSetComplex(cella, null, "NumberFormat", new object[]
							{
								"€ #,##0.000"
							}, null, null, false, true);
						}
					}
					else if (Operators.CompareString(decimali, Conversions.ToString(4), false) == 0)
					{
						if (Conversions.ToInteger(appParams.excelLanguageId) == 1040)
						{
							object cella = RuntimeHelpers.GetObjectValue(NewLateBinding.LateGet(activeExcelWorkbook.Sheets[appParams.foglio], null, "Cells", new object[]
							{
								appParams.Row,
								colonna
							}, null, null, null));
							NewLateBinding.LateSetComplex(cella, null, "NumberFormat", new object[]
							{
								"€ #.##0,0000"
							}, null, null, false, true);
						}
						else
						{
							object cella = RuntimeHelpers.GetObjectValue(NewLateBinding.LateGet(activeExcelWorkbook.Sheets[appParams.foglio], null, "Cells", new object[]
							{
								appParams.Row,
								colonna
							}, null, null, null));
							NewLateBinding.LateSetComplex(cella, null, "NumberFormat", new object[]
							{
								"€ #,##0.0000"
							}, null, null, false, true);
						}
					}
					else if (Operators.CompareString(decimali, Conversions.ToString(5), false) == 0)
					{
						if (Conversions.ToInteger(appParams.excelLanguageId) == 1040)
						{
							object cella = RuntimeHelpers.GetObjectValue(NewLateBinding.LateGet(activeExcelWorkbook.Sheets[appParams.foglio], null, "Cells", new object[]
							{
								appParams.Row,
								colonna
							}, null, null, null));
							NewLateBinding.LateSetComplex(cella, null, "NumberFormat", new object[]
							{
								"€ #.##0,00000"
							}, null, null, false, true);
						}
						else
						{
							object cella = RuntimeHelpers.GetObjectValue(NewLateBinding.LateGet(activeExcelWorkbook.Sheets[appParams.foglio], null, "Cells", new object[]
							{
								appParams.Row,
								colonna
							}, null, null, null));
							NewLateBinding.LateSetComplex(cella, null, "NumberFormat", new object[]
							{
								"€ #,##0.00000"
							}, null, null, false, true);
						}
					}
					else if (Operators.CompareString(decimali, Conversions.ToString(6), false) == 0)
					{
						if (Conversions.ToInteger(appParams.excelLanguageId) == 1040)
						{
							object cella = RuntimeHelpers.GetObjectValue(NewLateBinding.LateGet(activeExcelWorkbook.Sheets[appParams.foglio], null, "Cells", new object[]
							{
								appParams.Row,
								colonna
							}, null, null, null));
							NewLateBinding.LateSetComplex(cella, null, "NumberFormat", new object[]
							{
								"€ #.##0,000000"
							}, null, null, false, true);
						}
						else
						{
							object cella = RuntimeHelpers.GetObjectValue(NewLateBinding.LateGet(activeExcelWorkbook.Sheets[appParams.foglio], null, "Cells", new object[]
							{
								appParams.Row,
								colonna
							}, null, null, null));
							NewLateBinding.LateSetComplex(cella, null, "NumberFormat", new object[]
							{
								"€ #,##0.000000"
							}, null, null, false, true);
						}
					}
				}
				// Any non-empty TestoCapo, even "False", turns wrapping on, because the value
				// itself is never parsed.
				if (Operators.CompareString(appParams.ArrStili[Conversions.ToShort(stile)].TestoCapo, "", false) != 0)
				{
					object cella = RuntimeHelpers.GetObjectValue(NewLateBinding.LateGet(activeExcelWorkbook.Sheets[appParams.foglio], null, "Cells", new object[]
					{
						appParams.Row,
						colonna
					}, null, null, null));
					NewLateBinding.LateSetComplex(cella, null, "WrapText", new object[]
					{
						true
					}, null, null, false, true);
				}
				// With Decimali set, valore is converted to a double and stored as a number at the
				// current appParams.Row, which after a multi-row merge is the last merged row.
				// Text that does not convert throws.
				if (Operators.CompareString(appParams.ArrStili[Conversions.ToShort(stile)].Decimali, "", false) != 0)
				{
					// Giving Cells a third argument in a late-bound set assigns that argument as
					// the value of cell (row, column).
					NewLateBinding.LateSetComplex(activeExcelWorkbook.Sheets[appParams.foglio], null, "Cells", new object[]
					{
						appParams.Row,
						colonna,
						Conversions.ToDouble(valore)
					}, null, null, false, true);
				}
				else if (righeUnite != 0)
				{
					// Text goes to the first row of the merged block. With appParams.Row now 12
					// and righeUnite 3, the row is 12 - 3 + 1 = 10. This sum is computed as an
					// int, not a short.
					NewLateBinding.LateSetComplex(activeExcelWorkbook.Sheets[appParams.foglio], null, "Cells", new object[]
					{
						appParams.Row - righeUnite + 1,
						colonna,
						valore
					}, null, null, false, true);
				}
				else
				{
					NewLateBinding.LateSetComplex(activeExcelWorkbook.Sheets[appParams.foglio], null, "Cells", new object[]
					{
						appParams.Row,
						colonna,
						valore
					}, null, null, false, true);
				}
			}
			else
			{
				// Without a style the value is written unchanged as text at the current row.
				NewLateBinding.LateSetComplex(activeExcelWorkbook.Sheets[appParams.foglio], null, "Cells", new object[]
				{
					appParams.Row,
					colonna,
					valore
				}, null, null, false, true);
			}
			// This runs on every call, styled or not. The height of row appParams.Row is read, and
			// after a multi-row merge that is the last merged row.
			object rigaCorrente = RuntimeHelpers.GetObjectValue(NewLateBinding.LateGet(activeExcelWorkbook.Sheets[appParams.foglio], null, "Rows", new object[]
			{
				appParams.Row
			}, null, null, null));
			// RowHeight comes back as an object and is converted to a double before being
			// reassigned.
			double altezzaRiga = Conversions.ToDouble(NewLateBinding.LateGet(rigaCorrente, null, "RowHeight", new object[0], null, null, null));
			object rigaDaAggiornare = RuntimeHelpers.GetObjectValue(NewLateBinding.LateGet(activeExcelWorkbook.Sheets[appParams.foglio], null, "Rows", new object[]
			{
				appParams.Row
			}, null, null, null));
			// The same height is assigned back to the row through a second Rows lookup, so the
			// numeric value does not change.
			NewLateBinding.LateSetComplex(rigaDaAggiornare, null, "RowHeight", new object[]
			{
				altezzaRiga
			}, null, null, false, true);
		}
	}
}
