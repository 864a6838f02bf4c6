/*
 * Declares the state of MainForm, a Windows Forms window marked with the DesignerGenerated
 * attribute. Most of the fields are controls: a top-level tab control with six pages, a second tab
 * control of settings pages, list views, tree views, a data grid, context menus, file and folder
 * dialogs, image lists, two timers, notify icons and background workers. The rest is plain state:
 * flags, counters, paths, credentials, two shared static license values and a shared string
 * resolver. None of the fields has an initializer, so each control reference starts null, each
 * bool false and each int 0 until code assigns them. Because the class is partial, every
 * declaration of MainForm shares these same fields.
 */
namespace App.Settings
{
    [global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
    internal partial class MainForm : System.Windows.Forms.Form
    {
        /// <summary>
        /// WinForms components such as Timer, ToolTip, NotifyIcon and ImageList can be constructed
        /// with an IContainer argument. Each one built that way is disposed when this container is
        /// disposed, so it needs no Dispose call of its own. The field is null until assigned. A
        /// component that is never added to it must be disposed separately.
        /// </summary>
        private System.ComponentModel.IContainer components;
        /// <summary>
        /// A LinkLabel does not navigate anywhere by itself. Clicking a link only raises
        /// LinkClicked, and whatever that handler does is the only effect. The same holds for every
        /// LinkLabel field in this class.
        /// </summary>
        private System.Windows.Forms.LinkLabel linkLabelLicenseInformation;
        /// <summary>
        /// PictureBox has no built-in click menu. A menu appears over it only if code calls a
        /// ContextMenuStrip's Show method from one of its mouse events, or assigns a strip to its
        /// ContextMenuStrip property, which opens on right-click.
        /// </summary>
        private System.Windows.Forms.PictureBox pictureBoxHelpMenu;
        private System.Windows.Forms.PictureBox pictureBoxFileMenu;
        /// <summary>
        /// The pages of this TabControl are the tabPage1 to tabPage6 fields declared below.
        /// SelectedIndex and TabPages[i] follow the order in which pages were added to the TabPages
        /// collection, not the digit in the field name. Code that selects a page by number
        /// therefore depends on that insertion order, and reordering the pages changes which page
        /// each index opens.
        /// </summary>
        private System.Windows.Forms.TabControl tabControl1;
        private System.Windows.Forms.TabPage tabPage1;
        private System.Windows.Forms.GroupBox groupBoxHome;
        private System.Windows.Forms.GroupBox groupBoxHomeArchivesStatus;
        private System.Windows.Forms.PictureBox pictureBox4;
        private System.Windows.Forms.PictureBox pictureBox5;
        private System.Windows.Forms.PictureBox pictureBox6;
        private System.Windows.Forms.Label label3;
        private System.Windows.Forms.Label labelHomeTotalProfilesCount;
        private System.Windows.Forms.Label label6;
        private System.Windows.Forms.Label labelHomeTotalArchivesCount;
        private System.Windows.Forms.Label label8;
        private System.Windows.Forms.GroupBox groupBoxHomeQuickStatus;
        private System.Windows.Forms.LinkLabel linkLabelHomeSoftwareUpdates;
        private System.Windows.Forms.PictureBox pictureBox12;
        private System.Windows.Forms.PictureBox pictureBox13;
        private System.Windows.Forms.PictureBox pictureBoxHomeUpdateStatus;
        private System.Windows.Forms.Label label1;
        private System.Windows.Forms.Label labelHomeComputerName;
        private System.Windows.Forms.Label label2;
        private System.Windows.Forms.Label labelHomeOperatingSystem;
        private System.Windows.Forms.Label label4;
        private System.Windows.Forms.Label labelHomeSoftwareStatus;
        private System.Windows.Forms.PictureBox pictureBoxHomeSeparator;
        private System.Windows.Forms.Label labelHome;
        private System.Windows.Forms.PictureBox pictureBoxHome;
        private System.Windows.Forms.TabPage tabPage2;
        private System.Windows.Forms.GroupBox groupBoxArchive;
        private System.Windows.Forms.TabPage tabPage3;
        private System.Windows.Forms.GroupBox groupBoxSearch;
        private System.Windows.Forms.PictureBox pictureBoxSearchSeparator;
        private System.Windows.Forms.Label labelSearch;
        private System.Windows.Forms.PictureBox pictureBoxSearch;
        private System.Windows.Forms.TabPage tabPage4;
        private System.Windows.Forms.GroupBox groupBoxProfiles;
        /// <summary>
        /// SelectedItems on a ListView is empty when nothing is selected, so reading
        /// SelectedItems[0] in that state throws ArgumentOutOfRangeException. A handler that acts
        /// on the selection has to check Count first. The same holds for every ListView field here.
        /// </summary>
        private System.Windows.Forms.ListView listViewProfiles;
        /// <summary>
        /// A ColumnHeader is tied to a ListView only by being added to that list's Columns
        /// collection, never by its field name. The column's Index gives the SubItems position it
        /// displays. For example, the third column added shows SubItems[2], whatever number its
        /// field carries.
        /// </summary>
        private System.Windows.Forms.ColumnHeader columnHeader1;
        private System.Windows.Forms.ColumnHeader columnHeader2;
        private System.Windows.Forms.ColumnHeader columnHeader3;
        private System.Windows.Forms.PictureBox pictureBoxProfilesSeparator;
        private System.Windows.Forms.Label labelProfiles;
        private System.Windows.Forms.PictureBox pictureBoxProfiles;
        private System.Windows.Forms.TabPage tabPage5;
        private System.Windows.Forms.GroupBox groupBoxHistory;
        private System.Windows.Forms.PictureBox pictureBoxHistorySeparator;
        private System.Windows.Forms.GroupBox groupBoxHistoryFilter;
        private System.Windows.Forms.Label labelHistory;
        private System.Windows.Forms.PictureBox pictureBoxHistory;
        private System.Windows.Forms.TabPage tabPage6;
        /// <summary>
        /// A SplitContainer always holds exactly two panels, Panel1 and Panel2, and its Orientation
        /// decides whether they sit side by side or stacked. This field and the next are separate
        /// instances. Nesting one inside a panel of the other gives a three-way layout.
        /// </summary>
        private System.Windows.Forms.SplitContainer splitContainerArchive;
        private System.Windows.Forms.SplitContainer splitContainerArchiveBrowser;
        private System.Windows.Forms.Button buttonProfilesServers;
        private System.Windows.Forms.ContextMenuStrip contextMenuStripProfiles;
        private System.Windows.Forms.ToolStripMenuItem editToolStripMenuItem;
        /// <summary>
        /// TreeView node icons are chosen by ImageIndex or ImageKey. Those values refer into
        /// whatever ImageList is assigned to the tree's ImageList property.
        /// </summary>
        private System.Windows.Forms.TreeView treeViewArchive;
        /// <summary>
        /// Images in an ImageList are addressed by zero-based index or by key. Inserting or
        /// removing an image shifts every later index. A node that stored index 3 then shows a
        /// different picture, while nodes that use keys keep their images.
        /// </summary>
        private System.Windows.Forms.ImageList imageListArchive;
        /// <summary>
        /// With the default AllowUserToAddRows of true, a DataGridView keeps an extra placeholder
        /// row for new entries. Rows.Count is then one more than the number of data rows, so three
        /// data rows give a Count of 4. Loops over Rows must skip the row whose IsNewRow is true.
        /// </summary>
        private System.Windows.Forms.DataGridView dataGridViewArchives;
        /// <summary>
        /// An image list assigned to a TabControl's ImageList property supplies the icon each
        /// TabPage shows through its ImageIndex or ImageKey.
        /// </summary>
        private System.Windows.Forms.ImageList imageListTabs;
        private EmailViewer emailViewer1;
        private System.Windows.Forms.ContextMenuStrip contextMenuStripArchive;
        private System.Windows.Forms.ToolStripMenuItem deleteToolStripMenuItem;
        private System.Windows.Forms.ToolStripMenuItem renameToolStripMenuItem;
        private System.Windows.Forms.ColumnHeader columnHeader4;
        private System.Windows.Forms.ImageList imageListProfiles;
        private System.Windows.Forms.ToolStripMenuItem runToolStripMenuItem;
        private System.Windows.Forms.ToolStripSeparator toolStripSeparator1;
        private System.Windows.Forms.ToolStripMenuItem endToolStripMenuItem;
        private System.Windows.Forms.ToolStripMenuItem enableToolStripMenuItem;
        private System.Windows.Forms.ToolStripMenuItem disableToolStripMenuItem;
        private System.Windows.Forms.ToolStripMenuItem deleteToolStripMenuItem1;
        private System.Windows.Forms.ToolStripSeparator toolStripSeparator2;
        private System.Windows.Forms.ToolStripMenuItem addTriggerToolStripMenuItem;
        private System.Windows.Forms.ToolStripMenuItem removeTriggerToolStripMenuItem;
        /// <summary>
        /// A BackgroundWorker runs its DoWork handler on a thread-pool thread. It raises
        /// ProgressChanged and RunWorkerCompleted on the synchronization context current when
        /// RunWorkerAsync was called, which is the UI thread when started from a form event.
        /// Controls must not be touched inside DoWork. Calling RunWorkerAsync while IsBusy is true
        /// throws InvalidOperationException. These rules apply to each BackgroundWorker field in
        /// this class.
        /// </summary>
        private System.ComponentModel.BackgroundWorker backgroundWorkerLicenseCheck;
        /// <summary>
        /// A NotifyIcon shows its tray icon only while Visible is true and Icon is set. This field
        /// and notifyIconMinimizeToTray are separate icons, so both can appear in the tray at the
        /// same time if both are visible.
        /// </summary>
        private System.Windows.Forms.NotifyIcon notifyIconUpdate;
        private System.ComponentModel.BackgroundWorker backgroundWorkerUpdateCheck;
        private System.Windows.Forms.TextBox textBoxSearchString;
        private System.Windows.Forms.CheckBox checkBoxSearchHeaders;
        private System.Windows.Forms.CheckBox checkBoxAttachmentFileNames;
        private System.Windows.Forms.CheckBox checkBoxSearchBody;
        private System.Windows.Forms.CheckBox checkBoxSearchTo;
        private System.Windows.Forms.CheckBox checkBoxSearchFrom;
        private System.Windows.Forms.CheckBox checkBoxSearchSubject;
        private System.Windows.Forms.Button buttonSearch;
        private System.Windows.Forms.Label label7;
        private System.Windows.Forms.CheckBox checkBoxSearchCc;
        private System.Windows.Forms.CheckBox checkBoxSearchBcc;
        /// <summary>
        /// Each DateTimePicker keeps its own Value, and the control does not compare it with any
        /// other picker. A From value later than the matching To value is accepted as it stands.
        /// Setting Value outside MinDate to MaxDate throws ArgumentOutOfRangeException.
        /// </summary>
        private System.Windows.Forms.DateTimePicker dateTimePickerSearchFrom;
        /// <summary>
        /// A ComboBox reports SelectedIndex -1 and SelectedItem null when nothing is chosen. Code
        /// reading it before the user picks an entry, or after the Items list is cleared, has to
        /// handle that case. This applies to every ComboBox field here.
        /// </summary>
        private System.Windows.Forms.ComboBox comboBoxSearchDate;
        private System.Windows.Forms.DateTimePicker dateTimePickerSearchTo;
        private System.Windows.Forms.Label label10;
        private System.Windows.Forms.Label label11;
        private System.Windows.Forms.ComboBox comboBoxSearchSizeUnit;
        private System.Windows.Forms.Label label13;
        private System.Windows.Forms.ComboBox comboBoxSearchSize;
        private System.Windows.Forms.Label label12;
        private System.Windows.Forms.CheckBox checkBoxSearchReplyTo;
        /// <summary>
        /// Items added to a ComboBox can be any object, and the list shows each item's ToString
        /// result unless DisplayMember is set. A handler reading SelectedItem gets back that same
        /// object.
        /// </summary>
        private System.Windows.Forms.ComboBox comboBoxSearchArchives;
        private System.Windows.Forms.Label label14;
        private System.Windows.Forms.Button buttonSearchSelectFolder;
        /// <summary>
        /// CheckBox.Checked is a bool. When ThreeState is enabled, CheckState can also be
        /// Indeterminate, and Checked then reports true.
        /// </summary>
        private System.Windows.Forms.CheckBox checkBoxSearchIncludeSubfolders;
        private System.Windows.Forms.TextBox textBoxSearchArchiveFolder;
        private System.Windows.Forms.GroupBox groupBoxSettings;
        private System.Windows.Forms.PictureBox pictureBoxSettingsSeparator;
        private System.Windows.Forms.Label labelSettings;
        private System.Windows.Forms.PictureBox pictureBoxSettings;
        private System.Windows.Forms.SplitContainer splitContainerSettings;
        private System.Windows.Forms.TreeView treeViewSettings;
        private System.Windows.Forms.TabPage tabPageSettings1;
        private System.Windows.Forms.TabPage tabPageSettings2;
        private System.Windows.Forms.TabPage tabPageSettings3;
        private System.Windows.Forms.TabPage tabPageSettings4;
        private System.Windows.Forms.Label labelTabPageSettings4Separator;
        private System.Windows.Forms.Label label15;
        private System.Windows.Forms.Label label16;
        private System.Windows.Forms.PictureBox pictureBox8;
        private System.Windows.Forms.Label label17;
        /// <summary>
        /// RadioButtons with AutoCheck enabled uncheck each other only when they share the same
        /// parent container. Buttons placed in different group boxes or panels act as separate
        /// groups. The pairs and sets declared here, such as the certificate-store, tree-expansion,
        /// minimize-to-tray, authentication, database and tag choices, are exclusive only if each
        /// set sits under one parent.
        /// </summary>
        private System.Windows.Forms.RadioButton radioButtonCertStore2;
        private System.Windows.Forms.Label label18;
        private System.Windows.Forms.RadioButton radioButtonCertStore1;
        /// <summary>
        /// The four headers columnHeader5 to columnHeader8 are declared next to this list, but the
        /// list shows whichever headers were added to its Columns collection.
        /// </summary>
        private System.Windows.Forms.ListView listViewSettingsCertificates;
        private System.Windows.Forms.ColumnHeader columnHeader5;
        private System.Windows.Forms.ColumnHeader columnHeader6;
        private System.Windows.Forms.ColumnHeader columnHeader7;
        private System.Windows.Forms.ColumnHeader columnHeader8;
        private System.Windows.Forms.ImageList imageListSettings;
        /// <summary>
        /// A context menu opens only when it is assigned to a control's ContextMenuStrip property
        /// or shown explicitly. Its items can be enabled or hidden in the Opening event to match
        /// the current selection before the menu appears.
        /// </summary>
        private System.Windows.Forms.ContextMenuStrip contextMenuStripSmime;
        private System.Windows.Forms.ToolStripMenuItem importToolStripMenuItem;
        private System.Windows.Forms.ToolStripMenuItem exportToolStripMenuItem;
        private System.Windows.Forms.ToolStripMenuItem removeToolStripMenuItem;
        /// <summary>
        /// The dialog instance is kept in a field and reused, so FileName and InitialDirectory left
        /// from an earlier call are still set the next time it opens. ShowDialog returns
        /// DialogResult.OK only when the user confirms, and any other result must leave existing
        /// settings unchanged.
        /// </summary>
        private System.Windows.Forms.OpenFileDialog openFileDialogSmimeCertificate;
        /// <summary>
        /// SaveFileDialog shows an overwrite prompt by default through OverwritePrompt. Its
        /// FileName is a path chosen by the user and is not yet created when ShowDialog returns.
        /// </summary>
        private System.Windows.Forms.SaveFileDialog saveFileDialogSmimeCertificate;
        private System.Windows.Forms.Label labelTabPageSettings1Separator;
        private System.Windows.Forms.Label label20;
        private System.Windows.Forms.Label label21;
        private System.Windows.Forms.PictureBox pictureBox9;
        private System.Windows.Forms.GroupBox groupBox1;
        private System.Windows.Forms.TextBox textBoxArchivesLocation;
        private System.Windows.Forms.Button buttonSelectArchivesLocation;
        /// <summary>
        /// A FolderBrowserDialog returns its choice in SelectedPath. A path chosen in an earlier
        /// call stays in that property while this field holds the same instance.
        /// </summary>
        private System.Windows.Forms.FolderBrowserDialog folderBrowserDialogArchivesLocation;
        private System.Windows.Forms.Button buttonDefaultArchivesLocation;
        private System.Windows.Forms.Label labelTabPageSettings3Separator;
        private System.Windows.Forms.Label label23;
        private System.Windows.Forms.Label label24;
        private System.Windows.Forms.PictureBox pictureBox10;
        private System.Windows.Forms.GroupBox groupBox4;
        private System.Windows.Forms.CheckBox checkBoxAskToOpenAttachment;
        private System.Windows.Forms.GroupBox groupBox3;
        private System.Windows.Forms.CheckBox checkBoxAskToVisitUrl;
        private System.Windows.Forms.GroupBox groupBox5;
        private System.Windows.Forms.CheckBox checkBoxBlockRemoteContent;
        private System.Windows.Forms.TextBox textBoxRemoteContentExceptions;
        private System.Windows.Forms.CheckBox checkBoxRemoteContentExceptions;
        private System.Windows.Forms.TextBox textBoxUrlExceptions;
        private System.Windows.Forms.CheckBox checkBoxUrlExceptions;
        /// <summary>
        /// This pair of pickers, like the search and activity-log pairs, holds two independent
        /// values. Nothing in DateTimePicker orders them, so an inverted range is passed on exactly
        /// as entered.
        /// </summary>
        private System.Windows.Forms.DateTimePicker dateTimePickerHistoryTo;
        private System.Windows.Forms.Label label25;
        private System.Windows.Forms.DateTimePicker dateTimePickerHistoryFrom;
        private System.Windows.Forms.ComboBox comboBoxHistoryDate;
        private System.Windows.Forms.ComboBox comboBoxHistoryArchives;
        private System.Windows.Forms.Button buttonHistoryResults;
        private System.Windows.Forms.ContextMenuStrip contextMenuStripHistory;
        private System.Windows.Forms.ToolStripMenuItem openServerLogToolStripMenuItem;
        private System.Windows.Forms.ToolStripMenuItem deleteHistoryEntryToolStripMenuItem;
        private System.Windows.Forms.ToolStripMenuItem saveSearchResultToolStripMenuItem;
        private System.Windows.Forms.ToolStripMenuItem removeSearchResultToolStripMenuItem;
        /// <summary>
        /// Seven ColumnHeader fields, columnHeader9 to columnHeader15, follow this list in
        /// declaration order. A header's SubItems position still depends only on the order in which
        /// it was added to Columns.
        /// </summary>
        private System.Windows.Forms.ListView listViewHistoryResults;
        private System.Windows.Forms.ColumnHeader columnHeader9;
        private System.Windows.Forms.ColumnHeader columnHeader10;
        private System.Windows.Forms.ColumnHeader columnHeader11;
        private System.Windows.Forms.ColumnHeader columnHeader12;
        private System.Windows.Forms.ColumnHeader columnHeader13;
        private System.Windows.Forms.ColumnHeader columnHeader14;
        private System.Windows.Forms.ColumnHeader columnHeader15;
        private System.Windows.Forms.Button buttonProfilesClients;
        private System.Windows.Forms.Button buttonProfilesFiles;
        /// <summary>
        /// Three separate context menus are declared here, each with its own set of menu items
        /// below.
        /// </summary>
        private System.Windows.Forms.ContextMenuStrip contextMenuStripProfilesServers;
        private System.Windows.Forms.ContextMenuStrip contextMenuStripProfilesClients;
        private System.Windows.Forms.ContextMenuStrip contextMenuStripProfilesFiles;
        /// <summary>
        /// A ToolStripItem has one owner at a time, and adding it to another strip's Items removes
        /// it from the first. Menus that show the same choice therefore need separate instances,
        /// which is why some item fields repeat a name with a 1 or 2 suffix. Each suffixed field is
        /// a distinct object with its own Click event.
        /// </summary>
        private System.Windows.Forms.ToolStripMenuItem imapMailboxToolStripMenuItem;
        private System.Windows.Forms.ToolStripMenuItem pop3MailboxToolStripMenuItem;
        private System.Windows.Forms.ToolStripMenuItem microsoftExchangeToolStripMenuItem;
        private System.Windows.Forms.ToolStripMenuItem gmailToolStripMenuItem;
        private System.Windows.Forms.ToolStripMenuItem googleAppsToolStripMenuItem;
        private System.Windows.Forms.ToolStripMenuItem microsoftOutlookToolStripMenuItem;
        private System.Windows.Forms.ToolStripMenuItem microsoftOutlookExpressToolStripMenuItem;
        private System.Windows.Forms.ToolStripMenuItem windowsMailToolStripMenuItem;
        private System.Windows.Forms.ToolStripMenuItem windowsLiveMailToolStripMenuItem;
        private System.Windows.Forms.ToolStripMenuItem mozillaThunderbidToolStripMenuItem;
        private System.Windows.Forms.ToolStripMenuItem mozillaSeaMonkeyToolStripMenuItem;
        private System.Windows.Forms.ToolStripMenuItem postboxToolStripMenuItem;
        private System.Windows.Forms.ToolStripMenuItem emClientToolStripMenuItem;
        private System.Windows.Forms.ToolStripMenuItem emlFilesToolStripMenuItem;
        private System.Windows.Forms.ToolStripMenuItem msgFilesToolStripMenuItem;
        private System.Windows.Forms.ToolStripMenuItem microsoftOutlookPstFileToolStripMenuItem;
        private System.Windows.Forms.ToolStripMenuItem microsoftOutlookExpressDbxFileToolStripMenuItem;
        private System.Windows.Forms.ToolStripMenuItem mboxFileToolStripMenuItem;
        private System.Windows.Forms.ContextMenuStrip contextMenuStripArchives;
        private System.Windows.Forms.ToolStripMenuItem saveAsToolStripMenuItem;
        private System.Windows.Forms.ToolStripMenuItem exportToToolStripMenuItem;
        private System.Windows.Forms.ToolStripMenuItem moveToFolderToolStripMenuItem;
        private System.Windows.Forms.ToolStripMenuItem deleteToolStripMenuItem2;
        /// <summary>
        /// These items share names with items declared earlier except for a trailing number. They
        /// are separate objects, so enabling, hiding or handling one leaves its namesake untouched.
        /// </summary>
        private System.Windows.Forms.ToolStripMenuItem microsoftExchangeMailboxToolStripMenuItem;
        private System.Windows.Forms.ToolStripMenuItem googleAppsToolStripMenuItem1;
        private System.Windows.Forms.ToolStripMenuItem gmailToolStripMenuItem1;
        private System.Windows.Forms.ToolStripMenuItem imapMailboxToolStripMenuItem1;
        private System.Windows.Forms.ToolStripMenuItem microsoftOutlookToolStripMenuItem1;
        private System.Windows.Forms.ToolStripMenuItem windowsMailToolStripMenuItem1;
        private System.Windows.Forms.ToolStripMenuItem windowsLiveMailToolStripMenuItem1;
        private System.Windows.Forms.ToolStripMenuItem mozillaThunderbirdToolStripMenuItem;
        private System.Windows.Forms.ToolStripMenuItem mozillaSeaMonkeyToolStripMenuItem1;
        private System.Windows.Forms.ToolStripMenuItem postboxToolStripMenuItem1;
        private System.Windows.Forms.ToolStripMenuItem fileFolderToolStripMenuItem;
        private System.Windows.Forms.ToolStripMenuItem microsoftOutlookPstFileToolStripMenuItem1;
        private System.Windows.Forms.ToolStripMenuItem mboxFileToolStripMenuItem1;
        private System.Windows.Forms.ToolStripMenuItem zipFileToolStripMenuItem;
        private System.Windows.Forms.ToolStripMenuItem exportToToolStripMenuItem1;
        private System.Windows.Forms.ToolStripMenuItem moveToFolderToolStripMenuItem1;
        private System.Windows.Forms.ToolStripMenuItem newFolderToolStripMenuItem;
        private System.Windows.Forms.ToolStripMenuItem microsoftExchangeMailboxToolStripMenuItem1;
        private System.Windows.Forms.ToolStripMenuItem imapMailboxToolStripMenuItem2;
        private System.Windows.Forms.ToolStripMenuItem microsoftOutlookToolStripMenuItem2;
        private System.Windows.Forms.ToolStripMenuItem windowsMailToolStripMenuItem2;
        private System.Windows.Forms.ToolStripMenuItem windowsLiveMailToolStripMenuItem2;
        private System.Windows.Forms.ToolStripMenuItem fileFolderToolStripMenuItem1;
        private System.Windows.Forms.ToolStripMenuItem microsoftOutlookPstFileToolStripMenuItem2;
        private System.Windows.Forms.ToolStripMenuItem mboxFileToolStripMenuItem2;
        private System.Windows.Forms.ToolStripMenuItem zipFileToolStripMenuItem1;
        /// <summary>
        /// A PictureBox has no click menu of its own, so this strip and the file menu strip below
        /// appear only when shown explicitly or through a control's ContextMenuStrip property.
        /// </summary>
        private System.Windows.Forms.ContextMenuStrip contextMenuStripHelpMenu;
        private System.Windows.Forms.ToolStripMenuItem documentationToolStripMenuItem;
        private System.Windows.Forms.ToolStripMenuItem knowledgeBaseToolStripMenuItem;
        private System.Windows.Forms.ToolStripMenuItem technicalSupportToolStripMenuItem;
        private System.Windows.Forms.ContextMenuStrip contextMenuStripFileMenu;
        private System.Windows.Forms.ToolStripMenuItem productRegistrationToolStripMenuItem;
        private System.Windows.Forms.ToolStripMenuItem enterLicenseKeyToolStripMenuItem;
        private System.Windows.Forms.ToolStripMenuItem deactivateLicenseKeyToolStripMenuItem;
        private System.Windows.Forms.ToolStripMenuItem softwareUpdatesToolStripMenuItem;
        private System.Windows.Forms.ToolStripSeparator toolStripSeparator3;
        private System.Windows.Forms.ToolStripMenuItem shareYourIdeasToolStripMenuItem;
        private System.Windows.Forms.ToolStripMenuItem reportABugToolStripMenuItem;
        private System.Windows.Forms.ToolStripMenuItem zebNetsWebsiteToolStripMenuItem;
        private System.Windows.Forms.ToolStripSeparator toolStripSeparator4;
        private System.Windows.Forms.ToolStripMenuItem aboutToolStripMenuItem;
        /// <summary>
        /// One ToolTip serves any number of controls. Text is attached per control with SetToolTip,
        /// and passing null or an empty string removes that control's tip.
        /// </summary>
        private System.Windows.Forms.ToolTip toolTip1;
        private System.Windows.Forms.Label labelEmailCount;
        private System.Windows.Forms.Label labelHomeArchivedMessages;
        /// <summary>
        /// Like the other BackgroundWorker fields, this worker must not update the home-page labels
        /// from DoWork. Results reach the UI through ReportProgress or the RunWorkerCompleted
        /// event.
        /// </summary>
        private System.ComponentModel.BackgroundWorker backgroundWorkerDashboardInformation;
        private System.Windows.Forms.Label labelHomeArchivedMessagesSize;
        private System.Windows.Forms.PictureBox pictureBox11;
        private System.Windows.Forms.Label label31;
        private System.Windows.Forms.PictureBox pictureBox14;
        private System.Windows.Forms.Label label26;
        private System.Windows.Forms.Label labelHomeProcessor;
        private System.Windows.Forms.PictureBox pictureBox15;
        private System.Windows.Forms.Label label27;
        private System.Windows.Forms.Label labelHomeMemory;
        private System.Windows.Forms.Label label28;
        /// <summary>
        /// The three attachment choices are exclusive only while they share a parent container. A
        /// form with none of them checked reads all three Checked values as false.
        /// </summary>
        private System.Windows.Forms.RadioButton radioButtonSearchWithoutAttachments;
        private System.Windows.Forms.RadioButton radioButtonSearchWithAttachments;
        private System.Windows.Forms.RadioButton radioButtonSearchWithOrWithoutAttachments;
        private System.Windows.Forms.TabPage tabPageSettings5;
        private System.Windows.Forms.Label labelTabPageSettings5Separator;
        private System.Windows.Forms.Label label29;
        private System.Windows.Forms.Label label30;
        private System.Windows.Forms.PictureBox pictureBox16;
        private System.Windows.Forms.GroupBox groupBox9;
        private System.Windows.Forms.GroupBox groupBox8;
        /// <summary>
        /// A TableLayoutPanel places each child in a row and column cell. Resizing follows the
        /// panel's row and column styles, so changing those styles moves every group inside it.
        /// </summary>
        private System.Windows.Forms.TableLayoutPanel tableLayoutPanel1;
        /// <summary>
        /// TextBox.Text is a single string even when Multiline is set. Lines splits it on line
        /// breaks into an array, which keeps empty lines and surrounding spaces unless code filters
        /// them.
        /// </summary>
        private System.Windows.Forms.TextBox textBoxBlacklistEmailAddresses;
        private System.Windows.Forms.TextBox textBoxBlacklistDomainNames;
        private System.Windows.Forms.GroupBox groupBox7;
        private System.Windows.Forms.CheckBox checkBoxBlacklistTrashmail;
        private System.Windows.Forms.TableLayoutPanel tableLayoutPanel2;
        private System.Windows.Forms.GroupBox groupBox10;
        private System.Windows.Forms.TextBox textBoxBlacklistIpAddresses;
        private System.Windows.Forms.GroupBox groupBox11;
        private System.Windows.Forms.CheckBox checkBoxBlacklistEmailAddresses;
        private System.Windows.Forms.CheckBox checkBoxBlacklistDomainNames;
        private System.Windows.Forms.CheckBox checkBoxBlacklistIpAddresses;
        private System.Windows.Forms.CheckBox checkBoxBlacklistCountries;
        private System.Windows.Forms.TableLayoutPanel tableLayoutPanel3;
        private System.Windows.Forms.GroupBox groupBox12;
        private System.Windows.Forms.CheckBox checkBoxBlacklistHeaders;
        private System.Windows.Forms.TextBox textBoxBlacklistHeaders;
        private System.Windows.Forms.GroupBox groupBox13;
        private System.Windows.Forms.TextBox textBoxBlacklistTlds;
        private System.Windows.Forms.CheckBox checkBoxBlacklistTlds;
        private System.Windows.Forms.TableLayoutPanel tableLayoutPanel4;
        private System.Windows.Forms.Label labelTabPageSettings2Separator;
        private System.Windows.Forms.Label label33;
        private System.Windows.Forms.Label label34;
        private System.Windows.Forms.PictureBox pictureBox17;
        private System.Windows.Forms.GroupBox groupBox2;
        /// <summary>
        /// The three tree-expansion buttons are declared out of numeric order. Declaration order
        /// has no effect on tab order or on which button is checked.
        /// </summary>
        private System.Windows.Forms.RadioButton radioButtonExpandTree3;
        private System.Windows.Forms.RadioButton radioButtonExpandTree1;
        private System.Windows.Forms.RadioButton radioButtonExpandTree2;
        private System.Windows.Forms.GroupBox groupBox14;
        private System.Windows.Forms.ComboBox comboBoxFontName;
        private System.Windows.Forms.ComboBox comboBoxFontSize;
        private System.Windows.Forms.ComboBox comboBoxFontStyle;
        private System.Windows.Forms.GroupBox groupBox15;
        private System.Windows.Forms.RadioButton radioButtonViewHorizontal;
        private System.Windows.Forms.RadioButton radioButtonViewVertical;
        private System.Windows.Forms.ToolStripMenuItem propertiesToolStripMenuItem;
        private System.Windows.Forms.TableLayoutPanel tableLayoutPanel5;
        private System.Windows.Forms.CheckBox checkBoxFileExceptions;
        /// <summary>
        /// Item icons in this list come from the ImageList assigned to its SmallImageList or
        /// LargeImageList property, depending on the View mode.
        /// </summary>
        private System.Windows.Forms.ListView listViewFileExceptions;
        private System.Windows.Forms.ColumnHeader columnHeader16;
        private System.Windows.Forms.ColumnHeader columnHeader17;
        private System.Windows.Forms.ImageList imageListFileExceptions;
        private System.Windows.Forms.ContextMenuStrip contextMenuStripFileExceptions;
        private System.Windows.Forms.ToolStripMenuItem addToolStripMenuItem;
        private System.Windows.Forms.ToolStripMenuItem removeToolStripMenuItem1;
        private System.Windows.Forms.TableLayoutPanel tableLayoutPanel6;
        private System.Windows.Forms.GroupBox groupBox16;
        private System.Windows.Forms.TextBox textBoxRemoteContentRestrictions;
        private System.Windows.Forms.CheckBox checkBoxRemoteContentRestrictions;
        private System.Windows.Forms.GroupBox groupBox17;
        private System.Windows.Forms.TextBox textBoxUrlRestrictions;
        private System.Windows.Forms.CheckBox checkBoxUrlRestrictions;
        private System.Windows.Forms.GroupBox groupBox18;
        private System.Windows.Forms.ListView listViewFileRestrictions;
        private System.Windows.Forms.ColumnHeader columnHeader18;
        private System.Windows.Forms.ColumnHeader columnHeader19;
        private System.Windows.Forms.CheckBox checkBoxFileRestrictions;
        private System.Windows.Forms.ContextMenuStrip contextMenuStripFileRestrictions;
        private System.Windows.Forms.ToolStripMenuItem addToolStripMenuItem1;
        private System.Windows.Forms.ToolStripMenuItem removeToolStripMenuItem2;
        /// <summary>
        /// With CheckBoxes enabled, a ListView keeps each item's Checked state separately from its
        /// selection. CheckedItems and SelectedItems can therefore differ.
        /// </summary>
        private System.Windows.Forms.ListView listViewBlacklistCountries;
        private System.Windows.Forms.ImageList imageListCountryFlags;
        private System.Windows.Forms.ColumnHeader columnHeaderBlacklistCountries;
        private System.Windows.Forms.ContextMenuStrip contextMenuStripBlacklistCountries;
        private System.Windows.Forms.ToolStripMenuItem selectAllToolStripMenuItem;
        private System.Windows.Forms.ToolStripMenuItem clearAllToolStripMenuItem;
        private System.Windows.Forms.TabPage tabPageSettings6;
        private System.Windows.Forms.PictureBox pictureBox18;
        private System.Windows.Forms.Label label35;
        private System.Windows.Forms.Label labelTabPageSettings6Separator;
        private System.Windows.Forms.Label label37;
        /// <summary>
        /// columnHeader20 is declared just below, and columnHeader21 and columnHeader22 follow
        /// after the user menu items. Declaration order does not decide column order, which comes
        /// from the Columns collection.
        /// </summary>
        private System.Windows.Forms.ListView listViewSettingsUsers;
        private System.Windows.Forms.ColumnHeader columnHeader20;
        private System.Windows.Forms.ContextMenuStrip contextMenuStripUsers;
        private System.Windows.Forms.ToolStripMenuItem addUserToolStripMenuItem;
        private System.Windows.Forms.ToolStripMenuItem editUserToolStripMenuItem;
        private System.Windows.Forms.ToolStripMenuItem deleteUserToolStripMenuItem;
        private System.Windows.Forms.ToolStripMenuItem enableUserToolStripMenuItem;
        private System.Windows.Forms.ToolStripMenuItem disableUserToolStripMenuItem;
        private System.Windows.Forms.ColumnHeader columnHeader21;
        private System.Windows.Forms.ColumnHeader columnHeader22;
        private System.Windows.Forms.ToolStripMenuItem userToolStripMenuItem;
        private System.Windows.Forms.ToolStripSeparator toolStripSeparator5;
        private System.Windows.Forms.ToolStripMenuItem changePasswordToolStripMenuItem;
        private System.Windows.Forms.ToolStripMenuItem automaticLogonToolStripMenuItem;
        /// <summary>
        /// A NotifyIcon shows a strip like this one on right-click when the strip is assigned to
        /// its ContextMenuStrip property. Menu item handlers then run on the UI thread.
        /// </summary>
        private System.Windows.Forms.ContextMenuStrip contextMenuStripMinimizeToTray;
        private System.Windows.Forms.ToolStripMenuItem dashboardToolStripMenuItem;
        private System.Windows.Forms.ToolStripMenuItem archiveToolStripMenuItem;
        private System.Windows.Forms.ToolStripMenuItem searchToolStripMenuItem;
        private System.Windows.Forms.ToolStripMenuItem profilesToolStripMenuItem;
        private System.Windows.Forms.ToolStripMenuItem historyToolStripMenuItem;
        private System.Windows.Forms.ToolStripMenuItem settingsToolStripMenuItem;
        private System.Windows.Forms.ToolStripSeparator toolStripSeparator6;
        private System.Windows.Forms.ToolStripMenuItem restoreToolStripMenuItem;
        private System.Windows.Forms.ToolStripMenuItem exitToolStripMenuItem;
        /// <summary>
        /// A visible NotifyIcon stays in the tray until Visible is set false or the icon is
        /// disposed. Hiding or disposing it when the form closes keeps a stale icon from lingering.
        /// </summary>
        private System.Windows.Forms.NotifyIcon notifyIconMinimizeToTray;
        private System.Windows.Forms.GroupBox groupBox20;
        private System.Windows.Forms.RadioButton radioButtonMinimizeToTrayNever;
        private System.Windows.Forms.RadioButton radioButtonMinimizeToTrayInsteadOfClosing;
        private System.Windows.Forms.RadioButton radioButtonMinimizeToTrayWhenMinimizing;
        private System.Windows.Forms.GroupBox groupBox21;
        private System.Windows.Forms.CheckBox checkBoxPromptsAskBeforeClosing;
        private System.Windows.Forms.TabPage tabPageSettings7;
        private System.Windows.Forms.Label labelTabPageSettings7Separator;
        private System.Windows.Forms.Label label39;
        private System.Windows.Forms.Label label40;
        private System.Windows.Forms.PictureBox pictureBox19;
        private System.Windows.Forms.GroupBox groupBox22;
        private System.Windows.Forms.LinkLabel linkLabelInstallMsSql;
        /// <summary>
        /// Setting Enabled false on a Panel disables every child control inside it. Toggling this
        /// one panel is enough to grey out all the SQL Server fields it holds.
        /// </summary>
        private System.Windows.Forms.Panel panelMsSql;
        private System.Windows.Forms.Button buttonEnumerateDatabases;
        private System.Windows.Forms.Label label41;
        private System.Windows.Forms.ComboBox comboBoxMsSqlServer;
        private System.Windows.Forms.Button buttonEnumerateSqlServers;
        private System.Windows.Forms.ComboBox comboBoxMsSqlDatabase;
        private System.Windows.Forms.RadioButton radioButtonMsSqlWinAuth;
        private System.Windows.Forms.Label label42;
        private System.Windows.Forms.RadioButton radioButtonMsSqlSqlAuth;
        private System.Windows.Forms.Label label43;
        private System.Windows.Forms.Label label44;
        /// <summary>
        /// TextBox masks its text only when PasswordChar or UseSystemPasswordChar is set. Its Text
        /// returns the plain characters typed either way.
        /// </summary>
        private System.Windows.Forms.TextBox textBoxMsSqlPassword;
        private System.Windows.Forms.TextBox textBoxMsSqlUser;
        private System.Windows.Forms.RadioButton radioButtonDatabaseMsSql;
        private System.Windows.Forms.RadioButton radioButtonDatabaseInternal;
        private System.Windows.Forms.Button buttonDatabaseSave;
        private System.Windows.Forms.Button buttonDatabaseTest;
        private System.Windows.Forms.Label label47;
        private System.Windows.Forms.Label label46;
        private System.Windows.Forms.Label label45;
        private System.Windows.Forms.Label label48;
        private System.Windows.Forms.Label label50;
        private System.Windows.Forms.Label label49;
        private System.Windows.Forms.GroupBox groupBox24;
        private System.Windows.Forms.GroupBox groupBoxHomeArchive;
        private System.Windows.Forms.Label labelHomeArchive;
        private System.Windows.Forms.PictureBox pictureBoxHomeArchive;
        private System.Windows.Forms.LinkLabel linkLabelHomeArchive;
        private System.Windows.Forms.GroupBox groupBox25;
        private System.Windows.Forms.Label label51;
        private System.Windows.Forms.PictureBox pictureBoxHomeSearch;
        private System.Windows.Forms.LinkLabel linkLabelHomeSearch;
        private System.Windows.Forms.GroupBox groupBox26;
        private System.Windows.Forms.Label label52;
        private System.Windows.Forms.PictureBox pictureBoxHomeProfiles;
        private System.Windows.Forms.LinkLabel linkLabelHomeProfiles;
        private System.Windows.Forms.GroupBox groupBox27;
        private System.Windows.Forms.Label label53;
        private System.Windows.Forms.PictureBox pictureBoxHomeHistory;
        private System.Windows.Forms.LinkLabel linkLabelHomeHistory;
        private System.Windows.Forms.GroupBox groupBox28;
        private System.Windows.Forms.Label label54;
        private System.Windows.Forms.PictureBox pictureBoxHomeSettings;
        private System.Windows.Forms.LinkLabel linkLabelHomeSettings;
        private System.Windows.Forms.ToolStripMenuItem importToolStripMenuItem1;
        private System.Windows.Forms.ToolStripMenuItem exportToolStripMenuItem1;
        private System.Windows.Forms.OpenFileDialog openFileDialogImportProfile;
        private System.Windows.Forms.SaveFileDialog saveFileDialogExportProfile;
        private System.Windows.Forms.TabPage tabPageSettings8;
        private System.Windows.Forms.Label labelTabPageSettings8Separator;
        private System.Windows.Forms.Label label56;
        private System.Windows.Forms.Label label57;
        private System.Windows.Forms.PictureBox pictureBox24;
        private System.Windows.Forms.GroupBox groupBox19;
        private System.Windows.Forms.CheckBox checkBoxAllowAutoLogin;
        private System.Windows.Forms.CheckBox checkBoxAllowPasswordRembering;
        private System.Windows.Forms.CheckBox checkBoxEnumerateUserNames;
        private System.Windows.Forms.GroupBox groupBox6;
        private System.Windows.Forms.CheckBox checkBoxEnableLog;
        private System.Windows.Forms.TableLayoutPanel tableLayoutPanel7;
        private System.Windows.Forms.GroupBox groupBoxSearchString;
        private System.Windows.Forms.GroupBox groupBoxSearchAdvanced;
        private System.Windows.Forms.Label label5;
        private System.Windows.Forms.TextBox textBoxSearchMaxSize;
        private System.Windows.Forms.TextBox textBoxSearchSize;
        private System.Windows.Forms.Panel panelTabPageSettings3;
        private System.Windows.Forms.Panel panelTabPageSettings1;
        private System.Windows.Forms.Panel panelTabPageSettings8;
        private System.Windows.Forms.Panel panelTabPageSettings2;
        private System.Windows.Forms.Panel panelTabPageSettings4;
        private System.Windows.Forms.Panel panelTabPageSettings5;
        private System.Windows.Forms.Panel panelTabPageSettings7;
        private System.Windows.Forms.TabControl tabControl2;
        private System.Windows.Forms.Panel panelTabPageSettings6;
        private System.Windows.Forms.GroupBox groupBox23;
        private System.Windows.Forms.Button buttonResetApplication;
        private System.Windows.Forms.GroupBox groupBox29;
        /// <summary>
        /// TrackBar.Value is an int that must lie between Minimum and Maximum. Assigning a value
        /// outside that range in code throws ArgumentOutOfRangeException. With the defaults of 0
        /// and 10, for example, setting 11 throws rather than clamping.
        /// </summary>
        private System.Windows.Forms.TrackBar trackBarRetentionPolicy;
        private System.Windows.Forms.Label labelRetentionPolicyInfo;
        private System.Windows.Forms.GroupBox groupBox30;
        private System.Windows.Forms.ComboBox comboBoxErrorHandlingUnit;
        /// <summary>
        /// NumericUpDown.Value is a decimal, so storing it in an int field needs a cast that drops
        /// any fraction. Setting Value outside Minimum to Maximum in code throws
        /// ArgumentOutOfRangeException, while typed input is clamped to the range. The defaults are
        /// 0 to 100, so a port such as 587 needs a raised Maximum first.
        /// </summary>
        private System.Windows.Forms.NumericUpDown numericUpDownErrorHandlingNumber;
        private System.Windows.Forms.Label label9;
        private System.Windows.Forms.Label label19;
        private System.Windows.Forms.NumericUpDown numericUpDownErrorHandlingInterval;
        private System.Windows.Forms.CheckBox checkBoxErrorHandlingReattempt;
        private System.Windows.Forms.ComboBox comboBoxHistoryActions;
        /// <summary>
        /// This worker and the spam-filter test worker follow the same BackgroundWorker rules.
        /// Starting either one again while it is still busy throws, so the button that starts it
        /// has to check IsBusy or be disabled meanwhile.
        /// </summary>
        private System.ComponentModel.BackgroundWorker backgroundWorkerEmailAlertsTest;
        private System.Windows.Forms.TabPage tabPageSettings9;
        private System.Windows.Forms.Panel panelTabPageSettings9;
        private System.Windows.Forms.PictureBox pictureBox1;
        private System.Windows.Forms.Label label60;
        private System.Windows.Forms.Label label61;
        private System.Windows.Forms.Label labelTabPageSettings9Separator;
        private System.Windows.Forms.GroupBox groupBox31;
        private System.Windows.Forms.CheckBox checkBoxEmailAlertsAddLogToNotification;
        private System.Windows.Forms.CheckBox checkBoxEmailAlertsNotifyOnInteraction;
        private System.Windows.Forms.CheckBox checkBoxEmailAlertsNotifyOnFailure;
        private System.Windows.Forms.CheckBox checkBoxEmailAlertsNotifyOnCompletion;
        private System.Windows.Forms.Label label59;
        private System.Windows.Forms.NumericUpDown numericUpDownEmailAlertsTimeout;
        private MetroCircle.Circle_20x20 circle20x201;
        private System.Windows.Forms.Button buttonEmailAlertsTest;
        private System.Windows.Forms.TextBox textBoxEmailAlertsPassword;
        private System.Windows.Forms.Label label58;
        private System.Windows.Forms.TextBox textBoxEmailAlertsUserName;
        private System.Windows.Forms.Label label55;
        private System.Windows.Forms.CheckBox checkBoxEmailAlertsSsl;
        private System.Windows.Forms.Label label38;
        private System.Windows.Forms.NumericUpDown numericUpDownEmailAlertsPort;
        private System.Windows.Forms.TextBox textBoxEmailAlertsSmtp;
        private System.Windows.Forms.Label label36;
        private System.Windows.Forms.TextBox textBoxEmailAlertsEmailTo;
        private System.Windows.Forms.Label label32;
        private System.Windows.Forms.TextBox textBoxEmailAlertsEmailFrom;
        private System.Windows.Forms.Label label22;
        private System.Windows.Forms.GroupBox groupBox32;
        private System.Windows.Forms.ToolStripMenuItem mailShelfsWebsiteToolStripMenuItem;
        private System.Windows.Forms.TabPage tabPageSettings10;
        private System.Windows.Forms.Panel panelTabPageSettings10;
        private System.Windows.Forms.PictureBox pictureBox2;
        private System.Windows.Forms.Label label62;
        private System.Windows.Forms.Label label63;
        private System.Windows.Forms.Label labelTabPageSettings10Separator;
        private System.Windows.Forms.ListView listViewSettingsUserActivities;
        private System.Windows.Forms.ColumnHeader columnHeader23;
        private System.Windows.Forms.ColumnHeader columnHeader24;
        /// <summary>
        /// A nested TabControl for user activity. Its two pages are indexed by their order in its
        /// own TabPages collection, not in the outer tab controls.
        /// </summary>
        private System.Windows.Forms.TabControl tabControlUserActivityLogging;
        private System.Windows.Forms.TabPage tabPageUserActivity1;
        private System.Windows.Forms.TabPage tabPageUserActivity2;
        private System.Windows.Forms.ComboBox comboBoxActivityLogUsers;
        private System.Windows.Forms.Button buttonActivityLogResults;
        private System.Windows.Forms.ComboBox comboBoxActivityLogType;
        private System.Windows.Forms.DateTimePicker dateTimePickerActivityLogTo;
        private System.Windows.Forms.Label label64;
        private System.Windows.Forms.DateTimePicker dateTimePickerActivityLogFrom;
        private System.Windows.Forms.ComboBox comboBoxActivityLogDate;
        private System.Windows.Forms.ListView listViewActivityLogResults;
        private System.Windows.Forms.ColumnHeader columnHeader25;
        private System.Windows.Forms.ColumnHeader columnHeader26;
        private System.Windows.Forms.ColumnHeader columnHeader27;
        private System.Windows.Forms.GroupBox groupBox33;
        private System.Windows.Forms.Label label65;
        private System.Windows.Forms.Label label67;
        private System.Windows.Forms.Label label66;
        private System.Windows.Forms.ImageList imageListGeneral;
        private System.Windows.Forms.Panel panelCircleHolder1;
        private System.Windows.Forms.ContextMenuStrip contextMenuStripActivityLogResults;
        private System.Windows.Forms.ToolStripMenuItem openToolStripMenuItem;
        private System.Windows.Forms.ToolStripMenuItem deleteToolStripMenuItem3;
        private System.Windows.Forms.CheckBox checkBoxEmailAlertsNotifyOnUpdates;
        private System.Windows.Forms.ToolStripMenuItem refreshToolStripMenuItem;
        private System.Windows.Forms.ToolStripMenuItem refreshToolStripMenuItem1;
        private System.Windows.Forms.ToolStripSeparator toolStripSeparator7;
        private System.Windows.Forms.Label labelProfilesCount;
        private System.Windows.Forms.Label labelResultsCount;
        private System.Windows.Forms.ToolStripMenuItem newArchiveToolStripMenuItem;
        private System.Windows.Forms.GroupBox groupBox36;
        private System.Windows.Forms.Button buttonTagsAdd;
        private System.Windows.Forms.ListView listViewTags;
        private System.Windows.Forms.ColumnHeader columnHeaderTags;
        private System.Windows.Forms.Button buttonTagsDelete;
        private System.Windows.Forms.Button buttonTagsEdit;
        private System.Windows.Forms.ToolStripMenuItem markToolStripMenuItem;
        private System.Windows.Forms.ToolStripSeparator toolStripSeparator8;
        /// <summary>
        /// A System.Windows.Forms.Timer raises Tick on the UI thread and only while a message loop
        /// runs. It starts disabled, with an Interval of 100 ms by default, which gives about ten
        /// ticks per second once enabled. Ticks arrive as messages and never overlap. A handler
        /// that runs longer than Interval delays later ticks and blocks the window meanwhile.
        /// </summary>
        private System.Windows.Forms.Timer timerProcess1;
        private System.Windows.Forms.Timer timerProcess2;
        private System.Windows.Forms.Button buttonDefragDatabase;
        private System.Windows.Forms.TabPage tabPageSettings12;
        private System.Windows.Forms.PictureBox pictureBox7;
        private System.Windows.Forms.Label label70;
        private System.Windows.Forms.Label label71;
        private System.Windows.Forms.Label labelTabPageSettings12Separator;
        private System.Windows.Forms.GroupBox groupBox37;
        private System.Windows.Forms.Label label72;
        private System.Windows.Forms.TextBox textBoxBackupLocation;
        private System.Windows.Forms.Button buttonBrowseBackupLocation;
        private System.Windows.Forms.Label label73;
        /// <summary>
        /// The backup password and its confirmation are separate TextBox controls. Their Text
        /// values are independent strings, and only code comparing them can detect a mismatch.
        /// </summary>
        private System.Windows.Forms.TextBox textBoxBackupPassword;
        private System.Windows.Forms.TextBox textBoxBackupPasswordConfirm;
        private System.Windows.Forms.Label label74;
        private System.Windows.Forms.Button buttonBackupNow;
        private System.Windows.Forms.Panel panelTabPageSettings12;
        private System.Windows.Forms.FolderBrowserDialog folderBrowserDialogBackupLocation;
        private System.Windows.Forms.GroupBox groupBox38;
        private System.Windows.Forms.Button buttonBrowseRecoveryFile;
        private System.Windows.Forms.TextBox textBoxRecoveryLocation;
        private System.Windows.Forms.Label label75;
        private System.Windows.Forms.Button buttonRecoverNow;
        private System.Windows.Forms.TextBox textBoxRecoveryPassword;
        private System.Windows.Forms.Label label76;
        /// <summary>
        /// Like the other file dialogs, this instance keeps FileName between calls. A canceled
        /// ShowDialog returns DialogResult.Cancel and leaves the earlier path in place.
        /// </summary>
        private System.Windows.Forms.OpenFileDialog openFileDialogRecoveryFile;
        private System.Windows.Forms.ToolStripMenuItem removeSearchResultsToolStripMenuItem;
        private System.Windows.Forms.Panel panel1;
        private MetroCircle.Circle_16x16 circle16x161;
        private System.Windows.Forms.Panel panel4;
        private MetroCircle.Circle_16x16 circle16x164;
        private System.Windows.Forms.Panel panel3;
        private MetroCircle.Circle_16x16 circle16x163;
        private System.Windows.Forms.Panel panel2;
        private MetroCircle.Circle_16x16 circle16x162;
        private System.Windows.Forms.ToolStripMenuItem mozillaThunderbirdPortableToolStripMenuItem;
        /// <summary>
        /// One FolderBrowserDialog instance is shared by the portable-client menu items declared
        /// around it. The SelectedPath picked for one of them is still set when the dialog opens
        /// for another.
        /// </summary>
        private System.Windows.Forms.FolderBrowserDialog folderBrowserDialogMozillaBasedPortable;
        private System.Windows.Forms.ToolStripMenuItem mozillaSeaMonkeyPortableToolStripMenuItem;
        private System.Windows.Forms.ToolStripMenuItem postboxPortableToolStripMenuItem;
        private System.Windows.Forms.ContextMenuStrip contextMenuStripRetentionPolicyLock;
        private System.Windows.Forms.ToolStripMenuItem lockRetentionPolicyToolStripMenuItem;
        private System.Windows.Forms.TabPage tabPageSettings14;
        private System.Windows.Forms.PictureBox pictureBox20;
        private System.Windows.Forms.Label label77;
        private System.Windows.Forms.Label label78;
        private System.Windows.Forms.Label labelTabPageSettings14Separator;
        private System.Windows.Forms.Panel panelTabPageSettings14;
        private System.Windows.Forms.GroupBox groupBox39;
        private System.Windows.Forms.LinkLabel linkLabelConfigureWebAccess;
        private System.Windows.Forms.Label labelPorts;
        private System.Windows.Forms.Label labelMachineName;
        private System.Windows.Forms.Label labelWebAccessUrl;
        private System.Windows.Forms.Label labelApplicationPool;
        private System.Windows.Forms.Label labelWebSite;
        private System.Windows.Forms.Label label79;
        private System.Windows.Forms.Label label80;
        private System.Windows.Forms.Label label81;
        private System.Windows.Forms.Label label82;
        private System.Windows.Forms.Label label83;
        private System.Windows.Forms.Panel panel5;
        private System.Windows.Forms.ComboBox comboBoxSearchTags;
        private System.Windows.Forms.RadioButton radioButtonSearchTagsSpecific;
        private System.Windows.Forms.RadioButton radioButtonSearchTagsAny;
        private System.Windows.Forms.Label label84;
        private System.Windows.Forms.TabPage tabPageSettings13;
        private System.Windows.Forms.Panel panelTabPageSettings13;
        private System.Windows.Forms.PictureBox pictureBox21;
        private System.Windows.Forms.Label label85;
        private System.Windows.Forms.Label label86;
        private System.Windows.Forms.Label labelTabPageSettings13Separator;
        private System.Windows.Forms.GroupBox groupBox40;
        private System.Windows.Forms.CheckBox checkBoxSpamFilterSpamAssassin;
        private System.Windows.Forms.Label label87;
        private System.Windows.Forms.TextBox textBoxSpamFilterSpamAssassinHost;
        private System.Windows.Forms.NumericUpDown numericUpDownSpamFilterSpamAssassinPort;
        private System.Windows.Forms.Label label88;
        private System.Windows.Forms.Panel panel6;
        private MetroCircle.Circle_20x20 circle20x202;
        private System.Windows.Forms.Button buttonSpamFilterSpamAssassinTest;
        private System.ComponentModel.BackgroundWorker backgroundWorkerSpamAssassinTest;
        private System.Windows.Forms.GroupBox groupBox41;
        private System.Windows.Forms.CheckBox checkBoxSpamFilterDnsbl;
        /// <summary>
        /// columnHeader28 and columnHeader35 are declared next to this list, and their SubItems
        /// positions follow the order they hold in its Columns collection.
        /// </summary>
        private System.Windows.Forms.ListView listViewSpamFilterDnsbl;
        private System.Windows.Forms.ColumnHeader columnHeader28;
        private System.Windows.Forms.ColumnHeader columnHeader35;
        private System.Windows.Forms.ContextMenuStrip contextMenuStripDnsbl;
        private System.Windows.Forms.ToolStripMenuItem selectAllToolStripMenuItem1;
        private System.Windows.Forms.ToolStripMenuItem clearAllToolStripMenuItem1;
        private System.Windows.Forms.ToolStripSeparator toolStripSeparator9;
        private System.Windows.Forms.ToolStripMenuItem addToolStripMenuItem2;
        private System.Windows.Forms.ToolStripMenuItem editToolStripMenuItem1;
        private System.Windows.Forms.ToolStripMenuItem deleteToolStripMenuItem4;
        private System.Windows.Forms.ToolStripMenuItem communityForumsToolStripMenuItem;
        private System.Windows.Forms.ToolStripMenuItem createShortcutToolStripMenuItem;
        private System.Windows.Forms.FolderBrowserDialog folderBrowserDialogShortcutLocation;
        /// <summary>
        /// The remaining fields carry no initializers. When MainForm is constructed, each bool is
        /// false, each int 0 and each string, list or object reference null, and they keep those
        /// values until code assigns them. Reading Count or a member of a list or object field
        /// before assignment throws NullReferenceException.
        /// </summary>
        private bool isLoading;
        private bool isClosing;
        private string lastStatusText;
        /// <summary>
        /// Fields marked internal can be read and written by any type in the same assembly, not
        /// only by MainForm. A value seen here can therefore change through code outside this
        /// class.
        /// </summary>
        internal bool EmailAlertsLocked;
        private bool isUpdateAvailable;
        /// <summary>
        /// Holds an object of type norroRo.Class.IniFile. It is internal and null until assigned.
        /// </summary>
        internal norroRo.Class.IniFile IniSettings;
        /// <summary>
        /// List&lt;string&gt; accepts duplicates and null entries. Contains and Remove use the
        /// default string comparer, which is ordinal and case-sensitive, so a path in upper case
        /// and the same path in lower case count as two different entries.
        /// </summary>
        internal System.Collections.Generic.List<string> searchFolders;
        internal System.Collections.Generic.List<string> excludedFolders;
        /// <summary>
        /// Private, unlike archiveFolder below, which is internal and open to the whole assembly.
        /// </summary>
        private string archivesPath;
        /// <summary>
        /// Both strings are internal and null until assigned. Strings are immutable, so assigning a
        /// new value replaces the field's reference without changing the earlier text.
        /// </summary>
        internal string userName;
        internal string password;
        internal string archiveFolder;
        internal string language;
        /// <summary>
        /// An int starting at 0 until assigned, holding any value from int.MinValue to
        /// int.MaxValue.
        /// </summary>
        internal int retentionDays;
        /// <summary>
        /// A List of Mail.MailEnvelope, null until created. Adding to a List while a foreach loop
        /// is enumerating it throws InvalidOperationException on the next iteration.
        /// </summary>
        private System.Collections.Generic.List<Mail.MailEnvelope> mailItems;
        /// <summary>
        /// Internal and null until assigned. Concatenating null with a string yields just the other
        /// string, so a null prefix adds nothing to text built with the + operator.
        /// </summary>
        internal string StatusPrefix;
        private bool isDirty;
        private bool isConnected;
        private bool isSearching;
        private bool isExporting;
        private bool isRestoring;
        /// <summary>
        /// Both ints start at 0. With a page count of 0 there is no valid zero-based page index,
        /// since index 0 is not less than a count of 0.
        /// </summary>
        private int pageIndex;
        private int pageCount;
        private bool isSaving;
        private int itemCount;
        private int selectedIndex;
        private bool isUpdating;
        /// <summary>
        /// Unlike the neighboring flags, isProcessing is internal and can be set from anywhere in
        /// the assembly.
        /// </summary>
        internal bool isProcessing;
        private bool isDatabaseLocked;
        private int processCount;
        private int errorCount;
        internal string logPath;
        private bool isFirstRun;
        private int sortColumn;
        private int timeoutSeconds;
        private bool isLogEnabled;
        private int port;
        private int interval;
        private bool isAutoLogin;
        private int retryCount;
        private int attemptCount;
        private bool isEmailAlertsEnabled;
        private int alertTimeout;
        private int alertPort;
        internal bool isServiceRunning;
        /// <summary>
        /// Static, so one value is shared by every MainForm instance and lasts for the life of the
        /// application domain. It starts at 0 and false until assigned, and opening a second form
        /// does not reset it.
        /// </summary>
        private static int LicenseLevel;
        private static bool LicenseChecked;
        /// <summary>
        /// Internal references to objects of types Configuration2.MessageWindow and
        /// Dialogs2.HookWindow. Both are null until assigned.
        /// </summary>
        internal Configuration2.MessageWindow connectionInfo;
        internal Dialogs2.HookWindow profileManager;

        /// <summary>
        /// Static and internal, so one Dialogs2.StringResolver reference is shared by all MainForm
        /// instances and visible across the assembly. It is null until assigned.
        /// </summary>
        [System.NonSerialized()]
        internal static Dialogs2.StringResolver StringTable;
    }
}
