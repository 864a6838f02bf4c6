namespace Dialogs
{
	using System;
	using System.ComponentModel;
	using System.Runtime.CompilerServices;
	using System.Windows.Forms;
	using App.Dialogs.WindowsMail;
	using Dialogs2;
	using Dialogs3;
	using Microsoft.VisualBasic.CompilerServices;

	[DesignerGenerated]
	internal partial class AboutForm : Form
	{
		private IContainer components;

		[AccessedThroughProperty("Label7")]
		private Label _Label7;

		[AccessedThroughProperty("LabelHeader")]
		private Label _LabelHeader;

		[AccessedThroughProperty("PictureBox2")]
		private PictureBox _PictureBox2;

		[AccessedThroughProperty("ToolTip1")]
		private ToolTip _ToolTip1;

		[AccessedThroughProperty("PictureBox1")]
		private PictureBox _PictureBox1;

		[AccessedThroughProperty("LabelVersion")]
		private Label _LabelVersion;

		[AccessedThroughProperty("ButtonPaste")]
		private Button _ButtonPaste;

		[AccessedThroughProperty("PictureBoxPaste")]
		private PictureBox _PictureBoxPaste;

		[AccessedThroughProperty("ButtonHelp")]
		private Button _ButtonHelp;

		[AccessedThroughProperty("PictureBoxHelp")]
		private PictureBox _PictureBoxHelp;

		[AccessedThroughProperty("LinkLabel1")]
		private LinkLabel _LinkLabel1;

		[AccessedThroughProperty("Label5")]
		private Label _Label5;

		[AccessedThroughProperty("Label4")]
		private Label _Label4;

		[AccessedThroughProperty("TextBox1")]
		private TextBox _TextBox1;

		[AccessedThroughProperty("Button1")]
		private Button _Button1;

		[AccessedThroughProperty("BackgroundWorker1")]
		private BackgroundWorker _BackgroundWorker1;

		[AccessedThroughProperty("Circle_16x161")]
		private MetroCircle.Circle_16x16 _Circle_16x161;

		[AccessedThroughProperty("Label21")]
		private Label _Label21;

		private norroRo.Class.IniFile iniFile;

		private int checkResult;

		private string enteredKey;

		private int checkState;

		private string statusText;

		private bool checkRunning;

		private bool checkDone;

		private string message;

		[NonSerialized]
		internal static StringResolver Resolver;

		public AboutForm()
		{
			base.Load += __n4bf5122f344554c53bde2ebb;
			base.FormClosing += __n4bf5122f344554c53bde2ebb;
			iniFile = new norroRo.Class.IniFile(GlobalState.Separator);
			enteredKey = null;
			checkRunning = false;
			checkDone = false;
			kzt();
		}

		static AboutForm()
		{
			TypeRegistry.hdk(typeof(AboutForm));
		}
	}
}
