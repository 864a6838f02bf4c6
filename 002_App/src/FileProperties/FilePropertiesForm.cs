using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Diagnostics;
using System.Linq;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using Utilities;

namespace FileProperties
{
	internal partial class FilePropertiesForm
	{
		/// <summary>
		/// Shows the owner, the size and, for a folder, what it holds, of the file or folder
		/// named in FileName.
		/// </summary>
		private void FilePropertiesForm_Load(object sender, EventArgs e)
		{
			_startDroppedFile = FileName;
			bool folder = System.IO.Directory.Exists(FileName);
			TextBox1.Text = System.IO.Path.GetFileName(FileName);
			string[] files = folder ? System.IO.Directory.GetFiles(FileName, "*", System.IO.SearchOption.AllDirectories) : new[] { FileName };
			LabelSize.Text = string.Format("{0:N0} bytes", files.Sum(file => new System.IO.FileInfo(file).Length));
			LabelContains.Text = folder ? string.Format("{0} files, {1} folders", files.Length, System.IO.Directory.GetDirectories(FileName, "*", System.IO.SearchOption.AllDirectories).Length) : string.Empty;
			try
			{
				LabelOwner.Text = System.IO.File.GetAccessControl(FileName).GetOwner(typeof(System.Security.Principal.NTAccount)).Value;
			}
			catch (Exception error) when (error is PlatformNotSupportedException || error is NotImplementedException || error is UnauthorizedAccessException)
			{
				LabelOwner.Text = "-";
			}
		}

		/// <summary>
		/// A new name renames the file or folder.
		/// </summary>
		private void FilePropertiesForm_FormClosed(object sender, FormClosedEventArgs e)
		{
			string renamed = System.IO.Path.Combine(System.IO.Path.GetDirectoryName(_startDroppedFile), TextBox1.Text.Trim());
			if (DialogResult == DialogResult.OK && renamed != _startDroppedFile)
			{
				if (System.IO.Directory.Exists(_startDroppedFile))
				{
					System.IO.Directory.Move(_startDroppedFile, renamed);
				}
				else
				{
					System.IO.File.Move(_startDroppedFile, renamed);
				}
				FileName = renamed;
			}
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

		internal virtual TextBox TextBox1 {
			get { return this._TextBox1; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._TextBox1 = value; }
		}

		internal virtual Label Label4 {
			get { return this._Label4; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label4 = value; }
		}

		internal virtual Label Label3 {
			get { return this._Label3; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label3 = value; }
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

		internal virtual Label LabelContains {
			get { return this._LabelContains; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._LabelContains = value; }
		}

		internal virtual Label LabelSize {
			get { return this._LabelSize; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._LabelSize = value; }
		}

		internal virtual Label LabelOwner {
			get { return this._LabelOwner; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._LabelOwner = value; }
		}

		internal virtual Label Label5 {
			get { return this._Label5; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label5 = value; }
		}

		internal virtual Button Button1 {
			get { return this._Button1; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Button1 = value; }
		}

		internal virtual Button Button2 {
			get { return this._Button2; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Button2 = value; }
		}

		internal virtual ToolTip ToolTipIllegalChars {
			get { return this._ToolTipIllegalChars; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._ToolTipIllegalChars = value; }
		}

		internal virtual Label Label6 {
			get { return this._Label6; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label6 = value; }
		}

		internal virtual Label Label8 {
			get { return this._Label8; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label8 = value; }
		}

		internal virtual Label Label9 {
			get { return this._Label9; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label9 = value; }
		}

		internal virtual LinkLabel LinkLabelLinkedProfile {
			get { return this._LinkLabelLinkedProfile; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._LinkLabelLinkedProfile = value; }
		}

		[DebuggerStepThrough]
		private void InitializeComponent()
		{
			this.components = new Container();
			this.TabControl1 = new TabControl();
			this.TabPage1 = new TabPage();
			this.PictureBox1 = new PictureBox();
			this.Label7 = new Label();
			this.TextBox1 = new TextBox();
			this.Label4 = new Label();
			this.Label3 = new Label();
			this.Label2 = new Label();
			this.Label1 = new Label();
			this.LabelContains = new Label();
			this.LabelSize = new Label();
			this.LabelOwner = new Label();
			this.Label5 = new Label();
			this.Button1 = new Button();
			this.Button2 = new Button();
			this.ToolTipIllegalChars = new ToolTip(this.components);
			this.Label6 = new Label();
			this.Label8 = new Label();
			this.Label9 = new Label();
			this.LinkLabelLinkedProfile = new LinkLabel();
			this.SuspendLayout();
			this.TabControl1.Name = "TabControl1";
			this.TabControl1.Dock = DockStyle.Fill;
			this.TabPage1.Name = "TabPage1";
			this.TabPage1.Text = "General";
			this.PictureBox1.Name = "PictureBox1";
			this.PictureBox1.Size = new Size(35, 35);
			this.PictureBox1.Dock = DockStyle.Top;
			this.Label7.Name = "Label7";
			this.Label7.Text = "Name:";
			this.Label7.AutoSize = true;
			this.Label7.Dock = DockStyle.Top;
			this.TextBox1.Name = "TextBox1";
			this.TextBox1.AccessibleName = "Name";
			this.TextBox1.Dock = DockStyle.Top;
			this.Label4.Name = "Label4";
			this.Label4.AutoSize = true;
			this.Label4.Dock = DockStyle.Top;
			this.Label3.Name = "Label3";
			this.Label3.AutoSize = true;
			this.Label3.Dock = DockStyle.Top;
			this.Label2.Name = "Label2";
			this.Label2.AutoSize = true;
			this.Label2.Dock = DockStyle.Top;
			this.Label1.Name = "Label1";
			this.Label1.AutoSize = true;
			this.Label1.Dock = DockStyle.Top;
			this.LabelContains.Name = "LabelContains";
			this.LabelContains.AutoSize = true;
			this.LabelContains.Dock = DockStyle.Top;
			this.LabelSize.Name = "LabelSize";
			this.LabelSize.AutoSize = true;
			this.LabelSize.Dock = DockStyle.Top;
			this.LabelOwner.Name = "LabelOwner";
			this.LabelOwner.AutoSize = true;
			this.LabelOwner.Dock = DockStyle.Top;
			this.Label5.Name = "Label5";
			this.Label5.AutoSize = true;
			this.Label5.Dock = DockStyle.Top;
			this.Button1.Name = "Button1";
			this.Button1.Text = "OK";
			this.Button1.DialogResult = DialogResult.OK;
			this.Button1.Dock = DockStyle.Bottom;
			this.Button2.Name = "Button2";
			this.Button2.Text = "Cancel";
			this.Button2.DialogResult = DialogResult.Cancel;
			this.Button2.Dock = DockStyle.Bottom;
			this.Label6.Name = "Label6";
			this.Label6.AutoSize = true;
			this.Label6.Dock = DockStyle.Top;
			this.Label8.Name = "Label8";
			this.Label8.AutoSize = true;
			this.Label8.Dock = DockStyle.Top;
			this.Label9.Name = "Label9";
			this.Label9.AutoSize = true;
			this.Label9.Dock = DockStyle.Top;
			this.LinkLabelLinkedProfile.Name = "LinkLabelLinkedProfile";
			this.LinkLabelLinkedProfile.AutoSize = true;
			this.LinkLabelLinkedProfile.Dock = DockStyle.Top;
			this.TabPage1.Text = "General";
			this.Controls.Add(this.TabControl1);
			this.Controls.Add(this.Button2);
			this.Controls.Add(this.Button1);
			this.Controls.Add(this.PictureBox1);
			this.TabControl1.Controls.Add(this.TabPage1);
			this.TabPage1.Controls.Add(this.LinkLabelLinkedProfile);
			this.TabPage1.Controls.Add(this.Label9);
			this.TabPage1.Controls.Add(this.Label8);
			this.TabPage1.Controls.Add(this.Label6);
			this.TabPage1.Controls.Add(this.Label5);
			this.TabPage1.Controls.Add(this.LabelOwner);
			this.TabPage1.Controls.Add(this.LabelSize);
			this.TabPage1.Controls.Add(this.LabelContains);
			this.TabPage1.Controls.Add(this.Label1);
			this.TabPage1.Controls.Add(this.Label2);
			this.TabPage1.Controls.Add(this.Label3);
			this.TabPage1.Controls.Add(this.Label4);
			this.TabPage1.Controls.Add(this.TextBox1);
			this.TabPage1.Controls.Add(this.Label7);
			this.AcceptButton = this.Button1;
			this.CancelButton = this.Button2;
			this.ClientSize = new Size(360, 360);
			this.StartPosition = FormStartPosition.CenterParent;
			this.Text = "Properties";
			this.ResumeLayout(false);
			this.PerformLayout();
		}
	}
}
