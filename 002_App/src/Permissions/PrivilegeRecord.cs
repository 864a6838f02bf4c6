namespace Permissions
{
	using System;
	using System.Reflection;
	using System.Security;
	using App.Dialogs.WindowsMail;
	using Dialogs2;
	using Utilities;

	internal class PrivilegeRecord
	{
		private MailShelf.UserPrivilege privilege;

		[NonSerialized]
		internal static StringResolver Resolver;

		/// <summary>
		/// Once this throws, the type stays unusable in this AppDomain, because a static
		/// constructor is never retried.
		/// </summary>
		static PrivilegeRecord()
		{
			TypeRegistry.hdk(typeof(PrivilegeRecord));
			bool isLicensed = false;
			Assembly assembly = AssemblyGetter.ExecutingAssembly();
			string assemblyName = TextGetter.AssemblyFullName(assembly);
			if (!LicenseValidator.lrq(assemblyName, true, out isLicensed)
				|| !isLicensed
				|| !TextTester.EndsWith(TextGetter.AssemblyName(assembly), Resolver(3177)))
			{
				throw new SecurityException(Resolver(3202));
			}
		}
	}
}
