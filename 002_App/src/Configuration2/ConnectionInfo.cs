namespace Configuration2
{
	/// <summary>
	/// Plain data holder with no licence check; fields start null.
	/// </summary>
	internal class ConnectionInfo
	{
		internal string HostName;

		internal string UserNameValue;

		internal string PasswordValue;
	}
}
