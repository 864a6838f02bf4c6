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
		Assert.Equal("Re ab.eml", GlobalState.MessageFileName("Re: a/b"));
	}

	/// <summary>
	/// The grid of the window: under Mono it chooses a row as it is added, and the viewer is
	/// asked for that row's file then.
	/// </summary>
	[Fact]
	public void ChoosingAFolderListsItsMessagesAndTheViewerShowsTheChosenOne()
	{
		string inbox = Path.Combine(folder, "Inbox");
		Directory.CreateDirectory(inbox);
		for (int i = 0; i < 3; i++)
		{
			File.WriteAllText(Path.Combine(inbox, i + ".eml"), "From: a@example.com\r\nSubject: Message " + i + "\r\n\r\nHello\r\n");
		}
		using (System.Windows.Forms.Form form = new System.Windows.Forms.Form())
		using (EmailViewer viewer = new EmailViewer())
		{
			System.Windows.Forms.DataGridView grid = new System.Windows.Forms.DataGridView { SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect, AllowUserToAddRows = false };
			grid.SelectionChanged += (sender, e) => viewer.ShowMessage(grid.SelectedRows.Count == 1 ? Convert.ToString(grid.SelectedRows[0].Cells[8].Value) : null);
			form.Controls.Add(grid);
			form.Show();
			LicenseValidator.ListMessages(grid, inbox);
			Assert.Equal(3, grid.Rows.Count);
			grid.ClearSelection();
			grid.Rows[1].Selected = true;
			Assert.Equal(grid.Rows[1].Cells[8].Value, viewer.MessageFile);
			Assert.StartsWith("Message ", Convert.ToString(grid.Rows[1].Cells[1].Value));
		}
	}

	[Fact]
	public void HiddenStringResourcesGiveTheNameTheyWereAskedFor()
	{
		foreach (System.Reflection.PropertyInfo text in typeof(Dialogs.StringResources).GetProperties(System.Reflection.BindingFlags.Static | System.Reflection.BindingFlags.NonPublic).Where(property => property.PropertyType == typeof(string)))
		{
			Assert.Matches("^#[0-9]+$", (string)text.GetValue(null));
		}
	}

	[Fact]
	public void ProfileTaskActionsOffWindowsSayThatTheTaskSchedulerNeedsWindows()
	{
		Assert.Contains("needs Windows", Assert.Throws<PlatformNotSupportedException>(() => LicenseValidator.FindTask(LicenseValidator.ProfileTaskName("Old mail"))).Message);
	}

	/// <summary>
	/// The export handlers' own expression: the archive node's text with the chosen node's tag.
	/// </summary>
	[Fact]
	public void ArchiveTreeNodesGiveTheFolderThatTheExportHandlersBuild()
	{
		Directory.CreateDirectory(Path.Combine(GlobalState.Suffix, "Work", "Inbox", "2026"));
		System.Windows.Forms.TreeView tree = new System.Windows.Forms.TreeView();
		LicenseValidator.LoadArchiveTree(tree.Nodes);
		System.Windows.Forms.TreeNode archive = tree.Nodes[0];
		foreach (System.Windows.Forms.TreeNode chosen in new[] { archive, archive.Nodes[0].Nodes[0] })
		{
			string folder = TextGetter.ToText.Invoke(Concatenation.OfObjects.Invoke(TextGetter.NodeText.Invoke(LicenseValidator.GetArchiveNode(chosen)), EnumeratorCurrentReader.NodeTag.Invoke(chosen)));
			Assert.True(Directory.Exists(folder));
			Assert.Equal(Path.GetFullPath(Path.Combine(GlobalState.Suffix, "Work", chosen == archive ? "" : Path.Combine("Inbox", "2026"))).TrimEnd('/'), Path.GetFullPath(folder).TrimEnd('/'));
		}
		Assert.Equal("Work", TextGetter.NodeToolTip.Invoke(archive));
	}

	[Fact]
	public void ProfileExportedToAFileIsImportedWithItsKindAndSettings()
	{
		LicenseValidator.SaveProfile("ann@example.com", "#5131", new System.Collections.Generic.Dictionary<string, string> { { "TextBoxAccountHost", "127.0.0.1" } });
		string file = Path.Combine(folder, GlobalState.RemoveIllegalCharactersForFileName(LicenseValidator.GetImapSettings().ExportProfile("ann@example.com")) + ".profile");
		LicenseValidator.WriteProfileFile("ann@example.com", file);
		LicenseValidator.DeleteAccountEntry("ann@example.com");
		LicenseValidator.ReadProfileFile(file);
		Assert.Equal("#5131", LicenseValidator.GetEmailClientTypeOfProfile("ann@example.com"));
		Assert.Equal("127.0.0.1", LicenseValidator.LoadProfile("ann@example.com")["TextBoxAccountHost"]);
	}

	/// <summary>
	/// The name the schedule dialog registers, and that refreshing looks for, is the one that
	/// ending, enabling, disabling and removing a schedule build.
	/// </summary>
	[Fact]
	public void ScheduledTaskIsNamedAfterTheProgramAndTheProfile()
	{
		Assert.Equal("#2874" + System.Windows.Forms.Application.ProductName + "#5304" + "Old mail" + "#3989", LicenseValidator.ProfileTaskName("Old mail"));
	}

	[Fact]
	public void TrayModeWrittenByTheRadiosIsTheOneOnResizeReads()
	{
		System.Windows.Forms.RadioButton[] radios = { new System.Windows.Forms.RadioButton(), new System.Windows.Forms.RadioButton(), new System.Windows.Forms.RadioButton() };
		radios[2].Checked = true;
		norroRo.Class.IniFile ini = new norroRo.Class.IniFile(GlobalState.Separator);
		LicenseValidator.SaveTrayMode(ini, radios);
		Assert.Equal(2d, ValueConverter.ToDouble.Invoke(ini.GetValue("#3667", "#51739", null)));
		radios[2].Checked = false;
		LicenseValidator.LoadTrayMode(ini, radios);
		Assert.True(radios[2].Checked);
	}

	[Fact]
	public void FontStyleSavedByItsListIsChosenAgainAndGivesTheViewersFont()
	{
		norroRo.Class.IniFile ini = new norroRo.Class.IniFile(GlobalState.Separator);
		System.Windows.Forms.ComboBox styles = new System.Windows.Forms.ComboBox();
		LicenseValidator.LoadFontStyles(ini, styles);
		styles.SelectedIndex = styles.Items.Cast<object>().Select(item => item.ToString()).ToList().IndexOf("Bold");
		ini.IniWriteString("#7240", "#7270", Convert.ToString(((App.Models.AccountProfile)styles.SelectedItem).Value));
		System.Windows.Forms.ComboBox again = new System.Windows.Forms.ComboBox();
		LicenseValidator.LoadFontStyles(ini, again);
		Assert.Equal("Bold", again.SelectedItem.ToString());
		Assert.Equal(System.Drawing.FontStyle.Bold, LicenseValidator.MailFont(ini, System.Drawing.SystemFonts.DefaultFont).Style);
	}

	[Fact]
	public void SearchPutsItsHitsInAResultNodeOfItsOwnThatTheExportsFindAndTheTreeKeeps()
	{
		string inbox = Path.Combine(GlobalState.Suffix, "Work", "Inbox");
		Directory.CreateDirectory(inbox);
		File.WriteAllText(Path.Combine(inbox, "1.eml"), "From: a@example.com\r\nSubject: Invoice 12\r\n\r\nbody\r\n");
		File.WriteAllText(Path.Combine(inbox, "2.eml"), "From: b@example.com\r\nSubject: Re: invoice 13\r\n\r\nbody\r\n");
		File.WriteAllText(Path.Combine(inbox, "3.eml"), "From: invoice@example.com\r\nSubject: Hello\r\n\r\ninvoice\r\n");
		System.Windows.Forms.TreeView tree = new System.Windows.Forms.TreeView();
		LicenseValidator.LoadArchiveTree(tree.Nodes);
		System.Collections.Generic.List<string> hits = LicenseValidator.SearchMessages(tree.Nodes[0].Text, "invoice", 0, 0, new[] { "Subject" });
		Assert.Equal(new[] { "1.eml", "2.eml" }, hits.Select(Path.GetFileName).OrderBy(name => name));
		System.Windows.Forms.TreeNode results = LicenseValidator.AddSearchResults(tree.Nodes[0], "invoice", hits);
		Assert.True(ObjectComparison.Equal.Invoke(EnumeratorCurrentReader.NodeTag.Invoke(results), "#51804", false));
		string folder = Concatenation.OfThree.Invoke(TextGetter.NodeText.Invoke(LicenseValidator.GetArchiveNode(results)), "#52266", TextGetter.NodeText.Invoke(results));
		Assert.Equal(2, Directory.GetFiles(folder, "*.eml").Length);
		Assert.Empty(LicenseValidator.SearchMessages(tree.Nodes[0].Text, "invoice", 0, 0, new[] { "Subject" }).Except(hits));

		LicenseValidator.AddSearchResults(tree.Nodes[0], "invoice", hits.Take(1).ToList());
		LicenseValidator.LoadArchiveTree(tree.Nodes);
		System.Windows.Forms.TreeNode[] kept = tree.Nodes.Find("#51791", true).OrderBy(node => node.Text).ToArray();
		Assert.Equal(new[] { "invoice", "invoice (2)" }, kept.Select(node => node.Text));
		Assert.All(kept, node => Assert.Equal("#51804", node.Tag));
		Assert.Equal(new[] { 2, 1 }, kept.Select(node => Directory.GetFiles(LicenseValidator.FolderOfNode(node)).Length));
		Assert.Equal(new[] { "Inbox" }, tree.Nodes[0].Nodes.Cast<System.Windows.Forms.TreeNode>().Except(kept).Select(node => node.Text));
		System.Collections.Generic.List<string> offered = new System.Collections.Generic.List<string>();
		LicenseValidator.AddFolderTree(new System.Windows.Forms.TreeView().Nodes, GlobalState.Suffix, offered);
		Assert.Equal(3, offered.Count);
	}

	[Fact]
	public void HistoryListsALoggedActionUnderItsFilterOnly()
	{
		LicenseValidator.SetActionsLogged(true);
		if (LicenseValidator.IsActionLogged(MailShelf.UserAction.TagMessage))
		{
			StringDecryptors.LogAction(MailShelf.UserAction.TagMessage, "tagged");
		}
		System.Windows.Forms.ListView list = new System.Windows.Forms.ListView();
		LicenseValidator.ListHistory(list, 1, DateTime.Today, DateTime.Today, (int)MailShelf.UserAction.TagMessage);
		Assert.Equal("tagged", list.Items.Cast<System.Windows.Forms.ListViewItem>().Single().SubItems[2].Text);
		LicenseValidator.ListHistory(list, 1, DateTime.Today, DateTime.Today, (int)MailShelf.UserAction.ProfileDelete);
		Assert.Empty(list.Items);
	}

	[Fact]
	public void DeletingHistoryEntriesRemovesTheChosenRowsOnly()
	{
		LicenseValidator.AddHistory(MailShelf.UserAction.TagMessage, "tagged");
		LicenseValidator.AddHistory(MailShelf.UserAction.ProfileDelete, "deleted");
		System.Windows.Forms.ListView list = new System.Windows.Forms.ListView();
		list.CreateControl();
		LicenseValidator.ListHistory(list, 0, DateTime.Today, DateTime.Today, -1);
		Assert.Equal(2, list.Items.Count);
		list.Items.Cast<System.Windows.Forms.ListViewItem>().Single(item => item.SubItems[2].Text == "tagged").Selected = true;
		LicenseValidator.DeleteHistory(list);
		Assert.Equal("deleted", list.Items.Cast<System.Windows.Forms.ListViewItem>().Single().SubItems[2].Text);
		LicenseValidator.ListHistory(list, 0, DateTime.Today, DateTime.Today, -1);
		Assert.Equal("deleted", list.Items.Cast<System.Windows.Forms.ListViewItem>().Single().SubItems[2].Text);
	}

	[Fact]
	public void EmailAlertSettingsAreReadBackAsSaved()
	{
		norroRo.Class.IniFile ini = new norroRo.Class.IniFile(GlobalState.Separator);
		System.Windows.Forms.Control[] saved = { new System.Windows.Forms.TextBox { Name = "Smtp", Text = "127.0.0.1" }, new System.Windows.Forms.CheckBox { Name = "Ssl", Checked = true }, new System.Windows.Forms.NumericUpDown { Name = "Port", Maximum = 65535, Value = 2525 }, new System.Windows.Forms.TextBox { Name = "Password", Text = "s3cret" } };
		LicenseValidator.SaveEmailAlerts(ini, saved);
		((System.Windows.Forms.TextBox)saved[0]).Text = "localhost";
		LicenseValidator.SaveEmailAlerts(ini, saved);
		Assert.Equal(saved.Length, File.ReadAllLines(GlobalState.Separator).SkipWhile(line => line != "[EmailAlerts]").Skip(1).TakeWhile(line => !line.StartsWith("[")).Count());
		System.Windows.Forms.Control[] read = { new System.Windows.Forms.TextBox { Name = "Smtp" }, new System.Windows.Forms.CheckBox { Name = "Ssl" }, new System.Windows.Forms.NumericUpDown { Name = "Port", Maximum = 65535 }, new System.Windows.Forms.TextBox { Name = "Password" } };
		LicenseValidator.LoadEmailAlerts(ini, read);
		Assert.Equal(saved.Select(LicenseValidator.ValueOf), read.Select(LicenseValidator.ValueOf));
		Assert.DoesNotContain("s3cret", File.ReadAllText(GlobalState.Separator));
	}

	[Fact]
	public void CertificateStoredFromAFileIsListedAndWrittenBackUnchanged()
	{
		string file = Path.Combine(folder, "Ann Smith.pfx");
		byte[] data = { 0x30, 0x82, 0x00, 0xff, 0x10 };
		File.WriteAllBytes(file, data);
		LicenseValidator.StoreCertificate(file);
		Assert.Equal("pfx", LicenseValidator.GetCertificateFormat("Ann Smith"));
		string copy = Path.Combine(folder, "copy.pfx");
		LicenseValidator.WriteCertificate("Ann Smith", copy);
		Assert.Equal(data, File.ReadAllBytes(copy));
	}
}
