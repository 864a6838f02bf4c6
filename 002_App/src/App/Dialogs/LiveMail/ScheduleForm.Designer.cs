using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Diagnostics;
using System.Linq;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using Utilities;
using Microsoft.Win32.TaskScheduler;

namespace App.Dialogs.LiveMail
{
	internal partial class ScheduleForm
	{
		/// <summary>
		/// Opens on the profile named in sharedText, with the current user and today's date.
		/// </summary>
		private void ScheduleForm_Load(object sender, EventArgs e)
		{
			Text = "Schedule: " + sharedText;
			TextBox1.Text = Environment.UserName;
			TextBox2.Text = string.Empty;
			foreach (DateTimePicker picker in new[] { DateTimePickerOnceDate, DateTimePickerOnceTime, DateTimePickerDailyDate, DateTimePickerDailyTime, DateTimePickerWeeklyDate, DateTimePickerWeeklyTime, DateTimePickerMonthlyDate, DateTimePickerMonthlyTime, DateTimePickerEventDate, DateTimePickerEventTime })
			{
				picker.Value = DateTime.Now;
			}
		}

		/// <summary>
		/// The schedule on the chosen page must be complete: a weekly one needs a day, a monthly
		/// one a month and a day, and the task its user and, unless it runs without one, a password.
		/// </summary>
		protected override void OnFormClosing(FormClosingEventArgs e)
		{
			string missing = TabControl1.SelectedTab == TabPage6 && !new[] { CheckBoxWeeklyMonday, CheckBoxWeeklyTuesday, CheckBoxWeeklyWednesday, CheckBoxWeeklyThursday, CheckBoxWeeklyFriday, CheckBoxWeeklySaturday, CheckBoxWeeklySunday }.Any(day => day.Checked) ? "Please choose the days of the week."
				: TabControl1.SelectedTab == TabPage7 && (CheckedListBoxMonthlyMonths.CheckedItems.Count == 0 || CheckedListBoxMonthlyDays.CheckedItems.Count == 0) ? "Please choose the months and the days."
				: null;
			if (DialogResult == DialogResult.OK && missing != null)
			{
				MessageBox.Show(missing, Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Exclamation);
				e.Cancel = true;
			}
			else if (DialogResult == DialogResult.OK && !LicenseValidator.RequiredFieldsFilled(TextBox1, CheckBoxNoPassword.Checked ? null : TextBox2))
			{
				e.Cancel = true;
			}
			base.OnFormClosing(e);
		}

		/// <summary>
		/// Registers the profile's task with the Windows Task Scheduler, under the name the
		/// profile list gives it, with the trigger of the chosen page.
		/// </summary>
		private void ScheduleForm_FormClosed(object sender, FormClosedEventArgs e)
		{
			if (DialogResult != DialogResult.OK)
			{
				return;
			}
			if (!LicenseValidator.TaskSchedulerAvailable)
			{
				MessageBox.Show("The Task Scheduler needs Windows: the schedule was not registered.", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Hand);
				return;
			}
			try
			{
				using (TaskService service = new TaskService())
				{
					TaskDefinition task = service.NewTask();
					task.Triggers.Add(ScheduleTrigger());
					task.Actions.Add(new ExecAction(Application.ExecutablePath, "\"" + sharedText + "\"", null));
					task.Settings.StartWhenAvailable = CheckBoxRunMissed.Checked;
					task.Settings.RunOnlyIfIdle = CheckBoxRunIdle.Checked;
					service.RootFolder.RegisterTaskDefinition(LicenseValidator.ProfileTaskName(sharedText), task, TaskCreation.CreateOrUpdate, TextBox1.Text, CheckBoxNoPassword.Checked ? null : TextBox2.Text, CheckBoxNoPassword.Checked ? TaskLogonType.S4U : TaskLogonType.Password);
				}
			}
			catch (Exception error)
			{
				MessageBox.Show(error.Message, Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Hand);
			}
		}

		private Trigger ScheduleTrigger()
		{
			if (TabControl1.SelectedTab == TabPage3)
			{
				return RadioButtonEventLogon.Checked ? (Trigger)new LogonTrigger { UserId = TextBox1.Text } : new BootTrigger();
			}
			if (TabControl1.SelectedTab == TabPage5)
			{
				Trigger daily = new DailyTrigger((short)(RadioButtonDailyEveryDay.Checked ? 1 : NumericUpDownEveryDays.Value)) { StartBoundary = DateTimePickerDailyDate.Value.Date + DateTimePickerDailyTime.Value.TimeOfDay };
				if (CheckBoxDailyRunEvery.Checked)
				{
					daily.Repetition.Interval = Interval(NumericUpDownDailyRunEveryValue, ComboBoxDailyRunEveryInterval);
				}
				return daily;
			}
			if (TabControl1.SelectedTab == TabPage6)
			{
				DaysOfTheWeek days = 0;
				CheckBox[] boxes = { CheckBoxWeeklySunday, CheckBoxWeeklyMonday, CheckBoxWeeklyTuesday, CheckBoxWeeklyWednesday, CheckBoxWeeklyThursday, CheckBoxWeeklyFriday, CheckBoxWeeklySaturday };
				for (int day = 0; day < boxes.Length; day++)
				{
					days |= boxes[day].Checked ? (DaysOfTheWeek)(1 << day) : 0;
				}
				return new WeeklyTrigger(days, (short)NumericUpDownWeeklyEveryWeeks.Value) { StartBoundary = DateTimePickerWeeklyDate.Value.Date + DateTimePickerWeeklyTime.Value.TimeOfDay };
			}
			if (TabControl1.SelectedTab == TabPage7)
			{
				MonthsOfTheYear months = 0;
				foreach (int month in CheckedListBoxMonthlyMonths.CheckedIndices)
				{
					months |= (MonthsOfTheYear)(1 << month);
				}
				return new MonthlyTrigger(1, months) { DaysOfMonth = CheckedListBoxMonthlyDays.CheckedIndices.Cast<int>().Select(day => day + 1).ToArray(), StartBoundary = DateTimePickerMonthlyDate.Value.Date + DateTimePickerMonthlyTime.Value.TimeOfDay };
			}
			Trigger once = new TimeTrigger(DateTimePickerOnceDate.Value.Date + DateTimePickerOnceTime.Value.TimeOfDay);
			if (TabControl1.SelectedTab == TabPage4)
			{
				once.StartBoundary = DateTime.Now;
				once.Repetition.Interval = Interval(NumericUpDownPeriodicallyValue, ComboBoxPeriodicallyInterval);
			}
			return once;
		}

		/// <summary>
		/// A repetition of so many minutes, hours or days.
		/// </summary>
		private static TimeSpan Interval(NumericUpDown value, ComboBox unit)
		{
			return TimeSpan.FromMinutes((double)value.Value * new[] { 1, 60, 1440 }[Math.Max(unit.SelectedIndex, 0)]);
		}

		internal virtual CheckBox CheckBoxWeeklyTuesday {
			get { return this._CheckBoxWeeklyTuesday; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._CheckBoxWeeklyTuesday = value; }
		}

		internal virtual GroupBox GroupBox2 {
			get { return this._GroupBox2; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._GroupBox2 = value; }
		}

		internal virtual CheckBox CheckBoxNoPassword {
			get { return this._CheckBoxNoPassword; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._CheckBoxNoPassword = value; }
		}

		internal virtual Button ButtonShowPassword {
			get { return this._ButtonShowPassword; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._ButtonShowPassword = value; }
		}

		internal virtual PictureBox PictureBoxShowPassword {
			get { return this._PictureBoxShowPassword; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._PictureBoxShowPassword = value; }
		}

		internal virtual CheckBox CheckBoxRunMissed {
			get { return this._CheckBoxRunMissed; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._CheckBoxRunMissed = value; }
		}

		internal virtual CheckBox CheckBoxRunIdle {
			get { return this._CheckBoxRunIdle; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._CheckBoxRunIdle = value; }
		}

		internal virtual TextBox TextBox2 {
			get { return this._TextBox2; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._TextBox2 = value; }
		}

		internal virtual Label Label12 {
			get { return this._Label12; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label12 = value; }
		}

		internal virtual TextBox TextBox1 {
			get { return this._TextBox1; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._TextBox1 = value; }
		}

		internal virtual Label Label11 {
			get { return this._Label11; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label11 = value; }
		}

		internal virtual CheckBox CheckBoxWeeklyMonday {
			get { return this._CheckBoxWeeklyMonday; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._CheckBoxWeeklyMonday = value; }
		}

		internal virtual ComboBox ComboBoxDailyRunEveryInterval {
			get { return this._ComboBoxDailyRunEveryInterval; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._ComboBoxDailyRunEveryInterval = value; }
		}

		internal virtual Label Label9 {
			get { return this._Label9; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label9 = value; }
		}

		internal virtual NumericUpDown NumericUpDownWeeklyEveryWeeks {
			get { return this._NumericUpDownWeeklyEveryWeeks; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._NumericUpDownWeeklyEveryWeeks = value; }
		}

		internal virtual Label Label8 {
			get { return this._Label8; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label8 = value; }
		}

		internal virtual DateTimePicker DateTimePickerWeeklyTime {
			get { return this._DateTimePickerWeeklyTime; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._DateTimePickerWeeklyTime = value; }
		}

		internal virtual DateTimePicker DateTimePickerWeeklyDate {
			get { return this._DateTimePickerWeeklyDate; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._DateTimePickerWeeklyDate = value; }
		}

		internal virtual Label Label4 {
			get { return this._Label4; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label4 = value; }
		}

		internal virtual CheckBox CheckBoxWeeklyFriday {
			get { return this._CheckBoxWeeklyFriday; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._CheckBoxWeeklyFriday = value; }
		}

		internal virtual NumericUpDown NumericUpDownDailyRunEveryValue {
			get { return this._NumericUpDownDailyRunEveryValue; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._NumericUpDownDailyRunEveryValue = value; }
		}

		internal virtual CheckBox CheckBoxWeeklyThursday {
			get { return this._CheckBoxWeeklyThursday; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._CheckBoxWeeklyThursday = value; }
		}

		internal virtual CheckBox CheckBoxWeeklyWednesday {
			get { return this._CheckBoxWeeklyWednesday; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._CheckBoxWeeklyWednesday = value; }
		}

		internal virtual DateTimePicker DateTimePickerDailyDate {
			get { return this._DateTimePickerDailyDate; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._DateTimePickerDailyDate = value; }
		}

		internal virtual Label Label7 {
			get { return this._Label7; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label7 = value; }
		}

		internal virtual CheckBox CheckBoxDailyRunEvery {
			get { return this._CheckBoxDailyRunEvery; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._CheckBoxDailyRunEvery = value; }
		}

		internal virtual Label Label6 {
			get { return this._Label6; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label6 = value; }
		}

		internal virtual NumericUpDown NumericUpDownEveryDays {
			get { return this._NumericUpDownEveryDays; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._NumericUpDownEveryDays = value; }
		}

		internal virtual RadioButton RadioButtonDailyEveryDays {
			get { return this._RadioButtonDailyEveryDays; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._RadioButtonDailyEveryDays = value; }
		}

		internal virtual GroupBox GroupBox1 {
			get { return this._GroupBox1; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._GroupBox1 = value; }
		}

		internal virtual TabPage TabPage7 {
			get { return this._TabPage7; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._TabPage7 = value; }
		}

		internal virtual CheckedListBox CheckedListBoxMonthlyMonths {
			get { return this._CheckedListBoxMonthlyMonths; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._CheckedListBoxMonthlyMonths = value; }
		}

		internal virtual Label Label15 {
			get { return this._Label15; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label15 = value; }
		}

		internal virtual Label Label14 {
			get { return this._Label14; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label14 = value; }
		}

		internal virtual CheckedListBox CheckedListBoxMonthlyDays {
			get { return this._CheckedListBoxMonthlyDays; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._CheckedListBoxMonthlyDays = value; }
		}

		internal virtual DateTimePicker DateTimePickerMonthlyDate {
			get { return this._DateTimePickerMonthlyDate; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._DateTimePickerMonthlyDate = value; }
		}

		internal virtual DateTimePicker DateTimePickerMonthlyTime {
			get { return this._DateTimePickerMonthlyTime; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._DateTimePickerMonthlyTime = value; }
		}

		internal virtual Label Label10 {
			get { return this._Label10; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label10 = value; }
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

		internal virtual CheckBox CheckBoxWeeklySaturday {
			get { return this._CheckBoxWeeklySaturday; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._CheckBoxWeeklySaturday = value; }
		}

		internal virtual CheckBox CheckBoxWeeklySunday {
			get { return this._CheckBoxWeeklySunday; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._CheckBoxWeeklySunday = value; }
		}

		internal virtual TabPage TabPage6 {
			get { return this._TabPage6; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._TabPage6 = value; }
		}

		internal virtual Label Label13 {
			get { return this._Label13; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label13 = value; }
		}

		internal virtual TabPage TabPage2 {
			get { return this._TabPage2; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._TabPage2 = value; }
		}

		internal virtual DateTimePicker DateTimePickerOnceDate {
			get { return this._DateTimePickerOnceDate; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._DateTimePickerOnceDate = value; }
		}

		internal virtual DateTimePicker DateTimePickerOnceTime {
			get { return this._DateTimePickerOnceTime; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._DateTimePickerOnceTime = value; }
		}

		internal virtual Label Label2 {
			get { return this._Label2; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label2 = value; }
		}

		internal virtual TabPage TabPage1 {
			get { return this._TabPage1; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._TabPage1 = value; }
		}

		internal virtual TabControl TabControl1 {
			get { return this._TabControl1; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._TabControl1 = value; }
		}

		internal virtual TabPage TabPage3 {
			get { return this._TabPage3; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._TabPage3 = value; }
		}

		internal virtual DateTimePicker DateTimePickerEventDate {
			get { return this._DateTimePickerEventDate; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._DateTimePickerEventDate = value; }
		}

		internal virtual DateTimePicker DateTimePickerEventTime {
			get { return this._DateTimePickerEventTime; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._DateTimePickerEventTime = value; }
		}

		internal virtual Label Label3 {
			get { return this._Label3; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label3 = value; }
		}

		internal virtual RadioButton RadioButtonEventLogon {
			get { return this._RadioButtonEventLogon; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._RadioButtonEventLogon = value; }
		}

		internal virtual RadioButton RadioButtonEventStartup {
			get { return this._RadioButtonEventStartup; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._RadioButtonEventStartup = value; }
		}

		internal virtual TabPage TabPage4 {
			get { return this._TabPage4; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._TabPage4 = value; }
		}

		internal virtual ComboBox ComboBoxPeriodicallyInterval {
			get { return this._ComboBoxPeriodicallyInterval; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._ComboBoxPeriodicallyInterval = value; }
		}

		internal virtual NumericUpDown NumericUpDownPeriodicallyValue {
			get { return this._NumericUpDownPeriodicallyValue; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._NumericUpDownPeriodicallyValue = value; }
		}

		internal virtual Label Label1 {
			get { return this._Label1; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label1 = value; }
		}

		internal virtual TabPage TabPage5 {
			get { return this._TabPage5; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._TabPage5 = value; }
		}

		internal virtual RadioButton RadioButtonDailyEveryDay {
			get { return this._RadioButtonDailyEveryDay; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._RadioButtonDailyEveryDay = value; }
		}

		internal virtual DateTimePicker DateTimePickerDailyTime {
			get { return this._DateTimePickerDailyTime; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._DateTimePickerDailyTime = value; }
		}

		internal virtual Label Label5 {
			get { return this._Label5; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label5 = value; }
		}

		internal virtual Label LabelHeader {
			get { return this._LabelHeader; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._LabelHeader = value; }
		}

		internal virtual Timer Timer1 {
			get { return this._Timer1; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Timer1 = value; }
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

		internal virtual CheckBox CheckBox2 {
			get { return this._CheckBox2; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._CheckBox2 = value; }
		}

		internal virtual CheckBox CheckBox1 {
			get { return this._CheckBox1; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._CheckBox1 = value; }
		}

		internal virtual CheckBox CheckBox3 {
			get { return this._CheckBox3; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._CheckBox3 = value; }
		}

		internal virtual CheckBox CheckBox4 {
			get { return this._CheckBox4; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._CheckBox4 = value; }
		}

		internal virtual CheckBox CheckBox5 {
			get { return this._CheckBox5; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._CheckBox5 = value; }
		}

		internal virtual CheckBox CheckBox6 {
			get { return this._CheckBox6; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._CheckBox6 = value; }
		}

		[DebuggerStepThrough]
		private void InitializeComponent()
		{
			this.components = new Container();
			this.CheckBoxWeeklyTuesday = new CheckBox();
			this.GroupBox2 = new GroupBox();
			this.CheckBoxNoPassword = new CheckBox();
			this.ButtonShowPassword = new Button();
			this.PictureBoxShowPassword = new PictureBox();
			this.CheckBoxRunMissed = new CheckBox();
			this.CheckBoxRunIdle = new CheckBox();
			this.TextBox2 = new TextBox();
			this.Label12 = new Label();
			this.TextBox1 = new TextBox();
			this.Label11 = new Label();
			this.CheckBoxWeeklyMonday = new CheckBox();
			this.ComboBoxDailyRunEveryInterval = new ComboBox();
			this.Label9 = new Label();
			this.NumericUpDownWeeklyEveryWeeks = new NumericUpDown();
			this.Label8 = new Label();
			this.DateTimePickerWeeklyTime = new DateTimePicker();
			this.DateTimePickerWeeklyDate = new DateTimePicker();
			this.Label4 = new Label();
			this.CheckBoxWeeklyFriday = new CheckBox();
			this.NumericUpDownDailyRunEveryValue = new NumericUpDown();
			this.CheckBoxWeeklyThursday = new CheckBox();
			this.CheckBoxWeeklyWednesday = new CheckBox();
			this.DateTimePickerDailyDate = new DateTimePicker();
			this.Label7 = new Label();
			this.CheckBoxDailyRunEvery = new CheckBox();
			this.Label6 = new Label();
			this.NumericUpDownEveryDays = new NumericUpDown();
			this.RadioButtonDailyEveryDays = new RadioButton();
			this.GroupBox1 = new GroupBox();
			this.TabPage7 = new TabPage();
			this.CheckedListBoxMonthlyMonths = new CheckedListBox();
			this.Label15 = new Label();
			this.Label14 = new Label();
			this.CheckedListBoxMonthlyDays = new CheckedListBox();
			this.DateTimePickerMonthlyDate = new DateTimePicker();
			this.DateTimePickerMonthlyTime = new DateTimePicker();
			this.Label10 = new Label();
			this.PictureBox1 = new PictureBox();
			this.Button2 = new Button();
			this.Button1 = new Button();
			this.CheckBoxWeeklySaturday = new CheckBox();
			this.CheckBoxWeeklySunday = new CheckBox();
			this.TabPage6 = new TabPage();
			this.Label13 = new Label();
			this.TabPage2 = new TabPage();
			this.DateTimePickerOnceDate = new DateTimePicker();
			this.DateTimePickerOnceTime = new DateTimePicker();
			this.Label2 = new Label();
			this.TabPage1 = new TabPage();
			this.TabControl1 = new TabControl();
			this.TabPage3 = new TabPage();
			this.DateTimePickerEventDate = new DateTimePicker();
			this.DateTimePickerEventTime = new DateTimePicker();
			this.Label3 = new Label();
			this.RadioButtonEventLogon = new RadioButton();
			this.RadioButtonEventStartup = new RadioButton();
			this.TabPage4 = new TabPage();
			this.ComboBoxPeriodicallyInterval = new ComboBox();
			this.NumericUpDownPeriodicallyValue = new NumericUpDown();
			this.Label1 = new Label();
			this.TabPage5 = new TabPage();
			this.RadioButtonDailyEveryDay = new RadioButton();
			this.DateTimePickerDailyTime = new DateTimePicker();
			this.Label5 = new Label();
			this.LabelHeader = new Label();
			this.Timer1 = new Timer(this.components);
			this.Label21 = new Label();
			this.Label20 = new Label();
			this.CheckBox2 = new CheckBox();
			this.CheckBox1 = new CheckBox();
			this.CheckBox3 = new CheckBox();
			this.CheckBox4 = new CheckBox();
			this.CheckBox5 = new CheckBox();
			this.CheckBox6 = new CheckBox();
			this.SuspendLayout();
			this.CheckBoxWeeklyTuesday.Name = "CheckBoxWeeklyTuesday";
			this.CheckBoxWeeklyTuesday.Text = "Tuesday";
			this.CheckBoxWeeklyTuesday.AutoSize = true;
			this.CheckBoxWeeklyTuesday.Dock = DockStyle.Top;
			this.GroupBox2.Name = "GroupBox2";
			this.GroupBox2.Text = "Credentials";
			this.GroupBox2.Dock = DockStyle.Top;
			this.CheckBoxNoPassword.Name = "CheckBoxNoPassword";
			this.CheckBoxNoPassword.Text = "Run without a password";
			this.CheckBoxNoPassword.AutoSize = true;
			this.CheckBoxNoPassword.Dock = DockStyle.Top;
			this.ButtonShowPassword.Name = "ButtonShowPassword";
			this.ButtonShowPassword.Visible = false;
			this.ButtonShowPassword.Dock = DockStyle.Top;
			this.PictureBoxShowPassword.Name = "PictureBoxShowPassword";
			this.PictureBoxShowPassword.Visible = false;
			this.PictureBoxShowPassword.Size = new Size(35, 35);
			this.PictureBoxShowPassword.Dock = DockStyle.Top;
			this.CheckBoxRunMissed.Name = "CheckBoxRunMissed";
			this.CheckBoxRunMissed.Text = "Run a missed task as soon as possible";
			this.CheckBoxRunMissed.AutoSize = true;
			this.CheckBoxRunMissed.Dock = DockStyle.Top;
			this.CheckBoxRunIdle.Name = "CheckBoxRunIdle";
			this.CheckBoxRunIdle.Text = "Run only while the computer is idle";
			this.CheckBoxRunIdle.AutoSize = true;
			this.CheckBoxRunIdle.Dock = DockStyle.Top;
			this.TextBox2.Name = "TextBox2";
			this.TextBox2.AccessibleName = "Password";
			this.TextBox2.UseSystemPasswordChar = true;
			this.TextBox2.Dock = DockStyle.Top;
			this.Label12.Name = "Label12";
			this.Label12.Text = "User:";
			this.Label12.AutoSize = true;
			this.Label12.Dock = DockStyle.Top;
			this.TextBox1.Name = "TextBox1";
			this.TextBox1.AccessibleName = "User";
			this.TextBox1.Dock = DockStyle.Top;
			this.Label11.Name = "Label11";
			this.Label11.Text = "Password:";
			this.Label11.AutoSize = true;
			this.Label11.Dock = DockStyle.Top;
			this.CheckBoxWeeklyMonday.Name = "CheckBoxWeeklyMonday";
			this.CheckBoxWeeklyMonday.Text = "Monday";
			this.CheckBoxWeeklyMonday.AutoSize = true;
			this.CheckBoxWeeklyMonday.Dock = DockStyle.Top;
			this.ComboBoxDailyRunEveryInterval.Name = "ComboBoxDailyRunEveryInterval";
			this.ComboBoxDailyRunEveryInterval.AccessibleName = "Unit";
			this.ComboBoxDailyRunEveryInterval.DropDownStyle = ComboBoxStyle.DropDownList;
			this.ComboBoxDailyRunEveryInterval.Items.AddRange(new object[] { "minutes", "hours", "days" });
			this.ComboBoxDailyRunEveryInterval.SelectedIndex = 0;
			this.ComboBoxDailyRunEveryInterval.Dock = DockStyle.Top;
			this.Label9.Name = "Label9";
			this.Label9.Text = "Every so many weeks:";
			this.Label9.AutoSize = true;
			this.Label9.Dock = DockStyle.Top;
			this.NumericUpDownWeeklyEveryWeeks.Name = "NumericUpDownWeeklyEveryWeeks";
			this.NumericUpDownWeeklyEveryWeeks.AccessibleName = "Every so many weeks";
			this.NumericUpDownWeeklyEveryWeeks.Minimum = 1;
			this.NumericUpDownWeeklyEveryWeeks.Dock = DockStyle.Top;
			this.Label8.Name = "Label8";
			this.Label8.Text = "Time:";
			this.Label8.AutoSize = true;
			this.Label8.Dock = DockStyle.Top;
			this.DateTimePickerWeeklyTime.Name = "DateTimePickerWeeklyTime";
			this.DateTimePickerWeeklyTime.AccessibleName = "Time";
			this.DateTimePickerWeeklyTime.Dock = DockStyle.Top;
			this.DateTimePickerWeeklyDate.Name = "DateTimePickerWeeklyDate";
			this.DateTimePickerWeeklyDate.AccessibleName = "Start date";
			this.DateTimePickerWeeklyDate.Dock = DockStyle.Top;
			this.Label4.Name = "Label4";
			this.Label4.AutoSize = true;
			this.Label4.Dock = DockStyle.Top;
			this.CheckBoxWeeklyFriday.Name = "CheckBoxWeeklyFriday";
			this.CheckBoxWeeklyFriday.Text = "Friday";
			this.CheckBoxWeeklyFriday.AutoSize = true;
			this.CheckBoxWeeklyFriday.Dock = DockStyle.Top;
			this.NumericUpDownDailyRunEveryValue.Name = "NumericUpDownDailyRunEveryValue";
			this.NumericUpDownDailyRunEveryValue.AccessibleName = "Repeat interval";
			this.NumericUpDownDailyRunEveryValue.Minimum = 1;
			this.NumericUpDownDailyRunEveryValue.Dock = DockStyle.Top;
			this.CheckBoxWeeklyThursday.Name = "CheckBoxWeeklyThursday";
			this.CheckBoxWeeklyThursday.Text = "Thursday";
			this.CheckBoxWeeklyThursday.AutoSize = true;
			this.CheckBoxWeeklyThursday.Dock = DockStyle.Top;
			this.CheckBoxWeeklyWednesday.Name = "CheckBoxWeeklyWednesday";
			this.CheckBoxWeeklyWednesday.Text = "Wednesday";
			this.CheckBoxWeeklyWednesday.AutoSize = true;
			this.CheckBoxWeeklyWednesday.Dock = DockStyle.Top;
			this.DateTimePickerDailyDate.Name = "DateTimePickerDailyDate";
			this.DateTimePickerDailyDate.AccessibleName = "Start date";
			this.DateTimePickerDailyDate.Dock = DockStyle.Top;
			this.Label7.Name = "Label7";
			this.Label7.AutoSize = true;
			this.Label7.Dock = DockStyle.Top;
			this.CheckBoxDailyRunEvery.Name = "CheckBoxDailyRunEvery";
			this.CheckBoxDailyRunEvery.Text = "Repeat every";
			this.CheckBoxDailyRunEvery.AutoSize = true;
			this.CheckBoxDailyRunEvery.Dock = DockStyle.Top;
			this.Label6.Name = "Label6";
			this.Label6.Text = "Days:";
			this.Label6.AutoSize = true;
			this.Label6.Dock = DockStyle.Top;
			this.NumericUpDownEveryDays.Name = "NumericUpDownEveryDays";
			this.NumericUpDownEveryDays.AccessibleName = "Days";
			this.NumericUpDownEveryDays.Minimum = 1;
			this.NumericUpDownEveryDays.Dock = DockStyle.Top;
			this.RadioButtonDailyEveryDays.Name = "RadioButtonDailyEveryDays";
			this.RadioButtonDailyEveryDays.Text = "Every so many days";
			this.RadioButtonDailyEveryDays.AutoSize = true;
			this.RadioButtonDailyEveryDays.Dock = DockStyle.Top;
			this.GroupBox1.Name = "GroupBox1";
			this.GroupBox1.Dock = DockStyle.Top;
			this.TabPage7.Name = "TabPage7";
			this.TabPage7.Text = "Monthly";
			this.CheckedListBoxMonthlyMonths.Name = "CheckedListBoxMonthlyMonths";
			this.CheckedListBoxMonthlyMonths.Dock = DockStyle.Top;
			this.Label15.Name = "Label15";
			this.Label15.AutoSize = true;
			this.Label15.Dock = DockStyle.Top;
			this.Label14.Name = "Label14";
			this.Label14.AutoSize = true;
			this.Label14.Dock = DockStyle.Top;
			this.CheckedListBoxMonthlyDays.Name = "CheckedListBoxMonthlyDays";
			this.CheckedListBoxMonthlyDays.Dock = DockStyle.Top;
			this.DateTimePickerMonthlyDate.Name = "DateTimePickerMonthlyDate";
			this.DateTimePickerMonthlyDate.AccessibleName = "Start date";
			this.DateTimePickerMonthlyDate.Dock = DockStyle.Top;
			this.DateTimePickerMonthlyTime.Name = "DateTimePickerMonthlyTime";
			this.DateTimePickerMonthlyTime.AccessibleName = "Time";
			this.DateTimePickerMonthlyTime.Dock = DockStyle.Top;
			this.Label10.Name = "Label10";
			this.Label10.AutoSize = true;
			this.Label10.Dock = DockStyle.Top;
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
			this.CheckBoxWeeklySaturday.Name = "CheckBoxWeeklySaturday";
			this.CheckBoxWeeklySaturday.Text = "Saturday";
			this.CheckBoxWeeklySaturday.AutoSize = true;
			this.CheckBoxWeeklySaturday.Dock = DockStyle.Top;
			this.CheckBoxWeeklySunday.Name = "CheckBoxWeeklySunday";
			this.CheckBoxWeeklySunday.Text = "Sunday";
			this.CheckBoxWeeklySunday.AutoSize = true;
			this.CheckBoxWeeklySunday.Dock = DockStyle.Top;
			this.TabPage6.Name = "TabPage6";
			this.TabPage6.Text = "Weekly";
			this.Label13.Name = "Label13";
			this.Label13.AutoSize = true;
			this.Label13.Dock = DockStyle.Top;
			this.TabPage2.Name = "TabPage2";
			this.TabPage2.Text = "Once";
			this.DateTimePickerOnceDate.Name = "DateTimePickerOnceDate";
			this.DateTimePickerOnceDate.AccessibleName = "Date";
			this.DateTimePickerOnceDate.Dock = DockStyle.Top;
			this.DateTimePickerOnceTime.Name = "DateTimePickerOnceTime";
			this.DateTimePickerOnceTime.AccessibleName = "Time";
			this.DateTimePickerOnceTime.Dock = DockStyle.Top;
			this.Label2.Name = "Label2";
			this.Label2.AutoSize = true;
			this.Label2.Dock = DockStyle.Top;
			this.TabPage1.Name = "TabPage1";
			this.TabControl1.Name = "TabControl1";
			this.TabControl1.Dock = DockStyle.Fill;
			this.TabPage3.Name = "TabPage3";
			this.TabPage3.Text = "At Logon or Startup";
			this.DateTimePickerEventDate.Name = "DateTimePickerEventDate";
			this.DateTimePickerEventDate.AccessibleName = "Date";
			this.DateTimePickerEventDate.Dock = DockStyle.Top;
			this.DateTimePickerEventTime.Name = "DateTimePickerEventTime";
			this.DateTimePickerEventTime.AccessibleName = "Time";
			this.DateTimePickerEventTime.Dock = DockStyle.Top;
			this.Label3.Name = "Label3";
			this.Label3.AutoSize = true;
			this.Label3.Dock = DockStyle.Top;
			this.RadioButtonEventLogon.Name = "RadioButtonEventLogon";
			this.RadioButtonEventLogon.Text = "At logon";
			this.RadioButtonEventLogon.AutoSize = true;
			this.RadioButtonEventLogon.Checked = true;
			this.RadioButtonEventLogon.Dock = DockStyle.Top;
			this.RadioButtonEventStartup.Name = "RadioButtonEventStartup";
			this.RadioButtonEventStartup.Text = "At startup";
			this.RadioButtonEventStartup.AutoSize = true;
			this.RadioButtonEventStartup.Dock = DockStyle.Top;
			this.TabPage4.Name = "TabPage4";
			this.TabPage4.Text = "Periodically";
			this.ComboBoxPeriodicallyInterval.Name = "ComboBoxPeriodicallyInterval";
			this.ComboBoxPeriodicallyInterval.AccessibleName = "Unit";
			this.ComboBoxPeriodicallyInterval.DropDownStyle = ComboBoxStyle.DropDownList;
			this.ComboBoxPeriodicallyInterval.Items.AddRange(new object[] { "minutes", "hours", "days" });
			this.ComboBoxPeriodicallyInterval.SelectedIndex = 0;
			this.ComboBoxPeriodicallyInterval.Dock = DockStyle.Top;
			this.NumericUpDownPeriodicallyValue.Name = "NumericUpDownPeriodicallyValue";
			this.NumericUpDownPeriodicallyValue.AccessibleName = "Interval";
			this.NumericUpDownPeriodicallyValue.Minimum = 1;
			this.NumericUpDownPeriodicallyValue.Dock = DockStyle.Top;
			this.Label1.Name = "Label1";
			this.Label1.AutoSize = true;
			this.Label1.Dock = DockStyle.Top;
			this.TabPage5.Name = "TabPage5";
			this.TabPage5.Text = "Daily";
			this.RadioButtonDailyEveryDay.Name = "RadioButtonDailyEveryDay";
			this.RadioButtonDailyEveryDay.Text = "Every day";
			this.RadioButtonDailyEveryDay.AutoSize = true;
			this.RadioButtonDailyEveryDay.Checked = true;
			this.RadioButtonDailyEveryDay.Dock = DockStyle.Top;
			this.DateTimePickerDailyTime.Name = "DateTimePickerDailyTime";
			this.DateTimePickerDailyTime.AccessibleName = "Time";
			this.DateTimePickerDailyTime.Dock = DockStyle.Top;
			this.Label5.Name = "Label5";
			this.Label5.AutoSize = true;
			this.Label5.Dock = DockStyle.Top;
			this.LabelHeader.Name = "LabelHeader";
			this.LabelHeader.Text = "Schedule";
			this.LabelHeader.AutoSize = true;
			this.LabelHeader.Dock = DockStyle.Top;
			this.Label21.Name = "Label21";
			this.Label21.Text = "Next, _please select _a folder where our _application should _start archive your" +
" emails.";
			this.Label21.AutoSize = true;
			this.Label21.Dock = DockStyle.Top;
			this.Label20.Name = "Label20";
			this.Label20.Text = "Email Account Profile ";
			this.Label20.AutoSize = true;
			this.Label20.Dock = DockStyle.Top;
			this.CheckBox2.Name = "CheckBox2";
			this.CheckBox2.AutoSize = true;
			this.CheckBox2.Visible = false;
			this.CheckBox2.Dock = DockStyle.Top;
			this.CheckBox1.Name = "CheckBox1";
			this.CheckBox1.Text = "Include subfolders";
			this.CheckBox1.AutoSize = true;
			this.CheckBox1.Visible = false;
			this.CheckBox1.Dock = DockStyle.Top;
			this.CheckBox3.Name = "CheckBox3";
			this.CheckBox3.AutoSize = true;
			this.CheckBox3.Visible = false;
			this.CheckBox3.Dock = DockStyle.Top;
			this.CheckBox4.Name = "CheckBox4";
			this.CheckBox4.AutoSize = true;
			this.CheckBox4.Visible = false;
			this.CheckBox4.Dock = DockStyle.Top;
			this.CheckBox5.Name = "CheckBox5";
			this.CheckBox5.AutoSize = true;
			this.CheckBox5.Visible = false;
			this.CheckBox5.Dock = DockStyle.Top;
			this.CheckBox6.Name = "CheckBox6";
			this.CheckBox6.AutoSize = true;
			this.CheckBox6.Visible = false;
			this.CheckBox6.Dock = DockStyle.Top;
			this.TabPage7.Text = "Monthly";
			this.TabPage6.Text = "Weekly";
			this.TabPage2.Text = "Once";
			this.TabPage1.Text = "Profile Setup";
			this.TabPage3.Text = "At Logon or Startup";
			this.TabPage4.Text = "Periodically";
			this.TabPage5.Text = "Daily";
			this.Controls.Add(this.TabControl1);
			this.Controls.Add(this.CheckBox6);
			this.Controls.Add(this.CheckBox5);
			this.Controls.Add(this.CheckBox4);
			this.Controls.Add(this.CheckBox3);
			this.Controls.Add(this.CheckBox1);
			this.Controls.Add(this.CheckBox2);
			this.Controls.Add(this.Label20);
			this.Controls.Add(this.Label21);
			this.Controls.Add(this.LabelHeader);
			this.Controls.Add(this.Button1);
			this.Controls.Add(this.Button2);
			this.Controls.Add(this.PictureBox1);
			this.Controls.Add(this.CheckBoxRunIdle);
			this.Controls.Add(this.CheckBoxRunMissed);
			this.Controls.Add(this.GroupBox2);
			this.GroupBox2.Controls.Add(this.TextBox1);
			this.GroupBox2.Controls.Add(this.Label12);
			this.GroupBox2.Controls.Add(this.TextBox2);
			this.GroupBox2.Controls.Add(this.Label11);
			this.GroupBox2.Controls.Add(this.PictureBoxShowPassword);
			this.GroupBox2.Controls.Add(this.ButtonShowPassword);
			this.GroupBox2.Controls.Add(this.CheckBoxNoPassword);
			this.GroupBox1.Controls.Add(this.RadioButtonDailyEveryDay);
			this.GroupBox1.Controls.Add(this.RadioButtonDailyEveryDays);
			this.GroupBox1.Controls.Add(this.NumericUpDownEveryDays);
			this.TabPage7.Controls.Add(this.Label10);
			this.TabPage7.Controls.Add(this.DateTimePickerMonthlyTime);
			this.TabPage7.Controls.Add(this.DateTimePickerMonthlyDate);
			this.TabPage7.Controls.Add(this.CheckedListBoxMonthlyDays);
			this.TabPage7.Controls.Add(this.Label14);
			this.TabPage7.Controls.Add(this.Label15);
			this.TabPage7.Controls.Add(this.CheckedListBoxMonthlyMonths);
			this.TabPage6.Controls.Add(this.Label13);
			this.TabPage6.Controls.Add(this.CheckBoxWeeklySunday);
			this.TabPage6.Controls.Add(this.CheckBoxWeeklySaturday);
			this.TabPage6.Controls.Add(this.CheckBoxWeeklyWednesday);
			this.TabPage6.Controls.Add(this.CheckBoxWeeklyThursday);
			this.TabPage6.Controls.Add(this.CheckBoxWeeklyFriday);
			this.TabPage6.Controls.Add(this.Label4);
			this.TabPage6.Controls.Add(this.DateTimePickerWeeklyDate);
			this.TabPage6.Controls.Add(this.DateTimePickerWeeklyTime);
			this.TabPage6.Controls.Add(this.Label8);
			this.TabPage6.Controls.Add(this.NumericUpDownWeeklyEveryWeeks);
			this.TabPage6.Controls.Add(this.Label9);
			this.TabPage6.Controls.Add(this.CheckBoxWeeklyMonday);
			this.TabPage6.Controls.Add(this.CheckBoxWeeklyTuesday);
			this.TabPage2.Controls.Add(this.Label2);
			this.TabPage2.Controls.Add(this.DateTimePickerOnceTime);
			this.TabPage2.Controls.Add(this.DateTimePickerOnceDate);
			this.TabControl1.Controls.Add(this.TabPage7);
			this.TabControl1.Controls.Add(this.TabPage6);
			this.TabControl1.Controls.Add(this.TabPage2);
			this.TabControl1.Controls.Add(this.TabPage3);
			this.TabControl1.Controls.Add(this.TabPage4);
			this.TabControl1.Controls.Add(this.TabPage5);
			this.TabPage3.Controls.Add(this.RadioButtonEventStartup);
			this.TabPage3.Controls.Add(this.RadioButtonEventLogon);
			this.TabPage3.Controls.Add(this.Label3);
			this.TabPage3.Controls.Add(this.DateTimePickerEventTime);
			this.TabPage3.Controls.Add(this.DateTimePickerEventDate);
			this.TabPage4.Controls.Add(this.Label1);
			this.TabPage4.Controls.Add(this.NumericUpDownPeriodicallyValue);
			this.TabPage4.Controls.Add(this.ComboBoxPeriodicallyInterval);
			this.TabPage5.Controls.Add(this.Label5);
			this.TabPage5.Controls.Add(this.DateTimePickerDailyTime);
			this.TabPage5.Controls.Add(this.GroupBox1);
			this.TabPage5.Controls.Add(this.Label6);
			this.TabPage5.Controls.Add(this.CheckBoxDailyRunEvery);
			this.TabPage5.Controls.Add(this.Label7);
			this.TabPage5.Controls.Add(this.DateTimePickerDailyDate);
			this.TabPage5.Controls.Add(this.NumericUpDownDailyRunEveryValue);
			this.TabPage5.Controls.Add(this.ComboBoxDailyRunEveryInterval);
			this.GroupBox1.Height = 110;
			this.GroupBox2.Height = 150;
			this.CheckedListBoxMonthlyMonths.Items.AddRange(System.Globalization.CultureInfo.CurrentCulture.DateTimeFormat.MonthNames.Take(12).ToArray());
			this.CheckedListBoxMonthlyDays.Items.AddRange(Enumerable.Range(1, 31).Cast<object>().ToArray());
			this.CheckedListBoxMonthlyDays.MultiColumn = true;
			this.AcceptButton = this.Button1;
			this.CancelButton = this.Button2;
			this.ClientSize = new Size(460, 560);
			this.StartPosition = FormStartPosition.CenterParent;
			this.Text = "Schedule";
			this.ResumeLayout(false);
			this.PerformLayout();
		}
	}
}
