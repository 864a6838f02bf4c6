namespace Configuration2
{
	using System;
	using System.Reflection;
	using System.Security;
	using App.Dialogs.WindowsMail;
	using Dialogs2;
	using Utilities;

	internal class ServerInfo
	{
		internal string Address;

		[NonSerialized]
		internal static StringResolver Resolver;

		static ServerInfo()
		{
			TypeRegistry.hdk(typeof(ServerInfo));
			bool isLicensed = false;
			Assembly assembly = AssemblyGetter.ExecutingAssembly();
			string assemblyName = TextGetter.AssemblyFullName(assembly);
			// Order matters: isLicensed is read only when the call returned true, and the assembly
			// check runs last.
			if (!LicenseValidator.lsc(assemblyName, true, out isLicensed)
				|| !isLicensed
				|| !TextTester.EndsWith(TextGetter.AssemblyName(assembly), Resolver(3112)))
			{
				throw new SecurityException(Resolver(3137));
			}
		}
	}
}
