using Microsoft.VisualBasic;
using System;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using norroRo.API.WindowsLiveMail;
using norroRo.API.WindowsMail;
namespace App.Settings
{
	internal partial class MainForm : Form
	{
		/// <summary>
		/// Each event-wired property routes the control's handler through its setter, so
		/// reassigning the property moves the subscription from the old control to the new one.
		/// Assigning null only detaches, and assigning the same control again leaves exactly one
		/// subscription.
		/// </summary>
		internal virtual PictureBox PictureBoxHomeSearch
		{
			get
			{
				return this.pictureBoxHomeSearch;
			}
			// Synchronized on an instance setter locks on this form for the whole swap. The getter
			// takes no lock, so a read during a swap can return either control.
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				// A fresh delegate is enough for removal, because delegates with the same target
				// and method compare equal, so -= removes the one added earlier.
				EventHandler value2 = new EventHandler(this.OnHomeSearchClick);
				// The handler must be detached before the field changes. Otherwise the replaced
				// control would keep calling OnHomeSearchClick and keep this form reachable from
				// it.
				if (this.pictureBoxHomeSearch != null)
				{
					this.pictureBoxHomeSearch.Click -= value2;
				}
				this.pictureBoxHomeSearch = value;
				if (this.pictureBoxHomeSearch != null)
				{
					this.pictureBoxHomeSearch.Click += value2;
				}
			}
		}

		/// <summary>
		/// Properties without handlers just pass the field through. They are virtual, so a subclass
		/// could override them, but that would bypass this form's field.
		/// </summary>
		internal virtual GroupBox GroupBox26
		{
			get
			{
				return this.groupBox26;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this.groupBox26 = value;
			}
		}

		internal virtual PictureBox PictureBoxHomeProfiles
		{
			get
			{
				return this.pictureBoxHomeProfiles;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EventHandler value2 = new EventHandler(this.OnHomeProfilesClick);
				if (this.pictureBoxHomeProfiles != null)
				{
					this.pictureBoxHomeProfiles.Click -= value2;
				}
				this.pictureBoxHomeProfiles = value;
				if (this.pictureBoxHomeProfiles != null)
				{
					this.pictureBoxHomeProfiles.Click += value2;
				}
			}
		}

		internal virtual GroupBox GroupBox27
		{
			get
			{
				return this.groupBox27;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this.groupBox27 = value;
			}
		}

		internal virtual PictureBox PictureBoxHomeHistory
		{
			get
			{
				return this.pictureBoxHomeHistory;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EventHandler value2 = new EventHandler(this.OnHomeHistoryClick);
				if (this.pictureBoxHomeHistory != null)
				{
					this.pictureBoxHomeHistory.Click -= value2;
				}
				this.pictureBoxHomeHistory = value;
				if (this.pictureBoxHomeHistory != null)
				{
					this.pictureBoxHomeHistory.Click += value2;
				}
			}
		}

		internal virtual GroupBox GroupBox28
		{
			get
			{
				return this.groupBox28;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this.groupBox28 = value;
			}
		}

		internal virtual PictureBox PictureBoxHomeSettings
		{
			get
			{
				return this.pictureBoxHomeSettings;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EventHandler value2 = new EventHandler(this.OnHomeSettingsClick);
				if (this.pictureBoxHomeSettings != null)
				{
					this.pictureBoxHomeSettings.Click -= value2;
				}
				this.pictureBoxHomeSettings = value;
				if (this.pictureBoxHomeSettings != null)
				{
					this.pictureBoxHomeSettings.Click += value2;
				}
			}
		}

		/// <summary>
		/// Menu items follow the same swap rule as the tiles. A click on a replaced item no longer
		/// reaches OnImportProfileClick.
		/// </summary>
		internal virtual ToolStripMenuItem ImportToolStripMenuItem1
		{
			get
			{
				return this.importToolStripMenuItem1;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EventHandler value2 = new EventHandler(this.OnImportProfileClick);
				if (this.importToolStripMenuItem1 != null)
				{
					this.importToolStripMenuItem1.Click -= value2;
				}
				this.importToolStripMenuItem1 = value;
				if (this.importToolStripMenuItem1 != null)
				{
					this.importToolStripMenuItem1.Click += value2;
				}
			}
		}

		internal virtual ToolStripMenuItem ExportToolStripMenuItem1
		{
			get
			{
				return this.exportToolStripMenuItem1;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EventHandler value2 = new EventHandler(this.OnExportProfileClick);
				if (this.exportToolStripMenuItem1 != null)
				{
					this.exportToolStripMenuItem1.Click -= value2;
				}
				this.exportToolStripMenuItem1 = value;
				if (this.exportToolStripMenuItem1 != null)
				{
					this.exportToolStripMenuItem1.Click += value2;
				}
			}
		}

		internal virtual PictureBox PictureBox24
		{
			get
			{
				return this.pictureBox24;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this.pictureBox24 = value;
			}
		}

		internal virtual GroupBox GroupBox19
		{
			get
			{
				return this.groupBox19;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this.groupBox19 = value;
			}
		}

		/// <summary>
		/// CheckedChanged fires on programmatic changes to Checked as well as user clicks.
		/// Restoring stored values into these boxes after they are assigned therefore calls
		/// SaveAllowAutoLogin and the other Save handlers.
		/// </summary>
		internal virtual CheckBox CheckBoxAllowAutoLogin
		{
			get
			{
				return this.checkBoxAllowAutoLogin;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				// Only a real change of Checked raises the event. Setting the value the box
				// already holds saves nothing.
				EventHandler value2 = new EventHandler(this.SaveAllowAutoLogin);
				if (this.checkBoxAllowAutoLogin != null)
				{
					this.checkBoxAllowAutoLogin.CheckedChanged -= value2;
				}
				this.checkBoxAllowAutoLogin = value;
				if (this.checkBoxAllowAutoLogin != null)
				{
					this.checkBoxAllowAutoLogin.CheckedChanged += value2;
				}
			}
		}

		/// <summary>
		/// The field name is spelled "Rembering" but the handler is SaveAllowPasswordRemembering.
		/// Lookups by name must use the field's spelling.
		/// </summary>
		internal virtual CheckBox CheckBoxAllowPasswordRembering
		{
			get
			{
				return this.checkBoxAllowPasswordRembering;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EventHandler value2 = new EventHandler(this.SaveAllowPasswordRemembering);
				if (this.checkBoxAllowPasswordRembering != null)
				{
					this.checkBoxAllowPasswordRembering.CheckedChanged -= value2;
				}
				this.checkBoxAllowPasswordRembering = value;
				if (this.checkBoxAllowPasswordRembering != null)
				{
					this.checkBoxAllowPasswordRembering.CheckedChanged += value2;
				}
			}
		}

		internal virtual CheckBox CheckBoxEnumerateUserNames
		{
			get
			{
				return this.checkBoxEnumerateUserNames;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EventHandler value2 = new EventHandler(this.SaveEnumerateUserNames);
				if (this.checkBoxEnumerateUserNames != null)
				{
					this.checkBoxEnumerateUserNames.CheckedChanged -= value2;
				}
				this.checkBoxEnumerateUserNames = value;
				if (this.checkBoxEnumerateUserNames != null)
				{
					this.checkBoxEnumerateUserNames.CheckedChanged += value2;
				}
			}
		}

		internal virtual GroupBox GroupBox6
		{
			get
			{
				return this.groupBox6;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this.groupBox6 = value;
			}
		}

		/// <summary>
		/// Unchecking fires SaveEnableLog just like checking, so the handler sees both states.
		/// </summary>
		internal virtual CheckBox CheckBoxEnableLog
		{
			get
			{
				return this.checkBoxEnableLog;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EventHandler value2 = new EventHandler(this.SaveEnableLog);
				if (this.checkBoxEnableLog != null)
				{
					this.checkBoxEnableLog.CheckedChanged -= value2;
				}
				this.checkBoxEnableLog = value;
				if (this.checkBoxEnableLog != null)
				{
					this.checkBoxEnableLog.CheckedChanged += value2;
				}
			}
		}

		internal virtual GroupBox GroupBoxSearchString
		{
			get
			{
				return this.groupBoxSearchString;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this.groupBoxSearchString = value;
			}
		}

		internal virtual GroupBox GroupBoxSearchAdvanced
		{
			get
			{
				return this.groupBoxSearchAdvanced;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this.groupBoxSearchAdvanced = value;
			}
		}

		internal virtual GroupBox GroupBox23
		{
			get
			{
				return this.groupBox23;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this.groupBox23 = value;
			}
		}

		internal virtual GroupBox GroupBox29
		{
			get
			{
				return this.groupBox29;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this.groupBox29 = value;
			}
		}

		internal virtual GroupBox GroupBox30
		{
			get
			{
				return this.groupBox30;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this.groupBox30 = value;
			}
		}

		/// <summary>
		/// Like the other option boxes, this one is wired only while assigned. If a handler
		/// replaces the box, the new control is subscribed and the old one is released.
		/// </summary>
		internal virtual CheckBox CheckBoxErrorHandlingReattempt
		{
			get
			{
				return this.checkBoxErrorHandlingReattempt;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EventHandler value2 = new EventHandler(this.SaveErrorHandlingReattempt);
				if (this.checkBoxErrorHandlingReattempt != null)
				{
					this.checkBoxErrorHandlingReattempt.CheckedChanged -= value2;
				}
				this.checkBoxErrorHandlingReattempt = value;
				if (this.checkBoxErrorHandlingReattempt != null)
				{
					this.checkBoxErrorHandlingReattempt.CheckedChanged += value2;
				}
			}
		}

		internal virtual PictureBox PictureBox1
		{
			get
			{
				return this.pictureBox1;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this.pictureBox1 = value;
			}
		}

		internal virtual GroupBox GroupBox31
		{
			get
			{
				return this.groupBox31;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this.groupBox31 = value;
			}
		}

		/// <summary>
		/// The three e-mail alert boxes each save independently. Toggling one never raises the
		/// others' handlers, so any dependency between them must be enforced inside the Save
		/// methods.
		/// </summary>
		internal virtual CheckBox CheckBoxEmailAlertsAddLogToNotification
		{
			get
			{
				return this.checkBoxEmailAlertsAddLogToNotification;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EventHandler value2 = new EventHandler(this.SaveAddLogToNotification);
				if (this.checkBoxEmailAlertsAddLogToNotification != null)
				{
					this.checkBoxEmailAlertsAddLogToNotification.CheckedChanged -= value2;
				}
				this.checkBoxEmailAlertsAddLogToNotification = value;
				if (this.checkBoxEmailAlertsAddLogToNotification != null)
				{
					this.checkBoxEmailAlertsAddLogToNotification.CheckedChanged += value2;
				}
			}
		}

		internal virtual CheckBox CheckBoxEmailAlertsNotifyOnInteraction
		{
			get
			{
				return this.checkBoxEmailAlertsNotifyOnInteraction;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EventHandler value2 = new EventHandler(this.SaveNotifyOnInteraction);
				if (this.checkBoxEmailAlertsNotifyOnInteraction != null)
				{
					this.checkBoxEmailAlertsNotifyOnInteraction.CheckedChanged -= value2;
				}
				this.checkBoxEmailAlertsNotifyOnInteraction = value;
				if (this.checkBoxEmailAlertsNotifyOnInteraction != null)
				{
					this.checkBoxEmailAlertsNotifyOnInteraction.CheckedChanged += value2;
				}
			}
		}

		internal virtual CheckBox CheckBoxEmailAlertsNotifyOnFailure
		{
			get
			{
				return this.checkBoxEmailAlertsNotifyOnFailure;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EventHandler value2 = new EventHandler(this.SaveNotifyOnFailure);
				if (this.checkBoxEmailAlertsNotifyOnFailure != null)
				{
					this.checkBoxEmailAlertsNotifyOnFailure.CheckedChanged -= value2;
				}
				this.checkBoxEmailAlertsNotifyOnFailure = value;
				if (this.checkBoxEmailAlertsNotifyOnFailure != null)
				{
					this.checkBoxEmailAlertsNotifyOnFailure.CheckedChanged += value2;
				}
			}
		}
	}
}
