using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Diagnostics;
using System.Linq;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using Utilities;

namespace Mail
{
	internal partial class PasswordEntryForm
	{
		/// <summary>
		/// The caller names the list the entry goes to in enteredPassword; the entry itself is
		/// handed back there.
		/// </summary>
		private void PasswordEntryForm_Load(object sender, EventArgs e)
		{
			TextBox1.Tag = enteredPassword;
			TextBox1.Text = string.Empty;
		}

		protected override void OnFormClosing(FormClosingEventArgs e)
		{
			if (DialogResult == DialogResult.OK && !LicenseValidator.RequiredFieldsFilled(TextBox1))
			{
				e.Cancel = true;
			}
			base.OnFormClosing(e);
		}

		private void PasswordEntryForm_FormClosed(object sender, FormClosedEventArgs e)
		{
			if (DialogResult == DialogResult.OK)
			{
				enteredPassword = TextBox1.Text.Trim();
				LicenseValidator.AddFileExtension((string)TextBox1.Tag, enteredPassword);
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

		internal virtual Label Label2 {
			get { return this._Label2; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label2 = value; }
		}

		internal virtual TextBox TextBox1 {
			get { return this._TextBox1; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._TextBox1 = value; }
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

		internal virtual Label Label7 {
			get { return this._Label7; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label7 = value; }
		}

		internal virtual Label Label6 {
			get { return this._Label6; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label6 = value; }
		}

		[DebuggerStepThrough]
		private void InitializeComponent()
		{
			this.components = new Container();
			this.Button2 = new Button();
			this.Button1 = new Button();
			this.Label2 = new Label();
			this.TextBox1 = new TextBox();
			this.Label1 = new Label();
			this.PictureBox1 = new PictureBox();
			this.Label7 = new Label();
			this.Label6 = new Label();
			this.SuspendLayout();
			this.Button2.Name = "Button2";
			this.Button2.Text = "Cancel";
			this.Button2.DialogResult = DialogResult.Cancel;
			this.Button2.Dock = DockStyle.Bottom;
			this.Button1.Name = "Button1";
			this.Button1.Text = "OK";
			this.Button1.DialogResult = DialogResult.OK;
			this.Button1.Dock = DockStyle.Bottom;
			this.Label2.Name = "Label2";
			this.Label2.Text = "File extension:";
			this.Label2.AutoSize = true;
			this.Label2.Dock = DockStyle.Top;
			this.TextBox1.Name = "TextBox1";
			this.TextBox1.AccessibleName = "File extension";
			this.TextBox1.Dock = DockStyle.Top;
			this.Label1.Name = "Label1";
			this.Label1.AutoSize = true;
			this.Label1.Dock = DockStyle.Top;
			this.PictureBox1.Name = "PictureBox1";
			this.PictureBox1.Size = new Size(35, 35);
			this.PictureBox1.Dock = DockStyle.Top;
			this.Label7.Name = "Label7";
			this.Label7.AutoSize = true;
			this.Label7.Dock = DockStyle.Top;
			this.Label6.Name = "Label6";
			this.Label6.AutoSize = true;
			this.Label6.Dock = DockStyle.Top;
			this.Controls.Add(this.Label6);
			this.Controls.Add(this.Label7);
			this.Controls.Add(this.PictureBox1);
			this.Controls.Add(this.Label1);
			this.Controls.Add(this.TextBox1);
			this.Controls.Add(this.Label2);
			this.Controls.Add(this.Button1);
			this.Controls.Add(this.Button2);
			this.AcceptButton = this.Button1;
			this.CancelButton = this.Button2;
			this.ClientSize = new Size(360, 200);
			this.StartPosition = FormStartPosition.CenterParent;
			this.Text = "Add File Extension";
			this.ResumeLayout(false);
			this.PerformLayout();
		}
	}
}
