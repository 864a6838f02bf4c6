using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Diagnostics;
using System.Linq;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using Utilities;

namespace App.Models
{
	internal partial class ProgressForm
	{
		/// <summary>
		/// Where the database goes; the database set-up names it DestinationPath.
		/// </summary>
		internal string DestinationPath
		{
			get { return TargetPath; }
			set { TargetPath = value; }
		}

		/// <summary>
		/// On Load, moves the database file from the SourcePath folder to the TargetPath folder,
		/// then closes with OK, or with Cancel after saying that it failed; closing before the move
		/// is done cancels it, and the file stays where it was.
		/// </summary>
		private void __n4bf5122f344554c53bde2ebb(object sender, EventArgs e)
		{
			FormClosingEventArgs closing = e as FormClosingEventArgs;
			if (closing != null)
			{
				IsCancelled = !finished;
				closing.Cancel = !finished;
			}
			else if (!(e is FormClosedEventArgs))
			{
				finished = false;
				IsCancelled = false;
				maximumValue = new System.IO.FileInfo(SourcePath + Resolver(13398)).Length;
				LicenseValidator.CopyFiles(this, ProgressBar1, SourcePath, TargetPath, new[] { Resolver(13398) }, () => IsCancelled, copied =>
				{
					currentValue = copied ? maximumValue : 0L;
					if (copied)
					{
						System.IO.File.Delete(SourcePath + Resolver(13398));
					}
					else if (!IsCancelled)
					{
						MessageBox.Show("The database could not be moved to " + TargetPath + ".", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Hand);
					}
					finished = true;
					DialogResult = copied ? DialogResult.OK : DialogResult.Cancel;
				});
			}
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
		private void kzs()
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
			this.Text = "Moving the Database";
			this.ResumeLayout(false);
			this.PerformLayout();
		}
	}
}
