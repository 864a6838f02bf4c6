// Stand-in for the licence verification run time, which is not in this repository. Every
// verification member answers "not verified": it returns false and sets the flag false; the
// licence server's key check refuses every key.
namespace Utilities
{
	internal static partial class LicenseValidator
	{
		private static bool Refuse(out bool verified)
		{
			verified = false;
			return false;
		}

		internal static bool VerifyAssembly(string name, bool strict, out bool verified) { return Refuse(out verified); }
		internal static bool CheckAssembly(string name, bool strict, out bool verified) { return Refuse(out verified); }
		internal static bool Validate(string name, bool strict, out bool verified) { return Refuse(out verified); }
		internal static bool lrz(string name, bool strict, out bool verified) { return Refuse(out verified); }
		internal static bool lru(string name, bool strict, out bool verified) { return Refuse(out verified); }
		internal static bool lrq(string name, bool strict, out bool verified) { return Refuse(out verified); }
		internal static bool lry(string name, bool strict, out bool verified) { return Refuse(out verified); }
		internal static bool lsb(string name, bool strict, out bool verified) { return Refuse(out verified); }
		internal static bool lsc(string name, bool strict, out bool verified) { return Refuse(out verified); }
		internal static bool lsk(string name, bool strict, out bool verified) { return Refuse(out verified); }
		internal static bool lsn(string name, bool strict, out bool verified) { return Refuse(out verified); }
		internal static bool lso(string name, bool strict, out bool verified) { return Refuse(out verified); }
		internal static bool lsu(string name, bool strict, out bool verified) { return Refuse(out verified); }
		internal static bool VerifyAssemblyName(string name, bool strict, out bool verified) { return Refuse(out verified); }
		internal static bool lte(string name, bool strict, out bool verified) { return Refuse(out verified); }

		/// <summary>
		/// Stand-in for the licence server's key check: it refuses every key.
		/// </summary>
		internal static bool CheckLicenseKey(string key, out string answer)
		{
			answer = "The licence server refused the key.";
			return false;
		}

		/// <summary>
		/// The trial's limit on saving an archived message: the message's file, as lii hands it
		/// on, and whether this copy, with no licence, is restricted. It always is.
		/// </summary>
		internal static string lii(string message) { return message; }
		internal static bool lxq(string message) { return true; }
	}
}
