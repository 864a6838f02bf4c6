using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Windows.Forms;
using Dialogs3;
using Utilities;
using App.Dialogs.WindowsMail;
using Xunit;

/// <summary>
/// The tag, user, file extension, database move, registration, about and schedule dialogs,
/// created as the main window's accessors create them.
/// </summary>
public class OtherDialogTests : DialogTest
{
	[Fact]
	public void TagIsSavedWithItsNameAndColourAndReadBack()
	{
		Base.ColorChooserForm add = ProjectModule.Forms.AddOrEditTag;
		add.Accepted = false;
		int messages;
		Assert.Equal(DialogResult.OK, Show(add, () => add.ColorCode != null, () =>
		{
			((TextBox)add.Controls.Find("TextBox1", true)[0]).Text = "Invoices";
			((Button)add.Controls.Find("Button1", true)[0]).PerformClick();
		}, out messages));
		Assert.Equal(1, messages);
		Assert.Equal("Invoices", LicenseValidator.GetTagName(add.ColorName));
		Assert.Equal("70,130,180", LicenseValidator.GetTagColor(add.ColorName));

		Base.ColorChooserForm edit = ProjectModule.Forms.AddOrEditTag;
		edit.Accepted = true;
		edit.ColorName = add.ColorName;
		edit.ColorCode = null;
		Show(edit, () => edit.ColorCode != null, () =>
		{
			TextBox name = (TextBox)edit.Controls.Find("TextBox1", true)[0];
			Assert.Equal("Invoices", name.Text);
			name.Text = "Paid invoices";
			((Button)edit.Controls.Find("Button1", true)[0]).PerformClick();
		}, out messages);
		Assert.Equal("Paid invoices", LicenseValidator.GetTagName(add.ColorName));
	}

	[Fact]
	public void UserIsAddedThenEditedAndMismatchedPasswordsAreRefused()
	{
		App.Export.UserAccountForm add = ProjectModule.Forms.AddOrEditUser;
		add.SelectedProfile = "#4059";
		int messages;
		Show(add, () => true, () =>
		{
			TextBox[] boxes = new[] { "TextBoxUserName", "TextBoxFullName", "TextBoxPassword", "TextBoxConfirmPassword" }.Select(name => (TextBox)add.Controls.Find(name, true)[0]).ToArray();
			boxes[0].Text = "ann";
			boxes[1].Text = "Ann Smith";
			boxes[2].Text = "s3cret";
			boxes[3].Text = "secret";
			((Button)add.Controls.Find("Button1", true)[0]).PerformClick();
			Assert.True(add.Visible);
			boxes[3].Text = "s3cret";
			((CheckBox)add.Controls.Find("CheckBoxUserIsAdmin", true)[0]).Checked = true;
			((Button)add.Controls.Find("Button1", true)[0]).PerformClick();
		}, out messages);
		Assert.Equal(1, messages);
		Assert.Equal("Ann Smith", LicenseValidator.LoadUser("ann")["TextBoxFullName"]);

		App.Export.UserAccountForm next = ProjectModule.Forms.AddOrEditUser;
		next.SelectedProfile = "#4059";
		Show(next, () =>
		{
			Assert.All(new[] { "TextBoxUserName", "TextBoxFullName", "TextBoxPassword", "TextBoxConfirmPassword" }, name => Assert.Empty(next.Controls.Find(name, true)[0].Text));
			Assert.False(((CheckBox)next.Controls.Find("CheckBoxUserIsAdmin", true)[0]).Checked);
			next.DialogResult = DialogResult.Cancel;
		});

		App.Export.UserAccountForm edit = ProjectModule.Forms.AddOrEditUser;
		edit.SelectedProfile = "#4848";
		edit.SelectedArchive = "ann";
		Show(edit, () => true, () =>
		{
			Assert.Equal("Ann Smith", edit.Controls.Find("TextBoxFullName", true)[0].Text);
			Assert.True(((CheckBox)edit.Controls.Find("CheckBoxUserIsAdmin", true)[0]).Checked);
			edit.Controls.Find("TextBoxUserName", true)[0].Text = "ann.smith";
			((Button)edit.Controls.Find("Button1", true)[0]).PerformClick();
		}, out messages);
		Assert.Empty(LicenseValidator.LoadUser("ann"));
		Assert.Equal("True", LicenseValidator.LoadUser("ann.smith")["CheckBoxUserIsAdmin"]);
	}

	[Fact]
	public void FileExtensionIsEnteredIntoTheNamedList()
	{
		Mail.PasswordEntryForm entry = ProjectModule.Forms.SettingsSecurityAddFileExtensions;
		entry.enteredPassword = "#56597";
		Show(entry, () => true, () =>
		{
			entry.Controls.Find("TextBox1", true)[0].Text = ".exe";
			((Button)entry.Controls.Find("Button1", true)[0]).PerformClick();
		}, out int messages);
		Assert.Equal(".exe", entry.enteredPassword);
		using (var connection = new System.Data.SQLite.SQLiteConnection(LicenseValidator.GetConnectionString()))
		{
			connection.Open();
			Assert.Equal(".exe", new System.Data.SQLite.SQLiteCommand("SELECT Extension FROM FileExtensions WHERE List = '#56597'", connection).ExecuteScalar());
		}
	}

	[Fact]
	public void DatabaseFileIsMovedToTheNewFolder()
	{
		File.WriteAllBytes(GlobalState.Suffix + "#13398", Enumerable.Range(0, 300000).Select(i => (byte)i).ToArray());
		App.Models.ProgressForm move = ProjectModule.Forms.LoadingMoveDatabase;
		move.SourcePath = GlobalState.Suffix;
		move.DestinationPath = Path.Combine(folder, "shared");
		Assert.Equal(DialogResult.OK, move.ShowDialog());
		Assert.False(File.Exists(GlobalState.Suffix + "#13398"));
		Assert.Equal(300000, new FileInfo(Path.Combine(folder, "shared") + "#13398").Length);
	}

	[Fact]
	public void RegistrationRefusesAnEmptyKeyBeforeTheCheckAndShowsTheServersRefusal()
	{
		Dialogs.AboutForm registration = ProjectModule.Forms.Registration;
		Control status = registration.Controls.Find("Label21", true)[0];
		Show(registration, () => true, () =>
		{
			Button register = (Button)registration.Controls.Find("Button1", true)[0];
			register.PerformClick();
			Assert.Equal(string.Empty, status.Text);
			registration.Controls.Find("TextBox1", true)[0].Text = "ABCD-1234";
			register.PerformClick();
			Assert.True(registration.Visible);
			Assert.Equal("The licence server refused the key.", status.Text);
			registration.DialogResult = DialogResult.Cancel;
		}, out int messages);
		Assert.Equal(1, messages);
	}

	[Fact]
	public void UpdateCheckFindsANewerVersionOnTheUpdateServer()
	{
		File.WriteAllText(Path.Combine(folder, "version.txt"), "99.0.0\n");
		using (UpdateServer server = new UpdateServer(folder))
		{
			Environment.SetEnvironmentVariable("UPDATE_SERVER_HOST", server.Host);
			Dialogs2.UpdateCheckForm about = ProjectModule.Forms.About;
			Assert.Equal(DialogResult.OK, Show(about, () => !about.CheckingUpdates, () =>
			{
				Assert.True(about.UpdateAvailable);
				Assert.False(about.LicenseValid);
				Assert.Equal("Unlicensed", about.LabelSubscriptionStatus.Text);
				Control info = about.Controls.Find("LabelUpdateInfo", true)[0];
				Assert.Equal("Version 99.0.0 is available.", info.Text);
				Assert.True(info.Parent.ClientRectangle.Contains(info.Bounds));
				Assert.Empty(about.UpdateItems);
				((Button)about.Controls.Find("Button1", true)[0]).PerformClick();
			}, out int messages));
		}
	}

	[Fact]
	public void ScheduleFormRefusesAWeeklyScheduleWithoutADayAndAMissingPassword()
	{
		App.Dialogs.LiveMail.ScheduleForm schedule = ProjectModule.Forms.ScheduleSettings;
		schedule.sharedText = "Work";
		int messages;
		Show(schedule, () => true, () =>
		{
			TabControl pages = (TabControl)schedule.Controls.Find("TabControl1", true)[0];
			Button ok = (Button)schedule.Controls.Find("Button1", true)[0];
			pages.SelectedTab = pages.TabPages.Cast<TabPage>().Single(page => page.Text == "Weekly");
			ok.PerformClick();
			Assert.True(schedule.Visible);
			((CheckBox)schedule.Controls.Find("CheckBoxWeeklyMonday", true)[0]).Checked = true;
			ok.PerformClick();
			Assert.True(schedule.Visible);
			schedule.DialogResult = DialogResult.Cancel;
		}, out messages);
		Assert.Equal(2, messages);
	}
}
