namespace Base
{
	/// <summary>
	/// Holds one private view state reference; no licence check runs here.
	/// </summary>
	internal class ViewState
	{
		private App.Archive.ViewStateData data;
	}
}
