namespace Configuration
{
	/// <summary>
	/// The mail account a session is connected to.
	/// </summary>
	internal class MailSession
	{
	}
}
