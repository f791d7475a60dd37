using System;
using System.Text.RegularExpressions;

namespace ExpoExcel
{
	/// <summary>
	/// String and array helpers used as extension methods.
	/// </summary>
	static class Extensions
	{
		/// <summary>True for null or "".</summary>
		public static bool IsEmpty(this string value)
		{
			return string.IsNullOrEmpty(value);
		}

		/// <summary>Replaces oldValue at the start of the text only.</summary>
		public static string ReplaceStart(this string value, string oldValue, string newValue)
		{
			return value.StartsWith(oldValue, StringComparison.Ordinal) ? newValue + value.Substring(oldValue.Length) : value;
		}

		/// <summary>Replaces oldValue at the end of the text only.</summary>
		public static string ReplaceEnd(this string value, string oldValue, string newValue)
		{
			return value.EndsWith(oldValue, StringComparison.Ordinal) ? value.Substring(0, value.Length - oldValue.Length) + newValue : value;
		}

		/// <summary>Replaces every oldValue, whatever its case when ignoreCase is set.</summary>
		public static string Replace(this string value, string oldValue, string newValue, bool ignoreCase)
		{
			return Regex.Replace(value, Regex.Escape(oldValue), (newValue ?? "").Replace("$", "$$"), ignoreCase ? RegexOptions.IgnoreCase : RegexOptions.None);
		}

		/// <summary>Removes trimValue from the end of the text as often as it ends with it.</summary>
		public static string TrimEnd(this string value, string trimValue, StringComparison comparisonType)
		{
			while (trimValue.Length > 0 && value.EndsWith(trimValue, comparisonType))
				value = value.Substring(0, value.Length - trimValue.Length);
			return value;
		}

		/// <summary>The first length items of the array.</summary>
		public static T[] SubArray<T>(this T[] array, int length)
		{
			var result = new T[length];
			Array.Copy(array, result, length);
			return result;
		}
	}
}
