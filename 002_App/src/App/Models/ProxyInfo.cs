namespace App.Models
{
	using System;
	using System.Reflection;
	using System.Security;
	using App.Dialogs.WindowsMail;
	using Dialogs2;
	using Utilities;

	internal class ProxyInfo
	{
		internal string Proxy;

		[NonSerialized]
		internal static StringResolver Resolver;

		static ProxyInfo()
		{
			TypeRegistry.hdk(typeof(ProxyInfo));
			bool isLicensed = false;
			Assembly assembly = AssemblyGetter.ExecutingAssembly();
			string assemblyName = TextGetter.AssemblyFullName(assembly);
			// Each holder calls its own validator method, and a failure here disables only this
			// type.
			if (!LicenseValidator.lso(assemblyName, true, out isLicensed)
				|| !isLicensed
				|| !TextTester.EndsWith(TextGetter.AssemblyName(assembly), Resolver(3124)))
			{
				throw new SecurityException(Resolver(3149));
			}
		}
	}
}
