// Stand-in for Microsoft Excel's interop library: the constants and enumerations that ExpoExcel uses.
namespace Microsoft.Office.Interop.Excel
{
	/// <summary>
	/// Each enumeration keeps a few of Excel's members, with the same numeric values.
	/// </summary>
	public enum Constants
	{
		xlBottom = -4107,
		xlCenter = -4108,
		xlLeft = -4131,
		xlRight = -4152,
		xlTop = -4160,
	}

	public enum XlBorderWeight
	{
		xlThin = 2,
		xlThick = 4,
	}

	public enum XlBordersIndex
	{
		xlEdgeLeft = 7,
		xlEdgeTop = 8,
		xlEdgeBottom = 9,
		xlEdgeRight = 10,
	}

	public enum XlPageOrientation
	{
		xlPortrait = 1,
		xlLandscape = 2,
	}

	public enum XlPlatform
	{
		xlWindows = 2,
	}

	public enum XlTextParsingType
	{
		xlDelimited = 1,
	}

	public enum XlTextQualifier
	{
		xlTextQualifierDoubleQuote = 1,
	}

	public enum XlFileFormat
	{
		xlWorkbookNormal = -4143,
	}

	public enum XlSaveAsAccessMode
	{
		xlNoChange = 1,
	}

	public enum XlWindowState
	{
		xlNormal = -4143,
	}
}

namespace Microsoft.Office.Core
{
	public enum MsoAppLanguageID
	{
		msoLanguageIDInstall = 1,
	}
}
