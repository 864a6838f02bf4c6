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
			Assembly assembly = AssemblyGetter.ExecutingAssembly();
			string assemblyName = TextGetter.AssemblyFullName(assembly);
			if (!LicenseValidator.lte(assemblyName, true, out isLicensed)
				|| !isLicensed
				|| !TextTester.EndsWith(TextGetter.AssemblyName(assembly), Resolver(3122)))
			{
				// The message also comes from Resolver, so a failing resolver replaces the
				// SecurityException with its own exception.
				throw new SecurityException(Resolver(3147));
			}
		}
	}
}
