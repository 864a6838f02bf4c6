using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Diagnostics;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using Utilities;

namespace ArchiveRuleForms
{
	internal partial class ProfileSettingsForm
	{
		internal bool isCreatingNewProfileFile;
		internal string ProfileName;
		internal string MozillaLikeClient;

		/// <summary>
		/// Lists the client's profiles from the profiles.ini in its folder: the portable folder
		/// when one was chosen, else the client's folder in the user's application data.
		/// </summary>
		private void ProfileSettingsForm_Load(object sender, EventArgs e)
		{
			MozillaLikeClient = MozillaLikeClient ?? targetFolder;
			sourceFolder = archiveOnStart ? archiveFolder : System.IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), MozillaLikeClient);
			norroRo.Class.IniFile profiles = new norroRo.Class.IniFile(System.IO.Path.Combine(sourceFolder, "profiles.ini"));
			ComboBoxProfile.Items.Clear();
			for (int i = 0; profiles.GetValue("Profile" + i, "Path", null) != null; i++)
			{
				string path = profiles.GetValue("Profile" + i, "Path", null);
				if (profiles.GetValue("Profile" + i, "IsRelative", "1") == "1")
				{
					path = System.IO.Path.Combine(sourceFolder, path);
				}
				ComboBoxProfile.Items.Add(new App.Models.AccountProfile { displayName = profiles.GetValue("Profile" + i, "Name", path), Value = path });
			}
			LicenseValidator.LoadProfileForm(this, ProfileName);
		}

		/// <summary>
		/// A Mozilla profile needs the client's profile and a name; the dialog stays open until
		/// they are given.
		/// </summary>
		protected override void OnFormClosing(FormClosingEventArgs e)
		{
			if (DialogResult == DialogResult.OK && !LicenseValidator.RequiredFieldsFilled(ComboBoxProfile, TextBoxProfileName, RadioButtonSpecificFolders.Checked ? TextBoxIncludedFolders : null))
			{
				e.Cancel = true;
			}
			base.OnFormClosing(e);
		}

		private void ProfileSettingsForm_FormClosed(object sender, FormClosedEventArgs e)
		{
			if (DialogResult == DialogResult.OK)
			{
				profile = (App.Models.AccountProfile)ComboBoxProfile.SelectedItem;
				Dictionary<string, string> values = LicenseValidator.ReadControls(this, new Dictionary<string, string>());
				values["MozillaLikeClient"] = MozillaLikeClient;
				values["ProfileFolder"] = (string)profile.Value;
				LicenseValidator.SaveProfile(TextBoxProfileName.Text, LicenseValidator.Resolver(5175), values, ProfileName);
			}
			ProfileName = null;
			MozillaLikeClient = null;
			archiveOnStart = false;
			isCreatingNewProfileFile = false;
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

		internal virtual TabPage TabPage2 {
			get { return this._TabPage2; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._TabPage2 = value; }
		}

		internal virtual Label Label4 {
			get { return this._Label4; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label4 = value; }
		}

		internal virtual RadioButton RadioButtonSpecificFolders {
			get { return this._RadioButtonSpecificFolders; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._RadioButtonSpecificFolders = value; }
		}

		internal virtual RadioButton RadioButtonAllFolders {
			get { return this._RadioButtonAllFolders; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._RadioButtonAllFolders = value; }
		}

		internal virtual TextBox TextBoxExcludedFolders {
			get { return this._TextBoxExcludedFolders; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._TextBoxExcludedFolders = value; }
		}

		internal virtual TextBox TextBoxIncludedFolders {
			get { return this._TextBoxIncludedFolders; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._TextBoxIncludedFolders = value; }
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

		internal virtual Label Label23 {
			get { return this._Label23; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label23 = value; }
		}

		internal virtual Label Label26 {
			get { return this._Label26; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label26 = value; }
		}

		internal virtual Label Label24 {
			get { return this._Label24; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label24 = value; }
		}

		internal virtual Label Label28 {
			get { return this._Label28; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label28 = value; }
		}

		internal virtual Label Label27 {
			get { return this._Label27; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label27 = value; }
		}

		internal virtual LinkLabel LinkLabelAddIncluded {
			get { return this._LinkLabelAddIncluded; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._LinkLabelAddIncluded = value; }
		}

		internal virtual TabPage TabPage3 {
			get { return this._TabPage3; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._TabPage3 = value; }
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

		internal virtual CheckBox CheckBoxExcludeRead {
			get { return this._CheckBoxExcludeRead; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._CheckBoxExcludeRead = value; }
		}

		internal virtual Label Label34 {
			get { return this._Label34; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label34 = value; }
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

		internal virtual ComboBox ComboBoxProfile {
			get { return this._ComboBoxProfile; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._ComboBoxProfile = value; }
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

		internal virtual TableLayoutPanel TableLayoutPanel1 {
			get { return this._TableLayoutPanel1; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._TableLayoutPanel1 = value; }
		}

		internal virtual Panel Panel1 {
			get { return this._Panel1; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Panel1 = value; }
		}

		internal virtual Panel Panel2 {
			get { return this._Panel2; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Panel2 = value; }
		}

		internal virtual CheckBox CheckBoxAllowDuplicates {
			get { return this._CheckBoxAllowDuplicates; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._CheckBoxAllowDuplicates = value; }
		}

		internal virtual Label Label1 {
			get { return this._Label1; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label1 = value; }
		}

		[DebuggerStepThrough]
		private void InitializeComponent()
		{
			this.components = new Container();
			this.Button1 = new Button();
			this.TabControl1 = new TabControl();
			this.TabPage1 = new TabPage();
			this.TabPage2 = new TabPage();
			this.Label4 = new Label();
			this.RadioButtonSpecificFolders = new RadioButton();
			this.RadioButtonAllFolders = new RadioButton();
			this.TextBoxExcludedFolders = new TextBox();
			this.TextBoxIncludedFolders = new TextBox();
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
			this.Label23 = new Label();
			this.Label26 = new Label();
			this.Label24 = new Label();
			this.Label28 = new Label();
			this.Label27 = new Label();
			this.LinkLabelAddIncluded = new LinkLabel();
			this.TabPage3 = new TabPage();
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
			this.CheckBoxExcludeRead = new CheckBox();
			this.Label34 = new Label();
			this.Label31 = new Label();
			this.Label35 = new Label();
			this.ComboBoxProfile = new ComboBox();
			this.Label5 = new Label();
			this.TextBoxProfileName = new TextBox();
			this.TabPage5 = new TabPage();
			this.ListViewUsers = new ListView();
			this.ColumnHeader1 = new ColumnHeader();
			this.ColumnHeader2 = new ColumnHeader();
			this.ColumnHeader3 = new ColumnHeader();
			this.Label2 = new Label();
			this.TableLayoutPanel1 = new TableLayoutPanel();
			this.Panel1 = new Panel();
			this.Panel2 = new Panel();
			this.CheckBoxAllowDuplicates = new CheckBox();
			this.Label1 = new Label();
			this.SuspendLayout();
			this.Button1.Name = "Button1";
			this.Button1.Text = "OK";
			this.Button1.DialogResult = DialogResult.OK;
			this.Button1.Dock = DockStyle.Bottom;
			this.TabControl1.Name = "TabControl1";
			this.TabControl1.Dock = DockStyle.Fill;
			this.TabPage1.Name = "TabPage1";
			this.TabPage2.Name = "TabPage2";
			this.Label4.Name = "Label4";
			this.Label4.AutoSize = true;
			this.Label4.Dock = DockStyle.Top;
			this.RadioButtonSpecificFolders.Name = "RadioButtonSpecificFolders";
			this.RadioButtonSpecificFolders.Text = "Only I want to specify folders which should be archived.";
			this.RadioButtonSpecificFolders.AutoSize = true;
			this.RadioButtonSpecificFolders.Dock = DockStyle.Top;
			this.RadioButtonAllFolders.Name = "RadioButtonAllFolders";
			this.RadioButtonAllFolders.Text = "All of my folders should be archived.";
			this.RadioButtonAllFolders.AutoSize = true;
			this.RadioButtonAllFolders.Checked = true;
			this.RadioButtonAllFolders.Dock = DockStyle.Top;
			this.TextBoxExcludedFolders.Name = "TextBoxExcludedFolders";
			this.TextBoxExcludedFolders.AccessibleName = "Excluded folders";
			this.TextBoxExcludedFolders.Dock = DockStyle.Top;
			this.TextBoxIncludedFolders.Name = "TextBoxIncludedFolders";
			this.TextBoxIncludedFolders.AccessibleName = "Included folders";
			this.TextBoxIncludedFolders.Dock = DockStyle.Top;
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
			this.Label23.Name = "Label23";
			this.Label23.Text = "Authenticate with the new profile";
			this.Label23.AutoSize = true;
			this.Label23.Dock = DockStyle.Top;
			this.Label26.Name = "Label26";
			this.Label26.AutoSize = true;
			this.Label26.Dock = DockStyle.Top;
			this.Label24.Name = "Label24";
			this.Label24.AutoSize = true;
			this.Label24.Dock = DockStyle.Top;
			this.Label28.Name = "Label28";
			this.Label28.AutoSize = true;
			this.Label28.Dock = DockStyle.Top;
			this.Label27.Name = "Label27";
			this.Label27.AutoSize = true;
			this.Label27.Dock = DockStyle.Top;
			this.LinkLabelAddIncluded.Name = "LinkLabelAddIncluded";
			this.LinkLabelAddIncluded.Text = "Secondary proviso: All of the following folders should \r\nbe archived.";
			this.LinkLabelAddIncluded.AutoSize = true;
			this.LinkLabelAddIncluded.Dock = DockStyle.Top;
			this.TabPage3.Name = "TabPage3";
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
			this.CheckBoxExcludeRead.Name = "CheckBoxExcludeRead";
			this.CheckBoxExcludeRead.Text = "Read messages";
			this.CheckBoxExcludeRead.AutoSize = true;
			this.CheckBoxExcludeRead.Dock = DockStyle.Top;
			this.Label34.Name = "Label34";
			this.Label34.AutoSize = true;
			this.Label34.Dock = DockStyle.Top;
			this.Label31.Name = "Label31";
			this.Label31.Text = "old";
			this.Label31.AutoSize = true;
			this.Label31.Dock = DockStyle.Top;
			this.Label35.Name = "Label35";
			this.Label35.Text = "To spare database storage, only messages that are older than the specified date a" +
"re archived. \r\n\r\nPlease make sure...";
			this.Label35.AutoSize = true;
			this.Label35.Dock = DockStyle.Top;
			this.ComboBoxProfile.Name = "ComboBoxProfile";
			this.ComboBoxProfile.AccessibleName = "Mozilla profile";
			this.ComboBoxProfile.DropDownStyle = ComboBoxStyle.DropDownList;
			this.ComboBoxProfile.Dock = DockStyle.Top;
			this.Label5.Name = "Label5";
			this.Label5.Text = "Profile name:";
			this.Label5.AutoSize = true;
			this.Label5.Dock = DockStyle.Top;
			this.TextBoxProfileName.Name = "TextBoxProfileName";
			this.TextBoxProfileName.AccessibleName = "Profile name";
			this.TextBoxProfileName.Dock = DockStyle.Top;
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
			this.TableLayoutPanel1.Name = "TableLayoutPanel1";
			this.TableLayoutPanel1.AutoSize = true;
			this.TableLayoutPanel1.Dock = DockStyle.Top;
			this.Panel1.Name = "Panel1";
			this.Panel1.Dock = DockStyle.Fill;
			this.Panel2.Name = "Panel2";
			this.Panel2.Dock = DockStyle.Top;
			this.CheckBoxAllowDuplicates.Name = "CheckBoxAllowDuplicates";
			this.CheckBoxAllowDuplicates.Text = "Allow duplicate messages";
			this.CheckBoxAllowDuplicates.AutoSize = true;
			this.CheckBoxAllowDuplicates.Dock = DockStyle.Top;
			this.Label1.Name = "Label1";
			this.Label1.AutoSize = true;
			this.Label1.Dock = DockStyle.Top;
			this.TabPage1.Text = "Profile Setup";
			this.TabPage2.Text = "Folders";
			this.TabPage4.Text = "Archiving Type";
			this.TabPage3.Text = "Additional Settings";
			this.TabPage5.Text = "Profile Setup";
			this.Controls.Add(this.TabControl1);
			this.Controls.Add(this.Label27);
			this.Controls.Add(this.Label28);
			this.Controls.Add(this.Button2);
			this.Controls.Add(this.Label21);
			this.Controls.Add(this.Label20);
			this.Controls.Add(this.LabelHeader);
			this.Controls.Add(this.PictureBox1);
			this.Controls.Add(this.Label18);
			this.Controls.Add(this.Button1);
			this.TabControl1.Controls.Add(this.TabPage2);
			this.TabControl1.Controls.Add(this.TabPage4);
			this.TabControl1.Controls.Add(this.TabPage3);
			this.TabControl1.Controls.Add(this.TabPage5);
			this.TabPage2.Controls.Add(this.TextBoxIncludedFolders);
			this.TabPage2.Controls.Add(this.TextBoxExcludedFolders);
			this.TabPage2.Controls.Add(this.RadioButtonAllFolders);
			this.TabPage2.Controls.Add(this.RadioButtonSpecificFolders);
			this.TabPage2.Controls.Add(this.Label4);
			this.TabPage4.Controls.Add(this.LinkLabelAddIncluded);
			this.TabPage4.Controls.Add(this.Label24);
			this.TabPage4.Controls.Add(this.Label26);
			this.TabPage4.Controls.Add(this.Label23);
			this.TabPage4.Controls.Add(this.Circle_20x202);
			this.TabPage4.Controls.Add(this.Label33);
			this.TabPage4.Controls.Add(this.Label32);
			this.TabPage4.Controls.Add(this.Label25);
			this.TabPage4.Controls.Add(this.RadioButtonDynamicArchiving);
			this.TabPage4.Controls.Add(this.RadioButtonStaticArchiving);
			this.TabPage3.Controls.Add(this.TextBoxProfileName);
			this.TabPage3.Controls.Add(this.Label5);
			this.TabPage3.Controls.Add(this.ComboBoxProfile);
			this.TabPage3.Controls.Add(this.Label35);
			this.TabPage3.Controls.Add(this.Label31);
			this.TabPage3.Controls.Add(this.Label34);
			this.TabPage3.Controls.Add(this.CheckBoxExcludeRead);
			this.TabPage3.Controls.Add(this.CheckBoxArchiveOnlyOlder);
			this.TabPage3.Controls.Add(this.RadioButtonArchiveOnlyOlderDate);
			this.TabPage3.Controls.Add(this.RadioButtonArchiveOnlyOlderRange);
			this.TabPage3.Controls.Add(this.DateTimePickerTime);
			this.TabPage3.Controls.Add(this.DateTimePickerDate);
			this.TabPage3.Controls.Add(this.NumericUpDownRangeInterval);
			this.TabPage3.Controls.Add(this.ComboBoxRangeUnit);
			this.TabPage3.Controls.Add(this.CheckBoxExcludeSpam);
			this.TabPage3.Controls.Add(this.CheckBoxExcludeBlacklist);
			this.TabPage3.Controls.Add(this.Label30);
			this.TabPage3.Controls.Add(this.Label29);
			this.TabPage5.Controls.Add(this.Panel1);
			this.TabPage5.Controls.Add(this.Label1);
			this.TabPage5.Controls.Add(this.CheckBoxAllowDuplicates);
			this.TabPage5.Controls.Add(this.TableLayoutPanel1);
			this.TabPage5.Controls.Add(this.Label2);
			this.TableLayoutPanel1.Controls.Add(this.Panel2);
			this.Panel1.Controls.Add(this.ListViewUsers);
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
