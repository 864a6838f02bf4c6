/*
 * Declares a five-tab Windows Forms dialog with the same archiving, range, date and users controls
 * as ProfileForm. It adds an EML folder box with a browse button and FolderBrowserDialog, a
 * subfolder check box, four deletion radio buttons (two of them paired with a number and an
 * interval combo box), and an allow-duplicates check box. Its static constructor only registers
 * the type with TypeRegistry. Each instance builds its own IniFile from GlobalState.Separator,
 * attaches the Load and FormClosed handlers, and then calls InitializeComponent; isDirty and
 * emlFolder are the internal fields that other code can reach.
 */
namespace Dialogs2
{
	[global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated]
	internal partial class ImportSettingsForm : global::System.Windows.Forms.Form
	{
		private global::System.ComponentModel.IContainer components;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("Button1")]
		private global::System.Windows.Forms.Button _Button1;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("TabControl1")]
		private global::System.Windows.Forms.TabControl _TabControl1;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("TabPage1")]
		private global::System.Windows.Forms.TabPage _TabPage1;

		/// <summary>
		/// A TextBox never returns null from Text; assigning null stores an empty string.
		/// </summary>
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("TextBoxEmlFolder")]
		private global::System.Windows.Forms.TextBox _TextBoxEmlFolder;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("Label4")]
		private global::System.Windows.Forms.Label _Label4;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("TabPage3")]
		private global::System.Windows.Forms.TabPage _TabPage3;

		/// <summary>
		/// SelectedIndex stays -1 until an item is chosen, so any code reading the interval must
		/// cover that case.
		/// </summary>
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("ComboBoxDeleteMessageOlderInterval")]
		private global::System.Windows.Forms.ComboBox _ComboBoxDeleteMessageOlderInterval;

		/// <summary>
		/// Value is a decimal bounded by Minimum and Maximum; loading a stored number outside that
		/// range throws ArgumentOutOfRangeException, so it has to be clamped first.
		/// </summary>
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("NumericUpDownDeleteMessageOlderValue")]
		private global::System.Windows.Forms.NumericUpDown _NumericUpDownDeleteMessageOlderValue;

		/// <summary>
		/// Four deletion radio buttons are declared. If they share one parent they act as one
		/// group, so checking any of them clears the other three.
		/// </summary>
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("RadioButtonDeleteMessageOlderThan")]
		private global::System.Windows.Forms.RadioButton _RadioButtonDeleteMessageOlderThan;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("Label1")]
		private global::System.Windows.Forms.Label _Label1;

		/// <summary>
		/// Same -1 rule as the other interval combo box when nothing is selected.
		/// </summary>
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("ComboBoxDeleteSpecificAfterArchivingInterval")]
		private global::System.Windows.Forms.ComboBox _ComboBoxDeleteSpecificAfterArchivingInterval;

		/// <summary>
		/// Same Minimum..Maximum rule as the other numeric box; out-of-range assignment throws.
		/// </summary>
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

		/// <summary>
		/// Radio buttons are grouped only by parent container. Placing this pair on a different
		/// page from the deletion buttons keeps the two choices independent.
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

		/// <summary>
		/// Tick is raised on the UI thread and only while Enabled is true, so a slow handler
		/// freezes the dialog.
		/// </summary>
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("Timer1")]
		private global::System.Windows.Forms.Timer _Timer1;

		/// <summary>
		/// DoWork runs off the UI thread, and results must reach controls through ReportProgress or
		/// RunWorkerCompleted. Calling RunWorkerAsync again while IsBusy is true throws
		/// InvalidOperationException.
		/// </summary>
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("BackgroundWorker1")]
		private global::System.ComponentModel.BackgroundWorker _BackgroundWorker1;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("Circle_20x202")]
		private global::MetroCircle.Circle_20x20 _Circle_20x202;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("TabPage2")]
		private global::System.Windows.Forms.TabPage _TabPage2;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("Label29")]
		private global::System.Windows.Forms.Label _Label29;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("Label30")]
		private global::System.Windows.Forms.Label _Label30;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("CheckBoxExcludeBlacklist")]
		private global::System.Windows.Forms.CheckBox _CheckBoxExcludeBlacklist;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("CheckBoxExcludeSpam")]
		private global::System.Windows.Forms.CheckBox _CheckBoxExcludeSpam;

		/// <summary>
		/// SelectedIndex is -1 when no unit is chosen.
		/// </summary>
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("ComboBoxRangeUnit")]
		private global::System.Windows.Forms.ComboBox _ComboBoxRangeUnit;

		/// <summary>
		/// An assignment outside Minimum..Maximum throws ArgumentOutOfRangeException.
		/// </summary>
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("NumericUpDownRangeInterval")]
		private global::System.Windows.Forms.NumericUpDown _NumericUpDownRangeInterval;

		/// <summary>
		/// Each Value is a full DateTime and must lie within MinDate..MaxDate, or the assignment
		/// throws.
		/// </summary>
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

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("ButtonBrowseEmlFolder")]
		private global::System.Windows.Forms.Button _ButtonBrowseEmlFolder;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("Label5")]
		private global::System.Windows.Forms.Label _Label5;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("TextBoxProfileName")]
		private global::System.Windows.Forms.TextBox _TextBoxProfileName;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("CheckBoxIncludeSubfolders")]
		private global::System.Windows.Forms.CheckBox _CheckBoxIncludeSubfolders;

		/// <summary>
		/// SelectedPath holds a newly chosen folder only after ShowDialog returns DialogResult.OK;
		/// after a cancel it keeps its earlier value.
		/// </summary>
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("FolderBrowserDialog2")]
		private global::System.Windows.Forms.FolderBrowserDialog _FolderBrowserDialog2;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("TabPage5")]
		private global::System.Windows.Forms.TabPage _TabPage5;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("ListViewUsers")]
		private global::System.Windows.Forms.ListView _ListViewUsers;

		/// <summary>
		/// In Details view, ListViewItem subitems map to these three headers by index, and the
		/// item's Text fills the first column.
		/// </summary>
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("ColumnHeader1")]
		private global::System.Windows.Forms.ColumnHeader _ColumnHeader1;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("ColumnHeader2")]
		private global::System.Windows.Forms.ColumnHeader _ColumnHeader2;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("ColumnHeader3")]
		private global::System.Windows.Forms.ColumnHeader _ColumnHeader3;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("Label2")]
		private global::System.Windows.Forms.Label _Label2;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("Label3")]
		private global::System.Windows.Forms.Label _Label3;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("CheckBoxAllowDuplicates")]
		private global::System.Windows.Forms.CheckBox _CheckBoxAllowDuplicates;

		/// <summary>
		/// Assigned in the constructor before InitializeComponent, so it is already non-null for
		/// any event raised while controls are being set up.
		/// </summary>
		private global::norroRo.Class.IniFile settingsIni;

		/// <summary>
		/// False on construction and internal, so code elsewhere in the assembly can read it once
		/// the dialog returns.
		/// </summary>
		internal bool isDirty;

		/// <summary>
		/// Null until assigned. It is stored separately from TextBoxEmlFolder.Text, so the two
		/// differ unless code copies one into the other.
		/// </summary>
		internal string emlFolder;

		/// <summary>
		/// Two string, five bool, seven int and two long private fields start at null, false, 0 and
		/// 0 until a handler assigns them.
		/// </summary>
		private string textValue1;

		private string textValue2;

		private bool flagValue1;

		private bool flagValue2;

		private bool flagValue3;

		private bool flagValue4;

		private int intValue1;

		private long longValue1;

		private long longValue2;

		private int intValue2;

		private int intValue3;

		private int intValue4;

		private int intValue5;

		private int intValue6;

		private int intValue7;

		private bool flagValue5;

		/// <summary>
		/// A ListViewItemCollection is tied to the ListView passed to its constructor, so edits
		/// through it change that list view directly.
		/// </summary>
		private global::System.Windows.Forms.ListView.ListViewItemCollection userItems;

		[field: global::System.NonSerialized]
		internal static global::Dialogs2.StringResolver resourceLookup;

		/// <summary>
		/// Runs once per application domain before the type is first used, and only registers the
		/// Type here.
		/// </summary>
		static ImportSettingsForm()
		{
			global::System.RuntimeTypeHandle typeHandle = typeof(global::Dialogs2.ImportSettingsForm).TypeHandle;
			global::App.Dialogs.WindowsMail.TypeRegistry.Register(global::System.Type.GetTypeFromHandle(typeHandle));
		}

		public ImportSettingsForm()
		{
			// Load fires when the form is first shown and FormClosed after it closes, so both
			// handlers run only after construction has finished.
			this.Load += this.ImportSettingsForm_Load;
			this.FormClosed += this.ImportSettingsForm_FormClosed;
			this.settingsIni = new global::norroRo.Class.IniFile(global::Dialogs3.GlobalState.Separator);
			this.InitializeComponent();
		}
	}
}
