using System.Diagnostics;
using System.IO;
using Xunit;

// Every test works on the one set of database files in the output's Data folder.
[assembly: CollectionBehavior(DisableTestParallelization = true)]

namespace CalvaLia.Tests
{
	/// <summary>
	/// Makes Data/*.vdb3 anew from the shipped schema scripts that Database.targets copies there.
	/// </summary>
	public static class FreshDatabase
	{
		public static void Make()
		{
			string sDir = Path.Combine(System.AppDomain.CurrentDomain.BaseDirectory, "Data");
			foreach (string sName in new[] { "PrilaNia", "DDVins", "DDVehImg" })
			{
				string sFile = Path.Combine(sDir, sName + ".vdb3");
				File.Delete(sFile);
				ProcessStartInfo psi = new ProcessStartInfo("sqlite3", "\"" + sFile + "\" \".read '" + Path.Combine(sDir, sName + ".sql") + "'\"");
				psi.UseShellExecute = false;
				using (Process p = Process.Start(psi))
				{
					p.WaitForExit();
					Assert.Equal(0, p.ExitCode);
				}
			}
		}
	}
}
