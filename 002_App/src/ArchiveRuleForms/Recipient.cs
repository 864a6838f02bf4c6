namespace ArchiveRuleForms
{
	/// <summary>
	/// The recipient of an archived message.
	/// </summary>
	internal class Recipient
	{
	}
}
