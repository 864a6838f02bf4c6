using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Diagnostics;
using System.Linq;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using Utilities;

namespace Permissions
{
	internal partial class PrivilegeEditorForm
	{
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

		internal virtual GroupBox GroupBox2 {
			get { return this._GroupBox2; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._GroupBox2 = value; }
		}

		internal virtual Label Label5 {
			get { return this._Label5; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label5 = value; }
		}

		internal virtual TextBox TextBox2 {
			get { return this._TextBox2; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._TextBox2 = value; }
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

		internal virtual Label Label3 {
			get { return this._Label3; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label3 = value; }
		}

		internal virtual ComboBox ComboBox3 {
			get { return this._ComboBox3; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._ComboBox3 = value; }
		}

		internal virtual Label Label2 {
			get { return this._Label2; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label2 = value; }
		}

		internal virtual ComboBox ComboBox2 {
			get { return this._ComboBox2; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._ComboBox2 = value; }
		}

		internal virtual Label Label1 {
			get { return this._Label1; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label1 = value; }
		}

		internal virtual GroupBox GroupBox1 {
			get { return this._GroupBox1; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._GroupBox1 = value; }
		}

		internal virtual ComboBox ComboBox1 {
			get { return this._ComboBox1; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._ComboBox1 = value; }
		}

		[DebuggerStepThrough]
		private void InitializeComponent()
		{
			this.components = new Container();
			this.LabelHeader = new Label();
			this.PictureBox1 = new PictureBox();
			this.Button2 = new Button();
			this.Button1 = new Button();
			this.Label21 = new Label();
			this.Label20 = new Label();
			this.GroupBox2 = new GroupBox();
			this.Label5 = new Label();
			this.TextBox2 = new TextBox();
			this.Label4 = new Label();
			this.TextBox1 = new TextBox();
			this.Label3 = new Label();
			this.ComboBox3 = new ComboBox();
			this.Label2 = new Label();
			this.ComboBox2 = new ComboBox();
			this.Label1 = new Label();
			this.GroupBox1 = new GroupBox();
			this.ComboBox1 = new ComboBox();
			this.SuspendLayout();
			this.LabelHeader.Name = "LabelHeader";
			this.LabelHeader.Text = "Create New Profile";
			this.LabelHeader.AutoSize = true;
			this.LabelHeader.Dock = DockStyle.Top;
			this.PictureBox1.Name = "PictureBox1";
			this.PictureBox1.Size = new Size(35, 35);
			this.PictureBox1.Dock = DockStyle.Top;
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
			this.GroupBox2.Name = "GroupBox2";
			this.GroupBox2.Dock = DockStyle.Top;
			this.Label5.Name = "Label5";
			this.Label5.AutoSize = true;
			this.Label5.Dock = DockStyle.Top;
			this.TextBox2.Name = "TextBox2";
			this.TextBox2.Dock = DockStyle.Top;
			this.Label4.Name = "Label4";
			this.Label4.AutoSize = true;
			this.Label4.Dock = DockStyle.Top;
			this.TextBox1.Name = "TextBox1";
			this.TextBox1.Dock = DockStyle.Top;
			this.Label3.Name = "Label3";
			this.Label3.AutoSize = true;
			this.Label3.Dock = DockStyle.Top;
			this.ComboBox3.Name = "ComboBox3";
			this.ComboBox3.DropDownStyle = ComboBoxStyle.DropDownList;
			this.ComboBox3.Dock = DockStyle.Top;
			this.Label2.Name = "Label2";
			this.Label2.AutoSize = true;
			this.Label2.Dock = DockStyle.Top;
			this.ComboBox2.Name = "ComboBox2";
			this.ComboBox2.DropDownStyle = ComboBoxStyle.DropDownList;
			this.ComboBox2.Dock = DockStyle.Top;
			this.Label1.Name = "Label1";
			this.Label1.AutoSize = true;
			this.Label1.Dock = DockStyle.Top;
			this.GroupBox1.Name = "GroupBox1";
			this.GroupBox1.Dock = DockStyle.Top;
			this.ComboBox1.Name = "ComboBox1";
			this.ComboBox1.DropDownStyle = ComboBoxStyle.DropDownList;
			this.ComboBox1.Dock = DockStyle.Top;
			this.Controls.Add(this.ComboBox1);
			this.Controls.Add(this.GroupBox1);
			this.Controls.Add(this.Label1);
			this.Controls.Add(this.ComboBox2);
			this.Controls.Add(this.Label2);
			this.Controls.Add(this.ComboBox3);
			this.Controls.Add(this.Label3);
			this.Controls.Add(this.TextBox1);
			this.Controls.Add(this.Label4);
			this.Controls.Add(this.TextBox2);
			this.Controls.Add(this.Label5);
			this.Controls.Add(this.GroupBox2);
			this.Controls.Add(this.Label20);
			this.Controls.Add(this.Label21);
			this.Controls.Add(this.Button1);
			this.Controls.Add(this.Button2);
			this.Controls.Add(this.PictureBox1);
			this.Controls.Add(this.LabelHeader);
			this.AcceptButton = this.Button1;
			this.CancelButton = this.Button2;
			this.ClientSize = new Size(360, 360);
			this.StartPosition = FormStartPosition.CenterParent;
			this.Text = "Privilege";
			this.ResumeLayout(false);
			this.PerformLayout();
		}
	}
}
