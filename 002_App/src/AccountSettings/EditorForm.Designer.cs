using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Diagnostics;
using System.Linq;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using Utilities;

namespace AccountSettings
{
	internal partial class EditorForm
	{
		/// <summary>
		/// Opens the file in the first editor; the second keeps the text as it was saved.
		/// </summary>
		private void EditorForm_Load(object sender, EventArgs e)
		{
			editorFont = new Font(FontFamily.GenericMonospace, 9f);
			savedText = System.IO.File.Exists(fileName) ? System.IO.File.ReadAllText(fileName) : string.Empty;
			Scintilla1.Font = editorFont;
			Scintilla1.Text = savedText;
			Scintilla2.Font = editorFont;
			Scintilla2.Text = savedText;
			Scintilla2.ReadOnly = true;
			activeEditor = Scintilla1;
		}

		private void EditorForm_Shown(object sender, EventArgs e)
		{
			ToolStripStatusLabel1.Text = fileName;
			activeEditor.Focus();
		}

		/// <summary>
		/// Changes are saved to the file when the editor closes.
		/// </summary>
		private void EditorForm_FormClosed(object sender, FormClosedEventArgs e)
		{
			ToolStripButton1_Click(sender, e);
		}

		/// <summary>
		/// Save writes the changes to the file, and the second editor shows them as saved.
		/// </summary>
		private void ToolStripButton1_Click(object sender, EventArgs e)
		{
			workingText = Scintilla1.Text;
			if (workingText != savedText)
			{
				System.IO.File.WriteAllText(fileName, workingText);
				savedText = workingText;
				Scintilla2.Text = savedText;
			}
		}

		internal virtual ToolStrip ToolStrip1 {
			get { return this._ToolStrip1; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._ToolStrip1 = value; }
		}

		internal virtual ToolStripButton ToolStripButton1 {
			get { return this._ToolStripButton1; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._ToolStripButton1 = value; }
		}

		internal virtual ToolStripButton ToolStripButton2 {
			get { return this._ToolStripButton2; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._ToolStripButton2 = value; }
		}

		internal virtual StatusStrip StatusStrip1 {
			get { return this._StatusStrip1; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._StatusStrip1 = value; }
		}

		internal virtual ToolStripStatusLabel ToolStripStatusLabel1 {
			get { return this._ToolStripStatusLabel1; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._ToolStripStatusLabel1 = value; }
		}

		internal virtual SaveFileDialog SaveFileDialog1 {
			get { return this._SaveFileDialog1; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._SaveFileDialog1 = value; }
		}

		internal virtual TabControl TabControl1 {
			get { return this._TabControl1; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._TabControl1 = value; }
		}

		internal virtual TabPage TabPage1 {
			get { return this._TabPage1; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._TabPage1 = value; }
		}

		internal virtual TabPage TabPage2 {
			get { return this._TabPage2; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._TabPage2 = value; }
		}

		internal virtual BackgroundWorker BackgroundWorker1 {
			get { return this._BackgroundWorker1; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._BackgroundWorker1 = value; }
		}

		internal virtual ScintillaNET.Scintilla Scintilla1 {
			get { return this._Scintilla1; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Scintilla1 = value; }
		}

		internal virtual ScintillaNET.Scintilla Scintilla2 {
			get { return this._Scintilla2; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Scintilla2 = value; }
		}

		internal virtual PrintDialog PrintDialog1 {
			get { return this._PrintDialog1; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._PrintDialog1 = value; }
		}

		internal virtual System.Drawing.Printing.PrintDocument PrintDocument1 {
			get { return this._PrintDocument1; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._PrintDocument1 = value; }
		}

		[DebuggerStepThrough]
		private void InitializeComponent()
		{
			this.components = new Container();
			this.ToolStrip1 = new ToolStrip();
			this.ToolStripButton1 = new ToolStripButton();
			this.ToolStripButton2 = new ToolStripButton();
			this.StatusStrip1 = new StatusStrip();
			this.ToolStripStatusLabel1 = new ToolStripStatusLabel();
			this.SaveFileDialog1 = new SaveFileDialog();
			this.TabControl1 = new TabControl();
			this.TabPage1 = new TabPage();
			this.TabPage2 = new TabPage();
			this.BackgroundWorker1 = new BackgroundWorker();
			this.Scintilla1 = new ScintillaNET.Scintilla();
			this.Scintilla2 = new ScintillaNET.Scintilla();
			this.PrintDialog1 = new PrintDialog();
			this.PrintDocument1 = new System.Drawing.Printing.PrintDocument();
			this.SuspendLayout();
			this.ToolStrip1.Items.AddRange(new ToolStripItem[] { this.ToolStripButton1, this.ToolStripButton2 });
			this.ToolStrip1.Dock = DockStyle.Top;
			this.ToolStripButton1.Text = "Save";
			this.ToolStripButton1.Click += new EventHandler(this.ToolStripButton1_Click);
			this.ToolStripButton2.Text = "Print";
			this.StatusStrip1.Items.AddRange(new ToolStripItem[] { this.ToolStripStatusLabel1 });
			this.StatusStrip1.Dock = DockStyle.Bottom;
			this.ToolStripStatusLabel1.Text = "";
			this.TabControl1.Name = "TabControl1";
			this.TabControl1.Dock = DockStyle.Fill;
			this.TabPage1.Name = "TabPage1";
			this.TabPage1.Text = "Edit";
			this.TabPage2.Name = "TabPage2";
			this.TabPage2.Text = "As Saved";
			this.Scintilla1.Name = "Scintilla1";
			this.Scintilla1.Dock = DockStyle.Fill;
			this.Scintilla2.Name = "Scintilla2";
			this.Scintilla2.Dock = DockStyle.Fill;
			this.TabPage1.Text = "Edit";
			this.TabPage2.Text = "As Saved";
			this.Controls.Add(this.TabControl1);
			this.Controls.Add(this.StatusStrip1);
			this.Controls.Add(this.ToolStrip1);
			this.TabControl1.Controls.Add(this.TabPage1);
			this.TabControl1.Controls.Add(this.TabPage2);
			this.TabPage1.Controls.Add(this.Scintilla1);
			this.TabPage2.Controls.Add(this.Scintilla2);
			this.ClientSize = new Size(640, 480);
			this.StartPosition = FormStartPosition.CenterParent;
			this.Text = "Editor";
			this.ResumeLayout(false);
			this.PerformLayout();
		}
	}
}
