/*
 * Declares a Windows Forms dialog built from a TabControl with four tab pages, radio buttons,
 * check boxes, a numeric interval with a unit combo box, date and time pickers, a profile name
 * box, a file path box with an OpenFileDialog, a three-column users list view, a Timer and a
 * BackgroundWorker. Its static constructor only registers the type with TypeRegistry and runs no
 * assembly check. Each instance creates its own IniFile from GlobalState.Separator, attaches the
 * Load and FormClosed handlers, and then calls InitializeComponent. The fields isDirty and
 * profilePath are the internal instance state that other code in the assembly can reach.
 */
namespace App.Export
{
	[global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated]
	internal partial class ProfileForm : global::System.Windows.Forms.Form
	{
		private global::System.ComponentModel.IContainer components;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("Button1")]
		private global::System.Windows.Forms.Button _Button1;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("TabControl1")]
		private global::System.Windows.Forms.TabControl _TabControl1;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("TabPage1")]
		private global::System.Windows.Forms.TabPage _TabPage1;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("Label4")]
		private global::System.Windows.Forms.Label _Label4;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("TabPage3")]
		private global::System.Windows.Forms.TabPage _TabPage3;

		/// <summary>
		/// Windows Forms groups radio buttons by parent container, so if this button and
		/// RadioButtonDynamicArchiving share a parent, checking one clears the other.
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
		/// A Windows Forms Timer raises Tick on the UI thread only while Enabled is true, so its
		/// handler may touch controls directly but blocks the form while it runs.
		/// </summary>
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("Timer1")]
		private global::System.Windows.Forms.Timer _Timer1;

		/// <summary>
		/// DoWork runs on a thread-pool thread and must not touch controls. ProgressChanged and
		/// RunWorkerCompleted are raised through the context captured by RunWorkerAsync, which is
		/// the UI thread when it is started from a form event.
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
		/// SelectedIndex is -1 while no item is chosen, so code that reads the unit has to handle
		/// that case.
		/// </summary>
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("ComboBoxRangeUnit")]
		private global::System.Windows.Forms.ComboBox _ComboBoxRangeUnit;

		/// <summary>
		/// Value is a decimal that must lie between Minimum and Maximum; assigning anything outside
		/// that range throws ArgumentOutOfRangeException, so a stored number has to be brought into
		/// range before it is loaded.
		/// </summary>
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("NumericUpDownRangeInterval")]
		private global::System.Windows.Forms.NumericUpDown _NumericUpDownRangeInterval;

		/// <summary>
		/// Each picker holds a full DateTime in Value, and assigning a value outside
		/// MinDate..MaxDate throws ArgumentOutOfRangeException.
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

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("TextBoxProfileName")]
		private global::System.Windows.Forms.TextBox _TextBoxProfileName;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("Label5")]
		private global::System.Windows.Forms.Label _Label5;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("TextBoxDbxPath")]
		private global::System.Windows.Forms.TextBox _TextBoxDbxPath;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("ButtonSelectDbxFile")]
		private global::System.Windows.Forms.Button _ButtonSelectDbxFile;

		/// <summary>
		/// ShowDialog returns DialogResult.OK only when the user confirms a file; after a cancel,
		/// FileName keeps whatever it held before.
		/// </summary>
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("OpenFileDialog1")]
		private global::System.Windows.Forms.OpenFileDialog _OpenFileDialog1;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("TabPage4")]
		private global::System.Windows.Forms.TabPage _TabPage4;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("ListViewUsers")]
		private global::System.Windows.Forms.ListView _ListViewUsers;

		/// <summary>
		/// In Details view, subitems of each ListViewItem line up by index with ColumnHeader1 to
		/// ColumnHeader3, and the item's own Text fills the first column.
		/// </summary>
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("ColumnHeader1")]
		private global::System.Windows.Forms.ColumnHeader _ColumnHeader1;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("ColumnHeader2")]
		private global::System.Windows.Forms.ColumnHeader _ColumnHeader2;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("ColumnHeader3")]
		private global::System.Windows.Forms.ColumnHeader _ColumnHeader3;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("Label2")]
		private global::System.Windows.Forms.Label _Label2;

		/// <summary>
		/// Assigned in the constructor before InitializeComponent, so any event raised while
		/// control properties are being set already finds it non-null.
		/// </summary>
		private global::norroRo.Class.IniFile settingsIni;

		/// <summary>
		/// Starts false and is internal, so other code in the assembly can read it after the dialog
		/// closes.
		/// </summary>
		internal bool isDirty;

		/// <summary>
		/// Stays null until a caller or handler assigns it.
		/// </summary>
		internal string profilePath;

		/// <summary>
		/// These private fields keep their defaults (null, false or 0) until a handler assigns
		/// them.
		/// </summary>
		private string textValue1;

		private string textValue2;

		private bool flagValue1;

		private bool flagValue2;

		private bool flagValue3;

		private int intValue1;

		private long longValue1;

		private long longValue2;

		private int intValue2;

		private int intValue3;

		private int intValue4;

		/// <summary>
		/// A ListViewItemCollection is bound to the ListView passed to its constructor, so changes
		/// made through it alter that list view's items directly.
		/// </summary>
		private global::System.Windows.Forms.ListView.ListViewItemCollection userItems;

		[field: global::System.NonSerialized]
		internal static global::Dialogs2.StringResolver resourceLookup;

		/// <summary>
		/// Runs once before first use of the type. Type.GetTypeFromHandle on
		/// typeof(ProfileForm).TypeHandle returns the same Type object that typeof gives.
		/// </summary>
		static ProfileForm()
		{
			global::System.RuntimeTypeHandle typeHandle = typeof(global::App.Export.ProfileForm).TypeHandle;
			global::App.Dialogs.WindowsMail.TypeRegistry.Register(global::System.Type.GetTypeFromHandle(typeHandle));
		}

		public ProfileForm()
		{
			this.Load += this.ProfileForm_Load;
			this.FormClosed += this.ProfileForm_FormClosed;
			this.settingsIni = new global::norroRo.Class.IniFile(global::Dialogs3.GlobalState.Separator);
			this.InitializeComponent();
		}
	}
}
