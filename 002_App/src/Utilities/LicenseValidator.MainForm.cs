using System;
using System.Collections.Generic;
using System.Data.Common;
using System.Diagnostics;
using System.Drawing;
using System.IO;
using System.Linq;
using System.Windows.Forms;
using App.Settings;
using Dialogs3;
using norroRo.Class;

namespace Utilities
{
	/// <summary>
	/// The helpers that the main window's jobs call with the window: the search, tray and window
	/// state, the security, certificate, user, tag and e-mail alert settings.
	/// </summary>
	internal static partial class LicenseValidator
	{
		/// <summary>
		/// The rows of the query, each as its column values.
		/// </summary>
		internal static List<object[]> Rows(string sql, params object[] values)
		{
			List<object[]> rows = new List<object[]>();
			using (DbConnection connection = OpenConnection())
			using (DbCommand command = Command(connection, sql, values))
			using (DbDataReader reader = command.ExecuteReader())
			{
				while (reader.Read())
				{
					object[] row = new object[reader.FieldCount];
					reader.GetValues(row);
					rows.Add(row);
				}
			}
			return rows;
		}

		/// <summary>
		/// The Search button can run once there is text to look for and a part of the message to
		/// look in.
		/// </summary>
		internal static void RefreshSearch(MainForm form)
		{
			bool anyField = form.CheckBoxSearchFrom.Checked || form.CheckBoxSearchTo.Checked || form.CheckBoxSearchReplyTo.Checked || form.CheckBoxSearchCc.Checked || form.CheckBoxSearchBcc.Checked || form.CheckBoxSearchSubject.Checked || form.CheckBoxSearchBody.Checked || form.CheckBoxSearchHeaders.Checked || form.CheckBoxAttachmentFileNames.Checked;
			form.ButtonSearch.Enabled = anyField && form.TextBoxSearchString.Text.Trim().Length > 0;
		}

		internal static void UpdateForm(MainForm form)
		{
			RefreshSearch(form);
		}

		internal static void luj(MainForm form)
		{
			UpdateForm(form);
		}

		/// <summary>
		/// Opens the file menu under its button.
		/// </summary>
		internal static void ShowMainMenu(MainForm form)
		{
			form.ContextMenuStripFileMenu.Show(form.PictureBoxFileMenu, new Point(0, form.PictureBoxFileMenu.Height));
		}

		/// <summary>
		/// Keeps the archive browser's splitter inside the room the window leaves it.
		/// </summary>
		internal static void AdjustLayout(MainForm form)
		{
			SplitContainer split = form.SplitContainerArchiveBrowser;
			if (split == null || form.WindowState == FormWindowState.Minimized)
			{
				return;
			}
			int room = split.Orientation == Orientation.Vertical ? split.Width : split.Height;
			int most = room - split.Panel2MinSize - split.SplitterWidth;
			if (most > split.Panel1MinSize && split.SplitterDistance > most)
			{
				split.SplitterDistance = most;
			}
		}

		internal static void MinimizeToTray(MainForm form)
		{
			form.NotifyIconMinimizeToTray.Visible = true;
			form.Hide();
		}

		/// <summary>
		/// Keeps the window's state, place and size in the INI file for the next start.
		/// </summary>
		internal static void StoreWindowState(MainForm form)
		{
			Rectangle bounds = form.WindowState == FormWindowState.Normal ? form.Bounds : form.RestoreBounds;
			form.IniSettings.SetValue(Resolver(3667), "WindowState", form.WindowState == FormWindowState.Maximized ? "2" : "0");
			form.IniSettings.SetValue(Resolver(3667), "WindowBounds", string.Join(",", bounds.X, bounds.Y, bounds.Width, bounds.Height));
		}

		/// <summary>
		/// Takes the tray icons away, so that none stays behind once the window has gone. The
		/// tray's Dashboard comes this way too: a window that is hidden in the tray, and not
		/// closing, comes back on its Home tab.
		/// </summary>
		internal static void CleanupForm(MainForm form)
		{
			form.NotifyIconMinimizeToTray.Visible = false;
			form.NotifyIconUpdate.Visible = false;
			if (!form.Visible && !form.IsClosing)
			{
				form.Show();
				form.WindowState = FormWindowState.Normal;
				form.Activate();
				form.TabControl1.SelectedTab = form.HomeTab;
			}
		}

		/// <summary>
		/// The tray radios in the order of the number the INI file keeps for the chosen one: 2,
		/// minimising to the tray when the window is minimised, is the one OnResize reads.
		/// </summary>
		internal static void SaveTrayMode(IniFile ini, params RadioButton[] radios)
		{
			SaveChoice(ini, Resolver(3667), Resolver(51739), radios);
		}

		internal static void LoadTrayMode(IniFile ini, params RadioButton[] radios)
		{
			LoadChoice(ini, Resolver(3667), Resolver(51739), radios);
		}

		/// <summary>
		/// The number of the chosen radio of a group under the INI's section and key; and the radio
		/// of the number kept ticked again.
		/// </summary>
		internal static void SaveChoice(IniFile ini, string section, string key, params RadioButton[] radios)
		{
			ini.SetValue(section, key, Array.FindIndex(radios, radio => radio.Checked).ToString());
		}

		internal static void LoadChoice(IniFile ini, string section, string key, params RadioButton[] radios)
		{
			int choice;
			if (int.TryParse(ini.GetValue(section, key, string.Empty), out choice) && choice >= 0 && choice < radios.Length)
			{
				radios[choice].Checked = true;
			}
		}

		/// <summary>
		/// Lists the archives, the folders below the archives folder, each with its folders. The
		/// export handlers take an archive node's text with the chosen node's tag as the folder:
		/// an archive's text is its folder with a separator and its tag empty, a folder's tag its
		/// path below the archive; an archive's name is its tool tip. The folders of search results
		/// come back as search result nodes.
		/// </summary>
		internal static void LoadArchiveTree(TreeNodeCollection nodes)
		{
			nodes.Clear();
			if (!Directory.Exists(GlobalState.Suffix))
			{
				return;
			}
			foreach (string folder in Directory.GetDirectories(GlobalState.Suffix))
			{
				TreeNode archive = nodes.Add(Resolver(51825), folder + Path.DirectorySeparatorChar);
				archive.Tag = string.Empty;
				archive.ToolTipText = Path.GetFileName(folder);
				AddFolderNodes(archive, folder, string.Empty);
			}
		}

		private static void AddFolderNodes(TreeNode parent, string folder, string below)
		{
			TreeNode archive = GetArchiveNode(parent);
			string results = archive.Text + Resolver(52266);
			foreach (string sub in Directory.GetDirectories(folder))
			{
				if (sub.StartsWith(results, StringComparison.Ordinal))
				{
					SearchResultNode(archive, sub.Substring(results.Length));
					continue;
				}
				string path = Path.Combine(below, Path.GetFileName(sub));
				TreeNode node = parent.Nodes.Add(Resolver(51838), Path.GetFileName(sub));
				node.Tag = path;
				AddFolderNodes(node, sub, path);
			}
		}

		/// <summary>
		/// Lists the messages of a folder (none for null) in the archive grid: subject, sender,
		/// recipient, date, size, file and tag, in the tag's colour. A row holds its values before
		/// it is added, as the grid may choose it while it is added.
		/// </summary>
		internal static void ListMessages(DataGridView grid, string folder)
		{
			grid.Rows.Clear();
			string[] columns = { string.Empty, "Subject", "From", "To", string.Empty, "Date", "Size", string.Empty, "File", "Tag" };
			while (grid.Columns.Count < columns.Length)
			{
				grid.Columns.Add("column" + grid.Columns.Count, columns[grid.Columns.Count]);
				grid.Columns[grid.Columns.Count - 1].Visible = columns[grid.Columns.Count - 1].Length > 0;
			}
			if (folder == null)
			{
				return;
			}
			foreach (string file in Directory.GetFiles(folder, "*.eml"))
			{
				MimeKit.HeaderList headers;
				using (FileStream stream = File.OpenRead(file))
				{
					headers = MimeKit.HeaderList.Load(stream);
				}
				string tag = GetMessageTag(file);
				DataGridViewRow row = new DataGridViewRow();
				row.CreateCells(grid, null, headers[MimeKit.HeaderId.Subject], headers[MimeKit.HeaderId.From], headers[MimeKit.HeaderId.To], null, headers[MimeKit.HeaderId.Date], new FileInfo(file).Length, null, file, tag);
				string[] rgb = tag == null ? new string[0] : Convert.ToString(GetTagColor(tag)).Split(',');
				if (rgb.Length == 3)
				{
					foreach (int cell in new[] { 1, 2, 3, 5 })
					{
						row.Cells[cell].Style.BackColor = Color.FromArgb(int.Parse(rgb[0]), int.Parse(rgb[1]), int.Parse(rgb[2]));
					}
				}
				grid.Rows.Add(row);
			}
		}

		/// <summary>
		/// The name of the profile's task in the Windows Task Scheduler.
		/// </summary>
		internal static string ProfileTaskName(string profile)
		{
			return Resolver(2874) + Application.ProductName + Resolver(5304) + profile + Resolver(3989);
		}

		/// <summary>
		/// The tag of the message; null when it has none.
		/// </summary>
		internal static string GetMessageTag(string message)
		{
			return (string)Scalar("SELECT TagId FROM EmailTags WHERE MessageId = @p0", message);
		}

		/// <summary>
		/// A moved message keeps its tag.
		/// </summary>
		internal static void MoveMessageTag(string message, string movedTo)
		{
			Execute("UPDATE EmailTags SET MessageId = @p1 WHERE MessageId = @p0", message, movedTo);
		}

		/// <summary>
		/// The message viewer takes the font that the settings name.
		/// </summary>
		internal static void ApplyMailFont(MainForm form)
		{
			form.EmailViewer1.Font = MailFont(form.IniSettings, form.Font);
		}

		internal static Font MailFont(IniFile ini, Font font)
		{
			string name = ini.GetValue(Resolver(7240), Resolver(7283), font.FontFamily.Name);
			float size;
			if (!float.TryParse(ini.GetValue(Resolver(7240), Resolver(7296), string.Empty), out size) || size <= 0)
			{
				size = font.Size;
			}
			int style;
			int.TryParse(ini.GetValue(Resolver(7240), Resolver(7270), "0"), out style);
			return new Font(name, size, (FontStyle)style);
		}

		/// <summary>
		/// The font styles, each with its number as the value that the style list's handler saves;
		/// the saved one is chosen.
		/// </summary>
		internal static void LoadFontStyles(IniFile ini, ComboBox box)
		{
			string saved = ini.GetValue(Resolver(7240), Resolver(7270), "0");
			foreach (FontStyle style in Enum.GetValues(typeof(FontStyle)))
			{
				App.Models.AccountProfile item = new App.Models.AccountProfile { displayName = style.ToString(), Value = (int)style };
				box.Items.Add(item);
				if (item.Value.ToString() == saved)
				{
					box.SelectedItem = item;
				}
			}
		}

		/// <summary>
		/// Lists the tags with their colours.
		/// </summary>
		internal static void ReloadTags(MainForm form)
		{
			form.ListViewTags.Items.Clear();
			foreach (object[] row in Rows("SELECT Id, Name, Color FROM Tags ORDER BY Name"))
			{
				ListViewItem item = form.ListViewTags.Items.Add(Convert.ToString(row[1]));
				item.Tag = Convert.ToString(row[0]);
				string[] rgb = Convert.ToString(row[2]).Split(',');
				if (rgb.Length == 3)
				{
					item.ForeColor = Color.FromArgb(int.Parse(rgb[0]), int.Parse(rgb[1]), int.Parse(rgb[2]));
				}
			}
			form.ButtonTagsEdit.Enabled = false;
			form.ButtonTagsDelete.Enabled = false;
		}

		internal static SecuritySettings GetSecuritySettings()
		{
			return new SecuritySettings();
		}

		internal static SecuritySettings GetBlockedImagesOption()
		{
			return new SecuritySettings();
		}

		internal static CertificateSettings GetCertificateSettings()
		{
			return new CertificateSettings();
		}

		internal static string GetOption(string name, string defaultValue)
		{
			object value = Scalar("SELECT Value FROM Options WHERE Name = @p0", name);
			return value == null ? defaultValue : Convert.ToString(value);
		}

		internal static void SetOption(string name, string value)
		{
			Execute("DELETE FROM Options WHERE Name = @p0", name);
			Execute("INSERT INTO Options (Name, Value) VALUES (@p0, @p1)", name, value);
		}

		/// <summary>
		/// The remote content lists can be edited while remote content is blocked.
		/// </summary>
		internal static void RefreshBlockedImages(MainForm form)
		{
			bool blocked = form.CheckBoxBlockRemoteContent.Checked;
			form.CheckBoxRemoteContentExceptions.Enabled = blocked;
			form.CheckBoxRemoteContentRestrictions.Enabled = !blocked;
			RefreshRemoteContentControls(form);
		}

		internal static void RefreshRemoteContentControls(MainForm form)
		{
			form.TextBoxRemoteContentExceptions.Enabled = form.CheckBoxRemoteContentExceptions.Enabled && form.CheckBoxRemoteContentExceptions.Checked;
			form.TextBoxRemoteContentRestrictions.Enabled = form.CheckBoxRemoteContentRestrictions.Enabled && form.CheckBoxRemoteContentRestrictions.Checked;
		}

		internal static void RefreshUrlControls(MainForm form)
		{
			bool asking = form.CheckBoxAskToVisitUrl.Checked;
			form.CheckBoxUrlExceptions.Enabled = asking;
			form.CheckBoxUrlRestrictions.Enabled = !asking;
			form.TextBoxUrlExceptions.Enabled = asking && form.CheckBoxUrlExceptions.Checked;
			form.TextBoxUrlRestrictions.Enabled = !asking && form.CheckBoxUrlRestrictions.Checked;
		}

		internal static void RefreshAttachmentControls(MainForm form)
		{
			bool asking = form.CheckBoxAskToOpenAttachment.Checked;
			form.CheckBoxFileExceptions.Enabled = asking;
			form.CheckBoxFileRestrictions.Enabled = !asking;
			form.ListViewFileExceptions.Enabled = asking && form.CheckBoxFileExceptions.Checked;
			form.ListViewFileRestrictions.Enabled = !asking && form.CheckBoxFileRestrictions.Checked;
		}

		/// <summary>
		/// The certificate list shows the certificates kept in the archive.
		/// </summary>
		internal static void RefreshCertificateControls(MainForm form)
		{
			ListView list = form.ListViewSettingsCertificates;
			list.Items.Clear();
			foreach (object[] row in Rows("SELECT Name, Format FROM Certificates ORDER BY Name"))
			{
				ListViewItem item = list.Items.Add(Convert.ToString(row[0]));
				item.SubItems.Add(Convert.ToString(row[1]));
			}
		}

		internal static string GetCertificateFormat(string certificateName)
		{
			return Convert.ToString(Scalar("SELECT Format FROM Certificates WHERE Name = @p0", certificateName));
		}

		/// <summary>
		/// The certificate's name as a file name: characters that a file name cannot hold go.
		/// </summary>
		internal static string GetCertificateName(string certificateName)
		{
			return GlobalState.RemoveIllegalCharactersForFileName(certificateName);
		}

		internal static void ClearUrlExceptions() { ClearList("UrlExceptions"); }
		internal static void AddUrlException(string entry) { AddFileExtension("UrlExceptions", entry); }
		internal static void ClearUrlRestrictions() { ClearList("UrlRestrictions"); }
		internal static void AddUrlRestriction(string entry) { AddFileExtension("UrlRestrictions", entry); }
		internal static void ClearRemoteContentExceptions() { ClearList("RemoteContentExceptions"); }
		internal static void AddRemoteContentException(string entry) { AddFileExtension("RemoteContentExceptions", entry); }
		internal static void ClearRemoteContentRestrictions() { ClearList("RemoteContentRestrictions"); }
		internal static void AddRemoteContentRestriction(string entry) { AddFileExtension("RemoteContentRestrictions", entry); }

		internal static void RemoveFileException(string extension)
		{
			Execute("DELETE FROM FileExtensions WHERE List = @p0 AND Extension = @p1", Resolver(56597), extension);
		}

		internal static void RemoveFileRestriction(string extension)
		{
			Execute("DELETE FROM FileExtensions WHERE List = @p0 AND Extension = @p1", Resolver(56619), extension);
		}

		/// <summary>
		/// The extensions of the named list of the security settings.
		/// </summary>
		internal static List<string> GetFileExtensions(string list)
		{
			return Column("SELECT Extension FROM FileExtensions WHERE List = @p0 ORDER BY Extension", list);
		}

		private static void ClearList(string list)
		{
			Execute("DELETE FROM FileExtensions WHERE List = @p0", list);
		}

		private static List<string> Column(string sql, params object[] values)
		{
			List<string> column = new List<string>();
			foreach (object[] row in Rows(sql, values))
			{
				column.Add(Convert.ToString(row[0]));
			}
			return column;
		}

		internal static List<string> GetDnsbls()
		{
			return Column("SELECT Name FROM Dnsbls ORDER BY Name");
		}

		/// <summary>
		/// Whether the blocklist is ticked, that is used.
		/// </summary>
		internal static bool IsDnsblEnabled(string name)
		{
			return Convert.ToInt32(Scalar("SELECT Enabled FROM Dnsbls WHERE Name = @p0", name) ?? 1) != 0;
		}

		internal static void SetDnsblEnabled(string name, bool enabled)
		{
			Execute("UPDATE Dnsbls SET Enabled = @p1 WHERE Name = @p0", name, enabled ? 1 : 0);
		}

		internal static void AddDnsbl(string name)
		{
			Execute("INSERT INTO Dnsbls (Name) VALUES (@p0)", name);
		}

		internal static void RemoveDnsbl(string name)
		{
			Execute("DELETE FROM Dnsbls WHERE Name = @p0", name);
		}

		/// <summary>
		/// Lists the users of the archive, each with its state.
		/// </summary>
		internal static void LoadUsers(MainForm form)
		{
			form.ListViewSettingsUsers.Items.Clear();
			foreach (object[] row in Rows("SELECT Users.Name, UserStates.Enabled FROM Users LEFT JOIN UserStates ON UserStates.Name = Users.Name ORDER BY Users.Name"))
			{
				ListViewItem item = form.ListViewSettingsUsers.Items.Add(Convert.ToString(row[0]));
				item.Checked = row[1] == null || row[1] == DBNull.Value || Convert.ToInt32(row[1]) != 0;
				item.SubItems.Add(item.Checked ? bool.TrueString : bool.FalseString);
			}
		}

		internal static void SetUserEnabled(string name, bool enabled)
		{
			Execute("DELETE FROM UserStates WHERE Name = @p0", name);
			Execute("INSERT INTO UserStates (Name, Enabled) VALUES (@p0, @p1)", name, enabled ? 1 : 0);
		}

		/// <summary>
		/// Writes the entry into the history, with the time it happened.
		/// </summary>
		internal static void AddHistory(MailShelf.UserAction action, string text)
		{
			Execute("INSERT INTO History (Action, Text, Date) VALUES (@p0, @p1, @p2)", (int)action, text, DateTime.Now.Ticks);
		}

		internal static void DeleteHistory(long entry)
		{
			Execute("DELETE FROM History WHERE rowid = @p0", entry);
		}

		/// <summary>
		/// Deletes the history entries of the list's chosen rows, and the rows.
		/// </summary>
		internal static void DeleteHistory(ListView list)
		{
			foreach (ListViewItem item in list.SelectedItems.Cast<ListViewItem>().ToList())
			{
				DeleteHistory(Convert.ToInt64(item.Tag));
				item.Remove();
			}
		}

		/// <summary>
		/// A test mail can be sent once the sender, the recipient and the SMTP server are given.
		/// </summary>
		internal static bool CanTestEmailAlerts(MainForm form)
		{
			return form.TextBoxEmailAlertsEmailFrom.Text.Trim().Length > 0 && form.TextBoxEmailAlertsEmailTo.Text.Trim().Length > 0 && form.TextBoxEmailAlertsSmtp.Text.Trim().Length > 0;
		}

		/// <summary>
		/// The SMTP settings matter while any alert is asked for.
		/// </summary>
		internal static bool IsEmailAlertsConfigurable(MainForm form)
		{
			return form.CheckBoxEmailAlertsNotifyOnCompletion.Checked || form.CheckBoxEmailAlertsNotifyOnFailure.Checked || form.CheckBoxEmailAlertsNotifyOnInteraction.Checked || form.CheckBoxEmailAlertsNotifyOnUpdates.Checked;
		}

		/// <summary>
		/// Keeps the SMTP settings of the e-mail alerts in the INI file.
		/// </summary>
		internal static void UpdateEmailAlertsSidebar(MainForm form)
		{
			if (!form.EmailAlertsLocked)
			{
				SaveEmailAlerts(form.IniSettings, form.EmailAlertControls);
			}
		}

		/// <summary>
		/// Each control's value, encoded, under its name in the INI's e-mail alerts section; and
		/// the values read back into the controls.
		/// </summary>
		internal static void SaveEmailAlerts(IniFile ini, params Control[] controls)
		{
			foreach (Control control in controls)
			{
				ini.SetValue("EmailAlerts", control.Name, EncodeValue(ValueOf(control)));
			}
		}

		internal static void LoadEmailAlerts(IniFile ini, params Control[] controls)
		{
			foreach (Control control in controls)
			{
				string value = ini.GetValue("EmailAlerts", control.Name, null);
				if (value != null)
				{
					WriteControl(control, DecodeValue(value));
				}
			}
		}

		/// <summary>
		/// "Enable log" logs every kind of action in the history, or none.
		/// </summary>
		internal static void SetActionsLogged(bool logged)
		{
			Execute("DELETE FROM LoggedActions");
			foreach (MailShelf.UserAction action in logged ? Enum.GetValues(typeof(MailShelf.UserAction)) : new MailShelf.UserAction[0])
			{
				Execute("INSERT INTO LoggedActions (Action) VALUES (@p0)", (int)action);
			}
		}

		/// <summary>
		/// The choices of the history's date filters; the last, 9, is the range of the two date
		/// pickers.
		/// </summary>
		internal static readonly object[] HistoryDates = { "All dates", "Today", "Yesterday", "Last 7 days", "Last 30 days", "This month", "Last month", "This year", "Last year", "From ... to ..." };

		/// <summary>
		/// Lists the history entries of the date choice and the action (all for -1), newest first.
		/// </summary>
		internal static void ListHistory(ListView list, int dateChoice, DateTime from, DateTime to, int action)
		{
			DateTime today = DateTime.Today;
			DateTime month = new DateTime(today.Year, today.Month, 1);
			DateTime year = new DateTime(today.Year, 1, 1);
			DateTime[][] ranges =
			{
				new[] { DateTime.MinValue, DateTime.MaxValue }, new[] { today, today.AddDays(1) }, new[] { today.AddDays(-1), today },
				new[] { today.AddDays(-6), today.AddDays(1) }, new[] { today.AddDays(-29), today.AddDays(1) }, new[] { month, month.AddMonths(1) },
				new[] { month.AddMonths(-1), month }, new[] { year, year.AddYears(1) }, new[] { year.AddYears(-1), year }, new[] { from.Date, to.Date.AddDays(1) },
			};
			DateTime[] range = ranges[Math.Max(0, dateChoice)];
			list.Items.Clear();
			foreach (object[] row in Rows("SELECT rowid, Action, Text, Date FROM History WHERE Date >= @p0 AND Date < @p1 AND (@p2 < 0 OR Action = @p2) ORDER BY Date DESC", range[0].Ticks, range[1].Ticks, action))
			{
				ListViewItem item = list.Items.Add(new DateTime(Convert.ToInt64(row[3])).ToString("g"));
				item.SubItems.Add(((MailShelf.UserAction)Convert.ToInt32(row[1])).ToString());
				item.SubItems.Add(Convert.ToString(row[2]));
				item.Tag = row[0];
			}
		}

		/// <summary>
		/// The archived messages below the folder, within the sizes (0 for no limit), that hold
		/// the text in one of the parts named: a header field ("From", "Subject" …), "Body",
		/// "Headers" (all of them) or "Attachments" (their file names). The folders of earlier
		/// search results are left out.
		/// </summary>
		internal static List<string> SearchMessages(string folder, string text, long smallest, long largest, ICollection<string> parts)
		{
			List<string> hits = new List<string>();
			foreach (string file in Directory.GetFiles(folder, "*.eml", SearchOption.AllDirectories))
			{
				long size = new FileInfo(file).Length;
				if (size < smallest || (largest > 0 && size > largest) || file.Contains(Resolver(52266)))
				{
					continue;
				}
				MimeKit.MimeMessage message = MimeKit.MimeMessage.Load(file);
				IEnumerable<string> texts = parts.SelectMany(part => part == "Body" ? new[] { message.TextBody ?? message.HtmlBody }
					: part == "Headers" ? message.Headers.Select(header => header.Field + ": " + header.Value)
					: part == "Attachments" ? message.Attachments.Select(attachment => attachment.ContentDisposition?.FileName ?? attachment.ContentType.Name)
					: message.Headers.Where(header => header.Field.Equals(part, StringComparison.OrdinalIgnoreCase)).Select(header => header.Value));
				if (texts.Any(value => value != null && value.IndexOf(text, StringComparison.OrdinalIgnoreCase) >= 0))
				{
					hits.Add(file);
				}
			}
			return hits;
		}

		/// <summary>
		/// Puts the hits below the archive as a search result node, their copies in the folder
		/// that the export handlers build for such a node; a search whose name is taken gets a
		/// number after it, and a folder of its own.
		/// </summary>
		internal static TreeNode AddSearchResults(TreeNode archive, string name, List<string> hits)
		{
			string unique = name;
			for (int number = 2; Directory.Exists(archive.Text + Resolver(52266) + unique); number++)
			{
				unique = name + " (" + number + ")";
			}
			TreeNode node = SearchResultNode(archive, unique);
			string folder = FolderOfNode(node);
			Directory.CreateDirectory(folder);
			for (int i = 0; i < hits.Count; i++)
			{
				File.Copy(hits[i], Path.Combine(folder, i.ToString("D5") + "_" + Path.GetFileName(hits[i])));
			}
			return node;
		}

		private static TreeNode SearchResultNode(TreeNode archive, string name)
		{
			TreeNode node = archive.Nodes.Add(Resolver(51791), name);
			node.Tag = Resolver(51804);
			return node;
		}

		/// <summary>
		/// The folder on disk that the archive tree's node stands for, as the export handlers
		/// build it.
		/// </summary>
		internal static string FolderOfNode(TreeNode node)
		{
			TreeNode archive = GetArchiveNode(node);
			return node.Name == Resolver(51791) ? archive.Text + Resolver(52266) + node.Text : archive.Text + node.Tag;
		}

		/// <summary>
		/// Keeps the certificate file, under its name and with its format, in the archive; and
		/// writes a kept certificate to a file.
		/// </summary>
		internal static void StoreCertificate(string file)
		{
			string name = Path.GetFileNameWithoutExtension(file);
			Execute("DELETE FROM Certificates WHERE Name = @p0", name);
			Execute("INSERT INTO Certificates (Name, Format, Data) VALUES (@p0, @p1, @p2)", name, Path.GetExtension(file).TrimStart('.'), File.ReadAllBytes(file));
		}

		internal static void WriteCertificate(string name, string file)
		{
			File.WriteAllBytes(file, (byte[])Scalar("SELECT Data FROM Certificates WHERE Name = @p0", name));
		}

		/// <summary>
		/// With several messages chosen, the viewer shows none of them.
		/// </summary>
		internal static void lvx(EmailViewer viewer)
		{
			viewer.ShowMessage(null);
		}

		/// <summary>
		/// Whether the task's file lies in the Windows task folder (a task of the old scheduler).
		/// </summary>
		internal static bool IsFileSystem(string taskPath)
		{
			return File.Exists(Path.Combine(Environment.SystemDirectory, "Tasks", taskPath));
		}

		internal static bool IsSchedulerX64()
		{
			return Environment.Is64BitProcess;
		}

		/// <summary>
		/// The version of the 64-bit scheduler's command, 0.0 where there is none.
		/// </summary>
		internal static string GetX64MachineExe()
		{
			string tool = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Windows), "Sysnative", "schtasks.exe");
			if (!File.Exists(tool))
			{
				return "0.0";
			}
			FileVersionInfo info = FileVersionInfo.GetVersionInfo(tool);
			return new Version(info.FileMajorPart, info.FileMinorPart, info.FileBuildPart, info.FilePrivatePart).ToString();
		}
	}

	/// <summary>
	/// The security settings of the message viewer, kept in the archive's options.
	/// </summary>
	internal sealed class SecuritySettings
	{
		internal void SetBlockImages(bool value) { LicenseValidator.SetOption("BlockRemoteContent", value.ToString()); }
		internal void SetRemoteContentExceptionsEnabled(bool value) { LicenseValidator.SetOption("RemoteContentExceptions", value.ToString()); }
		internal void SetRemoteContentRestrictionsEnabled(bool value) { LicenseValidator.SetOption("RemoteContentRestrictions", value.ToString()); }
		internal void SetAskToVisitUrl(bool value) { LicenseValidator.SetOption("AskToVisitUrl", value.ToString()); }
		internal void SetUrlExceptionsEnabled(bool value) { LicenseValidator.SetOption("UrlExceptions", value.ToString()); }
		internal void SetUrlRestrictionsEnabled(bool value) { LicenseValidator.SetOption("UrlRestrictions", value.ToString()); }
		internal void SetAskToOpenAttachment(bool value) { LicenseValidator.SetOption("AskToOpenAttachment", value.ToString()); }
		internal void SetFileExceptionsEnabled(bool value) { LicenseValidator.SetOption("FileExceptions", value.ToString()); }
		internal void SetFileRestrictionsEnabled(bool value) { LicenseValidator.SetOption("FileRestrictions", value.ToString()); }
	}

	/// <summary>
	/// Which certificate store S/MIME takes its certificates from.
	/// </summary>
	internal sealed class CertificateSettings
	{
		internal void SetCertificateStore(int store) { LicenseValidator.SetOption("CertificateStore", store.ToString()); }
	}
}
