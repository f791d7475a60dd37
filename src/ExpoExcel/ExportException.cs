/*
 * Exception that carries a message together with the exception it wraps.
 */
using System;

namespace ExpoExcel
{
	public class ExportException : Exception
	{
		public ExportException(string message, Exception innerException) : base(message, innerException)
		{
		}
	}
}
