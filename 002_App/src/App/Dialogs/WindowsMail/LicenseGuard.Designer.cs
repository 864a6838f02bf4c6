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
			Assembly assembly = Holder190.Instance1();
			string assemblyName = Holder191.Instance2(assembly);
			if (!LicenseValidator.lru(assemblyName, true, out isLicensed)
				|| !isLicensed
				|| !Holder186.Instance4(Holder191.Instance4(assembly), Resolver(3101)))
			{
				throw new SecurityException(Resolver(3126));
			}
		}
	}
}
