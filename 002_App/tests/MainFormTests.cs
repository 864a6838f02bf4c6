using System;
using System.Diagnostics;
using System.IO;
using System.Linq;
using AccountSettings;
using App.Settings;
using Dialogs3;
using Utilities;
using Xunit;

/// <summary>
/// The main window cannot be made past its check, so its jobs are tested from behind it: the
/// start, and the helpers and the viewer that the window's handlers call.
/// </summary>
public class MainFormTests : DialogTest
{
	[Fact]
	public void TheStartRunsToTheMainWindowsCheckAndStopsWithItsSecurityException()
	{
		ProcessStartInfo start = new ProcessStartInfo("mono", "\"" + typeof(App.Export.ApplicationInfo).Assembly.Location + "\"")
		{
			UseShellExecute = false,
			RedirectStandardError = true,
			RedirectStandardOutput = true,
		};
		using (Process program = Process.Start(start))
		{
			string errors = program.StandardError.ReadToEnd() + program.StandardOutput.ReadToEnd();
			Assert.True(program.WaitForExit(60000));
			Assert.NotEqual(0, program.ExitCode);
			Assert.Contains("The type initializer for 'App.Settings.MainForm' threw an exception. ---> System.Security.SecurityException", errors);
		}
	}

	[Fact]
	public void SavingASecurityListReplacesItAndLeavesTheOtherListsAlone()
	{
		LicenseValidator.AddFileExtension("#56597", ".exe");
		LicenseValidator.ClearUrlExceptions();
		LicenseValidator.AddUrlException("example.com");
		LicenseValidator.AddUrlException("example.org");
		LicenseValidator.ClearUrlExceptions();
		LicenseValidator.AddUrlException("example.net");
		LicenseValidator.AddRemoteContentRestriction("example.com");

		Assert.Equal(new[] { "example.net" }, LicenseValidator.GetFileExtensions("UrlExceptions"));
		Assert.Equal(new[] { "example.com" }, LicenseValidator.GetFileExtensions("RemoteContentRestrictions"));
		LicenseValidator.RemoveFileException(".exe");
		Assert.Empty(LicenseValidator.GetFileExtensions("#56597"));

		LicenseValidator.GetSecuritySettings().SetAskToVisitUrl(true);
		LicenseValidator.GetSecuritySettings().SetAskToVisitUrl(false);
		Assert.Equal(bool.FalseString, LicenseValidator.GetOption("AskToVisitUrl", null));
	}

	[Fact]
	public void HistoryEntriesAndBlocklistsAreKeptInTheArchive()
	{
		StringDecryptors.SaveHistory(MailShelf.UserAction.ManageSpamFilter, "removed");
		Assert.Single(LicenseValidator.Rows("SELECT Text FROM History WHERE Action = @p0", (int)MailShelf.UserAction.ManageSpamFilter));

		LicenseValidator.AddDnsbl("zen.example");
		LicenseValidator.AddDnsbl("bl.example");
		LicenseValidator.RemoveDnsbl("zen.example");
		Assert.Equal(new[] { "bl.example" }, LicenseValidator.GetDnsbls());
	}

	[Fact]
	public void TheViewerShowsTheChosenMessageAndANameToSaveItUnder()
	{
		string file = Path.Combine(folder, "message.eml");
		File.WriteAllText(file, "From: a@example.com\r\nTo: b@example.com\r\nSubject: Re: a/b\r\nDate: Mon, 14 Dec 2026 10:00:00 +0000\r\n\r\nHello\r\n");
		using (EmailViewer viewer = new EmailViewer())
		{
			viewer.ShowMessage(file);
			Assert.Equal(file, viewer.MessageFile);
			Assert.Contains(viewer.Controls.OfType<System.Windows.Forms.TextBox>(), box => box.Text.Trim() == "Hello");
			Assert.Contains(viewer.Controls.OfType<System.Windows.Forms.Label>(), label => label.Text.Contains("Subject: Re: a/b"));
			viewer.ShowMessage(null);
			Assert.Null(viewer.MessageFile);
		}
		Assert.Equal("Re ab.eml", GlobalState.kyj("Re: a/b"));
	}
}
