using System;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace App.Settings
{
	internal partial class MainForm : global::System.Windows.Forms.Form
	{
		internal virtual global::System.Windows.Forms.ToolStripMenuItem DeleteUserToolStripMenuItem
		{
			get
			{
				return this.deleteUserToolStripMenuItem;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				global::System.EventHandler value2 = new global::System.EventHandler(this.RemoveSelectedUsers);
				if (this.deleteUserToolStripMenuItem != null)
				{
					this.deleteUserToolStripMenuItem.Click -= value2;
				}
				this.deleteUserToolStripMenuItem = value;
				if (this.deleteUserToolStripMenuItem != null)
				{
					this.deleteUserToolStripMenuItem.Click += value2;
				}
			}
		}

		internal virtual global::System.Windows.Forms.ToolStripMenuItem EnableUserToolStripMenuItem
		{
			get
			{
				return this.enableUserToolStripMenuItem;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				global::System.EventHandler value2 = new global::System.EventHandler(this.EnableSelectedUsers);
				if (this.enableUserToolStripMenuItem != null)
				{
					this.enableUserToolStripMenuItem.Click -= value2;
				}
				this.enableUserToolStripMenuItem = value;
				if (this.enableUserToolStripMenuItem != null)
				{
					this.enableUserToolStripMenuItem.Click += value2;
				}
			}
		}

		internal virtual global::System.Windows.Forms.ToolStripMenuItem DisableUserToolStripMenuItem
		{
			get
			{
				return this.disableUserToolStripMenuItem;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				global::System.EventHandler value2 = new global::System.EventHandler(this.DisableSelectedUsers);
				if (this.disableUserToolStripMenuItem != null)
				{
					this.disableUserToolStripMenuItem.Click -= value2;
				}
				this.disableUserToolStripMenuItem = value;
				if (this.disableUserToolStripMenuItem != null)
				{
					this.disableUserToolStripMenuItem.Click += value2;
				}
			}
		}

		internal virtual global::System.Windows.Forms.ToolStripMenuItem UserToolStripMenuItem
		{
			get
			{
				return this.userToolStripMenuItem;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				this.userToolStripMenuItem = value;
			}
		}

		internal virtual global::System.Windows.Forms.ToolStripMenuItem ChangePasswordToolStripMenuItem
		{
			get
			{
				return this.changePasswordToolStripMenuItem;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				global::System.EventHandler value2 = new global::System.EventHandler(this.ChangePassword);
				if (this.changePasswordToolStripMenuItem != null)
				{
					this.changePasswordToolStripMenuItem.Click -= value2;
				}
				this.changePasswordToolStripMenuItem = value;
				if (this.changePasswordToolStripMenuItem != null)
				{
					this.changePasswordToolStripMenuItem.Click += value2;
				}
			}
		}

		internal virtual global::System.Windows.Forms.ToolStripMenuItem AutomaticLogonToolStripMenuItem
		{
			get
			{
				return this.automaticLogonToolStripMenuItem;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				global::System.EventHandler value2 = new global::System.EventHandler(this.ToggleAutomaticLogon);
				if (this.automaticLogonToolStripMenuItem != null)
				{
					this.automaticLogonToolStripMenuItem.Click -= value2;
				}
				this.automaticLogonToolStripMenuItem = value;
				if (this.automaticLogonToolStripMenuItem != null)
				{
					this.automaticLogonToolStripMenuItem.Click += value2;
				}
			}
		}

		internal virtual global::System.Windows.Forms.ToolStripMenuItem DashboardToolStripMenuItem
		{
			get
			{
				return this.dashboardToolStripMenuItem;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				global::System.EventHandler value2 = new global::System.EventHandler(this.OnFormClosed);
				if (this.dashboardToolStripMenuItem != null)
				{
					this.dashboardToolStripMenuItem.Click -= value2;
				}
				this.dashboardToolStripMenuItem = value;
				if (this.dashboardToolStripMenuItem != null)
				{
					this.dashboardToolStripMenuItem.Click += value2;
				}
			}
		}

		internal virtual global::System.Windows.Forms.ToolStripMenuItem ArchiveToolStripMenuItem
		{
			get
			{
				return this.archiveToolStripMenuItem;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				global::System.EventHandler value2 = new global::System.EventHandler(this.ArchiveToolStripMenuItem_Click);
				if (this.archiveToolStripMenuItem != null)
				{
					this.archiveToolStripMenuItem.Click -= value2;
				}
				this.archiveToolStripMenuItem = value;
				if (this.archiveToolStripMenuItem != null)
				{
					this.archiveToolStripMenuItem.Click += value2;
				}
			}
		}

		internal virtual global::System.Windows.Forms.ToolStripMenuItem SearchToolStripMenuItem
		{
			get
			{
				return this.searchToolStripMenuItem;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				global::System.EventHandler value2 = new global::System.EventHandler(this.SearchToolStripMenuItem_Click);
				if (this.searchToolStripMenuItem != null)
				{
					this.searchToolStripMenuItem.Click -= value2;
				}
				this.searchToolStripMenuItem = value;
				if (this.searchToolStripMenuItem != null)
				{
					this.searchToolStripMenuItem.Click += value2;
				}
			}
		}

		internal virtual global::System.Windows.Forms.ToolStripMenuItem ProfilesToolStripMenuItem
		{
			get
			{
				return this.profilesToolStripMenuItem;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				global::System.EventHandler value2 = new global::System.EventHandler(this.ProfilesToolStripMenuItem_Click);
				if (this.profilesToolStripMenuItem != null)
				{
					this.profilesToolStripMenuItem.Click -= value2;
				}
				this.profilesToolStripMenuItem = value;
				if (this.profilesToolStripMenuItem != null)
				{
					this.profilesToolStripMenuItem.Click += value2;
				}
			}
		}

		internal virtual global::System.Windows.Forms.ToolStripMenuItem HistoryToolStripMenuItem
		{
			get
			{
				return this.historyToolStripMenuItem;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				global::System.EventHandler value2 = new global::System.EventHandler(this.HistoryToolStripMenuItem_Click);
				if (this.historyToolStripMenuItem != null)
				{
					this.historyToolStripMenuItem.Click -= value2;
				}
				this.historyToolStripMenuItem = value;
				if (this.historyToolStripMenuItem != null)
				{
					this.historyToolStripMenuItem.Click += value2;
				}
			}
		}

		internal virtual global::System.Windows.Forms.ToolStripMenuItem SettingsToolStripMenuItem
		{
			get
			{
				return this.settingsToolStripMenuItem;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				global::System.EventHandler value2 = new global::System.EventHandler(this.SettingsToolStripMenuItem_Click);
				if (this.settingsToolStripMenuItem != null)
				{
					this.settingsToolStripMenuItem.Click -= value2;
				}
				this.settingsToolStripMenuItem = value;
				if (this.settingsToolStripMenuItem != null)
				{
					this.settingsToolStripMenuItem.Click += value2;
				}
			}
		}

		internal virtual global::System.Windows.Forms.ToolStripMenuItem RestoreToolStripMenuItem
		{
			get
			{
				return this.restoreToolStripMenuItem;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				global::System.EventHandler value2 = new global::System.EventHandler(this.RestoreToolStripMenuItem_Click);
				if (this.restoreToolStripMenuItem != null)
				{
					this.restoreToolStripMenuItem.Click -= value2;
				}
				this.restoreToolStripMenuItem = value;
				if (this.restoreToolStripMenuItem != null)
				{
					this.restoreToolStripMenuItem.Click += value2;
				}
			}
		}

		internal virtual global::System.Windows.Forms.ToolStripMenuItem ExitToolStripMenuItem
		{
			get
			{
				return this.exitToolStripMenuItem;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				global::System.EventHandler value2 = new global::System.EventHandler(this.ExitToolStripMenuItem_Click);
				if (this.exitToolStripMenuItem != null)
				{
					this.exitToolStripMenuItem.Click -= value2;
				}
				this.exitToolStripMenuItem = value;
				if (this.exitToolStripMenuItem != null)
				{
					this.exitToolStripMenuItem.Click += value2;
				}
			}
		}

		internal virtual global::System.Windows.Forms.GroupBox GroupBox21
		{
			get
			{
				return this.groupBox21;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				this.groupBox21 = value;
			}
		}

		internal virtual global::System.Windows.Forms.Label LabelTabPageSettings7Separator
		{
			get
			{
				return this.labelTabPageSettings7Separator;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				this.labelTabPageSettings7Separator = value;
			}
		}

		internal virtual global::System.Windows.Forms.Label Label39
		{
			get
			{
				return this.label39;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				this.label39 = value;
			}
		}

		internal virtual global::System.Windows.Forms.Label Label40
		{
			get
			{
				return this.label40;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				this.label40 = value;
			}
		}

		internal virtual global::System.Windows.Forms.PictureBox PictureBox19
		{
			get
			{
				return this.pictureBox19;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				this.pictureBox19 = value;
			}
		}

		internal virtual global::System.Windows.Forms.GroupBox GroupBox22
		{
			get
			{
				return this.groupBox22;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				this.groupBox22 = value;
			}
		}

		internal virtual global::System.Windows.Forms.Label Label41
		{
			get
			{
				return this.label41;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				this.label41 = value;
			}
		}

		internal virtual global::System.Windows.Forms.Label Label42
		{
			get
			{
				return this.label42;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				this.label42 = value;
			}
		}

		internal virtual global::System.Windows.Forms.Label Label43
		{
			get
			{
				return this.label43;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				this.label43 = value;
			}
		}

		internal virtual global::System.Windows.Forms.GroupBox GroupBox24
		{
			get
			{
				return this.groupBox24;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				this.groupBox24 = value;
			}
		}

		internal virtual global::System.Windows.Forms.GroupBox GroupBoxHomeArchive
		{
			get
			{
				return this.groupBoxHomeArchive;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				this.groupBoxHomeArchive = value;
			}
		}

		internal virtual global::System.Windows.Forms.PictureBox PictureBoxHomeArchive
		{
			get
			{
				return this.pictureBoxHomeArchive;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				global::System.EventHandler value2 = new global::System.EventHandler(this.PictureBoxHomeArchive_Click);
				if (this.pictureBoxHomeArchive != null)
				{
					this.pictureBoxHomeArchive.Click -= value2;
				}
				this.pictureBoxHomeArchive = value;
				if (this.pictureBoxHomeArchive != null)
				{
					this.pictureBoxHomeArchive.Click += value2;
				}
			}
		}

		internal virtual global::System.Windows.Forms.GroupBox GroupBox25
		{
			get
			{
				return this.groupBox25;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				this.groupBox25 = value;
			}
		}
	}
}
