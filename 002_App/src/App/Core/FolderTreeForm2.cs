/*
 * Declares the control fields and the constructor of a Windows Forms dialog built around a
 * TreeView with an ImageList, a context menu, buttons, a check box and a BackgroundWorker. The
 * constructor copies connection values (host, port, SSL flag, user, password and a timeout) from
 * the controls of App.Dialogs.WindowsMail.ProjectModule.Forms.NewProfileImap into private fields
 * before InitializeComponent runs. Because only values are stored, edits made on NewProfileImap
 * after this form is constructed are not seen here. Load, Shown, FormClosing and FormClosed
 * handlers are attached first; they fire only once the form is shown and closed.
 */
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Windows.Forms;
using MetroCircle;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace App.Core
{
	[DesignerGenerated()]
	internal partial class FolderTreeForm2 : System.Windows.Forms.Form
	{
		[System.Runtime.CompilerServices.AccessedThroughProperty("TreeView1")]
		private System.Windows.Forms.TreeView _TreeView1;
		[System.Runtime.CompilerServices.AccessedThroughProperty("ImageList1")]
		private System.Windows.Forms.ImageList _ImageList1;
		private System.ComponentModel.IContainer components;
		[System.Runtime.CompilerServices.AccessedThroughProperty("PictureBox1")]
		private System.Windows.Forms.PictureBox _PictureBox1;
		[System.Runtime.CompilerServices.AccessedThroughProperty("LabelHeader")]
		private System.Windows.Forms.Label _LabelHeader;
		[System.Runtime.CompilerServices.AccessedThroughProperty("Label21")]
		private System.Windows.Forms.Label _Label21;
		[System.Runtime.CompilerServices.AccessedThroughProperty("Label20")]
		private System.Windows.Forms.Label _Label20;
		[System.Runtime.CompilerServices.AccessedThroughProperty("Button2")]
		private System.Windows.Forms.Button _Button2;
		[System.Runtime.CompilerServices.AccessedThroughProperty("Button1")]
		private System.Windows.Forms.Button _Button1;
		[System.Runtime.CompilerServices.AccessedThroughProperty("CheckBox1")]
		private System.Windows.Forms.CheckBox _CheckBox1;
		/// <summary>
		/// DoWork runs off the UI thread, so TreeView updates from it must go through
		/// ProgressChanged, RunWorkerCompleted or Invoke.
		/// </summary>
		[System.Runtime.CompilerServices.AccessedThroughProperty("BackgroundWorker1")]
		private System.ComponentModel.BackgroundWorker _BackgroundWorker1;
		[System.Runtime.CompilerServices.AccessedThroughProperty("Circle_64x641")]
		private MetroCircle.Circle_64x64 _Circle_64x641;
		[System.Runtime.CompilerServices.AccessedThroughProperty("ContextMenuStrip1")]
		private System.Windows.Forms.ContextMenuStrip _ContextMenuStrip1;
		[System.Runtime.CompilerServices.AccessedThroughProperty("CollapseAllToolStripMenuItem")]
		private System.Windows.Forms.ToolStripMenuItem _CollapseAllToolStripMenuItem;
		[System.Runtime.CompilerServices.AccessedThroughProperty("ExpandAllToolStripMenuItem")]
		private System.Windows.Forms.ToolStripMenuItem _ExpandAllToolStripMenuItem;
		
		private norroRo.Class.IniFile iniFile;
		/// <summary>
		/// Created empty in the constructor, so it is never null afterwards.
		/// </summary>
		private System.Collections.Generic.List<string> folders;
		/// <summary>
		/// Values copied once from NewProfileImap in the constructor.
		/// </summary>
		private string accountHost;
		private int accountPort;
		private bool accountSsl;
		private string accountUser;
		private string accountPassword;
		/// <summary>
		/// Derived from NewProfileImap's timeout in seconds: 30 gives 30000, 1.5 gives 1500.
		/// </summary>
		private int timeoutMilliseconds;

		/// <summary>
		/// NewProfileImap's controls are read here, so they must hold the wanted values when this
		/// form is constructed.
		/// </summary>
		public FolderTreeForm2()
		{
			this.FormClosed += new System.Windows.Forms.FormClosedEventHandler(this.FolderTreeForm2_FormClosed);
			this.Load += new System.EventHandler(this.FolderTreeForm2_Load);
			this.Shown += new System.EventHandler(this.FolderTreeForm2_Shown);
			this.FormClosing += new System.Windows.Forms.FormClosingEventHandler(this.FolderTreeForm2_FormClosing);
			this.iniFile = new norroRo.Class.IniFile(Dialogs3.GlobalState.Separator);
			this.folders = new System.Collections.Generic.List<string>();
			this.accountHost = App.Dialogs.WindowsMail.ProjectModule.Forms.NewProfileImap.TextBoxAccountHost.Text;
			// Convert.ToInt32 on a decimal rounds to the nearest whole number, with halves going
			// to the even one: 993.5 becomes 994 and 992.5 becomes 992.
			this.accountPort = Convert.ToInt32(App.Dialogs.WindowsMail.ProjectModule.Forms.NewProfileImap.NumericUpDownAccountPort.Value);
			this.accountSsl = App.Dialogs.WindowsMail.ProjectModule.Forms.NewProfileImap.CheckBoxAccountSsl.Checked;
			this.accountUser = App.Dialogs.WindowsMail.ProjectModule.Forms.NewProfileImap.TextBoxAccountUser.Text;
			this.accountPassword = App.Dialogs.WindowsMail.ProjectModule.Forms.NewProfileImap.TextBoxAccountPassword.Text;
			TimeSpan timeout = TimeSpan.FromSeconds(Convert.ToDouble(App.Dialogs.WindowsMail.ProjectModule.Forms.NewProfileImap.NumericUpDownAccountTimeout.Value));
			// Math.Round before the cast keeps a floating-point result such as 2999.9999 from
			// being truncated to 2999.
			this.timeoutMilliseconds = (int)Math.Round(timeout.TotalMilliseconds);
			this.InitializeComponent();
		}
	}
}
