#pragma warning disable 1591
using norroRo.Class;
namespace App.Core
{
    [global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
    internal partial class ArchiveSettingsForm : System.Windows.Forms.Form
    {
		private System.ComponentModel.IContainer components;
		[System.Runtime.CompilerServices.AccessedThroughProperty("Button1")]
		private System.Windows.Forms.Button _Button1;
		[System.Runtime.CompilerServices.AccessedThroughProperty("TabControl1")]
		private System.Windows.Forms.TabControl _TabControl1;
		[System.Runtime.CompilerServices.AccessedThroughProperty("TabPage1")]
		private System.Windows.Forms.TabPage _TabPage1;
		[System.Runtime.CompilerServices.AccessedThroughProperty("TabPage2")]
		private System.Windows.Forms.TabPage _TabPage2;
		[System.Runtime.CompilerServices.AccessedThroughProperty("Label4")]
		private System.Windows.Forms.Label _Label4;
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
		[System.Runtime.CompilerServices.AccessedThroughProperty("Timer1")]
		private System.Windows.Forms.Timer _Timer1;
		[System.Runtime.CompilerServices.AccessedThroughProperty("BackgroundWorker1")]
		private System.ComponentModel.BackgroundWorker _BackgroundWorker1;
		[System.Runtime.CompilerServices.AccessedThroughProperty("BackgroundWorker2")]
		private System.ComponentModel.BackgroundWorker _BackgroundWorker2;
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
		[System.Runtime.CompilerServices.AccessedThroughProperty("Label36")]
		private System.Windows.Forms.Label _Label36;
		[System.Runtime.CompilerServices.AccessedThroughProperty("Label39")]
		private System.Windows.Forms.Label _Label39;
		[System.Runtime.CompilerServices.AccessedThroughProperty("Label38")]
		private System.Windows.Forms.Label _Label38;
		[System.Runtime.CompilerServices.AccessedThroughProperty("Label37")]
		private System.Windows.Forms.Label _Label37;
		[System.Runtime.CompilerServices.AccessedThroughProperty("Label40")]
		private System.Windows.Forms.Label _Label40;
		[System.Runtime.CompilerServices.AccessedThroughProperty("ComboBoxAccountEmail")]
		private System.Windows.Forms.ComboBox _ComboBoxAccountEmail;
		[System.Runtime.CompilerServices.AccessedThroughProperty("TabPage5")]
		private System.Windows.Forms.TabPage _TabPage5;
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
		[System.Runtime.CompilerServices.AccessedThroughProperty("Circle_64x641")]
		private MetroCircle.Circle_64x64 _Circle_64x641;
		[System.Runtime.CompilerServices.AccessedThroughProperty("TableLayoutPanel1")]
		private System.Windows.Forms.TableLayoutPanel _TableLayoutPanel1;
		[System.Runtime.CompilerServices.AccessedThroughProperty("Panel1")]
		private System.Windows.Forms.Panel _Panel1;
		[System.Runtime.CompilerServices.AccessedThroughProperty("Panel2")]
		private System.Windows.Forms.Panel _Panel2;
		[System.Runtime.CompilerServices.AccessedThroughProperty("Label3")]
		private System.Windows.Forms.Label _Label3;
		[System.Runtime.CompilerServices.AccessedThroughProperty("CheckBoxAllowDuplicates")]
		private System.Windows.Forms.CheckBox _CheckBoxAllowDuplicates;
		[System.Runtime.CompilerServices.AccessedThroughProperty("ServiceController1")]
		private System.ServiceProcess.ServiceController _ServiceController1;
		private IniFile iniFile;
		internal bool ArchiveEnabled;
		internal string SelectedAccount;
		private App.Models.AccountProfile accountProfile;
		private int workIndex;
		private string workText1;
		private string workText2;
		private bool isBusy;
		private bool isCancelled;
		private bool isDone;
		private int progressValue;
		private long totalSize;
		private long processedSize;
		private int countTotal;
		private int countArchived;
		private int countDeleted;
		private int countSkipped;
		private int countFailed;
		private int countFolders;
		private bool hasChanges;
		private System.Windows.Forms.ListView.ListViewItemCollection userItems;
		[System.NonSerialized]
		internal static Dialogs2.StringResolver Strings;

		public ArchiveSettingsForm()
		{
			Load += new System.EventHandler(Form_Load);
			Shown += new System.EventHandler(Form_Shown);
			FormClosing += new System.Windows.Forms.FormClosingEventHandler(Form_FormClosing);
			FormClosed += new System.Windows.Forms.FormClosedEventHandler(Form_FormClosed);
			iniFile = new IniFile(Dialogs3.GlobalState.Separator);
			InitializeComponent();
		}

		private delegate void DataCallback(App.Models.AccountProfile profile);
    }
}
#pragma warning restore 1591
