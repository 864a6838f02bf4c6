/*
 * Holds the state of a Windows Forms dialog for account settings. It has a field for each designer
 * control: tabs, text boxes for account email, host and password, radio buttons with number and
 * unit inputs for deletion and archiving rules, a users list view, a timer and two background
 * workers. Other fields hold connection values, test inputs, progress counters and busy flags. The
 * static constructor registers the type once. The instance constructor hooks the Load and
 * FormClosed handlers, creates the INI reader and only then builds the controls through
 * InitializeComponent.
 */
namespace App.AccountSettings
{
    [global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
    internal partial class AccountSettingsForm : global::System.Windows.Forms.Form
    {
        /// <summary>
        /// Designer container for non-visual components; in the usual WinForms pattern, components
        /// added here are disposed when the container is disposed.
        /// </summary>
        private global::System.ComponentModel.IContainer components;

        /// <summary>
        /// The attribute records that this field is reached through a property named Button1 rather
        /// than directly; every control field in the class is declared the same way and pairs with
        /// a property of the name given in its attribute.
        /// </summary>
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("Button1")]
        private global::System.Windows.Forms.Button _Button1;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("TabControl1")]
        private global::System.Windows.Forms.TabControl _TabControl1;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("TabPage1")]
        private global::System.Windows.Forms.TabPage _TabPage1;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("TabPage2")]
        private global::System.Windows.Forms.TabPage _TabPage2;

        /// <summary>
        /// Holds the password as plain text in the control's Text.
        /// </summary>
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("TextBoxAccountPassword")]
        private global::System.Windows.Forms.TextBox _TextBoxAccountPassword;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("Label8")]
        private global::System.Windows.Forms.Label _Label8;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("Label7")]
        private global::System.Windows.Forms.Label _Label7;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("TextBoxAccountHost")]
        private global::System.Windows.Forms.TextBox _TextBoxAccountHost;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("Label5")]
        private global::System.Windows.Forms.Label _Label5;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("TextBoxAccountEmail")]
        private global::System.Windows.Forms.TextBox _TextBoxAccountEmail;

        /// <summary>
        /// Button whose name ties it to the test* fields declared further down.
        /// </summary>
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("ButtonConnectionTest")]
        private global::System.Windows.Forms.Button _ButtonConnectionTest;

        /// <summary>
        /// With RadioButtonAllFolders, selects the folder scope; the included and excluded folder
        /// text boxes below hold the folder lists.
        /// </summary>
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("RadioButtonSpecificFolders")]
        private global::System.Windows.Forms.RadioButton _RadioButtonSpecificFolders;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("RadioButtonAllFolders")]
        private global::System.Windows.Forms.RadioButton _RadioButtonAllFolders;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("TextBoxExcludedFolders")]
        private global::System.Windows.Forms.TextBox _TextBoxExcludedFolders;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("TextBoxIncludedFolders")]
        private global::System.Windows.Forms.TextBox _TextBoxIncludedFolders;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("TabPage3")]
        private global::System.Windows.Forms.TabPage _TabPage3;

        /// <summary>
        /// Unit selector for the "older than" delete rule, read together with
        /// NumericUpDownDeleteMessageOlderValue below, which holds the count.
        /// </summary>
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("ComboBoxDeleteMessageOlderInterval")]
        private global::System.Windows.Forms.ComboBox _ComboBoxDeleteMessageOlderInterval;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("NumericUpDownDeleteMessageOlderValue")]
        private global::System.Windows.Forms.NumericUpDown _NumericUpDownDeleteMessageOlderValue;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("RadioButtonDeleteMessageOlderThan")]
        private global::System.Windows.Forms.RadioButton _RadioButtonDeleteMessageOlderThan;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("Label1")]
        private global::System.Windows.Forms.Label _Label1;

        /// <summary>
        /// Unit and count pair for the rule that deletes a set time after archiving, laid out like
        /// the "older than" pair above.
        /// </summary>
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("ComboBoxDeleteSpecificAfterArchivingInterval")]
        private global::System.Windows.Forms.ComboBox _ComboBoxDeleteSpecificAfterArchivingInterval;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("NumericUpDownDeleteSpecificAfterArchivingValue")]
        private global::System.Windows.Forms.NumericUpDown _NumericUpDownDeleteSpecificAfterArchivingValue;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("RadioButtonDeleteSpecificAfterArchiving")]
        private global::System.Windows.Forms.RadioButton _RadioButtonDeleteSpecificAfterArchiving;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("RadioButtonDeleteAfterArchiving")]
        private global::System.Windows.Forms.RadioButton _RadioButtonDeleteAfterArchiving;

        /// <summary>
        /// One of four delete-rule radio buttons (never, after archiving, specific time after
        /// archiving, older than).
        /// </summary>
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("RadioButtonDeleteNever")]
        private global::System.Windows.Forms.RadioButton _RadioButtonDeleteNever;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("TabPage4")]
        private global::System.Windows.Forms.TabPage _TabPage4;

        /// <summary>
        /// Static and dynamic archiving are a separate two-button choice from the delete rules.
        /// </summary>
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("RadioButtonStaticArchiving")]
        private global::System.Windows.Forms.RadioButton _RadioButtonStaticArchiving;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("RadioButtonDynamicArchiving")]
        private global::System.Windows.Forms.RadioButton _RadioButtonDynamicArchiving;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("Label25")]
        private global::System.Windows.Forms.Label _Label25;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("Label32")]
        private global::System.Windows.Forms.Label _Label32;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("Label33")]
        private global::System.Windows.Forms.Label _Label33;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("Label18")]
        private global::System.Windows.Forms.Label _Label18;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("PictureBox1")]
        private global::System.Windows.Forms.PictureBox _PictureBox1;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("LabelHeader")]
        private global::System.Windows.Forms.Label _LabelHeader;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("Label20")]
        private global::System.Windows.Forms.Label _Label20;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("Label21")]
        private global::System.Windows.Forms.Label _Label21;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("Button2")]
        private global::System.Windows.Forms.Button _Button2;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("Timer1")]
        private global::System.Windows.Forms.Timer _Timer1;

        /// <summary>
        /// Two background workers plus Timer1 above.
        /// </summary>
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("BackgroundWorker1")]
        private global::System.ComponentModel.BackgroundWorker _BackgroundWorker1;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("BackgroundWorker2")]
        private global::System.ComponentModel.BackgroundWorker _BackgroundWorker2;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("Label22")]
        private global::System.Windows.Forms.Label _Label22;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("Circle_20x201")]
        private global::MetroCircle.Circle_20x20 _Circle_20x201;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("Circle_20x202")]
        private global::MetroCircle.Circle_20x20 _Circle_20x202;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("Label23")]
        private global::System.Windows.Forms.Label _Label23;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("Label26")]
        private global::System.Windows.Forms.Label _Label26;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("Label24")]
        private global::System.Windows.Forms.Label _Label24;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("Label28")]
        private global::System.Windows.Forms.Label _Label28;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("Label27")]
        private global::System.Windows.Forms.Label _Label27;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("LinkLabelAddIncluded")]
        private global::System.Windows.Forms.LinkLabel _LinkLabelAddIncluded;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("TabPage7")]
        private global::System.Windows.Forms.TabPage _TabPage7;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("Label29")]
        private global::System.Windows.Forms.Label _Label29;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("Label30")]
        private global::System.Windows.Forms.Label _Label30;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("CheckBoxExcludeBlacklist")]
        private global::System.Windows.Forms.CheckBox _CheckBoxExcludeBlacklist;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("CheckBoxExcludeSpam")]
        private global::System.Windows.Forms.CheckBox _CheckBoxExcludeSpam;

        /// <summary>
        /// Count and unit pair for the "archive only older than a range" option, the other choice
        /// being a fixed point set with the date and time pickers.
        /// </summary>
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("ComboBoxRangeUnit")]
        private global::System.Windows.Forms.ComboBox _ComboBoxRangeUnit;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("NumericUpDownRangeInterval")]
        private global::System.Windows.Forms.NumericUpDown _NumericUpDownRangeInterval;

        /// <summary>
        /// Date and time are kept in two pickers, so a cutoff built from them needs the date part
        /// of one and the time part of the other.
        /// </summary>
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DateTimePickerDate")]
        private global::System.Windows.Forms.DateTimePicker _DateTimePickerDate;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DateTimePickerTime")]
        private global::System.Windows.Forms.DateTimePicker _DateTimePickerTime;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("RadioButtonArchiveOnlyOlderRange")]
        private global::System.Windows.Forms.RadioButton _RadioButtonArchiveOnlyOlderRange;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("RadioButtonArchiveOnlyOlderDate")]
        private global::System.Windows.Forms.RadioButton _RadioButtonArchiveOnlyOlderDate;

        /// <summary>
        /// Master switch for the two "archive only older" radio buttons below it.
        /// </summary>
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("CheckBoxArchiveOnlyOlder")]
        private global::System.Windows.Forms.CheckBox _CheckBoxArchiveOnlyOlder;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("CheckBoxExcludeRead")]
        private global::System.Windows.Forms.CheckBox _CheckBoxExcludeRead;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("Label34")]
        private global::System.Windows.Forms.Label _Label34;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("Label31")]
        private global::System.Windows.Forms.Label _Label31;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("Label35")]
        private global::System.Windows.Forms.Label _Label35;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("Label36")]
        private global::System.Windows.Forms.Label _Label36;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("Label39")]
        private global::System.Windows.Forms.Label _Label39;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("Label38")]
        private global::System.Windows.Forms.Label _Label38;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("Label37")]
        private global::System.Windows.Forms.Label _Label37;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("Label40")]
        private global::System.Windows.Forms.Label _Label40;

        /// <summary>
        /// When checked, the host text box is not the only source of the server host.
        /// </summary>
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("CheckBoxAutodiscoverHost")]
        private global::System.Windows.Forms.CheckBox _CheckBoxAutodiscoverHost;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("TabPage5")]
        private global::System.Windows.Forms.TabPage _TabPage5;

        /// <summary>
        /// The users list has three columns, ColumnHeader1 to ColumnHeader3.
        /// </summary>
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("ListViewUsers")]
        private global::System.Windows.Forms.ListView _ListViewUsers;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("ColumnHeader1")]
        private global::System.Windows.Forms.ColumnHeader _ColumnHeader1;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("ColumnHeader2")]
        private global::System.Windows.Forms.ColumnHeader _ColumnHeader2;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("ColumnHeader3")]
        private global::System.Windows.Forms.ColumnHeader _ColumnHeader3;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("Label2")]
        private global::System.Windows.Forms.Label _Label2;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("TableLayoutPanel1")]
        private global::System.Windows.Forms.TableLayoutPanel _TableLayoutPanel1;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("Panel1")]
        private global::System.Windows.Forms.Panel _Panel1;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("Panel2")]
        private global::System.Windows.Forms.Panel _Panel2;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("Label3")]
        private global::System.Windows.Forms.Label _Label3;

        /// <summary>
        /// Flag whose name says whether duplicate messages may be kept.
        /// </summary>
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("CheckBoxAllowDuplicates")]
        private global::System.Windows.Forms.CheckBox _CheckBoxAllowDuplicates;

        /// <summary>
        /// Built in the constructor before InitializeComponent, so it already exists when the Load
        /// handler runs.
        /// </summary>
        private global::norroRo.Class.IniFile iniFile;

        /// <summary>
        /// Internal, so other classes in the assembly can read it after the dialog closes.
        /// </summary>
        internal bool hasChanges;

        /// <summary>
        /// The internal connection values below can be read by other forms in the same assembly.
        /// </summary>
        internal string serverHost;

        internal bool useAutodiscover;

        /// <summary>
        /// Plain-text password kept in memory for the life of the form.
        /// </summary>
        internal string serverPassword;

        internal string accountEmail;

        internal string accountName;

        /// <summary>
        /// True while a connection test is in progress.
        /// </summary>
        private bool isTesting;

        /// <summary>
        /// A second set of email, password, host and autodiscover values, kept apart from the
        /// internal connection fields above.
        /// </summary>
        private string testEmail;

        private string testPassword;

        private string testHost;

        /// <summary>
        /// Numeric outcome of a test run; statusText and errorText below hold the matching text.
        /// </summary>
        private int testResult;

        private string statusText;

        private string errorText;

        private bool testAutodiscover;

        /// <summary>
        /// Three independent flags: loading in progress, the users list already filled, and a
        /// general busy state.
        /// </summary>
        private bool isLoading;

        private bool usersLoaded;

        private bool isBusy;

        /// <summary>
        /// Number of users, paired with the userItems collection below.
        /// </summary>
        private int userCount;

        /// <summary>
        /// Declared as long because byte totals can pass int.MaxValue (2,147,483,647, about 2 GiB),
        /// where an int would overflow.
        /// </summary>
        private long totalSize;

        private long archivedSize;

        /// <summary>
        /// Done and total counts for folders and messages, from which progressPercent can be
        /// derived; for example 30 of 120 messages gives 30 * 100 / 120 = 25.
        /// </summary>
        private int totalFolders;

        private int processedFolders;

        private int totalMessages;

        private int processedMessages;

        /// <summary>
        /// Errors counted during a run.
        /// </summary>
        private int errorCount;

        private int progressPercent;

        /// <summary>
        /// Set to ask a running operation to stop, as opposed to aborting it.
        /// </summary>
        private bool cancelRequested;

        /// <summary>
        /// Reference to a list view's item collection, held apart from the control field itself.
        /// </summary>
        private global::System.Windows.Forms.ListView.ListViewItemCollection userItems;

        /// <summary>
        /// Shared by all instances; the integer keys passed to it elsewhere in the program map to
        /// display strings.
        /// </summary>
        [global::System.NonSerialized]
        internal static global::Dialogs2.StringResolver textResolver;

        /// <summary>
        /// Runs once per application domain, before the first instance is created or any static
        /// member is used, and passes this type to TypeRegistry.hdk.
        /// </summary>
        static AccountSettingsForm()
        {
            global::App.Dialogs.WindowsMail.TypeRegistry.hdk(typeof(AccountSettingsForm));
        }

        public AccountSettingsForm()
        {
            // Handlers are attached before InitializeComponent. Load only fires when the form is
            // first shown, so it always comes after the constructor finishes.
            this.Load += new global::System.EventHandler(this.AccountSettingsForm_Load);
            this.FormClosed += new global::System.Windows.Forms.FormClosedEventHandler(this.AccountSettingsForm_FormClosed);
            // The separator comes from shared global state, so every IniFile made this way uses
            // the same one.
            this.iniFile = new global::norroRo.Class.IniFile(global::Dialogs3.GlobalState.Separator);
            // Creates and lays out the controls. Control fields stay null until this call returns,
            // so constructor code above must not touch them.
            this.InitializeComponent();
        }

        /// <summary>
        /// Getter returns the backing field. The setter is marked Synchronized, so for this
        /// instance member it takes a lock on the form object itself, and concurrent sets run one
        /// at a time.
        /// </summary>
        internal virtual global::System.Windows.Forms.Label Label2
        {
            get
            {
                return this._Label2;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label2 = value;
            }
        }

        /// <summary>
        /// Same pattern as Label2: plain getter and a setter that locks on the form instance.
        /// </summary>
        internal virtual global::System.Windows.Forms.Label Label3
        {
            get
            {
                return this._Label3;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label3 = value;
            }
        }
    }
}
