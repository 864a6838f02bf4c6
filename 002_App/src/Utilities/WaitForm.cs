using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Diagnostics;
using System.Linq;
using System.Runtime.CompilerServices;
using System.Windows.Forms;

namespace Utilities
{
	internal partial class WaitForm
	{
		private void WaitForm_Load(object sender, EventArgs e)
		{
			Label1.Text = TotalBytes > 0 ? string.Format("{0:N0} of {1:N0} bytes", ProcessedBytes, TotalBytes) : "Please wait...";
			Circle_20x201.shown = true;
		}

		private void WaitForm_FormClosing(object sender, FormClosingEventArgs e)
		{
			Circle_20x201.shown = false;
		}

		internal virtual Label Label1 {
			get { return this._Label1; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Label1 = value; }
		}

		internal virtual MetroCircle.Circle_20x20 Circle_20x201 {
			get { return this._Circle_20x201; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._Circle_20x201 = value; }
		}

		internal virtual BackgroundWorker BackgroundWorker1 {
			get { return this._BackgroundWorker1; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._BackgroundWorker1 = value; }
		}

		[DebuggerStepThrough]
		private void InitializeComponent()
		{
			this.components = new Container();
			this.Label1 = new Label();
			this.Circle_20x201 = new MetroCircle.Circle_20x20();
			this.BackgroundWorker1 = new BackgroundWorker();
			this.SuspendLayout();
			this.Label1.Name = "Label1";
			this.Label1.AutoSize = true;
			this.Label1.Dock = DockStyle.Top;
			this.Circle_20x201.Name = "Circle_20x201";
			this.Circle_20x201.Visible = false;
			this.Circle_20x201.Dock = DockStyle.Left;
			this.Controls.Add(this.Circle_20x201);
			this.Controls.Add(this.Label1);
			this.ClientSize = new Size(300, 80);
			this.StartPosition = FormStartPosition.CenterParent;
			this.Text = "Please Wait";
			this.ResumeLayout(false);
			this.PerformLayout();
		}
	}
}
