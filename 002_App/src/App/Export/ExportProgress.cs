using System;
using System.ComponentModel;
using System.Windows.Forms;
using App.Core;
using Utilities;

namespace App.Export
{
	/// <summary>
	/// Runs the export job that an export dialog or the main window hands it in CurrentJob: the
	/// archived messages below axf (the archive axg; axh its folder name in a mail client's store)
	/// go to the job's target in the background, with a progress bar and Cancel.
	/// </summary>
	internal class ExportProgress : Form
	{
		internal FolderSelection CurrentJob;
		internal string axf;
		internal string axg;
		internal string axh;

		private IContainer components;
		internal ProgressBar ProgressBar1;
		internal Label LabelStatus;
		internal Button ButtonCancel;
		internal BackgroundWorker BackgroundWorker1;

		public ExportProgress()
		{
			InitializeComponent();
		}

		private void InitializeComponent()
		{
			components = new Container();
			ProgressBar1 = new ProgressBar();
			LabelStatus = new Label();
			ButtonCancel = new Button();
			BackgroundWorker1 = new BackgroundWorker();
			SuspendLayout();
			ProgressBar1.Dock = DockStyle.Top;
			LabelStatus.Dock = DockStyle.Top;
			LabelStatus.AutoSize = true;
			ButtonCancel.Text = "Cancel";
			ButtonCancel.Dock = DockStyle.Bottom;
			ButtonCancel.Click += ButtonCancel_Click;
			BackgroundWorker1.WorkerReportsProgress = true;
			BackgroundWorker1.WorkerSupportsCancellation = true;
			BackgroundWorker1.DoWork += BackgroundWorker1_DoWork;
			BackgroundWorker1.ProgressChanged += BackgroundWorker1_ProgressChanged;
			BackgroundWorker1.RunWorkerCompleted += BackgroundWorker1_RunWorkerCompleted;
			Controls.Add(ButtonCancel);
			Controls.Add(LabelStatus);
			Controls.Add(ProgressBar1);
			ClientSize = new System.Drawing.Size(400, 90);
			FormBorderStyle = FormBorderStyle.FixedDialog;
			StartPosition = FormStartPosition.CenterParent;
			Text = "Export";
			Load += ExportProgress_Load;
			ResumeLayout(false);
			PerformLayout();
		}

		private void ExportProgress_Load(object sender, EventArgs e)
		{
			Text = "Export: " + axg;
			LabelStatus.Text = "Exporting...";
			ButtonCancel.Text = "Cancel";
			BackgroundWorker1.RunWorkerAsync(CurrentJob);
		}

		private void BackgroundWorker1_DoWork(object sender, DoWorkEventArgs e)
		{
			LicenseValidator.ExportMessages((FolderSelection)e.Argument, axf, axh ?? LicenseValidator.RemoveIllegalCharacters(axg ?? string.Empty), BackgroundWorker1, e);
		}

		private void BackgroundWorker1_ProgressChanged(object sender, ProgressChangedEventArgs e)
		{
			ProgressBar1.Value = e.ProgressPercentage;
			LabelStatus.Text = e.UserState + " messages exported";
		}

		/// <summary>
		/// Says how the export ended; the job is done with, so the next export needs a new one.
		/// </summary>
		private void BackgroundWorker1_RunWorkerCompleted(object sender, RunWorkerCompletedEventArgs e)
		{
			CurrentJob = null;
			LabelStatus.Text = e.Cancelled ? "The export was cancelled." : e.Error != null ? "The export failed: " + e.Error.Message : e.Result + " messages exported.";
			ButtonCancel.Text = "Close";
		}

		private void ButtonCancel_Click(object sender, EventArgs e)
		{
			if (BackgroundWorker1.IsBusy)
			{
				BackgroundWorker1.CancelAsync();
			}
			else
			{
				Close();
			}
		}
	}
}
