// Stand-in for Outlook's data files (PST), a format that no served package writes, and so for
// the Outlook store that keeps them: the messages that an export hands to a data file are kept as
// EML files in a folder beside it, one subfolder per mailbox folder.
using System.IO;

namespace Outlook
{
	internal static class PstFile
	{
		/// <summary>
		/// The folder that holds the messages of the data file's folder of that name.
		/// </summary>
		internal static string FolderOf(string dataFile, string folder)
		{
			return Path.Combine(dataFile + ".messages", folder);
		}
	}
}
