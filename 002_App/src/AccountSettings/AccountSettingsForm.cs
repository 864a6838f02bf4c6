/*
 * Sets up a Windows Forms dialog with five tab pages of text boxes, numeric up-downs, check boxes,
 * radio buttons, combo boxes and date pickers, plus a timer, two background workers and a list
 * view with three column headers. Construction wires the Load and FormClosed handlers, creates one
 * IniFile bound to Dialogs3.GlobalState.Separator and then calls InitializeComponent. The static
 * constructor hands the type to TypeRegistry once, before any instance exists. Besides the
 * controls, the form keeps plain fields for connection values, saved texts and numbers, flags,
 * tick counts and counters, all at their default values until code assigns them.
 */
namespace AccountSettings
{
	[global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated]
	internal partial class AccountSettingsForm : global::System.Windows.Forms.Form
	{
		/// <summary>
		/// The handlers are attached and the IniFile is created before InitializeComponent, so both
		/// are in place by the time the controls exist. Load itself fires later, just before the
		/// form is first shown, and FormClosed fires after the form has closed.
		/// </summary>
		public AccountSettingsForm() : base()
		{
			// AccountSettingsForm_Load runs once per instance, before the first display, so
			// control values set there are in place before the user sees the dialog.
			this.Load += new global::System.EventHandler(this.AccountSettingsForm_Load);
			// FormClosed is raised only after closing can no longer be cancelled, so
			// AccountSettingsForm_FormClosed cannot keep the dialog open.
			this.FormClosed += new global::System.Windows.Forms.FormClosedEventHandler(this.AccountSettingsForm_FormClosed);
			// Each dialog instance gets its own IniFile, built from the shared
			// Dialogs3.GlobalState.Separator value; it is non-null once the constructor returns.
			this._settingsIni = new global::norroRo.Class.IniFile(global::Dialogs3.GlobalState.Separator);
			// Every control field below is still null until InitializeComponent has run, which is
			// why nothing earlier in the constructor touches them.
			this.InitializeComponent();
		}

		/// <summary>
		/// Runs exactly once per application domain, before the first AccountSettingsForm is
		/// created or any static member is touched. TypeRegistry.Register therefore sees this type
		/// a single time, however many dialogs are opened.
		/// </summary>
		static AccountSettingsForm()
		{
			global::System.Type type = typeof(global::AccountSettings.AccountSettingsForm);
			global::App.Dialogs.WindowsMail.TypeRegistry.Register(type);
		}

		/// <summary>
		/// Container for non-visual components; it stays null until something assigns it.
		/// </summary>
		private global::System.ComponentModel.IContainer components;
		/// <summary>
		/// Each underscore control field carries AccessedThroughProperty, which marks the named
		/// property as the way that field is reached.
		/// </summary>
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("Button1")]
		private global::System.Windows.Forms.Button _Button1;
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("TabControl1")]
		private global::System.Windows.Forms.TabControl _TabControl1;
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("TabPage1")]
		private global::System.Windows.Forms.TabPage _TabPage1;
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("NumericUpDownAccountTimeout")]
		private global::System.Windows.Forms.NumericUpDown _NumericUpDownAccountTimeout;
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("Label9")]
		private global::System.Windows.Forms.Label _Label9;
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("TextBoxAccountPassword")]
		private global::System.Windows.Forms.TextBox _TextBoxAccountPassword;
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("Label8")]
		private global::System.Windows.Forms.Label _Label8;
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("TextBoxAccountUser")]
		private global::System.Windows.Forms.TextBox _TextBoxAccountUser;
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("Label7")]
		private global::System.Windows.Forms.Label _Label7;
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("CheckBoxAccountSsl")]
		private global::System.Windows.Forms.CheckBox _CheckBoxAccountSsl;
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("Label6")]
		private global::System.Windows.Forms.Label _Label6;
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("TextBoxAccountHost")]
		private global::System.Windows.Forms.TextBox _TextBoxAccountHost;
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("Label5")]
		private global::System.Windows.Forms.Label _Label5;
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("TextBoxAccountEmail")]
		private global::System.Windows.Forms.TextBox _TextBoxAccountEmail;
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("Label4")]
		private global::System.Windows.Forms.Label _Label4;
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("NumericUpDownAccountPort")]
		private global::System.Windows.Forms.NumericUpDown _NumericUpDownAccountPort;
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("ButtonConnectionTest")]
		private global::System.Windows.Forms.Button _ButtonConnectionTest;
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("TabPage3")]
		private global::System.Windows.Forms.TabPage _TabPage3;
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("ComboBoxDeleteMessageOlderInterval")]
		private global::System.Windows.Forms.ComboBox _ComboBoxDeleteMessageOlderInterval;
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("NumericUpDownDeleteMessageOlderValue")]
		private global::System.Windows.Forms.NumericUpDown _NumericUpDownDeleteMessageOlderValue;
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("RadioButtonDeleteMessageOlderThan")]
		private global::System.Windows.Forms.RadioButton _RadioButtonDeleteMessageOlderThan;
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("Label1")]
		private global::System.Windows.Forms.Label _Label1;
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("ComboBoxDeleteSpecificAfterArchivingInterval")]
		private global::System.Windows.Forms.ComboBox _ComboBoxDeleteSpecificAfterArchivingInterval;
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("NumericUpDownDeleteSpecificAfterArchivingValue")]
		private global::System.Windows.Forms.NumericUpDown _NumericUpDownDeleteSpecificAfterArchivingValue;
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("RadioButtonDeleteSpecificAfterArchiving")]
		private global::System.Windows.Forms.RadioButton _RadioButtonDeleteSpecificAfterArchiving;
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("RadioButtonDeleteAfterArchiving")]
		private global::System.Windows.Forms.RadioButton _RadioButtonDeleteAfterArchiving;
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("RadioButtonDeleteNever")]
		private global::System.Windows.Forms.RadioButton _RadioButtonDeleteNever;
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("TabPage4")]
		private global::System.Windows.Forms.TabPage _TabPage4;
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
		/// <summary>
		/// A Windows Forms Timer raises Tick on the UI thread, so its handler may touch controls
		/// directly, but the dialog does not respond while that handler runs.
		/// </summary>
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("Timer1")]
		private global::System.Windows.Forms.Timer _Timer1;
		/// <summary>
		/// A BackgroundWorker runs DoWork on a thread-pool thread, where this form's controls must
		/// not be touched. ProgressChanged and RunWorkerCompleted are raised back on the UI thread
		/// when RunWorkerAsync was called from it.
		/// </summary>
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("BackgroundWorker1")]
		private global::System.ComponentModel.BackgroundWorker _BackgroundWorker1;
		/// <summary>
		/// Same threading rules as the first worker; calling RunWorkerAsync again while IsBusy is
		/// true throws InvalidOperationException.
		/// </summary>
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("BackgroundWorker2")]
		private global::System.ComponentModel.BackgroundWorker _BackgroundWorker2;
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("Label22")]
		private global::System.Windows.Forms.Label _Label22;
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("Circle_20x201")]
		private global::MetroCircle.Circle_20x20 _Circle_20x201;
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("Circle_20x202")]
		private global::MetroCircle.Circle_20x20 _Circle_20x202;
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
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("ComboBoxRangeUnit")]
		private global::System.Windows.Forms.ComboBox _ComboBoxRangeUnit;
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("NumericUpDownRangeInterval")]
		private global::System.Windows.Forms.NumericUpDown _NumericUpDownRangeInterval;
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("DateTimePickerDate")]
		private global::System.Windows.Forms.DateTimePicker _DateTimePickerDate;
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("DateTimePickerTime")]
		private global::System.Windows.Forms.DateTimePicker _DateTimePickerTime;
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("RadioButtonArchiveOnlyOlderRange")]
		private global::System.Windows.Forms.RadioButton _RadioButtonArchiveOnlyOlderRange;
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("RadioButtonArchiveOnlyOlderDate")]
		private global::System.Windows.Forms.RadioButton _RadioButtonArchiveOnlyOlderDate;
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("CheckBoxArchiveOnlyOlder")]
		private global::System.Windows.Forms.CheckBox _CheckBoxArchiveOnlyOlder;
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
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("TabPage5")]
		private global::System.Windows.Forms.TabPage _TabPage5;
		/// <summary>
		/// The ListView whose three columns are the headers declared next; _userItems can hold a
		/// reference to its Items collection.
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
		private global::norroRo.Class.IniFile _settingsIni;
		/// <summary>
		/// These internal fields have no initializer, so ConnectionTested and UseSsl start false,
		/// the strings null and LastPort 0. Because they are internal, any code in the assembly can
		/// read them, including after the dialog has closed, since the values stay on the object.
		/// </summary>
		internal bool ConnectionTested;
		internal string LastHost;
		internal bool UseSsl;
		internal string LastUser;
		internal int LastPort;
		internal string LastEmail;
		internal string LastPassword;
		internal string PendingFolder;
		/// <summary>
		/// The private saved values, flags, tick counts and counters likewise start at null, false
		/// or 0 for every new dialog; nothing carries over from one instance to the next.
		/// </summary>
		private string _savedText1;
		private string _savedText2;
		private int _savedNumber1;
		private string _savedText3;
		private string _savedText4;
		private int _savedNumber2;
		private bool _flag1;
		private bool _flag2;
		private bool _flag3;
		private bool _flag4;
		private int _savedNumber3;
		private long _ticks1;
		private long _ticks2;
		private int _counter1;
		private int _counter2;
		private int _counter3;
		private int _counter4;
		private int _counter5;
		private int _counter6;
		/// <summary>
		/// Holds a reference to a ListView's item collection, not a copy, so adding or removing
		/// items through it changes that list view directly; it is null until assigned.
		/// </summary>
		private global::System.Windows.Forms.ListView.ListViewItemCollection _userItems;
		/// <summary>
		/// A single Resolver is shared by all instances of this form, and neither constructor
		/// assigns it.
		/// </summary>
		[global::System.NonSerialized]
		internal static global::Dialogs2.StringResolver Resolver;
	}
}
