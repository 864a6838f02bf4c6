using Microsoft.VisualBasic.CompilerServices;
using System;
using System.ComponentModel;
using System.Runtime.CompilerServices;
using System.Windows.Forms;

namespace FileProperties
{
	[DesignerGenerated]
	internal partial class FilePropertiesForm : Form
	{
		public FilePropertiesForm()
		{
			base.Load += new EventHandler(FilePropertiesForm_Load);
			base.FormClosed += new FormClosedEventHandler(FilePropertiesForm_FormClosed);
			this.InitializeComponent();
		}

		private IContainer components;
		[AccessedThroughProperty("TabControl1")]
		private TabControl _TabControl1;
		[AccessedThroughProperty("TabPage1")]
		private TabPage _TabPage1;
		[AccessedThroughProperty("PictureBox1")]
		private PictureBox _PictureBox1;
		[AccessedThroughProperty("Label7")]
		private Label _Label7;
		[AccessedThroughProperty("TextBox1")]
		private TextBox _TextBox1;
		[AccessedThroughProperty("Label4")]
		private Label _Label4;
		[AccessedThroughProperty("Label3")]
		private Label _Label3;
		[AccessedThroughProperty("Label2")]
		private Label _Label2;
		[AccessedThroughProperty("Label1")]
		private Label _Label1;
		[AccessedThroughProperty("LabelContains")]
		private Label _LabelContains;
		[AccessedThroughProperty("LabelSize")]
		private Label _LabelSize;
		[AccessedThroughProperty("LabelOwner")]
		private Label _LabelOwner;
		[AccessedThroughProperty("Label5")]
		private Label _Label5;
		[AccessedThroughProperty("Button1")]
		private Button _Button1;
		[AccessedThroughProperty("Button2")]
		private Button _Button2;
		[AccessedThroughProperty("ToolTipIllegalChars")]
		private ToolTip _ToolTipIllegalChars;
		[AccessedThroughProperty("Label6")]
		private Label _Label6;
		[AccessedThroughProperty("Label8")]
		private Label _Label8;
		[AccessedThroughProperty("Label9")]
		private Label _Label9;
		[AccessedThroughProperty("LinkLabelLinkedProfile")]
		private LinkLabel _LinkLabelLinkedProfile;
		private string _startDroppedFile;
		internal string FileName;
	}
}
