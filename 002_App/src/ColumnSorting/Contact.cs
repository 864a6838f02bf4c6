namespace ColumnSorting
{
	/// <summary>
	/// The sender of an archived message.
	/// </summary>
	internal class Contact
	{
	}
}
