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
	}
}
