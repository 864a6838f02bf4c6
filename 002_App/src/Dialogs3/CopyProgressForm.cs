using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Diagnostics;
using System.Linq;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using Utilities;

namespace Dialogs3
{
	internal partial class CopyProgressForm
	{
		/// <summary>
		/// Copies every file below SourceFolder into DestinationFolder, keeping the folders, then
		/// closes; closing before the copy is done cancels it.
		/// </summary>
		private void CopyProgressForm_Load(object sender, EventArgs e)
		{
			topFolder = SourceFolder.TrimEnd(System.IO.Path.DirectorySeparatorChar);
			messageQueue = System.IO.Directory.GetFiles(topFolder, "*", System.IO.SearchOption.AllDirectories).Select(file => file.Substring(topFolder.Length)).ToList();
			totalSize = messageQueue.Sum(file => new System.IO.FileInfo(topFolder + file).Length);
			LicenseValidator.CopyFiles(this, ProgressBar1, topFolder, DestinationFolder.TrimEnd(System.IO.Path.DirectorySeparatorChar), messageQueue, () => IsCancelled, copied =>
			{
				uploadedSize = copied ? totalSize : 0L;
				isCancelled = !copied;
				messageQueue = null;
				Close();
			});
		}

		private void CopyProgressForm_FormClosing(object sender, FormClosingEventArgs e)
		{
			IsCancelled = messageQueue != null;
			e.Cancel = IsCancelled;
		}

		private void CopyProgressForm_FormClosed(object sender, FormClosedEventArgs e)
		{
			DialogResult = isCancelled ? DialogResult.Cancel : DialogResult.OK;
		}

		internal virtual BackgroundWorker BackgroundWorker1 {
			get { return this._BackgroundWorker1; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._BackgroundWorker1 = value; }
		}

		internal virtual ProgressBar ProgressBar1 {
			get { return this._ProgressBar1; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._ProgressBar1 = value; }
		}

		[DebuggerStepThrough]
		private void InitializeComponent()
		{
			this.components = new Container();
			this.BackgroundWorker1 = new BackgroundWorker();
			this.ProgressBar1 = new ProgressBar();
			this.SuspendLayout();
			this.ProgressBar1.Name = "ProgressBar1";
			this.ProgressBar1.Dock = DockStyle.Top;
			this.Controls.Add(this.ProgressBar1);
			this.ClientSize = new Size(360, 80);
			this.StartPosition = FormStartPosition.CenterParent;
			this.Text = "Copying";
			this.ResumeLayout(false);
			this.PerformLayout();
		}
	}
}
