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
	}
}
