using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using System.ComponentModel;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using Dialogs3;
using norroRo.Class;

namespace App.Export
{
	[DesignerGenerated]
	internal partial class UserAccountForm : Form
	{
		public UserAccountForm()
		{
			base.FormClosed += this.UserAccountForm_FormClosed;
			base.Resize += this.UserAccountForm_Resize;
			base.Load += this.UserAccountForm_Load;
			base.Shown += this.UserAccountForm_Shown;
			_ini = new IniFile(GlobalState.Separator);
			_treeViewSelectedItemIsLoading = false;
			_resizeLongestString = -1;
			InitializeComponent();
		}

		private IContainer components;
		[AccessedThroughProperty("TabControl1")]
		private TabControl _TabControl1;
		[AccessedThroughProperty("TabPage1")]
		private TabPage _TabPage1;
		[AccessedThroughProperty("TabPage2")]
		private TabPage _TabPage2;
		[AccessedThroughProperty("Button2")]
		private Button _Button2;
		[AccessedThroughProperty("Button1")]
		private Button _Button1;
		[AccessedThroughProperty("Label7")]
		private Label _Label7;
		[AccessedThroughProperty("Label6")]
		private Label _Label6;
		[AccessedThroughProperty("TabPage3")]
		private TabPage _TabPage3;
		[AccessedThroughProperty("TextBoxUserName")]
		private TextBox _TextBoxUserName;
		[AccessedThroughProperty("Label1")]
		private Label _Label1;
		[AccessedThroughProperty("TextBoxFullName")]
		private TextBox _TextBoxFullName;
		[AccessedThroughProperty("Label2")]
		private Label _Label2;
		[AccessedThroughProperty("CheckBoxAccountIsDisabled")]
		private CheckBox _CheckBoxAccountIsDisabled;
		[AccessedThroughProperty("CheckBoxMustChangePassword")]
		private CheckBox _CheckBoxMustChangePassword;
		[AccessedThroughProperty("TextBoxDescription")]
		private TextBox _TextBoxDescription;
		[AccessedThroughProperty("Label3")]
		private Label _Label3;
		[AccessedThroughProperty("CheckBoxCannotChangePassword")]
		private CheckBox _CheckBoxCannotChangePassword;
		[AccessedThroughProperty("CheckBoxUserHasWebAccess")]
		private CheckBox _CheckBoxUserHasWebAccess;
		[AccessedThroughProperty("CheckBoxUserIsAdmin")]
		private CheckBox _CheckBoxUserIsAdmin;
		[AccessedThroughProperty("Label4")]
		private Label _Label4;
		[AccessedThroughProperty("Label5")]
		private Label _Label5;
		[AccessedThroughProperty("TextBoxConfirmPassword")]
		private TextBox _TextBoxConfirmPassword;
		[AccessedThroughProperty("Label8")]
		private Label _Label8;
		[AccessedThroughProperty("TextBoxPassword")]
		private TextBox _TextBoxPassword;
		[AccessedThroughProperty("Timer1")]
		private System.Windows.Forms.Timer _Timer1;
		[AccessedThroughProperty("ListViewProfiles")]
		private ListView _ListViewProfiles;
		[AccessedThroughProperty("GroupBox1")]
		private GroupBox _GroupBox1;
		[AccessedThroughProperty("ColumnHeader1")]
		private ColumnHeader _ColumnHeader1;
		[AccessedThroughProperty("ImageListProfiles")]
		private ImageList _ImageListProfiles;
		[AccessedThroughProperty("GroupBox2")]
		private GroupBox _GroupBox2;
		[AccessedThroughProperty("ListViewArchives")]
		private ListView _ListViewArchives;
		[AccessedThroughProperty("ColumnHeader2")]
		private ColumnHeader _ColumnHeader2;
		[AccessedThroughProperty("ImageListArchives")]
		private ImageList _ImageListArchives;
		[AccessedThroughProperty("TableLayoutPanel1")]
		private TableLayoutPanel _TableLayoutPanel1;
		[AccessedThroughProperty("ListViewPrivileges")]
		private ListView _ListViewPrivileges;
		[AccessedThroughProperty("ColumnHeader23")]
		private ColumnHeader _ColumnHeader23;
		[AccessedThroughProperty("ColumnHeader24")]
		private ColumnHeader _ColumnHeader24;
		private IniFile _ini;
		private bool _treeViewSelectedItemIsLoading;
		private int _resizeLastWidth;
		private int _resizeLongestString;
		internal string SelectedProfile;
		internal string SelectedArchive;
	}
}
