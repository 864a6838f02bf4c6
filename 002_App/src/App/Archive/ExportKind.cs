namespace App.Archive
{
	/// <summary>
	/// Where an export job writes the archived messages: a mail client's store, a folder of EML
	/// files, one mbox file, a ZIP file, a folder of an IMAP or Exchange mailbox, or an Outlook data
	/// file.
	/// </summary>
	internal enum ExportKind
	{
		WindowsMail,
		WindowsLiveMail,
		FileFolder,
		Mbox,
		Zip,
		Imap,
		Exchange,
		Pst,
		Outlook
	}

	/// <summary>
	/// The saved state of an archive view.
	/// </summary>
	internal class ViewStateData
	{
	}
}
