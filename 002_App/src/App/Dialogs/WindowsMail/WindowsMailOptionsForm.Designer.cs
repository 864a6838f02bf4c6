using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Diagnostics;
using System.Drawing;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using Microsoft.VisualBasic.CompilerServices;
using MetroCircle;
namespace App.Dialogs.WindowsMail
{
	[DesignerGenerated()]
	internal partial class WindowsMailOptionsForm : Form
	{
	
		public WindowsMailOptionsForm()
		{
			Load += new System.EventHandler(this.Form_Load);
			FormClosed += new System.Windows.Forms.FormClosedEventHandler(this.Form_FormClosed);
			InitializeComponent();
		}
	
		//Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
		[DebuggerNonUserCode()]
		protected override void Dispose(bool disposing)
		{
			try {
				if (disposing && components != null) {
					components.Dispose();
				}
			} finally {
				base.Dispose(disposing);
			}
		}
	
		//Wird vom Windows Form-Designer benötigt.
		private System.ComponentModel.IContainer components;
	
		//Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
		//Sie kann mit dem Windows Form-Designer modifiziert werden.
		//Verwenden Sie nicht den Code-Editor zur Bearbeitung.
		[System.Diagnostics.DebuggerStepThrough()]
		private void InitializeComponent()
		{
			this.Button1 = new System.Windows.Forms.Button();
			this.Button1.Click += new System.EventHandler(this.Button1_Click);
			this.TabControl1 = new System.Windows.Forms.TabControl();
			this.TabPage1 = new System.Windows.Forms.TabPage();
			this.Label4 = new System.Windows.Forms.Label();
			this.RadioButtonSpecificFolders = new System.Windows.Forms.RadioButton();
			this.RadioButtonSpecificFolders.CheckedChanged += new System.EventHandler(this.RadioButtonFolders_CheckedChanged);
			this.RadioButtonAllFolders = new System.Windows.Forms.RadioButton();
			this.RadioButtonAllFolders.CheckedChanged += new System.EventHandler(this.RadioButtonFolders_CheckedChanged);
			this.TextBoxExcludedFolders = new System.Windows.Forms.TextBox();
			this.TextBoxIncludedFolders = new System.Windows.Forms.TextBox();
			this.TabPage4 = new System.Windows.Forms.TabPage();
			this.RadioButtonStaticArchiving = new System.Windows.Forms.RadioButton();
			this.RadioButtonStaticArchiving.CheckedChanged += new System.EventHandler(this.RadioButtonArchiving_CheckedChanged);
			this.RadioButtonDynamicArchiving = new System.Windows.Forms.RadioButton();
			this.RadioButtonDynamicArchiving.CheckedChanged += new System.EventHandler(this.RadioButtonArchiving_CheckedChanged);
			this.Label25 = new System.Windows.Forms.Label();
			this.Label32 = new System.Windows.Forms.Label();
			this.Label33 = new System.Windows.Forms.Label();
			this.Label18 = new System.Windows.Forms.Label();
			this.PictureBox1 = new System.Windows.Forms.PictureBox();
			this.LabelHeader = new System.Windows.Forms.Label();
			this.Label20 = new System.Windows.Forms.Label();
			this.Label21 = new System.Windows.Forms.Label();
			this.Button2 = new System.Windows.Forms.Button();
			this.Button2.Click += new System.EventHandler(this.Button2_Click);
			this.Timer1 = new System.Windows.Forms.Timer();
			this.Timer1.Tick += new System.EventHandler(this.Timer1_Tick);
			this.BackgroundWorker1 = new System.ComponentModel.BackgroundWorker();
			this.BackgroundWorker1.WorkerReportsProgress = true;
			this.BackgroundWorker1.DoWork += new System.ComponentModel.DoWorkEventHandler(this.BackgroundWorker1_DoWork);
			this.BackgroundWorker1.RunWorkerCompleted += new System.ComponentModel.RunWorkerCompletedEventHandler(this.BackgroundWorker1_RunWorkerCompleted);
			this.BackgroundWorker1.ProgressChanged += new System.ComponentModel.ProgressChangedEventHandler(this.BackgroundWorker1_ProgressChanged);
			this.Circle_20x202 = new MetroCircle.Circle_20x20();
			this.Label23 = new System.Windows.Forms.Label();
			this.Label26 = new System.Windows.Forms.Label();
			this.Label24 = new System.Windows.Forms.Label();
			this.Label28 = new System.Windows.Forms.Label();
			this.Label27 = new System.Windows.Forms.Label();
			this.LinkLabelAddIncluded = new System.Windows.Forms.LinkLabel();
			this.LinkLabelAddIncluded.LinkClicked += new System.Windows.Forms.LinkLabelLinkClickedEventHandler(this.LinkLabelAddIncluded_LinkClicked);
			this.TabPage3 = new System.Windows.Forms.TabPage();
			this.Label29 = new System.Windows.Forms.Label();
			this.Label30 = new System.Windows.Forms.Label();
			this.CheckBoxExcludeBlacklist = new System.Windows.Forms.CheckBox();
			this.CheckBoxExcludeSpam = new System.Windows.Forms.CheckBox();
			this.ComboBoxRangeUnit = new System.Windows.Forms.ComboBox();
			this.NumericUpDownRangeInterval = new System.Windows.Forms.NumericUpDown();
			this.DateTimePickerDate = new System.Windows.Forms.DateTimePicker();
			this.DateTimePickerTime = new System.Windows.Forms.DateTimePicker();
			this.RadioButtonArchiveOnlyOlderRange = new System.Windows.Forms.RadioButton();
			this.RadioButtonArchiveOnlyOlderRange.CheckedChanged += new System.EventHandler(this.RadioButtonArchiveOnlyOlder_CheckedChanged);
			this.RadioButtonArchiveOnlyOlderRange.Click += new System.EventHandler(this.RadioButtonArchiveOnlyOlder_Click);
			this.RadioButtonArchiveOnlyOlderDate = new System.Windows.Forms.RadioButton();
			this.RadioButtonArchiveOnlyOlderDate.CheckedChanged += new System.EventHandler(this.RadioButtonArchiveOnlyOlder_CheckedChanged);
			this.RadioButtonArchiveOnlyOlderDate.Click += new System.EventHandler(this.RadioButtonArchiveOnlyOlder_Click);
			this.CheckBoxArchiveOnlyOlder = new System.Windows.Forms.CheckBox();
			this.CheckBoxArchiveOnlyOlder.CheckedChanged += new System.EventHandler(this.CheckBoxArchiveOnlyOlder_CheckedChanged);
			this.Label31 = new System.Windows.Forms.Label();
			this.Label35 = new System.Windows.Forms.Label();
			this.ComboBoxAccountEmail = new System.Windows.Forms.ComboBox();
			this.TabPage5 = new System.Windows.Forms.TabPage();
			this.ListViewUsers = new System.Windows.Forms.ListView();
			this.ListViewUsers.SelectedIndexChanged += new System.EventHandler(this.ListViewUsers_SelectedIndexChanged);
			this.ColumnHeader1 = new System.Windows.Forms.ColumnHeader();
			this.ColumnHeader2 = new System.Windows.Forms.ColumnHeader();
			this.ColumnHeader3 = new System.Windows.Forms.ColumnHeader();
			this.Label2 = new System.Windows.Forms.Label();
			this.TableLayoutPanel1 = new System.Windows.Forms.TableLayoutPanel();
			this.Panel1 = new System.Windows.Forms.Panel();
			this.Panel2 = new System.Windows.Forms.Panel();
			this.Label3 = new System.Windows.Forms.Label();
			this.CheckBoxAllowDuplicates = new System.Windows.Forms.CheckBox();
			this.CheckBoxAllowDuplicates.CheckedChanged += new System.EventHandler(this.CheckBoxAllowDuplicates_CheckedChanged);
			this.TabControl1.SuspendLayout();
			this.TabPage1.SuspendLayout();
			this.TabPage4.SuspendLayout();
			((System.ComponentModel.ISupportInitialize)this.PictureBox1).BeginInit();
			this.TabPage3.SuspendLayout();
			((System.ComponentModel.ISupportInitialize)this.NumericUpDownRangeInterval).BeginInit();
			this.TabPage5.SuspendLayout();
			base.SuspendLayout();
			//
			//Button1
			//
			this.Button1.Anchor = AnchorStyles.Bottom;
			this.Button1.Location = new System.Drawing.Point(190, 653);
			this.Button1.Name = "Button1";
			this.Button1.Size = new System.Drawing.Size(112, 29);
			this.Button1.TabIndex = 99;
			this.Button1.Text = "Continue";
			this.Button1.UseVisualStyleBackColor = true;
			//
			//TabControl1
			//
			this.TabControl1.Alignment = TabAlignment.Left;
			this.TabControl1.Controls.Add(this.TabPage1);
			this.TabControl1.Controls.Add(this.TabPage4);
			this.TabControl1.Controls.Add(this.TabPage3);
			this.TabControl1.Controls.Add(this.TabPage5);
			this.TabControl1.DrawMode = TabDrawMode.OwnerDrawFixed;
			this.TabControl1.ItemSize = new System.Drawing.Size(140, 28);
			this.TabControl1.Location = new System.Drawing.Point(0, 100);
			this.TabControl1.Name = "TabControl1";
			this.TabControl1.SelectedIndex = 0;
			this.TabControl1.SizeMode = TabSizeMode.Fixed;
			this.TabControl1.Size = new System.Drawing.Size(502, 544);
			this.TabControl1.TabIndex = 5;
			//
			//TabPage1
			//
			this.TabPage1.Controls.Add(this.CheckBoxAllowDuplicates);
			this.TabPage1.Controls.Add(this.Label4);
			this.TabPage1.Controls.Add(this.RadioButtonSpecificFolders);
			this.TabPage1.Controls.Add(this.RadioButtonAllFolders);
			this.TabPage1.Controls.Add(this.TextBoxExcludedFolders);
			this.TabPage1.Controls.Add(this.TextBoxIncludedFolders);
			this.TabPage1.Controls.Add(this.LinkLabelAddIncluded);
			this.TabPage1.Location = new System.Drawing.Point(32, 4);
			this.TabPage1.Name = "TabPage1";
			this.TabPage1.Padding = new System.Windows.Forms.Padding(3);
			this.TabPage1.Size = new System.Drawing.Size(466, 536);
			this.TabPage1.TabIndex = 0;
			this.TabPage1.Text = "Profile Setup";
			this.TabPage1.UseVisualStyleBackColor = true;
			//
			//Label4
			//
			this.Label4.AutoSize = true;
			this.Label4.Location = new System.Drawing.Point(40, 117);
			this.Label4.Name = "Label4";
			this.Label4.Size = new System.Drawing.Size(221, 13);
			this.Label4.TabIndex = 106;
			this.Label4.Text = "Excluded folders (use & to separate multiple values)";
			this.Label4.UseMnemonic = false;
			//
			//RadioButtonSpecificFolders
			//
			this.RadioButtonSpecificFolders.Location = new System.Drawing.Point(20, 51);
			this.RadioButtonSpecificFolders.Name = "RadioButtonSpecificFolders";
			this.RadioButtonSpecificFolders.Size = new System.Drawing.Size(418, 25);
			this.RadioButtonSpecificFolders.TabIndex = 1;
			this.RadioButtonSpecificFolders.TabStop = true;
			this.RadioButtonSpecificFolders.Text = "Only I want to specify folders which should be archived.";
			this.RadioButtonSpecificFolders.UseVisualStyleBackColor = true;
			//
			//RadioButtonAllFolders
			//
			this.RadioButtonAllFolders.Location = new System.Drawing.Point(20, 15);
			this.RadioButtonAllFolders.Name = "RadioButtonAllFolders";
			this.RadioButtonAllFolders.Size = new System.Drawing.Size(400, 25);
			this.RadioButtonAllFolders.TabIndex = 0;
			this.RadioButtonAllFolders.TabStop = true;
			this.RadioButtonAllFolders.Text = "All of my folders should be archived.";
			this.RadioButtonAllFolders.UseVisualStyleBackColor = true;
			//
			//TextBoxExcludedFolders
			//
			this.TextBoxExcludedFolders.Location = new System.Drawing.Point(43, 133);
			this.TextBoxExcludedFolders.Name = "TextBoxExcludedFolders";
			this.TextBoxExcludedFolders.Size = new System.Drawing.Size(398, 20);
			this.TextBoxExcludedFolders.TabIndex = 3;
			//
			//TextBoxIncludedFolders
			//
			this.TextBoxIncludedFolders.Location = new System.Drawing.Point(43, 104);
			this.TextBoxIncludedFolders.Name = "TextBoxIncludedFolders";
			this.TextBoxIncludedFolders.AccessibleName = "Included folders";
			this.TextBoxIncludedFolders.Size = new System.Drawing.Size(398, 20);
			this.TextBoxIncludedFolders.TabIndex = 2;
			//
			//TabPage4
			//
			this.TabPage4.Controls.Add(this.RadioButtonStaticArchiving);
			this.TabPage4.Controls.Add(this.RadioButtonDynamicArchiving);
			this.TabPage4.Controls.Add(this.Label25);
			this.TabPage4.Controls.Add(this.Label32);
			this.TabPage4.Location = new System.Drawing.Point(32, 4);
			this.TabPage4.Name = "TabPage4";
			this.TabPage4.Padding = new System.Windows.Forms.Padding(3);
			this.TabPage4.Size = new System.Drawing.Size(466, 536);
			this.TabPage4.TabIndex = 1;
			this.TabPage4.Text = "Archiving Type";
			this.TabPage4.UseVisualStyleBackColor = true;
			//
			//RadioButtonStaticArchiving
			//
			this.RadioButtonStaticArchiving.Location = new System.Drawing.Point(20, 69);
			this.RadioButtonStaticArchiving.Name = "RadioButtonStaticArchiving";
			this.RadioButtonStaticArchiving.Size = new System.Drawing.Size(416, 25);
			this.RadioButtonStaticArchiving.TabIndex = 1;
			this.RadioButtonStaticArchiving.TabStop = true;
			this.RadioButtonStaticArchiving.Text = "No, I would like to keep the messages in their original folders.";
			this.RadioButtonStaticArchiving.UseVisualStyleBackColor = true;
			//
			//RadioButtonDynamicArchiving
			//
			this.RadioButtonDynamicArchiving.Location = new System.Drawing.Point(20, 33);
			this.RadioButtonDynamicArchiving.Name = "RadioButtonDynamicArchiving";
			this.RadioButtonDynamicArchiving.Size = new System.Drawing.Size(386, 25);
			this.RadioButtonDynamicArchiving.TabIndex = 0;
			this.RadioButtonDynamicArchiving.TabStop = true;
			this.RadioButtonDynamicArchiving.Text = "Yes, I would like to keep the messages in corresponding folders.";
			this.RadioButtonDynamicArchiving.UseVisualStyleBackColor = true;
			//
			//Label25
			//
			this.Label25.Location = new System.Drawing.Point(5, 400);
			this.Label25.Name = "Label25";
			this.Label25.Size = new System.Drawing.Size(284, 130);
			this.Label25.TabIndex = 87;
			this.Label25.Text = "Note: If you are using a provider or feature that requires multiple folders, set " +
"options that allow you to choose which folders to use.";
			//
			//Label32
			//
			this.Label32.AutoSize = true;
			this.Label32.Location = new System.Drawing.Point(3, 4);
			this.Label32.Name = "Label32";
			this.Label32.Size = new System.Drawing.Size(287, 26);
			this.Label32.TabIndex = 0;
			this.Label32.Text = "Select the way in which archived messages should be \r\nstored in your email accou" +
"nt.";
			//
			//Label33
			//
			this.Label33.Location = new System.Drawing.Point(35, 169);
			this.Label33.Name = "Label33";
			this.Label33.Size = new System.Drawing.Size(203, 73);
			this.Label33.TabIndex = 1;
			this.Label33.Text = "Specify new folder";
			//
			//Label18
			//
			this.Label18.Dock = DockStyle.Fill;
			this.Label18.Location = new System.Drawing.Point(166, 650);
			this.Label18.Name = "Label18";
			this.Label18.Size = new System.Drawing.Size(169, 35);
			this.Label18.TabIndex = 2;
			//
			//PictureBox1
			//
			this.PictureBox1.Image = Properties.Resources._55_WindowsMail_35x35;
			this.PictureBox1.Location = new System.Drawing.Point(0, 0);
			this.PictureBox1.Name = "PictureBox1";
			this.PictureBox1.Size = new System.Drawing.Size(35, 35);
			this.PictureBox1.TabIndex = 93;
			this.PictureBox1.TabStop = false;
			//
			//LabelHeader
			//
			this.LabelHeader.AutoSize = true;
			this.LabelHeader.Location = new System.Drawing.Point(40, 0);
			this.LabelHeader.Name = "LabelHeader";
			this.LabelHeader.Size = new System.Drawing.Size(179, 39);
			this.LabelHeader.TabIndex = 94;
			this.LabelHeader.Text = "Create New Profile";
			this.LabelHeader.TextAlign = System.Drawing.ContentAlignment.TopCenter;
			//
			//Label20
			//
			this.Label20.AutoSize = true;
			this.Label20.Location = new System.Drawing.Point(40, 38);
			this.Label20.Name = "Label20";
			this.Label20.Size = new System.Drawing.Size(115, 13);
			this.Label20.TabIndex = 95;
			this.Label20.Text = "Email Account Profile ";
			//
			//Label21
			//
			this.Label21.Location = new System.Drawing.Point(39, 57);
			this.Label21.Name = "Label21";
			this.Label21.Size = new System.Drawing.Size(419, 40);
			this.Label21.TabIndex = 96;
			this.Label21.Text = "Next, _please select _a folder where our _application should _start archive your" +
" emails.";
			//
			//Button2
			//
			this.Button2.Anchor = AnchorStyles.Bottom;
			this.Button2.Location = new System.Drawing.Point(358, 653);
			this.Button2.Name = "Button2";
			this.Button2.Size = new System.Drawing.Size(112, 29);
			this.Button2.TabIndex = 100;
			this.Button2.Text = "Cancel";
			this.Button2.UseVisualStyleBackColor = true;
			//
			//Timer1
			//
			this.Timer1.Interval = 50;
			//
			//BackgroundWorker1
			//
			//
			//Circle_20x202
			//
			this.Circle_20x202.Circle_Color = System.Drawing.Color.LightGreen;
			this.Circle_20x202.Location = new System.Drawing.Point(129, 441);
			this.Circle_20x202.Name = "Circle_20x202";
			this.Circle_20x202.shown = false;
			this.Circle_20x202.Size = new System.Drawing.Size(20, 20);
			this.Circle_20x202.TabIndex = 105;
			//
			//Label23
			//
			this.Label23.AutoSize = true;
			this.Label23.Location = new System.Drawing.Point(153, 443);
			this.Label23.Name = "Label23";
			this.Label23.Size = new System.Drawing.Size(155, 13);
			this.Label23.TabIndex = 106;
			this.Label23.Text = "Authenticate with the new profile";
			//
			//Label26
			//
			this.Label26.BorderStyle = BorderStyle.FixedSingle;
			this.Label26.ForeColor = System.Drawing.SystemColors.ControlDark;
			this.Label26.Location = new System.Drawing.Point(0, 639);
			this.Label26.Name = "Label26";
			this.Label26.Size = new System.Drawing.Size(515, 2);
			this.Label26.TabIndex = 107;
			//
			//Label24
			//
			this.Label24.Location = new System.Drawing.Point(38, 477);
			this.Label24.Name = "Label24";
			this.Label24.Size = new System.Drawing.Size(418, 50);
			this.Label24.TabIndex = 108;
			//
			//Label28
			//
			this.Label28.AutoSize = true;
			this.Label28.Font = new System.Drawing.Font("Webdings", 26.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 2);
			this.Label28.Location = new System.Drawing.Point(15, 436);
			this.Label28.Name = "Label28";
			this.Label28.Size = new System.Drawing.Size(45, 39);
			this.Label28.TabIndex = 111;
			this.Label28.Text = "a";
			this.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			//
			//Label27
			//
			this.Label27.Font = new System.Drawing.Font("Webdings", 26.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 2);
			this.Label27.Location = new System.Drawing.Point(40, 452);
			this.Label27.Name = "Label27";
			this.Label27.Size = new System.Drawing.Size(45, 39);
			this.Label27.TabIndex = 112;
			this.Label27.Text = "7";
			this.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			//
			//LinkLabelAddIncluded
			//
			this.LinkLabelAddIncluded.ActiveLinkColor = System.Drawing.Color.FromArgb(0, 0, 192);
			this.LinkLabelAddIncluded.LinkBehavior = LinkBehavior.HoverUnderline;
			this.LinkLabelAddIncluded.LinkColor = System.Drawing.Color.FromArgb(0, 0, 192);
			this.LinkLabelAddIncluded.Location = new System.Drawing.Point(43, 87);
			this.LinkLabelAddIncluded.Name = "LinkLabelAddIncluded";
			this.LinkLabelAddIncluded.Size = new System.Drawing.Size(398, 23);
			this.LinkLabelAddIncluded.TabIndex = 4;
			this.LinkLabelAddIncluded.TabStop = true;
			this.LinkLabelAddIncluded.Text = "Secondary proviso: All of the following folders should \r\nbe archived.";
			//
			//TabPage3
			//
			this.TabPage3.Controls.Add(this.Circle_20x202);
			this.TabPage3.Controls.Add(this.Label23);
			this.TabPage3.Controls.Add(this.Label26);
			this.TabPage3.Controls.Add(this.Label24);
			this.TabPage3.Controls.Add(this.Label29);
			this.TabPage3.Controls.Add(this.Label30);
			this.TabPage3.Controls.Add(this.CheckBoxExcludeBlacklist);
			this.TabPage3.Controls.Add(this.CheckBoxExcludeSpam);
			this.TabPage3.Controls.Add(this.ComboBoxRangeUnit);
			this.TabPage3.Controls.Add(this.NumericUpDownRangeInterval);
			this.TabPage3.Controls.Add(this.DateTimePickerDate);
			this.TabPage3.Controls.Add(this.DateTimePickerTime);
			this.TabPage3.Controls.Add(this.RadioButtonArchiveOnlyOlderRange);
			this.TabPage3.Controls.Add(this.RadioButtonArchiveOnlyOlderDate);
			this.TabPage3.Controls.Add(this.CheckBoxArchiveOnlyOlder);
			this.TabPage3.Controls.Add(this.Label31);
			this.TabPage3.Controls.Add(this.Label35);
			this.TabPage3.Controls.Add(this.ComboBoxAccountEmail);
			this.TabPage3.Location = new System.Drawing.Point(32, 4);
			this.TabPage3.Name = "TabPage3";
			this.TabPage3.Size = new System.Drawing.Size(466, 536);
			this.TabPage3.TabIndex = 2;
			this.TabPage3.Text = "Additional Settings";
			this.TabPage3.UseVisualStyleBackColor = true;
			//
			//Label29
			//
			this.Label29.AutoSize = true;
			this.Label29.Location = new System.Drawing.Point(21, 14);
			this.Label29.Name = "Label29";
			this.Label29.Size = new System.Drawing.Size(405, 13);
			this.Label29.TabIndex = 0;
			this.Label29.Text = "Select the Items that should not be included in the Archiving and the validity of" +
" the searching results.";
			//
			//Label30
			//
			this.Label30.AutoSize = true;
			this.Label30.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 0);
			this.Label30.Location = new System.Drawing.Point(27, 48);
			this.Label30.Name = "Label30";
			this.Label30.Size = new System.Drawing.Size(122, 16);
			this.Label30.TabIndex = 1;
			this.Label30.Text = "Exclude already...";
			//
			//CheckBoxExcludeBlacklist
			//
			this.CheckBoxExcludeBlacklist.Location = new System.Drawing.Point(42, 73);
			this.CheckBoxExcludeBlacklist.Name = "CheckBoxExcludeBlacklist";
			this.CheckBoxExcludeBlacklist.Size = new System.Drawing.Size(180, 17);
			this.CheckBoxExcludeBlacklist.TabIndex = 2;
			this.CheckBoxExcludeBlacklist.Text = "Blacklisted members";
			this.CheckBoxExcludeBlacklist.UseVisualStyleBackColor = true;
			//
			//CheckBoxExcludeSpam
			//
			this.CheckBoxExcludeSpam.Location = new System.Drawing.Point(42, 96);
			this.CheckBoxExcludeSpam.Name = "CheckBoxExcludeSpam";
			this.CheckBoxExcludeSpam.Size = new System.Drawing.Size(180, 17);
			this.CheckBoxExcludeSpam.TabIndex = 3;
			this.CheckBoxExcludeSpam.Text = "SPAM messages";
			this.CheckBoxExcludeSpam.UseVisualStyleBackColor = true;
			//
			//ComboBoxRangeUnit
			//
			this.ComboBoxRangeUnit.DropDownStyle = ComboBoxStyle.DropDownList;
			this.ComboBoxRangeUnit.FormattingEnabled = true;
			this.ComboBoxRangeUnit.Items.AddRange(new object[] {
				"days",
				"weeks",
				"months",
				"years"
			});
			this.ComboBoxRangeUnit.Location = new System.Drawing.Point(148, 178);
			this.ComboBoxRangeUnit.Name = "ComboBoxRangeUnit";
			this.ComboBoxRangeUnit.Size = new System.Drawing.Size(87, 21);
			this.ComboBoxRangeUnit.TabIndex = 6;
			//
			//NumericUpDownRangeInterval
			//
			this.NumericUpDownRangeInterval.Location = new System.Drawing.Point(45, 178);
			this.NumericUpDownRangeInterval.Minimum = new decimal(new int[] {
				1,
				0,
				0,
				0
			});
			this.NumericUpDownRangeInterval.Name = "NumericUpDownRangeInterval";
			this.NumericUpDownRangeInterval.Size = new System.Drawing.Size(97, 20);
			this.NumericUpDownRangeInterval.TabIndex = 5;
			this.NumericUpDownRangeInterval.Value = new decimal(new int[] {
				1,
				0,
				0,
				0
			});
			//
			//DateTimePickerDate
			//
			this.DateTimePickerDate.Format = DateTimePickerFormat.Short;
			this.DateTimePickerDate.Location = new System.Drawing.Point(45, 245);
			this.DateTimePickerDate.Name = "DateTimePickerDate";
			this.DateTimePickerDate.Size = new System.Drawing.Size(112, 20);
			this.DateTimePickerDate.TabIndex = 8;
			//
			//DateTimePickerTime
			//
			this.DateTimePickerTime.Format = DateTimePickerFormat.Time;
			this.DateTimePickerTime.Location = new System.Drawing.Point(163, 246);
			this.DateTimePickerTime.Name = "DateTimePickerTime";
			this.DateTimePickerTime.ShowUpDown = true;
			this.DateTimePickerTime.Size = new System.Drawing.Size(112, 20);
			this.DateTimePickerTime.TabIndex = 9;
			//
			//RadioButtonArchiveOnlyOlderRange
			//
			this.RadioButtonArchiveOnlyOlderRange.Location = new System.Drawing.Point(45, 162);
			this.RadioButtonArchiveOnlyOlderRange.Name = "RadioButtonArchiveOnlyOlderRange";
			this.RadioButtonArchiveOnlyOlderRange.Size = new System.Drawing.Size(232, 17);
			this.RadioButtonArchiveOnlyOlderRange.TabIndex = 4;
			this.RadioButtonArchiveOnlyOlderRange.TabStop = true;
			this.RadioButtonArchiveOnlyOlderRange.Text = "relative to today";
			this.RadioButtonArchiveOnlyOlderRange.UseVisualStyleBackColor = true;
			//
			//RadioButtonArchiveOnlyOlderDate
			//
			this.RadioButtonArchiveOnlyOlderDate.Location = new System.Drawing.Point(45, 228);
			this.RadioButtonArchiveOnlyOlderDate.Name = "RadioButtonArchiveOnlyOlderDate";
			this.RadioButtonArchiveOnlyOlderDate.Size = new System.Drawing.Size(232, 17);
			this.RadioButtonArchiveOnlyOlderDate.TabIndex = 7;
			this.RadioButtonArchiveOnlyOlderDate.TabStop = true;
			this.RadioButtonArchiveOnlyOlderDate.Text = "before";
			this.RadioButtonArchiveOnlyOlderDate.UseVisualStyleBackColor = true;
			//
			//CheckBoxArchiveOnlyOlder
			//
			this.CheckBoxArchiveOnlyOlder.Location = new System.Drawing.Point(23, 132);
			this.CheckBoxArchiveOnlyOlder.Name = "CheckBoxArchiveOnlyOlder";
			this.CheckBoxArchiveOnlyOlder.Size = new System.Drawing.Size(417, 17);
			this.CheckBoxArchiveOnlyOlder.TabIndex = 3;
			this.CheckBoxArchiveOnlyOlder.Text = "Archive only item that are older than...";
			this.CheckBoxArchiveOnlyOlder.UseVisualStyleBackColor = true;
			//
			//Label31
			//
			this.Label31.Location = new System.Drawing.Point(256, 180);
			this.Label31.Name = "Label31";
			this.Label31.Size = new System.Drawing.Size(112, 19);
			this.Label31.TabIndex = 120;
			this.Label31.Text = "old";
			//
			//Label35
			//
			this.Label35.Location = new System.Drawing.Point(21, 291);
			this.Label35.Name = "Label35";
			this.Label35.Size = new System.Drawing.Size(415, 133);
			this.Label35.TabIndex = 19;
			this.Label35.Text = "To spare database storage, only messages that are older than the specified date a" +
"re archived. \r\n\r\nPlease make sure...";
			//
			//ComboBoxAccountEmail
			//
			this.ComboBoxAccountEmail.DropDownStyle = ComboBoxStyle.DropDownList;
			this.ComboBoxAccountEmail.FormattingEnabled = true;
			this.ComboBoxAccountEmail.Location = new System.Drawing.Point(254, 9);
			this.ComboBoxAccountEmail.Name = "ComboBoxAccountEmail";
			this.ComboBoxAccountEmail.AccessibleName = "Account";
			this.ComboBoxAccountEmail.Size = new System.Drawing.Size(187, 21);
			this.ComboBoxAccountEmail.TabIndex = 0;
			//
			//TabPage5
			//
			this.TabPage5.Controls.Add(this.Panel1);
			this.TabPage5.Controls.Add(this.Panel2);
			this.TabPage5.Controls.Add(this.Label3);
			this.TabPage5.Controls.Add(this.ListViewUsers);
			this.TabPage5.Controls.Add(this.Label2);
			this.TabPage5.Parent = null;
			this.TabPage5.Location = new System.Drawing.Point(32, 4);
			this.TabPage5.Name = "TabPage5";
			this.TabPage5.Padding = new System.Windows.Forms.Padding(3);
			this.TabPage5.Size = new System.Drawing.Size(466, 536);
			this.TabPage5.TabIndex = 3;
			this.TabPage5.Text = "Ignored Senders";
			this.TabPage5.UseVisualStyleBackColor = true;
			//
			//ListViewUsers
			//
			this.ListViewUsers.Anchor = (AnchorStyles) (AnchorStyles.Bottom | AnchorStyles.Left);
			this.ListViewUsers.BorderStyle = BorderStyle.FixedSingle;
			this.ListViewUsers.Columns.AddRange(new ColumnHeader[] {
				this.ColumnHeader1,
				this.ColumnHeader2,
				this.ColumnHeader3
			});
			this.ListViewUsers.FullRowSelect = true;
			this.ListViewUsers.HeaderStyle = ColumnHeaderStyle.Nonclickable;
			this.ListViewUsers.Location = new System.Drawing.Point(-1, 370);
			this.ListViewUsers.MultiSelect = false;
			this.ListViewUsers.Name = "ListViewUsers";
			this.ListViewUsers.ShowItemToolTips = true;
			this.ListViewUsers.Size = new System.Drawing.Size(467, 178);
			this.ListViewUsers.TabIndex = 0;
			this.ListViewUsers.UseCompatibleStateImageBehavior = false;
			this.ListViewUsers.View = View.Details;
			//
			//ColumnHeader1
			//
			this.ColumnHeader1.Text = "Sender Address";
			this.ColumnHeader1.Width = 300;
			//
			//ColumnHeader2
			//
			this.ColumnHeader2.Text = "Archive messages";
			this.ColumnHeader2.Width = 200;
			//
			//ColumnHeader3
			//
			this.ColumnHeader3.Text = "";
			this.ColumnHeader3.Width = 100;
			//
			//Label2
			//
			this.Label2.Anchor = (AnchorStyles) (AnchorStyles.Top | AnchorStyles.Left);
			this.Label2.AutoSize = true;
			this.Label2.Location = new System.Drawing.Point(0, 10);
			this.Label2.Name = "Label2";
			this.Label2.Size = new System.Drawing.Size(442, 39);
			this.Label2.TabIndex = 2;
			this.Label2.Text = "Since version 6.4 you can ignore past conversations or due to a given period in " +
"our main archive and message exports. \r\nOur ignore list consist of email address" +
"es that have been sent to you by external persons. \r\n";
			//
			//TableLayoutPanel1
			//
			this.TableLayoutPanel1.Anchor = (AnchorStyles) (AnchorStyles.Top | AnchorStyles.Left);
			this.TableLayoutPanel1.ColumnCount = 5;
			this.TableLayoutPanel1.ColumnStyles.Add(new ColumnStyle(SizeType.Absolute, 15));
			this.TableLayoutPanel1.ColumnStyles.Add(new ColumnStyle(SizeType.Absolute, 5));
			this.TableLayoutPanel1.ColumnStyles.Add(new ColumnStyle(SizeType.AutoSize));
			this.TableLayoutPanel1.ColumnStyles.Add(new ColumnStyle(SizeType.Absolute, 5));
			this.TableLayoutPanel1.ColumnStyles.Add(new ColumnStyle(SizeType.Absolute, 20));
			this.TableLayoutPanel1.Controls.Add(this.Panel2, 0, 0);
			this.TableLayoutPanel1.Location = new System.Drawing.Point(-16, 149);
			this.TableLayoutPanel1.Name = "TableLayoutPanel1";
			this.TableLayoutPanel1.RowCount = 5;
			this.TableLayoutPanel1.RowStyles.Add(new RowStyle(SizeType.Absolute, 18));
			this.TableLayoutPanel1.RowStyles.Add(new RowStyle());
			this.TableLayoutPanel1.RowStyles.Add(new RowStyle());
			this.TableLayoutPanel1.RowStyles.Add(new RowStyle());
			this.TableLayoutPanel1.RowStyles.Add(new RowStyle());
			this.TableLayoutPanel1.Size = new System.Drawing.Size(2, 2);
			this.TableLayoutPanel1.TabIndex = 112;
			//
			//Panel1
			//
			this.Panel1.BackColor = System.Drawing.SystemColors.ControlDark;
			this.Panel1.Location = new System.Drawing.Point(0, 212);
			this.Panel1.Name = "Panel1";
			this.Panel1.Size = new System.Drawing.Size(1, 1);
			this.Panel1.TabIndex = 115;
			//
			//Panel2
			//
			this.Panel2.BackColor = System.Drawing.SystemColors.ControlDark;
			this.Panel2.Location = new System.Drawing.Point(-50, 190);
			this.Panel2.Name = "Panel2";
			this.Panel2.Size = new System.Drawing.Size(1, 1);
			this.Panel2.TabIndex = 115;
			//
			//Label3
			//
			this.Label3.AutoSize = true;
			this.Label3.Location = new System.Drawing.Point(16, 355);
			this.Label3.Name = "Label3";
			this.Label3.Size = new System.Drawing.Size(99, 13);
			this.Label3.TabIndex = 113;
			this.Label3.Text = "The items bellow";
			//
			//CheckBoxAllowDuplicates
			//
			this.CheckBoxAllowDuplicates.Location = new System.Drawing.Point(23, 256);
			this.CheckBoxAllowDuplicates.Name = "CheckBoxAllowDuplicates";
			this.CheckBoxAllowDuplicates.Size = new System.Drawing.Size(187, 17);
			this.CheckBoxAllowDuplicates.TabIndex = 107;
			this.CheckBoxAllowDuplicates.Text = "Allow duplicate messages";
			this.CheckBoxAllowDuplicates.UseVisualStyleBackColor = true;
			//
			//WindowsMailOptionsForm
			//
			this.AutoScaleDimensions = new System.Drawing.SizeF(6f, 13f);
			this.AutoScaleMode = AutoScaleMode.Font;
			this.ClientSize = new System.Drawing.Size(515, 689);
			this.Controls.Add(this.Button1);
			this.Controls.Add(this.TabControl1);
			this.Controls.Add(this.Label21);
			this.Controls.Add(this.Label20);
			this.Controls.Add(this.LabelHeader);
			this.Controls.Add(this.PictureBox1);
			this.Controls.Add(this.Button2);
			this.Controls.Add(this.Label18);
			this.Controls.Add(this.Label28);
			this.Controls.Add(this.Label27);
			this.FormBorderStyle = FormBorderStyle.FixedDialog;
			this.MaximizeBox = false;
			this.MinimizeBox = false;
			this.Name = "WindowsMailOptionsForm";
			this.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent;
			this.Text = "Create/Edit Profile";
			this.TabControl1.ResumeLayout(false);
			this.TabPage1.ResumeLayout(false);
			this.TabPage1.PerformLayout();
			this.TabPage4.ResumeLayout(false);
			((System.ComponentModel.ISupportInitialize)this.PictureBox1).EndInit();
			this.TabPage3.ResumeLayout(false);
			this.TabPage3.PerformLayout();
			((System.ComponentModel.ISupportInitialize)this.NumericUpDownRangeInterval).EndInit();
			this.TabPage5.ResumeLayout(false);
			this.TabPage5.PerformLayout();
			base.ResumeLayout(false);
		}
		internal Button Button1;
		internal TabControl TabControl1;
		internal TabPage TabPage1;
		internal TabPage TabPage2;
		internal Label Label4;
		internal RadioButton RadioButtonSpecificFolders;
		internal RadioButton RadioButtonAllFolders;
		internal TextBox TextBoxExcludedFolders;
		internal TextBox TextBoxIncludedFolders;
		internal TabPage TabPage4;
		internal RadioButton RadioButtonStaticArchiving;
		internal RadioButton RadioButtonDynamicArchiving;
		internal Label Label25;
		internal Label Label32;
		internal Label Label33;
		internal Label Label18;
		internal PictureBox PictureBox1;
		internal Label LabelHeader;
		internal Label Label20;
		internal Label Label21;
		internal Button Button2;
		internal Timer Timer1;
		internal System.ComponentModel.BackgroundWorker BackgroundWorker1;
		internal Circle_20x20 Circle_20x202;
		internal Label Label23;
		internal Label Label26;
		internal Label Label24;
		internal Label Label28;
		internal Label Label27;
		internal LinkLabel LinkLabelAddIncluded;
		internal TabPage TabPage3;
		internal Label Label29;
		internal Label Label30;
		internal CheckBox CheckBoxExcludeBlacklist;
		internal CheckBox CheckBoxExcludeSpam;
		internal System.Windows.Forms.ComboBox ComboBoxRangeUnit;
		internal NumericUpDown NumericUpDownRangeInterval;
		internal DateTimePicker DateTimePickerDate;
		internal DateTimePicker DateTimePickerTime;
		internal RadioButton RadioButtonArchiveOnlyOlderRange;
		internal RadioButton RadioButtonArchiveOnlyOlderDate;
		internal CheckBox CheckBoxArchiveOnlyOlder;
		internal Label Label31;
		internal Label Label35;
		internal ComboBox ComboBoxAccountEmail;
		internal TabPage TabPage5;
		internal ListView ListViewUsers;
		internal ColumnHeader ColumnHeader1;
		internal ColumnHeader ColumnHeader2;
		internal ColumnHeader ColumnHeader3;
		internal Label Label2;
		internal TableLayoutPanel TableLayoutPanel1;
		internal Panel Panel1;
		internal Panel Panel2;
		internal Label Label3;
		internal CheckBox CheckBoxAllowDuplicates;
	
		private norroRo.Class.IniFile iniFile = new norroRo.Class.IniFile(Dialogs3.GlobalState.Separator);
		internal bool selectionMade;
		internal string selectedAccountName = null;
		private norroRo.API.WindowsMail.WindowsMailAccount account;
		private int currentIndex;
		private string firstText;
		private string secondText;
		private bool firstFlag;
		private bool secondFlag;
		private bool thirdFlag;
		private int stage;
		private long firstTotal;
		private long secondTotal;
		private int firstCounter;
		private int secondCounter;
		private int thirdCounter;
		private bool fourthFlag;
		private System.Windows.Forms.ListView.ListViewItemCollection ignoredItems;
	}
	
}
