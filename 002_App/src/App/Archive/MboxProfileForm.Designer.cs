using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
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
				LicenseValidator.SaveProfileForm(this, TextBoxProfileName.Text, LicenseValidator.Resolver(5251), ProfileName);
			}
			ProfileName = null;
			isCreatingNewProfileFile = false;
		}

		/// <summary>
		/// Browse chooses the file through the form's file dialog; the chosen path goes into the box.
		/// </summary>
		private void ButtonSelectMboxFile_Click(object sender, EventArgs e)
		{
			OpenFileDialog1.FileName = TextBoxMboxPath.Text;
			if (OpenFileDialog1.ShowDialog(this) == DialogResult.OK)
			{
				TextBoxMboxPath.Text = OpenFileDialog1.FileName;
			}
		}

		internal virtual Button Button1 {
			get { return this._Button1; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Button1 = value; }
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

		internal virtual Label Label4 {
			get { return this._Label4; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label4 = value; }
		}

		internal virtual TabPage TabPage3 {
			get { return this._TabPage3; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._TabPage3 = value; }
		}

		internal virtual RadioButton RadioButtonStaticArchiving {
			get { return this._RadioButtonStaticArchiving; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._RadioButtonStaticArchiving = value; }
		}

		internal virtual RadioButton RadioButtonDynamicArchiving {
			get { return this._RadioButtonDynamicArchiving; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._RadioButtonDynamicArchiving = value; }
		}

		internal virtual Label Label25 {
			get { return this._Label25; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label25 = value; }
		}

		internal virtual Label Label32 {
			get { return this._Label32; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label32 = value; }
		}

		internal virtual Label Label33 {
			get { return this._Label33; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label33 = value; }
		}

		internal virtual Label Label18 {
			get { return this._Label18; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label18 = value; }
		}

		internal virtual PictureBox PictureBox1 {
			get { return this._PictureBox1; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._PictureBox1 = value; }
		}

		internal virtual Label LabelHeader {
			get { return this._LabelHeader; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._LabelHeader = value; }
		}

		internal virtual Label Label20 {
			get { return this._Label20; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label20 = value; }
		}

		internal virtual Label Label21 {
			get { return this._Label21; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label21 = value; }
		}

		internal virtual Button Button2 {
			get { return this._Button2; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Button2 = value; }
		}

		internal virtual Timer Timer1 {
			get { return this._Timer1; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Timer1 = value; }
		}

		internal virtual BackgroundWorker BackgroundWorker1 {
			get { return this._BackgroundWorker1; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._BackgroundWorker1 = value; }
		}

		internal virtual MetroCircle.Circle_20x20 Circle_20x202 {
			get { return this._Circle_20x202; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Circle_20x202 = value; }
		}

		internal virtual TabPage TabPage2 {
			get { return this._TabPage2; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._TabPage2 = value; }
		}

		internal virtual Label Label29 {
			get { return this._Label29; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label29 = value; }
		}

		internal virtual Label Label30 {
			get { return this._Label30; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label30 = value; }
		}

		internal virtual CheckBox CheckBoxExcludeBlacklist {
			get { return this._CheckBoxExcludeBlacklist; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._CheckBoxExcludeBlacklist = value; }
		}

		internal virtual CheckBox CheckBoxExcludeSpam {
			get { return this._CheckBoxExcludeSpam; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._CheckBoxExcludeSpam = value; }
		}

		internal virtual ComboBox ComboBoxRangeUnit {
			get { return this._ComboBoxRangeUnit; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._ComboBoxRangeUnit = value; }
		}

		internal virtual NumericUpDown NumericUpDownRangeInterval {
			get { return this._NumericUpDownRangeInterval; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._NumericUpDownRangeInterval = value; }
		}

		internal virtual DateTimePicker DateTimePickerDate {
			get { return this._DateTimePickerDate; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._DateTimePickerDate = value; }
		}

		internal virtual DateTimePicker DateTimePickerTime {
			get { return this._DateTimePickerTime; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._DateTimePickerTime = value; }
		}

		internal virtual RadioButton RadioButtonArchiveOnlyOlderRange {
			get { return this._RadioButtonArchiveOnlyOlderRange; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._RadioButtonArchiveOnlyOlderRange = value; }
		}

		internal virtual RadioButton RadioButtonArchiveOnlyOlderDate {
			get { return this._RadioButtonArchiveOnlyOlderDate; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._RadioButtonArchiveOnlyOlderDate = value; }
		}

		internal virtual CheckBox CheckBoxArchiveOnlyOlder {
			get { return this._CheckBoxArchiveOnlyOlder; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._CheckBoxArchiveOnlyOlder = value; }
		}

		internal virtual Label Label31 {
			get { return this._Label31; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label31 = value; }
		}

		internal virtual Label Label35 {
			get { return this._Label35; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label35 = value; }
		}

		internal virtual TextBox TextBoxProfileName {
			get { return this._TextBoxProfileName; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._TextBoxProfileName = value; }
		}

		internal virtual Label Label5 {
			get { return this._Label5; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label5 = value; }
		}

		internal virtual TextBox TextBoxMboxPath {
			get { return this._TextBoxMboxPath; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._TextBoxMboxPath = value; }
		}

		internal virtual Button ButtonSelectMboxFile {
			get { return this._ButtonSelectMboxFile; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._ButtonSelectMboxFile = value; }
		}

		internal virtual OpenFileDialog OpenFileDialog1 {
			get { return this._OpenFileDialog1; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._OpenFileDialog1 = value; }
		}

		internal virtual TabPage TabPage4 {
			get { return this._TabPage4; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._TabPage4 = value; }
		}

		internal virtual ListView ListViewUsers {
			get { return this._ListViewUsers; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._ListViewUsers = value; }
		}

		internal virtual ColumnHeader ColumnHeader1 {
			get { return this._ColumnHeader1; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._ColumnHeader1 = value; }
		}

		internal virtual ColumnHeader ColumnHeader2 {
			get { return this._ColumnHeader2; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._ColumnHeader2 = value; }
		}

		internal virtual ColumnHeader ColumnHeader3 {
			get { return this._ColumnHeader3; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._ColumnHeader3 = value; }
		}

		internal virtual Label Label2 {
			get { return this._Label2; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label2 = value; }
		}

		[DebuggerStepThrough]
		private void InitializeComponent()
		{
			this.components = new Container();
			this.Button1 = new Button();
			this.TabControl1 = new TabControl();
			this.TabPage1 = new TabPage();
			this.Label4 = new Label();
			this.TabPage3 = new TabPage();
			this.RadioButtonStaticArchiving = new RadioButton();
			this.RadioButtonDynamicArchiving = new RadioButton();
			this.Label25 = new Label();
			this.Label32 = new Label();
			this.Label33 = new Label();
			this.Label18 = new Label();
			this.PictureBox1 = new PictureBox();
			this.LabelHeader = new Label();
			this.Label20 = new Label();
			this.Label21 = new Label();
			this.Button2 = new Button();
			this.Timer1 = new Timer(this.components);
			this.BackgroundWorker1 = new BackgroundWorker();
			this.Circle_20x202 = new MetroCircle.Circle_20x20();
			this.TabPage2 = new TabPage();
			this.Label29 = new Label();
			this.Label30 = new Label();
			this.CheckBoxExcludeBlacklist = new CheckBox();
			this.CheckBoxExcludeSpam = new CheckBox();
			this.ComboBoxRangeUnit = new ComboBox();
			this.NumericUpDownRangeInterval = new NumericUpDown();
			this.DateTimePickerDate = new DateTimePicker();
			this.DateTimePickerTime = new DateTimePicker();
			this.RadioButtonArchiveOnlyOlderRange = new RadioButton();
			this.RadioButtonArchiveOnlyOlderDate = new RadioButton();
			this.CheckBoxArchiveOnlyOlder = new CheckBox();
			this.Label31 = new Label();
			this.Label35 = new Label();
			this.TextBoxProfileName = new TextBox();
			this.Label5 = new Label();
			this.TextBoxMboxPath = new TextBox();
			this.ButtonSelectMboxFile = new Button();
			this.OpenFileDialog1 = new OpenFileDialog();
			this.TabPage4 = new TabPage();
			this.ListViewUsers = new ListView();
			this.ColumnHeader1 = new ColumnHeader();
			this.ColumnHeader2 = new ColumnHeader();
			this.ColumnHeader3 = new ColumnHeader();
			this.Label2 = new Label();
			this.SuspendLayout();
			this.Button1.Name = "Button1";
			this.Button1.Text = "OK";
			this.Button1.DialogResult = DialogResult.OK;
			this.Button1.Dock = DockStyle.Bottom;
			this.TabControl1.Name = "TabControl1";
			this.TabControl1.Dock = DockStyle.Fill;
			this.TabPage1.Name = "TabPage1";
			this.Label4.Name = "Label4";
			this.Label4.TabIndex = 0;
			this.Label4.Text = "Profile name:";
			this.Label4.AutoSize = true;
			this.Label4.Dock = DockStyle.Top;
			this.TabPage3.Name = "TabPage3";
			this.RadioButtonStaticArchiving.Name = "RadioButtonStaticArchiving";
			this.RadioButtonStaticArchiving.Text = "No, I would like to keep the messages in their original folders.";
			this.RadioButtonStaticArchiving.AutoSize = true;
			this.RadioButtonStaticArchiving.Checked = true;
			this.RadioButtonStaticArchiving.Dock = DockStyle.Top;
			this.RadioButtonDynamicArchiving.Name = "RadioButtonDynamicArchiving";
			this.RadioButtonDynamicArchiving.Text = "Yes, I would like to keep the messages in corresponding folders.";
			this.RadioButtonDynamicArchiving.AutoSize = true;
			this.RadioButtonDynamicArchiving.Dock = DockStyle.Top;
			this.Label25.Name = "Label25";
			this.Label25.Text = "Note: If you are using a provider or feature that requires multiple folders, set " +
"options that allow you to choose which folders to use.";
			this.Label25.AutoSize = true;
			this.Label25.Dock = DockStyle.Top;
			this.Label32.Name = "Label32";
			this.Label32.Text = "Select the way in which archived messages should be \r\nstored in your email accou" +
"nt.";
			this.Label32.AutoSize = true;
			this.Label32.Dock = DockStyle.Top;
			this.Label33.Name = "Label33";
			this.Label33.AutoSize = true;
			this.Label33.Dock = DockStyle.Top;
			this.Label18.Name = "Label18";
			this.Label18.AutoSize = true;
			this.Label18.Dock = DockStyle.Top;
			this.PictureBox1.Name = "PictureBox1";
			this.PictureBox1.Size = new Size(35, 35);
			this.PictureBox1.Dock = DockStyle.Top;
			this.LabelHeader.Name = "LabelHeader";
			this.LabelHeader.Text = "Create New Profile";
			this.LabelHeader.AutoSize = true;
			this.LabelHeader.Dock = DockStyle.Top;
			this.Label20.Name = "Label20";
			this.Label20.Text = "Email Account Profile ";
			this.Label20.AutoSize = true;
			this.Label20.Dock = DockStyle.Top;
			this.Label21.Name = "Label21";
			this.Label21.Text = "Next, _please select _a folder where our _application should _start archive your" +
" emails.";
			this.Label21.AutoSize = true;
			this.Label21.Dock = DockStyle.Top;
			this.Button2.Name = "Button2";
			this.Button2.Text = "Cancel";
			this.Button2.DialogResult = DialogResult.Cancel;
			this.Button2.Dock = DockStyle.Bottom;
			this.Circle_20x202.Name = "Circle_20x202";
			this.Circle_20x202.Visible = false;
			this.Circle_20x202.Dock = DockStyle.Top;
			this.TabPage2.Name = "TabPage2";
			this.Label29.Name = "Label29";
			this.Label29.Text = "Select the Items that should not be included in the Archiving and the validity of" +
" the searching results.";
			this.Label29.AutoSize = true;
			this.Label29.Dock = DockStyle.Top;
			this.Label30.Name = "Label30";
			this.Label30.Text = "Exclude already...";
			this.Label30.AutoSize = true;
			this.Label30.Dock = DockStyle.Top;
			this.CheckBoxExcludeBlacklist.Name = "CheckBoxExcludeBlacklist";
			this.CheckBoxExcludeBlacklist.Text = "Blacklisted members";
			this.CheckBoxExcludeBlacklist.AutoSize = true;
			this.CheckBoxExcludeBlacklist.Dock = DockStyle.Top;
			this.CheckBoxExcludeSpam.Name = "CheckBoxExcludeSpam";
			this.CheckBoxExcludeSpam.Text = "SPAM messages";
			this.CheckBoxExcludeSpam.AutoSize = true;
			this.CheckBoxExcludeSpam.Dock = DockStyle.Top;
			this.ComboBoxRangeUnit.Name = "ComboBoxRangeUnit";
			this.ComboBoxRangeUnit.AccessibleName = "Unit";
			this.ComboBoxRangeUnit.DropDownStyle = ComboBoxStyle.DropDownList;
			this.ComboBoxRangeUnit.Items.AddRange(new object[] { "days", "weeks", "months", "years" });
			this.ComboBoxRangeUnit.SelectedIndex = 0;
			this.ComboBoxRangeUnit.Dock = DockStyle.Top;
			this.NumericUpDownRangeInterval.Name = "NumericUpDownRangeInterval";
			this.NumericUpDownRangeInterval.AccessibleName = "Interval";
			this.NumericUpDownRangeInterval.Minimum = 1;
			this.NumericUpDownRangeInterval.Dock = DockStyle.Top;
			this.DateTimePickerDate.Name = "DateTimePickerDate";
			this.DateTimePickerDate.AccessibleName = "Date";
			this.DateTimePickerDate.Format = DateTimePickerFormat.Short;
			this.DateTimePickerDate.Dock = DockStyle.Top;
			this.DateTimePickerTime.Name = "DateTimePickerTime";
			this.DateTimePickerTime.AccessibleName = "Time";
			this.DateTimePickerTime.Format = DateTimePickerFormat.Time;
			this.DateTimePickerTime.Dock = DockStyle.Top;
			this.RadioButtonArchiveOnlyOlderRange.Name = "RadioButtonArchiveOnlyOlderRange";
			this.RadioButtonArchiveOnlyOlderRange.Text = "relative to today";
			this.RadioButtonArchiveOnlyOlderRange.AutoSize = true;
			this.RadioButtonArchiveOnlyOlderRange.Checked = true;
			this.RadioButtonArchiveOnlyOlderRange.Dock = DockStyle.Top;
			this.RadioButtonArchiveOnlyOlderDate.Name = "RadioButtonArchiveOnlyOlderDate";
			this.RadioButtonArchiveOnlyOlderDate.Text = "before";
			this.RadioButtonArchiveOnlyOlderDate.AutoSize = true;
			this.RadioButtonArchiveOnlyOlderDate.Dock = DockStyle.Top;
			this.CheckBoxArchiveOnlyOlder.Name = "CheckBoxArchiveOnlyOlder";
			this.CheckBoxArchiveOnlyOlder.Text = "Archive only item that are older than...";
			this.CheckBoxArchiveOnlyOlder.AutoSize = true;
			this.CheckBoxArchiveOnlyOlder.Dock = DockStyle.Top;
			this.Label31.Name = "Label31";
			this.Label31.Text = "old";
			this.Label31.AutoSize = true;
			this.Label31.Dock = DockStyle.Top;
			this.Label35.Name = "Label35";
			this.Label35.Text = "To spare database storage, only messages that are older than the specified date a" +
"re archived. \r\n\r\nPlease make sure...";
			this.Label35.AutoSize = true;
			this.Label35.Dock = DockStyle.Top;
			this.TextBoxProfileName.Name = "TextBoxProfileName";
			this.TextBoxProfileName.TabIndex = 1;
			this.TextBoxProfileName.AccessibleName = "Profile name";
			this.TextBoxProfileName.Dock = DockStyle.Top;
			this.Label5.Name = "Label5";
			this.Label5.TabIndex = 2;
			this.Label5.Text = "Mbox file:";
			this.Label5.AutoSize = true;
			this.Label5.Dock = DockStyle.Top;
			this.TextBoxMboxPath.Name = "TextBoxMboxPath";
			this.TextBoxMboxPath.TabIndex = 3;
			this.TextBoxMboxPath.AccessibleName = "Mbox file";
			this.TextBoxMboxPath.Dock = DockStyle.Top;
			this.ButtonSelectMboxFile.Name = "ButtonSelectMboxFile";
			this.ButtonSelectMboxFile.TabIndex = 4;
			this.ButtonSelectMboxFile.Text = "Browse...";
			this.ButtonSelectMboxFile.Click += new EventHandler(this.ButtonSelectMboxFile_Click);
			this.ButtonSelectMboxFile.Dock = DockStyle.Top;
			this.TabPage4.Name = "TabPage4";
			this.ListViewUsers.Name = "ListViewUsers";
			this.ListViewUsers.Columns.AddRange(new ColumnHeader[] { this.ColumnHeader1, this.ColumnHeader2, this.ColumnHeader3 });
			this.ListViewUsers.View = View.Details;
			this.ListViewUsers.FullRowSelect = true;
			this.ListViewUsers.Dock = DockStyle.Fill;
			this.ColumnHeader1.Text = "Sender Address";
			this.ColumnHeader2.Text = "Archive messages";
			this.Label2.Name = "Label2";
			this.Label2.AutoSize = true;
			this.Label2.Dock = DockStyle.Top;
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
			this.TabPage1.Controls.Add(this.ButtonSelectMboxFile);
			this.TabPage1.Controls.Add(this.TextBoxMboxPath);
			this.TabPage1.Controls.Add(this.Label5);
			this.TabPage1.Controls.Add(this.TextBoxProfileName);
			this.TabPage1.Controls.Add(this.Label4);
			this.TabPage3.Controls.Add(this.Circle_20x202);
			this.TabPage3.Controls.Add(this.Label33);
			this.TabPage3.Controls.Add(this.Label32);
			this.TabPage3.Controls.Add(this.Label25);
			this.TabPage3.Controls.Add(this.RadioButtonDynamicArchiving);
			this.TabPage3.Controls.Add(this.RadioButtonStaticArchiving);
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
			this.ClientSize = new Size(515, 640);
			this.StartPosition = FormStartPosition.CenterParent;
			this.Text = "Create/Edit Profile";
			this.ResumeLayout(false);
			this.PerformLayout();
		}
	}
}
