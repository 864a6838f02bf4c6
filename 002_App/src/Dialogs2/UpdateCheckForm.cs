using System.Collections.Generic;
using System.Windows.Forms;
using Dialogs3;
using Mail;
using norroRo.Class;

namespace Dialogs2
{
	internal partial class UpdateCheckForm : Form
	{
		private IniFile INIClass;

		private string _sBuyName;

		private string _sBuyCode;

		internal bool LicenseValid;

		internal bool UpdateAvailable;

		private string _updateInfo;

		internal List<MailEnvelope> UpdateItems;

		internal long DownloadSize;

		internal List<string> LogMessages;

		private bool _YES;

		private string _currentVersion;

		internal bool DownloadFinished;

		internal bool CheckingUpdates;

		public UpdateCheckForm()
		{
			this.Load += this.UpdateCheckForm_Load;
			this.FormClosed += this.UpdateCheckForm_FormClosed;
			this.INIClass = new IniFile(GlobalState.Separator);
			// Both lists are created here, before the form loads, so code reading UpdateItems or
			// LogMessages never meets null on this instance.
			this.UpdateItems = new List<MailEnvelope>();
			this.LogMessages = new List<string>();
			this.InitializeComponent();
		}

		/// <summary>
		/// Shows the version and the licence status, then asks the update server, in the
		/// background, for the current version.
		/// </summary>
		private void UpdateCheckForm_Load(object sender, System.EventArgs e)
		{
			_currentVersion = typeof(UpdateCheckForm).Assembly.GetName().Version.ToString();
			Label1.Text = Application.ProductName;
			Label2.Text = "Version " + _currentVersion;
			bool verified;
			LicenseValid = Utilities.LicenseValidator.Validate(TextGetter.AssemblyFullName.Invoke(AssemblyGetter.ExecutingAssembly.Invoke()), true, out verified) && verified;
			LabelSubscriptionStatus.Text = LicenseValid ? "Licensed" : "Unlicensed";
			LabelSubscriptionExpiryDate.Text = LicenseValid ? string.Empty : "No licence";
			CheckingUpdates = true;
			LabelUpdateInfo.Text = "Checking for updates...";
			System.Threading.Tasks.Task.Run(() => Utilities.LicenseValidator.GetCurrentVersion()).ContinueWith(check => BeginInvoke((System.Action<string>)ShowUpdateCheck, check.Exception == null ? check.Result : null));
		}

		/// <summary>
		/// A newer version on the server makes an update item; an unanswered check says so.
		/// </summary>
		private void ShowUpdateCheck(string version)
		{
			_updateInfo = version;
			UpdateAvailable = version != null && new System.Version(version) > new System.Version(_currentVersion);
			LabelUpdateInfo.Text = version == null ? "The update server could not be reached." : UpdateAvailable ? "Version " + version + " is available." : "This is the current version.";
			if (UpdateAvailable)
			{
				try
				{
					UpdateItems.Add(new MailEnvelope { Subject = version });
				}
				catch (System.TypeInitializationException error)
				{
					LogMessages.Add(error.InnerException.Message);
				}
			}
			CheckingUpdates = false;
		}

		/// <summary>
		/// The form is shown again later: what this check found does not carry over.
		/// </summary>
		private void UpdateCheckForm_FormClosed(object sender, FormClosedEventArgs e)
		{
			UpdateItems.Clear();
			LogMessages.Clear();
			DownloadFinished = false;
		}
	}
}
