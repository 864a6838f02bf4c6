namespace Dialogs
{
	using System;
	using System.Reflection;
	using System.Security;
	using App.Dialogs.WindowsMail;
	using Dialogs2;
	using Utilities;

	internal class SessionInfo
	{
		internal Configuration.MailSession Account;

		internal string Token;

		[NonSerialized]
		internal static StringResolver Resolver;

		/// <summary>
		/// Runs once per AppDomain before first use; if it throws, every later use of SessionInfo
		/// fails with TypeInitializationException.
		/// </summary>
		static SessionInfo()
		{
			TypeRegistry.hdk(typeof(SessionInfo));
			bool isLicensed = false;
			Assembly assembly = AssemblyGetter.ExecutingAssembly();
			string assemblyName = TextGetter.AssemblyFullName(assembly);
			if (!LicenseValidator.lsn(assemblyName, true, out isLicensed)
				|| !isLicensed
				|| !TextTester.EndsWith(TextGetter.AssemblyName(assembly), Resolver(3107)))
			{
				throw new SecurityException(Resolver(3132));
			}
		}
	}
}
