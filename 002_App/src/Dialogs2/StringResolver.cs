namespace Dialogs2
{
	/// <summary>
	/// Gives the text stored under an integer key. The static fields of this type are filled by
	/// TypeRegistry when their class is first used.
	/// </summary>
	internal delegate string StringResolver(int key);
}
