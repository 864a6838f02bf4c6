using Microsoft.VisualBasic.CompilerServices;
using System.ComponentModel;
using System.Runtime.CompilerServices;
using System.Windows.Forms;

namespace Permissions
{
	[DesignerGenerated]
	internal partial class PrivilegeEditorForm : Form
	{
		public PrivilegeEditorForm()
		{
			this.InitializeComponent();
		}

		private IContainer components;
		[AccessedThroughProperty("LabelHeader")]
		private Label _LabelHeader;
		[AccessedThroughProperty("PictureBox1")]
		private PictureBox _PictureBox1;
		[AccessedThroughProperty("Button2")]
		private Button _Button2;
		[AccessedThroughProperty("Button1")]
		private Button _Button1;
		[AccessedThroughProperty("Label21")]
		private Label _Label21;
		[AccessedThroughProperty("Label20")]
		private Label _Label20;
		[AccessedThroughProperty("GroupBox2")]
		private GroupBox _GroupBox2;
		[AccessedThroughProperty("Label5")]
		private Label _Label5;
		[AccessedThroughProperty("TextBox2")]
		private TextBox _TextBox2;
		[AccessedThroughProperty("Label4")]
		private Label _Label4;
		[AccessedThroughProperty("TextBox1")]
		private TextBox _TextBox1;
		[AccessedThroughProperty("Label3")]
		private Label _Label3;
		[AccessedThroughProperty("ComboBox3")]
		private ComboBox _ComboBox3;
		[AccessedThroughProperty("Label2")]
		private Label _Label2;
		[AccessedThroughProperty("ComboBox2")]
		private ComboBox _ComboBox2;
		[AccessedThroughProperty("Label1")]
		private Label _Label1;
		[AccessedThroughProperty("GroupBox1")]
		private GroupBox _GroupBox1;
		[AccessedThroughProperty("ComboBox1")]
		private ComboBox _ComboBox1;
	}
}
