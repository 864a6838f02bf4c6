namespace Mail
{
	using System;
	using System.Reflection;
	using System.Security;
	using App.Dialogs.WindowsMail;
	using Dialogs2;
	using Utilities;

	internal class MailEnvelope
	{
		internal ColumnSorting.Contact Sender;

		internal ArchiveRuleForms.Recipient Recipient;

		private object firstTag;

		private object secondTag;

		internal string Subject;

		internal string FromAddress;

		internal string ToAddress;

		/// <summary>
		/// Long rather than int, so sizes above 2,147,483,647 bytes fit.
		/// </summary>
		internal long SizeBytes;

		/// <summary>
		/// Stored as text; this type neither parses nor validates a date.
		/// </summary>
		internal string ReceivedAt;

		[NonSerialized]
		internal static StringResolver Resolver;

		static MailEnvelope()
		{
			TypeRegistry.hdk(typeof(MailEnvelope));
			bool isLicensed = false;
			Assembly assembly = AssemblyGetter.ExecutingAssembly();
			string assemblyName = TextGetter.AssemblyFullName(assembly);
			if (!LicenseValidator.lsu(assemblyName, true, out isLicensed)
				|| !isLicensed
				|| !TextTester.EndsWith(TextGetter.AssemblyName(assembly), Resolver(3213)))
			{
				throw new SecurityException(Resolver(3238));
			}
		}
	}
}
