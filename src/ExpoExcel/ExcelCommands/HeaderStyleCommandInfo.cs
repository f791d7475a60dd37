namespace ExpoExcel.ExcelCommands
{
	/// <summary>
	/// Classe per la gestione dello stile dell'intestazione
	/// </summary>
	public class HeaderStyleCommandInfo
	{
		/// <summary>
		/// Null means the option was not given, as distinct from an explicit false.
		/// </summary>
		public bool? IncludeEmptyCells = null;
		public bool? LockRowScroll = null;
		public bool? RowFont_Bold = null;
	}
}
