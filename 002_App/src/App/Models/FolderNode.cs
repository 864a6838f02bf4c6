namespace App.Models
{
	/// <summary>
	/// A mail folder chosen in a folder tree.
	/// </summary>
	internal class FolderNode
	{
	}
}
