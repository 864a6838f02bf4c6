namespace Configuration2
{
	/// <summary>
	/// Holds one private folder reference; no licence check runs here.
	/// </summary>
	internal class FolderHolder
	{
		private App.Models.FolderNode folder;
	}
}
