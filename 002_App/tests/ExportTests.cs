using System;
using System.IO;
using System.Linq;
using System.Windows.Forms;
using App.Archive;
using App.Core;
using Ionic.Zip;
using App.Dialogs.WindowsMail;
using Xunit;

/// <summary>
/// Export jobs run by the progress form, handed over as the export dialogs hand them over.
/// </summary>
public class ExportTests : DialogTest
{
	private string Archive()
	{
		string archive = Path.Combine(folder, "archive");
		Directory.CreateDirectory(Path.Combine(archive, "Inbox"));
		File.WriteAllText(Path.Combine(archive, "Inbox", "1.eml"), "Subject: first\r\n\r\nFrom here on\r\n");
		File.WriteAllText(Path.Combine(archive, "Inbox", "2.eml"), "Subject: second\r\n\r\nbody\r\n");
		File.WriteAllText(Path.Combine(archive, "3.eml"), "Subject: third\r\n\r\n>From there\r\n");
		return archive;
	}

	private static string Run(ExportKind kind, object target, string source)
	{
		return Run(kind, target, source, "Work");
	}

	private static string Run(ExportKind kind, object target, string source, string archiveName)
	{
		App.Export.ExportProgress progress = ProjectModule.Forms.ExportProgress;
		progress.CurrentJob = new FolderSelection { folderInfo = kind, AccountObject = target };
		progress.axf = source;
		progress.axg = archiveName;
		string status = null;
		Show(progress, () => progress.ButtonCancel.Text == "Close", () =>
		{
			status = progress.LabelStatus.Text;
			progress.ButtonCancel.PerformClick();
		}, out int messages);
		Assert.Null(progress.CurrentJob);
		return status;
	}

	[Fact]
	public void ZipExportHoldsOneEntryPerMessageBehindThePassword()
	{
		string zip = Path.Combine(folder, "work.zip");
		App.Dialogs.WindowsMail.ArchiveOptions options = new App.Dialogs.WindowsMail.ArchiveOptions { FileName = zip, UseEncryption = true, ArchivePassword = "s3cret", Algorithm = EncryptionAlgorithm.WinZipAes256, Comment = "Work" };
		Assert.Equal("3 messages exported.", Run(ExportKind.Zip, options, Archive()));
		using (ZipFile archive = ZipFile.Read(zip))
		{
			Assert.Equal(3, archive.Count);
			Assert.Equal("Work", archive.Comment);
			Assert.All(archive.Entries, entry => Assert.True(entry.UsesEncryption));
			Assert.Throws<BadPasswordException>(() => archive.Entries.First().Extract(new MemoryStream()));
			MemoryStream text = new MemoryStream();
			archive.Entries.First(entry => entry.FileName.EndsWith("3.eml")).ExtractWithPassword(text, "s3cret");
			Assert.Contains("third", System.Text.Encoding.UTF8.GetString(text.ToArray()));
		}
	}

	[Fact]
	public void ZipExportCancelledWhileItSavesWritesNoFile()
	{
		string archive = Archive();
		for (int i = 0; i < 600; i++)
		{
			File.WriteAllText(Path.Combine(archive, "Inbox", "m" + i + ".eml"), "Subject: " + i + "\r\n\r\n" + new string('x', 4000) + "\r\n");
		}
		string zip = Path.Combine(folder, "work.zip");
		App.Export.ExportProgress progress = ProjectModule.Forms.ExportProgress;
		progress.CurrentJob = new FolderSelection { folderInfo = ExportKind.Zip, AccountObject = new App.Dialogs.WindowsMail.ArchiveOptions { FileName = zip, UseEncryption = true, ArchivePassword = "s3cret", Algorithm = EncryptionAlgorithm.WinZipAes256 } };
		progress.axf = archive;
		string status = null;
		Show(progress, () => progress.ProgressBar1.Value == 100, () =>
		{
			progress.ButtonCancel.PerformClick();
			Timer done = new Timer { Interval = 20 };
			done.Tick += (sender, e) =>
			{
				if (progress.ButtonCancel.Text == "Close")
				{
					done.Dispose();
					status = progress.LabelStatus.Text;
					progress.Close();
				}
			};
			done.Start();
		}, out int messages);
		Assert.Equal("The export was cancelled.", status);
		Assert.False(File.Exists(zip));
	}

	[Fact]
	public void MboxExportHoldsEveryMessageInOrder()
	{
		string mbox = Path.Combine(folder, "work.mbox");
		Run(ExportKind.Mbox, mbox, Archive());
		string[] lines = File.ReadAllLines(mbox);
		Assert.Equal(3, lines.Count(line => line.StartsWith("From ")));
		Assert.Equal(new[] { "Subject: third", "Subject: first", "Subject: second" }, lines.Where(line => line.StartsWith("Subject:")));
		Assert.Contains(">>From there", lines);
		Assert.Contains(">From here on", lines);
	}

	[Fact]
	public void FolderExportWritesOneFilePerMessage()
	{
		string target = Path.Combine(folder, "out");
		Run(ExportKind.FileFolder, target, Archive());
		Assert.Equal(3, Directory.GetFiles(target, "*.eml").Length);
	}

	[Fact]
	public void ImapExportAppendsEveryMessageToTheArchivesFolderOfTheMailbox()
	{
		using (ImapServer server = new ImapServer("ann", "s3cret", "INBOX"))
		{
			Configuration2.ConnectionInfo account = new Configuration2.ConnectionInfo { HostName = "127.0.0.1:" + server.Port, UserNameValue = "ann", PasswordValue = "s3cret" };
			Assert.Equal("3 messages exported.", Run(ExportKind.Imap, account, Archive(), "Work: 2026"));
			Assert.Equal(new[] { "Subject: third", "Subject: first", "Subject: second" }, server.Folders["Work 2026"].Select(message => message.Split('\r')[0]));
			account.PasswordValue = "wrong";
			Assert.StartsWith("The export failed", Run(ExportKind.Imap, account, Archive(), "Work"));
		}
	}
	[Fact]
	public void ExportDialogRefusesAMissingTargetThenHandsTheJobToTheProgressForm()
	{
		string source = Archive(), target = Path.Combine(folder, "out");
		App.Export.ExportForm export = ProjectModule.Forms.ExportToFileFolder;
		export.SourcePath = source;
		export.ArchiveName = "Work";
		Show(export, () => true, () =>
		{
			export.TextBoxTarget.Text = target;
			export.ButtonOK.PerformClick();
			Assert.True(export.Visible);
			Directory.CreateDirectory(target);
			export.ButtonOK.PerformClick();
		}, out int messages);
		Assert.Equal(1, messages);
		Assert.Equal(ExportKind.FileFolder, ProjectModule.Forms.ExportProgress.CurrentJob.folderInfo);
		Assert.Equal(target, ProjectModule.Forms.ExportProgress.CurrentJob.AccountObject);
		Assert.Equal(source, ProjectModule.Forms.ExportProgress.axf);
	}

	[Fact]
	public void MovePutsTheMessageInTheChosenFolder()
	{
		string archive = Archive();
		App.Export.MoveToFolder move = ProjectModule.Forms.MoveToFolder;
		move.ArchiveFolder = archive;
		move.SelectedMessages.Add(Path.Combine(archive, "3.eml"));
		Show(move, () => true, () =>
		{
			move.TreeView1.SelectedNode = move.TreeView1.Nodes[0].Nodes[0];
			move.ButtonOK.PerformClick();
		}, out int messages);
		Assert.False(File.Exists(Path.Combine(archive, "3.eml")));
		Assert.True(File.Exists(Path.Combine(archive, "Inbox", "3.eml")));
	}
}
