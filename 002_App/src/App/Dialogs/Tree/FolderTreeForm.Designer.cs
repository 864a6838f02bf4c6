using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Diagnostics;
using System.Drawing;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using Microsoft.VisualBasic.CompilerServices;
namespace App.Dialogs.Tree
{
	[DesignerGenerated()]
	internal partial class FolderTreeForm : Form
	{
	
		public FolderTreeForm()
		{
			Load += new System.EventHandler(this.Form_Load);
			Shown += new System.EventHandler(this.Form_Shown);
			FormClosing += new System.Windows.Forms.FormClosingEventHandler(this.Form_FormClosing);
			FormClosed += new System.Windows.Forms.FormClosedEventHandler(this.Form_FormClosed);
			iniFile = new norroRo.Class.IniFile(Dialogs3.GlobalState.Separator);
			foundDatabases = new System.Collections.Generic.List<string>();
			accountProfile = (App.Models.AccountProfile)App.Dialogs.WindowsMail.ProjectModule.Forms.NewProfileWindowsMail.ComboBoxAccountEmail.SelectedItem;
			InitializeComponent();
		}
	
		//Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
		[DebuggerNonUserCode()]
		protected override void Dispose(bool disposing)
		{
			try {
				if (disposing && components != null) {
					components.Dispose();
				}
			} finally {
				base.Dispose(disposing);
			}
		}
	
		//Wird vom Windows Form-Designer benötigt.
		private System.ComponentModel.IContainer components;
	
		//Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
		//Sie kann mit dem Windows Form-Designer modifiziert werden.
		//Verwenden Sie nicht den Code-Editor zur Bearbeitung.
		[System.Diagnostics.DebuggerStepThrough()]
		private void InitializeComponent()
		{
			this.components = new System.ComponentModel.Container();
			System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(FolderTreeForm));
			this.TreeView1 = new System.Windows.Forms.TreeView();
			this.ImageList1 = new System.Windows.Forms.ImageList(this.components);
			this.PictureBox1 = new System.Windows.Forms.PictureBox();
			this.LabelHeader = new System.Windows.Forms.Label();
			this.Label21 = new System.Windows.Forms.Label();
			this.Label20 = new System.Windows.Forms.Label();
			this.Button2 = new System.Windows.Forms.Button();
			this.Button2.Click += new System.EventHandler(this.Button2_Click);
			this.Button1 = new System.Windows.Forms.Button();
			this.Button1.Click += new System.EventHandler(this.Button1_Click);
			this.CheckBox1 = new System.Windows.Forms.CheckBox();
			this.BackgroundWorker1 = new System.ComponentModel.BackgroundWorker();
			this.BackgroundWorker1.WorkerReportsProgress = true;
			this.BackgroundWorker1.DoWork += new System.ComponentModel.DoWorkEventHandler(this.BackgroundWorker1_DoWork);
			this.BackgroundWorker1.RunWorkerCompleted += new System.ComponentModel.RunWorkerCompletedEventHandler(this.BackgroundWorker1_RunWorkerCompleted);
			this.ContextMenuStrip1 = new System.Windows.Forms.ContextMenuStrip(this.components);
			this.CollapseAllToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
			this.CollapseAllToolStripMenuItem.Click += new System.EventHandler(this.CollapseAllToolStripMenuItem_Click);
			this.ExpandAllToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
			this.ExpandAllToolStripMenuItem.Click += new System.EventHandler(this.ExpandAllToolStripMenuItem_Click);
			((System.ComponentModel.ISupportInitialize)this.PictureBox1).BeginInit();
			this.ContextMenuStrip1.SuspendLayout();
			base.SuspendLayout();
			//
			//TreeView1
			//
			this.TreeView1.BackColor = System.Drawing.SystemColors.Window;
			this.TreeView1.BorderStyle = BorderStyle.FixedSingle;
			this.TreeView1.ImageIndex = 0;
			this.TreeView1.ImageList = this.ImageList1;
			this.TreeView1.Location = new System.Drawing.Point(37, 93);
			this.TreeView1.Name = "TreeView1";
			this.TreeView1.SelectedImageIndex = 0;
			this.TreeView1.Size = new System.Drawing.Size(348, 419);
			this.TreeView1.TabIndex = 0;
			//
			//ImageList1
			//
			this.ImageList1.ImageStream = (System.Windows.Forms.ImageListStreamer) resources.GetObject("ImageList1.ImageStream");
			this.ImageList1.TransparentColor = System.Drawing.Color.Transparent;
			this.ImageList1.Images.SetKeyName(0, "New.ico");
			this.ImageList1.Images.SetKeyName(1, "Datenbanken_funken.ico");
			this.ImageList1.Images.SetKeyName(2, "Anzeigenachtabelle.ico");
			this.ImageList1.Images.SetKeyName(3, "Sql.ico");
			this.ImageList1.Images.SetKeyName(4, "backup-jpg-icon.png");
			//
			//PictureBox1
			//
			this.PictureBox1.Image = Properties.Resources.Secure_Lock_icon__1_38x38;
			this.PictureBox1.Location = new System.Drawing.Point(0, 0);
			this.PictureBox1.Name = "PictureBox1";
			this.PictureBox1.Size = new System.Drawing.Size(35, 38);
			this.PictureBox1.TabIndex = 93;
			this.PictureBox1.TabStop = false;
			//
			//LabelHeader
			//
			this.LabelHeader.AutoSize = true;
			this.LabelHeader.Location = new System.Drawing.Point(40, 0);
			this.LabelHeader.Name = "LabelHeader";
			this.LabelHeader.Size = new System.Drawing.Size(103, 39);
			this.LabelHeader.TabIndex = 94;
			this.LabelHeader.Text = "SQL Query";
			this.LabelHeader.TextAlign = System.Drawing.ContentAlignment.TopCenter;
			//
			//Label21
			//
			this.Label21.Location = new System.Drawing.Point(33, 49);
			this.Label21.Name = "Label21";
			this.Label21.Size = new System.Drawing.Size(438, 43);
			this.Label21.TabIndex = 96;
			this.Label21.Text = "Found Sqlite-Databases ";
			//
			//Label20
			//
			this.Label20.AutoSize = true;
			this.Label20.Location = new System.Drawing.Point(41, 38);
			this.Label20.Name = "Label20";
			this.Label20.Size = new System.Drawing.Size(215, 13);
			this.Label20.TabIndex = 99;
			this.Label20.Text = "Live maintenance and update your archive data";
			//
			//Button2
			//
			this.Button2.Anchor = (AnchorStyles) (AnchorStyles.Bottom | AnchorStyles.Left);
			this.Button2.Location = new System.Drawing.Point(12, 518);
			this.Button2.Name = "Button2";
			this.Button2.Size = new System.Drawing.Size(112, 29);
			this.Button2.TabIndex = 100;
			this.Button2.Text = "Reload";
			this.Button2.UseVisualStyleBackColor = true;
			//
			//Button1
			//
			this.Button1.Anchor = AnchorStyles.Bottom;
			this.Button1.Location = new System.Drawing.Point(224, 518);
			this.Button1.Name = "Button1";
			this.Button1.Size = new System.Drawing.Size(112, 29);
			this.Button1.TabIndex = 101;
			this.Button1.Text = "&Execute SQL";
			this.Button1.UseVisualStyleBackColor = true;
			//
			//CheckBox1
			//
			this.CheckBox1.Location = new System.Drawing.Point(148, 547);
			this.CheckBox1.Name = "CheckBox1";
			this.CheckBox1.Size = new System.Drawing.Size(240, 25);
			this.CheckBox1.TabIndex = 102;
			this.CheckBox1.Text = "Execute and create archive of changes plus the \'RecoveryInfo.txt\'.";
			this.CheckBox1.UseVisualStyleBackColor = true;
			//
			//ContextMenuStrip1
			//
			this.ContextMenuStrip1.BackColor = System.Drawing.SystemColors.Control;
			this.ContextMenuStrip1.Items.AddRange(new ToolStripItem[] {
				this.CollapseAllToolStripMenuItem,
				this.ExpandAllToolStripMenuItem
			});
			this.ContextMenuStrip1.Name = "ContextMenuStrip1";
			this.ContextMenuStrip1.ShowImageMargin = false;
			this.ContextMenuStrip1.Size = new System.Drawing.Size(103, 48);
			//
			//CollapseAllToolStripMenuItem
			//
			this.CollapseAllToolStripMenuItem.Name = "CollapseAllToolStripMenuItem";
			this.CollapseAllToolStripMenuItem.Text = "Collapse all";
			//
			//ExpandAllToolStripMenuItem
			//
			this.ExpandAllToolStripMenuItem.Name = "ExpandAllToolStripMenuItem";
			this.ExpandAllToolStripMenuItem.Text = "Expand all";
			//
			//FolderTreeForm
			//
			this.AutoScaleDimensions = new System.Drawing.SizeF(6f, 13f);
			this.AutoScaleMode = AutoScaleMode.Font;
			this.ClientSize = new System.Drawing.Size(424, 584);
			this.Controls.Add(this.CheckBox1);
			this.Controls.Add(this.Button1);
			this.Controls.Add(this.Button2);
			this.Controls.Add(this.TreeView1);
			this.Controls.Add(this.Label21);
			this.Controls.Add(this.Label20);
			this.Controls.Add(this.LabelHeader);
			this.Controls.Add(this.PictureBox1);
			this.FormBorderStyle = FormBorderStyle.FixedDialog;
			this.MaximizeBox = false;
			this.MinimizeBox = false;
			this.Name = "FolderTreeForm";
			this.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent;
			this.Text = "Custom SQL Query";
			((System.ComponentModel.ISupportInitialize)this.PictureBox1).EndInit();
			this.ContextMenuStrip1.ResumeLayout(false);
			base.ResumeLayout(false);
		}
		internal TreeView TreeView1;
		internal System.Windows.Forms.ImageList ImageList1;
		internal PictureBox PictureBox1;
		internal Label LabelHeader;
		internal Label Label21;
		internal Label Label20;
		internal Button Button2;
		internal Button Button1;
		internal CheckBox CheckBox1;
		internal MetroCircle.Circle_64x64 Circle_64x641;
		internal System.ComponentModel.BackgroundWorker BackgroundWorker1;
		internal ContextMenuStrip ContextMenuStrip1;
		internal ToolStripMenuItem CollapseAllToolStripMenuItem;
		internal ToolStripMenuItem ExpandAllToolStripMenuItem;
	
		private norroRo.Class.IniFile iniFile;
		private System.Collections.Generic.List<string> foundDatabases;
		private App.Models.AccountProfile accountProfile;
	}
	
}
