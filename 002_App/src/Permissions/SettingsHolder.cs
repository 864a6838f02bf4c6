namespace Permissions
{
	/// <summary>
	/// The My.Settings of the program.
	/// </summary>
	internal static class SettingsHolder
	{
		internal static global::MailShelf.My.MySettings Settings
		{
			get { return global::MailShelf.My.MySettings.Default; }
		}
	}
}
