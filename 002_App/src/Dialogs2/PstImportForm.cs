/*
 * Sets up a Windows Forms dialog with a PST path box and an OpenFileDialog, a profile name,
 * included and excluded folder boxes, archiving, deletion and duplicate options, a user list view,
 * a timer, a background worker and a ServiceController. The constructor wires Load, FormClosing
 * and FormClosed, creates an IniFile bound to Dialogs3.GlobalState.Separator and builds the
 * controls. After registering the type, the static constructor checks the running assembly through
 * LicenseValidator and a name-suffix test. It throws a SecurityException when that check fails,
 * which leaves the type unusable for the rest of the application domain.
 */
namespace Dialogs2
{
	[global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated]
	internal partial class PstImportForm : global::System.Windows.Forms.Form
	{
		/// <summary>
		/// FormClosing comes before FormClosed and can cancel the close through e.Cancel, so
		/// PstImportForm_FormClosing is the point where closing can be refused.
		/// </summary>
		public PstImportForm() : base()
		{
			this.Load += new global::System.EventHandler(this.PstImportForm_Load);
			this.FormClosing += new global::System.Windows.Forms.FormClosingEventHandler(this.PstImportForm_FormClosing);
			this.FormClosed += new global::System.Windows.Forms.FormClosedEventHandler(this.PstImportForm_FormClosed);
			// One IniFile per instance, created before InitializeComponent so it is non-null by
			// the time any handler can run.
			this._settingsIni = new global::norroRo.Class.IniFile(global::Dialogs3.GlobalState.Separator);
			this.InitializeComponent();
		}

		/// <summary>
		/// Runs once, before first use of the type. Registration comes first, so
		/// TypeRegistry.Register has already been called even when the check below throws. An
		/// exception leaving a static constructor reaches callers wrapped in
		/// TypeInitializationException, and every later attempt to create a PstImportForm rethrows
		/// it until the application domain restarts.
		/// </summary>
		static PstImportForm()
		{
			global::System.Type type = typeof(global::Dialogs2.PstImportForm);
			global::App.Dialogs.WindowsMail.TypeRegistry.Register(type);
			// Validate has to assign this through its out parameter, so the false here is replaced
			// by whatever Validate reports.
			bool isSigned = false;
			// AssemblyGetter.ExecutingAssembly supplies the assembly whose full name is validated
			// and whose short name is tested below.
			global::System.Reflection.Assembly assembly = global::AssemblyGetter.ExecutingAssembly.Invoke();
			string assemblyName = global::TextGetter.AssemblyFullName.Invoke(assembly);
			bool strictCheck = true;
			// Validate gives one result as its return value and a second through isSigned, with
			// strictCheck passed as true.
			bool isValid = global::Utilities.LicenseValidator.Validate(assemblyName, strictCheck, out isSigned);
			// Both values must be true to reach the name test. For example, isValid true with
			// isSigned false, or the reverse, skips straight to the throw.
			if (isValid && isSigned)
			{
				// Compares the short assembly name, not the full name used above, against a suffix
				// obtained from Resolver entry 2868.
				bool matches = global::TextTester.EndsWith.Invoke(global::TextGetter.AssemblyName.Invoke(assembly), global::Dialogs2.PstImportForm.Resolver.Invoke(2868));
				if (matches)
				{
					// This return is the only way out of the constructor without an exception, and
					// it needs a valid, signed assembly whose name matches.
					return;
				}
			}
			// Reached when any of the three tests fails; the exception message comes from Resolver
			// entry 2893.
			throw new global::System.Security.SecurityException(global::Dialogs2.PstImportForm.Resolver.Invoke(2893));
		}

		private global::System.ComponentModel.IContainer components;
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("Button1")]
		private global::System.Windows.Forms.Button _Button1;
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("TabControl1")]
		private global::System.Windows.Forms.TabControl _TabControl1;
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("TabPage1")]
		private global::System.Windows.Forms.TabPage _TabPage1;
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("TabPage2")]
		private global::System.Windows.Forms.TabPage _TabPage2;
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("RadioButtonSpecificFolders")]
		private global::System.Windows.Forms.RadioButton _RadioButtonSpecificFolders;
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("RadioButtonAllFolders")]
		private global::System.Windows.Forms.RadioButton _RadioButtonAllFolders;
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("TextBoxExcludedFolders")]
		private global::System.Windows.Forms.TextBox _TextBoxExcludedFolders;
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("TextBoxIncludedFolders")]
		private global::System.Windows.Forms.TextBox _TextBoxIncludedFolders;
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
		/// Tick is raised on the UI thread, so its handler can update controls directly, but the
		/// dialog does not respond while that handler runs.
		/// </summary>
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("Timer1")]
		private global::System.Windows.Forms.Timer _Timer1;
		/// <summary>
		/// DoWork runs on a thread-pool thread and must not touch controls. Calling RunWorkerAsync
		/// while the worker IsBusy throws InvalidOperationException.
		/// </summary>
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("BackgroundWorker1")]
		private global::System.ComponentModel.BackgroundWorker _BackgroundWorker1;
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
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("TabPage3")]
		private global::System.Windows.Forms.TabPage _TabPage3;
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
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("ButtonSelectPstFile")]
		private global::System.Windows.Forms.Button _ButtonSelectPstFile;
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("TextBoxPstPath")]
		private global::System.Windows.Forms.TextBox _TextBoxPstPath;
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("Label5")]
		private global::System.Windows.Forms.Label _Label5;
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("TextBoxProfileName")]
		private global::System.Windows.Forms.TextBox _TextBoxProfileName;
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("Label4")]
		private global::System.Windows.Forms.Label _Label4;
		/// <summary>
		/// ShowDialog on this dialog is modal and returns DialogResult.OK only when the user
		/// confirms a file, so FileName is meaningful only after that result.
		/// </summary>
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("OpenFileDialog1")]
		private global::System.Windows.Forms.OpenFileDialog _OpenFileDialog1;
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("TabPage5")]
		private global::System.Windows.Forms.TabPage _TabPage5;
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
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("TabPage6")]
		private global::System.Windows.Forms.TabPage _TabPage6;
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("Label40")]
		private global::System.Windows.Forms.Label _Label40;
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("Label39")]
		private global::System.Windows.Forms.Label _Label39;
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("Label38")]
		private global::System.Windows.Forms.Label _Label38;
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("Label37")]
		private global::System.Windows.Forms.Label _Label37;
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("ComboBoxDeleteMessageOlderInterval")]
		private global::System.Windows.Forms.ComboBox _ComboBoxDeleteMessageOlderInterval;
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("Label36")]
		private global::System.Windows.Forms.Label _Label36;
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("NumericUpDownDeleteMessageOlderValue")]
		private global::System.Windows.Forms.NumericUpDown _NumericUpDownDeleteMessageOlderValue;
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("RadioButtonDeleteMessageOlderThan")]
		private global::System.Windows.Forms.RadioButton _RadioButtonDeleteMessageOlderThan;
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("RadioButtonDeleteNever")]
		private global::System.Windows.Forms.RadioButton _RadioButtonDeleteNever;
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("Label1")]
		private global::System.Windows.Forms.Label _Label1;
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("RadioButtonDeleteAfterArchiving")]
		private global::System.Windows.Forms.RadioButton _RadioButtonDeleteAfterArchiving;
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("ComboBoxDeleteSpecificAfterArchivingInterval")]
		private global::System.Windows.Forms.ComboBox _ComboBoxDeleteSpecificAfterArchivingInterval;
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("RadioButtonDeleteSpecificAfterArchiving")]
		private global::System.Windows.Forms.RadioButton _RadioButtonDeleteSpecificAfterArchiving;
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("NumericUpDownDeleteSpecificAfterArchivingValue")]
		private global::System.Windows.Forms.NumericUpDown _NumericUpDownDeleteSpecificAfterArchivingValue;
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("Label3")]
		private global::System.Windows.Forms.Label _Label3;
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("CheckBoxAllowDuplicates")]
		private global::System.Windows.Forms.CheckBox _CheckBoxAllowDuplicates;
		/// <summary>
		/// A ServiceController reports and changes the state of a Windows service. Its Status is a
		/// snapshot until Refresh is called, and operations on a service that is not installed
		/// throw InvalidOperationException.
		/// </summary>
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("ServiceController1")]
		private global::System.ServiceProcess.ServiceController _ServiceController1;
		private global::norroRo.Class.IniFile _settingsIni;
		/// <summary>
		/// ImportRunning starts false and SelectedPstPath null. Both are internal, so other code in
		/// the assembly can read them, including after the dialog has closed.
		/// </summary>
		internal bool ImportRunning;
		internal string SelectedPstPath;
		/// <summary>
		/// The saved texts, numbers, flags, ticks and counters start at null, false or 0 for each
		/// new dialog instance.
		/// </summary>
		private string _savedText1;
		private string _savedText2;
		private int _savedNumber1;
		private string _savedText3;
		private string _savedText4;
		private bool _flag1;
		private bool _flag2;
		private bool _flag3;
		private int _savedNumber2;
		private long _ticks1;
		private long _ticks2;
		private int _counter1;
		private int _counter2;
		private int _counter3;
		private int _counter4;
		private int _counter5;
		private int _counter6;
		private bool _flag4;
		/// <summary>
		/// A reference to a ListView's live item collection, not a copy; changes made through it
		/// show up in that list view. It is null until assigned.
		/// </summary>
		private global::System.Windows.Forms.ListView.ListViewItemCollection _userItems;
		/// <summary>
		/// Shared by all instances, and read by the static constructor, so it is consulted before
		/// any PstImportForm exists.
		/// </summary>
		[global::System.NonSerialized]
		internal static global::Dialogs2.StringResolver Resolver;
	}
}
