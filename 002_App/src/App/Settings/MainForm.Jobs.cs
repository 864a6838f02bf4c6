namespace App.Settings
{
    using System;
    using System.Collections.Generic;
    using System.ComponentModel;
    using System.Diagnostics;
    using System.IO;
    using System.Linq;
    using System.Windows.Forms;
    using Microsoft.VisualBasic;
    using Microsoft.VisualBasic.ApplicationServices;
    using Microsoft.VisualBasic.Devices;
    using App.Dialogs.WindowsMail;
    using Dialogs3;
    using Utilities;

    /// <summary>
    /// The main window's jobs whose bodies the handlers and members call: the window's start and
    /// end, the tabs, the tray, the archive tree and grid, the settings that save to the INI file,
    /// the lists of the settings pages and the spam filter test.
    /// </summary>
    internal partial class MainForm
    {
        /// <summary>
        /// Set while the settings are being read into the controls, so that their handlers do not
        /// write them back.
        /// </summary>
        private bool col;

        /// <summary>
        /// Set once the window closes for good, not only to the tray.
        /// </summary>
        internal bool IsClosing => isClosing;

        internal TabPage HomeTab => tabPage1;

        /// <summary>
        /// The e-mail alerts' SMTP settings, SSL before the port that it sets.
        /// </summary>
        internal Control[] EmailAlertControls => new Control[] { TextBoxEmailAlertsEmailFrom, TextBoxEmailAlertsEmailTo, TextBoxEmailAlertsSmtp, CheckBoxEmailAlertsSsl, NumericUpDownEmailAlertsPort, TextBoxEmailAlertsUserName, TextBoxEmailAlertsPassword, NumericUpDownEmailAlertsTimeout };

        private RadioButton[] MailDisplayRadios => new[] { radioButtonExpandTree1, radioButtonExpandTree2, radioButtonExpandTree3 };
        private RadioButton[] TrayRadios => new[] { radioButtonMinimizeToTrayNever, RadioButtonMinimizeToTrayInsteadOfClosing, radioButtonMinimizeToTrayWhenMinimizing };

        // The names MainForm.HelpMenuAndWindow.cs calls: the program's proxies where it has them, else the plain
        // framework call.
        private static readonly Func<string, Process> ProcessLauncher = Process.Start;
        private static readonly Func<string[], string> MailBodyBuilder = string.Concat;
        private static readonly Func<string, string, string> LocalizedText = Concatenation.OfTwo;
        private static readonly Func<string> ComputerInfo = () => new Microsoft.VisualBasic.Devices.ComputerInfo().OSFullName;
        private static readonly Func<Computer, Microsoft.VisualBasic.Devices.ComputerInfo> ComputerResolver = computer => computer.Info;
        private static readonly Func<User> UserResolver = () => ProjectModule.User;
        private static readonly Func<string> UserInfo = global::ApplicationContext.ProductName;
        private static readonly Func<string, string, string, string> PathBuilder = Concatenation.OfThree;
        private static readonly Func<string, string, MessageBoxButtons, MessageBoxIcon, DialogResult> MessageBoxService = MessageBoxPresenter.MessageBoxService;
        private static readonly Func<Form, FormWindowState> WindowStateRules = form => form.WindowState;
        private static readonly Func<norroRo.Class.IniFile, string, string, string, string> ColorPalette = (ini, section, key, defaultValue) => ini.GetValue(section, key, defaultValue);
        private static readonly Action ApplicationExit = ErrorRecovery.ApplicationExit;

        private void MainFormLoad(object sender, EventArgs e)
        {
            isLoading = true;
            col = true;
            string search = StringTable.Invoke(52271);
            CheckBoxSearchFrom.Checked = IniSettings.GetValue(search, StringTable.Invoke(52376), bool.TrueString) == bool.TrueString;
            CheckBoxSearchTo.Checked = IniSettings.GetValue(search, StringTable.Invoke(52393), bool.TrueString) == bool.TrueString;
            CheckBoxSearchReplyTo.Checked = IniSettings.GetValue(search, StringTable.Invoke(52406), bool.FalseString) == bool.TrueString;
            CheckBoxSearchCc.Checked = IniSettings.GetValue(search, StringTable.Invoke(52427), bool.FalseString) == bool.TrueString;
            CheckBoxSearchBcc.Checked = IniSettings.GetValue(search, StringTable.Invoke(52440), bool.FalseString) == bool.TrueString;
            CheckBoxSearchSubject.Checked = IniSettings.GetValue(search, StringTable.Invoke(52280), bool.TrueString) == bool.TrueString;
            CheckBoxSearchBody.Checked = IniSettings.GetValue(search, StringTable.Invoke(52301), bool.FalseString) == bool.TrueString;
            CheckBoxSearchHeaders.Checked = IniSettings.GetValue(search, StringTable.Invoke(52318), bool.FalseString) == bool.TrueString;
            CheckBoxAttachmentFileNames.Checked = IniSettings.GetValue(search, StringTable.Invoke(52339), bool.FalseString) == bool.TrueString;
            TextBoxSearchSize.Text = IniSettings.GetValue(search, StringTable.Invoke(52583), string.Empty);
            TextBoxSearchMaxSize.Text = IniSettings.GetValue(search, StringTable.Invoke(52600), string.Empty);
            RadioButtonViewHorizontal.Checked = IniSettings.GetValue(StringTable.Invoke(51499), StringTable.Invoke(51554), StringTable.Invoke(2997)) == StringTable.Invoke(3632);
            RadioButtonViewVertical.Checked = !RadioButtonViewHorizontal.Checked;
            foreach (System.Drawing.FontFamily family in System.Drawing.FontFamily.Families)
            {
                ComboBoxFontName.Items.Add(family.Name);
            }
            ComboBoxFontSize.Items.AddRange(new object[] { "8", "9", "10", "11", "12", "14", "16" });
            ComboBoxFontName.SelectedItem = IniSettings.GetValue(StringTable.Invoke(7240), StringTable.Invoke(7283), Font.FontFamily.Name);
            ComboBoxFontSize.SelectedItem = IniSettings.GetValue(StringTable.Invoke(7240), StringTable.Invoke(7296), "9");
            LicenseValidator.LoadFontStyles(IniSettings, ComboBoxFontStyle);
            CheckBoxAllowAutoLogin.Checked = ReadFlag("AllowAutoLogin");
            CheckBoxAllowPasswordRembering.Checked = ReadFlag("AllowPasswordRemembering");
            CheckBoxEnumerateUserNames.Checked = ReadFlag("EnumerateUserNames");
            CheckBoxEnableLog.Checked = ReadFlag("EnableLog");
            CheckBoxErrorHandlingReattempt.Checked = ReadFlag("ErrorHandlingReattempt");
            CheckBoxEmailAlertsAddLogToNotification.Checked = ReadFlag("AddLogToNotification");
            CheckBoxEmailAlertsNotifyOnInteraction.Checked = ReadFlag("NotifyOnInteraction");
            CheckBoxEmailAlertsNotifyOnFailure.Checked = ReadFlag("NotifyOnFailure");
            CheckBoxEmailAlertsNotifyOnCompletion.Checked = ReadFlag("NotifyOnCompletion");
            CheckBoxEmailAlertsNotifyOnUpdates.Checked = ReadFlag("NotifyOnUpdates");
            CheckBoxSpamFilterSpamAssassin.Checked = ReadFlag("SpamAssassin");
            CheckBoxSpamFilterDnsbl.Checked = ReadFlag("Dnsbl");
            TextBoxSpamFilterSpamAssassinHost.Text = IniSettings.GetValue("SpamFilter", "Host", "localhost");
            NumericUpDownSpamFilterSpamAssassinPort.Value = decimal.Parse(IniSettings.GetValue("SpamFilter", "Port", "783"));
            int retention;
            if (int.TryParse(IniSettings.GetValue("Settings", "RetentionPolicy", string.Empty), out retention) && retention >= TrackBarRetentionPolicy.Minimum && retention <= TrackBarRetentionPolicy.Maximum)
            {
                TrackBarRetentionPolicy.Value = retention;
            }
            AutomaticLogonToolStripMenuItem.Checked = IniSettings.GetValue("Settings", "AutomaticLogon", string.Empty).Length > 0;
            LicenseValidator.LoadEmailAlerts(IniSettings, EmailAlertControls);
            LoadSecuritySettings();
            LicenseValidator.LoadChoice(IniSettings, StringTable.Invoke(51499), StringTable.Invoke(51855), MailDisplayRadios);
            ComboBoxHistoryDate.Items.AddRange(LicenseValidator.HistoryDates);
            comboBoxActivityLogDate.Items.AddRange(LicenseValidator.HistoryDates);
            comboBoxActivityLogType.Items.AddRange(Enum.GetNames(typeof(MailShelf.UserAction)));
            RestoreWindowState();
            LockRetentionPolicyToolStripMenuItem.Checked = ReadFlag("RetentionPolicyLocked");
            TrackBarRetentionPolicy.Enabled = !LockRetentionPolicyToolStripMenuItem.Checked;
            ComboBoxHistoryActions.Items.Add("All actions");
            ComboBoxHistoryActions.Items.AddRange(Enum.GetNames(typeof(MailShelf.UserAction)));
            int action;
            if (int.TryParse(IniSettings.GetValue(StringTable.Invoke(51580), StringTable.Invoke(55108), "-1"), out action) && action < ComboBoxHistoryActions.Items.Count)
            {
                ComboBoxHistoryActions.SelectedIndex = action;
            }
            LicenseValidator.LoadTrayMode(IniSettings, TrayRadios);
            LatestProfilesRefresh();
            LicenseValidator.ProfilesChanged += LatestProfilesRefresh;
            LicenseValidator.ReloadTags(this);
            LicenseValidator.LoadUsers(this);
            LoadFileExceptions();
            LoadFileRestrictions();
            LoadSpamDnsbls();
            LoadArchiveTree();
            LicenseValidator.ApplyMailFont(this);
            LicenseValidator.RefreshSearch(this);
            col = false;
            EmailAlertsLocked = false;
            isLoading = false;
        }

        /// <summary>
        /// The security check boxes from the Options table, and the URL and remote content lists
        /// into their boxes, one entry a line.
        /// </summary>
        private void LoadSecuritySettings()
        {
            CheckBox[] boxes = { CheckBoxBlockRemoteContent, CheckBoxRemoteContentExceptions, CheckBoxRemoteContentRestrictions, CheckBoxAskToVisitUrl, CheckBoxUrlExceptions, CheckBoxUrlRestrictions, CheckBoxAskToOpenAttachment, CheckBoxFileExceptions, CheckBoxFileRestrictions };
            string[] options = { "BlockRemoteContent", "RemoteContentExceptions", "RemoteContentRestrictions", "AskToVisitUrl", "UrlExceptions", "UrlRestrictions", "AskToOpenAttachment", "FileExceptions", "FileRestrictions" };
            for (int i = 0; i < boxes.Length; i++)
            {
                boxes[i].Checked = LicenseValidator.GetOption(options[i], bool.FalseString) == bool.TrueString;
            }
            TextBox[] lists = { TextBoxUrlExceptions, TextBoxUrlRestrictions, TextBoxRemoteContentExceptions, TextBoxRemoteContentRestrictions };
            string[] names = { "UrlExceptions", "UrlRestrictions", "RemoteContentExceptions", "RemoteContentRestrictions" };
            for (int i = 0; i < lists.Length; i++)
            {
                lists[i].Text = string.Join(Environment.NewLine, LicenseValidator.GetFileExtensions(names[i]));
            }
            (LicenseValidator.GetOption("CertificateStore", "1") == "2" ? RadioButtonCertStore2 : RadioButtonCertStore1).Checked = true;
        }

        /// <summary>
        /// The window takes the state, place and size that StoreWindowState kept.
        /// </summary>
        private void RestoreWindowState()
        {
            int[] bounds = IniSettings.GetValue(StringTable.Invoke(3667), "WindowBounds", string.Empty).Split(',').Select(part => int.TryParse(part, out int number) ? number : -1).ToArray();
            if (bounds.Length == 4 && bounds[2] > 0 && bounds[3] > 0)
            {
                StartPosition = FormStartPosition.Manual;
                Bounds = new System.Drawing.Rectangle(bounds[0], bounds[1], bounds[2], bounds[3]);
            }
            if (IniSettings.GetValue(StringTable.Invoke(3667), "WindowState", "0") == "2")
            {
                WindowState = FormWindowState.Maximized;
            }
        }

        private bool ReadFlag(string key)
        {
            return IniSettings.GetValue("Settings", key, bool.FalseString) == bool.TrueString;
        }

        private void SaveFlag(string key, CheckBox box)
        {
            if (!col)
            {
                IniSettings.SetValue("Settings", key, box.Checked.ToString());
            }
        }

        private void MainFormShown(object sender, EventArgs e)
        {
            LabelHomeComputerName.Text = Environment.MachineName;
            LabelHomeOperatingSystem.Text = ComputerInfo.Invoke();
            LabelHomeTotalProfilesCount.Text = ListViewProfiles.Items.Count.ToString();
            LabelHomeTotalArchivesCount.Text = TreeViewArchive.Nodes.Count.ToString();
            FileInfo[] messages = Directory.Exists(GlobalState.Suffix) ? new DirectoryInfo(GlobalState.Suffix).GetFiles("*.eml", SearchOption.AllDirectories) : new FileInfo[0];
            LabelHomeArchivedMessages.Text = messages.Length.ToString();
            LabelHomeArchivedMessagesSize.Text = (messages.Sum(message => message.Length) / 1024) + " KB";
            LabelHomeProcessor.Text = Environment.ProcessorCount + " x " + (Environment.GetEnvironmentVariable("PROCESSOR_IDENTIFIER") ?? (Environment.Is64BitOperatingSystem ? "64-bit" : "32-bit"));
            LabelHomeMemory.Text = (new Microsoft.VisualBasic.Devices.ComputerInfo().TotalPhysicalMemory / (1024 * 1024)) + " MB";
        }

        /// <summary>
        /// Closing only hides the window while the settings say to minimise to the tray instead.
        /// </summary>
        private void MainFormClosing(object sender, FormClosingEventArgs e)
        {
            if (!isClosing && e.CloseReason == CloseReason.UserClosing && RadioButtonMinimizeToTrayInsteadOfClosing.Checked)
            {
                e.Cancel = true;
                LicenseValidator.MinimizeToTray(this);
            }
        }

        private void MainFormClosed(object sender, FormClosedEventArgs e)
        {
            LicenseValidator.ProfilesChanged -= LatestProfilesRefresh;
            ProjectModule.Forms.DisposeForms(this);
            OnFormClosed(sender, e);
        }

        private void SaveTrayMode(object sender, EventArgs e)
        {
            if (!col && ((RadioButton)sender).Checked)
            {
                LicenseValidator.SaveTrayMode(IniSettings, TrayRadios);
            }
        }

        private void ShowTab(TabPage page)
        {
            TabControl1.SelectedTab = page;
        }

        private void PictureBoxHomeArchive_Click(object sender, EventArgs e) { ShowTab(TabPage2); }
        private void OnHomeSearchClick(object sender, EventArgs e) { ShowTab(TabPage3); }
        private void OnHomeProfilesClick(object sender, EventArgs e) { ShowTab(TabPage4); }
        private void OnHomeHistoryClick(object sender, EventArgs e) { ShowTab(TabPage5); }
        private void OnHomeSettingsClick(object sender, EventArgs e) { ShowTab(TabPage6); }

        /// <summary>
        /// The Help picture shows the Help menu below it, as the File picture shows the File menu.
        /// </summary>
        private void ShowHelpMenu(object sender, EventArgs e)
        {
            contextMenuStripHelpMenu.Show(pictureBoxHelpMenu, new System.Drawing.Point(0, pictureBoxHelpMenu.Height));
        }

        /// <summary>
        /// Product registration and Enter license key open the Registration dialog.
        /// </summary>
        private void ShowRegistration(object sender, EventArgs e)
        {
            ProjectModule.Forms.Registration.ShowDialog();
        }

        /// <summary>
        /// The tray menu brings the window back on the tab it names.
        /// </summary>
        private void RestoreFromTray(TabPage page)
        {
            // Show raises Resize while the window still counts as minimised under Mono, and
            // OnResize would hide it in the tray again.
            Resize -= OnResize;
            Show();
            Resize += OnResize;
            WindowState = FormWindowState.Normal;
            NotifyIconMinimizeToTray.Visible = false;
            Activate();
            if (page != null)
            {
                ShowTab(page);
            }
        }

        private void ArchiveToolStripMenuItem_Click(object sender, EventArgs e) { RestoreFromTray(TabPage2); }
        private void SearchToolStripMenuItem_Click(object sender, EventArgs e) { RestoreFromTray(TabPage3); }
        private void ProfilesToolStripMenuItem_Click(object sender, EventArgs e) { RestoreFromTray(TabPage4); }
        private void HistoryToolStripMenuItem_Click(object sender, EventArgs e) { RestoreFromTray(TabPage5); }
        private void SettingsToolStripMenuItem_Click(object sender, EventArgs e) { RestoreFromTray(TabPage6); }
        private void RestoreToolStripMenuItem_Click(object sender, EventArgs e) { RestoreFromTray(null); }

        private void ExitToolStripMenuItem_Click(object sender, EventArgs e)
        {
            isClosing = true;
            Close();
        }

        private void LoadArchiveTree()
        {
            LicenseValidator.LoadArchiveTree(TreeViewArchive.Nodes);
        }

        /// <summary>
        /// The folder on disk that the archive tree's node stands for.
        /// </summary>
        private string FolderOf(TreeNode node)
        {
            return LicenseValidator.FolderOfNode(node);
        }

        /// <summary>
        /// Lists the messages of the chosen folder.
        /// </summary>
        private void LoadMessages()
        {
            LicenseValidator.ListMessages(DataGridViewArchives, TreeViewArchive.SelectedNode == null ? null : FolderOf(TreeViewArchive.SelectedNode));
        }

        private void TreeViewArchive_AfterSelect(object sender, TreeViewEventArgs e)
        {
            LoadMessages();
        }

        /// <summary>
        /// The viewer shows the message while one alone is chosen.
        /// </summary>
        private void ShowSelectedMessage(object sender, EventArgs e)
        {
            if (DataGridViewArchives.SelectedRows.Count == 1)
            {
                EmailViewer1.ShowMessage(Convert.ToString(DataGridViewArchives.SelectedRows[0].Cells[8].Value));
                EnabledSetter.SetEnabled.Invoke(EmailViewer1, true);
            }
        }

        private void RefreshToolStripMenuItem_Click(object sender, EventArgs e) { LoadArchiveTree(); }
        private void RefreshToolStripMenuItem1_Click(object sender, EventArgs e) { LoadMessages(); }

        private void GoToParentFolder()
        {
            if (TreeViewArchive.SelectedNode != null && TreeViewArchive.SelectedNode.Parent != null)
            {
                TreeViewArchive.SelectedNode = TreeViewArchive.SelectedNode.Parent;
                LoadMessages();
            }
        }

        private void NewArchiveToolStripMenuItem_Click(object sender, EventArgs e)
        {
            string name = Interaction.InputBox(NewArchiveToolStripMenuItem.Text, Text, string.Empty).Trim();
            if (name.Length > 0)
            {
                Directory.CreateDirectory(Path.Combine(GlobalState.Suffix, GlobalState.RemoveIllegalCharactersForFileName(name)));
                LoadArchiveTree();
            }
        }

        private void NewFolderClick(object sender, EventArgs e)
        {
            TreeNode node = TreeViewArchive.SelectedNode;
            string name = node == null ? string.Empty : Interaction.InputBox(NewFolderToolStripMenuItem.Text, Text, string.Empty).Trim();
            if (name.Length > 0)
            {
                Directory.CreateDirectory(Path.Combine(FolderOf(node), GlobalState.RemoveIllegalCharactersForFileName(name)));
                LoadArchiveTree();
            }
        }

        private void ExportExchangeClick(object sender, EventArgs e) { ConfigureExchangeExport(sender, e); }
        private void ExportImapClick(object sender, EventArgs e) { ConfigureImapExport(sender, e); }

        /// <summary>
        /// The messages chosen in the grid, by their files.
        /// </summary>
        private List<string> SelectedMessageFiles()
        {
            List<string> files = new List<string>();
            foreach (DataGridViewRow row in DataGridViewArchives.SelectedRows)
            {
                files.Add(Convert.ToString(row.Cells[8].Value));
            }
            return files;
        }

        private void DeleteSelectedMessages()
        {
            foreach (string file in SelectedMessageFiles())
            {
                File.Delete(file);
                LicenseValidator.SetMessageTag(file, string.Empty);
            }
            LoadMessages();
        }

        /// <summary>
        /// The Mark menu offers a new tag, the tag settings, no tag, then each tag.
        /// </summary>
        private void MarkToolStripMenuItem_Click(object sender, EventArgs e)
        {
            ToolStripItemCollection items = MarkToolStripMenuItem.DropDownItems;
            items.Clear();
            items.Add(new ToolStripMenuItem(StringTable.Invoke(7684), null, TagSelectedMessages) { Name = StringTable.Invoke(7684) });
            items.Add(new ToolStripMenuItem(StringTable.Invoke(7693), null, TagSelectedMessages) { Name = StringTable.Invoke(7693) });
            items.Add(new ToolStripMenuItem(StringTable.Invoke(7710), null, TagSelectedMessages) { Name = StringTable.Invoke(7710) });
            foreach (ListViewItem tag in ListViewTags.Items)
            {
                items.Add(new ToolStripMenuItem(tag.Text, null, TagSelectedMessages) { Name = StringTable.Invoke(7807), Tag = tag.Tag });
            }
        }

        /// <summary>
        /// Takes the search results' nodes out of the archive tree.
        /// </summary>
        private void RemoveSearchResultsToolStripMenuItem_Click(object sender, EventArgs e)
        {
            foreach (TreeNode node in TreeViewArchive.Nodes.Find(StringTable.Invoke(51791), true))
            {
                if (Directory.Exists(FolderOf(node)))
                {
                    Directory.Delete(FolderOf(node), true);
                }
                node.Remove();
            }
        }

        /// <summary>
        /// The folder button chooses the archive folder to search.
        /// </summary>
        private void ButtonSearchSelectFolder_Click(object sender, EventArgs e)
        {
            using (Utilities.FolderSelectForm picker = new Utilities.FolderSelectForm { SelectedFolder = GlobalState.Suffix })
            {
                if (picker.ShowDialog(this) == DialogResult.OK)
                {
                    textBoxSearchArchiveFolder.Text = picker.SelectedFolder;
                }
            }
        }

        /// <summary>
        /// Looks for the text in the ticked parts of the messages below the archive folder, within
        /// the sizes in KB, and shows the hits as a search result node of the archive.
        /// </summary>
        private void ButtonSearch_Click(object sender, EventArgs e)
        {
            string folder = textBoxSearchArchiveFolder.Text.TrimEnd(Path.DirectorySeparatorChar) + Path.DirectorySeparatorChar;
            TreeNode archive = TreeViewArchive.Nodes.Cast<TreeNode>().FirstOrDefault(node => folder.StartsWith(node.Text, StringComparison.Ordinal));
            if (archive == null || !Directory.Exists(folder))
            {
                MessageBox.Show("Please choose an archive folder to search.", Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation);
                return;
            }
            List<string> parts = new List<string>();
            CheckBox[] boxes = { CheckBoxSearchFrom, CheckBoxSearchTo, CheckBoxSearchReplyTo, CheckBoxSearchCc, CheckBoxSearchBcc, CheckBoxSearchSubject, CheckBoxSearchBody, CheckBoxSearchHeaders, CheckBoxAttachmentFileNames };
            string[] names = { "From", "To", "Reply-To", "Cc", "Bcc", "Subject", "Body", "Headers", "Attachments" };
            for (int i = 0; i < boxes.Length; i++)
            {
                if (boxes[i].Checked)
                {
                    parts.Add(names[i]);
                }
            }
            long smallest, largest;
            long.TryParse(TextBoxSearchSize.Text, out smallest);
            long.TryParse(TextBoxSearchMaxSize.Text, out largest);
            string text = TextBoxSearchString.Text.Trim();
            List<string> hits = LicenseValidator.SearchMessages(folder, text, smallest * 1024, largest * 1024, parts);
            LabelResultsCount.Text = hits.Count.ToString();
            TreeNode results = LicenseValidator.AddSearchResults(archive, GlobalState.RemoveIllegalCharactersForFileName(text), hits);
            ShowTab(TabPage2);
            TreeViewArchive.SelectedNode = results;
        }

        private void ButtonHistoryResults_Click(object sender, EventArgs e)
        {
            LicenseValidator.ListHistory(listViewHistoryResults, ComboBoxHistoryDate.SelectedIndex, DateTimePickerHistoryFrom.Value, DateTimePickerHistoryTo.Value, ComboBoxHistoryActions.SelectedIndex - 1);
        }

        private void ButtonActivityLogResults_Click(object sender, EventArgs e)
        {
            LicenseValidator.ListHistory(ListViewActivityLogResults, comboBoxActivityLogDate.SelectedIndex, dateTimePickerActivityLogFrom.Value, dateTimePickerActivityLogTo.Value, comboBoxActivityLogType.SelectedIndex);
        }

        /// <summary>
        /// Confirming the import dialog keeps the certificate file and lists it; confirming the
        /// export dialog writes the chosen certificate to the file.
        /// </summary>
        private void OpenFileDialogSmimeCertificate_FileOk(object sender, CancelEventArgs e)
        {
            LicenseValidator.StoreCertificate(OpenFileDialogSmimeCertificate.FileName);
            LicenseValidator.RefreshCertificateControls(this);
        }

        private void SaveFileDialogSmimeCertificate_FileOk(object sender, CancelEventArgs e)
        {
            LicenseValidator.WriteCertificate(ListViewSettingsCertificates.SelectedItems[0].Text, SaveFileDialogSmimeCertificate.FileName);
        }

        private void ListViewSpamFilterDNSBL_ItemChecked(object sender, ItemCheckedEventArgs e)
        {
            if (!col)
            {
                LicenseValidator.SetDnsblEnabled(e.Item.Text, e.Item.Checked);
            }
        }

        private void SaveRetentionPolicy(object sender, EventArgs e)
        {
            if (!col)
            {
                IniSettings.SetValue("Settings", "RetentionPolicy", TrackBarRetentionPolicy.Value.ToString());
            }
        }

        /// <summary>
        /// Once locked, the retention policy can no longer be changed.
        /// </summary>
        private void LockRetentionPolicyToolStripMenuItem_Click(object sender, EventArgs e)
        {
            LockRetentionPolicyToolStripMenuItem.Checked = true;
            TrackBarRetentionPolicy.Enabled = false;
            IniSettings.SetValue("Settings", "RetentionPolicyLocked", bool.TrueString);
            IniSettings.SetValue("Settings", "RetentionPolicy", TrackBarRetentionPolicy.Value.ToString());
        }

        private void SaveAllowAutoLogin(object sender, EventArgs e) { SaveFlag("AllowAutoLogin", CheckBoxAllowAutoLogin); }
        private void SaveAllowPasswordRemembering(object sender, EventArgs e) { SaveFlag("AllowPasswordRemembering", CheckBoxAllowPasswordRembering); }
        private void SaveEnumerateUserNames(object sender, EventArgs e) { SaveFlag("EnumerateUserNames", CheckBoxEnumerateUserNames); }
        private void SaveEnableLog(object sender, EventArgs e)
        {
            SaveFlag("EnableLog", CheckBoxEnableLog);
            if (!col)
            {
                LicenseValidator.SetActionsLogged(CheckBoxEnableLog.Checked);
            }
        }
        private void SaveErrorHandlingReattempt(object sender, EventArgs e) { SaveFlag("ErrorHandlingReattempt", CheckBoxErrorHandlingReattempt); }
        private void SaveAddLogToNotification(object sender, EventArgs e) { SaveFlag("AddLogToNotification", CheckBoxEmailAlertsAddLogToNotification); }
        private void SaveNotifyOnInteraction(object sender, EventArgs e) { SaveFlag("NotifyOnInteraction", CheckBoxEmailAlertsNotifyOnInteraction); UpdateEmailAlertsGroupEnabled(sender, e); }
        private void SaveNotifyOnFailure(object sender, EventArgs e) { SaveFlag("NotifyOnFailure", CheckBoxEmailAlertsNotifyOnFailure); UpdateEmailAlertsGroupEnabled(sender, e); }
        private void SaveNotifyOnCompletion(object sender, EventArgs e) { SaveFlag("NotifyOnCompletion", CheckBoxEmailAlertsNotifyOnCompletion); UpdateEmailAlertsGroupEnabled(sender, e); }
        private void SaveNotifyOnUpdates(object sender, EventArgs e) { SaveFlag("NotifyOnUpdates", CheckBoxEmailAlertsNotifyOnUpdates); UpdateEmailAlertsGroupEnabled(sender, e); }

        /// <summary>
        /// SMTP takes port 465 over SSL and 25 without.
        /// </summary>
        private void ApplySslPortDefault(object sender, EventArgs e)
        {
            if (!col)
            {
                NumericUpDownEmailAlertsPort.Value = CheckBoxEmailAlertsSsl.Checked ? 465 : 25;
                LicenseValidator.UpdateEmailAlertsSidebar(this);
            }
        }

        private void RefreshSettingsPanel(object sender, EventArgs e)
        {
            ApplyEmailAlertsState(sender, e);
        }

        private void CheckBoxSpamFilterSpamAssassin_CheckedChanged(object sender, EventArgs e)
        {
            SaveFlag("SpamAssassin", CheckBoxSpamFilterSpamAssassin);
            TextBoxSpamFilterSpamAssassinHost.Enabled = CheckBoxSpamFilterSpamAssassin.Checked;
            NumericUpDownSpamFilterSpamAssassinPort.Enabled = CheckBoxSpamFilterSpamAssassin.Checked;
            ButtonSpamFilterSpamAssassinTest.Enabled = CheckBoxSpamFilterSpamAssassin.Checked;
        }

        private void CheckBoxSpamFilterDnsbl_CheckedChanged(object sender, EventArgs e)
        {
            SaveFlag("Dnsbl", CheckBoxSpamFilterDnsbl);
            ListViewSpamFilterDNSBL.Enabled = CheckBoxSpamFilterDnsbl.Checked;
        }

        private void SelectAllToolStripMenuItem1_Click(object sender, EventArgs e) { CheckAllDnsbls(true); }
        private void ClearAllToolStripMenuItem1_Click(object sender, EventArgs e) { CheckAllDnsbls(false); }

        private void CheckAllDnsbls(bool check)
        {
            foreach (ListViewItem item in ListViewSpamFilterDNSBL.Items)
            {
                item.Checked = check;
            }
        }

        private void AddToolStripMenuItem2_Click(object sender, EventArgs e)
        {
            string name = Interaction.InputBox(AddToolStripMenuItem2.Text, Text, string.Empty).Trim();
            if (name.Length > 0)
            {
                LicenseValidator.RemoveDnsbl(name);
                LicenseValidator.AddDnsbl(name);
                LoadSpamDnsbls();
            }
        }

        private void LoadSpamDnsbls()
        {
            ListViewSpamFilterDNSBL.Items.Clear();
            bool loading = col;
            col = true;
            foreach (string name in LicenseValidator.GetDnsbls())
            {
                ListViewSpamFilterDNSBL.Items.Add(name).Checked = LicenseValidator.IsDnsblEnabled(name);
            }
            col = loading;
        }

        private void LoadFileExceptions() { LoadExtensions(ListViewFileExceptions, StringTable.Invoke(56597)); }
        private void LoadFileRestrictions() { LoadExtensions(ListViewFileRestrictions, StringTable.Invoke(56619)); }

        private static void LoadExtensions(ListView list, string name)
        {
            list.Items.Clear();
            foreach (string extension in LicenseValidator.GetFileExtensions(name))
            {
                list.Items.Add(extension);
            }
        }

        /// <summary>
        /// Lists the profiles with their mail client and whether a scheduled task runs them.
        /// </summary>
        private void LatestProfilesRefresh()
        {
            ListViewProfiles.Items.Clear();
            foreach (string profile in LicenseValidator.GetProfileNames())
            {
                ListViewItem item = ListViewProfiles.Items.Add(profile);
                item.Tag = profile;
                item.SubItems.Add(LicenseValidator.GetEmailClientTypeOfProfile(profile));
                item.SubItems.Add(string.Empty);
            }
            LabelProfilesCount.Text = ListViewProfiles.Items.Count.ToString();
            LabelHomeTotalProfilesCount.Text = LabelProfilesCount.Text;
            RefreshScheduleState();
        }

        private void RefreshScheduleState()
        {
            foreach (ListViewItem item in ListViewProfiles.Items)
            {
                string task = LicenseValidator.ProfileTaskName(Convert.ToString(item.Tag));
                bool scheduled;
                try
                {
                    scheduled = LicenseValidator.TaskExists(task);
                }
                catch (Exception)
                {
                    scheduled = false;
                }
                item.SubItems[2].Text = scheduled.ToString();
            }
        }

        /// <summary>
        /// The Servers, Clients and Files buttons show their menus of profile kinds.
        /// </summary>
        private void ShowProfileKinds(object sender, EventArgs e)
        {
            Button button = (Button)sender;
            (button == buttonProfilesServers ? contextMenuStripProfilesServers : button == buttonProfilesClients ? contextMenuStripProfilesClients : contextMenuStripProfilesFiles).Show(button, 0, button.Height);
        }

        private void NewImapProfile(object sender, EventArgs e) { ComponentLauncher.ShowFormDialog.Invoke(ProjectModule.Forms.NewProfileImap); }
        private void NewPop3Profile(object sender, EventArgs e) { ComponentLauncher.ShowFormDialog.Invoke(ProjectModule.Forms.NewProfilePop3); }
        private void NewExchangeProfile(object sender, EventArgs e) { ComponentLauncher.ShowFormDialog.Invoke(ProjectModule.Forms.NewProfileExchange); }
        private void NewOutlookProfile(object sender, EventArgs e) { ComponentLauncher.ShowFormDialog.Invoke(ProjectModule.Forms.NewProfileOutlook); }
        private void NewOutlookExpressProfile(object sender, EventArgs e) { ComponentLauncher.ShowFormDialog.Invoke(ProjectModule.Forms.NewProfileOutlookExpress); }
        private void NewWindowsMailProfile(object sender, EventArgs e) { ComponentLauncher.ShowFormDialog.Invoke(ProjectModule.Forms.NewProfileWindowsMail); }

        /// <summary>
        /// Confirming the export dialog writes the chosen profile to the file; confirming the
        /// import dialog stores the profile of the file.
        /// </summary>
        private void SaveFileDialogExportProfile_FileOk(object sender, CancelEventArgs e)
        {
            TransferProfile(() => LicenseValidator.WriteProfileFile(Convert.ToString(ListViewProfiles.SelectedItems[0].Tag), SaveFileDialogExportProfile.FileName));
        }

        private void OpenFileDialogImportProfile_FileOk(object sender, CancelEventArgs e)
        {
            TransferProfile(() => LicenseValidator.ReadProfileFile(OpenFileDialogImportProfile.FileName));
        }

        private void TransferProfile(Action transfer)
        {
            try
            {
                transfer();
            }
            catch (Exception error)
            {
                MessageBox.Show(error.Message, Text, MessageBoxButtons.OK, MessageBoxIcon.Hand);
            }
        }

        private void ChangePassword(object sender, EventArgs e)
        {
            EditSelectedUser(sender, e);
        }

        /// <summary>
        /// The chosen user signs on by itself at the next start, or no longer does.
        /// </summary>
        private void ToggleAutomaticLogon(object sender, EventArgs e)
        {
            AutomaticLogonToolStripMenuItem.Checked = !AutomaticLogonToolStripMenuItem.Checked;
            string user = AutomaticLogonToolStripMenuItem.Checked && ListViewSettingsUsers.SelectedItems.Count > 0 ? ListViewSettingsUsers.SelectedItems[0].Text : string.Empty;
            IniSettings.SetValue("Settings", "AutomaticLogon", user);
        }

        private void OpenToolStripMenuItem_Click(object sender, EventArgs e)
        {
            if (ListViewActivityLogResults.SelectedItems.Count > 0)
            {
                ListViewItem item = ListViewActivityLogResults.SelectedItems[0];
                string[] texts = new string[item.SubItems.Count];
                for (int i = 0; i < texts.Length; i++)
                {
                    texts[i] = item.SubItems[i].Text;
                }
                MessageBox.Show(string.Join(Environment.NewLine, texts), Text);
            }
        }

        private void DeleteToolStripMenuItem3_Click(object sender, EventArgs e) { LicenseValidator.DeleteHistory(ListViewActivityLogResults); }
        private void DeleteHistoryEntries(object sender, EventArgs e) { LicenseValidator.DeleteHistory(listViewHistoryResults); }

        /// <summary>
        /// Asks spamd, at the host and port of the settings, whether it answers; the answer comes
        /// when the worker is done.
        /// </summary>
        private void ButtonSpamFilterSpamAssassinTest_Click(object sender, EventArgs e)
        {
            if (BackgroundWorkerSpamAssassinTest.IsBusy)
            {
                return;
            }
            IniSettings.SetValue("SpamFilter", "Host", TextBoxSpamFilterSpamAssassinHost.Text);
            IniSettings.SetValue("SpamFilter", "Port", NumericUpDownSpamFilterSpamAssassinPort.Value.ToString());
            ButtonSpamFilterSpamAssassinTest.Enabled = false;
            Circle20x202.Visible = true;
            BackgroundWorkerSpamAssassinTest.RunWorkerAsync(new object[] { TextBoxSpamFilterSpamAssassinHost.Text, (int)NumericUpDownSpamFilterSpamAssassinPort.Value });
        }

        private void BackgroundWorkerSpamAssassinTest_DoWork(object sender, DoWorkEventArgs e)
        {
            object[] target = (object[])e.Argument;
            e.Result = norroRo.API.SpamAssassin.Ping((string)target[0], (int)target[1], 5000);
        }

        private void BackgroundWorkerSpamAssassinTest_RunWorkerCompleted(object sender, RunWorkerCompletedEventArgs e)
        {
            Circle20x202.Visible = false;
            ButtonSpamFilterSpamAssassinTest.Enabled = true;
            bool answered = e.Error == null && (bool)e.Result;
            MessageBox.Show(answered ? "SpamAssassin answers." : "SpamAssassin does not answer.", Text, MessageBoxButtons.OK, answered ? MessageBoxIcon.Information : MessageBoxIcon.Exclamation);
        }
    }
}
