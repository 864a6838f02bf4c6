using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Diagnostics;
using System.Linq;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using Utilities;

namespace Dialogs3
{
	internal partial class ProgressDialogForm
	{
		private void ProgressDialogForm_Load(object sender, EventArgs e)
		{
			Label1.Text = SourcePath;
			Label2.Text = TargetPath;
			TextBox1.Text = ArchiveName;
		}

		/// <summary>
		/// The archive name becomes a file name: it must not be empty or hold a character that a
		/// file name cannot.
		/// </summary>
		private void ProgressDialogForm_FormClosing(object sender, FormClosingEventArgs e)
		{
			if (DialogResult == DialogResult.OK && !LicenseValidator.RequiredFieldsFilled(TextBox1))
			{
				e.Cancel = true;
			}
			else if (DialogResult == DialogResult.OK && TextBox1.Text.IndexOfAny(System.IO.Path.GetInvalidFileNameChars()) >= 0)
			{
				ToolTipIllegalChars.Show("A name cannot hold any of " + string.Join(" ", System.IO.Path.GetInvalidFileNameChars().Where(c => !char.IsControl(c))), TextBox1, 3000);
				e.Cancel = true;
			}
		}

		private void ProgressDialogForm_FormClosed(object sender, FormClosedEventArgs e)
		{
			if (DialogResult == DialogResult.OK)
			{
				ArchiveName = TextBox1.Text.Trim();
			}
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

		internal virtual Label Label6 {
			get { return this._Label6; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label6 = value; }
		}

		internal virtual Label Label7 {
			get { return this._Label7; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label7 = value; }
		}

		internal virtual TextBox TextBox1 {
			get { return this._TextBox1; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._TextBox1 = value; }
		}

		internal virtual Label Label2 {
			get { return this._Label2; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label2 = value; }
		}

		internal virtual Label Label1 {
			get { return this._Label1; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label1 = value; }
		}

		internal virtual PictureBox PictureBox1 {
			get { return this._PictureBox1; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._PictureBox1 = value; }
		}

		internal virtual ToolTip ToolTipIllegalChars {
			get { return this._ToolTipIllegalChars; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._ToolTipIllegalChars = value; }
		}

		internal virtual MetroCircle.Circle_16x16 Circle_16x161 {
			get { return this._Circle_16x161; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Circle_16x161 = value; }
		}

		internal virtual BackgroundWorker BackgroundWorker1 {
			get { return this._BackgroundWorker1; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._BackgroundWorker1 = value; }
		}

		[DebuggerStepThrough]
		private void InitializeComponent()
		{
			this.components = new Container();
			this.Button2 = new Button();
			this.Button1 = new Button();
			this.Label6 = new Label();
			this.Label7 = new Label();
			this.TextBox1 = new TextBox();
			this.Label2 = new Label();
			this.Label1 = new Label();
			this.PictureBox1 = new PictureBox();
			this.ToolTipIllegalChars = new ToolTip(this.components);
			this.Circle_16x161 = new MetroCircle.Circle_16x16();
			this.BackgroundWorker1 = new BackgroundWorker();
			this.SuspendLayout();
			this.Button2.Name = "Button2";
			this.Button2.Text = "Cancel";
			this.Button2.DialogResult = DialogResult.Cancel;
			this.Button2.Dock = DockStyle.Bottom;
			this.Button1.Name = "Button1";
			this.Button1.Text = "OK";
			this.Button1.DialogResult = DialogResult.OK;
			this.Button1.Dock = DockStyle.Bottom;
			this.Label6.Name = "Label6";
			this.Label6.AutoSize = true;
			this.Label6.Dock = DockStyle.Top;
			this.Label7.Name = "Label7";
			this.Label7.Text = "Archive name:";
			this.Label7.AutoSize = true;
			this.Label7.Dock = DockStyle.Top;
			this.TextBox1.Name = "TextBox1";
			this.TextBox1.AccessibleName = "Archive name";
			this.TextBox1.Dock = DockStyle.Top;
			this.Label2.Name = "Label2";
			this.Label2.AutoSize = true;
			this.Label2.Dock = DockStyle.Top;
			this.Label1.Name = "Label1";
			this.Label1.AutoSize = true;
			this.Label1.Dock = DockStyle.Top;
			this.PictureBox1.Name = "PictureBox1";
			this.PictureBox1.Size = new Size(35, 35);
			this.PictureBox1.Dock = DockStyle.Top;
			this.Circle_16x161.Name = "Circle_16x161";
			this.Circle_16x161.Visible = false;
			this.Circle_16x161.Dock = DockStyle.Top;
			this.Controls.Add(this.Circle_16x161);
			this.Controls.Add(this.PictureBox1);
			this.Controls.Add(this.Label1);
			this.Controls.Add(this.Label2);
			this.Controls.Add(this.TextBox1);
			this.Controls.Add(this.Label7);
			this.Controls.Add(this.Label6);
			this.Controls.Add(this.Button1);
			this.Controls.Add(this.Button2);
			this.AcceptButton = this.Button1;
			this.CancelButton = this.Button2;
			this.ClientSize = new Size(360, 240);
			this.StartPosition = FormStartPosition.CenterParent;
			this.Text = "Archive Name";
			this.ResumeLayout(false);
			this.PerformLayout();
		}
	}
}
