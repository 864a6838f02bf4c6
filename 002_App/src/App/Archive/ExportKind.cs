namespace App.Archive
{
	/// <summary>
	/// Where an export job writes the archived messages: a mail client's store, a folder of EML
	/// files, one mbox file or a ZIP file.
	/// </summary>
	internal enum ExportKind
	{
		WindowsMail,
		WindowsLiveMail,
		FileFolder,
		Mbox,
		Zip
	}

	/// <summary>
	/// The saved state of an archive view.
	/// </summary>
	internal class ViewStateData
	{
	}
}
