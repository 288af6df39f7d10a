using System;
using System.IO;

namespace SkinEngine.Tests
{
	/// <summary>
	/// Reads what the stand-in skin library writes to the file that SKINENGINE_TRACE names.
	/// </summary>
	static class Trace
	{
		static readonly string path = Path.Combine(Path.GetTempPath(), "skinengine-cs-tests.trace");

		static Trace()
		{
			Environment.SetEnvironmentVariable("SKINENGINE_TRACE", path);
		}

		public static void Clear()
		{
			File.WriteAllText(path, "");
		}

		public static string[] Lines()
		{
			return File.Exists(path) ? File.ReadAllLines(path) : new string[0];
		}
	}
}
