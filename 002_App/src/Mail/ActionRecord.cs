namespace Mail
{
	/// <summary>
	/// Wraps one private action value with no static initialisation.
	/// </summary>
	internal class ActionRecord
	{
		private MailShelf.UserAction action;
	}
}
