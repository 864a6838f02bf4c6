using MetroCircle;
using Microsoft.VisualBasic.CompilerServices;
using System;
using System.ComponentModel;
using System.Drawing.Drawing2D;
using System.Runtime.CompilerServices;
using System.Windows.Forms;

namespace Utilities
{
	[DesignerGenerated]
	internal partial class WaitForm : Form
	{
		public WaitForm()
		{
			base.Load += new EventHandler(WaitForm_Load);
			base.FormClosing += new FormClosingEventHandler(WaitForm_FormClosing);
			this.ProcessedBytes = 0L;
			this.TotalBytes = 0L;
			this.InitializeComponent();
		}

		private IContainer components;
		[AccessedThroughProperty("Label1")]
		private Label _Label1;
		[AccessedThroughProperty("Circle_20x201")]
		private Circle_20x20 _Circle_20x201;
		[AccessedThroughProperty("BackgroundWorker1")]
		private BackgroundWorker _BackgroundWorker1;
		internal long ProcessedBytes;
		internal long TotalBytes;
	}
}
