using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Diagnostics;
using System.Linq;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using Utilities;

namespace App.Export
{
	internal partial class UserAccountForm
	{
		/// <summary>
		/// Lists the profiles, the archive folders and the privileges to grant, then fills the
		/// dialog from the stored user when it edits one: SelectedProfile says which, and
		/// SelectedArchive names the user.
		/// </summary>
		private void UserAccountForm_Load(object sender, EventArgs e)
		{
			_ListViewProfiles.Items.Clear();
			foreach (string profile in LicenseValidator.GetProfileNames())
			{
				_ListViewProfiles.Items.Add(profile);
			}
			_ListViewArchives.Items.Clear();
			foreach (string archive in System.IO.Directory.Exists(Dialogs3.GlobalState.Suffix) ? System.IO.Directory.GetDirectories(Dialogs3.GlobalState.Suffix) : new string[0])
			{
				_ListViewArchives.Items.Add(System.IO.Path.GetFileName(archive));
			}
			ListViewPrivileges.Items.Clear();
			try
			{
				foreach (MailShelf.UserAction action in Enum.GetValues(typeof(MailShelf.UserAction)))
				{
					ListViewPrivileges.Items.Add(new ListViewItem(action.ToString()) { Tag = new Permissions.PrivilegeRecord() });
				}
			}
			catch (TypeInitializationException)
			{
				ListViewPrivileges.Items.Clear();
			}
			bool editing = SelectedProfile == LicenseValidator.Resolver(4848);
			Dictionary<string, string> defaults = LicenseValidator.FirstValues(this);
			LicenseValidator.WriteControls(this, editing ? LicenseValidator.LoadUser(SelectedArchive) : defaults);
		}

		private void UserAccountForm_Shown(object sender, EventArgs e)
		{
			_TextBoxUserName.Focus();
		}

		/// <summary>
		/// The lists' columns take the width the dialog gives them.
		/// </summary>
		private void UserAccountForm_Resize(object sender, EventArgs e)
		{
			_resizeLastWidth = Width;
			_ColumnHeader1.Width = _ListViewProfiles.ClientSize.Width;
			_ColumnHeader2.Width = _ListViewArchives.ClientSize.Width;
			ColumnHeader23.Width = ListViewPrivileges.ClientSize.Width / 2;
			ColumnHeader24.Width = ListViewPrivileges.ClientSize.Width - ColumnHeader23.Width;
		}

		/// <summary>
		/// A user needs a name, and the password must match its confirmation.
		/// </summary>
		protected override void OnFormClosing(FormClosingEventArgs e)
		{
			if (DialogResult == DialogResult.OK && !LicenseValidator.RequiredFieldsFilled(_TextBoxUserName))
			{
				e.Cancel = true;
			}
			else if (DialogResult == DialogResult.OK && _TextBoxPassword.Text != _TextBoxConfirmPassword.Text)
			{
				MessageBox.Show("The password and its confirmation differ.", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Exclamation);
				e.Cancel = true;
			}
			base.OnFormClosing(e);
		}

		private void UserAccountForm_FormClosed(object sender, FormClosedEventArgs e)
		{
			if (DialogResult == DialogResult.OK)
			{
				if (SelectedProfile == LicenseValidator.Resolver(4848) && SelectedArchive != _TextBoxUserName.Text)
				{
					LicenseValidator.RemoveUser(SelectedArchive);
				}
				LicenseValidator.SaveUser(_TextBoxUserName.Text, LicenseValidator.ReadControls(this, new Dictionary<string, string>()));
				SelectedArchive = _TextBoxUserName.Text;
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

		internal virtual TabPage TabPage2 {
			get { return this._TabPage2; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._TabPage2 = value; }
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

		internal virtual TabPage TabPage3 {
			get { return this._TabPage3; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._TabPage3 = value; }
		}

		internal virtual TextBox TextBoxUserName {
			get { return this._TextBoxUserName; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._TextBoxUserName = value; }
		}

		internal virtual Label Label1 {
			get { return this._Label1; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label1 = value; }
		}

		internal virtual TextBox TextBoxFullName {
			get { return this._TextBoxFullName; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._TextBoxFullName = value; }
		}

		internal virtual Label Label2 {
			get { return this._Label2; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label2 = value; }
		}

		internal virtual CheckBox CheckBoxAccountIsDisabled {
			get { return this._CheckBoxAccountIsDisabled; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._CheckBoxAccountIsDisabled = value; }
		}

		internal virtual CheckBox CheckBoxMustChangePassword {
			get { return this._CheckBoxMustChangePassword; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._CheckBoxMustChangePassword = value; }
		}

		internal virtual TextBox TextBoxDescription {
			get { return this._TextBoxDescription; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._TextBoxDescription = value; }
		}

		internal virtual Label Label3 {
			get { return this._Label3; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label3 = value; }
		}

		internal virtual CheckBox CheckBoxCannotChangePassword {
			get { return this._CheckBoxCannotChangePassword; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._CheckBoxCannotChangePassword = value; }
		}

		internal virtual CheckBox CheckBoxUserHasWebAccess {
			get { return this._CheckBoxUserHasWebAccess; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._CheckBoxUserHasWebAccess = value; }
		}

		internal virtual CheckBox CheckBoxUserIsAdmin {
			get { return this._CheckBoxUserIsAdmin; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._CheckBoxUserIsAdmin = value; }
		}

		internal virtual Label Label4 {
			get { return this._Label4; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label4 = value; }
		}

		internal virtual Label Label5 {
			get { return this._Label5; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label5 = value; }
		}

		internal virtual TextBox TextBoxConfirmPassword {
			get { return this._TextBoxConfirmPassword; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._TextBoxConfirmPassword = value; }
		}

		internal virtual Label Label8 {
			get { return this._Label8; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label8 = value; }
		}

		internal virtual TextBox TextBoxPassword {
			get { return this._TextBoxPassword; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._TextBoxPassword = value; }
		}

		internal virtual Timer Timer1 {
			get { return this._Timer1; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Timer1 = value; }
		}

		internal virtual ListView ListViewProfiles {
			get { return this._ListViewProfiles; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._ListViewProfiles = value; }
		}

		internal virtual GroupBox GroupBox1 {
			get { return this._GroupBox1; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._GroupBox1 = value; }
		}

		internal virtual ColumnHeader ColumnHeader1 {
			get { return this._ColumnHeader1; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._ColumnHeader1 = value; }
		}

		internal virtual ImageList ImageListProfiles {
			get { return this._ImageListProfiles; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._ImageListProfiles = value; }
		}

		internal virtual GroupBox GroupBox2 {
			get { return this._GroupBox2; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._GroupBox2 = value; }
		}

		internal virtual ListView ListViewArchives {
			get { return this._ListViewArchives; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._ListViewArchives = value; }
		}

		internal virtual ColumnHeader ColumnHeader2 {
			get { return this._ColumnHeader2; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._ColumnHeader2 = value; }
		}

		internal virtual ImageList ImageListArchives {
			get { return this._ImageListArchives; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._ImageListArchives = value; }
		}

		internal virtual TableLayoutPanel TableLayoutPanel1 {
			get { return this._TableLayoutPanel1; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._TableLayoutPanel1 = value; }
		}

		internal virtual ListView ListViewPrivileges {
			get { return this._ListViewPrivileges; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._ListViewPrivileges = value; }
		}

		internal virtual ColumnHeader ColumnHeader23 {
			get { return this._ColumnHeader23; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._ColumnHeader23 = value; }
		}

		internal virtual ColumnHeader ColumnHeader24 {
			get { return this._ColumnHeader24; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._ColumnHeader24 = value; }
		}

		[DebuggerStepThrough]
		private void InitializeComponent()
		{
			this.components = new Container();
			this.TabControl1 = new TabControl();
			this.TabPage1 = new TabPage();
			this.TabPage2 = new TabPage();
			this.Button2 = new Button();
			this.Button1 = new Button();
			this.Label7 = new Label();
			this.Label6 = new Label();
			this.TabPage3 = new TabPage();
			this.TextBoxUserName = new TextBox();
			this.Label1 = new Label();
			this.TextBoxFullName = new TextBox();
			this.Label2 = new Label();
			this.CheckBoxAccountIsDisabled = new CheckBox();
			this.CheckBoxMustChangePassword = new CheckBox();
			this.TextBoxDescription = new TextBox();
			this.Label3 = new Label();
			this.CheckBoxCannotChangePassword = new CheckBox();
			this.CheckBoxUserHasWebAccess = new CheckBox();
			this.CheckBoxUserIsAdmin = new CheckBox();
			this.Label4 = new Label();
			this.Label5 = new Label();
			this.TextBoxConfirmPassword = new TextBox();
			this.Label8 = new Label();
			this.TextBoxPassword = new TextBox();
			this.Timer1 = new Timer(this.components);
			this.ListViewProfiles = new ListView();
			this.GroupBox1 = new GroupBox();
			this.ColumnHeader1 = new ColumnHeader();
			this.ImageListProfiles = new ImageList(this.components);
			this.GroupBox2 = new GroupBox();
			this.ListViewArchives = new ListView();
			this.ColumnHeader2 = new ColumnHeader();
			this.ImageListArchives = new ImageList(this.components);
			this.TableLayoutPanel1 = new TableLayoutPanel();
			this.ListViewPrivileges = new ListView();
			this.ColumnHeader23 = new ColumnHeader();
			this.ColumnHeader24 = new ColumnHeader();
			this.SuspendLayout();
			this.TabControl1.Name = "TabControl1";
			this.TabControl1.Dock = DockStyle.Fill;
			this.TabPage1.Name = "TabPage1";
			this.TabPage1.Text = "User";
			this.TabPage2.Name = "TabPage2";
			this.TabPage2.Text = "Profiles and Archives";
			this.Button2.Name = "Button2";
			this.Button2.Text = "Cancel";
			this.Button2.DialogResult = DialogResult.Cancel;
			this.Button2.Dock = DockStyle.Bottom;
			this.Button1.Name = "Button1";
			this.Button1.Text = "OK";
			this.Button1.DialogResult = DialogResult.OK;
			this.Button1.Dock = DockStyle.Bottom;
			this.Label7.Name = "Label7";
			this.Label7.AutoSize = true;
			this.Label7.Dock = DockStyle.Top;
			this.Label6.Name = "Label6";
			this.Label6.AutoSize = true;
			this.Label6.Dock = DockStyle.Top;
			this.TabPage3.Name = "TabPage3";
			this.TabPage3.Text = "Privileges";
			this.TextBoxUserName.Name = "TextBoxUserName";
			this.TextBoxUserName.AccessibleName = "User name";
			this.TextBoxUserName.Dock = DockStyle.Top;
			this.Label1.Name = "Label1";
			this.Label1.Text = "Full name:";
			this.Label1.AutoSize = true;
			this.Label1.Dock = DockStyle.Top;
			this.TextBoxFullName.Name = "TextBoxFullName";
			this.TextBoxFullName.AccessibleName = "Full name";
			this.TextBoxFullName.Dock = DockStyle.Top;
			this.Label2.Name = "Label2";
			this.Label2.AutoSize = true;
			this.Label2.Dock = DockStyle.Top;
			this.CheckBoxAccountIsDisabled.Name = "CheckBoxAccountIsDisabled";
			this.CheckBoxAccountIsDisabled.Text = "Account is disabled";
			this.CheckBoxAccountIsDisabled.AutoSize = true;
			this.CheckBoxAccountIsDisabled.Dock = DockStyle.Top;
			this.CheckBoxMustChangePassword.Name = "CheckBoxMustChangePassword";
			this.CheckBoxMustChangePassword.Text = "User must change the password at the next logon";
			this.CheckBoxMustChangePassword.AutoSize = true;
			this.CheckBoxMustChangePassword.Dock = DockStyle.Top;
			this.TextBoxDescription.Name = "TextBoxDescription";
			this.TextBoxDescription.AccessibleName = "Description";
			this.TextBoxDescription.Dock = DockStyle.Top;
			this.Label3.Name = "Label3";
			this.Label3.AutoSize = true;
			this.Label3.Dock = DockStyle.Top;
			this.CheckBoxCannotChangePassword.Name = "CheckBoxCannotChangePassword";
			this.CheckBoxCannotChangePassword.Text = "User cannot change the password";
			this.CheckBoxCannotChangePassword.AutoSize = true;
			this.CheckBoxCannotChangePassword.Dock = DockStyle.Top;
			this.CheckBoxUserHasWebAccess.Name = "CheckBoxUserHasWebAccess";
			this.CheckBoxUserHasWebAccess.Text = "User has web access";
			this.CheckBoxUserHasWebAccess.AutoSize = true;
			this.CheckBoxUserHasWebAccess.Dock = DockStyle.Top;
			this.CheckBoxUserIsAdmin.Name = "CheckBoxUserIsAdmin";
			this.CheckBoxUserIsAdmin.Text = "User is an administrator";
			this.CheckBoxUserIsAdmin.AutoSize = true;
			this.CheckBoxUserIsAdmin.Dock = DockStyle.Top;
			this.Label4.Name = "Label4";
			this.Label4.AutoSize = true;
			this.Label4.Dock = DockStyle.Top;
			this.Label5.Name = "Label5";
			this.Label5.Text = "Confirm password:";
			this.Label5.AutoSize = true;
			this.Label5.Dock = DockStyle.Top;
			this.TextBoxConfirmPassword.Name = "TextBoxConfirmPassword";
			this.TextBoxConfirmPassword.AccessibleName = "Confirm password";
			this.TextBoxConfirmPassword.UseSystemPasswordChar = true;
			this.TextBoxConfirmPassword.Dock = DockStyle.Top;
			this.Label8.Name = "Label8";
			this.Label8.Text = "Password:";
			this.Label8.AutoSize = true;
			this.Label8.Dock = DockStyle.Top;
			this.TextBoxPassword.Name = "TextBoxPassword";
			this.TextBoxPassword.AccessibleName = "Password";
			this.TextBoxPassword.UseSystemPasswordChar = true;
			this.TextBoxPassword.Dock = DockStyle.Top;
			this.ListViewProfiles.Name = "ListViewProfiles";
			this.ListViewProfiles.Columns.AddRange(new ColumnHeader[] { this.ColumnHeader1 });
			this.ListViewProfiles.View = View.Details;
			this.ListViewProfiles.FullRowSelect = true;
			this.ListViewProfiles.Dock = DockStyle.Fill;
			this.GroupBox1.Name = "GroupBox1";
			this.GroupBox1.Text = "Profiles";
			this.GroupBox1.Dock = DockStyle.Top;
			this.ColumnHeader1.Text = "Profile";
			this.GroupBox2.Name = "GroupBox2";
			this.GroupBox2.Text = "Archives";
			this.GroupBox2.Dock = DockStyle.Fill;
			this.ListViewArchives.Name = "ListViewArchives";
			this.ListViewArchives.Columns.AddRange(new ColumnHeader[] { this.ColumnHeader2 });
			this.ListViewArchives.View = View.Details;
			this.ListViewArchives.FullRowSelect = true;
			this.ListViewArchives.Dock = DockStyle.Fill;
			this.ColumnHeader2.Text = "Archive";
			this.TableLayoutPanel1.Name = "TableLayoutPanel1";
			this.TableLayoutPanel1.AutoSize = true;
			this.TableLayoutPanel1.Dock = DockStyle.Top;
			this.ListViewPrivileges.Name = "ListViewPrivileges";
			this.ListViewPrivileges.Columns.AddRange(new ColumnHeader[] { this.ColumnHeader23, this.ColumnHeader24 });
			this.ListViewPrivileges.View = View.Details;
			this.ListViewPrivileges.FullRowSelect = true;
			this.ListViewPrivileges.Dock = DockStyle.Fill;
			this.ColumnHeader23.Text = "Privilege";
			this.ColumnHeader24.Text = "Granted";
			this.TabPage1.Text = "User";
			this.TabPage2.Text = "Profiles and Archives";
			this.TabPage3.Text = "Privileges";
			this.Controls.Add(this.TabControl1);
			this.Controls.Add(this.Label6);
			this.Controls.Add(this.Label7);
			this.Controls.Add(this.Button1);
			this.Controls.Add(this.Button2);
			this.TabControl1.Controls.Add(this.TabPage1);
			this.TabControl1.Controls.Add(this.TabPage2);
			this.TabControl1.Controls.Add(this.TabPage3);
			this.TabPage1.Controls.Add(this.TextBoxPassword);
			this.TabPage1.Controls.Add(this.Label8);
			this.TabPage1.Controls.Add(this.TextBoxConfirmPassword);
			this.TabPage1.Controls.Add(this.Label5);
			this.TabPage1.Controls.Add(this.Label4);
			this.TabPage1.Controls.Add(this.CheckBoxUserIsAdmin);
			this.TabPage1.Controls.Add(this.CheckBoxUserHasWebAccess);
			this.TabPage1.Controls.Add(this.CheckBoxCannotChangePassword);
			this.TabPage1.Controls.Add(this.Label3);
			this.TabPage1.Controls.Add(this.TextBoxDescription);
			this.TabPage1.Controls.Add(this.CheckBoxMustChangePassword);
			this.TabPage1.Controls.Add(this.CheckBoxAccountIsDisabled);
			this.TabPage1.Controls.Add(this.Label2);
			this.TabPage1.Controls.Add(this.TextBoxFullName);
			this.TabPage1.Controls.Add(this.Label1);
			this.TabPage1.Controls.Add(this.TextBoxUserName);
			this.TabPage2.Controls.Add(this.GroupBox2);
			this.TabPage2.Controls.Add(this.GroupBox1);
			this.TabPage3.Controls.Add(this.ListViewPrivileges);
			this.TabPage3.Controls.Add(this.TableLayoutPanel1);
			this.GroupBox1.Controls.Add(this.ListViewProfiles);
			this.GroupBox2.Controls.Add(this.ListViewArchives);
			this._GroupBox1.Height = 180;
			this._ListViewProfiles.CheckBoxes = true;
			this._ListViewArchives.CheckBoxes = true;
			this.ListViewPrivileges.CheckBoxes = true;
			this.AcceptButton = this.Button1;
			this.CancelButton = this.Button2;
			this.ClientSize = new Size(480, 520);
			this.StartPosition = FormStartPosition.CenterParent;
			this.Text = "User";
			this.ResumeLayout(false);
			this.PerformLayout();
		}
	}
}
