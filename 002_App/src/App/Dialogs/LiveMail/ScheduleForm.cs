using System;
using Base;
using Configuration2;
using Dialogs2;
using Dialogs3;
using Permissions;
using norroRo.Class;

namespace App.Dialogs.LiveMail
{
	[global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated]
	internal partial class ScheduleForm : global::System.Windows.Forms.Form
	{
		private global::System.ComponentModel.IContainer components;

		/// <summary>
		/// The field is reached through the property of the name given. Use that property, not the
		/// field, when reading or replacing the control.
		/// </summary>
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("CheckBoxWeeklyTuesday")]
		private global::System.Windows.Forms.CheckBox _CheckBoxWeeklyTuesday;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("GroupBox2")]
		private global::System.Windows.Forms.GroupBox _GroupBox2;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("CheckBoxNoPassword")]
		private global::System.Windows.Forms.CheckBox _CheckBoxNoPassword;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("ButtonShowPassword")]
		private global::System.Windows.Forms.Button _ButtonShowPassword;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("PictureBoxShowPassword")]
		private global::System.Windows.Forms.PictureBox _PictureBoxShowPassword;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("CheckBoxRunMissed")]
		private global::System.Windows.Forms.CheckBox _CheckBoxRunMissed;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("CheckBoxRunIdle")]
		private global::System.Windows.Forms.CheckBox _CheckBoxRunIdle;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("TextBox2")]
		private global::System.Windows.Forms.TextBox _TextBox2;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("Label12")]
		private global::System.Windows.Forms.Label _Label12;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("TextBox1")]
		private global::System.Windows.Forms.TextBox _TextBox1;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("Label11")]
		private global::System.Windows.Forms.Label _Label11;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("CheckBoxWeeklyMonday")]
		private global::System.Windows.Forms.CheckBox _CheckBoxWeeklyMonday;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("ComboBoxDailyRunEveryInterval")]
		private global::System.Windows.Forms.ComboBox _ComboBoxDailyRunEveryInterval;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("Label9")]
		private global::System.Windows.Forms.Label _Label9;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("NumericUpDownWeeklyEveryWeeks")]
		private global::System.Windows.Forms.NumericUpDown _NumericUpDownWeeklyEveryWeeks;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("Label8")]
		private global::System.Windows.Forms.Label _Label8;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("DateTimePickerWeeklyTime")]
		private global::System.Windows.Forms.DateTimePicker _DateTimePickerWeeklyTime;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("DateTimePickerWeeklyDate")]
		private global::System.Windows.Forms.DateTimePicker _DateTimePickerWeeklyDate;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("Label4")]
		private global::System.Windows.Forms.Label _Label4;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("CheckBoxWeeklyFriday")]
		private global::System.Windows.Forms.CheckBox _CheckBoxWeeklyFriday;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("NumericUpDownDailyRunEveryValue")]
		private global::System.Windows.Forms.NumericUpDown _NumericUpDownDailyRunEveryValue;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("CheckBoxWeeklyThursday")]
		private global::System.Windows.Forms.CheckBox _CheckBoxWeeklyThursday;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("CheckBoxWeeklyWednesday")]
		private global::System.Windows.Forms.CheckBox _CheckBoxWeeklyWednesday;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("DateTimePickerDailyDate")]
		private global::System.Windows.Forms.DateTimePicker _DateTimePickerDailyDate;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("Label7")]
		private global::System.Windows.Forms.Label _Label7;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("CheckBoxDailyRunEvery")]
		private global::System.Windows.Forms.CheckBox _CheckBoxDailyRunEvery;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("Label6")]
		private global::System.Windows.Forms.Label _Label6;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("NumericUpDownEveryDays")]
		private global::System.Windows.Forms.NumericUpDown _NumericUpDownEveryDays;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("RadioButtonDailyEveryDays")]
		private global::System.Windows.Forms.RadioButton _RadioButtonDailyEveryDays;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("GroupBox1")]
		private global::System.Windows.Forms.GroupBox _GroupBox1;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("TabPage7")]
		private global::System.Windows.Forms.TabPage _TabPage7;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("CheckedListBoxMonthlyMonths")]
		private global::System.Windows.Forms.CheckedListBox _CheckedListBoxMonthlyMonths;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("Label15")]
		private global::System.Windows.Forms.Label _Label15;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("Label14")]
		private global::System.Windows.Forms.Label _Label14;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("CheckedListBoxMonthlyDays")]
		private global::System.Windows.Forms.CheckedListBox _CheckedListBoxMonthlyDays;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("DateTimePickerMonthlyDate")]
		private global::System.Windows.Forms.DateTimePicker _DateTimePickerMonthlyDate;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("DateTimePickerMonthlyTime")]
		private global::System.Windows.Forms.DateTimePicker _DateTimePickerMonthlyTime;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("Label10")]
		private global::System.Windows.Forms.Label _Label10;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("PictureBox1")]
		private global::System.Windows.Forms.PictureBox _PictureBox1;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("Button2")]
		private global::System.Windows.Forms.Button _Button2;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("Button1")]
		private global::System.Windows.Forms.Button _Button1;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("CheckBoxWeeklySaturday")]
		private global::System.Windows.Forms.CheckBox _CheckBoxWeeklySaturday;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("CheckBoxWeeklySunday")]
		private global::System.Windows.Forms.CheckBox _CheckBoxWeeklySunday;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("TabPage6")]
		private global::System.Windows.Forms.TabPage _TabPage6;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("Label13")]
		private global::System.Windows.Forms.Label _Label13;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("TabPage2")]
		private global::System.Windows.Forms.TabPage _TabPage2;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("DateTimePickerOnceDate")]
		private global::System.Windows.Forms.DateTimePicker _DateTimePickerOnceDate;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("DateTimePickerOnceTime")]
		private global::System.Windows.Forms.DateTimePicker _DateTimePickerOnceTime;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("Label2")]
		private global::System.Windows.Forms.Label _Label2;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("TabPage1")]
		private global::System.Windows.Forms.TabPage _TabPage1;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("TabControl1")]
		private global::System.Windows.Forms.TabControl _TabControl1;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("TabPage3")]
		private global::System.Windows.Forms.TabPage _TabPage3;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("DateTimePickerEventDate")]
		private global::System.Windows.Forms.DateTimePicker _DateTimePickerEventDate;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("DateTimePickerEventTime")]
		private global::System.Windows.Forms.DateTimePicker _DateTimePickerEventTime;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("Label3")]
		private global::System.Windows.Forms.Label _Label3;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("RadioButtonEventLogon")]
		private global::System.Windows.Forms.RadioButton _RadioButtonEventLogon;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("RadioButtonEventStartup")]
		private global::System.Windows.Forms.RadioButton _RadioButtonEventStartup;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("TabPage4")]
		private global::System.Windows.Forms.TabPage _TabPage4;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("ComboBoxPeriodicallyInterval")]
		private global::System.Windows.Forms.ComboBox _ComboBoxPeriodicallyInterval;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("NumericUpDownPeriodicallyValue")]
		private global::System.Windows.Forms.NumericUpDown _NumericUpDownPeriodicallyValue;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("Label1")]
		private global::System.Windows.Forms.Label _Label1;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("TabPage5")]
		private global::System.Windows.Forms.TabPage _TabPage5;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("RadioButtonDailyEveryDay")]
		private global::System.Windows.Forms.RadioButton _RadioButtonDailyEveryDay;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("DateTimePickerDailyTime")]
		private global::System.Windows.Forms.DateTimePicker _DateTimePickerDailyTime;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("Label5")]
		private global::System.Windows.Forms.Label _Label5;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("LabelHeader")]
		private global::System.Windows.Forms.Label _LabelHeader;

		/// <summary>
		/// A Windows Forms timer raises Tick on the UI thread, so its handler can use the form's
		/// controls directly. It must not block, or the dialog stops responding.
		/// </summary>
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("Timer1")]
		private global::System.Windows.Forms.Timer _Timer1;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("Label21")]
		private global::System.Windows.Forms.Label _Label21;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("Label20")]
		private global::System.Windows.Forms.Label _Label20;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("CheckBox2")]
		private global::System.Windows.Forms.CheckBox _CheckBox2;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("CheckBox1")]
		private global::System.Windows.Forms.CheckBox _CheckBox1;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("CheckBox3")]
		private global::System.Windows.Forms.CheckBox _CheckBox3;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("CheckBox4")]
		private global::System.Windows.Forms.CheckBox _CheckBox4;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("CheckBox5")]
		private global::System.Windows.Forms.CheckBox _CheckBox5;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("CheckBox6")]
		private global::System.Windows.Forms.CheckBox _CheckBox6;

		private IniFile iniFile;

		internal string sharedText;

		[NonSerialized]
		internal static StringResolver Lookup;

		/// <summary>
		/// Load and FormClosed are attached here, before the controls exist. They only fire later,
		/// once the form is shown and closed.
		/// </summary>
		public ScheduleForm()
		{
			Load += new global::System.EventHandler(ScheduleForm_Load);
			FormClosed += new global::System.Windows.Forms.FormClosedEventHandler(ScheduleForm_FormClosed);
			// Created before InitializeComponent, so it is already set if events raised while the
			// designer code assigns control values reach handlers that read it.
			iniFile = new IniFile(GlobalState.Separator);
			// Stays null until a caller or handler assigns it.
			sharedText = null;
			InitializeComponent();
		}
	}
}
