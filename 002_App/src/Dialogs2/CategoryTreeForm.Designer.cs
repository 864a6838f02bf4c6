using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Diagnostics;
using System.Linq;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using Utilities;

namespace Dialogs2
{
	internal partial class CategoryTreeForm
	{
		/// <summary>
		/// Lists the folder named in firstValue and every folder below it.
		/// </summary>
		private void CategoryTreeForm_Load(object sender, EventArgs e)
		{
			TreeView1.Nodes.Clear();
			LicenseValidator.AddFolderTree(TreeView1.Nodes, firstValue, new List<string>()).Expand();
		}

		/// <summary>
		/// Hands back the chosen folder in secondValue.
		/// </summary>
		private void CategoryTreeForm_FormClosed(object sender, FormClosedEventArgs e)
		{
			secondValue = DialogResult == DialogResult.OK && TreeView1.SelectedNode != null ? (string)TreeView1.SelectedNode.Tag : null;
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

		internal virtual Label LabelHeader {
			get { return this._LabelHeader; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._LabelHeader = value; }
		}

		internal virtual PictureBox PictureBox1 {
			get { return this._PictureBox1; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._PictureBox1 = value; }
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
			this.Button2 = new Button();
			this.Button1 = new Button();
			this.Label21 = new Label();
			this.Label20 = new Label();
			this.LabelHeader = new Label();
			this.PictureBox1 = new PictureBox();
			this.ContextMenuStrip1 = new ContextMenuStrip(this.components);
			this.CollapseAllToolStripMenuItem = new ToolStripMenuItem();
			this.ExpandAllToolStripMenuItem = new ToolStripMenuItem();
			this.SuspendLayout();
			this.TreeView1.Name = "TreeView1";
			this.TreeView1.AccessibleName = "Folder";
			this.TreeView1.ContextMenuStrip = this.ContextMenuStrip1;
			this.TreeView1.Dock = DockStyle.Fill;
			this.Button2.Name = "Button2";
			this.Button2.Text = "Cancel";
			this.Button2.DialogResult = DialogResult.Cancel;
			this.Button2.Dock = DockStyle.Bottom;
			this.Button1.Name = "Button1";
			this.Button1.Text = "OK";
			this.Button1.DialogResult = DialogResult.OK;
			this.Button1.Dock = DockStyle.Bottom;
			this.Label21.Name = "Label21";
			this.Label21.Text = "Next, _please select _a folder where our _application should _start archive your" +
" emails.";
			this.Label21.AutoSize = true;
			this.Label21.Dock = DockStyle.Top;
			this.Label20.Name = "Label20";
			this.Label20.Text = "Email Account Profile ";
			this.Label20.AutoSize = true;
			this.Label20.Dock = DockStyle.Top;
			this.LabelHeader.Name = "LabelHeader";
			this.LabelHeader.Text = "Select Folder";
			this.LabelHeader.AutoSize = true;
			this.LabelHeader.Dock = DockStyle.Top;
			this.PictureBox1.Name = "PictureBox1";
			this.PictureBox1.Size = new Size(35, 35);
			this.PictureBox1.Dock = DockStyle.Top;
			this.ContextMenuStrip1.Items.AddRange(new ToolStripItem[] { this.CollapseAllToolStripMenuItem, this.ExpandAllToolStripMenuItem });
			this.CollapseAllToolStripMenuItem.Text = "Collapse all";
			this.ExpandAllToolStripMenuItem.Text = "Expand all";
			this.Controls.Add(this.TreeView1);
			this.Controls.Add(this.PictureBox1);
			this.Controls.Add(this.LabelHeader);
			this.Controls.Add(this.Label20);
			this.Controls.Add(this.Label21);
			this.Controls.Add(this.Button1);
			this.Controls.Add(this.Button2);
			this.AcceptButton = this.Button1;
			this.CancelButton = this.Button2;
			this.ClientSize = new Size(400, 450);
			this.StartPosition = FormStartPosition.CenterParent;
			this.Text = "Select Folder";
			this.ResumeLayout(false);
			this.PerformLayout();
		}
	}
}
