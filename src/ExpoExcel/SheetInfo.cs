namespace ExpoExcel
{
	/// <summary>
	/// Settings of the sheet being defined in a price list (@FOGLIO_INI ... @FOGLIO_FIN), kept as
	/// read from the file.
	/// </summary>
	struct SheetInfo
	{
		public string Nome;
		public string Orientamento;
		public string LarghezzaColonne;
		public string FooterMargin;
		public string HeaderMargin;
		public string MarginDown;
		public string MarginLeft;
		public string MarginRight;
		public string MarginTop;
		public string OrizAlign;
	}
}
