namespace ExpoExcel.ExcelCommands
{
	/// <summary>
	/// Classe per la gestione dello stile della riga
	/// </summary>
	public class RowStyleCommandInfo
	{
		/// <summary>
		/// Null means bold was not specified, as distinct from an explicit false.
		/// </summary>
		public bool? Font_Bold = null;
	}
}
