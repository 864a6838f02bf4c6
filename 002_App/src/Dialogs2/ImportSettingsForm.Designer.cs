using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Diagnostics;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using Utilities;

namespace Dialogs2
{
	internal partial class ImportSettingsForm
	{
		internal bool isCreatingNewProfileFile;
		internal string ProfileName;

		private void ImportSettingsForm_Load(object sender, EventArgs e)
		{
			LicenseValidator.LoadProfileForm(this, ProfileName);
		}

		/// <summary>
		/// A profile of EML files needs its name and its source; the dialog stays
		/// open until they are given.
		/// </summary>
		protected override void OnFormClosing(FormClosingEventArgs e)
		{
			if (DialogResult == DialogResult.OK && !LicenseValidator.RequiredFieldsFilled(TextBoxProfileName, TextBoxEmlFolder))
			{
				e.Cancel = true;
			}
			base.OnFormClosing(e);
		}

		private void ImportSettingsForm_FormClosed(object sender, FormClosedEventArgs e)
		{
			if (DialogResult == DialogResult.OK)
			{
				emlFolder = TextBoxEmlFolder.Text;
				LicenseValidator.SaveProfileForm(this, TextBoxProfileName.Text, LicenseValidator.Resolver(5265), ProfileName);
			}
			ProfileName = null;
			isCreatingNewProfileFile = false;
		}

		/// <summary>
		/// Browse chooses the folder through a folder picker; the chosen path goes into the box.
		/// </summary>
		private void ButtonBrowseEmlFolder_Click(object sender, EventArgs e)
		{
			using (global::App.Core.FolderTreeForm3 picker = new global::App.Core.FolderTreeForm3())
			{
				picker.SelectedFolder = System.IO.Directory.Exists(TextBoxEmlFolder.Text) ? TextBoxEmlFolder.Text : null;
				if (picker.ShowDialog(this) == DialogResult.OK)
				{
					TextBoxEmlFolder.Text = picker.SelectedFolder;
				}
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

		internal virtual TextBox TextBoxEmlFolder {
			get { return this._TextBoxEmlFolder; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._TextBoxEmlFolder = value; }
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

		internal virtual ComboBox ComboBoxDeleteMessageOlderInterval {
			get { return this._ComboBoxDeleteMessageOlderInterval; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._ComboBoxDeleteMessageOlderInterval = value; }
		}

		internal virtual NumericUpDown NumericUpDownDeleteMessageOlderValue {
			get { return this._NumericUpDownDeleteMessageOlderValue; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._NumericUpDownDeleteMessageOlderValue = value; }
		}

		internal virtual RadioButton RadioButtonDeleteMessageOlderThan {
			get { return this._RadioButtonDeleteMessageOlderThan; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._RadioButtonDeleteMessageOlderThan = value; }
		}

		internal virtual Label Label1 {
			get { return this._Label1; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label1 = value; }
		}

		internal virtual ComboBox ComboBoxDeleteSpecificAfterArchivingInterval {
			get { return this._ComboBoxDeleteSpecificAfterArchivingInterval; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._ComboBoxDeleteSpecificAfterArchivingInterval = value; }
		}

		internal virtual NumericUpDown NumericUpDownDeleteSpecificAfterArchivingValue {
			get { return this._NumericUpDownDeleteSpecificAfterArchivingValue; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._NumericUpDownDeleteSpecificAfterArchivingValue = value; }
		}

		internal virtual RadioButton RadioButtonDeleteSpecificAfterArchiving {
			get { return this._RadioButtonDeleteSpecificAfterArchiving; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._RadioButtonDeleteSpecificAfterArchiving = value; }
		}

		internal virtual RadioButton RadioButtonDeleteAfterArchiving {
			get { return this._RadioButtonDeleteAfterArchiving; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._RadioButtonDeleteAfterArchiving = value; }
		}

		internal virtual RadioButton RadioButtonDeleteNever {
			get { return this._RadioButtonDeleteNever; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._RadioButtonDeleteNever = value; }
		}

		internal virtual TabPage TabPage4 {
			get { return this._TabPage4; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._TabPage4 = value; }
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

		internal virtual Label Label36 {
			get { return this._Label36; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label36 = value; }
		}

		internal virtual Label Label39 {
			get { return this._Label39; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label39 = value; }
		}

		internal virtual Label Label38 {
			get { return this._Label38; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label38 = value; }
		}

		internal virtual Label Label37 {
			get { return this._Label37; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label37 = value; }
		}

		internal virtual Label Label40 {
			get { return this._Label40; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label40 = value; }
		}

		internal virtual Button ButtonBrowseEmlFolder {
			get { return this._ButtonBrowseEmlFolder; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._ButtonBrowseEmlFolder = value; }
		}

		internal virtual Label Label5 {
			get { return this._Label5; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label5 = value; }
		}

		internal virtual TextBox TextBoxProfileName {
			get { return this._TextBoxProfileName; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._TextBoxProfileName = value; }
		}

		internal virtual CheckBox CheckBoxIncludeSubfolders {
			get { return this._CheckBoxIncludeSubfolders; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._CheckBoxIncludeSubfolders = value; }
		}

		internal virtual FolderBrowserDialog FolderBrowserDialog2 {
			get { return this._FolderBrowserDialog2; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._FolderBrowserDialog2 = value; }
		}

		internal virtual TabPage TabPage5 {
			get { return this._TabPage5; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._TabPage5 = value; }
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

		internal virtual Label Label3 {
			get { return this._Label3; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label3 = value; }
		}

		internal virtual CheckBox CheckBoxAllowDuplicates {
			get { return this._CheckBoxAllowDuplicates; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._CheckBoxAllowDuplicates = value; }
		}

		[DebuggerStepThrough]
		private void InitializeComponent()
		{
			this.components = new Container();
			this.Button1 = new Button();
			this.TabControl1 = new TabControl();
			this.TabPage1 = new TabPage();
			this.TextBoxEmlFolder = new TextBox();
			this.Label4 = new Label();
			this.TabPage3 = new TabPage();
			this.ComboBoxDeleteMessageOlderInterval = new ComboBox();
			this.NumericUpDownDeleteMessageOlderValue = new NumericUpDown();
			this.RadioButtonDeleteMessageOlderThan = new RadioButton();
			this.Label1 = new Label();
			this.ComboBoxDeleteSpecificAfterArchivingInterval = new ComboBox();
			this.NumericUpDownDeleteSpecificAfterArchivingValue = new NumericUpDown();
			this.RadioButtonDeleteSpecificAfterArchiving = new RadioButton();
			this.RadioButtonDeleteAfterArchiving = new RadioButton();
			this.RadioButtonDeleteNever = new RadioButton();
			this.TabPage4 = new TabPage();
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
			this.Label36 = new Label();
			this.Label39 = new Label();
			this.Label38 = new Label();
			this.Label37 = new Label();
			this.Label40 = new Label();
			this.ButtonBrowseEmlFolder = new Button();
			this.Label5 = new Label();
			this.TextBoxProfileName = new TextBox();
			this.CheckBoxIncludeSubfolders = new CheckBox();
			this.FolderBrowserDialog2 = new FolderBrowserDialog();
			this.TabPage5 = new TabPage();
			this.ListViewUsers = new ListView();
			this.ColumnHeader1 = new ColumnHeader();
			this.ColumnHeader2 = new ColumnHeader();
			this.ColumnHeader3 = new ColumnHeader();
			this.Label2 = new Label();
			this.Label3 = new Label();
			this.CheckBoxAllowDuplicates = new CheckBox();
			this.SuspendLayout();
			this.Button1.Name = "Button1";
			this.Button1.Text = "OK";
			this.Button1.DialogResult = DialogResult.OK;
			this.Button1.Dock = DockStyle.Bottom;
			this.TabControl1.Name = "TabControl1";
			this.TabControl1.Dock = DockStyle.Fill;
			this.TabPage1.Name = "TabPage1";
			this.TextBoxEmlFolder.Name = "TextBoxEmlFolder";
			this.TextBoxEmlFolder.TabIndex = 3;
			this.TextBoxEmlFolder.AccessibleName = "EML folder";
			this.TextBoxEmlFolder.Dock = DockStyle.Top;
			this.Label4.Name = "Label4";
			this.Label4.TabIndex = 2;
			this.Label4.Text = "EML folder:";
			this.Label4.AutoSize = true;
			this.Label4.Dock = DockStyle.Top;
			this.TabPage3.Name = "TabPage3";
			this.ComboBoxDeleteMessageOlderInterval.Name = "ComboBoxDeleteMessageOlderInterval";
			this.ComboBoxDeleteMessageOlderInterval.AccessibleName = "Unit";
			this.ComboBoxDeleteMessageOlderInterval.DropDownStyle = ComboBoxStyle.DropDownList;
			this.ComboBoxDeleteMessageOlderInterval.Items.AddRange(new object[] { "days", "weeks", "months", "years" });
			this.ComboBoxDeleteMessageOlderInterval.SelectedIndex = 0;
			this.ComboBoxDeleteMessageOlderInterval.Dock = DockStyle.Top;
			this.NumericUpDownDeleteMessageOlderValue.Name = "NumericUpDownDeleteMessageOlderValue";
			this.NumericUpDownDeleteMessageOlderValue.AccessibleName = "Interval";
			this.NumericUpDownDeleteMessageOlderValue.Minimum = 1;
			this.NumericUpDownDeleteMessageOlderValue.Dock = DockStyle.Top;
			this.RadioButtonDeleteMessageOlderThan.Name = "RadioButtonDeleteMessageOlderThan";
			this.RadioButtonDeleteMessageOlderThan.Text = "Delete messages older than:";
			this.RadioButtonDeleteMessageOlderThan.AutoSize = true;
			this.RadioButtonDeleteMessageOlderThan.Dock = DockStyle.Top;
			this.Label1.Name = "Label1";
			this.Label1.Text = "Unit:";
			this.Label1.AutoSize = true;
			this.Label1.Dock = DockStyle.Top;
			this.ComboBoxDeleteSpecificAfterArchivingInterval.Name = "ComboBoxDeleteSpecificAfterArchivingInterval";
			this.ComboBoxDeleteSpecificAfterArchivingInterval.AccessibleName = "Unit";
			this.ComboBoxDeleteSpecificAfterArchivingInterval.DropDownStyle = ComboBoxStyle.DropDownList;
			this.ComboBoxDeleteSpecificAfterArchivingInterval.Items.AddRange(new object[] { "days", "weeks", "months", "years" });
			this.ComboBoxDeleteSpecificAfterArchivingInterval.SelectedIndex = 0;
			this.ComboBoxDeleteSpecificAfterArchivingInterval.Dock = DockStyle.Top;
			this.NumericUpDownDeleteSpecificAfterArchivingValue.Name = "NumericUpDownDeleteSpecificAfterArchivingValue";
			this.NumericUpDownDeleteSpecificAfterArchivingValue.AccessibleName = "Interval";
			this.NumericUpDownDeleteSpecificAfterArchivingValue.Minimum = 1;
			this.NumericUpDownDeleteSpecificAfterArchivingValue.Dock = DockStyle.Top;
			this.RadioButtonDeleteSpecificAfterArchiving.Name = "RadioButtonDeleteSpecificAfterArchiving";
			this.RadioButtonDeleteSpecificAfterArchiving.Text = "Delete messages this long after archiving:";
			this.RadioButtonDeleteSpecificAfterArchiving.AutoSize = true;
			this.RadioButtonDeleteSpecificAfterArchiving.Dock = DockStyle.Top;
			this.RadioButtonDeleteAfterArchiving.Name = "RadioButtonDeleteAfterArchiving";
			this.RadioButtonDeleteAfterArchiving.Text = "Delete messages after archiving";
			this.RadioButtonDeleteAfterArchiving.AutoSize = true;
			this.RadioButtonDeleteAfterArchiving.Dock = DockStyle.Top;
			this.RadioButtonDeleteNever.Name = "RadioButtonDeleteNever";
			this.RadioButtonDeleteNever.Text = "Never delete messages from the source";
			this.RadioButtonDeleteNever.AutoSize = true;
			this.RadioButtonDeleteNever.Checked = true;
			this.RadioButtonDeleteNever.Dock = DockStyle.Top;
			this.TabPage4.Name = "TabPage4";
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
			this.Label36.Name = "Label36";
			this.Label36.AutoSize = true;
			this.Label36.Dock = DockStyle.Top;
			this.Label39.Name = "Label39";
			this.Label39.AutoSize = true;
			this.Label39.Dock = DockStyle.Top;
			this.Label38.Name = "Label38";
			this.Label38.AutoSize = true;
			this.Label38.Dock = DockStyle.Top;
			this.Label37.Name = "Label37";
			this.Label37.AutoSize = true;
			this.Label37.Dock = DockStyle.Top;
			this.Label40.Name = "Label40";
			this.Label40.AutoSize = true;
			this.Label40.Dock = DockStyle.Top;
			this.ButtonBrowseEmlFolder.Name = "ButtonBrowseEmlFolder";
			this.ButtonBrowseEmlFolder.TabIndex = 4;
			this.ButtonBrowseEmlFolder.Text = "Browse...";
			this.ButtonBrowseEmlFolder.Click += new EventHandler(this.ButtonBrowseEmlFolder_Click);
			this.ButtonBrowseEmlFolder.Dock = DockStyle.Top;
			this.Label5.Name = "Label5";
			this.Label5.TabIndex = 0;
			this.Label5.Text = "Profile name:";
			this.Label5.AutoSize = true;
			this.Label5.Dock = DockStyle.Top;
			this.TextBoxProfileName.Name = "TextBoxProfileName";
			this.TextBoxProfileName.TabIndex = 1;
			this.TextBoxProfileName.AccessibleName = "Profile name";
			this.TextBoxProfileName.Dock = DockStyle.Top;
			this.CheckBoxIncludeSubfolders.Name = "CheckBoxIncludeSubfolders";
			this.CheckBoxIncludeSubfolders.Text = "Include subfolders";
			this.CheckBoxIncludeSubfolders.AutoSize = true;
			this.CheckBoxIncludeSubfolders.Dock = DockStyle.Top;
			this.TabPage5.Name = "TabPage5";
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
			this.Label3.Name = "Label3";
			this.Label3.AutoSize = true;
			this.Label3.Dock = DockStyle.Top;
			this.CheckBoxAllowDuplicates.Name = "CheckBoxAllowDuplicates";
			this.CheckBoxAllowDuplicates.Text = "Allow duplicate messages";
			this.CheckBoxAllowDuplicates.AutoSize = true;
			this.CheckBoxAllowDuplicates.Dock = DockStyle.Top;
			this.TabPage1.Text = "Profile Setup";
			this.TabPage3.Text = "Deletion";
			this.TabPage4.Text = "Archiving Type";
			this.TabPage2.Text = "Additional Settings";
			this.TabPage5.Text = "Ignored Senders";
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
			this.TabControl1.Controls.Add(this.TabPage4);
			this.TabPage1.Controls.Add(this.ButtonBrowseEmlFolder);
			this.TabPage1.Controls.Add(this.TextBoxEmlFolder);
			this.TabPage1.Controls.Add(this.Label4);
			this.TabPage1.Controls.Add(this.TextBoxProfileName);
			this.TabPage1.Controls.Add(this.Label5);
			this.TabControl1.Controls.Add(this.TabPage2);
			this.TabControl1.Controls.Add(this.TabPage5);
			this.TabPage3.Controls.Add(this.RadioButtonDeleteNever);
			this.TabPage3.Controls.Add(this.RadioButtonDeleteAfterArchiving);
			this.TabPage3.Controls.Add(this.RadioButtonDeleteSpecificAfterArchiving);
			this.TabPage3.Controls.Add(this.NumericUpDownDeleteSpecificAfterArchivingValue);
			this.TabPage3.Controls.Add(this.ComboBoxDeleteSpecificAfterArchivingInterval);
			this.TabPage3.Controls.Add(this.Label1);
			this.TabPage3.Controls.Add(this.RadioButtonDeleteMessageOlderThan);
			this.TabPage3.Controls.Add(this.NumericUpDownDeleteMessageOlderValue);
			this.TabPage3.Controls.Add(this.ComboBoxDeleteMessageOlderInterval);
			this.TabPage4.Controls.Add(this.Circle_20x202);
			this.TabPage4.Controls.Add(this.Label33);
			this.TabPage4.Controls.Add(this.Label32);
			this.TabPage4.Controls.Add(this.Label25);
			this.TabPage4.Controls.Add(this.RadioButtonDynamicArchiving);
			this.TabPage4.Controls.Add(this.RadioButtonStaticArchiving);
			this.TabPage2.Controls.Add(this.CheckBoxIncludeSubfolders);
			this.TabPage2.Controls.Add(this.Label40);
			this.TabPage2.Controls.Add(this.Label37);
			this.TabPage2.Controls.Add(this.Label38);
			this.TabPage2.Controls.Add(this.Label39);
			this.TabPage2.Controls.Add(this.Label36);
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
			this.TabPage5.Controls.Add(this.ListViewUsers);
			this.TabPage5.Controls.Add(this.CheckBoxAllowDuplicates);
			this.TabPage5.Controls.Add(this.Label3);
			this.TabPage5.Controls.Add(this.Label2);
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
