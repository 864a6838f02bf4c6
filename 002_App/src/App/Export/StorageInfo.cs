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
			Assembly assembly = Holder190.Instance1();
			string assemblyName = Holder191.Instance2(assembly);
			if (!LicenseValidator.lsb(assemblyName, true, out isLicensed)
				|| !isLicensed
				|| !Holder186.Instance4(Holder191.Instance4(assembly), Resolver(3120)))
			{
				throw new SecurityException(Resolver(3145));
			}
		}
	}
}
