using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Diagnostics;
using System.Linq;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using Utilities;

namespace Dialogs
{
	internal partial class AboutForm
	{
		/// <summary>
		/// Load shows the version. Closing with OK checks the key: an empty one is refused before
		/// any check, any other goes to the licence server, and its refusal is shown while the
		/// dialog stays open.
		/// </summary>
		private void __n4bf5122f344554c53bde2ebb(object sender, EventArgs e)
		{
			FormClosingEventArgs closing = e as FormClosingEventArgs;
			if (closing == null)
			{
				LabelVersion.Text = "Version " + Application.ProductVersion;
				Label21.Text = string.Empty;
				checkDone = false;
			}
			else if (DialogResult == DialogResult.OK)
			{
				if (!LicenseValidator.RequiredFieldsFilled(TextBox1))
				{
					closing.Cancel = true;
					return;
				}
				enteredKey = TextBox1.Text.Trim();
				checkRunning = true;
				checkResult = LicenseValidator.CheckLicenseKey(enteredKey, out message) ? 1 : 0;
				checkRunning = false;
				checkDone = true;
				Label21.Text = message;
				closing.Cancel = checkResult == 0;
			}
		}

		/// <summary>
		/// Paste puts the clipboard's text into the key box.
		/// </summary>
		private void ButtonPaste_Click(object sender, EventArgs e)
		{
			TextBox1.Text = Clipboard.GetText();
		}

		internal virtual Label Label7 {
			get { return this._Label7; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label7 = value; }
		}

		internal virtual Label LabelHeader {
			get { return this._LabelHeader; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._LabelHeader = value; }
		}

		internal virtual PictureBox PictureBox2 {
			get { return this._PictureBox2; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._PictureBox2 = value; }
		}

		internal virtual ToolTip ToolTip1 {
			get { return this._ToolTip1; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._ToolTip1 = value; }
		}

		internal virtual PictureBox PictureBox1 {
			get { return this._PictureBox1; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._PictureBox1 = value; }
		}

		internal virtual Label LabelVersion {
			get { return this._LabelVersion; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._LabelVersion = value; }
		}

		internal virtual Button ButtonPaste {
			get { return this._ButtonPaste; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._ButtonPaste = value; }
		}

		internal virtual PictureBox PictureBoxPaste {
			get { return this._PictureBoxPaste; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._PictureBoxPaste = value; }
		}

		internal virtual Button ButtonHelp {
			get { return this._ButtonHelp; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._ButtonHelp = value; }
		}

		internal virtual PictureBox PictureBoxHelp {
			get { return this._PictureBoxHelp; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._PictureBoxHelp = value; }
		}

		internal virtual LinkLabel LinkLabel1 {
			get { return this._LinkLabel1; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._LinkLabel1 = value; }
		}

		internal virtual Label Label5 {
			get { return this._Label5; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label5 = value; }
		}

		internal virtual Label Label4 {
			get { return this._Label4; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label4 = value; }
		}

		internal virtual TextBox TextBox1 {
			get { return this._TextBox1; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._TextBox1 = value; }
		}

		internal virtual Button Button1 {
			get { return this._Button1; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Button1 = value; }
		}

		internal virtual BackgroundWorker BackgroundWorker1 {
			get { return this._BackgroundWorker1; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._BackgroundWorker1 = value; }
		}

		internal virtual MetroCircle.Circle_16x16 Circle_16x161 {
			get { return this._Circle_16x161; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Circle_16x161 = value; }
		}

		internal virtual Label Label21 {
			get { return this._Label21; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label21 = value; }
		}

		[DebuggerStepThrough]
		private void kzt()
		{
			this.components = new Container();
			this.Label7 = new Label();
			this.LabelHeader = new Label();
			this.PictureBox2 = new PictureBox();
			this.ToolTip1 = new ToolTip(this.components);
			this.PictureBox1 = new PictureBox();
			this.LabelVersion = new Label();
			this.ButtonPaste = new Button();
			this.PictureBoxPaste = new PictureBox();
			this.ButtonHelp = new Button();
			this.PictureBoxHelp = new PictureBox();
			this.LinkLabel1 = new LinkLabel();
			this.Label5 = new Label();
			this.Label4 = new Label();
			this.TextBox1 = new TextBox();
			this.Button1 = new Button();
			this.BackgroundWorker1 = new BackgroundWorker();
			this.Circle_16x161 = new MetroCircle.Circle_16x16();
			this.Label21 = new Label();
			this.SuspendLayout();
			this.Label7.Name = "Label7";
			this.Label7.AutoSize = true;
			this.Label7.Dock = DockStyle.Top;
			this.LabelHeader.Name = "LabelHeader";
			this.LabelHeader.Text = "Registration";
			this.LabelHeader.AutoSize = true;
			this.LabelHeader.Dock = DockStyle.Top;
			this.PictureBox2.Name = "PictureBox2";
			this.PictureBox2.Size = new Size(35, 35);
			this.PictureBox2.Dock = DockStyle.Top;
			this.PictureBox1.Name = "PictureBox1";
			this.PictureBox1.Size = new Size(35, 35);
			this.PictureBox1.Dock = DockStyle.Top;
			this.LabelVersion.Name = "LabelVersion";
			this.LabelVersion.AutoSize = true;
			this.LabelVersion.Dock = DockStyle.Top;
			this.ButtonPaste.Name = "ButtonPaste";
			this.ButtonPaste.Text = "Paste";
			this.ButtonPaste.Dock = DockStyle.Bottom;
			this.ButtonPaste.Click += new EventHandler(this.ButtonPaste_Click);
			this.PictureBoxPaste.Name = "PictureBoxPaste";
			this.PictureBoxPaste.Size = new Size(35, 35);
			this.PictureBoxPaste.Dock = DockStyle.Top;
			this.ButtonHelp.Name = "ButtonHelp";
			this.ButtonHelp.Text = "Help";
			this.ButtonHelp.Dock = DockStyle.Bottom;
			this.PictureBoxHelp.Name = "PictureBoxHelp";
			this.PictureBoxHelp.Size = new Size(35, 35);
			this.PictureBoxHelp.Dock = DockStyle.Top;
			this.LinkLabel1.Name = "LinkLabel1";
			this.LinkLabel1.Text = "Buy a licence";
			this.LinkLabel1.AutoSize = true;
			this.LinkLabel1.Dock = DockStyle.Top;
			this.Label5.Name = "Label5";
			this.Label5.AutoSize = true;
			this.Label5.Dock = DockStyle.Top;
			this.Label4.Name = "Label4";
			this.Label4.Text = "Licence key:";
			this.Label4.AutoSize = true;
			this.Label4.Dock = DockStyle.Top;
			this.TextBox1.Name = "TextBox1";
			this.TextBox1.AccessibleName = "Licence key";
			this.TextBox1.Dock = DockStyle.Top;
			this.Button1.Name = "Button1";
			this.Button1.Text = "Register";
			this.Button1.DialogResult = DialogResult.OK;
			this.Button1.Dock = DockStyle.Bottom;
			this.Circle_16x161.Name = "Circle_16x161";
			this.Circle_16x161.Visible = false;
			this.Circle_16x161.Visible = false;
			this.Circle_16x161.Dock = DockStyle.Top;
			this.Label21.Name = "Label21";
			this.Label21.Text = "Next, _please select _a folder where our _application should _start archive your" +
" emails.";
			this.Label21.AutoSize = true;
			this.Label21.Dock = DockStyle.Top;
			this.Controls.Add(this.Label21);
			this.Controls.Add(this.Circle_16x161);
			this.Controls.Add(this.Button1);
			this.Controls.Add(this.TextBox1);
			this.Controls.Add(this.Label4);
			this.Controls.Add(this.Label5);
			this.Controls.Add(this.LinkLabel1);
			this.Controls.Add(this.PictureBoxHelp);
			this.Controls.Add(this.ButtonHelp);
			this.Controls.Add(this.PictureBoxPaste);
			this.Controls.Add(this.ButtonPaste);
			this.Controls.Add(this.LabelVersion);
			this.Controls.Add(this.PictureBox1);
			this.Controls.Add(this.PictureBox2);
			this.Controls.Add(this.LabelHeader);
			this.Controls.Add(this.Label7);
			this.AcceptButton = this.Button1;
			this.ClientSize = new Size(420, 400);
			this.StartPosition = FormStartPosition.CenterParent;
			this.Text = "Registration";
			this.ResumeLayout(false);
			this.PerformLayout();
		}
	}
}
