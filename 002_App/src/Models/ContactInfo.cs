namespace Models
{
	/// <summary>
	/// No licence check here, so creating one never throws SecurityException.
	/// </summary>
	internal class ContactInfo
	{
		internal string Label;
	}
}
