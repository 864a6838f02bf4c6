namespace App.Dialogs.WindowsMail
{
	using System;
	using System.Reflection;
	using System.Security;
	using Dialogs2;
	using Utilities;

	internal class LicenseGuard
	{
		internal string Host;

		internal int Port;

		internal int Timeout;

		internal bool UseSsl;

		internal string UserName;

		internal string Password;

		[NonSerialized]
		internal static StringResolver Resolver;

		static LicenseGuard()
		{
			TypeRegistry.hdk(typeof(LicenseGuard));
			bool isLicensed = false;
			Assembly assembly = AssemblyGetter.ExecutingAssembly();
			string assemblyName = TextGetter.AssemblyFullName(assembly);
			if (!LicenseValidator.lru(assemblyName, true, out isLicensed)
				|| !isLicensed
				|| !TextTester.EndsWith(TextGetter.AssemblyName(assembly), Resolver(3101)))
			{
				throw new SecurityException(Resolver(3126));
			}
		}
	}
}
