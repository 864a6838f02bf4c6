using System;
using System.ComponentModel;
using System.Diagnostics;
using System.Drawing;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using App.Dialogs.WindowsMail;
using Dialogs2;
using Dialogs3;
using Utilities;

namespace App.Dialogs
{
	internal partial class DatabaseSetupForm
	{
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

		internal virtual Button ButtonTabPage1Cancel {
			get { return this._ButtonTabPage1Cancel; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._ButtonTabPage1Cancel = value; }
		}

		internal virtual Button ButtonTabPage1Next {
			get { return this._ButtonTabPage1Next; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._ButtonTabPage1Next = value; }
		}

		internal virtual Label LabelFooterSeparator {
			get { return this._LabelFooterSeparator; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._LabelFooterSeparator = value; }
		}

		internal virtual Label LabelFooter {
			get { return this._LabelFooter; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._LabelFooter = value; }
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

		internal virtual Panel Panel1 {
			get { return this._Panel1; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Panel1 = value; }
		}

		internal virtual TabPage TabPage2 {
			get { return this._TabPage2; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._TabPage2 = value; }
		}

		internal virtual Label Label7 {
			get { return this._Label7; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label7 = value; }
		}

		internal virtual RadioButton RadioButton2 {
			get { return this._RadioButton2; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._RadioButton2 = value; }
		}

		internal virtual Label Label5 {
			get { return this._Label5; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label5 = value; }
		}

		internal virtual RadioButton RadioButton1 {
			get { return this._RadioButton1; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._RadioButton1 = value; }
		}

		internal virtual Button ButtonTabPage2Back {
			get { return this._ButtonTabPage2Back; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._ButtonTabPage2Back = value; }
		}

		internal virtual Button ButtonTabPage2Cancel {
			get { return this._ButtonTabPage2Cancel; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._ButtonTabPage2Cancel = value; }
		}

		internal virtual Button ButtonTabPage2Next {
			get { return this._ButtonTabPage2Next; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._ButtonTabPage2Next = value; }
		}

		internal virtual Label Label3 {
			get { return this._Label3; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label3 = value; }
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

		internal virtual TabPage TabPage5 {
			get { return this._TabPage5; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._TabPage5 = value; }
		}

		internal virtual PictureBox PictureBox1 {
			get { return this._PictureBox1; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._PictureBox1 = value; }
		}

		internal virtual PictureBox PictureBox2 {
			get { return this._PictureBox2; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._PictureBox2 = value; }
		}

		internal virtual Label Label12 {
			get { return this._Label12; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label12 = value; }
		}

		internal virtual Label Label19 {
			get { return this._Label19; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label19 = value; }
		}

		internal virtual Label Label18 {
			get { return this._Label18; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label18 = value; }
		}

		internal virtual Panel Panel2 {
			get { return this._Panel2; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Panel2 = value; }
		}

		internal virtual Label Label9 {
			get { return this._Label9; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label9 = value; }
		}

		internal virtual Label Label6 {
			get { return this._Label6; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label6 = value; }
		}

		internal virtual Panel Panel3 {
			get { return this._Panel3; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Panel3 = value; }
		}

		internal virtual PictureBox PictureBox3 {
			get { return this._PictureBox3; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._PictureBox3 = value; }
		}

		internal virtual Label Label8 {
			get { return this._Label8; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label8 = value; }
		}

		internal virtual Label Label14 {
			get { return this._Label14; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label14 = value; }
		}

		internal virtual Label Label15 {
			get { return this._Label15; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label15 = value; }
		}

		internal virtual RadioButton RadioButton3 {
			get { return this._RadioButton3; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._RadioButton3 = value; }
		}

		internal virtual Label Label16 {
			get { return this._Label16; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label16 = value; }
		}

		internal virtual RadioButton RadioButton4 {
			get { return this._RadioButton4; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._RadioButton4 = value; }
		}

		internal virtual Button ButtonTabPage3Back {
			get { return this._ButtonTabPage3Back; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._ButtonTabPage3Back = value; }
		}

		internal virtual Button ButtonTabPage3Cancel {
			get { return this._ButtonTabPage3Cancel; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._ButtonTabPage3Cancel = value; }
		}

		internal virtual Button ButtonTabPage3Next {
			get { return this._ButtonTabPage3Next; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._ButtonTabPage3Next = value; }
		}

		internal virtual Label Label17 {
			get { return this._Label17; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label17 = value; }
		}

		internal virtual Label Label20 {
			get { return this._Label20; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label20 = value; }
		}

		internal virtual Panel Panel4 {
			get { return this._Panel4; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Panel4 = value; }
		}

		internal virtual PictureBox PictureBox4 {
			get { return this._PictureBox4; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._PictureBox4 = value; }
		}

		internal virtual Label Label11 {
			get { return this._Label11; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label11 = value; }
		}

		internal virtual Label Label13 {
			get { return this._Label13; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label13 = value; }
		}

		internal virtual Button ButtonTabPage5Back {
			get { return this._ButtonTabPage5Back; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._ButtonTabPage5Back = value; }
		}

		internal virtual Button ButtonTabPage5Cancel {
			get { return this._ButtonTabPage5Cancel; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._ButtonTabPage5Cancel = value; }
		}

		internal virtual Button ButtonTabPage5Next {
			get { return this._ButtonTabPage5Next; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._ButtonTabPage5Next = value; }
		}

		internal virtual Label Label23 {
			get { return this._Label23; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label23 = value; }
		}

		internal virtual Label Label24 {
			get { return this._Label24; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label24 = value; }
		}

		internal virtual Button ButtonEnumerateDatabases {
			get { return this._ButtonEnumerateDatabases; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._ButtonEnumerateDatabases = value; }
		}

		internal virtual Label Label41 {
			get { return this._Label41; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label41 = value; }
		}

		internal virtual ComboBox ComboBoxMsSqlServer {
			get { return this._ComboBoxMsSqlServer; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._ComboBoxMsSqlServer = value; }
		}

		internal virtual Button ButtonEnumerateSqlServers {
			get { return this._ButtonEnumerateSqlServers; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._ButtonEnumerateSqlServers = value; }
		}

		internal virtual ComboBox ComboBoxMsSqlDatabase {
			get { return this._ComboBoxMsSqlDatabase; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._ComboBoxMsSqlDatabase = value; }
		}

		internal virtual RadioButton RadioButtonMsSqlWinAuth {
			get { return this._RadioButtonMsSqlWinAuth; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._RadioButtonMsSqlWinAuth = value; }
		}

		internal virtual Label Label42 {
			get { return this._Label42; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label42 = value; }
		}

		internal virtual RadioButton RadioButtonMsSqlSqlAuth {
			get { return this._RadioButtonMsSqlSqlAuth; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._RadioButtonMsSqlSqlAuth = value; }
		}

		internal virtual Label Label43 {
			get { return this._Label43; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label43 = value; }
		}

		internal virtual Label Label44 {
			get { return this._Label44; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label44 = value; }
		}

		internal virtual TextBox TextBoxMsSqlPassword {
			get { return this._TextBoxMsSqlPassword; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._TextBoxMsSqlPassword = value; }
		}

		internal virtual TextBox TextBoxMsSqlUser {
			get { return this._TextBoxMsSqlUser; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._TextBoxMsSqlUser = value; }
		}

		internal virtual LinkLabel LinkLabelInstallMsSql {
			get { return this._LinkLabelInstallMsSql; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._LinkLabelInstallMsSql = value; }
		}

		internal virtual TabPage TabPage4 {
			get { return this._TabPage4; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._TabPage4 = value; }
		}

		internal virtual Panel Panel5 {
			get { return this._Panel5; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Panel5 = value; }
		}

		internal virtual PictureBox PictureBox5 {
			get { return this._PictureBox5; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._PictureBox5 = value; }
		}

		internal virtual RadioButton RadioButton5 {
			get { return this._RadioButton5; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._RadioButton5 = value; }
		}

		internal virtual RadioButton RadioButton6 {
			get { return this._RadioButton6; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._RadioButton6 = value; }
		}

		internal virtual Button ButtonTabPage4Back {
			get { return this._ButtonTabPage4Back; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._ButtonTabPage4Back = value; }
		}

		internal virtual Button ButtonTabPage4Cancel {
			get { return this._ButtonTabPage4Cancel; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._ButtonTabPage4Cancel = value; }
		}

		internal virtual Button ButtonTabPage4Next {
			get { return this._ButtonTabPage4Next; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._ButtonTabPage4Next = value; }
		}

		internal virtual ComboBox ComboBox1 {
			get { return this._ComboBox1; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._ComboBox1 = value; }
		}

		internal virtual TabPage TabPage7 {
			get { return this._TabPage7; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._TabPage7 = value; }
		}

		internal virtual Button ButtonTabPage7Close {
			get { return this._ButtonTabPage7Close; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._ButtonTabPage7Close = value; }
		}

		internal virtual Panel Panel7 {
			get { return this._Panel7; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Panel7 = value; }
		}

		internal virtual PictureBox PictureBox7 {
			get { return this._PictureBox7; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._PictureBox7 = value; }
		}

		internal virtual Button ButtonDatabaseTest {
			get { return this._ButtonDatabaseTest; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._ButtonDatabaseTest = value; }
		}

		internal virtual Button ButtonEnumerateInstallations {
			get { return this._ButtonEnumerateInstallations; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._ButtonEnumerateInstallations = value; }
		}

		internal virtual TabPage TabPage6 {
			get { return this._TabPage6; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._TabPage6 = value; }
		}

		internal virtual Button ButtonTabPage6Back {
			get { return this._ButtonTabPage6Back; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._ButtonTabPage6Back = value; }
		}

		internal virtual Button ButtonTabPage6Cancel {
			get { return this._ButtonTabPage6Cancel; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._ButtonTabPage6Cancel = value; }
		}

		internal virtual Button ButtonTabPage6Next {
			get { return this._ButtonTabPage6Next; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._ButtonTabPage6Next = value; }
		}

		internal virtual Panel Panel6 {
			get { return this._Panel6; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Panel6 = value; }
		}

		internal virtual PictureBox PictureBox6 {
			get { return this._PictureBox6; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._PictureBox6 = value; }
		}

		internal virtual RadioButton RadioButton7 {
			get { return this._RadioButton7; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._RadioButton7 = value; }
		}

		internal virtual RadioButton RadioButton8 {
			get { return this._RadioButton8; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._RadioButton8 = value; }
		}

		internal virtual TabPage TabPage8 {
			get { return this._TabPage8; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._TabPage8 = value; }
		}

		internal virtual Button ButtonTabPage8Back {
			get { return this._ButtonTabPage8Back; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._ButtonTabPage8Back = value; }
		}

		internal virtual Button ButtonTabPage8Cancel {
			get { return this._ButtonTabPage8Cancel; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._ButtonTabPage8Cancel = value; }
		}

		internal virtual Button ButtonTabPage8Next {
			get { return this._ButtonTabPage8Next; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._ButtonTabPage8Next = value; }
		}

		internal virtual Panel Panel8 {
			get { return this._Panel8; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Panel8 = value; }
		}

		internal virtual PictureBox PictureBox8 {
			get { return this._PictureBox8; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._PictureBox8 = value; }
		}

		internal virtual TextBox TextBox1 {
			get { return this._TextBox1; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._TextBox1 = value; }
		}

		internal virtual Button Button1 {
			get { return this._Button1; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Button1 = value; }
		}

		internal virtual FolderBrowserDialog FolderBrowserDialog1 {
			get { return this._FolderBrowserDialog1; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._FolderBrowserDialog1 = value; }
		}

		internal virtual FolderBrowserDialog FolderBrowserDialog2 {
			get { return this._FolderBrowserDialog2; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._FolderBrowserDialog2 = value; }
		}

		/// <summary>
		/// The wizard starts on its first page. Where this computer holds the archive database, the
		/// shared-folder choice makes a new folder and moves the database there (setupMode 0);
		/// otherwise it joins a folder that holds one already (setupMode 1).
		/// </summary>
		private void Form11_Load(object sender, EventArgs e)
		{
			setupMode = System.IO.File.Exists(GlobalState.Checksum) ? 0 : 1;
			page5BackTarget = TabPage6;
			page6BackTarget = TabPage3;
			page8BackTarget = TabPage6;
			(setupMode == 0 ? RadioButton3 : RadioButton4).Checked = true;
			TabControl1.SelectedTab = TabPage1;
		}

		/// <summary>
		/// Welcome, then the users: one user chooses the database, several users where the shared
		/// archive is kept.
		/// </summary>
		private void ButtonTabPage1Next_Click(object sender, EventArgs e)
		{
			TabControl1.SelectedTab = TabPage2;
		}

		private void ButtonTabPage2Back_Click(object sender, EventArgs e)
		{
			TabControl1.SelectedTab = TabPage1;
		}

		private void ButtonTabPage2Next_Click(object sender, EventArgs e)
		{
			TabControl1.SelectedTab = RadioButton2.Checked ? TabPage3 : TabPage4;
		}

		private void ButtonTabPage3Back_Click(object sender, EventArgs e)
		{
			TabControl1.SelectedTab = TabPage2;
		}

		/// <summary>
		/// The location decides what the shared-folder page does: this computer's database moves
		/// to a new folder (setupMode 0), or a folder that holds one is joined (setupMode 1).
		/// </summary>
		private void ButtonTabPage3Next_Click(object sender, EventArgs e)
		{
			setupMode = RadioButton3.Checked ? 0 : 1;
			page6BackTarget = TabPage3;
			TabControl1.SelectedTab = TabPage6;
		}

		private void ButtonTabPage4Back_Click(object sender, EventArgs e)
		{
			TabControl1.SelectedTab = TabPage2;
		}

		/// <summary>
		/// SQL Server goes on to its page; SQLite makes the archive's own database the one in use.
		/// </summary>
		private void ButtonTabPage4Next_Click(object sender, EventArgs e)
		{
			if (RadioButton6.Checked)
			{
				page5BackTarget = TabPage4;
				TabControl1.SelectedTab = TabPage5;
			}
			else
			{
				iniSettings.SetValue(resourceStrings.Invoke(4928), resourceStrings.Invoke(4941), resourceStrings.Invoke(4954));
				TabControl1.SelectedTab = TabPage7;
			}
		}

		/// <summary>
		/// The folder browsers of the shared-folder pages are let go with the wizard.
		/// </summary>
		private void Form11_FormClosing(object sender, FormClosingEventArgs e)
		{
			FolderBrowserDialog1.Dispose();
			FolderBrowserDialog2.Dispose();
		}

		/// <summary>
		/// The program goes on with the database that the INI file now names.
		/// </summary>
		private void Form11_FormClosed(object sender, FormClosedEventArgs e)
		{
			LicenseValidator.InitializeGlobalState(GlobalState.Separator);
		}

		/// <summary>
		/// Keeps the SQL Server page in the INI's SQL Server section and makes SQL Server the
		/// database.
		/// </summary>
		private void ButtonTabPage5Next_Click(object sender, EventArgs e)
		{
			iniSettings.SetValue(resourceStrings.Invoke(4963), resourceStrings.Invoke(13362), ComboBoxMsSqlServer.Text);
			iniSettings.SetValue(resourceStrings.Invoke(4963), resourceStrings.Invoke(13371), RadioButtonMsSqlSqlAuth.Checked ? "2" : "1");
			iniSettings.SetValue(resourceStrings.Invoke(4963), resourceStrings.Invoke(13380), TextBoxMsSqlUser.Text);
			iniSettings.SetValue(resourceStrings.Invoke(4963), resourceStrings.Invoke(4243), LicenseValidator.EncodeValue(TextBoxMsSqlPassword.Text));
			iniSettings.SetValue(resourceStrings.Invoke(4963), resourceStrings.Invoke(13389), ComboBoxMsSqlDatabase.Text);
			LicenseValidator.SetDatabaseMode(ConnectionChannel.MsSqlServer, "1");
			TabControl1.SelectedTab = TabPage7;
		}

		[DebuggerStepThrough]
		private void InitializeComponent()
		{
			this.components = new Container();
			this.TabControl1 = new TabControl();
			this.TabPage1 = new TabPage();
			this.ButtonTabPage1Cancel = new Button();
			this.ButtonTabPage1Next = new Button();
			this.LabelFooterSeparator = new Label();
			this.LabelFooter = new Label();
			this.Label2 = new Label();
			this.Label1 = new Label();
			this.Panel1 = new Panel();
			this.TabPage2 = new TabPage();
			this.Label7 = new Label();
			this.RadioButton2 = new RadioButton();
			this.Label5 = new Label();
			this.RadioButton1 = new RadioButton();
			this.ButtonTabPage2Back = new Button();
			this.ButtonTabPage2Cancel = new Button();
			this.ButtonTabPage2Next = new Button();
			this.Label3 = new Label();
			this.Label4 = new Label();
			this.TabPage3 = new TabPage();
			this.TabPage5 = new TabPage();
			this.PictureBox1 = new PictureBox();
			this.PictureBox2 = new PictureBox();
			this.Label12 = new Label();
			this.Label19 = new Label();
			this.Label18 = new Label();
			this.Panel2 = new Panel();
			this.Label9 = new Label();
			this.Label6 = new Label();
			this.Panel3 = new Panel();
			this.PictureBox3 = new PictureBox();
			this.Label8 = new Label();
			this.Label14 = new Label();
			this.Label15 = new Label();
			this.RadioButton3 = new RadioButton();
			this.Label16 = new Label();
			this.RadioButton4 = new RadioButton();
			this.ButtonTabPage3Back = new Button();
			this.ButtonTabPage3Cancel = new Button();
			this.ButtonTabPage3Next = new Button();
			this.Label17 = new Label();
			this.Label20 = new Label();
			this.Panel4 = new Panel();
			this.PictureBox4 = new PictureBox();
			this.Label11 = new Label();
			this.Label13 = new Label();
			this.ButtonTabPage5Back = new Button();
			this.ButtonTabPage5Cancel = new Button();
			this.ButtonTabPage5Next = new Button();
			this.Label23 = new Label();
			this.Label24 = new Label();
			this.ButtonEnumerateDatabases = new Button();
			this.Label41 = new Label();
			this.ComboBoxMsSqlServer = new ComboBox();
			this.ButtonEnumerateSqlServers = new Button();
			this.ComboBoxMsSqlDatabase = new ComboBox();
			this.RadioButtonMsSqlWinAuth = new RadioButton();
			this.Label42 = new Label();
			this.RadioButtonMsSqlSqlAuth = new RadioButton();
			this.Label43 = new Label();
			this.Label44 = new Label();
			this.TextBoxMsSqlPassword = new TextBox();
			this.TextBoxMsSqlUser = new TextBox();
			this.Label10 = new Label();
			this.LinkLabelInstallMsSql = new LinkLabel();
			this.TabPage4 = new TabPage();
			this.Label22 = new Label();
			this.Panel5 = new Panel();
			this.PictureBox5 = new PictureBox();
			this.Label21 = new Label();
			this.Label25 = new Label();
			this.Label26 = new Label();
			this.RadioButton5 = new RadioButton();
			this.Label27 = new Label();
			this.RadioButton6 = new RadioButton();
			this.ButtonTabPage4Back = new Button();
			this.ButtonTabPage4Cancel = new Button();
			this.ButtonTabPage4Next = new Button();
			this.Label28 = new Label();
			this.Label29 = new Label();
			this.ComboBox1 = new ComboBox();
			this.TabPage7 = new TabPage();
			this.ButtonTabPage7Close = new Button();
			this.Label36 = new Label();
			this.Label37 = new Label();
			this.Label38 = new Label();
			this.Label39 = new Label();
			this.Panel7 = new Panel();
			this.PictureBox7 = new PictureBox();
			this.ButtonDatabaseTest = new Button();
			this.ButtonEnumerateInstallations = new Button();
			this.Label30 = new Label();
			this.Label31 = new Label();
			this.Label32 = new Label();
			this.TabPage6 = new TabPage();
			this.ButtonTabPage6Back = new Button();
			this.ButtonTabPage6Cancel = new Button();
			this.ButtonTabPage6Next = new Button();
			this.Label47 = new Label();
			this.Label48 = new Label();
			this.Label33 = new Label();
			this.Label34 = new Label();
			this.Panel6 = new Panel();
			this.PictureBox6 = new PictureBox();
			this.Label35 = new Label();
			this.Label40 = new Label();
			this.Label45 = new Label();
			this.RadioButton7 = new RadioButton();
			this.Label46 = new Label();
			this.RadioButton8 = new RadioButton();
			this.TabPage8 = new TabPage();
			this.ButtonTabPage8Back = new Button();
			this.ButtonTabPage8Cancel = new Button();
			this.ButtonTabPage8Next = new Button();
			this.Label53 = new Label();
			this.Label54 = new Label();
			this.Label49 = new Label();
			this.Label50 = new Label();
			this.Panel8 = new Panel();
			this.PictureBox8 = new PictureBox();
			this.Label51 = new Label();
			this.Label52 = new Label();
			this.Label55 = new Label();
			this.TextBox1 = new TextBox();
			this.Label56 = new Label();
			this.Button1 = new Button();
			this.FolderBrowserDialog1 = new FolderBrowserDialog();
			this.FolderBrowserDialog2 = new FolderBrowserDialog();
			this.TabControl1.SuspendLayout();
			this.SuspendLayout();
			this.TabControl1.Name = "TabControl1";
			this.TabControl1.Dock = DockStyle.Fill;
			this.TabPage1.Name = "TabPage1";
			this.TabPage1.Text = "Welcome";
			this.TabControl1.Controls.Add(this.TabPage1);
			this.ButtonTabPage1Cancel.Name = "ButtonTabPage1Cancel";
			this.ButtonTabPage1Cancel.Text = "Cancel";
			this.ButtonTabPage1Cancel.Dock = DockStyle.Bottom;
			this.ButtonTabPage1Cancel.Click += new EventHandler(this.ButtonTabPage6Cancel_Click);
			this.ButtonTabPage1Next.Name = "ButtonTabPage1Next";
			this.ButtonTabPage1Next.Text = "Next";
			this.ButtonTabPage1Next.Dock = DockStyle.Bottom;
			this.ButtonTabPage1Next.Click += new EventHandler(this.ButtonTabPage1Next_Click);
			this.LabelFooterSeparator.Name = "LabelFooterSeparator";
			this.LabelFooterSeparator.AutoSize = true;
			this.LabelFooterSeparator.Dock = DockStyle.Top;
			this.LabelFooter.Name = "LabelFooter";
			this.LabelFooter.Text = "Database set-up";
			this.LabelFooter.AutoSize = true;
			this.LabelFooter.Dock = DockStyle.Top;
			this.Label2.Name = "Label2";
			this.Label2.AutoSize = true;
			this.Label2.Dock = DockStyle.Top;
			this.Label1.Name = "Label1";
			this.Label1.AutoSize = true;
			this.Label1.Dock = DockStyle.Top;
			this.Panel1.Name = "Panel1";
			this.Panel1.Height = 40;
			this.Panel1.Dock = DockStyle.Top;
			this.TabPage2.Name = "TabPage2";
			this.TabPage2.Text = "Users";
			this.TabControl1.Controls.Add(this.TabPage2);
			this.Label7.Name = "Label7";
			this.Label7.AutoSize = true;
			this.Label7.Dock = DockStyle.Top;
			this.RadioButton2.Name = "RadioButton2";
			this.RadioButton2.Text = "Several users share one archive";
			this.RadioButton2.AutoSize = true;
			this.RadioButton2.Dock = DockStyle.Top;
			this.Label5.Name = "Label5";
			this.Label5.AutoSize = true;
			this.Label5.Dock = DockStyle.Top;
			this.RadioButton1.Name = "RadioButton1";
			this.RadioButton1.Checked = true;
			this.RadioButton1.Text = "Single user: the archive stays on this computer";
			this.RadioButton1.AutoSize = true;
			this.RadioButton1.Dock = DockStyle.Top;
			this.ButtonTabPage2Back.Name = "ButtonTabPage2Back";
			this.ButtonTabPage2Back.Text = "Back";
			this.ButtonTabPage2Back.Dock = DockStyle.Bottom;
			this.ButtonTabPage2Back.Click += new EventHandler(this.ButtonTabPage2Back_Click);
			this.ButtonTabPage2Cancel.Name = "ButtonTabPage2Cancel";
			this.ButtonTabPage2Cancel.Text = "Cancel";
			this.ButtonTabPage2Cancel.Dock = DockStyle.Bottom;
			this.ButtonTabPage2Cancel.Click += new EventHandler(this.ButtonTabPage6Cancel_Click);
			this.ButtonTabPage2Next.Name = "ButtonTabPage2Next";
			this.ButtonTabPage2Next.Text = "Next";
			this.ButtonTabPage2Next.Dock = DockStyle.Bottom;
			this.ButtonTabPage2Next.Click += new EventHandler(this.ButtonTabPage2Next_Click);
			this.Label3.Name = "Label3";
			this.Label3.AutoSize = true;
			this.Label3.Dock = DockStyle.Top;
			this.Label4.Name = "Label4";
			this.Label4.AutoSize = true;
			this.Label4.Dock = DockStyle.Top;
			this.TabPage3.Name = "TabPage3";
			this.TabPage3.Text = "Location";
			this.TabControl1.Controls.Add(this.TabPage3);
			this.TabPage5.Name = "TabPage5";
			this.TabPage5.Text = "SQL Server";
			this.TabControl1.Controls.Add(this.TabPage5);
			this.TabPage5.Enter += new EventHandler(this.TabPage5_Enter);
			this.PictureBox1.Name = "PictureBox1";
			this.PictureBox1.Size = new Size(35, 35);
			this.PictureBox1.Dock = DockStyle.Left;
			this.PictureBox2.Name = "PictureBox2";
			this.PictureBox2.Size = new Size(35, 35);
			this.PictureBox2.Dock = DockStyle.Left;
			this.Label12.Name = "Label12";
			this.Label12.AutoSize = true;
			this.Label12.Dock = DockStyle.Top;
			this.Label19.Name = "Label19";
			this.Label19.AutoSize = true;
			this.Label19.Dock = DockStyle.Top;
			this.Label18.Name = "Label18";
			this.Label18.AutoSize = true;
			this.Label18.Dock = DockStyle.Top;
			this.Panel2.Name = "Panel2";
			this.Panel2.Height = 40;
			this.Panel2.Dock = DockStyle.Top;
			this.Label9.Name = "Label9";
			this.Label9.AutoSize = true;
			this.Label9.Dock = DockStyle.Top;
			this.Label6.Name = "Label6";
			this.Label6.AutoSize = true;
			this.Label6.Dock = DockStyle.Top;
			this.Panel3.Name = "Panel3";
			this.Panel3.Height = 40;
			this.Panel3.Dock = DockStyle.Top;
			this.PictureBox3.Name = "PictureBox3";
			this.PictureBox3.Size = new Size(35, 35);
			this.PictureBox3.Dock = DockStyle.Left;
			this.Label8.Name = "Label8";
			this.Label8.AutoSize = true;
			this.Label8.Dock = DockStyle.Top;
			this.Label14.Name = "Label14";
			this.Label14.AutoSize = true;
			this.Label14.Dock = DockStyle.Top;
			this.Label15.Name = "Label15";
			this.Label15.AutoSize = true;
			this.Label15.Dock = DockStyle.Top;
			this.RadioButton3.Name = "RadioButton3";
			this.RadioButton3.Text = "This computer keeps the archive";
			this.RadioButton3.AutoSize = true;
			this.RadioButton3.Dock = DockStyle.Top;
			this.Label16.Name = "Label16";
			this.Label16.AutoSize = true;
			this.Label16.Dock = DockStyle.Top;
			this.RadioButton4.Name = "RadioButton4";
			this.RadioButton4.Text = "The archive is on another computer";
			this.RadioButton4.AutoSize = true;
			this.RadioButton4.Dock = DockStyle.Top;
			this.ButtonTabPage3Back.Name = "ButtonTabPage3Back";
			this.ButtonTabPage3Back.Text = "Back";
			this.ButtonTabPage3Back.Dock = DockStyle.Bottom;
			this.ButtonTabPage3Back.Click += new EventHandler(this.ButtonTabPage3Back_Click);
			this.ButtonTabPage3Cancel.Name = "ButtonTabPage3Cancel";
			this.ButtonTabPage3Cancel.Text = "Cancel";
			this.ButtonTabPage3Cancel.Dock = DockStyle.Bottom;
			this.ButtonTabPage3Cancel.Click += new EventHandler(this.ButtonTabPage6Cancel_Click);
			this.ButtonTabPage3Next.Name = "ButtonTabPage3Next";
			this.ButtonTabPage3Next.Text = "Next";
			this.ButtonTabPage3Next.Dock = DockStyle.Bottom;
			this.ButtonTabPage3Next.Click += new EventHandler(this.ButtonTabPage3Next_Click);
			this.Label17.Name = "Label17";
			this.Label17.AutoSize = true;
			this.Label17.Dock = DockStyle.Top;
			this.Label20.Name = "Label20";
			this.Label20.AutoSize = true;
			this.Label20.Dock = DockStyle.Top;
			this.Panel4.Name = "Panel4";
			this.Panel4.Height = 40;
			this.Panel4.Dock = DockStyle.Top;
			this.PictureBox4.Name = "PictureBox4";
			this.PictureBox4.Size = new Size(35, 35);
			this.PictureBox4.Dock = DockStyle.Left;
			this.Label11.Name = "Label11";
			this.Label11.AutoSize = true;
			this.Label11.Dock = DockStyle.Top;
			this.Label13.Name = "Label13";
			this.Label13.AutoSize = true;
			this.Label13.Dock = DockStyle.Top;
			this.ButtonTabPage5Back.Name = "ButtonTabPage5Back";
			this.ButtonTabPage5Back.Text = "Back";
			this.ButtonTabPage5Back.Dock = DockStyle.Bottom;
			this.ButtonTabPage5Back.Click += new EventHandler(this.ButtonTabPage5Back_Click);
			this.ButtonTabPage5Cancel.Name = "ButtonTabPage5Cancel";
			this.ButtonTabPage5Cancel.Text = "Cancel";
			this.ButtonTabPage5Cancel.Dock = DockStyle.Bottom;
			this.ButtonTabPage5Cancel.Click += new EventHandler(this.ButtonTabPage5Cancel_Click);
			this.ButtonTabPage5Next.Name = "ButtonTabPage5Next";
			this.ButtonTabPage5Next.Text = "Next";
			this.ButtonTabPage5Next.Dock = DockStyle.Bottom;
			this.ButtonTabPage5Next.Click += new EventHandler(this.ButtonTabPage5Next_Click);
			this.Label23.Name = "Label23";
			this.Label23.AutoSize = true;
			this.Label23.Dock = DockStyle.Top;
			this.Label24.Name = "Label24";
			this.Label24.AutoSize = true;
			this.Label24.Dock = DockStyle.Top;
			this.ButtonEnumerateDatabases.Name = "ButtonEnumerateDatabases";
			this.ButtonEnumerateDatabases.Text = "Find databases";
			this.ButtonEnumerateDatabases.Dock = DockStyle.Top;
			this.ButtonEnumerateDatabases.Click += new EventHandler(this.ButtonEnumerateDatabases_Click);
			this.Label41.Name = "Label41";
			this.Label41.Text = "Server";
			this.Label41.AutoSize = true;
			this.Label41.Dock = DockStyle.Top;
			this.ComboBoxMsSqlServer.Name = "ComboBoxMsSqlServer";
			this.ComboBoxMsSqlServer.AccessibleName = "Server";
			this.ComboBoxMsSqlServer.Dock = DockStyle.Top;
			this.ComboBoxMsSqlServer.SelectedIndexChanged += new EventHandler(this.ComboBoxMsSqlServer_SelectedIndexChanged);
			this.ComboBoxMsSqlServer.TextChanged += new EventHandler(this.ComboBoxMsSqlServer_TextChanged);
			this.ButtonEnumerateSqlServers.Name = "ButtonEnumerateSqlServers";
			this.ButtonEnumerateSqlServers.Text = "Find servers";
			this.ButtonEnumerateSqlServers.Dock = DockStyle.Top;
			this.ButtonEnumerateSqlServers.Click += new EventHandler(this.ButtonEnumerateSqlServers_Click);
			this.ComboBoxMsSqlDatabase.Name = "ComboBoxMsSqlDatabase";
			this.ComboBoxMsSqlDatabase.AccessibleName = "Database";
			this.ComboBoxMsSqlDatabase.Dock = DockStyle.Top;
			this.ComboBoxMsSqlDatabase.SelectedIndexChanged += new EventHandler(this.ComboBoxMsSqlDatabase_SelectedIndexChanged);
			this.ComboBoxMsSqlDatabase.TextChanged += new EventHandler(this.ComboBoxMsSqlDatabase_TextChanged);
			this.RadioButtonMsSqlWinAuth.Name = "RadioButtonMsSqlWinAuth";
			this.RadioButtonMsSqlWinAuth.Text = "Windows authentication";
			this.RadioButtonMsSqlWinAuth.AutoSize = true;
			this.RadioButtonMsSqlWinAuth.Dock = DockStyle.Top;
			this.RadioButtonMsSqlWinAuth.CheckedChanged += new EventHandler(this.RadioButtonMsSqlWinAuth_CheckedChanged);
			this.Label42.Name = "Label42";
			this.Label42.Text = "Sign-in";
			this.Label42.AutoSize = true;
			this.Label42.Dock = DockStyle.Top;
			this.RadioButtonMsSqlSqlAuth.Name = "RadioButtonMsSqlSqlAuth";
			this.RadioButtonMsSqlSqlAuth.Text = "SQL Server authentication";
			this.RadioButtonMsSqlSqlAuth.AutoSize = true;
			this.RadioButtonMsSqlSqlAuth.Dock = DockStyle.Top;
			this.RadioButtonMsSqlSqlAuth.CheckedChanged += new EventHandler(this.RadioButtonMsSqlSqlAuth_CheckedChanged);
			this.Label43.Name = "Label43";
			this.Label43.Text = "User";
			this.Label43.AutoSize = true;
			this.Label43.Dock = DockStyle.Top;
			this.Label44.Name = "Label44";
			this.Label44.Text = "Password";
			this.Label44.AutoSize = true;
			this.Label44.Dock = DockStyle.Top;
			this.TextBoxMsSqlPassword.Name = "TextBoxMsSqlPassword";
			this.TextBoxMsSqlPassword.AccessibleName = "Password";
			this.TextBoxMsSqlPassword.UseSystemPasswordChar = true;
			this.TextBoxMsSqlPassword.Dock = DockStyle.Top;
			this.TextBoxMsSqlPassword.TextChanged += new EventHandler(this.TextBoxMsSqlPassword_TextChanged);
			this.TextBoxMsSqlUser.Name = "TextBoxMsSqlUser";
			this.TextBoxMsSqlUser.AccessibleName = "User";
			this.TextBoxMsSqlUser.Dock = DockStyle.Top;
			this.TextBoxMsSqlUser.TextChanged += new EventHandler(this.TextBoxMsSqlUser_TextChanged);
			this.Label10.Name = "Label10";
			this.Label10.Text = "Database";
			this.Label10.AutoSize = true;
			this.Label10.Dock = DockStyle.Top;
			this.LinkLabelInstallMsSql.Name = "LinkLabelInstallMsSql";
			this.LinkLabelInstallMsSql.Text = "Install SQL Server";
			this.LinkLabelInstallMsSql.AutoSize = true;
			this.LinkLabelInstallMsSql.Dock = DockStyle.Top;
			this.TabPage4.Name = "TabPage4";
			this.TabPage4.Text = "Database";
			this.TabControl1.Controls.Add(this.TabPage4);
			this.Label22.Name = "Label22";
			this.Label22.AutoSize = true;
			this.Label22.Dock = DockStyle.Top;
			this.Panel5.Name = "Panel5";
			this.Panel5.Height = 40;
			this.Panel5.Dock = DockStyle.Top;
			this.PictureBox5.Name = "PictureBox5";
			this.PictureBox5.Size = new Size(35, 35);
			this.PictureBox5.Dock = DockStyle.Left;
			this.Label21.Name = "Label21";
			this.Label21.AutoSize = true;
			this.Label21.Dock = DockStyle.Top;
			this.Label25.Name = "Label25";
			this.Label25.AutoSize = true;
			this.Label25.Dock = DockStyle.Top;
			this.Label26.Name = "Label26";
			this.Label26.AutoSize = true;
			this.Label26.Dock = DockStyle.Top;
			this.RadioButton5.Name = "RadioButton5";
			this.RadioButton5.Checked = true;
			this.RadioButton5.Text = "SQLite";
			this.RadioButton5.AutoSize = true;
			this.RadioButton5.Dock = DockStyle.Top;
			this.Label27.Name = "Label27";
			this.Label27.AutoSize = true;
			this.Label27.Dock = DockStyle.Top;
			this.RadioButton6.Name = "RadioButton6";
			this.RadioButton6.Text = "SQL Server";
			this.RadioButton6.AutoSize = true;
			this.RadioButton6.Dock = DockStyle.Top;
			this.ButtonTabPage4Back.Name = "ButtonTabPage4Back";
			this.ButtonTabPage4Back.Text = "Back";
			this.ButtonTabPage4Back.Dock = DockStyle.Bottom;
			this.ButtonTabPage4Back.Click += new EventHandler(this.ButtonTabPage4Back_Click);
			this.ButtonTabPage4Cancel.Name = "ButtonTabPage4Cancel";
			this.ButtonTabPage4Cancel.Text = "Cancel";
			this.ButtonTabPage4Cancel.Dock = DockStyle.Bottom;
			this.ButtonTabPage4Cancel.Click += new EventHandler(this.ButtonTabPage6Cancel_Click);
			this.ButtonTabPage4Next.Name = "ButtonTabPage4Next";
			this.ButtonTabPage4Next.Text = "Next";
			this.ButtonTabPage4Next.Dock = DockStyle.Bottom;
			this.ButtonTabPage4Next.Click += new EventHandler(this.ButtonTabPage4Next_Click);
			this.Label28.Name = "Label28";
			this.Label28.AutoSize = true;
			this.Label28.Dock = DockStyle.Top;
			this.Label29.Name = "Label29";
			this.Label29.AutoSize = true;
			this.Label29.Dock = DockStyle.Top;
			this.ComboBox1.Name = "ComboBox1";
			this.ComboBox1.AccessibleName = "ComboBox1";
			this.ComboBox1.Dock = DockStyle.Top;
			this.TabPage7.Name = "TabPage7";
			this.TabPage7.Text = "Done";
			this.TabControl1.Controls.Add(this.TabPage7);
			this.TabPage7.Enter += new EventHandler(this.TabPage7_Enter);
			this.ButtonTabPage7Close.Name = "ButtonTabPage7Close";
			this.ButtonTabPage7Close.Text = "Close";
			this.ButtonTabPage7Close.Dock = DockStyle.Bottom;
			this.ButtonTabPage7Close.Click += new EventHandler(this.ButtonTabPage7Close_Click);
			this.Label36.Name = "Label36";
			this.Label36.AutoSize = true;
			this.Label36.Dock = DockStyle.Top;
			this.Label37.Name = "Label37";
			this.Label37.AutoSize = true;
			this.Label37.Dock = DockStyle.Top;
			this.Label38.Name = "Label38";
			this.Label38.AutoSize = true;
			this.Label38.Dock = DockStyle.Top;
			this.Label39.Name = "Label39";
			this.Label39.AutoSize = true;
			this.Label39.Dock = DockStyle.Top;
			this.Panel7.Name = "Panel7";
			this.Panel7.Height = 40;
			this.Panel7.Dock = DockStyle.Top;
			this.PictureBox7.Name = "PictureBox7";
			this.PictureBox7.Size = new Size(35, 35);
			this.PictureBox7.Dock = DockStyle.Left;
			this.ButtonDatabaseTest.Name = "ButtonDatabaseTest";
			this.ButtonDatabaseTest.Text = "Test";
			this.ButtonDatabaseTest.Dock = DockStyle.Top;
			this.ButtonEnumerateInstallations.Name = "ButtonEnumerateInstallations";
			this.ButtonEnumerateInstallations.Text = "Find installations";
			this.ButtonEnumerateInstallations.Dock = DockStyle.Top;
			this.Label30.Name = "Label30";
			this.Label30.AutoSize = true;
			this.Label30.Dock = DockStyle.Top;
			this.Label31.Name = "Label31";
			this.Label31.AutoSize = true;
			this.Label31.Dock = DockStyle.Top;
			this.Label32.Name = "Label32";
			this.Label32.AutoSize = true;
			this.Label32.Dock = DockStyle.Top;
			this.TabPage6.Name = "TabPage6";
			this.TabPage6.Text = "Shared folder";
			this.TabControl1.Controls.Add(this.TabPage6);
			this.ButtonTabPage6Back.Name = "ButtonTabPage6Back";
			this.ButtonTabPage6Back.Text = "Back";
			this.ButtonTabPage6Back.Dock = DockStyle.Bottom;
			this.ButtonTabPage6Back.Click += new EventHandler(this.ButtonTabPage6Back_Click);
			this.ButtonTabPage6Cancel.Name = "ButtonTabPage6Cancel";
			this.ButtonTabPage6Cancel.Text = "Cancel";
			this.ButtonTabPage6Cancel.Dock = DockStyle.Bottom;
			this.ButtonTabPage6Cancel.Click += new EventHandler(this.ButtonTabPage6Cancel_Click);
			this.ButtonTabPage6Next.Name = "ButtonTabPage6Next";
			this.ButtonTabPage6Next.Text = "Next";
			this.ButtonTabPage6Next.Dock = DockStyle.Bottom;
			this.ButtonTabPage6Next.Click += new EventHandler(this.ButtonTabPage6Next_Click);
			this.Label47.Name = "Label47";
			this.Label47.AutoSize = true;
			this.Label47.Dock = DockStyle.Top;
			this.Label48.Name = "Label48";
			this.Label48.AutoSize = true;
			this.Label48.Dock = DockStyle.Top;
			this.Label33.Name = "Label33";
			this.Label33.AutoSize = true;
			this.Label33.Dock = DockStyle.Top;
			this.Label34.Name = "Label34";
			this.Label34.AutoSize = true;
			this.Label34.Dock = DockStyle.Top;
			this.Panel6.Name = "Panel6";
			this.Panel6.Height = 40;
			this.Panel6.Dock = DockStyle.Top;
			this.PictureBox6.Name = "PictureBox6";
			this.PictureBox6.Size = new Size(35, 35);
			this.PictureBox6.Dock = DockStyle.Left;
			this.Label35.Name = "Label35";
			this.Label35.AutoSize = true;
			this.Label35.Dock = DockStyle.Top;
			this.Label40.Name = "Label40";
			this.Label40.AutoSize = true;
			this.Label40.Dock = DockStyle.Top;
			this.Label45.Name = "Label45";
			this.Label45.AutoSize = true;
			this.Label45.Dock = DockStyle.Top;
			this.RadioButton7.Name = "RadioButton7";
			this.RadioButton7.Text = "Microsoft SQL Server";
			this.RadioButton7.AutoSize = true;
			this.RadioButton7.Dock = DockStyle.Top;
			this.Label46.Name = "Label46";
			this.Label46.AutoSize = true;
			this.Label46.Dock = DockStyle.Top;
			this.RadioButton8.Name = "RadioButton8";
			this.RadioButton8.Text = "A shared folder";
			this.RadioButton8.AutoSize = true;
			this.RadioButton8.Dock = DockStyle.Top;
			this.TabPage8.Name = "TabPage8";
			this.TabPage8.Text = "New shared folder";
			this.TabControl1.Controls.Add(this.TabPage8);
			this.TabPage8.Enter += new EventHandler(this.TabPage8_Enter);
			this.ButtonTabPage8Back.Name = "ButtonTabPage8Back";
			this.ButtonTabPage8Back.Text = "Back";
			this.ButtonTabPage8Back.Dock = DockStyle.Bottom;
			this.ButtonTabPage8Back.Click += new EventHandler(this.ButtonTabPage8Back_Click);
			this.ButtonTabPage8Cancel.Name = "ButtonTabPage8Cancel";
			this.ButtonTabPage8Cancel.Text = "Cancel";
			this.ButtonTabPage8Cancel.Dock = DockStyle.Bottom;
			this.ButtonTabPage8Cancel.Click += new EventHandler(this.ButtonTabPage8Cancel_Click);
			this.ButtonTabPage8Next.Name = "ButtonTabPage8Next";
			this.ButtonTabPage8Next.Text = "Next";
			this.ButtonTabPage8Next.Dock = DockStyle.Bottom;
			this.ButtonTabPage8Next.Click += new EventHandler(this.ButtonTabPage8Next_Click);
			this.Label53.Name = "Label53";
			this.Label53.AutoSize = true;
			this.Label53.Dock = DockStyle.Top;
			this.Label54.Name = "Label54";
			this.Label54.AutoSize = true;
			this.Label54.Dock = DockStyle.Top;
			this.Label49.Name = "Label49";
			this.Label49.AutoSize = true;
			this.Label49.Dock = DockStyle.Top;
			this.Label50.Name = "Label50";
			this.Label50.AutoSize = true;
			this.Label50.Dock = DockStyle.Top;
			this.Panel8.Name = "Panel8";
			this.Panel8.Height = 40;
			this.Panel8.Dock = DockStyle.Top;
			this.PictureBox8.Name = "PictureBox8";
			this.PictureBox8.Size = new Size(35, 35);
			this.PictureBox8.Dock = DockStyle.Left;
			this.Label51.Name = "Label51";
			this.Label51.AutoSize = true;
			this.Label51.Dock = DockStyle.Top;
			this.Label52.Name = "Label52";
			this.Label52.AutoSize = true;
			this.Label52.Dock = DockStyle.Top;
			this.Label55.Name = "Label55";
			this.Label55.Text = "Folder";
			this.Label55.AutoSize = true;
			this.Label55.Dock = DockStyle.Top;
			this.TextBox1.Name = "TextBox1";
			this.TextBox1.AccessibleName = "Folder";
			this.TextBox1.Dock = DockStyle.Top;
			this.TextBox1.TextChanged += new EventHandler(this.TextBox1_TextChanged);
			this.Label56.Name = "Label56";
			this.Label56.AutoSize = true;
			this.Label56.Dock = DockStyle.Top;
			this.Button1.Name = "Button1";
			this.Button1.Text = "Browse...";
			this.Button1.Dock = DockStyle.Top;
			this.Button1.Click += new EventHandler(this.Button1_Click);
			this.TabPage8.Controls.Add(this.Button1);
			this.TabPage8.Controls.Add(this.Label56);
			this.TabPage8.Controls.Add(this.TextBox1);
			this.TabPage8.Controls.Add(this.Label55);
			this.TabPage8.Controls.Add(this.Label52);
			this.TabPage8.Controls.Add(this.Label51);
			this.Panel8.Controls.Add(this.PictureBox8);
			this.TabPage8.Controls.Add(this.Panel8);
			this.TabPage8.Controls.Add(this.Label50);
			this.TabPage8.Controls.Add(this.Label49);
			this.TabPage8.Controls.Add(this.Label54);
			this.TabPage8.Controls.Add(this.Label53);
			this.TabPage8.Controls.Add(this.ButtonTabPage8Next);
			this.TabPage8.Controls.Add(this.ButtonTabPage8Cancel);
			this.TabPage8.Controls.Add(this.ButtonTabPage8Back);
			this.TabPage6.Controls.Add(this.RadioButton8);
			this.TabPage6.Controls.Add(this.Label46);
			this.TabPage6.Controls.Add(this.RadioButton7);
			this.TabPage6.Controls.Add(this.Label45);
			this.TabPage6.Controls.Add(this.Label40);
			this.TabPage6.Controls.Add(this.Label35);
			this.Panel6.Controls.Add(this.PictureBox6);
			this.TabPage6.Controls.Add(this.Panel6);
			this.TabPage6.Controls.Add(this.Label34);
			this.TabPage6.Controls.Add(this.Label33);
			this.TabPage6.Controls.Add(this.Label48);
			this.TabPage6.Controls.Add(this.Label47);
			this.TabPage6.Controls.Add(this.ButtonTabPage6Next);
			this.TabPage6.Controls.Add(this.ButtonTabPage6Cancel);
			this.TabPage6.Controls.Add(this.ButtonTabPage6Back);
			this.TabPage7.Controls.Add(this.Label32);
			this.TabPage7.Controls.Add(this.Label31);
			this.TabPage7.Controls.Add(this.Label30);
			this.TabPage7.Controls.Add(this.ButtonEnumerateInstallations);
			this.TabPage7.Controls.Add(this.ButtonDatabaseTest);
			this.Panel7.Controls.Add(this.PictureBox7);
			this.TabPage7.Controls.Add(this.Panel7);
			this.TabPage7.Controls.Add(this.Label39);
			this.TabPage7.Controls.Add(this.Label38);
			this.TabPage7.Controls.Add(this.Label37);
			this.TabPage7.Controls.Add(this.Label36);
			this.TabPage7.Controls.Add(this.ButtonTabPage7Close);
			this.TabPage4.Controls.Add(this.ComboBox1);
			this.TabPage4.Controls.Add(this.Label29);
			this.TabPage4.Controls.Add(this.Label28);
			this.TabPage4.Controls.Add(this.ButtonTabPage4Next);
			this.TabPage4.Controls.Add(this.ButtonTabPage4Cancel);
			this.TabPage4.Controls.Add(this.ButtonTabPage4Back);
			this.TabPage4.Controls.Add(this.RadioButton6);
			this.TabPage4.Controls.Add(this.Label27);
			this.TabPage4.Controls.Add(this.RadioButton5);
			this.TabPage4.Controls.Add(this.Label26);
			this.TabPage4.Controls.Add(this.Label25);
			this.TabPage4.Controls.Add(this.Label21);
			this.Panel5.Controls.Add(this.PictureBox5);
			this.TabPage4.Controls.Add(this.Panel5);
			this.TabPage4.Controls.Add(this.Label22);
			this.TabPage5.Controls.Add(this.LinkLabelInstallMsSql);
			this.TabPage5.Controls.Add(this.ButtonEnumerateDatabases);
			this.TabPage5.Controls.Add(this.ComboBoxMsSqlDatabase);
			this.TabPage5.Controls.Add(this.Label10);
			this.TabPage5.Controls.Add(this.TextBoxMsSqlPassword);
			this.TabPage5.Controls.Add(this.Label44);
			this.TabPage5.Controls.Add(this.TextBoxMsSqlUser);
			this.TabPage5.Controls.Add(this.Label43);
			this.TabPage5.Controls.Add(this.RadioButtonMsSqlSqlAuth);
			this.TabPage5.Controls.Add(this.RadioButtonMsSqlWinAuth);
			this.TabPage5.Controls.Add(this.Label42);
			this.TabPage5.Controls.Add(this.ButtonEnumerateSqlServers);
			this.TabPage5.Controls.Add(this.ComboBoxMsSqlServer);
			this.TabPage5.Controls.Add(this.Label41);
			this.TabPage5.Controls.Add(this.Label24);
			this.TabPage5.Controls.Add(this.Label23);
			this.TabPage5.Controls.Add(this.ButtonTabPage5Next);
			this.TabPage5.Controls.Add(this.ButtonTabPage5Cancel);
			this.TabPage5.Controls.Add(this.ButtonTabPage5Back);
			this.Panel3.Controls.Add(this.PictureBox3);
			this.TabPage3.Controls.Add(this.RadioButton4);
			this.TabPage3.Controls.Add(this.Label16);
			this.TabPage3.Controls.Add(this.RadioButton3);
			this.TabPage3.Controls.Add(this.Label15);
			this.TabPage3.Controls.Add(this.Label14);
			this.TabPage3.Controls.Add(this.Label8);
			this.TabPage3.Controls.Add(this.Panel3);
			this.TabPage3.Controls.Add(this.Label6);
			this.TabPage3.Controls.Add(this.Label9);
			this.TabPage3.Controls.Add(this.Label13);
			this.TabPage3.Controls.Add(this.Label11);
			this.Panel4.Controls.Add(this.PictureBox4);
			this.TabPage3.Controls.Add(this.Panel4);
			this.TabPage3.Controls.Add(this.Label20);
			this.TabPage3.Controls.Add(this.Label17);
			this.TabPage3.Controls.Add(this.ButtonTabPage3Next);
			this.TabPage3.Controls.Add(this.ButtonTabPage3Cancel);
			this.TabPage3.Controls.Add(this.ButtonTabPage3Back);
			this.TabPage5.Controls.Add(this.Panel2);
			this.TabPage5.Controls.Add(this.Label18);
			this.TabPage5.Controls.Add(this.Label19);
			this.TabPage5.Controls.Add(this.Label12);
			this.Panel2.Controls.Add(this.PictureBox2);
			this.Panel1.Controls.Add(this.PictureBox1);
			this.TabPage2.Controls.Add(this.Label4);
			this.TabPage2.Controls.Add(this.Label3);
			this.TabPage2.Controls.Add(this.ButtonTabPage2Next);
			this.TabPage2.Controls.Add(this.ButtonTabPage2Cancel);
			this.TabPage2.Controls.Add(this.ButtonTabPage2Back);
			this.TabPage2.Controls.Add(this.RadioButton1);
			this.TabPage2.Controls.Add(this.Label5);
			this.TabPage2.Controls.Add(this.RadioButton2);
			this.TabPage2.Controls.Add(this.Label7);
			this.TabPage1.Controls.Add(this.Panel1);
			this.TabPage1.Controls.Add(this.Label1);
			this.TabPage1.Controls.Add(this.Label2);
			this.TabPage1.Controls.Add(this.LabelFooter);
			this.TabPage1.Controls.Add(this.LabelFooterSeparator);
			this.TabPage1.Controls.Add(this.ButtonTabPage1Next);
			this.TabPage1.Controls.Add(this.ButtonTabPage1Cancel);
			this.Controls.Add(this.TabControl1);
			this.ClientSize = new Size(520, 640);
			this.StartPosition = FormStartPosition.CenterParent;
			this.Text = "Database Set-up";
			this.TabControl1.ResumeLayout(false);
			this.ResumeLayout(false);
		}
	}
}
