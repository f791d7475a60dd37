namespace ExpoExcel
{
	/// <summary>
	/// One cell style of a price list (@STILE_INI block), its values kept as read from the file.
	/// </summary>
	struct ExcelItemStyleInfo
	{
		public string AllineamentoOriz;
		public string AllineamentoVert;
		public string BackgroundColor;
		public string Border;
		public string Color;
		public string ControlloTesto;
		public string Font_Renamed;
		public string Grassetto;
		public string Corsivo;
		public string Sottolineato;
		public string FontSize;
		public string UnioneCelle;
		public string RowSize;
		public string Tipo;
		public string Valuta;
		public string Decimali;
		public string TestoCapo;
		public string BorderLeft;
		public string BorderRight;
		public string BorderTop;
		public string BorderDown;
		public string MarginTop;
		public string MarginDown;
		public string MarginLeft;
		public string MarginRight;
		public string HeaderMargin;
		public string FooterMargin;
		public string OrizAlign;
	}
}
