using System;
using System.Linq;
using System.Reflection;

namespace ExpoExcel.Tests
{
	/// <summary>
	/// Runs every public static parameterless void method whose name starts with "Test", in every
	/// public class of this assembly (class name order, then method name order), on this thread.
	/// </summary>
	public static class Program
	{
		[STAThread]
		public static int Main()
		{
			int passed = 0, failed = 0;
			foreach (Type type in typeof(Program).Assembly.GetTypes().Where(t => t.IsPublic).OrderBy(t => t.Name, StringComparer.Ordinal))
			{
				foreach (MethodInfo method in type.GetMethods(BindingFlags.Public | BindingFlags.Static)
					.Where(m => m.Name.StartsWith("Test") && m.ReturnType == typeof(void) && m.GetParameters().Length == 0)
					.OrderBy(m => m.Name, StringComparer.Ordinal))
				{
					try
					{
						method.Invoke(null, null);
						passed++;
					}
					catch (TargetInvocationException ex)
					{
						failed++;
						Console.WriteLine("FAIL {0}.{1}: {2}", type.Name, method.Name, ex.InnerException.Message);
					}
				}
			}
			Console.WriteLine("{0} passed, {1} failed", passed, failed);
			return failed > 0 ? 1 : 0;
		}
	}
}
