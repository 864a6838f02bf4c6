using Microsoft.VisualBasic.CompilerServices;
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Runtime.CompilerServices;
using System.Windows.Forms;

namespace Dialogs3
{
	[DesignerGenerated]
	internal partial class CopyProgressForm : Form
	{
		public CopyProgressForm()
		{
			base.FormClosing += new FormClosingEventHandler(CopyProgressForm_FormClosing);
			base.FormClosed += new FormClosedEventHandler(CopyProgressForm_FormClosed);
			base.Load += new EventHandler(CopyProgressForm_Load);
			this.IsCancelled = false;
			this.totalSize = 0L;
			this.uploadedSize = 0L;
			this.messageQueue = new List<string>();
			this.InitializeComponent();
		}

		private IContainer components;
		[AccessedThroughProperty("BackgroundWorker1")]
		private BackgroundWorker _BackgroundWorker1;
		[AccessedThroughProperty("ProgressBar1")]
		private ProgressBar _ProgressBar1;
		internal string SourceFolder;
		internal string DestinationFolder;
		internal bool IsCancelled;
		private long totalSize;
		private long uploadedSize;
		private string topFolder;
		private string currentFolder;
		private List<string> messageQueue;
		private bool isCancelled;
	}
}
