namespace MailShelf
{
	/// <summary>
	/// What a user did, as the action log records it.
	/// </summary>
	internal enum UserAction
	{
		ProfileDelete,
		ProfileSchedule,
		TagMessage,
		TagDelete,
		ManageSpamFilter
	}

	/// <summary>
	/// A right that a user of a multi-user archive may hold.
	/// </summary>
	internal enum UserPrivilege
	{
	}
}
