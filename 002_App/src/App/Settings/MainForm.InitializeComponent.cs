namespace App.Settings
{
    using System.Windows.Forms;

    internal partial class MainForm
    {
        internal virtual global::System.Windows.Forms.PictureBox PictureBoxFileMenu
        {
            get
            {
                return this.pictureBoxFileMenu;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this.pictureBoxFileMenu = value;
            }
        }

        internal virtual global::System.Windows.Forms.TabControl TabControl1
        {
            get
            {
                return this.tabControl1;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this.tabControl1 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label LabelHomeTotalProfilesCount
        {
            get
            {
                return this.labelHomeTotalProfilesCount;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this.labelHomeTotalProfilesCount = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label LabelHomeTotalArchivesCount
        {
            get
            {
                return this.labelHomeTotalArchivesCount;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this.labelHomeTotalArchivesCount = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label LabelHomeComputerName
        {
            get
            {
                return this.labelHomeComputerName;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this.labelHomeComputerName = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label LabelHomeOperatingSystem
        {
            get
            {
                return this.labelHomeOperatingSystem;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this.labelHomeOperatingSystem = value;
            }
        }

        internal virtual global::System.Windows.Forms.TabPage TabPage2
        {
            get
            {
                return this.tabPage2;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this.tabPage2 = value;
            }
        }

        internal virtual global::System.Windows.Forms.TabPage TabPage3
        {
            get
            {
                return this.tabPage3;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this.tabPage3 = value;
            }
        }

        internal virtual global::System.Windows.Forms.TabPage TabPage4
        {
            get
            {
                return this.tabPage4;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this.tabPage4 = value;
            }
        }

        internal virtual global::System.Windows.Forms.ListView ListViewProfiles
        {
            get
            {
                return this.listViewProfiles;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this.listViewProfiles = value;
            }
        }

        internal virtual global::System.Windows.Forms.TabPage TabPage5
        {
            get
            {
                return this.tabPage5;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this.tabPage5 = value;
            }
        }

        internal virtual global::System.Windows.Forms.TabPage TabPage6
        {
            get
            {
                return this.tabPage6;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this.tabPage6 = value;
            }
        }

        internal virtual global::System.Windows.Forms.SplitContainer SplitContainerArchiveBrowser
        {
            get
            {
                return this.splitContainerArchiveBrowser;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this.splitContainerArchiveBrowser = value;
            }
        }

        internal virtual global::System.Windows.Forms.TreeView TreeViewArchive
        {
            get
            {
                return this.treeViewArchive;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this.treeViewArchive = value;
            }
        }

        internal virtual global::System.Windows.Forms.DataGridView DataGridViewArchives
        {
            get
            {
                return this.dataGridViewArchives;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this.dataGridViewArchives = value;
            }
        }

        internal virtual EmailViewer EmailViewer1
        {
            get
            {
                return this.emailViewer1;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this.emailViewer1 = value;
            }
        }

        internal virtual global::System.Windows.Forms.NotifyIcon NotifyIconUpdate
        {
            get
            {
                return this.notifyIconUpdate;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this.notifyIconUpdate = value;
            }
        }

        internal virtual global::System.Windows.Forms.TextBox TextBoxSearchString
        {
            get
            {
                return this.textBoxSearchString;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this.textBoxSearchString = value;
            }
        }

        internal virtual global::System.Windows.Forms.CheckBox CheckBoxSearchHeaders
        {
            get
            {
                return this.checkBoxSearchHeaders;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this.checkBoxSearchHeaders = value;
            }
        }

        internal virtual global::System.Windows.Forms.CheckBox CheckBoxAttachmentFileNames
        {
            get
            {
                return this.checkBoxAttachmentFileNames;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this.checkBoxAttachmentFileNames = value;
            }
        }

        internal virtual global::System.Windows.Forms.CheckBox CheckBoxSearchBody
        {
            get
            {
                return this.checkBoxSearchBody;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this.checkBoxSearchBody = value;
            }
        }

        internal virtual global::System.Windows.Forms.CheckBox CheckBoxSearchTo
        {
            get
            {
                return this.checkBoxSearchTo;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this.checkBoxSearchTo = value;
            }
        }

        internal virtual global::System.Windows.Forms.CheckBox CheckBoxSearchFrom
        {
            get
            {
                return this.checkBoxSearchFrom;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this.checkBoxSearchFrom = value;
            }
        }

        internal virtual global::System.Windows.Forms.CheckBox CheckBoxSearchSubject
        {
            get
            {
                return this.checkBoxSearchSubject;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this.checkBoxSearchSubject = value;
            }
        }

        internal virtual global::System.Windows.Forms.Button ButtonSearch
        {
            get
            {
                return this.buttonSearch;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this.buttonSearch = value;
            }
        }

        internal virtual global::System.Windows.Forms.CheckBox CheckBoxSearchCc
        {
            get
            {
                return this.checkBoxSearchCc;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this.checkBoxSearchCc = value;
            }
        }

        internal virtual global::System.Windows.Forms.CheckBox CheckBoxSearchBcc
        {
            get
            {
                return this.checkBoxSearchBcc;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this.checkBoxSearchBcc = value;
            }
        }

        internal virtual global::System.Windows.Forms.CheckBox CheckBoxSearchReplyTo
        {
            get
            {
                return this.checkBoxSearchReplyTo;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this.checkBoxSearchReplyTo = value;
            }
        }

        internal virtual global::System.Windows.Forms.TreeView TreeViewSettings
        {
            get
            {
                return this.treeViewSettings;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this.treeViewSettings = value;
            }
        }

        internal virtual global::System.Windows.Forms.RadioButton RadioButtonCertStore2
        {
            get
            {
                return this.radioButtonCertStore2;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this.radioButtonCertStore2 = value;
            }
        }

        internal virtual global::System.Windows.Forms.RadioButton RadioButtonCertStore1
        {
            get
            {
                return this.radioButtonCertStore1;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this.radioButtonCertStore1 = value;
            }
        }

        internal virtual global::System.Windows.Forms.ListView ListViewSettingsCertificates
        {
            get
            {
                return this.listViewSettingsCertificates;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this.listViewSettingsCertificates = value;
            }
        }

        internal virtual global::System.Windows.Forms.OpenFileDialog OpenFileDialogSmimeCertificate
        {
            get
            {
                return this.openFileDialogSmimeCertificate;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this.openFileDialogSmimeCertificate = value;
            }
        }

        internal virtual global::System.Windows.Forms.SaveFileDialog SaveFileDialogSmimeCertificate
        {
            get
            {
                return this.saveFileDialogSmimeCertificate;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this.saveFileDialogSmimeCertificate = value;
            }
        }

        internal virtual global::System.Windows.Forms.CheckBox CheckBoxAskToOpenAttachment
        {
            get
            {
                return this.checkBoxAskToOpenAttachment;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this.checkBoxAskToOpenAttachment = value;
            }
        }

        internal virtual global::System.Windows.Forms.CheckBox CheckBoxAskToVisitUrl
        {
            get
            {
                return this.checkBoxAskToVisitUrl;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this.checkBoxAskToVisitUrl = value;
            }
        }

        internal virtual global::System.Windows.Forms.CheckBox CheckBoxBlockRemoteContent
        {
            get
            {
                return this.checkBoxBlockRemoteContent;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this.checkBoxBlockRemoteContent = value;
            }
        }

        internal virtual global::System.Windows.Forms.TextBox TextBoxRemoteContentExceptions
        {
            get
            {
                return this.textBoxRemoteContentExceptions;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this.textBoxRemoteContentExceptions = value;
            }
        }

        internal virtual global::System.Windows.Forms.CheckBox CheckBoxRemoteContentExceptions
        {
            get
            {
                return this.checkBoxRemoteContentExceptions;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this.checkBoxRemoteContentExceptions = value;
            }
        }

        internal virtual global::System.Windows.Forms.TextBox TextBoxUrlExceptions
        {
            get
            {
                return this.textBoxUrlExceptions;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this.textBoxUrlExceptions = value;
            }
        }

        internal virtual global::System.Windows.Forms.CheckBox CheckBoxUrlExceptions
        {
            get
            {
                return this.checkBoxUrlExceptions;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this.checkBoxUrlExceptions = value;
            }
        }

        internal virtual global::System.Windows.Forms.DateTimePicker DateTimePickerHistoryTo
        {
            get
            {
                return this.dateTimePickerHistoryTo;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this.dateTimePickerHistoryTo = value;
            }
        }

        internal virtual global::System.Windows.Forms.DateTimePicker DateTimePickerHistoryFrom
        {
            get
            {
                return this.dateTimePickerHistoryFrom;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this.dateTimePickerHistoryFrom = value;
            }
        }

        internal virtual global::System.Windows.Forms.ComboBox ComboBoxHistoryDate
        {
            get
            {
                return this.comboBoxHistoryDate;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this.comboBoxHistoryDate = value;
            }
        }

        internal virtual global::System.Windows.Forms.ContextMenuStrip ContextMenuStripFileMenu
        {
            get
            {
                return this.contextMenuStripFileMenu;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this.contextMenuStripFileMenu = value;
            }
        }

        internal virtual global::System.Windows.Forms.ComboBox ComboBoxFontName
        {
            get
            {
                return this.comboBoxFontName;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this.comboBoxFontName = value;
            }
        }

        internal virtual global::System.Windows.Forms.ComboBox ComboBoxFontSize
        {
            get
            {
                return this.comboBoxFontSize;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this.comboBoxFontSize = value;
            }
        }

        internal virtual global::System.Windows.Forms.ComboBox ComboBoxFontStyle
        {
            get
            {
                return this.comboBoxFontStyle;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this.comboBoxFontStyle = value;
            }
        }

        internal virtual global::System.Windows.Forms.RadioButton RadioButtonViewHorizontal
        {
            get
            {
                return this.radioButtonViewHorizontal;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this.radioButtonViewHorizontal = value;
            }
        }

        internal virtual global::System.Windows.Forms.RadioButton RadioButtonViewVertical
        {
            get
            {
                return this.radioButtonViewVertical;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this.radioButtonViewVertical = value;
            }
        }

        internal virtual global::System.Windows.Forms.CheckBox CheckBoxFileExceptions
        {
            get
            {
                return this.checkBoxFileExceptions;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this.checkBoxFileExceptions = value;
            }
        }

        internal virtual global::System.Windows.Forms.ListView ListViewFileExceptions
        {
            get
            {
                return this.listViewFileExceptions;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this.listViewFileExceptions = value;
            }
        }

        internal virtual global::System.Windows.Forms.TextBox TextBoxRemoteContentRestrictions
        {
            get
            {
                return this.textBoxRemoteContentRestrictions;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this.textBoxRemoteContentRestrictions = value;
            }
        }

        internal virtual global::System.Windows.Forms.CheckBox CheckBoxRemoteContentRestrictions
        {
            get
            {
                return this.checkBoxRemoteContentRestrictions;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this.checkBoxRemoteContentRestrictions = value;
            }
        }

        internal virtual global::System.Windows.Forms.TextBox TextBoxUrlRestrictions
        {
            get
            {
                return this.textBoxUrlRestrictions;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this.textBoxUrlRestrictions = value;
            }
        }

        internal virtual global::System.Windows.Forms.CheckBox CheckBoxUrlRestrictions
        {
            get
            {
                return this.checkBoxUrlRestrictions;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this.checkBoxUrlRestrictions = value;
            }
        }

        internal virtual global::System.Windows.Forms.ListView ListViewFileRestrictions
        {
            get
            {
                return this.listViewFileRestrictions;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this.listViewFileRestrictions = value;
            }
        }

        internal virtual global::System.Windows.Forms.CheckBox CheckBoxFileRestrictions
        {
            get
            {
                return this.checkBoxFileRestrictions;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this.checkBoxFileRestrictions = value;
            }
        }

        internal virtual global::System.Windows.Forms.ListView ListViewSettingsUsers
        {
            get
            {
                return this.listViewSettingsUsers;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this.listViewSettingsUsers = value;
            }
        }

        internal virtual global::System.Windows.Forms.NotifyIcon NotifyIconMinimizeToTray
        {
            get
            {
                return this.notifyIconMinimizeToTray;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this.notifyIconMinimizeToTray = value;
            }
        }

        internal virtual global::System.Windows.Forms.RadioButton RadioButtonMinimizeToTrayInsteadOfClosing
        {
            get
            {
                return this.radioButtonMinimizeToTrayInsteadOfClosing;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this.radioButtonMinimizeToTrayInsteadOfClosing = value;
            }
        }

        internal virtual global::System.Windows.Forms.OpenFileDialog OpenFileDialogImportProfile
        {
            get
            {
                return this.openFileDialogImportProfile;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this.openFileDialogImportProfile = value;
            }
        }

        internal virtual global::System.Windows.Forms.SaveFileDialog SaveFileDialogExportProfile
        {
            get
            {
                return this.saveFileDialogExportProfile;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this.saveFileDialogExportProfile = value;
            }
        }

        internal virtual global::System.Windows.Forms.TextBox TextBoxSearchMaxSize
        {
            get
            {
                return this.textBoxSearchMaxSize;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this.textBoxSearchMaxSize = value;
            }
        }

        internal virtual global::System.Windows.Forms.TextBox TextBoxSearchSize
        {
            get
            {
                return this.textBoxSearchSize;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this.textBoxSearchSize = value;
            }
        }

        internal virtual global::System.Windows.Forms.TrackBar TrackBarRetentionPolicy
        {
            get
            {
                return this.trackBarRetentionPolicy;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this.trackBarRetentionPolicy = value;
            }
        }

        internal virtual global::System.Windows.Forms.ComboBox ComboBoxHistoryActions
        {
            get
            {
                return this.comboBoxHistoryActions;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this.comboBoxHistoryActions = value;
            }
        }

        internal virtual global::System.Windows.Forms.NumericUpDown NumericUpDownEmailAlertsTimeout
        {
            get
            {
                return this.numericUpDownEmailAlertsTimeout;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this.numericUpDownEmailAlertsTimeout = value;
            }
        }

        internal virtual global::System.Windows.Forms.Button ButtonEmailAlertsTest
        {
            get
            {
                return this.buttonEmailAlertsTest;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this.buttonEmailAlertsTest = value;
            }
        }

        internal virtual global::System.Windows.Forms.TextBox TextBoxEmailAlertsPassword
        {
            get
            {
                return this.textBoxEmailAlertsPassword;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this.textBoxEmailAlertsPassword = value;
            }
        }

        internal virtual global::System.Windows.Forms.TextBox TextBoxEmailAlertsUserName
        {
            get
            {
                return this.textBoxEmailAlertsUserName;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this.textBoxEmailAlertsUserName = value;
            }
        }

        internal virtual global::System.Windows.Forms.NumericUpDown NumericUpDownEmailAlertsPort
        {
            get
            {
                return this.numericUpDownEmailAlertsPort;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this.numericUpDownEmailAlertsPort = value;
            }
        }

        internal virtual global::System.Windows.Forms.TextBox TextBoxEmailAlertsSmtp
        {
            get
            {
                return this.textBoxEmailAlertsSmtp;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this.textBoxEmailAlertsSmtp = value;
            }
        }

        internal virtual global::System.Windows.Forms.TextBox TextBoxEmailAlertsEmailTo
        {
            get
            {
                return this.textBoxEmailAlertsEmailTo;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this.textBoxEmailAlertsEmailTo = value;
            }
        }

        internal virtual global::System.Windows.Forms.TextBox TextBoxEmailAlertsEmailFrom
        {
            get
            {
                return this.textBoxEmailAlertsEmailFrom;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this.textBoxEmailAlertsEmailFrom = value;
            }
        }

        internal virtual global::System.Windows.Forms.ListView ListViewActivityLogResults
        {
            get
            {
                return this.listViewActivityLogResults;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this.listViewActivityLogResults = value;
            }
        }

        internal virtual global::System.Windows.Forms.ListView ListViewTags
        {
            get
            {
                return this.listViewTags;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this.listViewTags = value;
            }
        }

        internal virtual global::System.Windows.Forms.Button ButtonTagsDelete
        {
            get
            {
                return this.buttonTagsDelete;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this.buttonTagsDelete = value;
            }
        }

        internal virtual global::System.Windows.Forms.Button ButtonTagsEdit
        {
            get
            {
                return this.buttonTagsEdit;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this.buttonTagsEdit = value;
            }
        }

        internal virtual global::System.Windows.Forms.Timer TimerProcess1
        {
            get
            {
                return this.timerProcess1;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this.timerProcess1 = value;
            }
        }

        internal virtual global::System.Windows.Forms.FolderBrowserDialog FolderBrowserDialogMozillaBasedPortable
        {
            get
            {
                return this.folderBrowserDialogMozillaBasedPortable;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this.folderBrowserDialogMozillaBasedPortable = value;
            }
        }

        internal virtual global::System.Windows.Forms.TextBox TextBoxSpamFilterSpamAssassinHost
        {
            get
            {
                return this.textBoxSpamFilterSpamAssassinHost;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this.textBoxSpamFilterSpamAssassinHost = value;
            }
        }

        internal virtual global::System.Windows.Forms.NumericUpDown NumericUpDownSpamFilterSpamAssassinPort
        {
            get
            {
                return this.numericUpDownSpamFilterSpamAssassinPort;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this.numericUpDownSpamFilterSpamAssassinPort = value;
            }
        }

        internal virtual MetroCircle.Circle_20x20 Circle20x202
        {
            get
            {
                return this.circle20x202;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this.circle20x202 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Button ButtonSpamFilterSpamAssassinTest
        {
            get
            {
                return this.buttonSpamFilterSpamAssassinTest;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this.buttonSpamFilterSpamAssassinTest = value;
            }
        }

        internal virtual global::System.ComponentModel.BackgroundWorker BackgroundWorkerSpamAssassinTest
        {
            get
            {
                return this.backgroundWorkerSpamAssassinTest;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this.backgroundWorkerSpamAssassinTest = value;
            }
        }

        internal virtual global::System.Windows.Forms.ListView ListViewSpamFilterDNSBL
        {
            get
            {
                return this.listViewSpamFilterDnsbl;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this.listViewSpamFilterDnsbl = value;
            }
        }

        internal virtual global::System.Windows.Forms.FolderBrowserDialog FolderBrowserDialogShortcutLocation
        {
            get
            {
                return this.folderBrowserDialogShortcutLocation;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this.folderBrowserDialogShortcutLocation = value;
            }
        }

        /// <summary>
        /// Creates the controls, each through its property where it has one, so that the property
        /// wires its handlers, and gives each the parent its name shows.
        /// </summary>
        private void InitializeComponent()
        {
            this.components = new global::System.ComponentModel.Container();
            this.linkLabelLicenseInformation = new global::System.Windows.Forms.LinkLabel();
            this.pictureBoxHelpMenu = new global::System.Windows.Forms.PictureBox();
            this.PictureBoxFileMenu = new global::System.Windows.Forms.PictureBox();
            this.TabControl1 = new global::System.Windows.Forms.TabControl();
            this.tabPage1 = new global::System.Windows.Forms.TabPage();
            this.groupBoxHome = new global::System.Windows.Forms.GroupBox();
            this.groupBoxHomeArchivesStatus = new global::System.Windows.Forms.GroupBox();
            this.pictureBox4 = new global::System.Windows.Forms.PictureBox();
            this.pictureBox5 = new global::System.Windows.Forms.PictureBox();
            this.pictureBox6 = new global::System.Windows.Forms.PictureBox();
            this.label3 = new global::System.Windows.Forms.Label();
            this.LabelHomeTotalProfilesCount = new global::System.Windows.Forms.Label();
            this.label6 = new global::System.Windows.Forms.Label();
            this.LabelHomeTotalArchivesCount = new global::System.Windows.Forms.Label();
            this.label8 = new global::System.Windows.Forms.Label();
            this.groupBoxHomeQuickStatus = new global::System.Windows.Forms.GroupBox();
            this.linkLabelHomeSoftwareUpdates = new global::System.Windows.Forms.LinkLabel();
            this.pictureBox12 = new global::System.Windows.Forms.PictureBox();
            this.pictureBox13 = new global::System.Windows.Forms.PictureBox();
            this.pictureBoxHomeUpdateStatus = new global::System.Windows.Forms.PictureBox();
            this.label1 = new global::System.Windows.Forms.Label();
            this.LabelHomeComputerName = new global::System.Windows.Forms.Label();
            this.label2 = new global::System.Windows.Forms.Label();
            this.LabelHomeOperatingSystem = new global::System.Windows.Forms.Label();
            this.label4 = new global::System.Windows.Forms.Label();
            this.labelHomeSoftwareStatus = new global::System.Windows.Forms.Label();
            this.pictureBoxHomeSeparator = new global::System.Windows.Forms.PictureBox();
            this.labelHome = new global::System.Windows.Forms.Label();
            this.pictureBoxHome = new global::System.Windows.Forms.PictureBox();
            this.TabPage2 = new global::System.Windows.Forms.TabPage();
            this.groupBoxArchive = new global::System.Windows.Forms.GroupBox();
            this.TabPage3 = new global::System.Windows.Forms.TabPage();
            this.groupBoxSearch = new global::System.Windows.Forms.GroupBox();
            this.pictureBoxSearchSeparator = new global::System.Windows.Forms.PictureBox();
            this.labelSearch = new global::System.Windows.Forms.Label();
            this.pictureBoxSearch = new global::System.Windows.Forms.PictureBox();
            this.TabPage4 = new global::System.Windows.Forms.TabPage();
            this.groupBoxProfiles = new global::System.Windows.Forms.GroupBox();
            this.ListViewProfiles = new global::System.Windows.Forms.ListView();
            this.columnHeader1 = new global::System.Windows.Forms.ColumnHeader();
            this.columnHeader2 = new global::System.Windows.Forms.ColumnHeader();
            this.columnHeader3 = new global::System.Windows.Forms.ColumnHeader();
            this.pictureBoxProfilesSeparator = new global::System.Windows.Forms.PictureBox();
            this.labelProfiles = new global::System.Windows.Forms.Label();
            this.pictureBoxProfiles = new global::System.Windows.Forms.PictureBox();
            this.TabPage5 = new global::System.Windows.Forms.TabPage();
            this.groupBoxHistory = new global::System.Windows.Forms.GroupBox();
            this.pictureBoxHistorySeparator = new global::System.Windows.Forms.PictureBox();
            this.groupBoxHistoryFilter = new global::System.Windows.Forms.GroupBox();
            this.labelHistory = new global::System.Windows.Forms.Label();
            this.pictureBoxHistory = new global::System.Windows.Forms.PictureBox();
            this.TabPage6 = new global::System.Windows.Forms.TabPage();
            this.splitContainerArchive = new global::System.Windows.Forms.SplitContainer();
            this.SplitContainerArchiveBrowser = new global::System.Windows.Forms.SplitContainer();
            this.buttonProfilesServers = new global::System.Windows.Forms.Button();
            this.contextMenuStripProfiles = new global::System.Windows.Forms.ContextMenuStrip(this.components);
            this.editToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
            this.TreeViewArchive = new global::System.Windows.Forms.TreeView();
            this.imageListArchive = new global::System.Windows.Forms.ImageList(this.components);
            this.DataGridViewArchives = new global::System.Windows.Forms.DataGridView();
            this.imageListTabs = new global::System.Windows.Forms.ImageList(this.components);
            this.EmailViewer1 = new EmailViewer();
            this.contextMenuStripArchive = new global::System.Windows.Forms.ContextMenuStrip(this.components);
            this.deleteToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
            this.renameToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
            this.columnHeader4 = new global::System.Windows.Forms.ColumnHeader();
            this.imageListProfiles = new global::System.Windows.Forms.ImageList(this.components);
            this.runToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
            this.toolStripSeparator1 = new global::System.Windows.Forms.ToolStripSeparator();
            this.endToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
            this.enableToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
            this.disableToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
            this.deleteToolStripMenuItem1 = new global::System.Windows.Forms.ToolStripMenuItem();
            this.toolStripSeparator2 = new global::System.Windows.Forms.ToolStripSeparator();
            this.addTriggerToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
            this.removeTriggerToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
            this.backgroundWorkerLicenseCheck = new global::System.ComponentModel.BackgroundWorker();
            this.NotifyIconUpdate = new global::System.Windows.Forms.NotifyIcon(this.components);
            this.backgroundWorkerUpdateCheck = new global::System.ComponentModel.BackgroundWorker();
            this.TextBoxSearchString = new global::System.Windows.Forms.TextBox();
            this.CheckBoxSearchHeaders = new global::System.Windows.Forms.CheckBox();
            this.CheckBoxAttachmentFileNames = new global::System.Windows.Forms.CheckBox();
            this.CheckBoxSearchBody = new global::System.Windows.Forms.CheckBox();
            this.CheckBoxSearchTo = new global::System.Windows.Forms.CheckBox();
            this.CheckBoxSearchFrom = new global::System.Windows.Forms.CheckBox();
            this.CheckBoxSearchSubject = new global::System.Windows.Forms.CheckBox();
            this.ButtonSearch = new global::System.Windows.Forms.Button();
            this.label7 = new global::System.Windows.Forms.Label();
            this.CheckBoxSearchCc = new global::System.Windows.Forms.CheckBox();
            this.CheckBoxSearchBcc = new global::System.Windows.Forms.CheckBox();
            this.dateTimePickerSearchFrom = new global::System.Windows.Forms.DateTimePicker();
            this.comboBoxSearchDate = new global::System.Windows.Forms.ComboBox();
            this.dateTimePickerSearchTo = new global::System.Windows.Forms.DateTimePicker();
            this.label10 = new global::System.Windows.Forms.Label();
            this.label11 = new global::System.Windows.Forms.Label();
            this.comboBoxSearchSizeUnit = new global::System.Windows.Forms.ComboBox();
            this.label13 = new global::System.Windows.Forms.Label();
            this.comboBoxSearchSize = new global::System.Windows.Forms.ComboBox();
            this.label12 = new global::System.Windows.Forms.Label();
            this.CheckBoxSearchReplyTo = new global::System.Windows.Forms.CheckBox();
            this.comboBoxSearchArchives = new global::System.Windows.Forms.ComboBox();
            this.label14 = new global::System.Windows.Forms.Label();
            this.buttonSearchSelectFolder = new global::System.Windows.Forms.Button();
            this.checkBoxSearchIncludeSubfolders = new global::System.Windows.Forms.CheckBox();
            this.textBoxSearchArchiveFolder = new global::System.Windows.Forms.TextBox();
            this.groupBoxSettings = new global::System.Windows.Forms.GroupBox();
            this.pictureBoxSettingsSeparator = new global::System.Windows.Forms.PictureBox();
            this.labelSettings = new global::System.Windows.Forms.Label();
            this.pictureBoxSettings = new global::System.Windows.Forms.PictureBox();
            this.splitContainerSettings = new global::System.Windows.Forms.SplitContainer();
            this.TreeViewSettings = new global::System.Windows.Forms.TreeView();
            this.tabPageSettings1 = new global::System.Windows.Forms.TabPage();
            this.tabPageSettings2 = new global::System.Windows.Forms.TabPage();
            this.tabPageSettings3 = new global::System.Windows.Forms.TabPage();
            this.tabPageSettings4 = new global::System.Windows.Forms.TabPage();
            this.labelTabPageSettings4Separator = new global::System.Windows.Forms.Label();
            this.label15 = new global::System.Windows.Forms.Label();
            this.label16 = new global::System.Windows.Forms.Label();
            this.pictureBox8 = new global::System.Windows.Forms.PictureBox();
            this.label17 = new global::System.Windows.Forms.Label();
            this.RadioButtonCertStore2 = new global::System.Windows.Forms.RadioButton();
            this.label18 = new global::System.Windows.Forms.Label();
            this.RadioButtonCertStore1 = new global::System.Windows.Forms.RadioButton();
            this.ListViewSettingsCertificates = new global::System.Windows.Forms.ListView();
            this.columnHeader5 = new global::System.Windows.Forms.ColumnHeader();
            this.columnHeader6 = new global::System.Windows.Forms.ColumnHeader();
            this.columnHeader7 = new global::System.Windows.Forms.ColumnHeader();
            this.columnHeader8 = new global::System.Windows.Forms.ColumnHeader();
            this.imageListSettings = new global::System.Windows.Forms.ImageList(this.components);
            this.contextMenuStripSmime = new global::System.Windows.Forms.ContextMenuStrip(this.components);
            this.importToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
            this.exportToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
            this.removeToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
            this.OpenFileDialogSmimeCertificate = new global::System.Windows.Forms.OpenFileDialog();
            this.SaveFileDialogSmimeCertificate = new global::System.Windows.Forms.SaveFileDialog();
            this.LabelTabPageSettings1Separator = new global::System.Windows.Forms.Label();
            this.Label20 = new global::System.Windows.Forms.Label();
            this.Label21 = new global::System.Windows.Forms.Label();
            this.pictureBox9 = new global::System.Windows.Forms.PictureBox();
            this.groupBox1 = new global::System.Windows.Forms.GroupBox();
            this.textBoxArchivesLocation = new global::System.Windows.Forms.TextBox();
            this.buttonSelectArchivesLocation = new global::System.Windows.Forms.Button();
            this.folderBrowserDialogArchivesLocation = new global::System.Windows.Forms.FolderBrowserDialog();
            this.buttonDefaultArchivesLocation = new global::System.Windows.Forms.Button();
            this.LabelTabPageSettings3Separator = new global::System.Windows.Forms.Label();
            this.Label23 = new global::System.Windows.Forms.Label();
            this.Label24 = new global::System.Windows.Forms.Label();
            this.pictureBox10 = new global::System.Windows.Forms.PictureBox();
            this.groupBox4 = new global::System.Windows.Forms.GroupBox();
            this.CheckBoxAskToOpenAttachment = new global::System.Windows.Forms.CheckBox();
            this.groupBox3 = new global::System.Windows.Forms.GroupBox();
            this.CheckBoxAskToVisitUrl = new global::System.Windows.Forms.CheckBox();
            this.groupBox5 = new global::System.Windows.Forms.GroupBox();
            this.CheckBoxBlockRemoteContent = new global::System.Windows.Forms.CheckBox();
            this.TextBoxRemoteContentExceptions = new global::System.Windows.Forms.TextBox();
            this.CheckBoxRemoteContentExceptions = new global::System.Windows.Forms.CheckBox();
            this.TextBoxUrlExceptions = new global::System.Windows.Forms.TextBox();
            this.CheckBoxUrlExceptions = new global::System.Windows.Forms.CheckBox();
            this.DateTimePickerHistoryTo = new global::System.Windows.Forms.DateTimePicker();
            this.Label25 = new global::System.Windows.Forms.Label();
            this.DateTimePickerHistoryFrom = new global::System.Windows.Forms.DateTimePicker();
            this.ComboBoxHistoryDate = new global::System.Windows.Forms.ComboBox();
            this.comboBoxHistoryArchives = new global::System.Windows.Forms.ComboBox();
            this.buttonHistoryResults = new global::System.Windows.Forms.Button();
            this.contextMenuStripHistory = new global::System.Windows.Forms.ContextMenuStrip(this.components);
            this.openServerLogToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
            this.deleteHistoryEntryToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
            this.saveSearchResultToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
            this.removeSearchResultToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
            this.listViewHistoryResults = new global::System.Windows.Forms.ListView();
            this.columnHeader9 = new global::System.Windows.Forms.ColumnHeader();
            this.columnHeader10 = new global::System.Windows.Forms.ColumnHeader();
            this.columnHeader11 = new global::System.Windows.Forms.ColumnHeader();
            this.columnHeader12 = new global::System.Windows.Forms.ColumnHeader();
            this.columnHeader13 = new global::System.Windows.Forms.ColumnHeader();
            this.columnHeader14 = new global::System.Windows.Forms.ColumnHeader();
            this.columnHeader15 = new global::System.Windows.Forms.ColumnHeader();
            this.buttonProfilesClients = new global::System.Windows.Forms.Button();
            this.buttonProfilesFiles = new global::System.Windows.Forms.Button();
            this.contextMenuStripProfilesServers = new global::System.Windows.Forms.ContextMenuStrip(this.components);
            this.contextMenuStripProfilesClients = new global::System.Windows.Forms.ContextMenuStrip(this.components);
            this.contextMenuStripProfilesFiles = new global::System.Windows.Forms.ContextMenuStrip(this.components);
            this.imapMailboxToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
            this.pop3MailboxToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
            this.microsoftExchangeToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
            this.gmailToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
            this.googleAppsToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
            this.microsoftOutlookToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
            this.microsoftOutlookExpressToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
            this.windowsMailToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
            this.windowsLiveMailToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
            this.mozillaThunderbidToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
            this.MozillaSeaMonkeyToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
            this.PostboxToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
            this.EMClientToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
            this.EMLFilesToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
            this.MSGFilesToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
            this.MicrosoftOutlookPSTFileToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
            this.MicrosoftOutlookExpressDBXFileToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
            this.MBOXFileToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
            this.contextMenuStripArchives = new global::System.Windows.Forms.ContextMenuStrip(this.components);
            this.SaveAsToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
            this.ExportToToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
            this.MoveToFolderToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
            this.DeleteToolStripMenuItem2 = new global::System.Windows.Forms.ToolStripMenuItem();
            this.MicrosoftExchangeMailboxToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
            this.GoogleAppsToolStripMenuItem1 = new global::System.Windows.Forms.ToolStripMenuItem();
            this.GmailToolStripMenuItem1 = new global::System.Windows.Forms.ToolStripMenuItem();
            this.IMAPMailboxToolStripMenuItem1 = new global::System.Windows.Forms.ToolStripMenuItem();
            this.MicrosoftOutlookToolStripMenuItem1 = new global::System.Windows.Forms.ToolStripMenuItem();
            this.WindowsMailToolStripMenuItem1 = new global::System.Windows.Forms.ToolStripMenuItem();
            this.WindowsLiveMailToolStripMenuItem1 = new global::System.Windows.Forms.ToolStripMenuItem();
            this.MozillaThunderbirdToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
            this.MozillaSeaMonkeyToolStripMenuItem1 = new global::System.Windows.Forms.ToolStripMenuItem();
            this.PostboxToolStripMenuItem1 = new global::System.Windows.Forms.ToolStripMenuItem();
            this.FileFolderToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
            this.MicrosoftOutlookPSTFileToolStripMenuItem1 = new global::System.Windows.Forms.ToolStripMenuItem();
            this.MBOXFileToolStripMenuItem1 = new global::System.Windows.Forms.ToolStripMenuItem();
            this.ZIPFileToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
            this.ExportToToolStripMenuItem1 = new global::System.Windows.Forms.ToolStripMenuItem();
            this.MoveToFolderToolStripMenuItem1 = new global::System.Windows.Forms.ToolStripMenuItem();
            this.NewFolderToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
            this.MicrosoftExchangeMailboxToolStripMenuItem1 = new global::System.Windows.Forms.ToolStripMenuItem();
            this.IMAPMailboxToolStripMenuItem2 = new global::System.Windows.Forms.ToolStripMenuItem();
            this.microsoftOutlookToolStripMenuItem2 = new global::System.Windows.Forms.ToolStripMenuItem();
            this.windowsMailToolStripMenuItem2 = new global::System.Windows.Forms.ToolStripMenuItem();
            this.windowsLiveMailToolStripMenuItem2 = new global::System.Windows.Forms.ToolStripMenuItem();
            this.fileFolderToolStripMenuItem1 = new global::System.Windows.Forms.ToolStripMenuItem();
            this.microsoftOutlookPstFileToolStripMenuItem2 = new global::System.Windows.Forms.ToolStripMenuItem();
            this.mboxFileToolStripMenuItem2 = new global::System.Windows.Forms.ToolStripMenuItem();
            this.zipFileToolStripMenuItem1 = new global::System.Windows.Forms.ToolStripMenuItem();
            this.contextMenuStripHelpMenu = new global::System.Windows.Forms.ContextMenuStrip(this.components);
            this.documentationToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
            this.knowledgeBaseToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
            this.technicalSupportToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
            this.ContextMenuStripFileMenu = new global::System.Windows.Forms.ContextMenuStrip(this.components);
            this.productRegistrationToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
            this.enterLicenseKeyToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
            this.deactivateLicenseKeyToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
            this.softwareUpdatesToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
            this.toolStripSeparator3 = new global::System.Windows.Forms.ToolStripSeparator();
            this.shareYourIdeasToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
            this.reportABugToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
            this.zebNetsWebsiteToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
            this.toolStripSeparator4 = new global::System.Windows.Forms.ToolStripSeparator();
            this.aboutToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
            this.toolTip1 = new global::System.Windows.Forms.ToolTip(this.components);
            this.LabelEmailCount = new global::System.Windows.Forms.Label();
            this.LabelHomeArchivedMessages = new global::System.Windows.Forms.Label();
            this.backgroundWorkerDashboardInformation = new global::System.ComponentModel.BackgroundWorker();
            this.LabelHomeArchivedMessagesSize = new global::System.Windows.Forms.Label();
            this.pictureBox11 = new global::System.Windows.Forms.PictureBox();
            this.Label31 = new global::System.Windows.Forms.Label();
            this.pictureBox14 = new global::System.Windows.Forms.PictureBox();
            this.Label26 = new global::System.Windows.Forms.Label();
            this.LabelHomeProcessor = new global::System.Windows.Forms.Label();
            this.pictureBox15 = new global::System.Windows.Forms.PictureBox();
            this.Label27 = new global::System.Windows.Forms.Label();
            this.LabelHomeMemory = new global::System.Windows.Forms.Label();
            this.Label28 = new global::System.Windows.Forms.Label();
            this.radioButtonSearchWithoutAttachments = new global::System.Windows.Forms.RadioButton();
            this.radioButtonSearchWithAttachments = new global::System.Windows.Forms.RadioButton();
            this.radioButtonSearchWithOrWithoutAttachments = new global::System.Windows.Forms.RadioButton();
            this.tabPageSettings5 = new global::System.Windows.Forms.TabPage();
            this.LabelTabPageSettings5Separator = new global::System.Windows.Forms.Label();
            this.Label29 = new global::System.Windows.Forms.Label();
            this.Label30 = new global::System.Windows.Forms.Label();
            this.pictureBox16 = new global::System.Windows.Forms.PictureBox();
            this.groupBox9 = new global::System.Windows.Forms.GroupBox();
            this.groupBox8 = new global::System.Windows.Forms.GroupBox();
            this.tableLayoutPanel1 = new global::System.Windows.Forms.TableLayoutPanel();
            this.textBoxBlacklistEmailAddresses = new global::System.Windows.Forms.TextBox();
            this.textBoxBlacklistDomainNames = new global::System.Windows.Forms.TextBox();
            this.groupBox7 = new global::System.Windows.Forms.GroupBox();
            this.checkBoxBlacklistTrashmail = new global::System.Windows.Forms.CheckBox();
            this.tableLayoutPanel2 = new global::System.Windows.Forms.TableLayoutPanel();
            this.groupBox10 = new global::System.Windows.Forms.GroupBox();
            this.textBoxBlacklistIpAddresses = new global::System.Windows.Forms.TextBox();
            this.groupBox11 = new global::System.Windows.Forms.GroupBox();
            this.checkBoxBlacklistEmailAddresses = new global::System.Windows.Forms.CheckBox();
            this.checkBoxBlacklistDomainNames = new global::System.Windows.Forms.CheckBox();
            this.checkBoxBlacklistIpAddresses = new global::System.Windows.Forms.CheckBox();
            this.checkBoxBlacklistCountries = new global::System.Windows.Forms.CheckBox();
            this.tableLayoutPanel3 = new global::System.Windows.Forms.TableLayoutPanel();
            this.groupBox12 = new global::System.Windows.Forms.GroupBox();
            this.checkBoxBlacklistHeaders = new global::System.Windows.Forms.CheckBox();
            this.textBoxBlacklistHeaders = new global::System.Windows.Forms.TextBox();
            this.groupBox13 = new global::System.Windows.Forms.GroupBox();
            this.textBoxBlacklistTlds = new global::System.Windows.Forms.TextBox();
            this.checkBoxBlacklistTlds = new global::System.Windows.Forms.CheckBox();
            this.tableLayoutPanel4 = new global::System.Windows.Forms.TableLayoutPanel();
            this.LabelTabPageSettings2Separator = new global::System.Windows.Forms.Label();
            this.Label33 = new global::System.Windows.Forms.Label();
            this.Label34 = new global::System.Windows.Forms.Label();
            this.pictureBox17 = new global::System.Windows.Forms.PictureBox();
            this.groupBox2 = new global::System.Windows.Forms.GroupBox();
            this.radioButtonExpandTree3 = new global::System.Windows.Forms.RadioButton();
            this.radioButtonExpandTree1 = new global::System.Windows.Forms.RadioButton();
            this.radioButtonExpandTree2 = new global::System.Windows.Forms.RadioButton();
            this.groupBox14 = new global::System.Windows.Forms.GroupBox();
            this.ComboBoxFontName = new global::System.Windows.Forms.ComboBox();
            this.ComboBoxFontSize = new global::System.Windows.Forms.ComboBox();
            this.ComboBoxFontStyle = new global::System.Windows.Forms.ComboBox();
            this.groupBox15 = new global::System.Windows.Forms.GroupBox();
            this.RadioButtonViewHorizontal = new global::System.Windows.Forms.RadioButton();
            this.RadioButtonViewVertical = new global::System.Windows.Forms.RadioButton();
            this.propertiesToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
            this.tableLayoutPanel5 = new global::System.Windows.Forms.TableLayoutPanel();
            this.CheckBoxFileExceptions = new global::System.Windows.Forms.CheckBox();
            this.ListViewFileExceptions = new global::System.Windows.Forms.ListView();
            this.columnHeader16 = new global::System.Windows.Forms.ColumnHeader();
            this.columnHeader17 = new global::System.Windows.Forms.ColumnHeader();
            this.imageListFileExceptions = new global::System.Windows.Forms.ImageList(this.components);
            this.contextMenuStripFileExceptions = new global::System.Windows.Forms.ContextMenuStrip(this.components);
            this.addToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
            this.removeToolStripMenuItem1 = new global::System.Windows.Forms.ToolStripMenuItem();
            this.tableLayoutPanel6 = new global::System.Windows.Forms.TableLayoutPanel();
            this.groupBox16 = new global::System.Windows.Forms.GroupBox();
            this.TextBoxRemoteContentRestrictions = new global::System.Windows.Forms.TextBox();
            this.CheckBoxRemoteContentRestrictions = new global::System.Windows.Forms.CheckBox();
            this.groupBox17 = new global::System.Windows.Forms.GroupBox();
            this.TextBoxUrlRestrictions = new global::System.Windows.Forms.TextBox();
            this.CheckBoxUrlRestrictions = new global::System.Windows.Forms.CheckBox();
            this.groupBox18 = new global::System.Windows.Forms.GroupBox();
            this.ListViewFileRestrictions = new global::System.Windows.Forms.ListView();
            this.columnHeader18 = new global::System.Windows.Forms.ColumnHeader();
            this.columnHeader19 = new global::System.Windows.Forms.ColumnHeader();
            this.CheckBoxFileRestrictions = new global::System.Windows.Forms.CheckBox();
            this.contextMenuStripFileRestrictions = new global::System.Windows.Forms.ContextMenuStrip(this.components);
            this.addToolStripMenuItem1 = new global::System.Windows.Forms.ToolStripMenuItem();
            this.removeToolStripMenuItem2 = new global::System.Windows.Forms.ToolStripMenuItem();
            this.listViewBlacklistCountries = new global::System.Windows.Forms.ListView();
            this.imageListCountryFlags = new global::System.Windows.Forms.ImageList(this.components);
            this.columnHeaderBlacklistCountries = new global::System.Windows.Forms.ColumnHeader();
            this.contextMenuStripBlacklistCountries = new global::System.Windows.Forms.ContextMenuStrip(this.components);
            this.selectAllToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
            this.clearAllToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
            this.tabPageSettings6 = new global::System.Windows.Forms.TabPage();
            this.pictureBox18 = new global::System.Windows.Forms.PictureBox();
            this.Label35 = new global::System.Windows.Forms.Label();
            this.LabelTabPageSettings6Separator = new global::System.Windows.Forms.Label();
            this.Label37 = new global::System.Windows.Forms.Label();
            this.ListViewSettingsUsers = new global::System.Windows.Forms.ListView();
            this.columnHeader20 = new global::System.Windows.Forms.ColumnHeader();
            this.contextMenuStripUsers = new global::System.Windows.Forms.ContextMenuStrip(this.components);
            this.addUserToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
            this.editUserToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
            this.DeleteUserToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
            this.EnableUserToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
            this.DisableUserToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
            this.columnHeader21 = new global::System.Windows.Forms.ColumnHeader();
            this.columnHeader22 = new global::System.Windows.Forms.ColumnHeader();
            this.UserToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
            this.toolStripSeparator5 = new global::System.Windows.Forms.ToolStripSeparator();
            this.ChangePasswordToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
            this.AutomaticLogonToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
            this.contextMenuStripMinimizeToTray = new global::System.Windows.Forms.ContextMenuStrip(this.components);
            this.DashboardToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
            this.ArchiveToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
            this.SearchToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
            this.ProfilesToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
            this.HistoryToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
            this.SettingsToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
            this.toolStripSeparator6 = new global::System.Windows.Forms.ToolStripSeparator();
            this.RestoreToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
            this.ExitToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
            this.NotifyIconMinimizeToTray = new global::System.Windows.Forms.NotifyIcon(this.components);
            this.groupBox20 = new global::System.Windows.Forms.GroupBox();
            this.radioButtonMinimizeToTrayNever = new global::System.Windows.Forms.RadioButton();
            this.RadioButtonMinimizeToTrayInsteadOfClosing = new global::System.Windows.Forms.RadioButton();
            this.radioButtonMinimizeToTrayWhenMinimizing = new global::System.Windows.Forms.RadioButton();
            this.GroupBox21 = new global::System.Windows.Forms.GroupBox();
            this.checkBoxPromptsAskBeforeClosing = new global::System.Windows.Forms.CheckBox();
            this.tabPageSettings7 = new global::System.Windows.Forms.TabPage();
            this.LabelTabPageSettings7Separator = new global::System.Windows.Forms.Label();
            this.Label39 = new global::System.Windows.Forms.Label();
            this.Label40 = new global::System.Windows.Forms.Label();
            this.PictureBox19 = new global::System.Windows.Forms.PictureBox();
            this.GroupBox22 = new global::System.Windows.Forms.GroupBox();
            this.linkLabelInstallMsSql = new global::System.Windows.Forms.LinkLabel();
            this.panelMsSql = new global::System.Windows.Forms.Panel();
            this.buttonEnumerateDatabases = new global::System.Windows.Forms.Button();
            this.Label41 = new global::System.Windows.Forms.Label();
            this.comboBoxMsSqlServer = new global::System.Windows.Forms.ComboBox();
            this.buttonEnumerateSqlServers = new global::System.Windows.Forms.Button();
            this.comboBoxMsSqlDatabase = new global::System.Windows.Forms.ComboBox();
            this.radioButtonMsSqlWinAuth = new global::System.Windows.Forms.RadioButton();
            this.Label42 = new global::System.Windows.Forms.Label();
            this.radioButtonMsSqlSqlAuth = new global::System.Windows.Forms.RadioButton();
            this.Label43 = new global::System.Windows.Forms.Label();
            this.label44 = new global::System.Windows.Forms.Label();
            this.textBoxMsSqlPassword = new global::System.Windows.Forms.TextBox();
            this.textBoxMsSqlUser = new global::System.Windows.Forms.TextBox();
            this.radioButtonDatabaseMsSql = new global::System.Windows.Forms.RadioButton();
            this.radioButtonDatabaseInternal = new global::System.Windows.Forms.RadioButton();
            this.buttonDatabaseSave = new global::System.Windows.Forms.Button();
            this.buttonDatabaseTest = new global::System.Windows.Forms.Button();
            this.label47 = new global::System.Windows.Forms.Label();
            this.label46 = new global::System.Windows.Forms.Label();
            this.label45 = new global::System.Windows.Forms.Label();
            this.label48 = new global::System.Windows.Forms.Label();
            this.label50 = new global::System.Windows.Forms.Label();
            this.label49 = new global::System.Windows.Forms.Label();
            this.GroupBox24 = new global::System.Windows.Forms.GroupBox();
            this.GroupBoxHomeArchive = new global::System.Windows.Forms.GroupBox();
            this.labelHomeArchive = new global::System.Windows.Forms.Label();
            this.PictureBoxHomeArchive = new global::System.Windows.Forms.PictureBox();
            this.linkLabelHomeArchive = new global::System.Windows.Forms.LinkLabel();
            this.GroupBox25 = new global::System.Windows.Forms.GroupBox();
            this.label51 = new global::System.Windows.Forms.Label();
            this.PictureBoxHomeSearch = new global::System.Windows.Forms.PictureBox();
            this.linkLabelHomeSearch = new global::System.Windows.Forms.LinkLabel();
            this.GroupBox26 = new global::System.Windows.Forms.GroupBox();
            this.label52 = new global::System.Windows.Forms.Label();
            this.PictureBoxHomeProfiles = new global::System.Windows.Forms.PictureBox();
            this.linkLabelHomeProfiles = new global::System.Windows.Forms.LinkLabel();
            this.GroupBox27 = new global::System.Windows.Forms.GroupBox();
            this.label53 = new global::System.Windows.Forms.Label();
            this.PictureBoxHomeHistory = new global::System.Windows.Forms.PictureBox();
            this.linkLabelHomeHistory = new global::System.Windows.Forms.LinkLabel();
            this.GroupBox28 = new global::System.Windows.Forms.GroupBox();
            this.label54 = new global::System.Windows.Forms.Label();
            this.PictureBoxHomeSettings = new global::System.Windows.Forms.PictureBox();
            this.linkLabelHomeSettings = new global::System.Windows.Forms.LinkLabel();
            this.ImportToolStripMenuItem1 = new global::System.Windows.Forms.ToolStripMenuItem();
            this.ExportToolStripMenuItem1 = new global::System.Windows.Forms.ToolStripMenuItem();
            this.OpenFileDialogImportProfile = new global::System.Windows.Forms.OpenFileDialog();
            this.SaveFileDialogExportProfile = new global::System.Windows.Forms.SaveFileDialog();
            this.tabPageSettings8 = new global::System.Windows.Forms.TabPage();
            this.labelTabPageSettings8Separator = new global::System.Windows.Forms.Label();
            this.label56 = new global::System.Windows.Forms.Label();
            this.label57 = new global::System.Windows.Forms.Label();
            this.PictureBox24 = new global::System.Windows.Forms.PictureBox();
            this.GroupBox19 = new global::System.Windows.Forms.GroupBox();
            this.CheckBoxAllowAutoLogin = new global::System.Windows.Forms.CheckBox();
            this.CheckBoxAllowPasswordRembering = new global::System.Windows.Forms.CheckBox();
            this.CheckBoxEnumerateUserNames = new global::System.Windows.Forms.CheckBox();
            this.GroupBox6 = new global::System.Windows.Forms.GroupBox();
            this.CheckBoxEnableLog = new global::System.Windows.Forms.CheckBox();
            this.tableLayoutPanel7 = new global::System.Windows.Forms.TableLayoutPanel();
            this.GroupBoxSearchString = new global::System.Windows.Forms.GroupBox();
            this.GroupBoxSearchAdvanced = new global::System.Windows.Forms.GroupBox();
            this.label5 = new global::System.Windows.Forms.Label();
            this.TextBoxSearchMaxSize = new global::System.Windows.Forms.TextBox();
            this.TextBoxSearchSize = new global::System.Windows.Forms.TextBox();
            this.panelTabPageSettings3 = new global::System.Windows.Forms.Panel();
            this.panelTabPageSettings1 = new global::System.Windows.Forms.Panel();
            this.panelTabPageSettings8 = new global::System.Windows.Forms.Panel();
            this.panelTabPageSettings2 = new global::System.Windows.Forms.Panel();
            this.panelTabPageSettings4 = new global::System.Windows.Forms.Panel();
            this.panelTabPageSettings5 = new global::System.Windows.Forms.Panel();
            this.panelTabPageSettings7 = new global::System.Windows.Forms.Panel();
            this.tabControl2 = new global::System.Windows.Forms.TabControl();
            this.panelTabPageSettings6 = new global::System.Windows.Forms.Panel();
            this.GroupBox23 = new global::System.Windows.Forms.GroupBox();
            this.buttonResetApplication = new global::System.Windows.Forms.Button();
            this.GroupBox29 = new global::System.Windows.Forms.GroupBox();
            this.TrackBarRetentionPolicy = new global::System.Windows.Forms.TrackBar();
            this.labelRetentionPolicyInfo = new global::System.Windows.Forms.Label();
            this.GroupBox30 = new global::System.Windows.Forms.GroupBox();
            this.comboBoxErrorHandlingUnit = new global::System.Windows.Forms.ComboBox();
            this.numericUpDownErrorHandlingNumber = new global::System.Windows.Forms.NumericUpDown();
            this.label9 = new global::System.Windows.Forms.Label();
            this.label19 = new global::System.Windows.Forms.Label();
            this.numericUpDownErrorHandlingInterval = new global::System.Windows.Forms.NumericUpDown();
            this.CheckBoxErrorHandlingReattempt = new global::System.Windows.Forms.CheckBox();
            this.ComboBoxHistoryActions = new global::System.Windows.Forms.ComboBox();
            this.backgroundWorkerEmailAlertsTest = new global::System.ComponentModel.BackgroundWorker();
            this.tabPageSettings9 = new global::System.Windows.Forms.TabPage();
            this.panelTabPageSettings9 = new global::System.Windows.Forms.Panel();
            this.PictureBox1 = new global::System.Windows.Forms.PictureBox();
            this.label60 = new global::System.Windows.Forms.Label();
            this.label61 = new global::System.Windows.Forms.Label();
            this.labelTabPageSettings9Separator = new global::System.Windows.Forms.Label();
            this.GroupBox31 = new global::System.Windows.Forms.GroupBox();
            this.CheckBoxEmailAlertsAddLogToNotification = new global::System.Windows.Forms.CheckBox();
            this.CheckBoxEmailAlertsNotifyOnInteraction = new global::System.Windows.Forms.CheckBox();
            this.CheckBoxEmailAlertsNotifyOnFailure = new global::System.Windows.Forms.CheckBox();
            this.CheckBoxEmailAlertsNotifyOnCompletion = new global::System.Windows.Forms.CheckBox();
            this.label59 = new global::System.Windows.Forms.Label();
            this.NumericUpDownEmailAlertsTimeout = new global::System.Windows.Forms.NumericUpDown();
            this.circle20x201 = new global::MetroCircle.Circle_20x20();
            this.ButtonEmailAlertsTest = new global::System.Windows.Forms.Button();
            this.TextBoxEmailAlertsPassword = new global::System.Windows.Forms.TextBox();
            this.label58 = new global::System.Windows.Forms.Label();
            this.TextBoxEmailAlertsUserName = new global::System.Windows.Forms.TextBox();
            this.label55 = new global::System.Windows.Forms.Label();
            this.CheckBoxEmailAlertsSsl = new global::System.Windows.Forms.CheckBox();
            this.label38 = new global::System.Windows.Forms.Label();
            this.NumericUpDownEmailAlertsPort = new global::System.Windows.Forms.NumericUpDown();
            this.TextBoxEmailAlertsSmtp = new global::System.Windows.Forms.TextBox();
            this.label36 = new global::System.Windows.Forms.Label();
            this.TextBoxEmailAlertsEmailTo = new global::System.Windows.Forms.TextBox();
            this.Label32 = new global::System.Windows.Forms.Label();
            this.TextBoxEmailAlertsEmailFrom = new global::System.Windows.Forms.TextBox();
            this.Label22 = new global::System.Windows.Forms.Label();
            this.GroupBox32 = new global::System.Windows.Forms.GroupBox();
            this.MailShelfsWebsiteToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
            this.tabPageSettings10 = new global::System.Windows.Forms.TabPage();
            this.panelTabPageSettings10 = new global::System.Windows.Forms.Panel();
            this.PictureBox2 = new global::System.Windows.Forms.PictureBox();
            this.Label62 = new global::System.Windows.Forms.Label();
            this.Label63 = new global::System.Windows.Forms.Label();
            this.LabelTabPageSettings10Separator = new global::System.Windows.Forms.Label();
            this.listViewSettingsUserActivities = new global::System.Windows.Forms.ListView();
            this.columnHeader23 = new global::System.Windows.Forms.ColumnHeader();
            this.columnHeader24 = new global::System.Windows.Forms.ColumnHeader();
            this.tabControlUserActivityLogging = new global::System.Windows.Forms.TabControl();
            this.tabPageUserActivity1 = new global::System.Windows.Forms.TabPage();
            this.tabPageUserActivity2 = new global::System.Windows.Forms.TabPage();
            this.comboBoxActivityLogUsers = new global::System.Windows.Forms.ComboBox();
            this.buttonActivityLogResults = new global::System.Windows.Forms.Button();
            this.comboBoxActivityLogType = new global::System.Windows.Forms.ComboBox();
            this.dateTimePickerActivityLogTo = new global::System.Windows.Forms.DateTimePicker();
            this.Label64 = new global::System.Windows.Forms.Label();
            this.dateTimePickerActivityLogFrom = new global::System.Windows.Forms.DateTimePicker();
            this.comboBoxActivityLogDate = new global::System.Windows.Forms.ComboBox();
            this.ListViewActivityLogResults = new global::System.Windows.Forms.ListView();
            this.columnHeader25 = new global::System.Windows.Forms.ColumnHeader();
            this.columnHeader26 = new global::System.Windows.Forms.ColumnHeader();
            this.ColumnHeader27 = new global::System.Windows.Forms.ColumnHeader();
            this.GroupBox33 = new global::System.Windows.Forms.GroupBox();
            this.Label65 = new global::System.Windows.Forms.Label();
            this.Label67 = new global::System.Windows.Forms.Label();
            this.Label66 = new global::System.Windows.Forms.Label();
            this.imageListGeneral = new global::System.Windows.Forms.ImageList(this.components);
            this.panelCircleHolder1 = new global::System.Windows.Forms.Panel();
            this.contextMenuStripActivityLogResults = new global::System.Windows.Forms.ContextMenuStrip(this.components);
            this.OpenToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
            this.DeleteToolStripMenuItem3 = new global::System.Windows.Forms.ToolStripMenuItem();
            this.CheckBoxEmailAlertsNotifyOnUpdates = new global::System.Windows.Forms.CheckBox();
            this.RefreshToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
            this.RefreshToolStripMenuItem1 = new global::System.Windows.Forms.ToolStripMenuItem();
            this.toolStripSeparator7 = new global::System.Windows.Forms.ToolStripSeparator();
            this.LabelProfilesCount = new global::System.Windows.Forms.Label();
            this.LabelResultsCount = new global::System.Windows.Forms.Label();
            this.NewArchiveToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
            this.GroupBox36 = new global::System.Windows.Forms.GroupBox();
            this.buttonTagsAdd = new global::System.Windows.Forms.Button();
            this.ListViewTags = new global::System.Windows.Forms.ListView();
            this.ColumnHeaderTags = new global::System.Windows.Forms.ColumnHeader();
            this.ButtonTagsDelete = new global::System.Windows.Forms.Button();
            this.ButtonTagsEdit = new global::System.Windows.Forms.Button();
            this.MarkToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
            this.toolStripSeparator8 = new global::System.Windows.Forms.ToolStripSeparator();
            this.TimerProcess1 = new global::System.Windows.Forms.Timer(this.components);
            this.timerProcess2 = new global::System.Windows.Forms.Timer(this.components);
            this.buttonDefragDatabase = new global::System.Windows.Forms.Button();
            this.tabPageSettings12 = new global::System.Windows.Forms.TabPage();
            this.PictureBox7 = new global::System.Windows.Forms.PictureBox();
            this.Label70 = new global::System.Windows.Forms.Label();
            this.Label71 = new global::System.Windows.Forms.Label();
            this.LabelTabPageSettings12Separator = new global::System.Windows.Forms.Label();
            this.GroupBox37 = new global::System.Windows.Forms.GroupBox();
            this.Label72 = new global::System.Windows.Forms.Label();
            this.textBoxBackupLocation = new global::System.Windows.Forms.TextBox();
            this.buttonBrowseBackupLocation = new global::System.Windows.Forms.Button();
            this.Label73 = new global::System.Windows.Forms.Label();
            this.textBoxBackupPassword = new global::System.Windows.Forms.TextBox();
            this.textBoxBackupPasswordConfirm = new global::System.Windows.Forms.TextBox();
            this.Label74 = new global::System.Windows.Forms.Label();
            this.buttonBackupNow = new global::System.Windows.Forms.Button();
            this.panelTabPageSettings12 = new global::System.Windows.Forms.Panel();
            this.folderBrowserDialogBackupLocation = new global::System.Windows.Forms.FolderBrowserDialog();
            this.GroupBox38 = new global::System.Windows.Forms.GroupBox();
            this.buttonBrowseRecoveryFile = new global::System.Windows.Forms.Button();
            this.textBoxRecoveryLocation = new global::System.Windows.Forms.TextBox();
            this.Label75 = new global::System.Windows.Forms.Label();
            this.buttonRecoverNow = new global::System.Windows.Forms.Button();
            this.textBoxRecoveryPassword = new global::System.Windows.Forms.TextBox();
            this.Label76 = new global::System.Windows.Forms.Label();
            this.openFileDialogRecoveryFile = new global::System.Windows.Forms.OpenFileDialog();
            this.RemoveSearchResultsToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
            this.panel1 = new global::System.Windows.Forms.Panel();
            this.circle16x161 = new global::MetroCircle.Circle_16x16();
            this.panel4 = new global::System.Windows.Forms.Panel();
            this.circle16x164 = new global::MetroCircle.Circle_16x16();
            this.panel3 = new global::System.Windows.Forms.Panel();
            this.circle16x163 = new global::MetroCircle.Circle_16x16();
            this.panel2 = new global::System.Windows.Forms.Panel();
            this.circle16x162 = new global::MetroCircle.Circle_16x16();
            this.MozillaThunderbirdPortableToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
            this.FolderBrowserDialogMozillaBasedPortable = new global::System.Windows.Forms.FolderBrowserDialog();
            this.MozillaSeaMonkeyPortableToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
            this.PostboxPortableToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
            this.contextMenuStripRetentionPolicyLock = new global::System.Windows.Forms.ContextMenuStrip(this.components);
            this.LockRetentionPolicyToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
            this.tabPageSettings14 = new global::System.Windows.Forms.TabPage();
            this.PictureBox20 = new global::System.Windows.Forms.PictureBox();
            this.Label77 = new global::System.Windows.Forms.Label();
            this.Label78 = new global::System.Windows.Forms.Label();
            this.LabelTabPageSettings14Separator = new global::System.Windows.Forms.Label();
            this.panelTabPageSettings14 = new global::System.Windows.Forms.Panel();
            this.GroupBox39 = new global::System.Windows.Forms.GroupBox();
            this.linkLabelConfigureWebAccess = new global::System.Windows.Forms.LinkLabel();
            this.LabelPorts = new global::System.Windows.Forms.Label();
            this.LabelMachineName = new global::System.Windows.Forms.Label();
            this.LabelWebAccessUrl = new global::System.Windows.Forms.Label();
            this.LabelApplicationPool = new global::System.Windows.Forms.Label();
            this.LabelWebSite = new global::System.Windows.Forms.Label();
            this.Label79 = new global::System.Windows.Forms.Label();
            this.Label80 = new global::System.Windows.Forms.Label();
            this.Label81 = new global::System.Windows.Forms.Label();
            this.Label82 = new global::System.Windows.Forms.Label();
            this.label83 = new global::System.Windows.Forms.Label();
            this.panel5 = new global::System.Windows.Forms.Panel();
            this.comboBoxSearchTags = new global::System.Windows.Forms.ComboBox();
            this.radioButtonSearchTagsSpecific = new global::System.Windows.Forms.RadioButton();
            this.radioButtonSearchTagsAny = new global::System.Windows.Forms.RadioButton();
            this.label84 = new global::System.Windows.Forms.Label();
            this.tabPageSettings13 = new global::System.Windows.Forms.TabPage();
            this.panelTabPageSettings13 = new global::System.Windows.Forms.Panel();
            this.PictureBox21 = new global::System.Windows.Forms.PictureBox();
            this.label85 = new global::System.Windows.Forms.Label();
            this.label86 = new global::System.Windows.Forms.Label();
            this.labelTabPageSettings13Separator = new global::System.Windows.Forms.Label();
            this.GroupBox40 = new global::System.Windows.Forms.GroupBox();
            this.CheckBoxSpamFilterSpamAssassin = new global::System.Windows.Forms.CheckBox();
            this.label87 = new global::System.Windows.Forms.Label();
            this.TextBoxSpamFilterSpamAssassinHost = new global::System.Windows.Forms.TextBox();
            this.NumericUpDownSpamFilterSpamAssassinPort = new global::System.Windows.Forms.NumericUpDown();
            this.label88 = new global::System.Windows.Forms.Label();
            this.panel6 = new global::System.Windows.Forms.Panel();
            this.Circle20x202 = new global::MetroCircle.Circle_20x20();
            this.ButtonSpamFilterSpamAssassinTest = new global::System.Windows.Forms.Button();
            this.BackgroundWorkerSpamAssassinTest = new global::System.ComponentModel.BackgroundWorker();
            this.GroupBox41 = new global::System.Windows.Forms.GroupBox();
            this.CheckBoxSpamFilterDnsbl = new global::System.Windows.Forms.CheckBox();
            this.ListViewSpamFilterDNSBL = new global::System.Windows.Forms.ListView();
            this.ColumnHeader28 = new global::System.Windows.Forms.ColumnHeader();
            this.ColumnHeader35 = new global::System.Windows.Forms.ColumnHeader();
            this.contextMenuStripDnsbl = new global::System.Windows.Forms.ContextMenuStrip(this.components);
            this.SelectAllToolStripMenuItem1 = new global::System.Windows.Forms.ToolStripMenuItem();
            this.ClearAllToolStripMenuItem1 = new global::System.Windows.Forms.ToolStripMenuItem();
            this.toolStripSeparator9 = new global::System.Windows.Forms.ToolStripSeparator();
            this.AddToolStripMenuItem2 = new global::System.Windows.Forms.ToolStripMenuItem();
            this.editToolStripMenuItem1 = new global::System.Windows.Forms.ToolStripMenuItem();
            this.deleteToolStripMenuItem4 = new global::System.Windows.Forms.ToolStripMenuItem();
            this.communityForumsToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
            this.createShortcutToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
            this.FolderBrowserDialogShortcutLocation = new global::System.Windows.Forms.FolderBrowserDialog();
            this.SuspendLayout();
            this.linkLabelLicenseInformation.Text = "License information";
            this.linkLabelLicenseInformation.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.pictureBoxHelpMenu.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.PictureBoxFileMenu.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.TabControl1.Dock = global::System.Windows.Forms.DockStyle.Fill;
            this.tabPage1.Text = "Home";
            this.tabPage1.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.tabPage1.AutoScroll = true;
            this.groupBoxHome.Text = "Home";
            this.groupBoxHome.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.groupBoxHome.AutoSize = true;
            this.groupBoxHomeArchivesStatus.Text = "Home archives status";
            this.groupBoxHomeArchivesStatus.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.groupBoxHomeArchivesStatus.AutoSize = true;
            this.pictureBox4.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.pictureBox5.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.pictureBox6.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.label3.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.LabelHomeTotalProfilesCount.Text = "Home total profiles count";
            this.LabelHomeTotalProfilesCount.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.label6.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.LabelHomeTotalArchivesCount.Text = "Home total archives count";
            this.LabelHomeTotalArchivesCount.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.label8.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.groupBoxHomeQuickStatus.Text = "Home quick status";
            this.groupBoxHomeQuickStatus.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.groupBoxHomeQuickStatus.AutoSize = true;
            this.linkLabelHomeSoftwareUpdates.Text = "Home software updates";
            this.linkLabelHomeSoftwareUpdates.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.pictureBox12.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.pictureBox13.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.pictureBoxHomeUpdateStatus.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.label1.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.LabelHomeComputerName.Text = "Home computer name";
            this.LabelHomeComputerName.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.label2.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.LabelHomeOperatingSystem.Text = "Home operating system";
            this.LabelHomeOperatingSystem.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.label4.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.labelHomeSoftwareStatus.Text = "Home software status";
            this.labelHomeSoftwareStatus.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.pictureBoxHomeSeparator.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.labelHome.Text = "Home";
            this.labelHome.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.pictureBoxHome.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.TabPage2.Text = "Archive";
            this.TabPage2.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.groupBoxArchive.Text = "Archive";
            this.groupBoxArchive.Dock = global::System.Windows.Forms.DockStyle.Fill;
            this.TabPage3.Text = "Search";
            this.TabPage3.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.groupBoxSearch.Text = "Search";
            this.groupBoxSearch.Dock = global::System.Windows.Forms.DockStyle.Fill;
            this.pictureBoxSearchSeparator.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.labelSearch.Text = "Search";
            this.labelSearch.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.pictureBoxSearch.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.TabPage4.Text = "Profiles";
            this.TabPage4.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.groupBoxProfiles.Text = "Profiles";
            this.groupBoxProfiles.Dock = global::System.Windows.Forms.DockStyle.Fill;
            this.ListViewProfiles.Dock = global::System.Windows.Forms.DockStyle.Fill;
            this.pictureBoxProfilesSeparator.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.labelProfiles.Text = "Profiles";
            this.labelProfiles.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.pictureBoxProfiles.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.TabPage5.Text = "History";
            this.TabPage5.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.groupBoxHistory.Text = "History";
            this.groupBoxHistory.Dock = global::System.Windows.Forms.DockStyle.Fill;
            this.pictureBoxHistorySeparator.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.groupBoxHistoryFilter.Text = "History filter";
            this.groupBoxHistoryFilter.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.groupBoxHistoryFilter.AutoSize = true;
            this.labelHistory.Text = "History";
            this.labelHistory.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.pictureBoxHistory.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.TabPage6.Text = "Settings";
            this.TabPage6.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.splitContainerArchive.Dock = global::System.Windows.Forms.DockStyle.Fill;
            this.SplitContainerArchiveBrowser.Dock = global::System.Windows.Forms.DockStyle.Fill;
            this.buttonProfilesServers.Text = "Profiles servers";
            this.buttonProfilesServers.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.editToolStripMenuItem.Text = "Edit";
            this.contextMenuStripProfiles.Items.Add(this.editToolStripMenuItem);
            this.TreeViewArchive.Dock = global::System.Windows.Forms.DockStyle.Fill;
            this.DataGridViewArchives.Dock = global::System.Windows.Forms.DockStyle.Fill;
            this.EmailViewer1.Dock = global::System.Windows.Forms.DockStyle.Fill;
            this.deleteToolStripMenuItem.Text = "Delete";
            this.contextMenuStripArchive.Items.Add(this.deleteToolStripMenuItem);
            this.renameToolStripMenuItem.Text = "Rename";
            this.contextMenuStripArchive.Items.Add(this.renameToolStripMenuItem);
            this.runToolStripMenuItem.Text = "Run";
            this.contextMenuStripProfiles.Items.Add(this.runToolStripMenuItem);
            this.contextMenuStripProfiles.Items.Add(this.toolStripSeparator1);
            this.endToolStripMenuItem.Text = "End";
            this.contextMenuStripProfiles.Items.Add(this.endToolStripMenuItem);
            this.enableToolStripMenuItem.Text = "Enable";
            this.contextMenuStripProfiles.Items.Add(this.enableToolStripMenuItem);
            this.disableToolStripMenuItem.Text = "Disable";
            this.contextMenuStripProfiles.Items.Add(this.disableToolStripMenuItem);
            this.deleteToolStripMenuItem1.Text = "Delete";
            this.contextMenuStripProfiles.Items.Add(this.deleteToolStripMenuItem1);
            this.contextMenuStripProfiles.Items.Add(this.toolStripSeparator2);
            this.addTriggerToolStripMenuItem.Text = "Add trigger";
            this.contextMenuStripProfiles.Items.Add(this.addTriggerToolStripMenuItem);
            this.removeTriggerToolStripMenuItem.Text = "Remove trigger";
            this.contextMenuStripProfiles.Items.Add(this.removeTriggerToolStripMenuItem);
            this.NotifyIconUpdate.Icon = global::System.Drawing.SystemIcons.Application;
            this.NotifyIconUpdate.Text = global::System.Windows.Forms.Application.ProductName;
            this.TextBoxSearchString.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.CheckBoxSearchHeaders.Text = "Search headers";
            this.CheckBoxSearchHeaders.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.CheckBoxAttachmentFileNames.Text = "Attachment file names";
            this.CheckBoxAttachmentFileNames.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.CheckBoxSearchBody.Text = "Search body";
            this.CheckBoxSearchBody.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.CheckBoxSearchTo.Text = "Search to";
            this.CheckBoxSearchTo.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.CheckBoxSearchFrom.Text = "Search from";
            this.CheckBoxSearchFrom.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.CheckBoxSearchSubject.Text = "Search subject";
            this.CheckBoxSearchSubject.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.ButtonSearch.Text = "Search";
            this.ButtonSearch.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.label7.Text = "Search for";
            this.label7.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.CheckBoxSearchCc.Text = "Search cc";
            this.CheckBoxSearchCc.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.CheckBoxSearchBcc.Text = "Search bcc";
            this.CheckBoxSearchBcc.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.dateTimePickerSearchFrom.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.comboBoxSearchDate.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.dateTimePickerSearchTo.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.label10.Text = "Date";
            this.label10.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.label11.Text = "To";
            this.label11.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.comboBoxSearchSizeUnit.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.label13.Text = "Size unit";
            this.label13.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.comboBoxSearchSize.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.label12.Text = "Smallest size";
            this.label12.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.CheckBoxSearchReplyTo.Text = "Search reply to";
            this.CheckBoxSearchReplyTo.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.comboBoxSearchArchives.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.label14.Text = "Archive";
            this.label14.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.buttonSearchSelectFolder.Text = "Search select folder";
            this.buttonSearchSelectFolder.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.checkBoxSearchIncludeSubfolders.Text = "Search include subfolders";
            this.checkBoxSearchIncludeSubfolders.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.textBoxSearchArchiveFolder.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.groupBoxSettings.Text = "Settings";
            this.groupBoxSettings.Dock = global::System.Windows.Forms.DockStyle.Fill;
            this.pictureBoxSettingsSeparator.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.labelSettings.Text = "Settings";
            this.labelSettings.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.pictureBoxSettings.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.splitContainerSettings.Dock = global::System.Windows.Forms.DockStyle.Fill;
            this.TreeViewSettings.Dock = global::System.Windows.Forms.DockStyle.Fill;
            this.tabPageSettings1.Text = "Archives";
            this.tabPageSettings1.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.tabPageSettings2.Text = "View";
            this.tabPageSettings2.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.tabPageSettings3.Text = "Security";
            this.tabPageSettings3.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.tabPageSettings4.Text = "S/MIME";
            this.tabPageSettings4.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.labelTabPageSettings4Separator.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.label15.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.label16.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.pictureBox8.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.label17.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.RadioButtonCertStore2.Text = "Use the certificates listed below";
            this.RadioButtonCertStore2.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.label18.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.RadioButtonCertStore1.Text = "Use the Windows certificate store";
            this.RadioButtonCertStore1.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.ListViewSettingsCertificates.Dock = global::System.Windows.Forms.DockStyle.Fill;
            this.importToolStripMenuItem.Text = "Import";
            this.contextMenuStripSmime.Items.Add(this.importToolStripMenuItem);
            this.exportToolStripMenuItem.Text = "Export";
            this.contextMenuStripSmime.Items.Add(this.exportToolStripMenuItem);
            this.removeToolStripMenuItem.Text = "Remove";
            this.contextMenuStripSmime.Items.Add(this.removeToolStripMenuItem);
            this.LabelTabPageSettings1Separator.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.Label20.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.Label21.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.pictureBox9.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.groupBox1.Text = "Text box archives location";
            this.groupBox1.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.groupBox1.AutoSize = true;
            this.textBoxArchivesLocation.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.buttonSelectArchivesLocation.Text = "Select archives location";
            this.buttonSelectArchivesLocation.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.buttonDefaultArchivesLocation.Text = "Default archives location";
            this.buttonDefaultArchivesLocation.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.LabelTabPageSettings3Separator.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.Label23.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.Label24.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.pictureBox10.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.groupBox4.Text = "Ask to open attachment";
            this.groupBox4.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.groupBox4.AutoSize = true;
            this.CheckBoxAskToOpenAttachment.Text = "Ask to open attachment";
            this.CheckBoxAskToOpenAttachment.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.groupBox3.Text = "Ask to visit URL";
            this.groupBox3.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.groupBox3.AutoSize = true;
            this.CheckBoxAskToVisitUrl.Text = "Ask to visit URL";
            this.CheckBoxAskToVisitUrl.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.groupBox5.Text = "Block remote content";
            this.groupBox5.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.groupBox5.AutoSize = true;
            this.CheckBoxBlockRemoteContent.Text = "Block remote content";
            this.CheckBoxBlockRemoteContent.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.TextBoxRemoteContentExceptions.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.CheckBoxRemoteContentExceptions.Text = "Remote content exceptions";
            this.CheckBoxRemoteContentExceptions.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.TextBoxUrlExceptions.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.CheckBoxUrlExceptions.Text = "URL exceptions";
            this.CheckBoxUrlExceptions.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.DateTimePickerHistoryTo.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.Label25.Text = "To";
            this.Label25.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.DateTimePickerHistoryFrom.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.ComboBoxHistoryDate.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.comboBoxHistoryArchives.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.buttonHistoryResults.Text = "History results";
            this.buttonHistoryResults.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.openServerLogToolStripMenuItem.Text = "Open server log";
            this.contextMenuStripHistory.Items.Add(this.openServerLogToolStripMenuItem);
            this.deleteHistoryEntryToolStripMenuItem.Text = "Delete history entry";
            this.contextMenuStripHistory.Items.Add(this.deleteHistoryEntryToolStripMenuItem);
            this.saveSearchResultToolStripMenuItem.Text = "Save search result";
            this.contextMenuStripHistory.Items.Add(this.saveSearchResultToolStripMenuItem);
            this.removeSearchResultToolStripMenuItem.Text = "Remove search result";
            this.contextMenuStripHistory.Items.Add(this.removeSearchResultToolStripMenuItem);
            this.listViewHistoryResults.Dock = global::System.Windows.Forms.DockStyle.Fill;
            this.buttonProfilesClients.Text = "Profiles clients";
            this.buttonProfilesClients.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.buttonProfilesFiles.Text = "Profiles files";
            this.buttonProfilesFiles.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.imapMailboxToolStripMenuItem.Text = "Imap mailbox";
            this.contextMenuStripProfilesServers.Items.Add(this.imapMailboxToolStripMenuItem);
            this.pop3MailboxToolStripMenuItem.Text = "Pop 3 mailbox";
            this.contextMenuStripProfilesServers.Items.Add(this.pop3MailboxToolStripMenuItem);
            this.microsoftExchangeToolStripMenuItem.Text = "Microsoft exchange";
            this.contextMenuStripProfilesServers.Items.Add(this.microsoftExchangeToolStripMenuItem);
            this.gmailToolStripMenuItem.Text = "Gmail";
            this.contextMenuStripProfilesServers.Items.Add(this.gmailToolStripMenuItem);
            this.googleAppsToolStripMenuItem.Text = "Google apps";
            this.contextMenuStripProfilesServers.Items.Add(this.googleAppsToolStripMenuItem);
            this.microsoftOutlookToolStripMenuItem.Text = "Microsoft outlook";
            this.contextMenuStripProfilesClients.Items.Add(this.microsoftOutlookToolStripMenuItem);
            this.microsoftOutlookExpressToolStripMenuItem.Text = "Microsoft outlook express";
            this.contextMenuStripProfilesClients.Items.Add(this.microsoftOutlookExpressToolStripMenuItem);
            this.windowsMailToolStripMenuItem.Text = "Windows mail";
            this.contextMenuStripProfilesClients.Items.Add(this.windowsMailToolStripMenuItem);
            this.windowsLiveMailToolStripMenuItem.Text = "Windows live mail";
            this.contextMenuStripProfilesClients.Items.Add(this.windowsLiveMailToolStripMenuItem);
            this.mozillaThunderbidToolStripMenuItem.Text = "Mozilla thunderbid";
            this.contextMenuStripProfilesClients.Items.Add(this.mozillaThunderbidToolStripMenuItem);
            this.MozillaSeaMonkeyToolStripMenuItem.Text = "Mozilla sea monkey";
            this.contextMenuStripProfilesClients.Items.Add(this.MozillaSeaMonkeyToolStripMenuItem);
            this.PostboxToolStripMenuItem.Text = "Postbox";
            this.contextMenuStripProfilesClients.Items.Add(this.PostboxToolStripMenuItem);
            this.EMClientToolStripMenuItem.Text = "Em client";
            this.contextMenuStripProfilesClients.Items.Add(this.EMClientToolStripMenuItem);
            this.EMLFilesToolStripMenuItem.Text = "Eml files";
            this.contextMenuStripProfilesFiles.Items.Add(this.EMLFilesToolStripMenuItem);
            this.MSGFilesToolStripMenuItem.Text = "Msg files";
            this.contextMenuStripProfilesFiles.Items.Add(this.MSGFilesToolStripMenuItem);
            this.MicrosoftOutlookPSTFileToolStripMenuItem.Text = "Microsoft outlook PST file";
            this.contextMenuStripProfilesFiles.Items.Add(this.MicrosoftOutlookPSTFileToolStripMenuItem);
            this.MicrosoftOutlookExpressDBXFileToolStripMenuItem.Text = "Microsoft outlook express DBX file";
            this.contextMenuStripProfilesFiles.Items.Add(this.MicrosoftOutlookExpressDBXFileToolStripMenuItem);
            this.MBOXFileToolStripMenuItem.Text = "Mbox file";
            this.contextMenuStripProfilesFiles.Items.Add(this.MBOXFileToolStripMenuItem);
            this.SaveAsToolStripMenuItem.Text = "Save as";
            this.contextMenuStripArchives.Items.Add(this.SaveAsToolStripMenuItem);
            this.ExportToToolStripMenuItem.Text = "Export to";
            this.contextMenuStripArchives.Items.Add(this.ExportToToolStripMenuItem);
            this.MoveToFolderToolStripMenuItem.Text = "Move to folder";
            this.contextMenuStripArchives.Items.Add(this.MoveToFolderToolStripMenuItem);
            this.DeleteToolStripMenuItem2.Text = "Delete";
            this.contextMenuStripArchives.Items.Add(this.DeleteToolStripMenuItem2);
            this.MicrosoftExchangeMailboxToolStripMenuItem.Text = "Microsoft exchange mailbox";
            this.ExportToToolStripMenuItem.DropDownItems.Add(this.MicrosoftExchangeMailboxToolStripMenuItem);
            this.GoogleAppsToolStripMenuItem1.Text = "Google apps";
            this.ExportToToolStripMenuItem.DropDownItems.Add(this.GoogleAppsToolStripMenuItem1);
            this.GmailToolStripMenuItem1.Text = "Gmail";
            this.ExportToToolStripMenuItem.DropDownItems.Add(this.GmailToolStripMenuItem1);
            this.IMAPMailboxToolStripMenuItem1.Text = "Imap mailbox";
            this.ExportToToolStripMenuItem.DropDownItems.Add(this.IMAPMailboxToolStripMenuItem1);
            this.MicrosoftOutlookToolStripMenuItem1.Text = "Microsoft outlook";
            this.ExportToToolStripMenuItem.DropDownItems.Add(this.MicrosoftOutlookToolStripMenuItem1);
            this.WindowsMailToolStripMenuItem1.Text = "Windows mail";
            this.ExportToToolStripMenuItem1.DropDownItems.Add(this.WindowsMailToolStripMenuItem1);
            this.WindowsLiveMailToolStripMenuItem1.Text = "Windows live mail";
            this.ExportToToolStripMenuItem1.DropDownItems.Add(this.WindowsLiveMailToolStripMenuItem1);
            this.MozillaThunderbirdToolStripMenuItem.Text = "Mozilla thunderbird";
            this.ExportToToolStripMenuItem1.DropDownItems.Add(this.MozillaThunderbirdToolStripMenuItem);
            this.MozillaSeaMonkeyToolStripMenuItem1.Text = "Mozilla sea monkey";
            this.ExportToToolStripMenuItem1.DropDownItems.Add(this.MozillaSeaMonkeyToolStripMenuItem1);
            this.PostboxToolStripMenuItem1.Text = "Postbox";
            this.ExportToToolStripMenuItem1.DropDownItems.Add(this.PostboxToolStripMenuItem1);
            this.FileFolderToolStripMenuItem.Text = "File folder";
            this.ExportToToolStripMenuItem1.DropDownItems.Add(this.FileFolderToolStripMenuItem);
            this.MicrosoftOutlookPSTFileToolStripMenuItem1.Text = "Microsoft outlook PST file";
            this.ExportToToolStripMenuItem1.DropDownItems.Add(this.MicrosoftOutlookPSTFileToolStripMenuItem1);
            this.MBOXFileToolStripMenuItem1.Text = "Mbox file";
            this.ExportToToolStripMenuItem1.DropDownItems.Add(this.MBOXFileToolStripMenuItem1);
            this.ZIPFileToolStripMenuItem.Text = "Zip file";
            this.ExportToToolStripMenuItem1.DropDownItems.Add(this.ZIPFileToolStripMenuItem);
            this.ExportToToolStripMenuItem1.Text = "Export to";
            this.contextMenuStripArchive.Items.Add(this.ExportToToolStripMenuItem1);
            this.MoveToFolderToolStripMenuItem1.Text = "Move to folder";
            this.contextMenuStripArchive.Items.Add(this.MoveToFolderToolStripMenuItem1);
            this.NewFolderToolStripMenuItem.Text = "New folder";
            this.contextMenuStripArchive.Items.Add(this.NewFolderToolStripMenuItem);
            this.MicrosoftExchangeMailboxToolStripMenuItem1.Text = "Microsoft exchange mailbox";
            this.ExportToToolStripMenuItem1.DropDownItems.Add(this.MicrosoftExchangeMailboxToolStripMenuItem1);
            this.IMAPMailboxToolStripMenuItem2.Text = "Imap mailbox";
            this.ExportToToolStripMenuItem1.DropDownItems.Add(this.IMAPMailboxToolStripMenuItem2);
            this.microsoftOutlookToolStripMenuItem2.Text = "Microsoft outlook";
            this.ExportToToolStripMenuItem.DropDownItems.Add(this.microsoftOutlookToolStripMenuItem2);
            this.windowsMailToolStripMenuItem2.Text = "Windows mail";
            this.ExportToToolStripMenuItem.DropDownItems.Add(this.windowsMailToolStripMenuItem2);
            this.windowsLiveMailToolStripMenuItem2.Text = "Windows live mail";
            this.ExportToToolStripMenuItem.DropDownItems.Add(this.windowsLiveMailToolStripMenuItem2);
            this.fileFolderToolStripMenuItem1.Text = "File folder";
            this.ExportToToolStripMenuItem.DropDownItems.Add(this.fileFolderToolStripMenuItem1);
            this.microsoftOutlookPstFileToolStripMenuItem2.Text = "Microsoft outlook PST file";
            this.ExportToToolStripMenuItem.DropDownItems.Add(this.microsoftOutlookPstFileToolStripMenuItem2);
            this.mboxFileToolStripMenuItem2.Text = "Mbox file";
            this.ExportToToolStripMenuItem.DropDownItems.Add(this.mboxFileToolStripMenuItem2);
            this.zipFileToolStripMenuItem1.Text = "Zip file";
            this.ExportToToolStripMenuItem.DropDownItems.Add(this.zipFileToolStripMenuItem1);
            this.documentationToolStripMenuItem.Text = "Documentation";
            this.contextMenuStripHelpMenu.Items.Add(this.documentationToolStripMenuItem);
            this.knowledgeBaseToolStripMenuItem.Text = "Knowledge base";
            this.contextMenuStripHelpMenu.Items.Add(this.knowledgeBaseToolStripMenuItem);
            this.technicalSupportToolStripMenuItem.Text = "Technical support";
            this.contextMenuStripHelpMenu.Items.Add(this.technicalSupportToolStripMenuItem);
            this.productRegistrationToolStripMenuItem.Text = "Product registration";
            this.ContextMenuStripFileMenu.Items.Add(this.productRegistrationToolStripMenuItem);
            this.enterLicenseKeyToolStripMenuItem.Text = "Enter license key";
            this.ContextMenuStripFileMenu.Items.Add(this.enterLicenseKeyToolStripMenuItem);
            this.deactivateLicenseKeyToolStripMenuItem.Text = "Deactivate license key";
            this.ContextMenuStripFileMenu.Items.Add(this.deactivateLicenseKeyToolStripMenuItem);
            this.softwareUpdatesToolStripMenuItem.Text = "Software updates";
            this.ContextMenuStripFileMenu.Items.Add(this.softwareUpdatesToolStripMenuItem);
            this.ContextMenuStripFileMenu.Items.Add(this.toolStripSeparator3);
            this.shareYourIdeasToolStripMenuItem.Text = "Share your ideas";
            this.ContextMenuStripFileMenu.Items.Add(this.shareYourIdeasToolStripMenuItem);
            this.reportABugToolStripMenuItem.Text = "Report a bug";
            this.ContextMenuStripFileMenu.Items.Add(this.reportABugToolStripMenuItem);
            this.zebNetsWebsiteToolStripMenuItem.Text = "Zeb nets website";
            this.ContextMenuStripFileMenu.Items.Add(this.zebNetsWebsiteToolStripMenuItem);
            this.ContextMenuStripFileMenu.Items.Add(this.toolStripSeparator4);
            this.aboutToolStripMenuItem.Text = "About";
            this.ContextMenuStripFileMenu.Items.Add(this.aboutToolStripMenuItem);
            this.LabelEmailCount.Text = "Email count";
            this.LabelEmailCount.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.LabelHomeArchivedMessages.Text = "Home archived messages";
            this.LabelHomeArchivedMessages.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.LabelHomeArchivedMessagesSize.Text = "Home archived messages size";
            this.LabelHomeArchivedMessagesSize.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.pictureBox11.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.Label31.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.pictureBox14.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.Label26.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.LabelHomeProcessor.Text = "Home processor";
            this.LabelHomeProcessor.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.pictureBox15.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.Label27.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.LabelHomeMemory.Text = "Home memory";
            this.LabelHomeMemory.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.Label28.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.radioButtonSearchWithoutAttachments.Text = "Search without attachments";
            this.radioButtonSearchWithoutAttachments.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.radioButtonSearchWithAttachments.Text = "Search with attachments";
            this.radioButtonSearchWithAttachments.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.radioButtonSearchWithOrWithoutAttachments.Text = "Search with or without attachments";
            this.radioButtonSearchWithOrWithoutAttachments.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.tabPageSettings5.Text = "Blacklist";
            this.tabPageSettings5.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.LabelTabPageSettings5Separator.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.Label29.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.Label30.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.pictureBox16.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.groupBox9.Text = "Blacklist domain names";
            this.groupBox9.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.groupBox9.AutoSize = true;
            this.groupBox8.Text = "Blacklist email addresses";
            this.groupBox8.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.groupBox8.AutoSize = true;
            this.tableLayoutPanel1.Dock = global::System.Windows.Forms.DockStyle.Fill;
            this.tableLayoutPanel1.AutoScroll = true;
            this.textBoxBlacklistEmailAddresses.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.textBoxBlacklistDomainNames.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.groupBox7.Text = "Blacklist trashmail";
            this.groupBox7.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.groupBox7.AutoSize = true;
            this.checkBoxBlacklistTrashmail.Text = "Blacklist trashmail";
            this.checkBoxBlacklistTrashmail.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.tableLayoutPanel2.Dock = global::System.Windows.Forms.DockStyle.Fill;
            this.groupBox10.Text = "Blacklist IP addresses";
            this.groupBox10.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.groupBox10.AutoSize = true;
            this.textBoxBlacklistIpAddresses.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.groupBox11.Text = "Blacklist countries";
            this.groupBox11.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.groupBox11.AutoSize = true;
            this.checkBoxBlacklistEmailAddresses.Text = "Blacklist email addresses";
            this.checkBoxBlacklistEmailAddresses.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.checkBoxBlacklistDomainNames.Text = "Blacklist domain names";
            this.checkBoxBlacklistDomainNames.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.checkBoxBlacklistIpAddresses.Text = "Blacklist IP addresses";
            this.checkBoxBlacklistIpAddresses.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.checkBoxBlacklistCountries.Text = "Blacklist countries";
            this.checkBoxBlacklistCountries.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.tableLayoutPanel3.Dock = global::System.Windows.Forms.DockStyle.Fill;
            this.groupBox12.Text = "Blacklist headers";
            this.groupBox12.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.groupBox12.AutoSize = true;
            this.checkBoxBlacklistHeaders.Text = "Blacklist headers";
            this.checkBoxBlacklistHeaders.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.textBoxBlacklistHeaders.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.groupBox13.Text = "Blacklist TLDs";
            this.groupBox13.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.groupBox13.AutoSize = true;
            this.textBoxBlacklistTlds.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.checkBoxBlacklistTlds.Text = "Blacklist TLDs";
            this.checkBoxBlacklistTlds.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.tableLayoutPanel4.Dock = global::System.Windows.Forms.DockStyle.Fill;
            this.LabelTabPageSettings2Separator.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.Label33.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.Label34.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.pictureBox17.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.groupBox2.Text = "Expand tree";
            this.groupBox2.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.groupBox2.AutoSize = true;
            this.radioButtonExpandTree3.Text = "Expand tree 3";
            this.radioButtonExpandTree3.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.radioButtonExpandTree1.Text = "Expand tree 1";
            this.radioButtonExpandTree1.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.radioButtonExpandTree2.Text = "Expand tree 2";
            this.radioButtonExpandTree2.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.groupBox14.Text = "Combo box font name";
            this.groupBox14.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.groupBox14.AutoSize = true;
            this.ComboBoxFontName.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.ComboBoxFontSize.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.ComboBoxFontStyle.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.groupBox15.Text = "View vertical";
            this.groupBox15.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.groupBox15.AutoSize = true;
            this.RadioButtonViewHorizontal.Text = "View horizontal";
            this.RadioButtonViewHorizontal.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.RadioButtonViewVertical.Text = "View vertical";
            this.RadioButtonViewVertical.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.propertiesToolStripMenuItem.Text = "Properties";
            this.contextMenuStripArchive.Items.Add(this.propertiesToolStripMenuItem);
            this.tableLayoutPanel5.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.tableLayoutPanel5.AutoSize = true;
            this.CheckBoxFileExceptions.Text = "File exceptions";
            this.CheckBoxFileExceptions.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.ListViewFileExceptions.Dock = global::System.Windows.Forms.DockStyle.Fill;
            this.addToolStripMenuItem.Text = "Add";
            this.contextMenuStripFileExceptions.Items.Add(this.addToolStripMenuItem);
            this.removeToolStripMenuItem1.Text = "Remove";
            this.contextMenuStripFileExceptions.Items.Add(this.removeToolStripMenuItem1);
            this.tableLayoutPanel6.Dock = global::System.Windows.Forms.DockStyle.Fill;
            this.tableLayoutPanel6.AutoScroll = true;
            this.groupBox16.Text = "Remote content restrictions";
            this.groupBox16.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.groupBox16.AutoSize = true;
            this.TextBoxRemoteContentRestrictions.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.CheckBoxRemoteContentRestrictions.Text = "Remote content restrictions";
            this.CheckBoxRemoteContentRestrictions.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.groupBox17.Text = "URL restrictions";
            this.groupBox17.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.groupBox17.AutoSize = true;
            this.TextBoxUrlRestrictions.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.CheckBoxUrlRestrictions.Text = "URL restrictions";
            this.CheckBoxUrlRestrictions.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.groupBox18.Text = "File restrictions";
            this.groupBox18.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.groupBox18.AutoSize = true;
            this.ListViewFileRestrictions.Dock = global::System.Windows.Forms.DockStyle.Fill;
            this.CheckBoxFileRestrictions.Text = "File restrictions";
            this.CheckBoxFileRestrictions.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.addToolStripMenuItem1.Text = "Add";
            this.contextMenuStripFileRestrictions.Items.Add(this.addToolStripMenuItem1);
            this.removeToolStripMenuItem2.Text = "Remove";
            this.contextMenuStripFileRestrictions.Items.Add(this.removeToolStripMenuItem2);
            this.listViewBlacklistCountries.Dock = global::System.Windows.Forms.DockStyle.Fill;
            this.selectAllToolStripMenuItem.Text = "Select all";
            this.contextMenuStripBlacklistCountries.Items.Add(this.selectAllToolStripMenuItem);
            this.clearAllToolStripMenuItem.Text = "Clear all";
            this.contextMenuStripBlacklistCountries.Items.Add(this.clearAllToolStripMenuItem);
            this.tabPageSettings6.Text = "Users";
            this.tabPageSettings6.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.pictureBox18.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.Label35.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.LabelTabPageSettings6Separator.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.Label37.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.ListViewSettingsUsers.Dock = global::System.Windows.Forms.DockStyle.Fill;
            this.addUserToolStripMenuItem.Text = "Add user";
            this.contextMenuStripUsers.Items.Add(this.addUserToolStripMenuItem);
            this.editUserToolStripMenuItem.Text = "Edit user";
            this.contextMenuStripUsers.Items.Add(this.editUserToolStripMenuItem);
            this.DeleteUserToolStripMenuItem.Text = "Delete user";
            this.contextMenuStripUsers.Items.Add(this.DeleteUserToolStripMenuItem);
            this.EnableUserToolStripMenuItem.Text = "Enable user";
            this.contextMenuStripUsers.Items.Add(this.EnableUserToolStripMenuItem);
            this.DisableUserToolStripMenuItem.Text = "Disable user";
            this.contextMenuStripUsers.Items.Add(this.DisableUserToolStripMenuItem);
            this.UserToolStripMenuItem.Text = "User";
            this.contextMenuStripUsers.Items.Add(this.UserToolStripMenuItem);
            this.contextMenuStripUsers.Items.Add(this.toolStripSeparator5);
            this.ChangePasswordToolStripMenuItem.Text = "Change password";
            this.UserToolStripMenuItem.DropDownItems.Add(this.ChangePasswordToolStripMenuItem);
            this.AutomaticLogonToolStripMenuItem.Text = "Automatic logon";
            this.UserToolStripMenuItem.DropDownItems.Add(this.AutomaticLogonToolStripMenuItem);
            this.DashboardToolStripMenuItem.Text = "Dashboard";
            this.contextMenuStripMinimizeToTray.Items.Add(this.DashboardToolStripMenuItem);
            this.ArchiveToolStripMenuItem.Text = "Archive";
            this.contextMenuStripMinimizeToTray.Items.Add(this.ArchiveToolStripMenuItem);
            this.SearchToolStripMenuItem.Text = "Search";
            this.contextMenuStripMinimizeToTray.Items.Add(this.SearchToolStripMenuItem);
            this.ProfilesToolStripMenuItem.Text = "Profiles";
            this.contextMenuStripMinimizeToTray.Items.Add(this.ProfilesToolStripMenuItem);
            this.HistoryToolStripMenuItem.Text = "History";
            this.contextMenuStripMinimizeToTray.Items.Add(this.HistoryToolStripMenuItem);
            this.SettingsToolStripMenuItem.Text = "Settings";
            this.contextMenuStripMinimizeToTray.Items.Add(this.SettingsToolStripMenuItem);
            this.contextMenuStripMinimizeToTray.Items.Add(this.toolStripSeparator6);
            this.RestoreToolStripMenuItem.Text = "Restore";
            this.contextMenuStripMinimizeToTray.Items.Add(this.RestoreToolStripMenuItem);
            this.ExitToolStripMenuItem.Text = "Exit";
            this.contextMenuStripMinimizeToTray.Items.Add(this.ExitToolStripMenuItem);
            this.NotifyIconMinimizeToTray.Icon = global::System.Drawing.SystemIcons.Application;
            this.NotifyIconMinimizeToTray.Text = global::System.Windows.Forms.Application.ProductName;
            this.groupBox20.Text = "Minimize to tray never";
            this.groupBox20.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.groupBox20.AutoSize = true;
            this.radioButtonMinimizeToTrayNever.Text = "Minimize to tray never";
            this.radioButtonMinimizeToTrayNever.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.RadioButtonMinimizeToTrayInsteadOfClosing.Text = "Minimize to tray instead of closing";
            this.RadioButtonMinimizeToTrayInsteadOfClosing.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.radioButtonMinimizeToTrayWhenMinimizing.Text = "Minimize to tray when minimizing";
            this.radioButtonMinimizeToTrayWhenMinimizing.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.GroupBox21.Text = "Prompts ask before closing";
            this.GroupBox21.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.GroupBox21.AutoSize = true;
            this.checkBoxPromptsAskBeforeClosing.Text = "Prompts ask before closing";
            this.checkBoxPromptsAskBeforeClosing.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.tabPageSettings7.Text = "Database";
            this.tabPageSettings7.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.LabelTabPageSettings7Separator.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.Label39.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.Label40.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.PictureBox19.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.GroupBox22.Text = "Database internal";
            this.GroupBox22.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.GroupBox22.AutoSize = true;
            this.linkLabelInstallMsSql.Text = "Install MS SQL";
            this.linkLabelInstallMsSql.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.panelMsSql.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.panelMsSql.AutoSize = true;
            this.panelMsSql.AutoSizeMode = global::System.Windows.Forms.AutoSizeMode.GrowAndShrink;
            this.buttonEnumerateDatabases.Text = "Enumerate databases";
            this.buttonEnumerateDatabases.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.Label41.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.comboBoxMsSqlServer.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.buttonEnumerateSqlServers.Text = "Enumerate SQL servers";
            this.buttonEnumerateSqlServers.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.comboBoxMsSqlDatabase.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.radioButtonMsSqlWinAuth.Text = "MS SQL win auth";
            this.radioButtonMsSqlWinAuth.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.Label42.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.radioButtonMsSqlSqlAuth.Text = "MS SQL SQL auth";
            this.radioButtonMsSqlSqlAuth.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.Label43.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.label44.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.textBoxMsSqlPassword.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.textBoxMsSqlUser.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.radioButtonDatabaseMsSql.Text = "Database MS SQL";
            this.radioButtonDatabaseMsSql.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.radioButtonDatabaseInternal.Text = "Database internal";
            this.radioButtonDatabaseInternal.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.buttonDatabaseSave.Text = "Database save";
            this.buttonDatabaseSave.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.buttonDatabaseTest.Text = "Database test";
            this.buttonDatabaseTest.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.label47.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.label46.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.label45.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.label48.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.label50.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.label49.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.GroupBox24.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.GroupBox24.AutoSize = true;
            this.GroupBoxHomeArchive.Text = "Home archive";
            this.GroupBoxHomeArchive.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.GroupBoxHomeArchive.AutoSize = true;
            this.labelHomeArchive.Text = "Home archive";
            this.labelHomeArchive.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.PictureBoxHomeArchive.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.linkLabelHomeArchive.Text = "Home archive";
            this.linkLabelHomeArchive.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.GroupBox25.Text = "Picture box home search";
            this.GroupBox25.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.GroupBox25.AutoSize = true;
            this.label51.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.PictureBoxHomeSearch.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.linkLabelHomeSearch.Text = "Home search";
            this.linkLabelHomeSearch.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.GroupBox26.Text = "Picture box home profiles";
            this.GroupBox26.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.GroupBox26.AutoSize = true;
            this.label52.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.PictureBoxHomeProfiles.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.linkLabelHomeProfiles.Text = "Home profiles";
            this.linkLabelHomeProfiles.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.GroupBox27.Text = "Picture box home history";
            this.GroupBox27.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.GroupBox27.AutoSize = true;
            this.label53.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.PictureBoxHomeHistory.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.linkLabelHomeHistory.Text = "Home history";
            this.linkLabelHomeHistory.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.GroupBox28.Text = "Picture box home settings";
            this.GroupBox28.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.GroupBox28.AutoSize = true;
            this.label54.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.PictureBoxHomeSettings.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.linkLabelHomeSettings.Text = "Home settings";
            this.linkLabelHomeSettings.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.ImportToolStripMenuItem1.Text = "Import";
            this.contextMenuStripProfiles.Items.Add(this.ImportToolStripMenuItem1);
            this.ExportToolStripMenuItem1.Text = "Export";
            this.contextMenuStripProfiles.Items.Add(this.ExportToolStripMenuItem1);
            this.tabPageSettings8.Text = "Logon";
            this.tabPageSettings8.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.labelTabPageSettings8Separator.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.label56.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.label57.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.PictureBox24.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.GroupBox19.Text = "Allow auto login";
            this.GroupBox19.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.GroupBox19.AutoSize = true;
            this.CheckBoxAllowAutoLogin.Text = "Allow auto login";
            this.CheckBoxAllowAutoLogin.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.CheckBoxAllowPasswordRembering.Text = "Allow password rembering";
            this.CheckBoxAllowPasswordRembering.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.CheckBoxEnumerateUserNames.Text = "Enumerate user names";
            this.CheckBoxEnumerateUserNames.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.GroupBox6.Text = "Enable log";
            this.GroupBox6.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.GroupBox6.AutoSize = true;
            this.CheckBoxEnableLog.Text = "Enable log";
            this.CheckBoxEnableLog.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.tableLayoutPanel7.Dock = global::System.Windows.Forms.DockStyle.Fill;
            this.tableLayoutPanel7.AutoScroll = true;
            this.GroupBoxSearchString.Text = "Search string";
            this.GroupBoxSearchString.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.GroupBoxSearchString.AutoSize = true;
            this.GroupBoxSearchAdvanced.Text = "Search advanced";
            this.GroupBoxSearchAdvanced.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.GroupBoxSearchAdvanced.AutoSize = true;
            this.label5.Text = "Largest size";
            this.label5.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.TextBoxSearchMaxSize.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.TextBoxSearchSize.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.panelTabPageSettings3.Dock = global::System.Windows.Forms.DockStyle.Fill;
            this.panelTabPageSettings1.Dock = global::System.Windows.Forms.DockStyle.Fill;
            this.panelTabPageSettings1.AutoScroll = true;
            this.panelTabPageSettings8.Dock = global::System.Windows.Forms.DockStyle.Fill;
            this.panelTabPageSettings8.AutoScroll = true;
            this.panelTabPageSettings2.Dock = global::System.Windows.Forms.DockStyle.Fill;
            this.panelTabPageSettings2.AutoScroll = true;
            this.panelTabPageSettings4.Dock = global::System.Windows.Forms.DockStyle.Fill;
            this.panelTabPageSettings5.Dock = global::System.Windows.Forms.DockStyle.Fill;
            this.panelTabPageSettings7.Dock = global::System.Windows.Forms.DockStyle.Fill;
            this.panelTabPageSettings7.AutoScroll = true;
            this.tabControl2.Dock = global::System.Windows.Forms.DockStyle.Fill;
            this.panelTabPageSettings6.Dock = global::System.Windows.Forms.DockStyle.Fill;
            this.GroupBox23.Text = "Reset application";
            this.GroupBox23.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.GroupBox23.AutoSize = true;
            this.buttonResetApplication.Text = "Reset application";
            this.buttonResetApplication.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.GroupBox29.Text = "Track bar retention policy";
            this.GroupBox29.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.GroupBox29.AutoSize = true;
            this.TrackBarRetentionPolicy.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.labelRetentionPolicyInfo.Text = "Retention policy info";
            this.labelRetentionPolicyInfo.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.GroupBox30.Text = "Error handling reattempt";
            this.GroupBox30.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.GroupBox30.AutoSize = true;
            this.comboBoxErrorHandlingUnit.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.numericUpDownErrorHandlingNumber.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.label9.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.label19.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.numericUpDownErrorHandlingInterval.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.CheckBoxErrorHandlingReattempt.Text = "Error handling reattempt";
            this.CheckBoxErrorHandlingReattempt.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.ComboBoxHistoryActions.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.tabPageSettings9.Text = "E-mail alerts";
            this.tabPageSettings9.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.panelTabPageSettings9.Dock = global::System.Windows.Forms.DockStyle.Fill;
            this.panelTabPageSettings9.AutoScroll = true;
            this.PictureBox1.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.label60.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.label61.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.labelTabPageSettings9Separator.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.GroupBox31.Text = "Email alerts notify on completion";
            this.GroupBox31.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.GroupBox31.AutoSize = true;
            this.CheckBoxEmailAlertsAddLogToNotification.Text = "Email alerts add log to notification";
            this.CheckBoxEmailAlertsAddLogToNotification.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.CheckBoxEmailAlertsNotifyOnInteraction.Text = "Email alerts notify on interaction";
            this.CheckBoxEmailAlertsNotifyOnInteraction.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.CheckBoxEmailAlertsNotifyOnFailure.Text = "Email alerts notify on failure";
            this.CheckBoxEmailAlertsNotifyOnFailure.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.CheckBoxEmailAlertsNotifyOnCompletion.Text = "Email alerts notify on completion";
            this.CheckBoxEmailAlertsNotifyOnCompletion.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.label59.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.NumericUpDownEmailAlertsTimeout.Name = "NumericUpDownEmailAlertsTimeout";
            this.NumericUpDownEmailAlertsTimeout.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.ButtonEmailAlertsTest.Text = "Email alerts test";
            this.ButtonEmailAlertsTest.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.TextBoxEmailAlertsPassword.Name = "TextBoxEmailAlertsPassword";
            this.TextBoxEmailAlertsPassword.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.label58.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.TextBoxEmailAlertsUserName.Name = "TextBoxEmailAlertsUserName";
            this.TextBoxEmailAlertsUserName.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.label55.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.CheckBoxEmailAlertsSsl.Text = "Email alerts SSL";
            this.CheckBoxEmailAlertsSsl.Name = "CheckBoxEmailAlertsSsl";
            this.CheckBoxEmailAlertsSsl.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.label38.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.NumericUpDownEmailAlertsPort.Maximum = 65535;
            this.NumericUpDownEmailAlertsPort.Name = "NumericUpDownEmailAlertsPort";
            this.NumericUpDownEmailAlertsPort.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.TextBoxEmailAlertsSmtp.Name = "TextBoxEmailAlertsSmtp";
            this.TextBoxEmailAlertsSmtp.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.label36.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.TextBoxEmailAlertsEmailTo.Name = "TextBoxEmailAlertsEmailTo";
            this.TextBoxEmailAlertsEmailTo.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.Label32.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.TextBoxEmailAlertsEmailFrom.Name = "TextBoxEmailAlertsEmailFrom";
            this.TextBoxEmailAlertsEmailFrom.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.Label22.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.GroupBox32.Text = "Text box email alerts email from";
            this.GroupBox32.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.GroupBox32.AutoSize = true;
            this.MailShelfsWebsiteToolStripMenuItem.Text = "Mail shelfs website";
            this.contextMenuStripHelpMenu.Items.Add(this.MailShelfsWebsiteToolStripMenuItem);
            this.tabPageSettings10.Text = "User activity logging";
            this.tabPageSettings10.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.panelTabPageSettings10.Dock = global::System.Windows.Forms.DockStyle.Fill;
            this.PictureBox2.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.Label62.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.Label63.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.LabelTabPageSettings10Separator.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.listViewSettingsUserActivities.Dock = global::System.Windows.Forms.DockStyle.Fill;
            this.tabControlUserActivityLogging.Dock = global::System.Windows.Forms.DockStyle.Fill;
            this.tabPageUserActivity1.Text = "Activities";
            this.tabPageUserActivity1.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.tabPageUserActivity2.Text = "Activity log";
            this.tabPageUserActivity2.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.tabPageUserActivity2.AutoScroll = true;
            this.comboBoxActivityLogUsers.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.buttonActivityLogResults.Text = "Activity log results";
            this.buttonActivityLogResults.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.comboBoxActivityLogType.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.dateTimePickerActivityLogTo.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.Label64.Text = "To";
            this.Label64.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.dateTimePickerActivityLogFrom.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.comboBoxActivityLogDate.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.ListViewActivityLogResults.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.ListViewActivityLogResults.Height = 200;
            this.GroupBox33.Text = "Combo box activity log users";
            this.GroupBox33.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.GroupBox33.AutoSize = true;
            this.Label65.Text = "User";
            this.Label65.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.Label67.Text = "Date";
            this.Label67.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.Label66.Text = "Action";
            this.Label66.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.panelCircleHolder1.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.panelCircleHolder1.AutoSize = true;
            this.panelCircleHolder1.AutoSizeMode = global::System.Windows.Forms.AutoSizeMode.GrowAndShrink;
            this.OpenToolStripMenuItem.Text = "Open";
            this.contextMenuStripActivityLogResults.Items.Add(this.OpenToolStripMenuItem);
            this.DeleteToolStripMenuItem3.Text = "Delete";
            this.contextMenuStripActivityLogResults.Items.Add(this.DeleteToolStripMenuItem3);
            this.CheckBoxEmailAlertsNotifyOnUpdates.Text = "Email alerts notify on updates";
            this.CheckBoxEmailAlertsNotifyOnUpdates.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.RefreshToolStripMenuItem.Text = "Refresh";
            this.contextMenuStripArchive.Items.Add(this.RefreshToolStripMenuItem);
            this.RefreshToolStripMenuItem1.Text = "Refresh";
            this.contextMenuStripArchives.Items.Add(this.RefreshToolStripMenuItem1);
            this.contextMenuStripArchive.Items.Add(this.toolStripSeparator7);
            this.LabelProfilesCount.Text = "Profiles count";
            this.LabelProfilesCount.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.LabelResultsCount.Text = "Results count";
            this.LabelResultsCount.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.NewArchiveToolStripMenuItem.Text = "New archive";
            this.contextMenuStripArchive.Items.Add(this.NewArchiveToolStripMenuItem);
            this.GroupBox36.Text = "List view tags";
            this.GroupBox36.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.GroupBox36.AutoSize = true;
            this.buttonTagsAdd.Text = "Tags add";
            this.buttonTagsAdd.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.ListViewTags.Dock = global::System.Windows.Forms.DockStyle.Fill;
            this.ButtonTagsDelete.Text = "Tags delete";
            this.ButtonTagsDelete.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.ButtonTagsEdit.Text = "Tags edit";
            this.ButtonTagsEdit.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.MarkToolStripMenuItem.Text = "Mark";
            this.contextMenuStripArchives.Items.Add(this.MarkToolStripMenuItem);
            this.contextMenuStripArchives.Items.Add(this.toolStripSeparator8);
            this.buttonDefragDatabase.Text = "Defrag database";
            this.buttonDefragDatabase.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.tabPageSettings12.Text = "Backup and recovery";
            this.tabPageSettings12.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.PictureBox7.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.Label70.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.Label71.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.LabelTabPageSettings12Separator.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.GroupBox37.Text = "Text box backup location";
            this.GroupBox37.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.GroupBox37.AutoSize = true;
            this.Label72.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.textBoxBackupLocation.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.buttonBrowseBackupLocation.Text = "Browse backup location";
            this.buttonBrowseBackupLocation.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.Label73.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.textBoxBackupPassword.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.textBoxBackupPasswordConfirm.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.Label74.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.buttonBackupNow.Text = "Backup now";
            this.buttonBackupNow.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.panelTabPageSettings12.Dock = global::System.Windows.Forms.DockStyle.Fill;
            this.panelTabPageSettings12.AutoScroll = true;
            this.GroupBox38.Text = "Text box recovery location";
            this.GroupBox38.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.GroupBox38.AutoSize = true;
            this.buttonBrowseRecoveryFile.Text = "Browse recovery file";
            this.buttonBrowseRecoveryFile.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.textBoxRecoveryLocation.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.Label75.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.buttonRecoverNow.Text = "Recover now";
            this.buttonRecoverNow.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.textBoxRecoveryPassword.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.Label76.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.RemoveSearchResultsToolStripMenuItem.Text = "Remove search results";
            this.contextMenuStripArchive.Items.Add(this.RemoveSearchResultsToolStripMenuItem);
            this.panel1.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.panel1.AutoSize = true;
            this.panel1.AutoSizeMode = global::System.Windows.Forms.AutoSizeMode.GrowAndShrink;
            this.panel4.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.panel4.AutoSize = true;
            this.panel4.AutoSizeMode = global::System.Windows.Forms.AutoSizeMode.GrowAndShrink;
            this.panel3.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.panel3.AutoSize = true;
            this.panel3.AutoSizeMode = global::System.Windows.Forms.AutoSizeMode.GrowAndShrink;
            this.panel2.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.panel2.AutoSize = true;
            this.panel2.AutoSizeMode = global::System.Windows.Forms.AutoSizeMode.GrowAndShrink;
            this.MozillaThunderbirdPortableToolStripMenuItem.Text = "Mozilla thunderbird portable";
            this.contextMenuStripProfilesClients.Items.Add(this.MozillaThunderbirdPortableToolStripMenuItem);
            this.MozillaSeaMonkeyPortableToolStripMenuItem.Text = "Mozilla sea monkey portable";
            this.contextMenuStripProfilesClients.Items.Add(this.MozillaSeaMonkeyPortableToolStripMenuItem);
            this.PostboxPortableToolStripMenuItem.Text = "Postbox portable";
            this.contextMenuStripProfilesClients.Items.Add(this.PostboxPortableToolStripMenuItem);
            this.LockRetentionPolicyToolStripMenuItem.Text = "Lock retention policy";
            this.contextMenuStripRetentionPolicyLock.Items.Add(this.LockRetentionPolicyToolStripMenuItem);
            this.tabPageSettings14.Text = "Web access";
            this.tabPageSettings14.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.PictureBox20.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.Label77.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.Label78.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.LabelTabPageSettings14Separator.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.panelTabPageSettings14.Dock = global::System.Windows.Forms.DockStyle.Fill;
            this.panelTabPageSettings14.AutoScroll = true;
            this.GroupBox39.Text = "Machine name";
            this.GroupBox39.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.GroupBox39.AutoSize = true;
            this.linkLabelConfigureWebAccess.Text = "Configure web access";
            this.linkLabelConfigureWebAccess.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.LabelPorts.Text = "Ports";
            this.LabelPorts.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.LabelMachineName.Text = "Machine name";
            this.LabelMachineName.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.LabelWebAccessUrl.Text = "Web access URL";
            this.LabelWebAccessUrl.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.LabelApplicationPool.Text = "Application pool";
            this.LabelApplicationPool.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.LabelWebSite.Text = "Web site";
            this.LabelWebSite.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.Label79.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.Label80.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.Label81.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.Label82.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.label83.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.panel5.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.panel5.AutoSize = true;
            this.panel5.AutoSizeMode = global::System.Windows.Forms.AutoSizeMode.GrowAndShrink;
            this.comboBoxSearchTags.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.radioButtonSearchTagsSpecific.Text = "Search tags specific";
            this.radioButtonSearchTagsSpecific.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.radioButtonSearchTagsAny.Text = "Search tags any";
            this.radioButtonSearchTagsAny.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.label84.Text = "Folder";
            this.label84.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.tabPageSettings13.Text = "Spam filter";
            this.tabPageSettings13.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.panelTabPageSettings13.Dock = global::System.Windows.Forms.DockStyle.Fill;
            this.panelTabPageSettings13.AutoScroll = true;
            this.PictureBox21.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.label85.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.label86.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.labelTabPageSettings13Separator.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.GroupBox40.Text = "Spam filter spam assassin";
            this.GroupBox40.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.GroupBox40.AutoSize = true;
            this.CheckBoxSpamFilterSpamAssassin.Text = "Spam filter spam assassin";
            this.CheckBoxSpamFilterSpamAssassin.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.label87.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.TextBoxSpamFilterSpamAssassinHost.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.NumericUpDownSpamFilterSpamAssassinPort.Maximum = 65535;
            this.NumericUpDownSpamFilterSpamAssassinPort.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.label88.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.panel6.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.panel6.AutoSize = true;
            this.panel6.AutoSizeMode = global::System.Windows.Forms.AutoSizeMode.GrowAndShrink;
            this.ButtonSpamFilterSpamAssassinTest.Text = "Spam filter spam assassin test";
            this.ButtonSpamFilterSpamAssassinTest.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.GroupBox41.Text = "Spam filter DNSBL";
            this.GroupBox41.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.GroupBox41.AutoSize = true;
            this.CheckBoxSpamFilterDnsbl.Text = "Spam filter DNSBL";
            this.CheckBoxSpamFilterDnsbl.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.ListViewSpamFilterDNSBL.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.ListViewSpamFilterDNSBL.Height = 200;
            this.SelectAllToolStripMenuItem1.Text = "Select all";
            this.contextMenuStripDnsbl.Items.Add(this.SelectAllToolStripMenuItem1);
            this.ClearAllToolStripMenuItem1.Text = "Clear all";
            this.contextMenuStripDnsbl.Items.Add(this.ClearAllToolStripMenuItem1);
            this.contextMenuStripDnsbl.Items.Add(this.toolStripSeparator9);
            this.AddToolStripMenuItem2.Text = "Add";
            this.contextMenuStripDnsbl.Items.Add(this.AddToolStripMenuItem2);
            this.editToolStripMenuItem1.Text = "Edit";
            this.contextMenuStripDnsbl.Items.Add(this.editToolStripMenuItem1);
            this.deleteToolStripMenuItem4.Text = "Delete";
            this.contextMenuStripDnsbl.Items.Add(this.deleteToolStripMenuItem4);
            this.communityForumsToolStripMenuItem.Text = "Community forums";
            this.contextMenuStripHelpMenu.Items.Add(this.communityForumsToolStripMenuItem);
            this.createShortcutToolStripMenuItem.Text = "Create shortcut";
            this.contextMenuStripProfiles.Items.Add(this.createShortcutToolStripMenuItem);
            this.Controls.Add(this.TabControl1);
            this.Controls.Add(this.linkLabelLicenseInformation);
            this.Controls.Add(this.pictureBoxHelpMenu);
            this.Controls.Add(this.PictureBoxFileMenu);
            this.TabControl1.Controls.Add(this.tabPage1);
            this.TabControl1.Controls.Add(this.TabPage2);
            this.TabControl1.Controls.Add(this.TabPage3);
            this.TabControl1.Controls.Add(this.TabPage4);
            this.TabControl1.Controls.Add(this.TabPage5);
            this.TabControl1.Controls.Add(this.TabPage6);
            this.tabPage1.Controls.Add(this.groupBoxHome);
            this.TabPage2.Controls.Add(this.groupBoxArchive);
            this.TabPage3.Controls.Add(this.groupBoxSearch);
            this.TabPage4.Controls.Add(this.groupBoxProfiles);
            this.TabPage5.Controls.Add(this.groupBoxHistory);
            this.TabPage6.Controls.Add(this.groupBoxSettings);
            this.groupBoxHome.Controls.Add(this.groupBoxHomeQuickStatus);
            this.groupBoxHome.Controls.Add(this.groupBoxHomeArchivesStatus);
            this.groupBoxHome.Controls.Add(this.GroupBox24);
            this.groupBoxHome.Controls.Add(this.GroupBox28);
            this.groupBoxHome.Controls.Add(this.GroupBox27);
            this.groupBoxHome.Controls.Add(this.GroupBox26);
            this.groupBoxHome.Controls.Add(this.GroupBox25);
            this.groupBoxHome.Controls.Add(this.GroupBoxHomeArchive);
            this.groupBoxHome.Controls.Add(this.pictureBoxHomeSeparator);
            this.groupBoxHome.Controls.Add(this.labelHome);
            this.groupBoxHome.Controls.Add(this.pictureBoxHome);
            this.GroupBoxHomeArchive.Controls.Add(this.linkLabelHomeArchive);
            this.GroupBoxHomeArchive.Controls.Add(this.labelHomeArchive);
            this.GroupBoxHomeArchive.Controls.Add(this.PictureBoxHomeArchive);
            this.GroupBox25.Controls.Add(this.linkLabelHomeSearch);
            this.GroupBox25.Controls.Add(this.label51);
            this.GroupBox25.Controls.Add(this.PictureBoxHomeSearch);
            this.GroupBox26.Controls.Add(this.linkLabelHomeProfiles);
            this.GroupBox26.Controls.Add(this.label52);
            this.GroupBox26.Controls.Add(this.PictureBoxHomeProfiles);
            this.GroupBox27.Controls.Add(this.linkLabelHomeHistory);
            this.GroupBox27.Controls.Add(this.label53);
            this.GroupBox27.Controls.Add(this.PictureBoxHomeHistory);
            this.GroupBox28.Controls.Add(this.linkLabelHomeSettings);
            this.GroupBox28.Controls.Add(this.label54);
            this.GroupBox28.Controls.Add(this.PictureBoxHomeSettings);
            this.groupBoxHomeArchivesStatus.Controls.Add(this.LabelHomeArchivedMessagesSize);
            this.groupBoxHomeArchivesStatus.Controls.Add(this.Label31);
            this.groupBoxHomeArchivesStatus.Controls.Add(this.pictureBox11);
            this.groupBoxHomeArchivesStatus.Controls.Add(this.LabelHomeArchivedMessages);
            this.groupBoxHomeArchivesStatus.Controls.Add(this.label8);
            this.groupBoxHomeArchivesStatus.Controls.Add(this.pictureBox6);
            this.groupBoxHomeArchivesStatus.Controls.Add(this.LabelHomeTotalArchivesCount);
            this.groupBoxHomeArchivesStatus.Controls.Add(this.label6);
            this.groupBoxHomeArchivesStatus.Controls.Add(this.pictureBox5);
            this.groupBoxHomeArchivesStatus.Controls.Add(this.LabelHomeTotalProfilesCount);
            this.groupBoxHomeArchivesStatus.Controls.Add(this.label3);
            this.groupBoxHomeArchivesStatus.Controls.Add(this.pictureBox4);
            this.groupBoxHomeQuickStatus.Controls.Add(this.linkLabelHomeSoftwareUpdates);
            this.groupBoxHomeQuickStatus.Controls.Add(this.Label28);
            this.groupBoxHomeQuickStatus.Controls.Add(this.labelHomeSoftwareStatus);
            this.groupBoxHomeQuickStatus.Controls.Add(this.label4);
            this.groupBoxHomeQuickStatus.Controls.Add(this.pictureBoxHomeUpdateStatus);
            this.groupBoxHomeQuickStatus.Controls.Add(this.LabelHomeMemory);
            this.groupBoxHomeQuickStatus.Controls.Add(this.Label27);
            this.groupBoxHomeQuickStatus.Controls.Add(this.pictureBox15);
            this.groupBoxHomeQuickStatus.Controls.Add(this.LabelHomeProcessor);
            this.groupBoxHomeQuickStatus.Controls.Add(this.Label26);
            this.groupBoxHomeQuickStatus.Controls.Add(this.pictureBox14);
            this.groupBoxHomeQuickStatus.Controls.Add(this.LabelHomeOperatingSystem);
            this.groupBoxHomeQuickStatus.Controls.Add(this.label2);
            this.groupBoxHomeQuickStatus.Controls.Add(this.pictureBox13);
            this.groupBoxHomeQuickStatus.Controls.Add(this.LabelHomeComputerName);
            this.groupBoxHomeQuickStatus.Controls.Add(this.label1);
            this.groupBoxHomeQuickStatus.Controls.Add(this.pictureBox12);
            this.groupBoxArchive.Controls.Add(this.splitContainerArchive);
            this.splitContainerArchive.Panel1.Controls.Add(this.TreeViewArchive);
            this.splitContainerArchive.Panel2.Controls.Add(this.SplitContainerArchiveBrowser);
            this.SplitContainerArchiveBrowser.Panel1.Controls.Add(this.DataGridViewArchives);
            this.SplitContainerArchiveBrowser.Panel1.Controls.Add(this.LabelEmailCount);
            this.SplitContainerArchiveBrowser.Panel2.Controls.Add(this.EmailViewer1);
            this.groupBoxSearch.Controls.Add(this.tableLayoutPanel7);
            this.groupBoxSearch.Controls.Add(this.pictureBoxSearchSeparator);
            this.groupBoxSearch.Controls.Add(this.labelSearch);
            this.groupBoxSearch.Controls.Add(this.pictureBoxSearch);
            this.tableLayoutPanel7.Controls.Add(this.GroupBoxSearchString);
            this.tableLayoutPanel7.Controls.Add(this.GroupBoxSearchAdvanced);
            this.GroupBoxSearchString.Controls.Add(this.LabelResultsCount);
            this.GroupBoxSearchString.Controls.Add(this.ButtonSearch);
            this.GroupBoxSearchString.Controls.Add(this.TextBoxSearchString);
            this.GroupBoxSearchString.Controls.Add(this.label7);
            this.GroupBoxSearchAdvanced.Controls.Add(this.panel5);
            this.GroupBoxSearchAdvanced.Controls.Add(this.checkBoxSearchIncludeSubfolders);
            this.GroupBoxSearchAdvanced.Controls.Add(this.buttonSearchSelectFolder);
            this.GroupBoxSearchAdvanced.Controls.Add(this.textBoxSearchArchiveFolder);
            this.GroupBoxSearchAdvanced.Controls.Add(this.label84);
            this.GroupBoxSearchAdvanced.Controls.Add(this.comboBoxSearchArchives);
            this.GroupBoxSearchAdvanced.Controls.Add(this.label14);
            this.GroupBoxSearchAdvanced.Controls.Add(this.radioButtonSearchWithoutAttachments);
            this.GroupBoxSearchAdvanced.Controls.Add(this.radioButtonSearchWithAttachments);
            this.GroupBoxSearchAdvanced.Controls.Add(this.radioButtonSearchWithOrWithoutAttachments);
            this.GroupBoxSearchAdvanced.Controls.Add(this.comboBoxSearchSizeUnit);
            this.GroupBoxSearchAdvanced.Controls.Add(this.label13);
            this.GroupBoxSearchAdvanced.Controls.Add(this.TextBoxSearchMaxSize);
            this.GroupBoxSearchAdvanced.Controls.Add(this.label5);
            this.GroupBoxSearchAdvanced.Controls.Add(this.TextBoxSearchSize);
            this.GroupBoxSearchAdvanced.Controls.Add(this.comboBoxSearchSize);
            this.GroupBoxSearchAdvanced.Controls.Add(this.label12);
            this.GroupBoxSearchAdvanced.Controls.Add(this.dateTimePickerSearchTo);
            this.GroupBoxSearchAdvanced.Controls.Add(this.label11);
            this.GroupBoxSearchAdvanced.Controls.Add(this.dateTimePickerSearchFrom);
            this.GroupBoxSearchAdvanced.Controls.Add(this.comboBoxSearchDate);
            this.GroupBoxSearchAdvanced.Controls.Add(this.label10);
            this.GroupBoxSearchAdvanced.Controls.Add(this.CheckBoxAttachmentFileNames);
            this.GroupBoxSearchAdvanced.Controls.Add(this.CheckBoxSearchHeaders);
            this.GroupBoxSearchAdvanced.Controls.Add(this.CheckBoxSearchBody);
            this.GroupBoxSearchAdvanced.Controls.Add(this.CheckBoxSearchSubject);
            this.GroupBoxSearchAdvanced.Controls.Add(this.CheckBoxSearchBcc);
            this.GroupBoxSearchAdvanced.Controls.Add(this.CheckBoxSearchCc);
            this.GroupBoxSearchAdvanced.Controls.Add(this.CheckBoxSearchReplyTo);
            this.GroupBoxSearchAdvanced.Controls.Add(this.CheckBoxSearchTo);
            this.GroupBoxSearchAdvanced.Controls.Add(this.CheckBoxSearchFrom);
            this.panel5.Controls.Add(this.comboBoxSearchTags);
            this.panel5.Controls.Add(this.radioButtonSearchTagsSpecific);
            this.panel5.Controls.Add(this.radioButtonSearchTagsAny);
            this.groupBoxProfiles.Controls.Add(this.ListViewProfiles);
            this.groupBoxProfiles.Controls.Add(this.LabelProfilesCount);
            this.groupBoxProfiles.Controls.Add(this.buttonProfilesFiles);
            this.groupBoxProfiles.Controls.Add(this.buttonProfilesClients);
            this.groupBoxProfiles.Controls.Add(this.buttonProfilesServers);
            this.groupBoxProfiles.Controls.Add(this.pictureBoxProfilesSeparator);
            this.groupBoxProfiles.Controls.Add(this.labelProfiles);
            this.groupBoxProfiles.Controls.Add(this.pictureBoxProfiles);
            this.groupBoxHistory.Controls.Add(this.listViewHistoryResults);
            this.groupBoxHistory.Controls.Add(this.groupBoxHistoryFilter);
            this.groupBoxHistory.Controls.Add(this.pictureBoxHistorySeparator);
            this.groupBoxHistory.Controls.Add(this.labelHistory);
            this.groupBoxHistory.Controls.Add(this.pictureBoxHistory);
            this.groupBoxHistoryFilter.Controls.Add(this.buttonHistoryResults);
            this.groupBoxHistoryFilter.Controls.Add(this.DateTimePickerHistoryTo);
            this.groupBoxHistoryFilter.Controls.Add(this.Label25);
            this.groupBoxHistoryFilter.Controls.Add(this.DateTimePickerHistoryFrom);
            this.groupBoxHistoryFilter.Controls.Add(this.ComboBoxHistoryDate);
            this.groupBoxHistoryFilter.Controls.Add(this.ComboBoxHistoryActions);
            this.groupBoxHistoryFilter.Controls.Add(this.comboBoxHistoryArchives);
            this.groupBoxSettings.Controls.Add(this.splitContainerSettings);
            this.groupBoxSettings.Controls.Add(this.pictureBoxSettingsSeparator);
            this.groupBoxSettings.Controls.Add(this.labelSettings);
            this.groupBoxSettings.Controls.Add(this.pictureBoxSettings);
            this.splitContainerSettings.Panel1.Controls.Add(this.TreeViewSettings);
            this.splitContainerSettings.Panel2.Controls.Add(this.tabControl2);
            this.tabControl2.Controls.Add(this.tabPageSettings1);
            this.tabControl2.Controls.Add(this.tabPageSettings2);
            this.tabControl2.Controls.Add(this.tabPageSettings3);
            this.tabControl2.Controls.Add(this.tabPageSettings4);
            this.tabControl2.Controls.Add(this.tabPageSettings5);
            this.tabControl2.Controls.Add(this.tabPageSettings6);
            this.tabControl2.Controls.Add(this.tabPageSettings7);
            this.tabControl2.Controls.Add(this.tabPageSettings8);
            this.tabControl2.Controls.Add(this.tabPageSettings9);
            this.tabControl2.Controls.Add(this.tabPageSettings10);
            this.tabControl2.Controls.Add(this.tabPageSettings12);
            this.tabControl2.Controls.Add(this.tabPageSettings13);
            this.tabControl2.Controls.Add(this.tabPageSettings14);
            this.panelTabPageSettings1.Controls.Add(this.GroupBox23);
            this.panelTabPageSettings1.Controls.Add(this.GroupBox29);
            this.panelTabPageSettings1.Controls.Add(this.groupBox1);
            this.panelTabPageSettings1.Controls.Add(this.LabelTabPageSettings1Separator);
            this.panelTabPageSettings1.Controls.Add(this.Label21);
            this.panelTabPageSettings1.Controls.Add(this.Label20);
            this.panelTabPageSettings1.Controls.Add(this.pictureBox9);
            this.groupBox1.Controls.Add(this.buttonDefragDatabase);
            this.groupBox1.Controls.Add(this.buttonDefaultArchivesLocation);
            this.groupBox1.Controls.Add(this.buttonSelectArchivesLocation);
            this.groupBox1.Controls.Add(this.textBoxArchivesLocation);
            this.GroupBox29.Controls.Add(this.labelRetentionPolicyInfo);
            this.GroupBox29.Controls.Add(this.TrackBarRetentionPolicy);
            this.GroupBox23.Controls.Add(this.buttonResetApplication);
            this.panelTabPageSettings2.Controls.Add(this.GroupBox21);
            this.panelTabPageSettings2.Controls.Add(this.groupBox20);
            this.panelTabPageSettings2.Controls.Add(this.GroupBox36);
            this.panelTabPageSettings2.Controls.Add(this.groupBox15);
            this.panelTabPageSettings2.Controls.Add(this.groupBox14);
            this.panelTabPageSettings2.Controls.Add(this.groupBox2);
            this.panelTabPageSettings2.Controls.Add(this.LabelTabPageSettings2Separator);
            this.panelTabPageSettings2.Controls.Add(this.Label34);
            this.panelTabPageSettings2.Controls.Add(this.Label33);
            this.panelTabPageSettings2.Controls.Add(this.pictureBox17);
            this.groupBox2.Controls.Add(this.radioButtonExpandTree3);
            this.groupBox2.Controls.Add(this.radioButtonExpandTree2);
            this.groupBox2.Controls.Add(this.radioButtonExpandTree1);
            this.groupBox14.Controls.Add(this.ComboBoxFontStyle);
            this.groupBox14.Controls.Add(this.ComboBoxFontSize);
            this.groupBox14.Controls.Add(this.ComboBoxFontName);
            this.groupBox15.Controls.Add(this.RadioButtonViewHorizontal);
            this.groupBox15.Controls.Add(this.RadioButtonViewVertical);
            this.GroupBox36.Controls.Add(this.ListViewTags);
            this.GroupBox36.Controls.Add(this.ButtonTagsDelete);
            this.GroupBox36.Controls.Add(this.ButtonTagsEdit);
            this.GroupBox36.Controls.Add(this.buttonTagsAdd);
            this.groupBox20.Controls.Add(this.RadioButtonMinimizeToTrayInsteadOfClosing);
            this.groupBox20.Controls.Add(this.radioButtonMinimizeToTrayWhenMinimizing);
            this.groupBox20.Controls.Add(this.radioButtonMinimizeToTrayNever);
            this.GroupBox21.Controls.Add(this.checkBoxPromptsAskBeforeClosing);
            this.panelTabPageSettings3.Controls.Add(this.tableLayoutPanel6);
            this.panelTabPageSettings3.Controls.Add(this.LabelTabPageSettings3Separator);
            this.panelTabPageSettings3.Controls.Add(this.Label24);
            this.panelTabPageSettings3.Controls.Add(this.Label23);
            this.panelTabPageSettings3.Controls.Add(this.pictureBox10);
            this.tableLayoutPanel6.Controls.Add(this.groupBox18);
            this.tableLayoutPanel6.Controls.Add(this.groupBox4);
            this.tableLayoutPanel6.Controls.Add(this.groupBox17);
            this.tableLayoutPanel6.Controls.Add(this.groupBox3);
            this.tableLayoutPanel6.Controls.Add(this.groupBox16);
            this.tableLayoutPanel6.Controls.Add(this.groupBox5);
            this.groupBox5.Controls.Add(this.TextBoxRemoteContentExceptions);
            this.groupBox5.Controls.Add(this.CheckBoxRemoteContentExceptions);
            this.groupBox5.Controls.Add(this.CheckBoxBlockRemoteContent);
            this.groupBox16.Controls.Add(this.TextBoxRemoteContentRestrictions);
            this.groupBox16.Controls.Add(this.CheckBoxRemoteContentRestrictions);
            this.groupBox3.Controls.Add(this.TextBoxUrlExceptions);
            this.groupBox3.Controls.Add(this.CheckBoxUrlExceptions);
            this.groupBox3.Controls.Add(this.CheckBoxAskToVisitUrl);
            this.groupBox17.Controls.Add(this.TextBoxUrlRestrictions);
            this.groupBox17.Controls.Add(this.CheckBoxUrlRestrictions);
            this.groupBox4.Controls.Add(this.tableLayoutPanel5);
            this.groupBox4.Controls.Add(this.CheckBoxAskToOpenAttachment);
            this.tableLayoutPanel5.Controls.Add(this.ListViewFileExceptions);
            this.tableLayoutPanel5.Controls.Add(this.CheckBoxFileExceptions);
            this.groupBox18.Controls.Add(this.ListViewFileRestrictions);
            this.groupBox18.Controls.Add(this.CheckBoxFileRestrictions);
            this.panelTabPageSettings4.Controls.Add(this.ListViewSettingsCertificates);
            this.panelTabPageSettings4.Controls.Add(this.RadioButtonCertStore2);
            this.panelTabPageSettings4.Controls.Add(this.label18);
            this.panelTabPageSettings4.Controls.Add(this.RadioButtonCertStore1);
            this.panelTabPageSettings4.Controls.Add(this.label17);
            this.panelTabPageSettings4.Controls.Add(this.labelTabPageSettings4Separator);
            this.panelTabPageSettings4.Controls.Add(this.label16);
            this.panelTabPageSettings4.Controls.Add(this.label15);
            this.panelTabPageSettings4.Controls.Add(this.pictureBox8);
            this.panelTabPageSettings5.Controls.Add(this.tableLayoutPanel1);
            this.panelTabPageSettings5.Controls.Add(this.LabelTabPageSettings5Separator);
            this.panelTabPageSettings5.Controls.Add(this.Label30);
            this.panelTabPageSettings5.Controls.Add(this.Label29);
            this.panelTabPageSettings5.Controls.Add(this.pictureBox16);
            this.tableLayoutPanel1.Controls.Add(this.groupBox13);
            this.tableLayoutPanel1.Controls.Add(this.groupBox12);
            this.tableLayoutPanel1.Controls.Add(this.groupBox11);
            this.tableLayoutPanel1.Controls.Add(this.groupBox7);
            this.tableLayoutPanel1.Controls.Add(this.groupBox10);
            this.tableLayoutPanel1.Controls.Add(this.groupBox9);
            this.tableLayoutPanel1.Controls.Add(this.groupBox8);
            this.groupBox8.Controls.Add(this.tableLayoutPanel2);
            this.groupBox8.Controls.Add(this.checkBoxBlacklistEmailAddresses);
            this.tableLayoutPanel2.Controls.Add(this.textBoxBlacklistEmailAddresses);
            this.groupBox9.Controls.Add(this.tableLayoutPanel3);
            this.groupBox9.Controls.Add(this.checkBoxBlacklistDomainNames);
            this.tableLayoutPanel3.Controls.Add(this.textBoxBlacklistDomainNames);
            this.groupBox10.Controls.Add(this.tableLayoutPanel4);
            this.groupBox10.Controls.Add(this.checkBoxBlacklistIpAddresses);
            this.tableLayoutPanel4.Controls.Add(this.textBoxBlacklistIpAddresses);
            this.groupBox7.Controls.Add(this.checkBoxBlacklistTrashmail);
            this.groupBox11.Controls.Add(this.listViewBlacklistCountries);
            this.groupBox11.Controls.Add(this.checkBoxBlacklistCountries);
            this.groupBox12.Controls.Add(this.textBoxBlacklistHeaders);
            this.groupBox12.Controls.Add(this.checkBoxBlacklistHeaders);
            this.groupBox13.Controls.Add(this.textBoxBlacklistTlds);
            this.groupBox13.Controls.Add(this.checkBoxBlacklistTlds);
            this.panelTabPageSettings6.Controls.Add(this.ListViewSettingsUsers);
            this.panelTabPageSettings6.Controls.Add(this.LabelTabPageSettings6Separator);
            this.panelTabPageSettings6.Controls.Add(this.Label37);
            this.panelTabPageSettings6.Controls.Add(this.Label35);
            this.panelTabPageSettings6.Controls.Add(this.pictureBox18);
            this.panelTabPageSettings7.Controls.Add(this.GroupBox22);
            this.panelTabPageSettings7.Controls.Add(this.LabelTabPageSettings7Separator);
            this.panelTabPageSettings7.Controls.Add(this.Label40);
            this.panelTabPageSettings7.Controls.Add(this.Label39);
            this.panelTabPageSettings7.Controls.Add(this.PictureBox19);
            this.GroupBox22.Controls.Add(this.panel4);
            this.GroupBox22.Controls.Add(this.panel3);
            this.GroupBox22.Controls.Add(this.buttonDatabaseSave);
            this.GroupBox22.Controls.Add(this.panel2);
            this.GroupBox22.Controls.Add(this.panel1);
            this.GroupBox22.Controls.Add(this.buttonDatabaseTest);
            this.GroupBox22.Controls.Add(this.label50);
            this.GroupBox22.Controls.Add(this.label49);
            this.GroupBox22.Controls.Add(this.panelMsSql);
            this.GroupBox22.Controls.Add(this.linkLabelInstallMsSql);
            this.GroupBox22.Controls.Add(this.radioButtonDatabaseMsSql);
            this.GroupBox22.Controls.Add(this.radioButtonDatabaseInternal);
            this.panelMsSql.Controls.Add(this.label48);
            this.panelMsSql.Controls.Add(this.label47);
            this.panelMsSql.Controls.Add(this.label46);
            this.panelMsSql.Controls.Add(this.buttonEnumerateDatabases);
            this.panelMsSql.Controls.Add(this.comboBoxMsSqlDatabase);
            this.panelMsSql.Controls.Add(this.label45);
            this.panelMsSql.Controls.Add(this.textBoxMsSqlPassword);
            this.panelMsSql.Controls.Add(this.label44);
            this.panelMsSql.Controls.Add(this.textBoxMsSqlUser);
            this.panelMsSql.Controls.Add(this.Label43);
            this.panelMsSql.Controls.Add(this.radioButtonMsSqlSqlAuth);
            this.panelMsSql.Controls.Add(this.radioButtonMsSqlWinAuth);
            this.panelMsSql.Controls.Add(this.Label42);
            this.panelMsSql.Controls.Add(this.buttonEnumerateSqlServers);
            this.panelMsSql.Controls.Add(this.comboBoxMsSqlServer);
            this.panelMsSql.Controls.Add(this.Label41);
            this.panel1.Controls.Add(this.circle16x161);
            this.panel2.Controls.Add(this.circle16x162);
            this.panel3.Controls.Add(this.circle16x163);
            this.panel4.Controls.Add(this.circle16x164);
            this.panelTabPageSettings8.Controls.Add(this.GroupBox30);
            this.panelTabPageSettings8.Controls.Add(this.GroupBox6);
            this.panelTabPageSettings8.Controls.Add(this.GroupBox19);
            this.panelTabPageSettings8.Controls.Add(this.labelTabPageSettings8Separator);
            this.panelTabPageSettings8.Controls.Add(this.label57);
            this.panelTabPageSettings8.Controls.Add(this.label56);
            this.panelTabPageSettings8.Controls.Add(this.PictureBox24);
            this.GroupBox19.Controls.Add(this.CheckBoxEnumerateUserNames);
            this.GroupBox19.Controls.Add(this.CheckBoxAllowPasswordRembering);
            this.GroupBox19.Controls.Add(this.CheckBoxAllowAutoLogin);
            this.GroupBox6.Controls.Add(this.CheckBoxEnableLog);
            this.GroupBox30.Controls.Add(this.comboBoxErrorHandlingUnit);
            this.GroupBox30.Controls.Add(this.numericUpDownErrorHandlingInterval);
            this.GroupBox30.Controls.Add(this.label19);
            this.GroupBox30.Controls.Add(this.numericUpDownErrorHandlingNumber);
            this.GroupBox30.Controls.Add(this.label9);
            this.GroupBox30.Controls.Add(this.CheckBoxErrorHandlingReattempt);
            this.panelTabPageSettings9.Controls.Add(this.GroupBox32);
            this.panelTabPageSettings9.Controls.Add(this.GroupBox31);
            this.panelTabPageSettings9.Controls.Add(this.labelTabPageSettings9Separator);
            this.panelTabPageSettings9.Controls.Add(this.label61);
            this.panelTabPageSettings9.Controls.Add(this.label60);
            this.panelTabPageSettings9.Controls.Add(this.PictureBox1);
            this.GroupBox31.Controls.Add(this.NumericUpDownEmailAlertsTimeout);
            this.GroupBox31.Controls.Add(this.label59);
            this.GroupBox31.Controls.Add(this.CheckBoxEmailAlertsAddLogToNotification);
            this.GroupBox31.Controls.Add(this.CheckBoxEmailAlertsNotifyOnUpdates);
            this.GroupBox31.Controls.Add(this.CheckBoxEmailAlertsNotifyOnInteraction);
            this.GroupBox31.Controls.Add(this.CheckBoxEmailAlertsNotifyOnFailure);
            this.GroupBox31.Controls.Add(this.CheckBoxEmailAlertsNotifyOnCompletion);
            this.GroupBox32.Controls.Add(this.panelCircleHolder1);
            this.GroupBox32.Controls.Add(this.ButtonEmailAlertsTest);
            this.GroupBox32.Controls.Add(this.TextBoxEmailAlertsPassword);
            this.GroupBox32.Controls.Add(this.label58);
            this.GroupBox32.Controls.Add(this.TextBoxEmailAlertsUserName);
            this.GroupBox32.Controls.Add(this.label55);
            this.GroupBox32.Controls.Add(this.CheckBoxEmailAlertsSsl);
            this.GroupBox32.Controls.Add(this.NumericUpDownEmailAlertsPort);
            this.GroupBox32.Controls.Add(this.label38);
            this.GroupBox32.Controls.Add(this.TextBoxEmailAlertsSmtp);
            this.GroupBox32.Controls.Add(this.label36);
            this.GroupBox32.Controls.Add(this.TextBoxEmailAlertsEmailTo);
            this.GroupBox32.Controls.Add(this.Label32);
            this.GroupBox32.Controls.Add(this.TextBoxEmailAlertsEmailFrom);
            this.GroupBox32.Controls.Add(this.Label22);
            this.panelCircleHolder1.Controls.Add(this.circle20x201);
            this.panelTabPageSettings10.Controls.Add(this.tabControlUserActivityLogging);
            this.panelTabPageSettings10.Controls.Add(this.LabelTabPageSettings10Separator);
            this.panelTabPageSettings10.Controls.Add(this.Label63);
            this.panelTabPageSettings10.Controls.Add(this.Label62);
            this.panelTabPageSettings10.Controls.Add(this.PictureBox2);
            this.tabControlUserActivityLogging.Controls.Add(this.tabPageUserActivity2);
            this.tabControlUserActivityLogging.Controls.Add(this.tabPageUserActivity1);
            this.tabPageUserActivity1.Controls.Add(this.listViewSettingsUserActivities);
            this.tabPageUserActivity2.Controls.Add(this.ListViewActivityLogResults);
            this.tabPageUserActivity2.Controls.Add(this.GroupBox33);
            this.GroupBox33.Controls.Add(this.buttonActivityLogResults);
            this.GroupBox33.Controls.Add(this.dateTimePickerActivityLogTo);
            this.GroupBox33.Controls.Add(this.Label64);
            this.GroupBox33.Controls.Add(this.dateTimePickerActivityLogFrom);
            this.GroupBox33.Controls.Add(this.comboBoxActivityLogDate);
            this.GroupBox33.Controls.Add(this.Label67);
            this.GroupBox33.Controls.Add(this.comboBoxActivityLogType);
            this.GroupBox33.Controls.Add(this.Label66);
            this.GroupBox33.Controls.Add(this.comboBoxActivityLogUsers);
            this.GroupBox33.Controls.Add(this.Label65);
            this.panelTabPageSettings12.Controls.Add(this.GroupBox38);
            this.panelTabPageSettings12.Controls.Add(this.GroupBox37);
            this.panelTabPageSettings12.Controls.Add(this.LabelTabPageSettings12Separator);
            this.panelTabPageSettings12.Controls.Add(this.Label71);
            this.panelTabPageSettings12.Controls.Add(this.Label70);
            this.panelTabPageSettings12.Controls.Add(this.PictureBox7);
            this.GroupBox37.Controls.Add(this.buttonBackupNow);
            this.GroupBox37.Controls.Add(this.textBoxBackupPasswordConfirm);
            this.GroupBox37.Controls.Add(this.Label74);
            this.GroupBox37.Controls.Add(this.textBoxBackupPassword);
            this.GroupBox37.Controls.Add(this.Label73);
            this.GroupBox37.Controls.Add(this.buttonBrowseBackupLocation);
            this.GroupBox37.Controls.Add(this.textBoxBackupLocation);
            this.GroupBox37.Controls.Add(this.Label72);
            this.GroupBox38.Controls.Add(this.buttonRecoverNow);
            this.GroupBox38.Controls.Add(this.textBoxRecoveryPassword);
            this.GroupBox38.Controls.Add(this.Label76);
            this.GroupBox38.Controls.Add(this.buttonBrowseRecoveryFile);
            this.GroupBox38.Controls.Add(this.textBoxRecoveryLocation);
            this.GroupBox38.Controls.Add(this.Label75);
            this.panelTabPageSettings13.Controls.Add(this.GroupBox41);
            this.panelTabPageSettings13.Controls.Add(this.GroupBox40);
            this.panelTabPageSettings13.Controls.Add(this.labelTabPageSettings13Separator);
            this.panelTabPageSettings13.Controls.Add(this.label86);
            this.panelTabPageSettings13.Controls.Add(this.label85);
            this.panelTabPageSettings13.Controls.Add(this.PictureBox21);
            this.GroupBox40.Controls.Add(this.panel6);
            this.GroupBox40.Controls.Add(this.ButtonSpamFilterSpamAssassinTest);
            this.GroupBox40.Controls.Add(this.NumericUpDownSpamFilterSpamAssassinPort);
            this.GroupBox40.Controls.Add(this.label88);
            this.GroupBox40.Controls.Add(this.TextBoxSpamFilterSpamAssassinHost);
            this.GroupBox40.Controls.Add(this.label87);
            this.GroupBox40.Controls.Add(this.CheckBoxSpamFilterSpamAssassin);
            this.panel6.Controls.Add(this.Circle20x202);
            this.GroupBox41.Controls.Add(this.ListViewSpamFilterDNSBL);
            this.GroupBox41.Controls.Add(this.CheckBoxSpamFilterDnsbl);
            this.panelTabPageSettings14.Controls.Add(this.GroupBox39);
            this.panelTabPageSettings14.Controls.Add(this.LabelTabPageSettings14Separator);
            this.panelTabPageSettings14.Controls.Add(this.Label78);
            this.panelTabPageSettings14.Controls.Add(this.Label77);
            this.panelTabPageSettings14.Controls.Add(this.PictureBox20);
            this.GroupBox39.Controls.Add(this.linkLabelConfigureWebAccess);
            this.GroupBox39.Controls.Add(this.LabelWebAccessUrl);
            this.GroupBox39.Controls.Add(this.label83);
            this.GroupBox39.Controls.Add(this.LabelPorts);
            this.GroupBox39.Controls.Add(this.Label82);
            this.GroupBox39.Controls.Add(this.LabelApplicationPool);
            this.GroupBox39.Controls.Add(this.Label81);
            this.GroupBox39.Controls.Add(this.LabelWebSite);
            this.GroupBox39.Controls.Add(this.Label80);
            this.GroupBox39.Controls.Add(this.LabelMachineName);
            this.GroupBox39.Controls.Add(this.Label79);
            this.tabPageSettings1.Controls.Add(this.panelTabPageSettings1);
            this.tabPageSettings2.Controls.Add(this.panelTabPageSettings2);
            this.tabPageSettings3.Controls.Add(this.panelTabPageSettings3);
            this.tabPageSettings4.Controls.Add(this.panelTabPageSettings4);
            this.tabPageSettings5.Controls.Add(this.panelTabPageSettings5);
            this.tabPageSettings6.Controls.Add(this.panelTabPageSettings6);
            this.tabPageSettings7.Controls.Add(this.panelTabPageSettings7);
            this.tabPageSettings8.Controls.Add(this.panelTabPageSettings8);
            this.tabPageSettings9.Controls.Add(this.panelTabPageSettings9);
            this.tabPageSettings10.Controls.Add(this.panelTabPageSettings10);
            this.tabPageSettings12.Controls.Add(this.panelTabPageSettings12);
            this.tabPageSettings13.Controls.Add(this.panelTabPageSettings13);
            this.tabPageSettings14.Controls.Add(this.panelTabPageSettings14);
            this.ListViewProfiles.Columns.Add(this.columnHeader1);
            this.ListViewProfiles.Columns.Add(this.columnHeader2);
            this.ListViewProfiles.Columns.Add(this.columnHeader3);
            this.ListViewProfiles.Columns.Add(this.columnHeader4);
            this.columnHeader1.Text = "Profile";
            this.columnHeader1.Width = 250;
            this.columnHeader2.Text = "Kind";
            this.columnHeader2.Width = 150;
            this.columnHeader3.Text = "Scheduled";
            this.columnHeader3.Width = 100;
            this.columnHeader4.Text = "Last run";
            this.columnHeader4.Width = 150;
            this.ListViewProfiles.View = global::System.Windows.Forms.View.Details;
            this.ListViewSettingsCertificates.Columns.Add(this.columnHeader5);
            this.ListViewSettingsCertificates.Columns.Add(this.columnHeader6);
            this.ListViewSettingsCertificates.Columns.Add(this.columnHeader7);
            this.ListViewSettingsCertificates.Columns.Add(this.columnHeader8);
            this.columnHeader5.Text = "Certificate";
            this.columnHeader5.Width = 250;
            this.columnHeader6.Text = "Format";
            this.columnHeader6.Width = 100;
            this.columnHeader7.Text = string.Empty;
            this.columnHeader8.Text = string.Empty;
            this.ListViewSettingsCertificates.View = global::System.Windows.Forms.View.Details;
            this.listViewHistoryResults.Columns.Add(this.columnHeader9);
            this.listViewHistoryResults.Columns.Add(this.columnHeader10);
            this.listViewHistoryResults.Columns.Add(this.columnHeader11);
            this.listViewHistoryResults.Columns.Add(this.columnHeader12);
            this.listViewHistoryResults.Columns.Add(this.columnHeader13);
            this.listViewHistoryResults.Columns.Add(this.columnHeader14);
            this.listViewHistoryResults.Columns.Add(this.columnHeader15);
            this.columnHeader9.Text = "Date";
            this.columnHeader9.Width = 140;
            this.columnHeader10.Text = "Action";
            this.columnHeader10.Width = 140;
            this.columnHeader11.Text = "Text";
            this.columnHeader11.Width = 350;
            this.columnHeader12.Text = string.Empty;
            this.columnHeader13.Text = string.Empty;
            this.columnHeader14.Text = string.Empty;
            this.columnHeader15.Text = string.Empty;
            this.listViewHistoryResults.View = global::System.Windows.Forms.View.Details;
            this.ListViewFileExceptions.Columns.Add(this.columnHeader16);
            this.ListViewFileExceptions.Columns.Add(this.columnHeader17);
            this.columnHeader16.Text = "Extension";
            this.columnHeader16.Width = 150;
            this.columnHeader17.Text = string.Empty;
            this.ListViewFileExceptions.View = global::System.Windows.Forms.View.Details;
            this.ListViewFileRestrictions.Columns.Add(this.columnHeader18);
            this.ListViewFileRestrictions.Columns.Add(this.columnHeader19);
            this.columnHeader18.Text = "Extension";
            this.columnHeader18.Width = 150;
            this.columnHeader19.Text = string.Empty;
            this.ListViewFileRestrictions.View = global::System.Windows.Forms.View.Details;
            this.listViewBlacklistCountries.Columns.Add(this.columnHeaderBlacklistCountries);
            this.columnHeaderBlacklistCountries.Text = "Country";
            this.columnHeaderBlacklistCountries.Width = 200;
            this.listViewBlacklistCountries.View = global::System.Windows.Forms.View.Details;
            this.ListViewSettingsUsers.Columns.Add(this.columnHeader20);
            this.ListViewSettingsUsers.Columns.Add(this.columnHeader21);
            this.ListViewSettingsUsers.Columns.Add(this.columnHeader22);
            this.columnHeader20.Text = "User";
            this.columnHeader20.Width = 200;
            this.columnHeader21.Text = "Enabled";
            this.columnHeader21.Width = 80;
            this.columnHeader22.Text = string.Empty;
            this.ListViewSettingsUsers.View = global::System.Windows.Forms.View.Details;
            this.listViewSettingsUserActivities.Columns.Add(this.columnHeader23);
            this.listViewSettingsUserActivities.Columns.Add(this.columnHeader24);
            this.columnHeader23.Text = "Activity";
            this.columnHeader23.Width = 200;
            this.columnHeader24.Text = string.Empty;
            this.listViewSettingsUserActivities.View = global::System.Windows.Forms.View.Details;
            this.ListViewActivityLogResults.Columns.Add(this.columnHeader25);
            this.ListViewActivityLogResults.Columns.Add(this.columnHeader26);
            this.ListViewActivityLogResults.Columns.Add(this.ColumnHeader27);
            this.columnHeader25.Text = "Date";
            this.columnHeader25.Width = 140;
            this.columnHeader26.Text = "Action";
            this.columnHeader26.Width = 140;
            this.ColumnHeader27.Text = "Text";
            this.ColumnHeader27.Width = 350;
            this.ListViewActivityLogResults.View = global::System.Windows.Forms.View.Details;
            this.ListViewTags.Columns.Add(this.ColumnHeaderTags);
            this.ColumnHeaderTags.Text = "Tag";
            this.ColumnHeaderTags.Width = 200;
            this.ListViewTags.View = global::System.Windows.Forms.View.Details;
            this.ListViewSpamFilterDNSBL.Columns.Add(this.ColumnHeader28);
            this.ListViewSpamFilterDNSBL.Columns.Add(this.ColumnHeader35);
            this.ColumnHeader28.Text = "Blocklist";
            this.ColumnHeader28.Width = 250;
            this.ColumnHeader35.Text = string.Empty;
            this.ColumnHeader35.Width = 250;
            this.ListViewSpamFilterDNSBL.View = global::System.Windows.Forms.View.Details;
            this.ListViewSpamFilterDNSBL.CheckBoxes = true;
            this.TreeViewArchive.ContextMenuStrip = this.contextMenuStripArchive;
            this.DataGridViewArchives.ContextMenuStrip = this.contextMenuStripArchives;
            this.ListViewProfiles.ContextMenuStrip = this.contextMenuStripProfiles;
            this.listViewHistoryResults.ContextMenuStrip = this.contextMenuStripHistory;
            this.ListViewSettingsCertificates.ContextMenuStrip = this.contextMenuStripSmime;
            this.ListViewFileExceptions.ContextMenuStrip = this.contextMenuStripFileExceptions;
            this.ListViewFileRestrictions.ContextMenuStrip = this.contextMenuStripFileRestrictions;
            this.listViewBlacklistCountries.ContextMenuStrip = this.contextMenuStripBlacklistCountries;
            this.ListViewSettingsUsers.ContextMenuStrip = this.contextMenuStripUsers;
            this.ListViewActivityLogResults.ContextMenuStrip = this.contextMenuStripActivityLogResults;
            this.ListViewSpamFilterDNSBL.ContextMenuStrip = this.contextMenuStripDnsbl;
            this.TrackBarRetentionPolicy.ContextMenuStrip = this.contextMenuStripRetentionPolicyLock;
            this.NotifyIconMinimizeToTray.ContextMenuStrip = this.contextMenuStripMinimizeToTray;
            this.TreeViewArchive.ImageList = this.imageListArchive;
            this.TabControl1.ImageList = this.imageListTabs;
            this.ListViewProfiles.SmallImageList = this.imageListProfiles;
            this.TreeViewSettings.ImageList = this.imageListSettings;
            this.ListViewFileExceptions.SmallImageList = this.imageListFileExceptions;
            this.listViewBlacklistCountries.SmallImageList = this.imageListCountryFlags;
            this.CheckBoxSearchFrom.CheckedChanged += new global::System.EventHandler(this.SaveSearchFromOption);
            this.CheckBoxSearchTo.CheckedChanged += new global::System.EventHandler(this.SaveSearchToOption);
            this.CheckBoxSearchReplyTo.CheckedChanged += new global::System.EventHandler(this.SaveSearchReplyToOption);
            this.CheckBoxSearchCc.CheckedChanged += new global::System.EventHandler(this.SaveSearchCcOption);
            this.CheckBoxSearchBcc.CheckedChanged += new global::System.EventHandler(this.SaveSearchBccOption);
            this.TextBoxSearchSize.TextChanged += new global::System.EventHandler(this.ApplySearchSizeFilter);
            this.TextBoxSearchSize.TextChanged += new global::System.EventHandler(this.SaveSearchSize);
            this.TextBoxSearchMaxSize.TextChanged += new global::System.EventHandler(this.ApplySearchMaxSizeFilter);
            this.TextBoxSearchMaxSize.TextChanged += new global::System.EventHandler(this.SaveSearchMaxSize);
            this.CheckBoxSearchSubject.CheckedChanged += new global::System.EventHandler(this.SearchSubjectChanged);
            this.CheckBoxSearchBody.CheckedChanged += new global::System.EventHandler(this.SearchBodyChanged);
            this.CheckBoxSearchHeaders.CheckedChanged += new global::System.EventHandler(this.SearchHeadersChanged);
            this.CheckBoxAttachmentFileNames.CheckedChanged += new global::System.EventHandler(this.SearchAttachmentFileNamesChanged);
            this.TextBoxSearchString.TextChanged += new global::System.EventHandler(this.CloseClick);
            this.Activated += new global::System.EventHandler(this.ValidateForm);
            this.windowsLiveMailToolStripMenuItem.Click += new global::System.EventHandler(this.CreateLiveMailProfile);
            this.mozillaThunderbidToolStripMenuItem.Click += new global::System.EventHandler(this.CreateMozillaProfile);
            this.PictureBoxFileMenu.Click += new global::System.EventHandler(this.NavigateToMainMenu);
            this.aboutToolStripMenuItem.Click += new global::System.EventHandler(this.OnAboutMenuClick);
            this.softwareUpdatesToolStripMenuItem.Click += new global::System.EventHandler(this.OnAboutButtonClick);
            this.linkLabelHomeSoftwareUpdates.LinkClicked += new global::System.Windows.Forms.LinkLabelLinkClickedEventHandler(this.OnAboutButtonClick);
            this.shareYourIdeasToolStripMenuItem.Click += new global::System.EventHandler(this.OnIdeasClick);
            this.reportABugToolStripMenuItem.Click += new global::System.EventHandler(this.OnBugReportClick);
            this.zebNetsWebsiteToolStripMenuItem.Click += new global::System.EventHandler(this.OnWebsiteClick);
            this.endToolStripMenuItem.Click += new global::System.EventHandler(this.OnEndScheduledTaskClick);
            this.enableToolStripMenuItem.Click += new global::System.EventHandler(this.OnEnableScheduledTaskClick);
            this.disableToolStripMenuItem.Click += new global::System.EventHandler(this.OnDisableScheduledTaskClick);
            this.editToolStripMenuItem.Click += new global::System.EventHandler(this.OnNewProfileClick);
            this.deleteToolStripMenuItem1.Click += new global::System.EventHandler(this.OnDeleteProfilesClick);
            this.DataGridViewArchives.SelectionChanged += new global::System.EventHandler(this.RefreshEmailCount);
            this.DataGridViewArchives.SelectionChanged += new global::System.EventHandler(this.ShowSelectedMessage);
            this.DataGridViewArchives.SelectionMode = global::System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect;
            this.DataGridViewArchives.ReadOnly = true;
            this.DataGridViewArchives.AllowUserToAddRows = false;
            this.TreeViewArchive.AfterSelect += new global::System.Windows.Forms.TreeViewEventHandler(this.TreeViewArchive_AfterSelect);
            this.TreeViewArchive.ShowNodeToolTips = true;
            this.ButtonSearch.Click += new global::System.EventHandler(this.ButtonSearch_Click);
            this.buttonSearchSelectFolder.Click += new global::System.EventHandler(this.ButtonSearchSelectFolder_Click);
            this.buttonHistoryResults.Click += new global::System.EventHandler(this.ButtonHistoryResults_Click);
            this.buttonActivityLogResults.Click += new global::System.EventHandler(this.ButtonActivityLogResults_Click);
            this.OpenFileDialogSmimeCertificate.FileOk += new global::System.ComponentModel.CancelEventHandler(this.OpenFileDialogSmimeCertificate_FileOk);
            this.SaveFileDialogSmimeCertificate.FileOk += new global::System.ComponentModel.CancelEventHandler(this.SaveFileDialogSmimeCertificate_FileOk);
            this.ListViewSpamFilterDNSBL.ItemChecked += new global::System.Windows.Forms.ItemCheckedEventHandler(this.ListViewSpamFilterDNSBL_ItemChecked);
            this.buttonProfilesServers.Click += new global::System.EventHandler(this.ShowProfileKinds);
            this.buttonProfilesClients.Click += new global::System.EventHandler(this.ShowProfileKinds);
            this.buttonProfilesFiles.Click += new global::System.EventHandler(this.ShowProfileKinds);
            this.imapMailboxToolStripMenuItem.Click += new global::System.EventHandler(this.NewImapProfile);
            this.gmailToolStripMenuItem.Click += new global::System.EventHandler(this.NewImapProfile);
            this.googleAppsToolStripMenuItem.Click += new global::System.EventHandler(this.NewImapProfile);
            this.pop3MailboxToolStripMenuItem.Click += new global::System.EventHandler(this.NewPop3Profile);
            this.microsoftExchangeToolStripMenuItem.Click += new global::System.EventHandler(this.NewExchangeProfile);
            this.microsoftOutlookToolStripMenuItem.Click += new global::System.EventHandler(this.NewOutlookProfile);
            this.microsoftOutlookExpressToolStripMenuItem.Click += new global::System.EventHandler(this.NewOutlookExpressProfile);
            this.windowsMailToolStripMenuItem.Click += new global::System.EventHandler(this.NewWindowsMailProfile);
            this.radioButtonMinimizeToTrayNever.CheckedChanged += new global::System.EventHandler(this.SaveTrayMode);
            this.RadioButtonMinimizeToTrayInsteadOfClosing.CheckedChanged += new global::System.EventHandler(this.SaveTrayMode);
            this.radioButtonMinimizeToTrayWhenMinimizing.CheckedChanged += new global::System.EventHandler(this.SaveTrayMode);
            this.SaveFileDialogExportProfile.FileOk += new global::System.ComponentModel.CancelEventHandler(this.SaveFileDialogExportProfile_FileOk);
            this.OpenFileDialogImportProfile.FileOk += new global::System.ComponentModel.CancelEventHandler(this.OpenFileDialogImportProfile_FileOk);
            this.createShortcutToolStripMenuItem.Click += new global::System.EventHandler(this.CreateProfileShortcuts);
            this.addTriggerToolStripMenuItem.Click += new global::System.EventHandler(this.OpenScheduleSettings);
            this.removeTriggerToolStripMenuItem.Click += new global::System.EventHandler(this.RemoveProfileSchedule);
            this.TimerProcess1.Tick += new global::System.EventHandler(this.StopProcessTimer);
            this.DateTimePickerHistoryFrom.ValueChanged += new global::System.EventHandler(this.HistoryFromDateChanged);
            this.DateTimePickerHistoryTo.ValueChanged += new global::System.EventHandler(this.HistoryToDateChanged);
            this.ComboBoxHistoryActions.SelectedIndexChanged += new global::System.EventHandler(this.HistoryActionFilterChanged);
            this.radioButtonExpandTree1.CheckedChanged += new global::System.EventHandler(this.SaveMailDisplayOptions);
            this.radioButtonExpandTree2.CheckedChanged += new global::System.EventHandler(this.SaveMailDisplayOptions);
            this.radioButtonExpandTree3.CheckedChanged += new global::System.EventHandler(this.SaveMailDisplayOptions);
            this.TrackBarRetentionPolicy.ValueChanged += new global::System.EventHandler(this.SaveRetentionPolicy);
            this.deleteHistoryEntryToolStripMenuItem.Click += new global::System.EventHandler(this.DeleteHistoryEntries);
            this.RadioButtonViewVertical.CheckedChanged += new global::System.EventHandler(this.ViewVerticalChanged);
            this.RadioButtonViewHorizontal.CheckedChanged += new global::System.EventHandler(this.ViewHorizontalChanged);
            this.ComboBoxFontName.SelectedIndexChanged += new global::System.EventHandler(this.FontNameChanged);
            this.ComboBoxFontSize.SelectedIndexChanged += new global::System.EventHandler(this.FontSizeChanged);
            this.ComboBoxFontStyle.SelectedIndexChanged += new global::System.EventHandler(this.FontStyleChanged);
            this.ListViewTags.SelectedIndexChanged += new global::System.EventHandler(this.TagSelectionChanged);
            this.buttonTagsAdd.Click += new global::System.EventHandler(this.AddTag);
            this.ButtonTagsEdit.Click += new global::System.EventHandler(this.EditTag);
            this.ButtonTagsDelete.Click += new global::System.EventHandler(this.DeleteSelectedTags);
            this.CheckBoxBlockRemoteContent.CheckedChanged += new global::System.EventHandler(this.BlockRemoteContentChanged);
            this.CheckBoxRemoteContentExceptions.CheckedChanged += new global::System.EventHandler(this.SaveRemoteContentExceptionsFlag);
            this.TextBoxRemoteContentExceptions.Leave += new global::System.EventHandler(this.SaveRemoteContentExceptionList);
            this.CheckBoxRemoteContentRestrictions.CheckedChanged += new global::System.EventHandler(this.SaveRemoteContentRestrictionsFlag);
            this.TextBoxRemoteContentRestrictions.Leave += new global::System.EventHandler(this.SaveRemoteContentRestrictionList);
            this.CheckBoxAskToVisitUrl.CheckedChanged += new global::System.EventHandler(this.SaveAskToVisitUrlFlag);
            this.CheckBoxUrlExceptions.CheckedChanged += new global::System.EventHandler(this.SaveUrlExceptionsFlag);
            this.TextBoxUrlExceptions.Leave += new global::System.EventHandler(this.SaveUrlExceptionList);
            this.CheckBoxUrlRestrictions.CheckedChanged += new global::System.EventHandler(this.SaveUrlRestrictionsFlag);
            this.TextBoxUrlRestrictions.Leave += new global::System.EventHandler(this.SaveUrlRestrictionList);
            this.CheckBoxAskToOpenAttachment.CheckedChanged += new global::System.EventHandler(this.SaveAskToOpenAttachmentFlag);
            this.CheckBoxFileExceptions.CheckedChanged += new global::System.EventHandler(this.SaveFileExceptionsFlag);
            this.CheckBoxFileRestrictions.CheckedChanged += new global::System.EventHandler(this.SaveFileRestrictionsFlag);
            this.addToolStripMenuItem.Click += new global::System.EventHandler(this.AddFileExtensionSetting);
            this.removeToolStripMenuItem1.Click += new global::System.EventHandler(this.DeleteFileExceptions);
            this.addToolStripMenuItem1.Click += new global::System.EventHandler(this.AddFileRestrictionExtension);
            this.removeToolStripMenuItem2.Click += new global::System.EventHandler(this.DeleteFileRestrictions);
            this.RadioButtonCertStore1.CheckedChanged += new global::System.EventHandler(this.ApplyCertStore1Selection);
            this.RadioButtonCertStore2.CheckedChanged += new global::System.EventHandler(this.ApplyCertStore2Selection);
            this.importToolStripMenuItem.Click += new global::System.EventHandler(this.BrowseSmimeCertificate);
            this.exportToolStripMenuItem.Click += new global::System.EventHandler(this.SaveSmimeCertificate);
            this.deleteToolStripMenuItem4.Click += new global::System.EventHandler(this.DeleteSelectedSpamDnsbls);
            this.addUserToolStripMenuItem.Click += new global::System.EventHandler(this.ShowAddOrEditUserDialog);
            this.editUserToolStripMenuItem.Click += new global::System.EventHandler(this.EditSelectedUser);
            this.TextBoxEmailAlertsEmailFrom.TextChanged += new global::System.EventHandler(this.ApplyEmailAlertsStateAndRefresh);
            this.TextBoxEmailAlertsEmailTo.TextChanged += new global::System.EventHandler(this.ApplyEmailAlertsStateWithRefresh);
            this.TextBoxEmailAlertsSmtp.TextChanged += new global::System.EventHandler(this.ApplyEmailAlertsStateRefreshed);
            this.NumericUpDownEmailAlertsPort.ValueChanged += new global::System.EventHandler(this.ApplyEmailAlertsState);
            this.TextBoxEmailAlertsUserName.TextChanged += new global::System.EventHandler(this.ApplyEmailAlertsStateQuiet);
            this.TextBoxEmailAlertsPassword.TextChanged += new global::System.EventHandler(this.ApplyEmailAlertsStateSilently);
            this.TextBoxEmailAlertsEmailFrom.Leave += new global::System.EventHandler(this.UpdateEmailAlertsGroupEnabled);
            this.TextBoxEmailAlertsEmailTo.Leave += new global::System.EventHandler(this.UpdateEmailAlertsGroupEnabledQuiet);
            this.TextBoxEmailAlertsSmtp.Leave += new global::System.EventHandler(this.UpdateEmailAlertsGroupAndRefresh);
            this.NumericUpDownEmailAlertsTimeout.ValueChanged += new global::System.EventHandler(this.UpdateEmailAlertsGroupAndRefreshQuiet);
            this.NumericUpDownEmailAlertsPort.ValueChanged += new global::System.EventHandler(this.UpdateEmailAlertsGroupAndRefresh);
            this.TextBoxEmailAlertsUserName.TextChanged += new global::System.EventHandler(this.UpdateEmailAlertsGroupAndRefresh);
            this.TextBoxEmailAlertsPassword.TextChanged += new global::System.EventHandler(this.UpdateEmailAlertsGroupAndRefresh);
            this.NumericUpDownEmailAlertsTimeout.ValueChanged += new global::System.EventHandler(this.UpdateEmailAlertsGroupAndRefresh);
            this.ButtonSpamFilterSpamAssassinTest.Click += new global::System.EventHandler(this.ButtonSpamFilterSpamAssassinTest_Click);
            this.BackgroundWorkerSpamAssassinTest.DoWork += new global::System.ComponentModel.DoWorkEventHandler(this.BackgroundWorkerSpamAssassinTest_DoWork);
            this.BackgroundWorkerSpamAssassinTest.RunWorkerCompleted += new global::System.ComponentModel.RunWorkerCompletedEventHandler(this.BackgroundWorkerSpamAssassinTest_RunWorkerCompleted);
            this.linkLabelHomeArchive.LinkClicked += new global::System.Windows.Forms.LinkLabelLinkClickedEventHandler(this.PictureBoxHomeArchive_Click);
            this.linkLabelHomeSearch.LinkClicked += new global::System.Windows.Forms.LinkLabelLinkClickedEventHandler(this.OnHomeSearchClick);
            this.linkLabelHomeProfiles.LinkClicked += new global::System.Windows.Forms.LinkLabelLinkClickedEventHandler(this.OnHomeProfilesClick);
            this.linkLabelHomeHistory.LinkClicked += new global::System.Windows.Forms.LinkLabelLinkClickedEventHandler(this.OnHomeHistoryClick);
            this.linkLabelHomeSettings.LinkClicked += new global::System.Windows.Forms.LinkLabelLinkClickedEventHandler(this.OnHomeSettingsClick);
            this.pictureBoxHelpMenu.Click += new global::System.EventHandler(this.ShowHelpMenu);
            this.productRegistrationToolStripMenuItem.Click += new global::System.EventHandler(this.ShowRegistration);
            this.enterLicenseKeyToolStripMenuItem.Click += new global::System.EventHandler(this.ShowRegistration);
            this.Text = global::System.Windows.Forms.Application.ProductName;
            this.ClientSize = new global::System.Drawing.Size(1024, 700);
            this.ResumeLayout(false);
        }
    }
}
