using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.IO;
using System.Linq;
using System.Text;
using System.Windows.Forms;
using App.Archive;
using App.Core;
using Ionic.Zip;
using MailKit;
using MailKit.Net.Imap;
using MailKit.Security;
using MimeKit;

namespace Utilities
{
	/// <summary>
	/// The archive tree and export jobs. An archive node is a top-level node of the archive tree:
	/// its text is the archive's folder and its tag the archive's name; a folder node's tag is its
	/// path below the archive's folder. Archived messages are the EML files below a folder.
	/// </summary>
	internal static partial class LicenseValidator
	{
		internal static TreeNode GetArchiveNode(TreeNode node)
		{
			return node.Parent == null ? node : GetArchiveNode(node.Parent);
		}

		/// <summary>
		/// The archive's name as a folder name in a mail client's store: without the characters
		/// that Windows does not allow in one.
		/// </summary>
		internal static string RemoveIllegalCharacters(string archiveName)
		{
			return string.Concat(archiveName.Where(c => "\\/:*?\"<>|".IndexOf(c) < 0 && !char.IsControl(c)));
		}

		/// <summary>
		/// The messages a job exports: those it lists (each entry ends with the message's file,
		/// after the separator), else every EML file below the source, in name order.
		/// </summary>
		internal static List<string> ArchivedMessages(FolderSelection job, string source)
		{
			if (job.selectedFolders != null)
			{
				return job.selectedFolders.Select(entry => entry.Substring(entry.IndexOf(Resolver(5437), StringComparison.Ordinal) + Resolver(5437).Length)).ToList();
			}
			return Directory.GetFiles(source, "*.eml", SearchOption.AllDirectories).OrderBy(file => file, StringComparer.Ordinal).ToList();
		}

		/// <summary>
		/// Writes the job's messages to its target, reporting each one; a cancellation stops it
		/// between two messages. The folder name is the archive's in a mail client's store or a
		/// mailbox.
		/// </summary>
		internal static void ExportMessages(FolderSelection job, string source, string folderName, BackgroundWorker worker, DoWorkEventArgs e)
		{
			List<string> messages = ArchivedMessages(job, source);
			ZipFile zip = job.folderInfo == ExportKind.Zip ? new ZipFile() : null;
			StreamWriter mbox = job.folderInfo == ExportKind.Mbox ? new StreamWriter((string)job.AccountObject, false, new UTF8Encoding(false)) : null;
			string folder = job.folderInfo == ExportKind.FileFolder ? (string)job.AccountObject
				: job.folderInfo == ExportKind.WindowsMail ? Path.Combine(((Models.ContactInfo)job.AccountObject).Label, folderName)
				: job.folderInfo == ExportKind.WindowsLiveMail ? Path.Combine(((App.Models.ProxyInfo)job.AccountObject).Proxy, folderName)
				: job.folderInfo == ExportKind.Pst || job.folderInfo == ExportKind.Outlook ? Outlook.PstFile.FolderOf((string)job.AccountObject, folderName)
				: null;
			ImapClient imap = job.folderInfo == ExportKind.Imap || job.folderInfo == ExportKind.Exchange ? new ImapClient() : null;
			try
			{
				IMailFolder mailbox = imap != null ? MailboxFolder(imap, (Configuration2.ConnectionInfo)job.AccountObject, folderName) : null;
				for (int i = 0; i < messages.Count; i++)
				{
					if (worker.CancellationPending)
					{
						e.Cancel = true;
						break;
					}
					string name = i.ToString("D5") + "_" + Path.GetFileName(messages[i]);
					if (folder != null)
					{
						Directory.CreateDirectory(folder);
						File.Copy(messages[i], Path.Combine(folder, name), true);
					}
					else if (zip != null)
					{
						zip.AddEntry(name, File.ReadAllBytes(messages[i]));
					}
					else if (mailbox != null)
					{
						mailbox.Append(MimeMessage.Load(messages[i]));
					}
					else
					{
						mbox.Write("From MAILER-DAEMON " + File.GetLastWriteTimeUtc(messages[i]).ToString("ddd MMM d HH:mm:ss yyyy", System.Globalization.CultureInfo.InvariantCulture) + "\n");
						foreach (string line in File.ReadAllLines(messages[i]))
						{
							mbox.Write((line.TrimStart('>').StartsWith("From ", StringComparison.Ordinal) ? ">" : string.Empty) + line + "\n");
						}
						mbox.Write("\n");
					}
					worker.ReportProgress(100 * (i + 1) / messages.Count, i + 1);
				}
				if (zip != null && !e.Cancel)
				{
					App.Dialogs.WindowsMail.ArchiveOptions options = (App.Dialogs.WindowsMail.ArchiveOptions)job.AccountObject;
					zip.CompressionLevel = options.Level;
					zip.Comment = options.Comment;
					if (options.UseEncryption)
					{
						zip.Encryption = options.Algorithm == EncryptionAlgorithm.None ? EncryptionAlgorithm.PkzipWeak : options.Algorithm;
						foreach (ZipEntry entry in zip.Entries)
						{
							entry.Password = options.ArchivePassword;
							entry.Encryption = zip.Encryption;
						}
					}
					// Cancel stops the save too: DotNetZip then writes no file.
					zip.SaveProgress += (sender, progress) => progress.Cancel = e.Cancel = worker.CancellationPending;
					zip.Save(options.FileName);
				}
			}
			finally
			{
				zip?.Dispose();
				mbox?.Dispose();
				if (imap != null && imap.IsConnected)
				{
					imap.Disconnect(true);
				}
				imap?.Dispose();
			}
			e.Result = messages.Count;
		}

		/// <summary>
		/// Signs in to the mailbox at the account's host (a port may follow the host name; 993 is
		/// SSL) and gives its folder of that name, made when it is missing.
		/// </summary>
		private static IMailFolder MailboxFolder(ImapClient imap, Configuration2.ConnectionInfo account, string name)
		{
			Uri server = new Uri("imap://" + account.HostName);
			imap.Connect(server.Host, server.IsDefaultPort ? 143 : server.Port, SecureSocketOptions.Auto);
			imap.Authenticate(account.UserNameValue, account.PasswordValue);
			IMailFolder personal = imap.GetFolder(imap.PersonalNamespaces[0]);
			return personal.GetSubfolders(false).FirstOrDefault(folder => folder.Name == name) ?? personal.Create(name, true);
		}

		/// <summary>
		/// Signs in to the IMAP account and adds its folders to the tree, each below its parent and
		/// tagged with its full name, and lists the names; an account that cannot be reached is
		/// reported and adds nothing. A timeout of 0 keeps the client's own.
		/// </summary>
		internal static void AddMailFolderTree(TreeNodeCollection nodes, List<string> folders, string host, int port, bool ssl, string user, string password, int timeout)
		{
			try
			{
				using (ImapClient imap = new ImapClient())
				{
					if (timeout > 0)
					{
						imap.Timeout = timeout;
					}
					imap.Connect(host, port, ssl ? SecureSocketOptions.SslOnConnect : SecureSocketOptions.Auto);
					imap.Authenticate(user, password);
					foreach (IMailFolder folder in imap.GetFolders(imap.PersonalNamespaces[0]).OrderBy(folder => folder.FullName))
					{
						folders.Add(folder.FullName);
						TreeNodeCollection level = nodes;
						string[] parts = folder.FullName.Split(folder.DirectorySeparator);
						for (int i = 0; i < parts.Length; i++)
						{
							string path = string.Join(folder.DirectorySeparator.ToString(), parts, 0, i + 1);
							TreeNode node = level.Cast<TreeNode>().FirstOrDefault(child => (string)child.Tag == path) ?? level.Add(parts[i]);
							node.Tag = path;
							level = node.Nodes;
						}
					}
					imap.Disconnect(true);
				}
			}
			catch (Exception error) when (error is IOException || error is System.Net.Sockets.SocketException || error is MailKit.ProtocolException || error is MailKit.CommandException || error is AuthenticationException || error is TimeoutException || error is UriFormatException)
			{
				MessageBox.Show("The folders could not be listed: " + error.Message, Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Hand);
			}
		}

		/// <summary>
		/// Adds the line to the end of the text box's lines.
		/// </summary>
		internal static void AddLine(TextBox box, string line)
		{
			box.Text = box.Text.Length == 0 ? line : box.Text + Environment.NewLine + line;
		}
	}
}
