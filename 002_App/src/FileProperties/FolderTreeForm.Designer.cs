using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Diagnostics;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using Utilities;

namespace FileProperties
{
	internal partial class FolderTreeForm
	{
		/// <summary>
		/// Lists the folder given in selectedFolder, or the user's documents, and every folder below it.
		/// </summary>
		private void FolderTreeForm_Load(object sender, EventArgs e)
		{
			_TreeView1.Nodes.Clear();
			folderPaths.Clear();
			LicenseValidator.AddFolderTree(_TreeView1.Nodes, selectedFolder ?? Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), folderPaths);
		}

		private void FolderTreeForm_Shown(object sender, EventArgs e)
		{
			_TreeView1.Nodes[0].Expand();
			_TreeView1.Focus();
		}

		private void FolderTreeForm_FormClosing(object sender, FormClosingEventArgs e)
		{
			if (DialogResult == DialogResult.OK && !LicenseValidator.RequiredFieldsFilled(_TreeView1))
			{
				e.Cancel = true;
			}
		}

		private void FolderTreeForm_FormClosed(object sender, FormClosedEventArgs e)
		{
			if (DialogResult == DialogResult.OK)
			{
				selectedFolder = (string)_TreeView1.SelectedNode.Tag;
			}
		}

		[DebuggerStepThrough]
		private void InitializeComponent()
		{
			this.components = new Container();
			this._TreeView1 = new TreeView();
			this._ImageList1 = new ImageList(this.components);
			this._PictureBox1 = new PictureBox();
			this._LabelHeader = new Label();
			this._Label21 = new Label();
			this._Label20 = new Label();
			this._Button2 = new Button();
			this._Button1 = new Button();
			this._CheckBox1 = new CheckBox();
			this._Circle_64x641 = new MetroCircle.Circle_64x64();
			this._BackgroundWorker1 = new BackgroundWorker();
			this._ContextMenuStrip1 = new ContextMenuStrip(this.components);
			this._CollapseAllToolStripMenuItem = new ToolStripMenuItem();
			this._ExpandAllToolStripMenuItem = new ToolStripMenuItem();
			this.SuspendLayout();
			this._TreeView1.Name = "TreeView1";
			this._TreeView1.AccessibleName = "Folder";
			this._TreeView1.ContextMenuStrip = this._ContextMenuStrip1;
			this._TreeView1.Dock = DockStyle.Fill;
			this._PictureBox1.Name = "PictureBox1";
			this._PictureBox1.Size = new Size(35, 35);
			this._PictureBox1.Dock = DockStyle.Top;
			this._LabelHeader.Name = "LabelHeader";
			this._LabelHeader.Text = "Select Folder";
			this._LabelHeader.AutoSize = true;
			this._LabelHeader.Dock = DockStyle.Top;
			this._Label21.Name = "Label21";
			this._Label21.Text = "Next, _please select _a folder where our _application should _start archive your" +
" emails.";
			this._Label21.AutoSize = true;
			this._Label21.Dock = DockStyle.Top;
			this._Label20.Name = "Label20";
			this._Label20.Text = "Email Account Profile ";
			this._Label20.AutoSize = true;
			this._Label20.Dock = DockStyle.Top;
			this._Button2.Name = "Button2";
			this._Button2.Text = "Cancel";
			this._Button2.DialogResult = DialogResult.Cancel;
			this._Button2.Dock = DockStyle.Bottom;
			this._Button1.Name = "Button1";
			this._Button1.Text = "OK";
			this._Button1.DialogResult = DialogResult.OK;
			this._Button1.Dock = DockStyle.Bottom;
			this._CheckBox1.Name = "CheckBox1";
			this._CheckBox1.Text = "Include subfolders";
			this._CheckBox1.AutoSize = true;
			this._CheckBox1.Dock = DockStyle.Bottom;
			this._Circle_64x641.Name = "Circle_64x641";
			this._Circle_64x641.Visible = false;
			this._Circle_64x641.Dock = DockStyle.Top;
			this._ContextMenuStrip1.Items.AddRange(new ToolStripItem[] { this._CollapseAllToolStripMenuItem, this._ExpandAllToolStripMenuItem });
			this._CollapseAllToolStripMenuItem.Text = "Collapse all";
			this._ExpandAllToolStripMenuItem.Text = "Expand all";
			this.Controls.Add(this._TreeView1);
			this.Controls.Add(this._Circle_64x641);
			this.Controls.Add(this._CheckBox1);
			this.Controls.Add(this._Button1);
			this.Controls.Add(this._Button2);
			this.Controls.Add(this._Label20);
			this.Controls.Add(this._Label21);
			this.Controls.Add(this._LabelHeader);
			this.Controls.Add(this._PictureBox1);
			this.AcceptButton = this._Button1;
			this.CancelButton = this._Button2;
			this.ClientSize = new Size(400, 450);
			this.StartPosition = FormStartPosition.CenterParent;
			this.Text = "Select Folder";
			this.ResumeLayout(false);
			this.PerformLayout();
		}
	}
}
