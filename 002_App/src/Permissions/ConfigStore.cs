namespace Permissions
{
	/// <summary>
	/// The settings store a licence key reads from.
	/// </summary>
	internal class ConfigStore
	{
	}
}
