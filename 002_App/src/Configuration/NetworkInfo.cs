namespace Configuration
{
	using System;
	using System.Reflection;
	using System.Security;
	using App.Dialogs.WindowsMail;
	using Dialogs2;
	using Utilities;

	internal class NetworkInfo
	{
		internal string Endpoint;

		[NonSerialized]
		internal static StringResolver Resolver;

		static NetworkInfo()
		{
			TypeRegistry.hdk(typeof(NetworkInfo));
			bool isLicensed = false;
			Assembly assembly = Holder190.Instance1();
			string assemblyName = Holder191.Instance2(assembly);
			if (!LicenseValidator.lte(assemblyName, true, out isLicensed)
				|| !isLicensed
				|| !Holder186.Instance4(Holder191.Instance4(assembly), Resolver(3122)))
			{
				// The message also comes from Resolver, so a failing resolver replaces the
				// SecurityException with its own exception.
				throw new SecurityException(Resolver(3147));
			}
		}
	}
}
