/*
 * Holds the controls and working state of a dialog that edits one profile's deletion and archiving
 * settings: a message folder with an option to include subfolders, a profile name, a choice of
 * when to delete (never, after archiving, a span after archiving, or older than a span), static or
 * dynamic archiving, age and blacklist or spam filters, and a user list. The constructor hooks the
 * form's Load and FormClosed handlers, creates an INI-file helper from the separator held in
 * shared global state, and then builds the controls. Next to the controls sit flags and counters
 * for a background run that reports progress, a flag and collection for the user list, and a text
 * resolver shared by every instance.
 */
using System;
using System.ComponentModel;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using Microsoft.VisualBasic.CompilerServices;

namespace App.Dialogs
{
    [DesignerGenerated()]
    internal partial class DeletionSettingsForm : Form
    {
        /// <summary>
        /// Has no initializer, so it is null until something assigns it; components placed in it
        /// are meant to be disposed together with the form.
        /// </summary>
        private IContainer components;
        /// <summary>
        /// The attribute names the property through which this field is reached; a rename of either
        /// the field or the property has to keep the two names in step, or anything that looks the
        /// field up by that property name loses it.
        /// </summary>
        [AccessedThroughProperty("Button1")]
        private Button _Button1;
        [AccessedThroughProperty("TabControl1")]
        private TabControl _TabControl1;
        [AccessedThroughProperty("TabPage1")]
        private TabPage _TabPage1;
        [AccessedThroughProperty("TextBoxMsgFolder")]
        private TextBox _TextBoxMsgFolder;
        [AccessedThroughProperty("Label4")]
        private Label _Label4;
        [AccessedThroughProperty("TabPage3")]
        private TabPage _TabPage3;
        /// <summary>
        /// This combo box, the numeric box below and the radio button after it work as a group: the
        /// number gives a count and the combo box the unit that goes with it, and the pair only
        /// matters when its radio button is the selected deletion choice.
        /// </summary>
        [AccessedThroughProperty("ComboBoxDeleteMessageOlderInterval")]
        private ComboBox _ComboBoxDeleteMessageOlderInterval;
        [AccessedThroughProperty("NumericUpDownDeleteMessageOlderValue")]
        private NumericUpDown _NumericUpDownDeleteMessageOlderValue;
        [AccessedThroughProperty("RadioButtonDeleteMessageOlderThan")]
        private RadioButton _RadioButtonDeleteMessageOlderThan;
        [AccessedThroughProperty("Label1")]
        private Label _Label1;
        /// <summary>
        /// The same count-and-unit pairing as the group above, tied here to the option that deletes
        /// a span of time after archiving.
        /// </summary>
        [AccessedThroughProperty("ComboBoxDeleteSpecificAfterArchivingInterval")]
        private ComboBox _ComboBoxDeleteSpecificAfterArchivingInterval;
        [AccessedThroughProperty("NumericUpDownDeleteSpecificAfterArchivingValue")]
        private NumericUpDown _NumericUpDownDeleteSpecificAfterArchivingValue;
        [AccessedThroughProperty("RadioButtonDeleteSpecificAfterArchiving")]
        private RadioButton _RadioButtonDeleteSpecificAfterArchiving;
        [AccessedThroughProperty("RadioButtonDeleteAfterArchiving")]
        private RadioButton _RadioButtonDeleteAfterArchiving;
        [AccessedThroughProperty("RadioButtonDeleteNever")]
        private RadioButton _RadioButtonDeleteNever;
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
        /// BackgroundWorker raises DoWork on a thread-pool thread, while ProgressChanged and
        /// RunWorkerCompleted are raised on the thread that started it when that thread has a
        /// Windows Forms synchronization context, so only those two handlers may touch controls
        /// directly.
        /// </summary>
        [AccessedThroughProperty("BackgroundWorker1")]
        private BackgroundWorker _BackgroundWorker1;
        [AccessedThroughProperty("Circle_20x202")]
        private MetroCircle.Circle_20x20 _Circle_20x202;
        [AccessedThroughProperty("TabPage2")]
        private TabPage _TabPage2;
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
        [AccessedThroughProperty("Label31")]
        private Label _Label31;
        [AccessedThroughProperty("Label35")]
        private Label _Label35;
        [AccessedThroughProperty("Label36")]
        private Label _Label36;
        [AccessedThroughProperty("Label39")]
        private Label _Label39;
        [AccessedThroughProperty("Label38")]
        private Label _Label38;
        [AccessedThroughProperty("Label37")]
        private Label _Label37;
        [AccessedThroughProperty("Label40")]
        private Label _Label40;
        [AccessedThroughProperty("ButtonBrowseMsgFolder")]
        private Button _ButtonBrowseMsgFolder;
        [AccessedThroughProperty("Label5")]
        private Label _Label5;
        [AccessedThroughProperty("TextBoxProfileName")]
        private TextBox _TextBoxProfileName;
        [AccessedThroughProperty("CheckBoxIncludeSubfolders")]
        private CheckBox _CheckBoxIncludeSubfolders;
        [AccessedThroughProperty("FolderBrowserDialog2")]
        private FolderBrowserDialog _FolderBrowserDialog2;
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
        [AccessedThroughProperty("Label3")]
        private Label _Label3;
        [AccessedThroughProperty("CheckBoxAllowDuplicates")]
        private CheckBox _CheckBoxAllowDuplicates;

        /// <summary>
        /// Assigned in the constructor before the controls are built, so it is already set by the
        /// time any Load handler can run.
        /// </summary>
        norroRo.Class.IniFile iniFile;
        /// <summary>
        /// Internal rather than private, so other types in the same assembly can read or set the
        /// subfolder choice and the message folder path directly.
        /// </summary>
        internal bool useSubfolders;
        internal string msgFolderPath;

        /// <summary>
        /// No initializer, so it is null until assigned; code that builds an INI key from it has to
        /// run after it is set.
        /// </summary>
        string profileSection;
        string statusText;
        /// <summary>
        /// All four flags start false on every new instance of the dialog.
        /// </summary>
        bool isLoading = false;
        bool hasChanges = false;
        bool isCancelled = false;
        bool isRunning = false;
        /// <summary>
        /// Each counter starts at zero when the dialog is created.
        /// </summary>
        int processedCount = 0;
        /// <summary>
        /// Byte totals are long rather than int: int stops at 2,147,483,647, so a total of
        /// 3,000,000,000 bytes (about 3 GB) would overflow an int but fits easily in a long.
        /// </summary>
        long totalBytes = 0L;
        long processedBytes = 0L;
        int messageCount = 0;
        int folderCount = 0;
        int errorCount = 0;
        int deletedCount = 0;
        int skippedCount = 0;
        int duplicateCount = 0;

        /// <summary>
        /// usersLoaded starts false and userItems has no initializer, so the collection is null
        /// until it is assigned.
        /// </summary>
        bool usersLoaded = false;
        ListView.ListViewItemCollection userItems;

        /// <summary>
        /// Static, so a single resolver is shared by every instance of this dialog and keeps its
        /// value from one opening to the next.
        /// </summary>
        [NonSerialized]
        internal static Dialogs2.StringResolver textLookup;

        /// <summary>
        /// Subscribes the two lifetime handlers, creates the INI helper and then builds the
        /// controls.
        /// </summary>
        public DeletionSettingsForm()
        {
            // Load is raised only when the form is first shown, so attaching the handler here,
            // before the controls exist, does not make it run early.
            Load += new EventHandler(DeletionSettingsForm_Load);
            FormClosed += new FormClosedEventHandler(DeletionSettingsForm_FormClosed);
            // The separator is read once, at construction, and handed to this instance's own
            // helper.
            iniFile = new norroRo.Class.IniFile(Dialogs3.GlobalState.Separator);
            InitializeComponent();
        }
    }
}
