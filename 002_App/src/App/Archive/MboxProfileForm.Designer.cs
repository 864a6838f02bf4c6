using System;
using System.Collections.Generic;
using System.Diagnostics;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using Utilities;

namespace App.Archive
{
	internal partial class MboxProfileForm
	{
		internal bool isCreatingNewProfileFile;
		internal string ProfileName;

		private void MboxProfileForm_Load(object sender, EventArgs e)
		{
			LicenseValidator.LoadProfileForm(this, ProfileName);
		}

		/// <summary>
		/// A profile of an mbox file needs its name and its source; the dialog stays
		/// open until they are given.
		/// </summary>
		protected override void OnFormClosing(FormClosingEventArgs e)
		{
			if (DialogResult == DialogResult.OK && !LicenseValidator.RequiredFieldsFilled(TextBoxProfileName, TextBoxMboxPath))
			{
				e.Cancel = true;
			}
			base.OnFormClosing(e);
		}

		private void MboxProfileForm_FormClosed(object sender, FormClosedEventArgs e)
		{
			if (DialogResult == DialogResult.OK)
			{
				selectedMboxPath = TextBoxMboxPath.Text;
				LicenseValidator.SaveProfileForm(this, ProfileName ?? TextBoxProfileName.Text, LicenseValidator.Resolver(5251));
			}
			ProfileName = null;
			isCreatingNewProfileFile = false;
		}

		internal virtual System.Windows.Forms.Button Button1 {
			get { return this._Button1; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Button1 = value; }
		}

		internal virtual System.Windows.Forms.TabControl TabControl1 {
			get { return this._TabControl1; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._TabControl1 = value; }
		}

		internal virtual System.Windows.Forms.TabPage TabPage1 {
			get { return this._TabPage1; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._TabPage1 = value; }
		}

		internal virtual System.Windows.Forms.Label Label4 {
			get { return this._Label4; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label4 = value; }
		}

		internal virtual System.Windows.Forms.TabPage TabPage3 {
			get { return this._TabPage3; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._TabPage3 = value; }
		}

		internal virtual System.Windows.Forms.RadioButton RadioButtonStaticArchiving {
			get { return this._RadioButtonStaticArchiving; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._RadioButtonStaticArchiving = value; }
		}

		internal virtual System.Windows.Forms.RadioButton RadioButtonDynamicArchiving {
			get { return this._RadioButtonDynamicArchiving; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._RadioButtonDynamicArchiving = value; }
		}

		internal virtual System.Windows.Forms.Label Label25 {
			get { return this._Label25; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label25 = value; }
		}

		internal virtual System.Windows.Forms.Label Label32 {
			get { return this._Label32; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label32 = value; }
		}

		internal virtual System.Windows.Forms.Label Label33 {
			get { return this._Label33; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label33 = value; }
		}

		internal virtual System.Windows.Forms.Label Label18 {
			get { return this._Label18; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label18 = value; }
		}

		internal virtual System.Windows.Forms.PictureBox PictureBox1 {
			get { return this._PictureBox1; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._PictureBox1 = value; }
		}

		internal virtual System.Windows.Forms.Label LabelHeader {
			get { return this._LabelHeader; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._LabelHeader = value; }
		}

		internal virtual System.Windows.Forms.Label Label20 {
			get { return this._Label20; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label20 = value; }
		}

		internal virtual System.Windows.Forms.Label Label21 {
			get { return this._Label21; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label21 = value; }
		}

		internal virtual System.Windows.Forms.Button Button2 {
			get { return this._Button2; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Button2 = value; }
		}

		internal virtual System.Windows.Forms.Timer Timer1 {
			get { return this._Timer1; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Timer1 = value; }
		}

		internal virtual System.ComponentModel.BackgroundWorker BackgroundWorker1 {
			get { return this._BackgroundWorker1; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._BackgroundWorker1 = value; }
		}

		internal virtual MetroCircle.Circle_20x20 Circle_20x202 {
			get { return this._Circle_20x202; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Circle_20x202 = value; }
		}

		internal virtual System.Windows.Forms.TabPage TabPage2 {
			get { return this._TabPage2; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._TabPage2 = value; }
		}

		internal virtual System.Windows.Forms.Label Label29 {
			get { return this._Label29; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label29 = value; }
		}

		internal virtual System.Windows.Forms.Label Label30 {
			get { return this._Label30; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label30 = value; }
		}

		internal virtual System.Windows.Forms.CheckBox CheckBoxExcludeBlacklist {
			get { return this._CheckBoxExcludeBlacklist; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._CheckBoxExcludeBlacklist = value; }
		}

		internal virtual System.Windows.Forms.CheckBox CheckBoxExcludeSpam {
			get { return this._CheckBoxExcludeSpam; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._CheckBoxExcludeSpam = value; }
		}

		internal virtual System.Windows.Forms.ComboBox ComboBoxRangeUnit {
			get { return this._ComboBoxRangeUnit; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._ComboBoxRangeUnit = value; }
		}

		internal virtual System.Windows.Forms.NumericUpDown NumericUpDownRangeInterval {
			get { return this._NumericUpDownRangeInterval; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._NumericUpDownRangeInterval = value; }
		}

		internal virtual System.Windows.Forms.DateTimePicker DateTimePickerDate {
			get { return this._DateTimePickerDate; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._DateTimePickerDate = value; }
		}

		internal virtual System.Windows.Forms.DateTimePicker DateTimePickerTime {
			get { return this._DateTimePickerTime; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._DateTimePickerTime = value; }
		}

		internal virtual System.Windows.Forms.RadioButton RadioButtonArchiveOnlyOlderRange {
			get { return this._RadioButtonArchiveOnlyOlderRange; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._RadioButtonArchiveOnlyOlderRange = value; }
		}

		internal virtual System.Windows.Forms.RadioButton RadioButtonArchiveOnlyOlderDate {
			get { return this._RadioButtonArchiveOnlyOlderDate; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._RadioButtonArchiveOnlyOlderDate = value; }
		}

		internal virtual System.Windows.Forms.CheckBox CheckBoxArchiveOnlyOlder {
			get { return this._CheckBoxArchiveOnlyOlder; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._CheckBoxArchiveOnlyOlder = value; }
		}

		internal virtual System.Windows.Forms.Label Label31 {
			get { return this._Label31; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label31 = value; }
		}

		internal virtual System.Windows.Forms.Label Label35 {
			get { return this._Label35; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label35 = value; }
		}

		internal virtual System.Windows.Forms.TextBox TextBoxProfileName {
			get { return this._TextBoxProfileName; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._TextBoxProfileName = value; }
		}

		internal virtual System.Windows.Forms.Label Label5 {
			get { return this._Label5; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label5 = value; }
		}

		internal virtual System.Windows.Forms.TextBox TextBoxMboxPath {
			get { return this._TextBoxMboxPath; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._TextBoxMboxPath = value; }
		}

		internal virtual System.Windows.Forms.Button ButtonSelectMboxFile {
			get { return this._ButtonSelectMboxFile; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._ButtonSelectMboxFile = value; }
		}

		internal virtual System.Windows.Forms.OpenFileDialog OpenFileDialog1 {
			get { return this._OpenFileDialog1; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._OpenFileDialog1 = value; }
		}

		internal virtual System.Windows.Forms.TabPage TabPage4 {
			get { return this._TabPage4; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._TabPage4 = value; }
		}

		internal virtual System.Windows.Forms.ListView ListViewUsers {
			get { return this._ListViewUsers; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._ListViewUsers = value; }
		}

		internal virtual System.Windows.Forms.ColumnHeader ColumnHeader1 {
			get { return this._ColumnHeader1; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._ColumnHeader1 = value; }
		}

		internal virtual System.Windows.Forms.ColumnHeader ColumnHeader2 {
			get { return this._ColumnHeader2; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._ColumnHeader2 = value; }
		}

		internal virtual System.Windows.Forms.ColumnHeader ColumnHeader3 {
			get { return this._ColumnHeader3; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._ColumnHeader3 = value; }
		}

		internal virtual System.Windows.Forms.Label Label2 {
			get { return this._Label2; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label2 = value; }
		}

		[DebuggerStepThrough]
		private void InitializeComponent()
		{
			this.components = new System.ComponentModel.Container();
			this.Button1 = new System.Windows.Forms.Button();
			this.TabControl1 = new System.Windows.Forms.TabControl();
			this.TabPage1 = new System.Windows.Forms.TabPage();
			this.Label4 = new System.Windows.Forms.Label();
			this.TabPage3 = new System.Windows.Forms.TabPage();
			this.RadioButtonStaticArchiving = new System.Windows.Forms.RadioButton();
			this.RadioButtonDynamicArchiving = new System.Windows.Forms.RadioButton();
			this.Label25 = new System.Windows.Forms.Label();
			this.Label32 = new System.Windows.Forms.Label();
			this.Label33 = new System.Windows.Forms.Label();
			this.Label18 = new System.Windows.Forms.Label();
			this.PictureBox1 = new System.Windows.Forms.PictureBox();
			this.LabelHeader = new System.Windows.Forms.Label();
			this.Label20 = new System.Windows.Forms.Label();
			this.Label21 = new System.Windows.Forms.Label();
			this.Button2 = new System.Windows.Forms.Button();
			this.Timer1 = new System.Windows.Forms.Timer(this.components);
			this.BackgroundWorker1 = new System.ComponentModel.BackgroundWorker();
			this.Circle_20x202 = new MetroCircle.Circle_20x20();
			this.TabPage2 = new System.Windows.Forms.TabPage();
			this.Label29 = new System.Windows.Forms.Label();
			this.Label30 = new System.Windows.Forms.Label();
			this.CheckBoxExcludeBlacklist = new System.Windows.Forms.CheckBox();
			this.CheckBoxExcludeSpam = new System.Windows.Forms.CheckBox();
			this.ComboBoxRangeUnit = new System.Windows.Forms.ComboBox();
			this.NumericUpDownRangeInterval = new System.Windows.Forms.NumericUpDown();
			this.DateTimePickerDate = new System.Windows.Forms.DateTimePicker();
			this.DateTimePickerTime = new System.Windows.Forms.DateTimePicker();
			this.RadioButtonArchiveOnlyOlderRange = new System.Windows.Forms.RadioButton();
			this.RadioButtonArchiveOnlyOlderDate = new System.Windows.Forms.RadioButton();
			this.CheckBoxArchiveOnlyOlder = new System.Windows.Forms.CheckBox();
			this.Label31 = new System.Windows.Forms.Label();
			this.Label35 = new System.Windows.Forms.Label();
			this.TextBoxProfileName = new System.Windows.Forms.TextBox();
			this.Label5 = new System.Windows.Forms.Label();
			this.TextBoxMboxPath = new System.Windows.Forms.TextBox();
			this.ButtonSelectMboxFile = new System.Windows.Forms.Button();
			this.OpenFileDialog1 = new System.Windows.Forms.OpenFileDialog();
			this.TabPage4 = new System.Windows.Forms.TabPage();
			this.ListViewUsers = new System.Windows.Forms.ListView();
			this.ColumnHeader1 = new System.Windows.Forms.ColumnHeader();
			this.ColumnHeader2 = new System.Windows.Forms.ColumnHeader();
			this.ColumnHeader3 = new System.Windows.Forms.ColumnHeader();
			this.Label2 = new System.Windows.Forms.Label();
			this.SuspendLayout();
			this.Button1.Name = "Button1";
			this.Button1.Text = "OK";
			this.Button1.DialogResult = System.Windows.Forms.DialogResult.OK;
			this.Button1.Dock = System.Windows.Forms.DockStyle.Bottom;
			this.TabControl1.Name = "TabControl1";
			this.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill;
			this.TabPage1.Name = "TabPage1";
			this.Label4.Name = "Label4";
			this.Label4.AutoSize = true;
			this.Label4.Dock = System.Windows.Forms.DockStyle.Top;
			this.TabPage3.Name = "TabPage3";
			this.RadioButtonStaticArchiving.Name = "RadioButtonStaticArchiving";
			this.RadioButtonStaticArchiving.Text = "No, I would like to keep the messages in their original folders.";
			this.RadioButtonStaticArchiving.AutoSize = true;
			this.RadioButtonStaticArchiving.Checked = true;
			this.RadioButtonStaticArchiving.Dock = System.Windows.Forms.DockStyle.Top;
			this.RadioButtonDynamicArchiving.Name = "RadioButtonDynamicArchiving";
			this.RadioButtonDynamicArchiving.Text = "Yes, I would like to keep the messages in corresponding folders.";
			this.RadioButtonDynamicArchiving.AutoSize = true;
			this.RadioButtonDynamicArchiving.Dock = System.Windows.Forms.DockStyle.Top;
			this.Label25.Name = "Label25";
			this.Label25.Text = "Note: If you are using a provider or feature that requires multiple folders, set " +
"options that allow you to choose which folders to use.";
			this.Label25.AutoSize = true;
			this.Label25.Dock = System.Windows.Forms.DockStyle.Top;
			this.Label32.Name = "Label32";
			this.Label32.Text = "Select the way in which archived messages should be \r\nstored in your email accou" +
"nt.";
			this.Label32.AutoSize = true;
			this.Label32.Dock = System.Windows.Forms.DockStyle.Top;
			this.Label33.Name = "Label33";
			this.Label33.AutoSize = true;
			this.Label33.Dock = System.Windows.Forms.DockStyle.Top;
			this.Label18.Name = "Label18";
			this.Label18.AutoSize = true;
			this.Label18.Dock = System.Windows.Forms.DockStyle.Top;
			this.PictureBox1.Name = "PictureBox1";
			this.PictureBox1.Size = new System.Drawing.Size(35, 35);
			this.PictureBox1.Dock = System.Windows.Forms.DockStyle.Top;
			this.LabelHeader.Name = "LabelHeader";
			this.LabelHeader.Text = "Create New Profile";
			this.LabelHeader.AutoSize = true;
			this.LabelHeader.Dock = System.Windows.Forms.DockStyle.Top;
			this.Label20.Name = "Label20";
			this.Label20.Text = "Email Account Profile ";
			this.Label20.AutoSize = true;
			this.Label20.Dock = System.Windows.Forms.DockStyle.Top;
			this.Label21.Name = "Label21";
			this.Label21.Text = "Next, _please select _a folder where our _application should _start archive your" +
" emails.";
			this.Label21.AutoSize = true;
			this.Label21.Dock = System.Windows.Forms.DockStyle.Top;
			this.Button2.Name = "Button2";
			this.Button2.Text = "Cancel";
			this.Button2.DialogResult = System.Windows.Forms.DialogResult.Cancel;
			this.Button2.Dock = System.Windows.Forms.DockStyle.Bottom;
			this.Circle_20x202.Name = "Circle_20x202";
			this.Circle_20x202.Visible = false;
			this.Circle_20x202.Dock = System.Windows.Forms.DockStyle.Top;
			this.TabPage2.Name = "TabPage2";
			this.Label29.Name = "Label29";
			this.Label29.Text = "Select the Items that should not be included in the Archiving and the validity of" +
" the searching results.";
			this.Label29.AutoSize = true;
			this.Label29.Dock = System.Windows.Forms.DockStyle.Top;
			this.Label30.Name = "Label30";
			this.Label30.Text = "Exclude already...";
			this.Label30.AutoSize = true;
			this.Label30.Dock = System.Windows.Forms.DockStyle.Top;
			this.CheckBoxExcludeBlacklist.Name = "CheckBoxExcludeBlacklist";
			this.CheckBoxExcludeBlacklist.Text = "Blacklisted members";
			this.CheckBoxExcludeBlacklist.AutoSize = true;
			this.CheckBoxExcludeBlacklist.Dock = System.Windows.Forms.DockStyle.Top;
			this.CheckBoxExcludeSpam.Name = "CheckBoxExcludeSpam";
			this.CheckBoxExcludeSpam.Text = "SPAM messages";
			this.CheckBoxExcludeSpam.AutoSize = true;
			this.CheckBoxExcludeSpam.Dock = System.Windows.Forms.DockStyle.Top;
			this.ComboBoxRangeUnit.Name = "ComboBoxRangeUnit";
			this.ComboBoxRangeUnit.AccessibleName = "Unit";
			this.ComboBoxRangeUnit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
			this.ComboBoxRangeUnit.Items.AddRange(new object[] { "days", "weeks", "months", "years" });
			this.ComboBoxRangeUnit.SelectedIndex = 0;
			this.ComboBoxRangeUnit.Dock = System.Windows.Forms.DockStyle.Top;
			this.NumericUpDownRangeInterval.Name = "NumericUpDownRangeInterval";
			this.NumericUpDownRangeInterval.AccessibleName = "Interval";
			this.NumericUpDownRangeInterval.Minimum = 1;
			this.NumericUpDownRangeInterval.Dock = System.Windows.Forms.DockStyle.Top;
			this.DateTimePickerDate.Name = "DateTimePickerDate";
			this.DateTimePickerDate.AccessibleName = "Date";
			this.DateTimePickerDate.Format = System.Windows.Forms.DateTimePickerFormat.Short;
			this.DateTimePickerDate.Dock = System.Windows.Forms.DockStyle.Top;
			this.DateTimePickerTime.Name = "DateTimePickerTime";
			this.DateTimePickerTime.AccessibleName = "Time";
			this.DateTimePickerTime.Format = System.Windows.Forms.DateTimePickerFormat.Time;
			this.DateTimePickerTime.Dock = System.Windows.Forms.DockStyle.Top;
			this.RadioButtonArchiveOnlyOlderRange.Name = "RadioButtonArchiveOnlyOlderRange";
			this.RadioButtonArchiveOnlyOlderRange.Text = "relative to today";
			this.RadioButtonArchiveOnlyOlderRange.AutoSize = true;
			this.RadioButtonArchiveOnlyOlderRange.Checked = true;
			this.RadioButtonArchiveOnlyOlderRange.Dock = System.Windows.Forms.DockStyle.Top;
			this.RadioButtonArchiveOnlyOlderDate.Name = "RadioButtonArchiveOnlyOlderDate";
			this.RadioButtonArchiveOnlyOlderDate.Text = "before";
			this.RadioButtonArchiveOnlyOlderDate.AutoSize = true;
			this.RadioButtonArchiveOnlyOlderDate.Dock = System.Windows.Forms.DockStyle.Top;
			this.CheckBoxArchiveOnlyOlder.Name = "CheckBoxArchiveOnlyOlder";
			this.CheckBoxArchiveOnlyOlder.Text = "Archive only item that are older than...";
			this.CheckBoxArchiveOnlyOlder.AutoSize = true;
			this.CheckBoxArchiveOnlyOlder.Dock = System.Windows.Forms.DockStyle.Top;
			this.Label31.Name = "Label31";
			this.Label31.Text = "old";
			this.Label31.AutoSize = true;
			this.Label31.Dock = System.Windows.Forms.DockStyle.Top;
			this.Label35.Name = "Label35";
			this.Label35.Text = "To spare database storage, only messages that are older than the specified date a" +
"re archived. \r\n\r\nPlease make sure...";
			this.Label35.AutoSize = true;
			this.Label35.Dock = System.Windows.Forms.DockStyle.Top;
			this.TextBoxProfileName.Name = "TextBoxProfileName";
			this.TextBoxProfileName.AccessibleName = "Profile name";
			this.TextBoxProfileName.Dock = System.Windows.Forms.DockStyle.Top;
			this.Label5.Name = "Label5";
			this.Label5.Text = "Mbox file:";
			this.Label5.AutoSize = true;
			this.Label5.Dock = System.Windows.Forms.DockStyle.Top;
			this.TextBoxMboxPath.Name = "TextBoxMboxPath";
			this.TextBoxMboxPath.AccessibleName = "Mbox file";
			this.TextBoxMboxPath.Dock = System.Windows.Forms.DockStyle.Top;
			this.ButtonSelectMboxFile.Name = "ButtonSelectMboxFile";
			this.ButtonSelectMboxFile.Dock = System.Windows.Forms.DockStyle.Top;
			this.TabPage4.Name = "TabPage4";
			this.ListViewUsers.Name = "ListViewUsers";
			this.ListViewUsers.Columns.AddRange(new System.Windows.Forms.ColumnHeader[] { this.ColumnHeader1, this.ColumnHeader2, this.ColumnHeader3 });
			this.ListViewUsers.View = System.Windows.Forms.View.Details;
			this.ListViewUsers.FullRowSelect = true;
			this.ListViewUsers.Dock = System.Windows.Forms.DockStyle.Fill;
			this.ColumnHeader1.Text = "Sender Address";
			this.ColumnHeader2.Text = "Archive messages";
			this.Label2.Name = "Label2";
			this.Label2.AutoSize = true;
			this.Label2.Dock = System.Windows.Forms.DockStyle.Top;
			this.TabPage1.Text = "Profile Setup";
			this.TabPage3.Text = "Archiving Type";
			this.TabPage2.Text = "Additional Settings";
			this.TabPage4.Text = "Ignored Senders";
			this.Controls.Add(this.TabControl1);
			this.Controls.Add(this.Button2);
			this.Controls.Add(this.Label21);
			this.Controls.Add(this.Label20);
			this.Controls.Add(this.LabelHeader);
			this.Controls.Add(this.PictureBox1);
			this.Controls.Add(this.Label18);
			this.Controls.Add(this.Button1);
			this.TabControl1.Controls.Add(this.TabPage1);
			this.TabControl1.Controls.Add(this.TabPage3);
			this.TabControl1.Controls.Add(this.TabPage2);
			this.TabControl1.Controls.Add(this.TabPage4);
			this.TabPage1.Controls.Add(this.Label4);
			this.TabPage3.Controls.Add(this.Circle_20x202);
			this.TabPage3.Controls.Add(this.Label33);
			this.TabPage3.Controls.Add(this.Label32);
			this.TabPage3.Controls.Add(this.Label25);
			this.TabPage3.Controls.Add(this.RadioButtonDynamicArchiving);
			this.TabPage3.Controls.Add(this.RadioButtonStaticArchiving);
			this.TabPage2.Controls.Add(this.ButtonSelectMboxFile);
			this.TabPage2.Controls.Add(this.TextBoxMboxPath);
			this.TabPage2.Controls.Add(this.Label5);
			this.TabPage2.Controls.Add(this.TextBoxProfileName);
			this.TabPage2.Controls.Add(this.Label35);
			this.TabPage2.Controls.Add(this.Label31);
			this.TabPage2.Controls.Add(this.CheckBoxArchiveOnlyOlder);
			this.TabPage2.Controls.Add(this.RadioButtonArchiveOnlyOlderDate);
			this.TabPage2.Controls.Add(this.RadioButtonArchiveOnlyOlderRange);
			this.TabPage2.Controls.Add(this.DateTimePickerTime);
			this.TabPage2.Controls.Add(this.DateTimePickerDate);
			this.TabPage2.Controls.Add(this.NumericUpDownRangeInterval);
			this.TabPage2.Controls.Add(this.ComboBoxRangeUnit);
			this.TabPage2.Controls.Add(this.CheckBoxExcludeSpam);
			this.TabPage2.Controls.Add(this.CheckBoxExcludeBlacklist);
			this.TabPage2.Controls.Add(this.Label30);
			this.TabPage2.Controls.Add(this.Label29);
			this.TabPage4.Controls.Add(this.ListViewUsers);
			this.TabPage4.Controls.Add(this.Label2);
			this.AcceptButton = this.Button1;
			this.CancelButton = this.Button2;
			this.ClientSize = new System.Drawing.Size(515, 640);
			this.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent;
			this.Text = "Create/Edit Profile";
			this.ResumeLayout(false);
			this.PerformLayout();
		}
	}
}
