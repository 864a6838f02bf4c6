/*
 * Declares the control fields, five wrapping properties and the constructor of a tabbed Windows
 * Forms dialog for account settings: connection fields with a test button, folder inclusion and
 * exclusion, when to delete messages, archiving mode, age and content filters, and a three-column
 * user list. Label38, Label37, Label40, Label2 and Label3 are exposed through internal virtual
 * properties with a synchronized setter. Every other control is a private field tagged with
 * AccessedThroughProperty. The constructor attaches Load and FormClosed handlers, creates one
 * IniFile from Dialogs3.GlobalState.Separator and calls InitializeComponent, in that order. Many
 * control and settings fields have the same names as those in MboxProfileForm, but each class
 * declares its own, so changing one form's controls leaves the other unchanged.
 */
using System;
using System.ComponentModel;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using MetroCircle;
using norroRo.Class;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace App.Dialogs
{
	[DesignerGenerated()]
	internal partial class AccountSettingsForm : System.Windows.Forms.Form
	{
		/// <summary>
		/// Under the WinForms convention InitializeComponent fills this container with non-visual
		/// components such as the timer and workers, so they are disposed along with the form.
		/// </summary>
		private System.ComponentModel.IContainer components;
		
		/// <summary>
		/// The getter reads the field without taking a lock, while the Synchronized setter locks
		/// this form instance, so two sets cannot interleave but a read can run at the same time as
		/// a set.
		/// </summary>
		internal virtual System.Windows.Forms.Label Label38 {
			get { return this._Label38; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label38 = value; }
		}
		
		/// <summary>
		/// Because the setter locks on the form instance itself, any other code that holds a lock
		/// on this form blocks the setter until it releases the lock.
		/// </summary>
		internal virtual System.Windows.Forms.Label Label37 {
			get { return this._Label37; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label37 = value; }
		}
		
		/// <summary>
		/// The setter only swaps the backing field; it does not remove the old label from, or add
		/// the new one to, any Controls collection.
		/// </summary>
		internal virtual System.Windows.Forms.Label Label40 {
			get { return this._Label40; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label40 = value; }
		}
		
		/// <summary>
		/// Internal and virtual, so a derived type in the same assembly can override how this label
		/// is got or set.
		/// </summary>
		internal virtual System.Windows.Forms.Label Label2 {
			get { return this._Label2; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label2 = value; }
		}
		
		/// <summary>
		/// Returns null until the backing field is assigned.
		/// </summary>
		internal virtual System.Windows.Forms.Label Label3 {
			get { return this._Label3; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label3 = value; }
		}

		/// <summary>
		/// The name in each AccessedThroughProperty tag must stay in step with the property that
		/// wraps the field.
		/// </summary>
		[System.Runtime.CompilerServices.AccessedThroughProperty("Button1")]
		private System.Windows.Forms.Button _Button1;
		[System.Runtime.CompilerServices.AccessedThroughProperty("TabControl1")]
		private System.Windows.Forms.TabControl _TabControl1;
		[System.Runtime.CompilerServices.AccessedThroughProperty("TabPage1")]
		private System.Windows.Forms.TabPage _TabPage1;
		[System.Runtime.CompilerServices.AccessedThroughProperty("TabPage2")]
		private System.Windows.Forms.TabPage _TabPage2;
		/// <summary>
		/// Value is a decimal, and assigning one outside Minimum..Maximum throws
		/// ArgumentOutOfRangeException, so a stored number must be brought into range before it is
		/// loaded.
		/// </summary>
		[System.Runtime.CompilerServices.AccessedThroughProperty("NumericUpDownAccountTimeout")]
		private System.Windows.Forms.NumericUpDown _NumericUpDownAccountTimeout;
		[System.Runtime.CompilerServices.AccessedThroughProperty("Label9")]
		private System.Windows.Forms.Label _Label9;
		/// <summary>
		/// Text returns the characters as typed even when masking is on, because masking changes
		/// only what is displayed.
		/// </summary>
		[System.Runtime.CompilerServices.AccessedThroughProperty("TextBoxAccountPassword")]
		private System.Windows.Forms.TextBox _TextBoxAccountPassword;
		[System.Runtime.CompilerServices.AccessedThroughProperty("Label8")]
		private System.Windows.Forms.Label _Label8;
		[System.Runtime.CompilerServices.AccessedThroughProperty("TextBoxAccountUser")]
		private System.Windows.Forms.TextBox _TextBoxAccountUser;
		[System.Runtime.CompilerServices.AccessedThroughProperty("Label7")]
		private System.Windows.Forms.Label _Label7;
		[System.Runtime.CompilerServices.AccessedThroughProperty("CheckBoxAccountSsl")]
		private System.Windows.Forms.CheckBox _CheckBoxAccountSsl;
		[System.Runtime.CompilerServices.AccessedThroughProperty("Label6")]
		private System.Windows.Forms.Label _Label6;
		[System.Runtime.CompilerServices.AccessedThroughProperty("TextBoxAccountHost")]
		private System.Windows.Forms.TextBox _TextBoxAccountHost;
		[System.Runtime.CompilerServices.AccessedThroughProperty("Label5")]
		private System.Windows.Forms.Label _Label5;
		[System.Runtime.CompilerServices.AccessedThroughProperty("TextBoxAccountEmail")]
		private System.Windows.Forms.TextBox _TextBoxAccountEmail;
		[System.Runtime.CompilerServices.AccessedThroughProperty("Label4")]
		private System.Windows.Forms.Label _Label4;
		/// <summary>
		/// Same decimal and range rule as the timeout control.
		/// </summary>
		[System.Runtime.CompilerServices.AccessedThroughProperty("NumericUpDownAccountPort")]
		private System.Windows.Forms.NumericUpDown _NumericUpDownAccountPort;
		[System.Runtime.CompilerServices.AccessedThroughProperty("ButtonConnectionTest")]
		private System.Windows.Forms.Button _ButtonConnectionTest;
		/// <summary>
		/// Radio buttons that share one parent container are mutually exclusive while AutoCheck is
		/// on: checking one clears the others.
		/// </summary>
		[System.Runtime.CompilerServices.AccessedThroughProperty("RadioButtonSpecificFolders")]
		private System.Windows.Forms.RadioButton _RadioButtonSpecificFolders;
		[System.Runtime.CompilerServices.AccessedThroughProperty("RadioButtonAllFolders")]
		private System.Windows.Forms.RadioButton _RadioButtonAllFolders;
		[System.Runtime.CompilerServices.AccessedThroughProperty("TextBoxExcludedFolders")]
		private System.Windows.Forms.TextBox _TextBoxExcludedFolders;
		[System.Runtime.CompilerServices.AccessedThroughProperty("TextBoxIncludedFolders")]
		private System.Windows.Forms.TextBox _TextBoxIncludedFolders;
		[System.Runtime.CompilerServices.AccessedThroughProperty("TabPage3")]
		private System.Windows.Forms.TabPage _TabPage3;
		/// <summary>
		/// Each combo box here has SelectedIndex -1 until an item is chosen, and code that reads
		/// the interval unit has to allow for that.
		/// </summary>
		[System.Runtime.CompilerServices.AccessedThroughProperty("ComboBoxDeleteMessageOlderInterval")]
		private System.Windows.Forms.ComboBox _ComboBoxDeleteMessageOlderInterval;
		[System.Runtime.CompilerServices.AccessedThroughProperty("NumericUpDownDeleteMessageOlderValue")]
		private System.Windows.Forms.NumericUpDown _NumericUpDownDeleteMessageOlderValue;
		[System.Runtime.CompilerServices.AccessedThroughProperty("RadioButtonDeleteMessageOlderThan")]
		private System.Windows.Forms.RadioButton _RadioButtonDeleteMessageOlderThan;
		[System.Runtime.CompilerServices.AccessedThroughProperty("Label1")]
		private System.Windows.Forms.Label _Label1;
		[System.Runtime.CompilerServices.AccessedThroughProperty("ComboBoxDeleteSpecificAfterArchivingInterval")]
		private System.Windows.Forms.ComboBox _ComboBoxDeleteSpecificAfterArchivingInterval;
		[System.Runtime.CompilerServices.AccessedThroughProperty("NumericUpDownDeleteSpecificAfterArchivingValue")]
		private System.Windows.Forms.NumericUpDown _NumericUpDownDeleteSpecificAfterArchivingValue;
		[System.Runtime.CompilerServices.AccessedThroughProperty("RadioButtonDeleteSpecificAfterArchiving")]
		private System.Windows.Forms.RadioButton _RadioButtonDeleteSpecificAfterArchiving;
		/// <summary>
		/// These delete choices are radio buttons, so placing them in different containers would
		/// let more than one be checked at once.
		/// </summary>
		[System.Runtime.CompilerServices.AccessedThroughProperty("RadioButtonDeleteAfterArchiving")]
		private System.Windows.Forms.RadioButton _RadioButtonDeleteAfterArchiving;
		[System.Runtime.CompilerServices.AccessedThroughProperty("RadioButtonDeleteNever")]
		private System.Windows.Forms.RadioButton _RadioButtonDeleteNever;
		[System.Runtime.CompilerServices.AccessedThroughProperty("TabPage4")]
		private System.Windows.Forms.TabPage _TabPage4;
		[System.Runtime.CompilerServices.AccessedThroughProperty("RadioButtonStaticArchiving")]
		private System.Windows.Forms.RadioButton _RadioButtonStaticArchiving;
		[System.Runtime.CompilerServices.AccessedThroughProperty("RadioButtonDynamicArchiving")]
		private System.Windows.Forms.RadioButton _RadioButtonDynamicArchiving;
		[System.Runtime.CompilerServices.AccessedThroughProperty("Label25")]
		private System.Windows.Forms.Label _Label25;
		[System.Runtime.CompilerServices.AccessedThroughProperty("Label32")]
		private System.Windows.Forms.Label _Label32;
		[System.Runtime.CompilerServices.AccessedThroughProperty("Label33")]
		private System.Windows.Forms.Label _Label33;
		[System.Runtime.CompilerServices.AccessedThroughProperty("Label18")]
		private System.Windows.Forms.Label _Label18;
		[System.Runtime.CompilerServices.AccessedThroughProperty("PictureBox1")]
		private System.Windows.Forms.PictureBox _PictureBox1;
		[System.Runtime.CompilerServices.AccessedThroughProperty("LabelHeader")]
		private System.Windows.Forms.Label _LabelHeader;
		[System.Runtime.CompilerServices.AccessedThroughProperty("Label20")]
		private System.Windows.Forms.Label _Label20;
		[System.Runtime.CompilerServices.AccessedThroughProperty("Label21")]
		private System.Windows.Forms.Label _Label21;
		[System.Runtime.CompilerServices.AccessedThroughProperty("Button2")]
		private System.Windows.Forms.Button _Button2;
		/// <summary>
		/// Tick is raised on the UI thread, so its handler may update controls directly.
		/// </summary>
		[System.Runtime.CompilerServices.AccessedThroughProperty("Timer1")]
		private System.Windows.Forms.Timer _Timer1;
		/// <summary>
		/// A BackgroundWorker runs one job at a time, and calling RunWorkerAsync while IsBusy is
		/// true throws InvalidOperationException; two workers let two separate jobs run side by
		/// side.
		/// </summary>
		[System.Runtime.CompilerServices.AccessedThroughProperty("BackgroundWorker1")]
		private System.ComponentModel.BackgroundWorker _BackgroundWorker1;
		[System.Runtime.CompilerServices.AccessedThroughProperty("BackgroundWorker2")]
		private System.ComponentModel.BackgroundWorker _BackgroundWorker2;
		[System.Runtime.CompilerServices.AccessedThroughProperty("Label22")]
		private System.Windows.Forms.Label _Label22;
		[System.Runtime.CompilerServices.AccessedThroughProperty("Circle_20x201")]
		private MetroCircle.Circle_20x20 _Circle_20x201;
		[System.Runtime.CompilerServices.AccessedThroughProperty("Circle_20x202")]
		private MetroCircle.Circle_20x20 _Circle_20x202;
		[System.Runtime.CompilerServices.AccessedThroughProperty("Label23")]
		private System.Windows.Forms.Label _Label23;
		[System.Runtime.CompilerServices.AccessedThroughProperty("Label26")]
		private System.Windows.Forms.Label _Label26;
		[System.Runtime.CompilerServices.AccessedThroughProperty("Label24")]
		private System.Windows.Forms.Label _Label24;
		[System.Runtime.CompilerServices.AccessedThroughProperty("Label28")]
		private System.Windows.Forms.Label _Label28;
		[System.Runtime.CompilerServices.AccessedThroughProperty("Label27")]
		private System.Windows.Forms.Label _Label27;
		[System.Runtime.CompilerServices.AccessedThroughProperty("LinkLabelAddIncluded")]
		private System.Windows.Forms.LinkLabel _LinkLabelAddIncluded;
		[System.Runtime.CompilerServices.AccessedThroughProperty("TabPage7")]
		private System.Windows.Forms.TabPage _TabPage7;
		[System.Runtime.CompilerServices.AccessedThroughProperty("Label29")]
		private System.Windows.Forms.Label _Label29;
		[System.Runtime.CompilerServices.AccessedThroughProperty("Label30")]
		private System.Windows.Forms.Label _Label30;
		[System.Runtime.CompilerServices.AccessedThroughProperty("CheckBoxExcludeBlacklist")]
		private System.Windows.Forms.CheckBox _CheckBoxExcludeBlacklist;
		[System.Runtime.CompilerServices.AccessedThroughProperty("CheckBoxExcludeSpam")]
		private System.Windows.Forms.CheckBox _CheckBoxExcludeSpam;
		[System.Runtime.CompilerServices.AccessedThroughProperty("ComboBoxRangeUnit")]
		private System.Windows.Forms.ComboBox _ComboBoxRangeUnit;
		[System.Runtime.CompilerServices.AccessedThroughProperty("NumericUpDownRangeInterval")]
		private System.Windows.Forms.NumericUpDown _NumericUpDownRangeInterval;
		/// <summary>
		/// Each picker's Value holds a full DateTime, with both date and time, whatever its Format
		/// displays.
		/// </summary>
		[System.Runtime.CompilerServices.AccessedThroughProperty("DateTimePickerDate")]
		private System.Windows.Forms.DateTimePicker _DateTimePickerDate;
		[System.Runtime.CompilerServices.AccessedThroughProperty("DateTimePickerTime")]
		private System.Windows.Forms.DateTimePicker _DateTimePickerTime;
		[System.Runtime.CompilerServices.AccessedThroughProperty("RadioButtonArchiveOnlyOlderRange")]
		private System.Windows.Forms.RadioButton _RadioButtonArchiveOnlyOlderRange;
		[System.Runtime.CompilerServices.AccessedThroughProperty("RadioButtonArchiveOnlyOlderDate")]
		private System.Windows.Forms.RadioButton _RadioButtonArchiveOnlyOlderDate;
		[System.Runtime.CompilerServices.AccessedThroughProperty("CheckBoxArchiveOnlyOlder")]
		private System.Windows.Forms.CheckBox _CheckBoxArchiveOnlyOlder;
		/// <summary>
		/// MboxProfileForm has no counterpart to this check box.
		/// </summary>
		[System.Runtime.CompilerServices.AccessedThroughProperty("CheckBoxExcludeRead")]
		private System.Windows.Forms.CheckBox _CheckBoxExcludeRead;
		[System.Runtime.CompilerServices.AccessedThroughProperty("Label34")]
		private System.Windows.Forms.Label _Label34;
		[System.Runtime.CompilerServices.AccessedThroughProperty("Label31")]
		private System.Windows.Forms.Label _Label31;
		[System.Runtime.CompilerServices.AccessedThroughProperty("Label35")]
		private System.Windows.Forms.Label _Label35;
		[System.Runtime.CompilerServices.AccessedThroughProperty("Label36")]
		private System.Windows.Forms.Label _Label36;
		[System.Runtime.CompilerServices.AccessedThroughProperty("Label39")]
		private System.Windows.Forms.Label _Label39;
		/// <summary>
		/// These three fields back the Label38, Label37 and Label40 properties declared above.
		/// </summary>
		[System.Runtime.CompilerServices.AccessedThroughProperty("Label38")]
		private System.Windows.Forms.Label _Label38;
		[System.Runtime.CompilerServices.AccessedThroughProperty("Label37")]
		private System.Windows.Forms.Label _Label37;
		[System.Runtime.CompilerServices.AccessedThroughProperty("Label40")]
		private System.Windows.Forms.Label _Label40;
		[System.Runtime.CompilerServices.AccessedThroughProperty("TabPage5")]
		private System.Windows.Forms.TabPage _TabPage5;
		/// <summary>
		/// Backing field of the Label2 property above; Label3 further down backs the Label3
		/// property.
		/// </summary>
		[System.Runtime.CompilerServices.AccessedThroughProperty("Label2")]
		private System.Windows.Forms.Label _Label2;
		/// <summary>
		/// With three column headers, a Details view shows an item's text and two subitems; any
		/// further subitems are kept but not displayed.
		/// </summary>
		[System.Runtime.CompilerServices.AccessedThroughProperty("ListViewUsers")]
		private System.Windows.Forms.ListView _ListViewUsers;
		[System.Runtime.CompilerServices.AccessedThroughProperty("ColumnHeader1")]
		private System.Windows.Forms.ColumnHeader _ColumnHeader1;
		[System.Runtime.CompilerServices.AccessedThroughProperty("ColumnHeader2")]
		private System.Windows.Forms.ColumnHeader _ColumnHeader2;
		[System.Runtime.CompilerServices.AccessedThroughProperty("ColumnHeader3")]
		private System.Windows.Forms.ColumnHeader _ColumnHeader3;
		[System.Runtime.CompilerServices.AccessedThroughProperty("TableLayoutPanel1")]
		private System.Windows.Forms.TableLayoutPanel _TableLayoutPanel1;
		[System.Runtime.CompilerServices.AccessedThroughProperty("Panel1")]
		private System.Windows.Forms.Panel _Panel1;
		[System.Runtime.CompilerServices.AccessedThroughProperty("Panel2")]
		private System.Windows.Forms.Panel _Panel2;
		[System.Runtime.CompilerServices.AccessedThroughProperty("Label3")]
		private System.Windows.Forms.Label _Label3;
		/// <summary>
		/// Like CheckBoxExcludeRead, this check box has no counterpart in MboxProfileForm.
		/// </summary>
		[System.Runtime.CompilerServices.AccessedThroughProperty("CheckBoxAllowDuplicates")]
		private System.Windows.Forms.CheckBox _CheckBoxAllowDuplicates;
		
		/// <summary>
		/// One IniFile per form instance, built in the constructor before InitializeComponent.
		/// </summary>
		private norroRo.Class.IniFile iniFile;
		/// <summary>
		/// These internal fields can be read and written by any type in the assembly; none is set
		/// in the constructor, so each starts as false, null or 0.
		/// </summary>
		internal bool accountChanged;
		internal string accountTitle;
		internal bool hasPendingEdits;
		internal string pendingValue;
		internal int retryCount;
		internal string mailServerName;
		internal string mailServerPath;
		internal string mailServerFolder;
		/// <summary>
		/// None of these private settings fields is set in the constructor, so each holds null,
		/// false or 0 until form code assigns it.
		/// </summary>
		private string stringSetting1;
		private string stringSetting2;
		private int intSetting1;
		private string stringSetting3;
		private string stringSetting4;
		private int intSetting2;
		private bool flagSetting1;
		private int intSetting3;
		private string stringSetting5;
		private string stringSetting6;
		private bool flagSetting2;
		private bool flagSetting3;
		private bool flagSetting4;
		private bool flagSetting5;
		private int intSetting4;
		private long longSetting1;
		private long longSetting2;
		private int intSetting5;
		private int intSetting6;
		private int intSetting7;
		private int intSetting8;
		private int intSetting9;
		private int intSetting10;
		private bool flagSetting6;
		/// <summary>
		/// Null until a ListView item collection is assigned to it.
		/// </summary>
		private System.Windows.Forms.ListView.ListViewItemCollection listItems;

		/// <summary>
		/// The handlers are attached before InitializeComponent, but Load and FormClosed only fire
		/// once the form is shown and closed, and by then iniFile already exists.
		/// </summary>
		public AccountSettingsForm()
		{
			this.Load += new System.EventHandler(this.AccountSettingsForm_Load);
			this.FormClosed += new System.Windows.Forms.FormClosedEventHandler(this.AccountSettingsForm_FormClosed);
			// Dialogs3.GlobalState.Separator is read once here, and its value at that moment is
			// passed to the new IniFile.
			this.iniFile = new norroRo.Class.IniFile(Dialogs3.GlobalState.Separator);
			// Runs last, so iniFile and the event wiring are in place before any control setup in
			// InitializeComponent.
			this.InitializeComponent();
		}
	}
}
