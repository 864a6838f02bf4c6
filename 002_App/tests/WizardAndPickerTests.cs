using System;
using System.Data.SQLite;
using System.IO;
using System.Linq;
using System.Windows.Forms;
using App.Dialogs.WindowsMail;
using Dialogs3;
using Xunit;

/// <summary>
/// The forms that read ProjectModule: the database set-up wizard, the custom SQL query and the
/// IMAP folder picker.
/// </summary>
public class WizardAndPickerTests : DialogTest
{
	[Fact]
	public void SharedFolderPageMovesTheDatabaseToTheNewFolderAndTheIniNamesIt()
	{
		string database = GlobalState.Checksum;
		string shared = Path.Combine(folder, "shared");
		App.Dialogs.DatabaseSetupForm wizard = new App.Dialogs.DatabaseSetupForm();
		Show(wizard, () => true, () =>
		{
			wizard.TabControl1.SelectedTab = wizard.TabPage8;
			wizard.TextBox1.Text = shared;
			wizard.ButtonTabPage8Next.PerformClick();
			Assert.Same(wizard.TabPage7, wizard.TabControl1.SelectedTab);
			wizard.ButtonTabPage7Close.PerformClick();
		}, out int messages);
		Assert.False(File.Exists(database));
		Assert.True(File.Exists(shared + "#13398"));
		string[] ini = File.ReadAllLines(GlobalState.Separator);
		Assert.Contains("#13199=" + shared, ini);
		Assert.Contains("#4941=#4954", ini);
		Assert.DoesNotContain(ini, line => line.StartsWith("#13715="));
		Assert.Equal(shared + "#13398", GlobalState.Checksum);
		Assert.True(GlobalState.IsLocked);
	}

	[Fact]
	public void CustomQueryShowsTheRowsAndTheErrorOfABadQuery()
	{
		string path = Path.Combine(folder, "data", "test.sqlite");
		Directory.CreateDirectory(Path.GetDirectoryName(path));
		using (SQLiteConnection connection = new SQLiteConnection("Data Source=" + path, true))
		using (SQLiteCommand command = new SQLiteCommand("CREATE TABLE t (name TEXT); INSERT INTO t VALUES ('b'), ('a');", connection))
		{
			connection.Open();
			command.ExecuteNonQuery();
		}
		App.Dialogs.Tree.FolderTreeForm query = new App.Dialogs.Tree.FolderTreeForm();
		Show(query, () => query.TreeView1.Nodes.Count == 2, () =>
		{
			TreeNode sql = query.TreeView1.Nodes.Cast<TreeNode>().Single(node => (string)node.Tag == path).Nodes[0];
			sql.Text = "SELECT name FROM t ORDER BY name";
			query.TreeView1.SelectedNode = sql;
			query.Button1.PerformClick();
			Assert.Equal(new[] { "name = a", "name = b" }, sql.Nodes.Cast<TreeNode>().Select(row => row.Text));
			sql.Text = "SELECT name FROM missing";
			query.Button1.PerformClick();
			sql.Text = " ";
			query.Button1.PerformClick();
			query.Close();
		}, out int messages);
		Assert.Equal(2, messages);
	}

	[Fact]
	public void ImapFolderPickerListsTheServersFoldersAndAddsTheChosenOneToTheProfile()
	{
		using (ImapServer server = new ImapServer("anna", "pw", "INBOX", "Archive", "Archive/2024"))
		{
			App.Dialogs.AccountSettingsForm imap = ProjectModule.Forms.NewProfileImap;
			Show(imap, () =>
			{
				imap.TextBoxAccountHost.Text = "127.0.0.1";
				imap.NumericUpDownAccountPort.Value = server.Port;
				imap.CheckBoxAccountSsl.Checked = false;
				imap.TextBoxAccountUser.Text = "anna";
				imap.TextBoxAccountPassword.Text = "pw";
				imap.NumericUpDownAccountTimeout.Value = 30;
				WhenShown<App.Core.FolderTreeForm2>(picker =>
				{
					Assert.Equal(new[] { "Archive", "INBOX" }, picker.TreeView1.Nodes.Cast<TreeNode>().Select(node => node.Text));
					picker.TreeView1.SelectedNode = picker.TreeView1.Nodes[0].Nodes[0];
					picker.Button1.PerformClick();
				});
				ClickFolderLink(imap);
				Assert.Equal("Archive/2024", imap.TextBoxIncludedFolders.Text);
				imap.Button2.PerformClick();
			});
		}
	}

	[Fact]
	public void ImapFolderPickerReportsAHostWithAPortAndLeavesTheProfileOpen()
	{
		App.Dialogs.AccountSettingsForm imap = ProjectModule.Forms.NewProfileImap;
		int messages;
		Show(imap, () => true, () =>
		{
			imap.TextBoxAccountHost.Text = "127.0.0.1:1143";
			WhenShown<App.Core.FolderTreeForm2>(picker => picker.Close());
			ClickFolderLink(imap);
			Assert.True(imap.Visible);
			imap.Button2.PerformClick();
		}, out messages);
		Assert.Equal(1, messages);
	}

	private static void ClickFolderLink(App.Dialogs.AccountSettingsForm imap)
	{
		typeof(LinkLabel).GetMethod("OnLinkClicked", System.Reflection.BindingFlags.Instance | System.Reflection.BindingFlags.NonPublic).Invoke(imap.LinkLabelAddIncluded, new object[] { new LinkLabelLinkClickedEventArgs(imap.LinkLabelAddIncluded.Links[0]) });
	}

	[Fact]
	public void WizardNextAndBackFollowThePath()
	{
		App.Dialogs.DatabaseSetupForm wizard = new App.Dialogs.DatabaseSetupForm();
		Show(wizard, () =>
		{
			wizard.ButtonTabPage1Next.PerformClick();
			Assert.Same(wizard.TabPage2, wizard.TabControl1.SelectedTab);
			wizard.RadioButton2.Checked = true;
			wizard.ButtonTabPage2Next.PerformClick();
			Assert.Same(wizard.TabPage3, wizard.TabControl1.SelectedTab);
			wizard.ButtonTabPage3Back.PerformClick();
			Assert.Same(wizard.TabPage2, wizard.TabControl1.SelectedTab);
			wizard.ButtonTabPage2Cancel.PerformClick();
		});
		Assert.False(wizard.Visible);
	}

	[Fact]
	public void SqlServerPageOpensEmptyWithNoServerSaved()
	{
		App.Dialogs.DatabaseSetupForm wizard = new App.Dialogs.DatabaseSetupForm();
		Show(wizard, () =>
		{
			wizard.TabControl1.SelectedTab = wizard.TabPage5;
			Assert.Equal("", wizard.ComboBoxMsSqlServer.Text);
			Assert.Empty(wizard.ComboBoxMsSqlServer.Items);
			wizard.Close();
		});
		Assert.False(wizard.Visible);
	}
}
