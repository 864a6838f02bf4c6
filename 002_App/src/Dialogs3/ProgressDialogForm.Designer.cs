using MetroCircle;
using Microsoft.VisualBasic.CompilerServices;
using System;
using System.ComponentModel;
using System.Drawing.Drawing2D;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using norroRo.Class;

namespace Dialogs3
{
	[DesignerGenerated]
	internal partial class ProgressDialogForm : Form
	{
		public ProgressDialogForm()
		{
			base.Load += new EventHandler(ProgressDialogForm_Load);
			base.FormClosing += new FormClosingEventHandler(ProgressDialogForm_FormClosing);
			base.FormClosed += new FormClosedEventHandler(ProgressDialogForm_FormClosed);
			this.InitializeComponent();
		}

		private IContainer components;
		[AccessedThroughProperty("Button2")]
		private Button _Button2;
		[AccessedThroughProperty("Button1")]
		private Button _Button1;
		[AccessedThroughProperty("Label6")]
		private Label _Label6;
		[AccessedThroughProperty("Label7")]
		private Label _Label7;
		[AccessedThroughProperty("TextBox1")]
		private TextBox _TextBox1;
		[AccessedThroughProperty("Label2")]
		private Label _Label2;
		[AccessedThroughProperty("Label1")]
		private Label _Label1;
		[AccessedThroughProperty("PictureBox1")]
		private PictureBox _PictureBox1;
		[AccessedThroughProperty("ToolTipIllegalChars")]
		private ToolTip _ToolTipIllegalChars;
		[AccessedThroughProperty("Circle_16x161")]
		private Circle_16x16 _Circle_16x161;
		[AccessedThroughProperty("BackgroundWorker1")]
		private BackgroundWorker _BackgroundWorker1;
		internal string SourcePath;
		internal string TargetPath;
		internal string ArchiveName;
		private string NameWithoutDomain;
		private string Domain;
	}
}
