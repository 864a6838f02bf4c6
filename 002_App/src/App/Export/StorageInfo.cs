namespace App.Export
{
	using System;
	using System.Reflection;
	using System.Security;
	using App.Dialogs.WindowsMail;
	using Dialogs2;
	using Utilities;

	internal class StorageInfo
	{
		internal string Location;

		[NonSerialized]
		internal static StringResolver Resolver;

		static StorageInfo()
		{
			// Registration runs first because the Resolver calls below need Resolver set; if it is
			// null they throw instead.
			TypeRegistry.hdk(typeof(StorageInfo));
			bool isLicensed = false;
			Assembly assembly = AssemblyGetter.ExecutingAssembly();
			string assemblyName = TextGetter.AssemblyFullName(assembly);
			if (!LicenseValidator.lsb(assemblyName, true, out isLicensed)
				|| !isLicensed
				|| !TextTester.EndsWith(TextGetter.AssemblyName(assembly), Resolver(3120)))
			{
				throw new SecurityException(Resolver(3145));
			}
		}
	}
}
