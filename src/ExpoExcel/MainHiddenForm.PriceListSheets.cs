/*
 * Reads a line-based text description of cell styles and worksheets, creates the Excel sheets it
 * describes and writes tab-separated rows into cells. CreaStili builds the style table in
 * appParams.ArrStili one line at a time, addressed by the style number from the last line
 * containing "{". AggiungiFoglio gathers settings for one pending sheet in ArrFogli[0], copying
 * print settings from a style named by index. When it sees "@FOGLIO_FIN" it adds the worksheet,
 * applies orientation, margins and column widths, then clears the pending sheet. ScriviRiga splits
 * a data row and passes each non-blank field and its optional style to ScriviCella.
 */
using System;
using System.Drawing;
using Microsoft.Office.Interop.Excel;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace ExpoExcel
{
    public partial class MainHiddenForm : System.Windows.Forms.Form
    {

        /// <summary>
        /// Handles a single line of a style block. A line containing "{" opens style number N, the
        /// text before the brace. CopyArray then resizes ArrStili to N+1 entries, keeping entries
        /// up to the smaller length. For example, "3{" makes NomeStile "3" and ArrStili four
        /// entries long. Because the length always becomes N+1, declaring a lower number after a
        /// higher one drops the higher entries. The style text must convert to a short, or
        /// Conversions throws.
        /// </summary>
        private void CreaStili(ref ApplicationParametersInfo appParams, string riga)
        {
            string nr;

            // InStr is 1-based and returns 0 when the character is absent. The text before the
            // first "{" is therefore Mid(riga, 1, pos - 1). A line with both "{" and "=" both
            // opens a style and sets a property.
            if (Strings.InStr(riga, "{", CompareMethod.Binary) != 0)
            {
                nr = Conversions.ToString(Strings.InStr(riga, "{", CompareMethod.Binary));
                appParams.NomeStile = Strings.Mid(riga, 1, checked((int)Math.Round(Conversions.ToDouble(nr) - 1.0)));
                appParams.ArrStili = (ExcelItemStyleInfo[])Microsoft.VisualBasic.CompilerServices.Utils.CopyArray(appParams.ArrStili, new ExcelItemStyleInfo[checked(Conversions.ToShort(appParams.NomeStile) + 1)]);
            }

            // The line is split at the first "=" only. The key is everything before it and the
            // value is everything after it, including any further "=". For example, "font-size=12"
            // gives voce "font-size" and valore "12". The property always lands on the style
            // numbered by the most recent "{" line.
            if (Strings.InStr(riga, "=", CompareMethod.Binary) != 0)
            {
                nr = Conversions.ToString(Strings.InStr(riga, "=", CompareMethod.Binary));
                string voce = Strings.Mid(riga, 1, checked((int)Math.Round(Conversions.ToDouble(nr) - 1.0)));
                string valore = Strings.Mid(riga, checked((int)Math.Round(Conversions.ToDouble(nr) + 1.0)));

                // Keys are matched case-insensitively through LCase, and keys not listed are
                // ignored. Values are stored as raw strings with no checking; any conversion
                // happens where they are used.
                switch (Strings.LCase(voce))
                {
                    case "allineamento_oriz":
                        appParams.ArrStili[Conversions.ToShort(appParams.NomeStile)].AllineamentoOriz = valore;
                        break;
                    case "allineamento_vert":
                        appParams.ArrStili[Conversions.ToShort(appParams.NomeStile)].AllineamentoVert = valore;
                        break;
                    case "background-color":
                        appParams.ArrStili[Conversions.ToShort(appParams.NomeStile)].BackgroundColor = valore;
                        break;
                    case "border":
                        appParams.ArrStili[Conversions.ToShort(appParams.NomeStile)].Border = valore;
                        break;
                    case "color":
                        appParams.ArrStili[Conversions.ToShort(appParams.NomeStile)].Color = valore;
                        break;
                    case "controllo_testo":
                        appParams.ArrStili[Conversions.ToShort(appParams.NomeStile)].ControlloTesto = valore;
                        break;
                    case "font":
                        appParams.ArrStili[Conversions.ToShort(appParams.NomeStile)].Font_Renamed = valore;
                        break;
                    case "grassetto":
                        appParams.ArrStili[Conversions.ToShort(appParams.NomeStile)].Grassetto = valore;
                        break;
                    case "corsivo":
                        appParams.ArrStili[Conversions.ToShort(appParams.NomeStile)].Corsivo = valore;
                        break;
                    case "sottolineato":
                        appParams.ArrStili[Conversions.ToShort(appParams.NomeStile)].Sottolineato = valore;
                        break;
                    case "font-size":
                        appParams.ArrStili[Conversions.ToShort(appParams.NomeStile)].FontSize = valore;
                        break;
                    case "unionecelle":
                        appParams.ArrStili[Conversions.ToShort(appParams.NomeStile)].UnioneCelle = valore;
                        break;
                    case "row-size":
                        appParams.ArrStili[Conversions.ToShort(appParams.NomeStile)].RowSize = valore;
                        break;
                    case "tipo":
                        appParams.ArrStili[Conversions.ToShort(appParams.NomeStile)].Tipo = valore;
                        break;
                    case "valuta":
                        appParams.ArrStili[Conversions.ToShort(appParams.NomeStile)].Valuta = valore;
                        break;
                    case "decimali":
                        appParams.ArrStili[Conversions.ToShort(appParams.NomeStile)].Decimali = valore;
                        break;
                    case "testo_capo":
                        appParams.ArrStili[Conversions.ToShort(appParams.NomeStile)].TestoCapo = valore;
                        break;
                    case "borderleft":
                        appParams.ArrStili[Conversions.ToShort(appParams.NomeStile)].BorderLeft = valore;
                        break;
                    case "borderright":
                        appParams.ArrStili[Conversions.ToShort(appParams.NomeStile)].BorderRight = valore;
                        break;
                    case "bordertop":
                        appParams.ArrStili[Conversions.ToShort(appParams.NomeStile)].BorderTop = valore;
                        break;
                    case "borderdown":
                        appParams.ArrStili[Conversions.ToShort(appParams.NomeStile)].BorderDown = valore;
                        break;
                    // The print keys are stored on the style only so that AggiungiFoglio can copy
                    // them onto a sheet with a "|N" line.
                    case "margintop_print":
                        appParams.ArrStili[Conversions.ToShort(appParams.NomeStile)].MarginTop = valore;
                        break;
                    case "margindown_print":
                        appParams.ArrStili[Conversions.ToShort(appParams.NomeStile)].MarginDown = valore;
                        break;
                    case "marginleft_print":
                        appParams.ArrStili[Conversions.ToShort(appParams.NomeStile)].MarginLeft = valore;
                        break;
                    case "marginright_print":
                        appParams.ArrStili[Conversions.ToShort(appParams.NomeStile)].MarginRight = valore;
                        break;
                    case "headermargin_print":
                        appParams.ArrStili[Conversions.ToShort(appParams.NomeStile)].HeaderMargin = valore;
                        break;
                    case "footermargin_print":
                        appParams.ArrStili[Conversions.ToShort(appParams.NomeStile)].FooterMargin = valore;
                        break;
                    case "orizalign_print":
                        appParams.ArrStili[Conversions.ToShort(appParams.NomeStile)].OrizAlign = valore;
                        break;
                }
            }
        }

        private void AggiungiFoglio(ref ApplicationParametersInfo appParams, string riga)
        {
            int i;

            // The text after the first "|" must be an integer index of an existing entry in
            // ArrStili. All seven print settings are copied from that style, and empty values are
            // copied too. An empty setting is later skipped, which leaves Excel's default in
            // place.
            if (Strings.InStr(riga, "|", CompareMethod.Binary) != 0)
            {
                i = Strings.InStr(riga, "|", CompareMethod.Binary);
                int indice = Conversions.ToInteger(Strings.Mid(riga, checked(i + 1)));
                appParams.ArrFogli[0].FooterMargin = appParams.ArrStili[indice].FooterMargin;
                appParams.ArrFogli[0].HeaderMargin = appParams.ArrStili[indice].HeaderMargin;
                appParams.ArrFogli[0].MarginDown = appParams.ArrStili[indice].MarginDown;
                appParams.ArrFogli[0].MarginLeft = appParams.ArrStili[indice].MarginLeft;
                appParams.ArrFogli[0].MarginRight = appParams.ArrStili[indice].MarginRight;
                appParams.ArrFogli[0].MarginTop = appParams.ArrStili[indice].MarginTop;
                appParams.ArrFogli[0].OrizAlign = appParams.ArrStili[indice].OrizAlign;
            }

            if (Strings.InStr(riga, "=", CompareMethod.Binary) != 0)
            {
                i = Strings.InStr(riga, "=", CompareMethod.Binary);
                string voce = Strings.Mid(riga, 1, checked(i - 1));
                string valore = Strings.Mid(riga, checked(i + 1));
                switch (voce)
                {
                    // An empty NOME produces "Hotel" followed by nrFoglio, then advances the
                    // counter so unnamed sheets stay distinct. For example, with nrFoglio at 1 the
                    // sheets become "Hotel1" and then "Hotel2". An explicit name does not advance
                    // the counter. appParams.foglio is set in both cases because the page setup
                    // below looks the sheet up by that name.
                    case "NOME":
                        if (Operators.CompareString(valore, "", false) == 0)
                        {
                            appParams.ArrFogli[0].Nome = "Hotel" + Conversions.ToString(appParams.nrFoglio);
                            appParams.foglio = appParams.ArrFogli[0].Nome;
                            appParams.nrFoglio = checked((short)(appParams.nrFoglio + 1));
                        }
                        else
                        {
                            appParams.ArrFogli[0].Nome = valore;
                            appParams.foglio = appParams.ArrFogli[0].Nome;
                        }
                        break;
                    case "ORIENTAMENTO":
                        appParams.ArrFogli[0].Orientamento = valore;
                        break;
                    case "LARGHEZZA_COLONNA":
                        appParams.ArrFogli[0].LarghezzaColonne = valore;
                        break;
                }
            }

            // The marker must match exactly, so surrounding spaces stop it from being recognised.
            // The new sheet is renamed at once, and Excel rejects a name already used in the
            // workbook.
            if (Operators.CompareString(riga, "@FOGLIO_FIN", false) == 0)
            {
                Worksheet worksheet = (Worksheet)activeExcelWorkbook.Sheets.Add(Type.Missing, Type.Missing, Type.Missing, Type.Missing);
                worksheet.Name = appParams.ArrFogli[0].Nome;

                if (Operators.CompareString(appParams.ArrFogli[0].Orientamento, "", false) != 0)
                {
                    // The comparison ignores case through UCase. Any other non-empty value gives
                    // portrait, while an empty value leaves the orientation untouched.
                    if (Operators.CompareString(Strings.UCase(appParams.ArrFogli[0].Orientamento), "ORIZZONTALE", false) == 0)
                    {
                        worksheet.PageSetup.Orientation = XlPageOrientation.xlLandscape;
                    }
                    else
                    {
                        worksheet.PageSetup.Orientation = XlPageOrientation.xlPortrait;
                    }
                }

                if (Operators.CompareString(appParams.ArrFogli[0].FooterMargin, "", false) != 0)
                {
                    // Margins are given in centimetres and converted to points by
                    // CentimetersToPoints; for example, "2" gives about 56.7 points. PageSetup is
                    // reached by late binding through Sheets[appParams.foglio]. This relies on
                    // foglio holding the name assigned to the new sheet in the NOME case.
                    NewLateBinding.LateSetComplex(NewLateBinding.LateGet(activeExcelWorkbook.Sheets[appParams.foglio], null, "PageSetup", new object[0], null, null, null), null, "FooterMargin", new object[] { ExcelApp.CentimetersToPoints(Conversions.ToDouble(appParams.ArrFogli[0].FooterMargin)) }, null, null, false, true);
                }

                if (Operators.CompareString(appParams.ArrFogli[0].HeaderMargin, "", false) != 0)
                {
                    NewLateBinding.LateSetComplex(NewLateBinding.LateGet(activeExcelWorkbook.Sheets[appParams.foglio], null, "PageSetup", new object[0], null, null, null), null, "HeaderMargin", new object[] { ExcelApp.CentimetersToPoints(Conversions.ToDouble(appParams.ArrFogli[0].HeaderMargin)) }, null, null, false, true);
                }

                if (Operators.CompareString(appParams.ArrFogli[0].MarginTop, "", false) != 0)
                {
                    NewLateBinding.LateSetComplex(NewLateBinding.LateGet(activeExcelWorkbook.Sheets[appParams.foglio], null, "PageSetup", new object[0], null, null, null), null, "TopMargin", new object[] { ExcelApp.CentimetersToPoints(Conversions.ToDouble(appParams.ArrFogli[0].MarginTop)) }, null, null, false, true);
                }

                if (Operators.CompareString(appParams.ArrFogli[0].MarginLeft, "", false) != 0)
                {
                    NewLateBinding.LateSetComplex(NewLateBinding.LateGet(activeExcelWorkbook.Sheets[appParams.foglio], null, "PageSetup", new object[0], null, null, null), null, "LeftMargin", new object[] { ExcelApp.CentimetersToPoints(Conversions.ToDouble(appParams.ArrFogli[0].MarginLeft)) }, null, null, false, true);
                }

                if (Operators.CompareString(appParams.ArrFogli[0].MarginDown, "", false) != 0)
                {
                    NewLateBinding.LateSetComplex(NewLateBinding.LateGet(activeExcelWorkbook.Sheets[appParams.foglio], null, "PageSetup", new object[0], null, null, null), null, "BottomMargin", new object[] { ExcelApp.CentimetersToPoints(Conversions.ToDouble(appParams.ArrFogli[0].MarginDown)) }, null, null, false, true);
                }

                if (Operators.CompareString(appParams.ArrFogli[0].MarginRight, "", false) != 0)
                {
                    NewLateBinding.LateSetComplex(NewLateBinding.LateGet(activeExcelWorkbook.Sheets[appParams.foglio], null, "PageSetup", new object[0], null, null, null), null, "RightMargin", new object[] { ExcelApp.CentimetersToPoints(Conversions.ToDouble(appParams.ArrFogli[0].MarginRight)) }, null, null, false, true);
                }

                if (Operators.CompareString(appParams.ArrFogli[0].OrizAlign, "", false) != 0)
                {
                    // The value goes through Conversions.ToBoolean, so it must be text such as
                    // "True" or "False", or a number, where zero gives false.
                    NewLateBinding.LateSetComplex(NewLateBinding.LateGet(activeExcelWorkbook.Sheets[appParams.foglio], null, "PageSetup", new object[0], null, null, null), null, "CenterHorizontally", new object[] { Conversions.ToBoolean(appParams.ArrFogli[0].OrizAlign) }, null, null, false, true);
                }

                if (Operators.CompareString(appParams.ArrFogli[0].LarghezzaColonne, "", false) != 0)
                {
                    // LARGHEZZA_COLONNA is a ";"-separated list of "columns:width" entries.
                    // Columns are either a 2-character column number or a 5-character range. In a
                    // range, characters 1–2 and 4–5 are the bounds and the middle character is
                    // ignored. For example, "01:10;03-05:20" sets column 1 to width 10 and columns
                    // 3, 4 and 5 to width 20.
                    string[] strArr = Strings.Split(appParams.ArrFogli[0].LarghezzaColonne, ";", -1, CompareMethod.Binary);
                    int primo = 0;
                    int ultimo = Information.UBound(strArr, 1);
                    for (int j = primo; j <= ultimo; j++)
                    {
                        string definizione = strArr[j];
                        i = -1;
                        // Entries without ":" are skipped. Column parts of any length other than 2
                        // or 5, such as "1", are also ignored. The width must convert to a short.
                        if (Strings.InStr(definizione, ":", CompareMethod.Binary) != 0)
                        {
                            i = Strings.InStr(definizione, ":", CompareMethod.Binary);
                            string colonne = Strings.Mid(definizione, 1, checked(i - 1));
                            short larghezza = Conversions.ToShort(Strings.Mid(definizione, checked(i + 1)));
                            if (Strings.Len(colonne) == 2)
                            {
                                NewLateBinding.LateSetComplex(worksheet.Columns[(object)Conversions.ToShort(colonne)], null, "ColumnWidth", new object[] { larghezza }, null, null, false, true);
                            }
                            else if (Strings.Len(colonne) == 5)
                            {
                                short primaColonna = Conversions.ToShort(Strings.Mid(colonne, 1, 2));
                                int ultimaColonna = Conversions.ToShort(Strings.Mid(colonne, 4, 2));
                                int inizio = primaColonna;
                                // The range is inclusive at both ends. If the first column is
                                // greater than the last, the loop does not run and nothing is set.
                                for (int k = inizio; k <= ultimaColonna; k++)
                                {
                                    NewLateBinding.LateSetComplex(worksheet.Columns[k], null, "ColumnWidth", new object[] { larghezza }, null, null, false, true);
                                }
                            }
                        }
                    }
                }

                // Replacing the array discards the finished sheet's settings. Each field is only
                // written when its key appears, so without this reset orientation, margins and
                // widths would carry into the next sheet block.
                appParams.ArrFogli = new SheetInfo[1];
            }
        }

        /// <summary>
        /// Writes one data line. The trimmed line is split at tabs, and field k goes to Excel
        /// column k+1, because Excel columns are 1-based. For example, "A\t\tB|2" writes "A" to
        /// column 1, skips column 2 and writes "B" with style "2" to column 3.
        /// </summary>
        private void ScriviRiga(ref ApplicationParametersInfo appParams, Microsoft.Office.Interop.Excel.Worksheet myWorkSheet, string riga)
        {
            string[] strArr = Strings.Split(Strings.Trim(riga), "\t", -1, CompareMethod.Binary);
            int inizio = 0;
            // The loop runs through the index of the last field. The checked cast to short throws
            // OverflowException if a line has more than 32767 fields.
            short ultimo = checked((short)Information.UBound(strArr, 1));
            short colonna = (short)inizio;
            while (colonna <= ultimo)
            {
                short separatore;
                string valore;
                string stile;
                // A field with "|" is split at the first "|", and both the value and the style are
                // trimmed. A field without "|" is passed untrimmed with an empty style.
                if (Strings.InStr(strArr[(int)colonna], "|", CompareMethod.Binary) != 0)
                {
                    separatore = checked((short)Strings.InStr(strArr[(int)colonna], "|", CompareMethod.Binary));
                    valore = Strings.Trim(Strings.Mid(strArr[(int)colonna], 1, checked((int)(separatore - 1))));
                    stile = Strings.Trim(Strings.Mid(strArr[(int)colonna], checked((int)(separatore + 1))));
                    ScriviCella(ref appParams, checked((short)(colonna + 1)), valore, stile);
                }
                else if (Operators.CompareString(Strings.Trim(strArr[(int)colonna]), "", false) != 0)
                {
                    valore = strArr[(int)colonna];
                    stile = "";
                    ScriviCella(ref appParams, checked((short)(colonna + 1)), valore, stile);
                }
                colonna = checked((short)unchecked(colonna + 1));
            }
        }
    }
}
