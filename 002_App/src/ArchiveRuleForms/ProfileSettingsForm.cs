/*
 * Holds the controls and working state of a dialog that edits an account profile's archiving
 * rules: which folders to take (all or specific, with included and excluded lists), static or
 * dynamic archiving, an age cut-off by date or by range, exclusions for blacklisted, spam and read
 * items, a profile picker and name, duplicate handling and a user list. The constructor hooks
 * FormClosed and Load, creates an INI-file helper from the shared separator and then builds the
 * controls. The other fields carry the chosen profile and its position, the source, target and
 * archive folders, and flags and counters for a background run that reports progress.
 */
using System;
using System.ComponentModel;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using Microsoft.VisualBasic.CompilerServices;

namespace ArchiveRuleForms
{
    [DesignerGenerated()]
    internal partial class ProfileSettingsForm : Form
    {
        /// <summary>
        /// Stays null until it is assigned; it holds components that are disposed along with the
        /// form.
        /// </summary>
        private IContainer components;
        /// <summary>
        /// The attribute records the property name used to reach this field, so the field and that
        /// property must be renamed together.
        /// </summary>
        [AccessedThroughProperty("Button1")]
        private Button _Button1;
        [AccessedThroughProperty("TabControl1")]
        private TabControl _TabControl1;
        [AccessedThroughProperty("TabPage1")]
        private TabPage _TabPage1;
        [AccessedThroughProperty("TabPage2")]
        private TabPage _TabPage2;
        [AccessedThroughProperty("Label4")]
        private Label _Label4;
        [AccessedThroughProperty("RadioButtonSpecificFolders")]
        private RadioButton _RadioButtonSpecificFolders;
        [AccessedThroughProperty("RadioButtonAllFolders")]
        private RadioButton _RadioButtonAllFolders;
        [AccessedThroughProperty("TextBoxExcludedFolders")]
        private TextBox _TextBoxExcludedFolders;
        [AccessedThroughProperty("TextBoxIncludedFolders")]
        private TextBox _TextBoxIncludedFolders;
        [AccessedThroughProperty("TabPage4")]
        private TabPage _TabPage4;
        [AccessedThroughProperty("RadioButtonStaticArchiving")]
        private RadioButton _RadioButtonStaticArchiving;
        [AccessedThroughProperty("RadioButtonDynamicArchiving")]
        private RadioButton _RadioButtonDynamicArchiving;
        [AccessedThroughProperty("Label25")]
        private Label _Label25;
        [AccessedThroughProperty("Label32")]
        private Label _Label32;
        [AccessedThroughProperty("Label33")]
        private Label _Label33;
        [AccessedThroughProperty("Label18")]
        private Label _Label18;
        [AccessedThroughProperty("PictureBox1")]
        private PictureBox _PictureBox1;
        [AccessedThroughProperty("LabelHeader")]
        private Label _LabelHeader;
        [AccessedThroughProperty("Label20")]
        private Label _Label20;
        [AccessedThroughProperty("Label21")]
        private Label _Label21;
        [AccessedThroughProperty("Button2")]
        private Button _Button2;
        [AccessedThroughProperty("Timer1")]
        private Timer _Timer1;
        /// <summary>
        /// DoWork runs on a thread-pool thread, so controls may only be updated from
        /// ProgressChanged or RunWorkerCompleted, which come back on the starting thread when that
        /// thread has a Windows Forms synchronization context.
        /// </summary>
        [AccessedThroughProperty("BackgroundWorker1")]
        private BackgroundWorker _BackgroundWorker1;
        [AccessedThroughProperty("Circle_20x202")]
        private MetroCircle.Circle_20x20 _Circle_20x202;
        [AccessedThroughProperty("Label23")]
        private Label _Label23;
        [AccessedThroughProperty("Label26")]
        private Label _Label26;
        [AccessedThroughProperty("Label24")]
        private Label _Label24;
        [AccessedThroughProperty("Label28")]
        private Label _Label28;
        [AccessedThroughProperty("Label27")]
        private Label _Label27;
        [AccessedThroughProperty("LinkLabelAddIncluded")]
        private LinkLabel _LinkLabelAddIncluded;
        [AccessedThroughProperty("TabPage3")]
        private TabPage _TabPage3;
        [AccessedThroughProperty("Label29")]
        private Label _Label29;
        [AccessedThroughProperty("Label30")]
        private Label _Label30;
        [AccessedThroughProperty("CheckBoxExcludeBlacklist")]
        private CheckBox _CheckBoxExcludeBlacklist;
        [AccessedThroughProperty("CheckBoxExcludeSpam")]
        private CheckBox _CheckBoxExcludeSpam;
        [AccessedThroughProperty("ComboBoxRangeUnit")]
        private ComboBox _ComboBoxRangeUnit;
        [AccessedThroughProperty("NumericUpDownRangeInterval")]
        private NumericUpDown _NumericUpDownRangeInterval;
        /// <summary>
        /// The date picker and the time picker below it hold separate parts of one cut-off moment;
        /// the pair only counts when the date option is chosen instead of the range option.
        /// </summary>
        [AccessedThroughProperty("DateTimePickerDate")]
        private DateTimePicker _DateTimePickerDate;
        [AccessedThroughProperty("DateTimePickerTime")]
        private DateTimePicker _DateTimePickerTime;
        [AccessedThroughProperty("RadioButtonArchiveOnlyOlderRange")]
        private RadioButton _RadioButtonArchiveOnlyOlderRange;
        [AccessedThroughProperty("RadioButtonArchiveOnlyOlderDate")]
        private RadioButton _RadioButtonArchiveOnlyOlderDate;
        [AccessedThroughProperty("CheckBoxArchiveOnlyOlder")]
        private CheckBox _CheckBoxArchiveOnlyOlder;
        [AccessedThroughProperty("CheckBoxExcludeRead")]
        private CheckBox _CheckBoxExcludeRead;
        [AccessedThroughProperty("Label34")]
        private Label _Label34;
        [AccessedThroughProperty("Label31")]
        private Label _Label31;
        [AccessedThroughProperty("Label35")]
        private Label _Label35;
        [AccessedThroughProperty("ComboBoxProfile")]
        private ComboBox _ComboBoxProfile;
        [AccessedThroughProperty("Label5")]
        private Label _Label5;
        [AccessedThroughProperty("TextBoxProfileName")]
        private TextBox _TextBoxProfileName;
        [AccessedThroughProperty("TabPage5")]
        private TabPage _TabPage5;
        [AccessedThroughProperty("ListViewUsers")]
        private ListView _ListViewUsers;
        [AccessedThroughProperty("ColumnHeader1")]
        private ColumnHeader _ColumnHeader1;
        [AccessedThroughProperty("ColumnHeader2")]
        private ColumnHeader _ColumnHeader2;
        [AccessedThroughProperty("ColumnHeader3")]
        private ColumnHeader _ColumnHeader3;
        [AccessedThroughProperty("Label2")]
        private Label _Label2;
        [AccessedThroughProperty("TableLayoutPanel1")]
        private TableLayoutPanel _TableLayoutPanel1;
        [AccessedThroughProperty("Panel1")]
        private Panel _Panel1;
        [AccessedThroughProperty("Panel2")]
        private Panel _Panel2;
        [AccessedThroughProperty("CheckBoxAllowDuplicates")]
        private CheckBox _CheckBoxAllowDuplicates;
        [AccessedThroughProperty("Label1")]
        private Label _Label1;

        /// <summary>
        /// Created in the constructor before InitializeComponent, so it is already set when the
        /// Load handler runs.
        /// </summary>
        norroRo.Class.IniFile iniFile;
        string profileSection;
        /// <summary>
        /// Internal, so other types in the assembly can set or read these folder and start-up
        /// choices without going through the controls.
        /// </summary>
        internal bool scanSubfolders;
        internal string sourceFolder;
        internal string targetFolder;
        internal bool archiveOnStart;
        internal string archiveFolder;

        /// <summary>
        /// No initializer, so the profile reference is null until one is assigned.
        /// </summary>
        App.Models.AccountProfile profile;
        string selectedProfileName;
        /// <summary>
        /// An int field defaults to 0, which is also the first valid index in a list, so a value of
        /// 0 cannot by itself mean that no profile has been chosen.
        /// </summary>
        int profileIndex;
        string paddingText;
        string statusText;
        /// <summary>
        /// These three flags have no initializer and so default to false, the same starting value
        /// as the explicitly set isRunning below.
        /// </summary>
        bool isLoading;
        bool hasChanges;
        bool isCancelled;
        bool isRunning = false;
        int processedCount = 0;
        /// <summary>
        /// Kept as long because a byte total over 2,147,483,647, for example 5,000,000,000 bytes,
        /// would overflow an int.
        /// </summary>
        long totalBytes = 0L;
        long processedBytes = 0L;
        int messageCount = 0;
        int folderCount = 0;
        int errorCount = 0;

        /// <summary>
        /// usersLoaded starts false and userItems stays null until it is assigned.
        /// </summary>
        bool usersLoaded = false;
        ListView.ListViewItemCollection userItems;

        /// <summary>
        /// Static, so one resolver serves every instance of this dialog.
        /// </summary>
        [NonSerialized]
        internal static Dialogs2.StringResolver textLookup;

        public ProfileSettingsForm()
        {
            // Both handlers are attached before the controls are built; that order is harmless
            // because neither event is raised until the form is shown or closed.
            FormClosed += new FormClosedEventHandler(ProfileSettingsForm_FormClosed);
            Load += new EventHandler(ProfileSettingsForm_Load);
            // The shared separator is read once here and passed to this instance's own INI helper.
            iniFile = new norroRo.Class.IniFile(Dialogs3.GlobalState.Separator);
            InitializeComponent();
        }
    }
}
