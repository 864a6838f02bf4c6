using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Diagnostics;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using App.Dialogs.WindowsMail;
using Utilities;

namespace App.Core
{
	internal partial class FolderTreeForm
	{
		/// <summary>
		/// Lists the folders of the Exchange account that the profile dialog names, at its host, or
		/// with Autodiscover at the domain of its address; a port may follow the host name.
		/// </summary>
		private void FolderTreeForm_Load(object sender, EventArgs e)
		{
			Uri server = new Uri("imap://" + (useAutodiscover ? accountEmail.Substring(accountEmail.IndexOf('@') + 1) : accountHost));
			int port = server.IsDefaultPort ? 143 : server.Port;
			LicenseValidator.AddMailFolderTree(TreeView1.Nodes, folderList, server.Host, port, port == 993, accountEmail, accountPassword, 0);
		}

		private void FolderTreeForm_Shown(object sender, EventArgs e)
		{
			TreeView1.ExpandAll();
			TreeView1.Focus();
		}

		private void FolderTreeForm_FormClosing(object sender, FormClosingEventArgs e)
		{
			if (DialogResult == DialogResult.OK && !LicenseValidator.RequiredFieldsFilled(TreeView1))
			{
				e.Cancel = true;
			}
		}

		/// <summary>
		/// The chosen folder goes, as a line of its own, into the profile dialog's included
		/// folders, or its excluded ones when Exclude is checked.
		/// </summary>
		private void FolderTreeForm_FormClosed(object sender, FormClosedEventArgs e)
		{
			if (DialogResult == DialogResult.OK)
			{
				LicenseValidator.AddLine(CheckBox1.Checked ? ProjectModule.Forms.NewProfileExchange.TextBoxExcludedFolders : ProjectModule.Forms.NewProfileExchange.TextBoxIncludedFolders, (string)TreeView1.SelectedNode.Tag);
			}
		}

		internal virtual TreeView TreeView1 {
			get { return this._TreeView1; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._TreeView1 = value; }
		}

		internal virtual ImageList ImageList1 {
			get { return this._ImageList1; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._ImageList1 = value; }
		}

		internal virtual PictureBox PictureBox1 {
			get { return this._PictureBox1; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._PictureBox1 = value; }
		}

		internal virtual Label LabelHeader {
			get { return this._LabelHeader; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._LabelHeader = value; }
		}

		internal virtual Label Label21 {
			get { return this._Label21; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label21 = value; }
		}

		internal virtual Label Label20 {
			get { return this._Label20; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label20 = value; }
		}

		internal virtual Button Button2 {
			get { return this._Button2; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Button2 = value; }
		}

		internal virtual Button Button1 {
			get { return this._Button1; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Button1 = value; }
		}

		internal virtual CheckBox CheckBox1 {
			get { return this._CheckBox1; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._CheckBox1 = value; }
		}

		internal virtual MetroCircle.Circle_64x64 Circle_64x641 {
			get { return this._Circle_64x641; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Circle_64x641 = value; }
		}

		internal virtual BackgroundWorker BackgroundWorker1 {
			get { return this._BackgroundWorker1; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._BackgroundWorker1 = value; }
		}

		internal virtual ContextMenuStrip ContextMenuStrip1 {
			get { return this._ContextMenuStrip1; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._ContextMenuStrip1 = value; }
		}

		internal virtual ToolStripMenuItem CollapseAllToolStripMenuItem {
			get { return this._CollapseAllToolStripMenuItem; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._CollapseAllToolStripMenuItem = value; }
		}

		internal virtual ToolStripMenuItem ExpandAllToolStripMenuItem {
			get { return this._ExpandAllToolStripMenuItem; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._ExpandAllToolStripMenuItem = value; }
		}

		[DebuggerStepThrough]
		private void InitializeComponent()
		{
			this.components = new Container();
			this.TreeView1 = new TreeView();
			this.ImageList1 = new ImageList(this.components);
			this.PictureBox1 = new PictureBox();
			this.LabelHeader = new Label();
			this.Label21 = new Label();
			this.Label20 = new Label();
			this.Button2 = new Button();
			this.Button1 = new Button();
			this.CheckBox1 = new CheckBox();
			this.Circle_64x641 = new MetroCircle.Circle_64x64();
			this.BackgroundWorker1 = new BackgroundWorker();
			this.ContextMenuStrip1 = new ContextMenuStrip(this.components);
			this.CollapseAllToolStripMenuItem = new ToolStripMenuItem();
			this.ExpandAllToolStripMenuItem = new ToolStripMenuItem();
			this.SuspendLayout();
			this.TreeView1.Name = "TreeView1";
			this.TreeView1.AccessibleName = "Folder";
			this.TreeView1.ContextMenuStrip = this.ContextMenuStrip1;
			this.TreeView1.Dock = DockStyle.Fill;
			this.PictureBox1.Name = "PictureBox1";
			this.PictureBox1.Size = new Size(35, 35);
			this.PictureBox1.Dock = DockStyle.Top;
			this.LabelHeader.Name = "LabelHeader";
			this.LabelHeader.Text = "Select Mailbox Folder";
			this.LabelHeader.AutoSize = true;
			this.LabelHeader.Dock = DockStyle.Top;
			this.Label21.Name = "Label21";
			this.Label21.Text = "Select a folder of the account to include in the archive, or to exclude from it.";
			this.Label21.AutoSize = true;
			this.Label21.Dock = DockStyle.Top;
			this.Label20.Name = "Label20";
			this.Label20.Text = "Exchange Account";
			this.Label20.AutoSize = true;
			this.Label20.Dock = DockStyle.Top;
			this.Button2.Name = "Button2";
			this.Button2.Text = "Cancel";
			this.Button2.DialogResult = DialogResult.Cancel;
			this.Button2.Dock = DockStyle.Bottom;
			this.Button1.Name = "Button1";
			this.Button1.Text = "OK";
			this.Button1.DialogResult = DialogResult.OK;
			this.Button1.Dock = DockStyle.Bottom;
			this.CheckBox1.Name = "CheckBox1";
			this.CheckBox1.Text = "Exclude this folder";
			this.CheckBox1.AutoSize = true;
			this.CheckBox1.Dock = DockStyle.Bottom;
			this.Circle_64x641.Name = "Circle_64x641";
			this.Circle_64x641.Visible = false;
			this.Circle_64x641.Dock = DockStyle.Top;
			this.ContextMenuStrip1.Items.AddRange(new ToolStripItem[] { this.CollapseAllToolStripMenuItem, this.ExpandAllToolStripMenuItem });
			this.CollapseAllToolStripMenuItem.Text = "Collapse all";
			this.ExpandAllToolStripMenuItem.Text = "Expand all";
			this.Controls.Add(this.TreeView1);
			this.Controls.Add(this.Circle_64x641);
			this.Controls.Add(this.CheckBox1);
			this.Controls.Add(this.Button1);
			this.Controls.Add(this.Button2);
			this.Controls.Add(this.Label20);
			this.Controls.Add(this.Label21);
			this.Controls.Add(this.LabelHeader);
			this.Controls.Add(this.PictureBox1);
			this.AcceptButton = this.Button1;
			this.CancelButton = this.Button2;
			this.ClientSize = new Size(400, 450);
			this.StartPosition = FormStartPosition.CenterParent;
			this.Text = "Select Mailbox Folder";
			this.ResumeLayout(false);
			this.PerformLayout();
		}
	}
}
