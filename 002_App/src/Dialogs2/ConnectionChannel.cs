namespace Dialogs2
{
	/// <summary>
	/// Where the archive database lives.
	/// </summary>
	internal enum ConnectionChannel
	{
		SharedFolder,
		MsSqlServer
	}
}
