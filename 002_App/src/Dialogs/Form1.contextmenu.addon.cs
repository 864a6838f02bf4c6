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
			Assembly assembly = Holder190.Instance1();
			string assemblyName = Holder191.Instance2(assembly);
			if (!LicenseValidator.lsn(assemblyName, true, out isLicensed)
				|| !isLicensed
				|| !Holder186.Instance4(Holder191.Instance4(assembly), Resolver(3107)))
			{
				throw new SecurityException(Resolver(3132));
			}
		}
	}
}
