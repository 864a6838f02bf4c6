namespace App.Settings
{
	using System;
	using System.Reflection;
	using System.Security;
	using App.Dialogs;
	using App.Dialogs.WindowsMail;
	using Dialogs2;
	using Utilities;

	internal class ConnectionHandler
	{
		private ConnectionChannel channel;

		[NonSerialized]
		internal static StringResolver Resolver;

		/// <summary>
		/// Any of the three failed checks throws the same SecurityException, so callers cannot tell
		/// which one failed.
		/// </summary>
		static ConnectionHandler()
		{
			TypeRegistry.hdk(typeof(ConnectionHandler));
			bool isLicensed = false;
			Assembly assembly = AssemblyGetter.ExecutingAssembly();
			string assemblyName = TextGetter.AssemblyFullName(assembly);
			if (!LicenseValidator.lsk(assemblyName, true, out isLicensed)
				|| !isLicensed
				|| !TextTester.EndsWith(TextGetter.AssemblyName(assembly), Resolver(3127)))
			{
				throw new SecurityException(Resolver(3152));
			}
		}
	}
}
