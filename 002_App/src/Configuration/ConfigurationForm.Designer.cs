using Microsoft.VisualBasic.CompilerServices;
using System;
using System.ComponentModel;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using Dialogs2;
using Dialogs3;
using norroRo.Class;

namespace Configuration
{
	[DesignerGenerated]
	internal partial class ConfigurationForm : Form
	{
		public ConfigurationForm()
		{
			base.Load += new EventHandler(ConfigurationForm_Load);
			this.ini = new IniFile(GlobalState.Separator);
			this.InitializeComponent();
		}

		private IContainer components;
		[AccessedThroughProperty("TabControl1")]
		private TabControl _TabControl1;
		private IniFile ini;
		private HookWindow hookWindow;
	}
}
