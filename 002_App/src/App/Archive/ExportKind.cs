namespace App.Archive
{
	/// <summary>
	/// The mail client whose folders an export or archive job reads.
	/// </summary>
	internal enum ExportKind
	{
		WindowsMail,
		WindowsLiveMail
	}

	/// <summary>
	/// The saved state of an archive view.
	/// </summary>
	internal class ViewStateData
	{
	}
}
