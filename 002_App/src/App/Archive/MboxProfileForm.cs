/*
 * Declares the control fields and the constructor of a Windows Forms dialog whose controls carry a
 * profile name, an mbox path picked through an OpenFileDialog, archiving-mode radio buttons, an
 * age filter by date or by range, exclusion check boxes and a three-column user list. The
 * constructor attaches the Load and FormClosed handlers, builds one IniFile from
 * Dialogs3.GlobalState.Separator and then calls InitializeComponent, in that order. Control fields
 * are private and tagged with AccessedThroughProperty, so other members reach each control through
 * the property the tag names. The plain fields after the controls hold per-instance state that the
 * constructor never sets.
 */
using System;
using System.ComponentModel;
using System.Windows.Forms;
using MetroCircle;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using norroRo.Class;

namespace App.Archive
{
	[DesignerGenerated()]
	internal partial class MboxProfileForm : System.Windows.Forms.Form
	{
		/// <summary>
		/// By WinForms convention InitializeComponent fills this container with the form's
		/// non-visual components, such as the Timer and BackgroundWorker, so they are disposed
		/// together with the form; it is null until then.
		/// </summary>
		private System.ComponentModel.IContainer components;
		/// <summary>
		/// The string in each AccessedThroughProperty tag must match the name of the property that
		/// wraps the field, so renaming a field or its property means updating the tag as well.
		/// </summary>
		[System.Runtime.CompilerServices.AccessedThroughProperty("Button1")]
		private System.Windows.Forms.Button _Button1;
		[System.Runtime.CompilerServices.AccessedThroughProperty("TabControl1")]
		private System.Windows.Forms.TabControl _TabControl1;
		[System.Runtime.CompilerServices.AccessedThroughProperty("TabPage1")]
		private System.Windows.Forms.TabPage _TabPage1;
		[System.Runtime.CompilerServices.AccessedThroughProperty("Label4")]
		private System.Windows.Forms.Label _Label4;
		[System.Runtime.CompilerServices.AccessedThroughProperty("TabPage3")]
		private System.Windows.Forms.TabPage _TabPage3;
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
		/// Tick is raised on the UI thread, so its handler may touch controls directly, unlike the
		/// BackgroundWorker below.
		/// </summary>
		[System.Runtime.CompilerServices.AccessedThroughProperty("Timer1")]
		private System.Windows.Forms.Timer _Timer1;
		/// <summary>
		/// DoWork runs on a thread-pool thread, so any work that updates these controls has to go
		/// through ProgressChanged, RunWorkerCompleted or Invoke, never touch them straight from
		/// DoWork.
		/// </summary>
		[System.Runtime.CompilerServices.AccessedThroughProperty("BackgroundWorker1")]
		private System.ComponentModel.BackgroundWorker _BackgroundWorker1;
		[System.Runtime.CompilerServices.AccessedThroughProperty("Circle_20x202")]
		private MetroCircle.Circle_20x20 _Circle_20x202;
		[System.Runtime.CompilerServices.AccessedThroughProperty("TabPage2")]
		private System.Windows.Forms.TabPage _TabPage2;
		[System.Runtime.CompilerServices.AccessedThroughProperty("Label29")]
		private System.Windows.Forms.Label _Label29;
		[System.Runtime.CompilerServices.AccessedThroughProperty("Label30")]
		private System.Windows.Forms.Label _Label30;
		[System.Runtime.CompilerServices.AccessedThroughProperty("CheckBoxExcludeBlacklist")]
		private System.Windows.Forms.CheckBox _CheckBoxExcludeBlacklist;
		[System.Runtime.CompilerServices.AccessedThroughProperty("CheckBoxExcludeSpam")]
		private System.Windows.Forms.CheckBox _CheckBoxExcludeSpam;
		/// <summary>
		/// Interval value and unit are separate controls; ComboBox.SelectedIndex is -1 while
		/// nothing is selected, so code that reads the unit has to handle that case.
		/// </summary>
		[System.Runtime.CompilerServices.AccessedThroughProperty("ComboBoxRangeUnit")]
		private System.Windows.Forms.ComboBox _ComboBoxRangeUnit;
		[System.Runtime.CompilerServices.AccessedThroughProperty("NumericUpDownRangeInterval")]
		private System.Windows.Forms.NumericUpDown _NumericUpDownRangeInterval;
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
		[System.Runtime.CompilerServices.AccessedThroughProperty("Label31")]
		private System.Windows.Forms.Label _Label31;
		[System.Runtime.CompilerServices.AccessedThroughProperty("Label35")]
		private System.Windows.Forms.Label _Label35;
		[System.Runtime.CompilerServices.AccessedThroughProperty("TextBoxProfileName")]
		private System.Windows.Forms.TextBox _TextBoxProfileName;
		[System.Runtime.CompilerServices.AccessedThroughProperty("Label5")]
		private System.Windows.Forms.Label _Label5;
		[System.Runtime.CompilerServices.AccessedThroughProperty("TextBoxMboxPath")]
		private System.Windows.Forms.TextBox _TextBoxMboxPath;
		[System.Runtime.CompilerServices.AccessedThroughProperty("ButtonSelectMboxFile")]
		private System.Windows.Forms.Button _ButtonSelectMboxFile;
		/// <summary>
		/// ShowDialog blocks until the user closes the dialog, and FileName only holds a chosen
		/// path when it returns DialogResult.OK.
		/// </summary>
		[System.Runtime.CompilerServices.AccessedThroughProperty("OpenFileDialog1")]
		private System.Windows.Forms.OpenFileDialog _OpenFileDialog1;
		[System.Runtime.CompilerServices.AccessedThroughProperty("TabPage4")]
		private System.Windows.Forms.TabPage _TabPage4;
		/// <summary>
		/// With three column headers, a Details view shows an item's text and its first two
		/// subitems; any further subitems are kept but not displayed.
		/// </summary>
		[System.Runtime.CompilerServices.AccessedThroughProperty("ListViewUsers")]
		private System.Windows.Forms.ListView _ListViewUsers;
		[System.Runtime.CompilerServices.AccessedThroughProperty("ColumnHeader1")]
		private System.Windows.Forms.ColumnHeader _ColumnHeader1;
		[System.Runtime.CompilerServices.AccessedThroughProperty("ColumnHeader2")]
		private System.Windows.Forms.ColumnHeader _ColumnHeader2;
		[System.Runtime.CompilerServices.AccessedThroughProperty("ColumnHeader3")]
		private System.Windows.Forms.ColumnHeader _ColumnHeader3;
		[System.Runtime.CompilerServices.AccessedThroughProperty("Label2")]
		private System.Windows.Forms.Label _Label2;
		
		/// <summary>
		/// One IniFile per form instance, created in the constructor and kept for the life of the
		/// form.
		/// </summary>
		private norroRo.Class.IniFile iniFile;
		/// <summary>
		/// Internal, so other types in the assembly can read or set it; it stays false until
		/// something assigns it.
		/// </summary>
		internal bool mboxLoaded;
		/// <summary>
		/// Null until assigned, because the constructor does not set it.
		/// </summary>
		internal string selectedMboxPath;
		/// <summary>
		/// None of these private settings fields is set in the constructor, so each starts as null,
		/// false or 0.
		/// </summary>
		private string stringSetting1;
		private string stringSetting2;
		private bool flagSetting1;
		private bool flagSetting2;
		private bool flagSetting3;
		private int intSetting1;
		private long longSetting1;
		private long longSetting2;
		private int intSetting2;
		private int intSetting3;
		private int intSetting4;
		/// <summary>
		/// Null until some member assigns a ListView item collection to it.
		/// </summary>
		private System.Windows.Forms.ListView.ListViewItemCollection listItems;

		/// <summary>
		/// Load and FormClosed only fire later, when the form is shown and closed, so by then
		/// iniFile is already built and InitializeComponent has already run.
		/// </summary>
		public MboxProfileForm()
		{
			this.Load += new System.EventHandler(this.MboxProfileForm_Load);
			this.FormClosed += new System.Windows.Forms.FormClosedEventHandler(this.MboxProfileForm_FormClosed);
			this.iniFile = new norroRo.Class.IniFile(Dialogs3.GlobalState.Separator);
			this.InitializeComponent();
		}
	}
}
