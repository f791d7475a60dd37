/*
 * Holds shared application state as public fields with no behaviour; NomeStile, CI, nrFoglio and
 * HideHeader get explicit start values, the rest use type defaults.
 */
using System;

namespace ExpoExcel
{
	/// <summary>
	/// Classe di cache per le informazioni generali
	/// </summary>
	class ApplicationParametersInfo
	{
		public string contenutoFile;
		public string nomefile;
		public string foglio;
		public Int16 Row;
		public ExcelItemStyleInfo[] ArrStili;
		public SheetInfo[] ArrFogli;
		public string NomeStile = null;
		public bool CI = false;
		public string CellaMultiplaStile;
		public string CellaMultipla;
		public short nrFoglio = 0;
		public int excelLanguageId;
		public bool HideHeader = false;
	}
}
