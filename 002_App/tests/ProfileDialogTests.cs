using System;
using System.Diagnostics;
using System.IO;
using System.Linq;
using System.Windows.Forms;
using Dialogs3;
using Utilities;
using App.Dialogs.WindowsMail;
using Xunit;

/// <summary>
/// The profile dialogs, created as the main window's accessors create them.
/// </summary>
public class ProfileDialogTests : DialogTest
{
	[Fact]
	public void ServerAccountProfileIsStoredAndEditedAgain()
	{
		App.Dialogs.AccountSettingsForm imap = ProjectModule.Forms.NewProfileImap;
		Assert.Equal(DialogResult.OK, Show(imap, () =>
		{
			Assert.Equal(993, imap.NumericUpDownAccountPort.Value);
			imap.TextBoxAccountEmail.Text = "ann@example.com";
			imap.TextBoxAccountHost.Text = "127.0.0.1";
			imap.TextBoxAccountUser.Text = "ann";
			imap.TextBoxAccountPassword.Text = "s3cret";
			imap.CheckBoxAccountSsl.Checked = true;
			imap.RadioButtonDeleteAfterArchiving.Checked = true;
			imap.Button1.PerformClick();
		}));
		Assert.Equal("#5131", LicenseValidator.GetEmailClientTypeOfProfile("ann@example.com"));
		Assert.NotNull(LicenseValidator.GetImapSettings().ExportProfile("ann@example.com"));
		Assert.Null(LicenseValidator.GetPop3Settings().ExportProfile("ann@example.com"));

		App.Dialogs.AccountSettingsForm edit = ProjectModule.Forms.NewProfileImap;
		edit.isCreatingNewProfileFile = true;
		edit.ProfileName = "ann@example.com";
		Assert.Equal(DialogResult.OK, Show(edit, () =>
		{
			Assert.Equal("127.0.0.1", edit.TextBoxAccountHost.Text);
			Assert.Equal("s3cret", edit.TextBoxAccountPassword.Text);
			Assert.True(edit.CheckBoxAccountSsl.Checked);
			Assert.True(edit.RadioButtonDeleteAfterArchiving.Checked);
			Assert.False(edit.RadioButtonDeleteNever.Checked);
			edit.TextBoxAccountHost.Text = "localhost";
			edit.Button1.PerformClick();
		}));
		Assert.Null(edit.ProfileName);
		Assert.Equal("localhost", LicenseValidator.LoadProfile("ann@example.com")["TextBoxAccountHost"]);
	}

	[Fact]
	public void AnEmptyRequiredFieldKeepsTheDialogOpenAndStoresNothing()
	{
		App.Archive.MboxProfileForm mbox = ProjectModule.Forms.NewProfileMboxFile;
		bool stayedOpen = false;
		int messages;
		DialogResult result = Show(mbox, () => true, () =>
		{
			mbox.TextBoxProfileName.Text = "Old mail";
			mbox.Button1.PerformClick();
			stayedOpen = mbox.Visible;
			mbox.Button2.PerformClick();
		}, out messages);
		Assert.True(stayedOpen);
		Assert.Equal(1, messages);
		Assert.Equal(DialogResult.Cancel, result);
		Assert.Null(LicenseValidator.GetEmailClientTypeOfProfile("Old mail"));
	}

	[Fact]
	public void FileSourceProfileIsStoredAndEditedAgainUnderANewName()
	{
		App.Archive.MboxProfileForm mbox = ProjectModule.Forms.NewProfileMboxFile;
		Show(mbox, () =>
		{
			mbox.TextBoxProfileName.Text = "Old mail";
			mbox.TextBoxMboxPath.Text = Path.Combine(folder, "Inbox.mbox");
			mbox.Button1.PerformClick();
		});
		Assert.Equal(Path.Combine(folder, "Inbox.mbox"), mbox.selectedMboxPath);
		Assert.Equal("#5251", LicenseValidator.GetEmailClientTypeOfProfile("Old mail"));
		Assert.NotNull(LicenseValidator.GetMboxSettings().ExportProfile("Old mail"));

		App.Archive.MboxProfileForm edit = ProjectModule.Forms.NewProfileMboxFile;
		edit.ProfileName = "Old mail";
		Assert.Equal(DialogResult.OK, Show(edit, () =>
		{
			Assert.Equal(Path.Combine(folder, "Inbox.mbox"), edit.TextBoxMboxPath.Text);
			edit.TextBoxProfileName.Text = "Older mail";
			edit.Button1.PerformClick();
		}));
		Assert.Equal(new[] { "Older mail" }, LicenseValidator.GetProfileNames());
	}

	[Fact]
	public void MailClientAccountProfileChoosesAnAccountOfTheClient()
	{
		string store = Path.Combine(folder, "data");
		Directory.CreateDirectory(Path.Combine(store, "Microsoft", "Windows Mail", "Local Folders"));
		File.WriteAllText(Path.Combine(store, "Microsoft", "Windows Mail", "Local Folders", "account{1}.oeaccount"),
			"<MessageAccount><Account_Name type=\"SZ\">Work</Account_Name><SMTP_Email_Address type=\"SZ\">work@example.com</SMTP_Email_Address></MessageAccount>");
		string data = Environment.GetEnvironmentVariable("XDG_DATA_HOME");
		Environment.SetEnvironmentVariable("XDG_DATA_HOME", store);
		try
		{
			App.Dialogs.WindowsMail.WindowsMailOptionsForm windowsMail = ProjectModule.Forms.NewProfileWindowsMail;
			int messages;
			Assert.Equal(DialogResult.OK, Show(windowsMail, () => !windowsMail.BackgroundWorker1.IsBusy && windowsMail.ComboBoxAccountEmail.Items.Count > 0, () =>
			{
				Assert.Equal("work@example.com", windowsMail.ComboBoxAccountEmail.Text);
				Assert.Same(windowsMail.TabPage1, windowsMail.LinkLabelAddIncluded.Parent);
				windowsMail.CheckBoxExcludeSpam.Checked = true;
				windowsMail.Button1.PerformClick();
			}, out messages));
			Assert.Equal("Work", windowsMail.selectedAccountName);
			Assert.Equal("#5213", LicenseValidator.GetEmailClientTypeOfProfile("work@example.com"));
			Assert.NotNull(LicenseValidator.GetWindowsMailSettings().ExportProfile("work@example.com"));

			App.Dialogs.WindowsMail.WindowsMailOptionsForm edit = ProjectModule.Forms.NewProfileWindowsMail;
			edit.ProfileName = "work@example.com";
			Show(edit, () => !edit.BackgroundWorker1.IsBusy && edit.ComboBoxAccountEmail.SelectedIndex >= 0, () =>
			{
				Assert.True(edit.CheckBoxExcludeSpam.Checked);
				edit.Button2.PerformClick();
			}, out messages);
		}
		finally
		{
			Environment.SetEnvironmentVariable("XDG_DATA_HOME", data);
		}
	}

	[Fact]
	public void MozillaProfileListsTheClientsProfilesAndKeepsTheClient()
	{
		string portable = Path.Combine(folder, "portable");
		Directory.CreateDirectory(portable);
		File.WriteAllLines(Path.Combine(portable, "profiles.ini"), new[] { "[General]", "StartWithLastProfile=1", "", "[Profile0]", "Name=default", "IsRelative=1", "Path=Profiles/abc.default", "", "[Profile1]", "Name=other", "IsRelative=0", "Path=" + Path.Combine(folder, "other") });
		ArchiveRuleForms.ProfileSettingsForm mozilla = ProjectModule.Forms.NewProfileMozillaBased;
		mozilla.targetFolder = "Thunderbird";
		mozilla.archiveOnStart = true;
		mozilla.archiveFolder = portable;
		Show(mozilla, () =>
		{
			Assert.Equal(new[] { "default", "other" }, mozilla.ComboBoxProfile.Items.Cast<object>().Select(item => item.ToString()));
			mozilla.ComboBoxProfile.SelectedIndex = 1;
			mozilla.TextBoxProfileName.Text = "Thunderbird at work";
			mozilla.Button1.PerformClick();
		});
		Assert.Equal("#5175", LicenseValidator.GetEmailClientTypeOfProfile("Thunderbird at work"));
		Assert.Equal("Thunderbird", LicenseValidator.GetMozillaSettings().GetClientName("Thunderbird at work"));
		Assert.Equal(Path.Combine(folder, "other"), LicenseValidator.LoadProfile("Thunderbird at work")["ProfileFolder"]);
		Assert.NotNull(LicenseValidator.GetMozillaSettings().ExportProfile("Thunderbird at work"));

		ArchiveRuleForms.ProfileSettingsForm edit = ProjectModule.Forms.NewProfileMozillaBased;
		edit.isCreatingNewProfileFile = true;
		edit.ProfileName = "Thunderbird at work";
		edit.MozillaLikeClient = "Thunderbird";
		edit.archiveOnStart = true;
		edit.archiveFolder = portable;
		Show(edit, () =>
		{
			Assert.Equal("other", edit.ComboBoxProfile.Text);
			edit.Button2.PerformClick();
		});
	}

	[Fact]
	public void FolderPickerListsTheFoldersBelowAndReturnsTheChosenOne()
	{
		Directory.CreateDirectory(Path.Combine(folder, "mail", "2025"));
		Directory.CreateDirectory(Path.Combine(folder, "mail", "2026"));
		Utilities.FolderSelectForm picker = new Utilities.FolderSelectForm();
		picker.SelectedFolder = Path.Combine(folder, "mail");
		Assert.Equal(DialogResult.OK, Show(picker, () =>
		{
			TreeNode root = picker.TreeView1.Nodes.Cast<TreeNode>().Single();
			Assert.Equal(new[] { "2025", "2026" }, root.Nodes.Cast<TreeNode>().Select(node => node.Text));
			picker.TreeView1.SelectedNode = root.Nodes[1];
			picker.Button1.PerformClick();
		}));
		Assert.Equal(Path.Combine(folder, "mail", "2026"), picker.SelectedFolder);
	}

	/// <summary>
	/// The test host swallows a finalizer's exception, so a process of the program's own kind
	/// opens the form through its accessor, collects, and must live on.
	/// </summary>
	[Fact]
	public void PstProfileIsRefusedByItsCheckAndTheProcessSurvivesACollection()
	{
		string driver = Path.Combine(folder, "driver.exe");
		System.CodeDom.Compiler.CompilerResults compiled = new Microsoft.CSharp.CSharpCodeProvider().CompileAssemblyFromSource(
			new System.CodeDom.Compiler.CompilerParameters(new[] { "System.dll" }, driver) { GenerateExecutable = true }, @"
			using System; using System.Reflection;
			static class Driver { static void Main(string[] args) {
				BindingFlags all = BindingFlags.Public | BindingFlags.NonPublic | BindingFlags.Static | BindingFlags.Instance;
				object forms = Assembly.LoadFrom(args[0]).GetType(""App.Dialogs.WindowsMail.ProjectModule"").GetProperty(""Forms"", all).GetValue(null, null);
				try { forms.GetType().GetProperty(""NewProfilePstFile"", all).GetValue(forms, null); }
				catch (TargetInvocationException refused) { Console.WriteLine(refused.InnerException.GetType().Name); }
				for (int i = 0; i < 3; i++) { GC.Collect(); GC.WaitForPendingFinalizers(); }
				Console.WriteLine(""survived"");
			} }");
		Assert.Empty(compiled.Errors);
		ProcessStartInfo start = new ProcessStartInfo("mono", "\"" + driver + "\" \"" + typeof(ProjectModule).Assembly.Location + "\"") { UseShellExecute = false, RedirectStandardOutput = true, RedirectStandardError = true };
		using (Process process = Process.Start(start))
		{
			string output = process.StandardOutput.ReadToEnd() + process.StandardError.ReadToEnd();
			Assert.True(process.WaitForExit(60000));
			Assert.Equal("TypeInitializationException" + Environment.NewLine + "survived" + Environment.NewLine, output);
			Assert.Equal(0, process.ExitCode);
		}
	}

	[Fact]
	public void DeletingAStoredProfileOffWindowsRemovesItsRow()
	{
		LicenseValidator.SaveProfile("Old mail", "#5251", new System.Collections.Generic.Dictionary<string, string> { { "TextBoxMboxPath", "x" } });
		Assert.False(LicenseValidator.IsScheduledTaskExisting("#2874" + Application.ProductName + "#5304Old mail#3989"));
		GC.Collect();
		GC.WaitForPendingFinalizers();
		LicenseValidator.DeleteAccountEntry("Old mail");
		Assert.Null(LicenseValidator.GetEmailClientTypeOfProfile("Old mail"));
	}
}
