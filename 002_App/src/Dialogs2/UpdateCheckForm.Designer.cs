using System.ComponentModel;
using System.Runtime.CompilerServices;
using System.ServiceProcess;
using System.Windows.Forms;
using Microsoft.VisualBasic.CompilerServices;

namespace Dialogs2
{
	[DesignerGenerated]
	internal partial class UpdateCheckForm : Form
	{
		private IContainer components;

		[AccessedThroughProperty("TabControl1")]
		private TabControl _TabControl1;

		[AccessedThroughProperty("TabPage1")]
		private TabPage _TabPage1;

		[AccessedThroughProperty("Label7")]
		private Label _Label7;

		[AccessedThroughProperty("Label6")]
		private Label _Label6;

		[AccessedThroughProperty("Label5")]
		private Label _Label5;

		[AccessedThroughProperty("Label4")]
		private Label _Label4;

		[AccessedThroughProperty("Label3")]
		private Label _Label3;

		[AccessedThroughProperty("Label2")]
		private Label _Label2;

		[AccessedThroughProperty("Label1")]
		private Label _Label1;

		[AccessedThroughProperty("PictureBox1")]
		private PictureBox _PictureBox1;

		[AccessedThroughProperty("TabPage2")]
		private TabPage _TabPage2;

		[AccessedThroughProperty("TabPage3")]
		private TabPage _TabPage3;

		[AccessedThroughProperty("Button3")]
		private Button _Button3;

		[AccessedThroughProperty("Button2")]
		private Button _Button2;

		[AccessedThroughProperty("TextBox2")]
		private TextBox _TextBox2;

		[AccessedThroughProperty("TabPage4")]
		private TabPage _TabPage4;

		[AccessedThroughProperty("Label11")]
		private Label _Label11;

		[AccessedThroughProperty("LinkLabel3")]
		private LinkLabel _LinkLabel3;

		[AccessedThroughProperty("LinkLabel2")]
		private LinkLabel _LinkLabel2;

		[AccessedThroughProperty("LinkLabel1")]
		private LinkLabel _LinkLabel1;

		[AccessedThroughProperty("Label10")]
		private Label _Label10;

		[AccessedThroughProperty("Label9")]
		private Label _Label9;

		[AccessedThroughProperty("Label12")]
		private Label _Label12;

		[AccessedThroughProperty("TabPage5")]
		private TabPage _TabPage5;

		[AccessedThroughProperty("CheckBox1")]
		private CheckBox _CheckBox1;

		[AccessedThroughProperty("Panel2")]
		private Panel _Panel2;

		[AccessedThroughProperty("Panel1")]
		private Panel _Panel1;

		[AccessedThroughProperty("Button1")]
		private Button _Button1;

		[AccessedThroughProperty("ProgressBar1")]
		private ProgressBar _ProgressBar1;

		[AccessedThroughProperty("LabelUpdateInfo")]
		private Label _LabelUpdateInfo;

		[AccessedThroughProperty("LabelUpdateInfoHeader")]
		private Label _LabelUpdateInfoHeader;

		[AccessedThroughProperty("PictureBoxUpdateInfo")]
		private PictureBox _PictureBoxUpdateInfo;

		[AccessedThroughProperty("PictureBoxUpdateLeft")]
		private PictureBox _PictureBoxUpdateLeft;

		[AccessedThroughProperty("Label18")]
		private Label _Label18;

		[AccessedThroughProperty("Label17")]
		private Label _Label17;

		[AccessedThroughProperty("Label15")]
		private Label _Label15;

		[AccessedThroughProperty("Label14")]
		private Label _Label14;

		[AccessedThroughProperty("SaveFileDialog1")]
		private SaveFileDialog _SaveFileDialog1;

		[AccessedThroughProperty("ToolTip1")]
		private ToolTip _ToolTip1;

		[AccessedThroughProperty("TextBox1")]
		private TextBox _TextBox1;

		[AccessedThroughProperty("BackgroundWorkerLicenseCheck")]
		private BackgroundWorker _BackgroundWorkerLicenseCheck;

		[AccessedThroughProperty("BackgroundWorkerUpdateCheck")]
		private BackgroundWorker _BackgroundWorkerUpdateCheck;

		[AccessedThroughProperty("LabelHeader")]
		private Label _LabelHeader;

		[AccessedThroughProperty("PictureBox4")]
		private PictureBox _PictureBox4;

		[AccessedThroughProperty("Button4")]
		private Button _Button4;

		[AccessedThroughProperty("Label21")]
		private Label _Label21;

		[AccessedThroughProperty("Label8")]
		private Label _Label8;

		[AccessedThroughProperty("Label19")]
		private Label _Label19;

		[AccessedThroughProperty("BackgroundWorkerDownloadUpdate")]
		private BackgroundWorker _BackgroundWorkerDownloadUpdate;

		[AccessedThroughProperty("Button5")]
		private Button _Button5;

		[AccessedThroughProperty("LinkLabelSelectUpdates")]
		private LinkLabel _LinkLabelSelectUpdates;

		[AccessedThroughProperty("ServiceController1")]
		private ServiceController _ServiceController1;

		[AccessedThroughProperty("LinkLabel4")]
		private LinkLabel _LinkLabel4;

		[AccessedThroughProperty("Label13")]
		private Label _Label13;

		[AccessedThroughProperty("Label16")]
		private Label _Label16;

		[AccessedThroughProperty("TextBox3")]
		private TextBox _TextBox3;

		[AccessedThroughProperty("Label20")]
		private Label _Label20;

		[AccessedThroughProperty("Label22")]
		private Label _Label22;

		[AccessedThroughProperty("Label23")]
		private Label _Label23;

		[AccessedThroughProperty("LinkLabel5")]
		private LinkLabel _LinkLabel5;

		[AccessedThroughProperty("LabelSubscriptionExpiryDate")]
		private Label _LabelSubscriptionExpiryDate;

		[AccessedThroughProperty("Label27")]
		private Label _Label27;

		[AccessedThroughProperty("LabelSubscriptionStatus")]
		private Label lblSubStatus;

		[AccessedThroughProperty("Label25")]
		private Label lblSubscriptionVariantHolder;

		[AccessedThroughProperty("Label24")]
		private Label lblSubscriptionVariant;

		[AccessedThroughProperty("LinkLabel6")]
		private LinkLabel _LinkLabel6;

		internal virtual Label Label27
		{
			get
			{
				return this._Label27;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label27 = value;
			}
		}

		internal virtual Label LabelSubscriptionStatus
		{
			get
			{
				return this.lblSubStatus;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this.lblSubStatus = value;
			}
		}

		internal virtual Label Label25
		{
			get
			{
				return this.lblSubscriptionVariantHolder;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this.lblSubscriptionVariantHolder = value;
			}
		}

		internal virtual Label Label24
		{
			get
			{
				return this.lblSubscriptionVariant;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this.lblSubscriptionVariant = value;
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

		internal virtual Label Label5 {
			get { return this._Label5; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label5 = value; }
		}

		internal virtual Label Label4 {
			get { return this._Label4; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label4 = value; }
		}

		internal virtual Label Label3 {
			get { return this._Label3; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label3 = value; }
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

		internal virtual PictureBox PictureBox1 {
			get { return this._PictureBox1; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._PictureBox1 = value; }
		}

		internal virtual TabPage TabPage2 {
			get { return this._TabPage2; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._TabPage2 = value; }
		}

		internal virtual TabPage TabPage3 {
			get { return this._TabPage3; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._TabPage3 = value; }
		}

		internal virtual Button Button3 {
			get { return this._Button3; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Button3 = value; }
		}

		internal virtual Button Button2 {
			get { return this._Button2; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Button2 = value; }
		}

		internal virtual TextBox TextBox2 {
			get { return this._TextBox2; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._TextBox2 = value; }
		}

		internal virtual TabPage TabPage4 {
			get { return this._TabPage4; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._TabPage4 = value; }
		}

		internal virtual Label Label11 {
			get { return this._Label11; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label11 = value; }
		}

		internal virtual LinkLabel LinkLabel3 {
			get { return this._LinkLabel3; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._LinkLabel3 = value; }
		}

		internal virtual LinkLabel LinkLabel2 {
			get { return this._LinkLabel2; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._LinkLabel2 = value; }
		}

		internal virtual LinkLabel LinkLabel1 {
			get { return this._LinkLabel1; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._LinkLabel1 = value; }
		}

		internal virtual Label Label10 {
			get { return this._Label10; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label10 = value; }
		}

		internal virtual Label Label9 {
			get { return this._Label9; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label9 = value; }
		}

		internal virtual Label Label12 {
			get { return this._Label12; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label12 = value; }
		}

		internal virtual TabPage TabPage5 {
			get { return this._TabPage5; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._TabPage5 = value; }
		}

		internal virtual CheckBox CheckBox1 {
			get { return this._CheckBox1; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._CheckBox1 = value; }
		}

		internal virtual Panel Panel2 {
			get { return this._Panel2; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Panel2 = value; }
		}

		internal virtual Panel Panel1 {
			get { return this._Panel1; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Panel1 = value; }
		}

		internal virtual Button Button1 {
			get { return this._Button1; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Button1 = value; }
		}

		internal virtual ProgressBar ProgressBar1 {
			get { return this._ProgressBar1; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._ProgressBar1 = value; }
		}

		internal virtual Label LabelUpdateInfo {
			get { return this._LabelUpdateInfo; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._LabelUpdateInfo = value; }
		}

		internal virtual Label LabelUpdateInfoHeader {
			get { return this._LabelUpdateInfoHeader; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._LabelUpdateInfoHeader = value; }
		}

		internal virtual PictureBox PictureBoxUpdateInfo {
			get { return this._PictureBoxUpdateInfo; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._PictureBoxUpdateInfo = value; }
		}

		internal virtual PictureBox PictureBoxUpdateLeft {
			get { return this._PictureBoxUpdateLeft; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._PictureBoxUpdateLeft = value; }
		}

		internal virtual Label Label18 {
			get { return this._Label18; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label18 = value; }
		}

		internal virtual Label Label17 {
			get { return this._Label17; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label17 = value; }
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

		internal virtual SaveFileDialog SaveFileDialog1 {
			get { return this._SaveFileDialog1; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._SaveFileDialog1 = value; }
		}

		internal virtual ToolTip ToolTip1 {
			get { return this._ToolTip1; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._ToolTip1 = value; }
		}

		internal virtual TextBox TextBox1 {
			get { return this._TextBox1; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._TextBox1 = value; }
		}

		internal virtual BackgroundWorker BackgroundWorkerLicenseCheck {
			get { return this._BackgroundWorkerLicenseCheck; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._BackgroundWorkerLicenseCheck = value; }
		}

		internal virtual BackgroundWorker BackgroundWorkerUpdateCheck {
			get { return this._BackgroundWorkerUpdateCheck; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._BackgroundWorkerUpdateCheck = value; }
		}

		internal virtual Label LabelHeader {
			get { return this._LabelHeader; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._LabelHeader = value; }
		}

		internal virtual PictureBox PictureBox4 {
			get { return this._PictureBox4; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._PictureBox4 = value; }
		}

		internal virtual Button Button4 {
			get { return this._Button4; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Button4 = value; }
		}

		internal virtual Label Label21 {
			get { return this._Label21; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label21 = value; }
		}

		internal virtual Label Label8 {
			get { return this._Label8; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label8 = value; }
		}

		internal virtual Label Label19 {
			get { return this._Label19; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label19 = value; }
		}

		internal virtual BackgroundWorker BackgroundWorkerDownloadUpdate {
			get { return this._BackgroundWorkerDownloadUpdate; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._BackgroundWorkerDownloadUpdate = value; }
		}

		internal virtual Button Button5 {
			get { return this._Button5; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Button5 = value; }
		}

		internal virtual LinkLabel LinkLabelSelectUpdates {
			get { return this._LinkLabelSelectUpdates; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._LinkLabelSelectUpdates = value; }
		}

		internal virtual System.ServiceProcess.ServiceController ServiceController1 {
			get { return this._ServiceController1; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._ServiceController1 = value; }
		}

		internal virtual LinkLabel LinkLabel4 {
			get { return this._LinkLabel4; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._LinkLabel4 = value; }
		}

		internal virtual Label Label13 {
			get { return this._Label13; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label13 = value; }
		}

		internal virtual Label Label16 {
			get { return this._Label16; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label16 = value; }
		}

		internal virtual TextBox TextBox3 {
			get { return this._TextBox3; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._TextBox3 = value; }
		}

		internal virtual Label Label20 {
			get { return this._Label20; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label20 = value; }
		}

		internal virtual Label Label22 {
			get { return this._Label22; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label22 = value; }
		}

		internal virtual Label Label23 {
			get { return this._Label23; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label23 = value; }
		}

		internal virtual LinkLabel LinkLabel5 {
			get { return this._LinkLabel5; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._LinkLabel5 = value; }
		}

		internal virtual Label LabelSubscriptionExpiryDate {
			get { return this._LabelSubscriptionExpiryDate; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._LabelSubscriptionExpiryDate = value; }
		}

		internal virtual LinkLabel LinkLabel6 {
			get { return this._LinkLabel6; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._LinkLabel6 = value; }
		}

		[System.Diagnostics.DebuggerStepThrough]
		private void InitializeComponent()
		{
			this.components = new System.ComponentModel.Container();
			this.TabControl1 = new TabControl();
			this.TabPage1 = new TabPage();
			this.Label7 = new Label();
			this.Label6 = new Label();
			this.Label5 = new Label();
			this.Label4 = new Label();
			this.Label3 = new Label();
			this.Label2 = new Label();
			this.Label1 = new Label();
			this.PictureBox1 = new PictureBox();
			this.TabPage2 = new TabPage();
			this.TabPage3 = new TabPage();
			this.Button3 = new Button();
			this.Button2 = new Button();
			this.TextBox2 = new TextBox();
			this.TabPage4 = new TabPage();
			this.Label11 = new Label();
			this.LinkLabel3 = new LinkLabel();
			this.LinkLabel2 = new LinkLabel();
			this.LinkLabel1 = new LinkLabel();
			this.Label10 = new Label();
			this.Label9 = new Label();
			this.Label12 = new Label();
			this.TabPage5 = new TabPage();
			this.CheckBox1 = new CheckBox();
			this.Panel2 = new Panel();
			this.Panel1 = new Panel();
			this.Button1 = new Button();
			this.ProgressBar1 = new ProgressBar();
			this.LabelUpdateInfo = new Label();
			this.LabelUpdateInfoHeader = new Label();
			this.PictureBoxUpdateInfo = new PictureBox();
			this.PictureBoxUpdateLeft = new PictureBox();
			this.Label18 = new Label();
			this.Label17 = new Label();
			this.Label15 = new Label();
			this.Label14 = new Label();
			this.SaveFileDialog1 = new SaveFileDialog();
			this.ToolTip1 = new ToolTip(this.components);
			this.TextBox1 = new TextBox();
			this.BackgroundWorkerLicenseCheck = new BackgroundWorker();
			this.BackgroundWorkerUpdateCheck = new BackgroundWorker();
			this.LabelHeader = new Label();
			this.PictureBox4 = new PictureBox();
			this.Button4 = new Button();
			this.Label21 = new Label();
			this.Label8 = new Label();
			this.Label19 = new Label();
			this.BackgroundWorkerDownloadUpdate = new BackgroundWorker();
			this.Button5 = new Button();
			this.LinkLabelSelectUpdates = new LinkLabel();
			this.ServiceController1 = new System.ServiceProcess.ServiceController();
			this.LinkLabel4 = new LinkLabel();
			this.Label13 = new Label();
			this.Label16 = new Label();
			this.TextBox3 = new TextBox();
			this.Label20 = new Label();
			this.Label22 = new Label();
			this.Label23 = new Label();
			this.LinkLabel5 = new LinkLabel();
			this.LabelSubscriptionExpiryDate = new Label();
			this.Label27 = new Label();
			this.LabelSubscriptionStatus = new Label();
			this.Label25 = new Label();
			this.Label24 = new Label();
			this.LinkLabel6 = new LinkLabel();
			this.SuspendLayout();
			this.TabControl1.Name = "TabControl1";
			this.TabControl1.Dock = DockStyle.Fill;
			this.TabPage1.Name = "TabPage1";
			this.TabPage1.Text = "About";
			this.Label7.Name = "Label7";
			this.Label7.AutoSize = true;
			this.Label7.Dock = DockStyle.Top;
			this.Label6.Name = "Label6";
			this.Label6.AutoSize = true;
			this.Label6.Dock = DockStyle.Top;
			this.Label5.Name = "Label5";
			this.Label5.AutoSize = true;
			this.Label5.Dock = DockStyle.Top;
			this.Label4.Name = "Label4";
			this.Label4.AutoSize = true;
			this.Label4.Dock = DockStyle.Top;
			this.Label3.Name = "Label3";
			this.Label3.AutoSize = true;
			this.Label3.Dock = DockStyle.Top;
			this.Label2.Name = "Label2";
			this.Label2.AutoSize = true;
			this.Label2.Dock = DockStyle.Top;
			this.Label1.Name = "Label1";
			this.Label1.AutoSize = true;
			this.Label1.Dock = DockStyle.Top;
			this.PictureBox1.Name = "PictureBox1";
			this.PictureBox1.Size = new System.Drawing.Size(35, 35);
			this.PictureBox1.Dock = DockStyle.Top;
			this.TabPage2.Name = "TabPage2";
			this.TabPage3.Name = "TabPage3";
			this.TabPage3.Text = "Licence";
			this.Button3.Name = "Button3";
			this.Button3.Dock = DockStyle.Top;
			this.Button2.Name = "Button2";
			this.Button2.Text = "Cancel";
			this.Button2.DialogResult = DialogResult.Cancel;
			this.Button2.Dock = DockStyle.Bottom;
			this.TextBox2.Name = "TextBox2";
			this.TextBox2.Dock = DockStyle.Top;
			this.TabPage4.Name = "TabPage4";
			this.TabPage4.Text = "Contact";
			this.Label11.Name = "Label11";
			this.Label11.AutoSize = true;
			this.Label11.Dock = DockStyle.Top;
			this.LinkLabel3.Name = "LinkLabel3";
			this.LinkLabel3.AutoSize = true;
			this.LinkLabel3.Dock = DockStyle.Top;
			this.LinkLabel2.Name = "LinkLabel2";
			this.LinkLabel2.AutoSize = true;
			this.LinkLabel2.Dock = DockStyle.Top;
			this.LinkLabel1.Name = "LinkLabel1";
			this.LinkLabel1.AutoSize = true;
			this.LinkLabel1.Dock = DockStyle.Top;
			this.Label10.Name = "Label10";
			this.Label10.AutoSize = true;
			this.Label10.Dock = DockStyle.Top;
			this.Label9.Name = "Label9";
			this.Label9.AutoSize = true;
			this.Label9.Dock = DockStyle.Top;
			this.Label12.Name = "Label12";
			this.Label12.AutoSize = true;
			this.Label12.Dock = DockStyle.Top;
			this.TabPage5.Name = "TabPage5";
			this.TabPage5.Text = "Updates";
			this.CheckBox1.Name = "CheckBox1";
			this.CheckBox1.Text = "Include subfolders";
			this.CheckBox1.AutoSize = true;
			this.CheckBox1.Dock = DockStyle.Top;
			this.Panel2.Name = "Panel2";
			this.Panel2.Dock = DockStyle.Top;
			this.Panel2.Height = 0;
			this.Panel1.Name = "Panel1";
			this.Panel1.Dock = DockStyle.Top;
			this.Panel1.Height = 0;
			this.Button1.Name = "Button1";
			this.Button1.Text = "OK";
			this.Button1.DialogResult = DialogResult.OK;
			this.Button1.Dock = DockStyle.Bottom;
			this.ProgressBar1.Name = "ProgressBar1";
			this.ProgressBar1.Dock = DockStyle.Top;
			this.LabelUpdateInfo.Name = "LabelUpdateInfo";
			this.LabelUpdateInfo.AutoSize = true;
			this.LabelUpdateInfo.Dock = DockStyle.Top;
			this.LabelUpdateInfoHeader.Name = "LabelUpdateInfoHeader";
			this.LabelUpdateInfoHeader.AutoSize = true;
			this.LabelUpdateInfoHeader.Dock = DockStyle.Top;
			this.PictureBoxUpdateInfo.Name = "PictureBoxUpdateInfo";
			this.PictureBoxUpdateInfo.Size = new System.Drawing.Size(35, 35);
			this.PictureBoxUpdateInfo.Dock = DockStyle.Top;
			this.PictureBoxUpdateLeft.Name = "PictureBoxUpdateLeft";
			this.PictureBoxUpdateLeft.Size = new System.Drawing.Size(35, 35);
			this.PictureBoxUpdateLeft.Dock = DockStyle.Top;
			this.Label18.Name = "Label18";
			this.Label18.AutoSize = true;
			this.Label18.Dock = DockStyle.Top;
			this.Label17.Name = "Label17";
			this.Label17.AutoSize = true;
			this.Label17.Dock = DockStyle.Top;
			this.Label15.Name = "Label15";
			this.Label15.AutoSize = true;
			this.Label15.Dock = DockStyle.Top;
			this.Label14.Name = "Label14";
			this.Label14.AutoSize = true;
			this.Label14.Dock = DockStyle.Top;
			this.TextBox1.Name = "TextBox1";
			this.TextBox1.Dock = DockStyle.Top;
			this.LabelHeader.Name = "LabelHeader";
			this.LabelHeader.Text = "Create New Profile";
			this.LabelHeader.AutoSize = true;
			this.LabelHeader.Dock = DockStyle.Top;
			this.PictureBox4.Name = "PictureBox4";
			this.PictureBox4.Size = new System.Drawing.Size(35, 35);
			this.PictureBox4.Dock = DockStyle.Top;
			this.Button4.Name = "Button4";
			this.Button4.Dock = DockStyle.Top;
			this.Label21.Name = "Label21";
			this.Label21.Text = "Next, _please select _a folder where our _application should _start archive your" +
" emails.";
			this.Label21.AutoSize = true;
			this.Label21.Dock = DockStyle.Top;
			this.Label8.Name = "Label8";
			this.Label8.AutoSize = true;
			this.Label8.Dock = DockStyle.Top;
			this.Label19.Name = "Label19";
			this.Label19.AutoSize = true;
			this.Label19.Dock = DockStyle.Top;
			this.Button5.Name = "Button5";
			this.Button5.Dock = DockStyle.Top;
			this.LinkLabelSelectUpdates.Name = "LinkLabelSelectUpdates";
			this.LinkLabelSelectUpdates.AutoSize = true;
			this.LinkLabelSelectUpdates.Dock = DockStyle.Top;
			this.LinkLabel4.Name = "LinkLabel4";
			this.LinkLabel4.AutoSize = true;
			this.LinkLabel4.Dock = DockStyle.Top;
			this.Label13.Name = "Label13";
			this.Label13.AutoSize = true;
			this.Label13.Dock = DockStyle.Top;
			this.Label16.Name = "Label16";
			this.Label16.AutoSize = true;
			this.Label16.Dock = DockStyle.Top;
			this.TextBox3.Name = "TextBox3";
			this.TextBox3.Dock = DockStyle.Top;
			this.Label20.Name = "Label20";
			this.Label20.Text = "Email Account Profile ";
			this.Label20.AutoSize = true;
			this.Label20.Dock = DockStyle.Top;
			this.Label22.Name = "Label22";
			this.Label22.AutoSize = true;
			this.Label22.Dock = DockStyle.Top;
			this.Label23.Name = "Label23";
			this.Label23.Text = "Authenticate with the new profile";
			this.Label23.AutoSize = true;
			this.Label23.Dock = DockStyle.Top;
			this.LinkLabel5.Name = "LinkLabel5";
			this.LinkLabel5.AutoSize = true;
			this.LinkLabel5.Dock = DockStyle.Top;
			this.LabelSubscriptionExpiryDate.Name = "LabelSubscriptionExpiryDate";
			this.LabelSubscriptionExpiryDate.AutoSize = true;
			this.LabelSubscriptionExpiryDate.Dock = DockStyle.Top;
			this.Label27.Name = "Label27";
			this.Label27.AutoSize = true;
			this.Label27.Dock = DockStyle.Top;
			this.LabelSubscriptionStatus.Name = "LabelSubscriptionStatus";
			this.LabelSubscriptionStatus.AutoSize = true;
			this.LabelSubscriptionStatus.Dock = DockStyle.Top;
			this.Label25.Name = "Label25";
			this.Label25.Text = "Note: If you are using a provider or feature that requires multiple folders, set " +
"options that allow you to choose which folders to use.";
			this.Label25.AutoSize = true;
			this.Label25.Dock = DockStyle.Top;
			this.Label24.Name = "Label24";
			this.Label24.AutoSize = true;
			this.Label24.Dock = DockStyle.Top;
			this.LinkLabel6.Name = "LinkLabel6";
			this.LinkLabel6.AutoSize = true;
			this.LinkLabel6.Dock = DockStyle.Top;
			this.TabPage1.Text = "About";
			this.TabPage2.Text = "Profile Setup";
			this.TabPage3.Text = "Licence";
			this.TabPage4.Text = "Contact";
			this.TabPage5.Text = "Updates";
			this.Controls.Add(this.TabControl1);
			this.Controls.Add(this.Button1);
			this.Controls.Add(this.Button2);
			this.Controls.Add(this.PictureBox1);
			this.TabControl1.Controls.Add(this.TabPage1);
			this.TabControl1.Controls.Add(this.TabPage3);
			this.TabControl1.Controls.Add(this.TabPage4);
			this.TabControl1.Controls.Add(this.TabPage5);
			this.TabPage1.Controls.Add(this.Label1);
			this.TabPage1.Controls.Add(this.Label2);
			this.TabPage1.Controls.Add(this.Label3);
			this.TabPage1.Controls.Add(this.Label4);
			this.TabPage1.Controls.Add(this.Label5);
			this.TabPage1.Controls.Add(this.Label6);
			this.TabPage1.Controls.Add(this.Label7);
			this.TabPage3.Controls.Add(this.TextBox2);
			this.TabPage3.Controls.Add(this.Button3);
			this.TabPage4.Controls.Add(this.Label12);
			this.TabPage4.Controls.Add(this.Label9);
			this.TabPage4.Controls.Add(this.Label10);
			this.TabPage4.Controls.Add(this.LinkLabel1);
			this.TabPage4.Controls.Add(this.LinkLabel2);
			this.TabPage4.Controls.Add(this.LinkLabel3);
			this.TabPage4.Controls.Add(this.Label11);
			this.TabPage5.Controls.Add(this.LinkLabel6);
			this.TabPage5.Controls.Add(this.Label24);
			this.TabPage5.Controls.Add(this.Label25);
			this.TabPage5.Controls.Add(this.LinkLabel5);
			this.TabPage5.Controls.Add(this.Label23);
			this.TabPage5.Controls.Add(this.Label22);
			this.TabPage5.Controls.Add(this.TextBox3);
			this.TabPage5.Controls.Add(this.Label16);
			this.TabPage5.Controls.Add(this.Label13);
			this.TabPage5.Controls.Add(this.LinkLabel4);
			this.TabPage5.Controls.Add(this.LinkLabelSelectUpdates);
			this.TabPage5.Controls.Add(this.Button5);
			this.TabPage5.Controls.Add(this.Label19);
			this.TabPage5.Controls.Add(this.Label8);
			this.TabPage5.Controls.Add(this.Button4);
			this.TabPage5.Controls.Add(this.PictureBox4);
			this.TabPage5.Controls.Add(this.TextBox1);
			this.TabPage5.Controls.Add(this.Label14);
			this.TabPage5.Controls.Add(this.Label15);
			this.TabPage5.Controls.Add(this.Label17);
			this.TabPage5.Controls.Add(this.PictureBoxUpdateLeft);
			this.TabPage5.Controls.Add(this.PictureBoxUpdateInfo);
			this.TabPage5.Controls.Add(this.LabelUpdateInfoHeader);
			this.TabPage5.Controls.Add(this.LabelUpdateInfo);
			this.TabPage5.Controls.Add(this.ProgressBar1);
			this.TabPage5.Controls.Add(this.Panel1);
			this.TabPage5.Controls.Add(this.Panel2);
			this.TabPage5.Controls.Add(this.CheckBox1);
			this.TabPage5.Controls.Add(this.LabelSubscriptionExpiryDate);
			this.TabPage5.Controls.Add(this.LabelSubscriptionStatus);
			this.ClientSize = new System.Drawing.Size(480, 420);
			this.StartPosition = FormStartPosition.CenterParent;
			this.Text = "About";
			this.ResumeLayout(false);
			this.PerformLayout();
		}
	}
}
