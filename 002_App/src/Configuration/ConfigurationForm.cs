using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Diagnostics;
using System.Linq;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using Utilities;
using Dialogs2;

namespace Configuration
{
	internal partial class ConfigurationForm
	{
		/// <summary>
		/// The hook window watches the tab control's own window.
		/// </summary>
		private void ConfigurationForm_Load(object sender, EventArgs e)
		{
			hookWindow = new HookWindow();
			hookWindow.AssignHandle(TabControl1.Handle);
		}

		internal virtual TabControl TabControl1 {
			get { return this._TabControl1; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { this._TabControl1 = value; }
		}

		[DebuggerStepThrough]
		private void InitializeComponent()
		{
			this.components = new Container();
			this.TabControl1 = new TabControl();
			this.SuspendLayout();
			this.TabControl1.Name = "TabControl1";
			this.TabControl1.Dock = DockStyle.Fill;
			this.Controls.Add(this.TabControl1);
			this.ClientSize = new Size(480, 400);
			this.StartPosition = FormStartPosition.CenterParent;
			this.Text = "Configuration";
			this.ResumeLayout(false);
			this.PerformLayout();
		}
	}
}
