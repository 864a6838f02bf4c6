/*
 * Main settings window: the constructor hooks the form's lifecycle events, resets every working
 * field to a known starting value, builds the INI settings reader, and only then builds the
 * controls. Each control is exposed through a virtual property whose setter locks on the form
 * instance. For menu items, the setter also moves a fixed Click handler from the old item to the
 * new one. Assigning an item through its property is therefore what wires its click behaviour.
 */
namespace App.Settings
{
	using System;
	using System.Runtime.CompilerServices;
	using System.Windows.Forms;

	internal partial class MainForm : Form
	{
		/// <summary>
		/// Field resets run before InitializeComponent, so the flags, lists and sentinels are
		/// already in place when the controls are created and assigned through the properties
		/// below.
		/// </summary>
		public MainForm()
		{
			// Load, Shown, FormClosing, FormClosed and Resize are subscribed here once per form
			// instance. The Form raises these only after construction, so nothing fires before
			// InitializeComponent finishes.
			this.Load += new global::System.EventHandler(this.MainFormLoad);
			this.Shown += new global::System.EventHandler(this.MainFormShown);
			this.FormClosing += new global::System.Windows.Forms.FormClosingEventHandler(this.MainFormClosing);
			this.FormClosed += new global::System.Windows.Forms.FormClosedEventHandler(this.MainFormClosed);
			this.Resize += new global::System.EventHandler(this.OnResize);
			// All busy and state flags start false, so the form begins idle, disconnected and with
			// no operation in progress.
			this.isLoading = false;
			this.isClosing = false;
			// This is the only field here set to true: email alerts start locked, while
			// isEmailAlertsEnabled below starts false.
			this.EmailAlertsLocked = true;
			this.isUpdateAvailable = false;
			// The INI reader is created eagerly with the global separator, so later code can use
			// IniSettings without a null check.
			this.IniSettings = new global::norroRo.Class.IniFile(global::Dialogs3.GlobalState.Separator);
			// The folder and mail lists start empty rather than null, so callers can enumerate or
			// add to them right away.
			this.searchFolders = new global::System.Collections.Generic.List<string>();
			this.excludedFolders = new global::System.Collections.Generic.List<string>();
			// Paths, credentials, folder and language start as null, marking them as not yet read
			// from settings.
			this.archivesPath = null;
			this.userName = null;
			this.password = null;
			this.archiveFolder = null;
			this.language = null;
			// Numeric settings and counters start at -1 rather than 0, so code reading them can
			// tell "never set" from a real zero.
			this.retentionDays = -1;
			// mailItems holds MailEnvelope entries and, like the folder lists, is never null after
			// construction.
			this.mailItems = new global::System.Collections.Generic.List<global::Mail.MailEnvelope>();
			this.isConnected = false;
			this.isSearching = false;
			this.isExporting = false;
			this.isRestoring = false;
			this.pageCount = -1;
			this.isSaving = false;
			this.selectedIndex = -1;
			this.isUpdating = false;
			this.isDatabaseLocked = false;
			this.errorCount = -1;
			this.logPath = null;
			this.isFirstRun = false;
			this.timeoutSeconds = -1;
			this.isLogEnabled = false;
			this.interval = -1;
			this.isAutoLogin = false;
			this.attemptCount = -1;
			this.isEmailAlertsEnabled = false;
			this.alertPort = -1;
			this.isServiceRunning = false;
			// Must stay last: the controls it creates may read any of the fields set above.
			this.InitializeComponent();
		}

		/// <summary>
		/// Plain control property: the getter returns the backing field, and the setter stores it
		/// with no event wiring.
		/// </summary>
		internal virtual global::System.Windows.Forms.Label LabelTabPageSettings1Separator
		{
			get
			{
				return this.labelTabPageSettings1Separator;
			}

			// MethodImplOptions.Synchronized on an instance member locks on this form object.
			// Concurrent setter calls on the same form therefore run one at a time.
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this.labelTabPageSettings1Separator = value;
			}
		}

		internal virtual global::System.Windows.Forms.Label Label20
		{
			get
			{
				return this.label20;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this.label20 = value;
			}
		}

		internal virtual global::System.Windows.Forms.Label Label21
		{
			get
			{
				return this.label21;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this.label21 = value;
			}
		}

		internal virtual global::System.Windows.Forms.Label LabelTabPageSettings3Separator
		{
			get
			{
				return this.labelTabPageSettings3Separator;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this.labelTabPageSettings3Separator = value;
			}
		}

		internal virtual global::System.Windows.Forms.Label Label23
		{
			get
			{
				return this.label23;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this.label23 = value;
			}
		}

		internal virtual global::System.Windows.Forms.Label Label24
		{
			get
			{
				return this.label24;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this.label24 = value;
			}
		}

		internal virtual global::System.Windows.Forms.Label Label25
		{
			get
			{
				return this.label25;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this.label25 = value;
			}
		}

		/// <summary>
		/// Setter pattern shared by the menu item properties below: create the handler delegate,
		/// detach it from the current item if there is one, store the new item, then attach it if
		/// non-null.
		/// </summary>
		internal virtual global::System.Windows.Forms.ToolStripMenuItem MozillaSeaMonkeyToolStripMenuItem
		{
			get
			{
				return this.mozillaSeaMonkeyToolStripMenuItem;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				// A fresh delegate still removes the earlier one, because delegates with the same
				// target and method compare equal. Assigning the same item twice leaves exactly
				// one subscription, not two.
				global::System.EventHandler value2 = new global::System.EventHandler(this.CreateMozillaProfileSecond);
				if (this.mozillaSeaMonkeyToolStripMenuItem != null)
				{
					// Detaching first stops a replaced item from still raising
					// CreateMozillaProfileSecond after it has been swapped out.
					this.mozillaSeaMonkeyToolStripMenuItem.Click -= value2;
				}
				// Assigning null detaches the old item and attaches nothing, leaving the property
				// null.
				this.mozillaSeaMonkeyToolStripMenuItem = value;
				if (this.mozillaSeaMonkeyToolStripMenuItem != null)
				{
					this.mozillaSeaMonkeyToolStripMenuItem.Click += value2;
				}
			}
		}

		/// <summary>
		/// Same pattern as above; clicks on this item go to CreateMozillaProfileThird.
		/// </summary>
		internal virtual global::System.Windows.Forms.ToolStripMenuItem PostboxToolStripMenuItem
		{
			get
			{
				return this.postboxToolStripMenuItem;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				global::System.EventHandler value2 = new global::System.EventHandler(this.CreateMozillaProfileThird);
				if (this.postboxToolStripMenuItem != null)
				{
					this.postboxToolStripMenuItem.Click -= value2;
				}
				this.postboxToolStripMenuItem = value;
				if (this.postboxToolStripMenuItem != null)
				{
					this.postboxToolStripMenuItem.Click += value2;
				}
			}
		}

		/// <summary>
		/// Clicks on this item are routed to HandleEmptyClick.
		/// </summary>
		internal virtual global::System.Windows.Forms.ToolStripMenuItem EMClientToolStripMenuItem
		{
			get
			{
				return this.emClientToolStripMenuItem;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				global::System.EventHandler value2 = new global::System.EventHandler(this.HandleEmptyClick);
				if (this.emClientToolStripMenuItem != null)
				{
					this.emClientToolStripMenuItem.Click -= value2;
				}
				this.emClientToolStripMenuItem = value;
				if (this.emClientToolStripMenuItem != null)
				{
					this.emClientToolStripMenuItem.Click += value2;
				}
			}
		}

		/// <summary>
		/// Each file-type item from here through MBOX wires its own Select...Profile handler, one
		/// per format, using the same detach-then-attach steps.
		/// </summary>
		internal virtual global::System.Windows.Forms.ToolStripMenuItem EMLFilesToolStripMenuItem
		{
			get
			{
				return this.emlFilesToolStripMenuItem;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				global::System.EventHandler value2 = new global::System.EventHandler(this.SelectEmlFilesProfile);
				if (this.emlFilesToolStripMenuItem != null)
				{
					this.emlFilesToolStripMenuItem.Click -= value2;
				}
				this.emlFilesToolStripMenuItem = value;
				if (this.emlFilesToolStripMenuItem != null)
				{
					this.emlFilesToolStripMenuItem.Click += value2;
				}
			}
		}

		/// <summary>
		/// Clicks select the MSG files profile via SelectMsgFilesProfile.
		/// </summary>
		internal virtual global::System.Windows.Forms.ToolStripMenuItem MSGFilesToolStripMenuItem
		{
			get
			{
				return this.msgFilesToolStripMenuItem;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				global::System.EventHandler value2 = new global::System.EventHandler(this.SelectMsgFilesProfile);
				if (this.msgFilesToolStripMenuItem != null)
				{
					this.msgFilesToolStripMenuItem.Click -= value2;
				}
				this.msgFilesToolStripMenuItem = value;
				if (this.msgFilesToolStripMenuItem != null)
				{
					this.msgFilesToolStripMenuItem.Click += value2;
				}
			}
		}

		/// <summary>
		/// Clicks select the PST file profile via SelectPstFileProfile.
		/// </summary>
		internal virtual global::System.Windows.Forms.ToolStripMenuItem MicrosoftOutlookPSTFileToolStripMenuItem
		{
			get
			{
				return this.microsoftOutlookPstFileToolStripMenuItem;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				global::System.EventHandler value2 = new global::System.EventHandler(this.SelectPstFileProfile);
				if (this.microsoftOutlookPstFileToolStripMenuItem != null)
				{
					this.microsoftOutlookPstFileToolStripMenuItem.Click -= value2;
				}
				this.microsoftOutlookPstFileToolStripMenuItem = value;
				if (this.microsoftOutlookPstFileToolStripMenuItem != null)
				{
					this.microsoftOutlookPstFileToolStripMenuItem.Click += value2;
				}
			}
		}

		/// <summary>
		/// Clicks select the DBX file profile via SelectDbxFileProfile.
		/// </summary>
		internal virtual global::System.Windows.Forms.ToolStripMenuItem MicrosoftOutlookExpressDBXFileToolStripMenuItem
		{
			get
			{
				return this.microsoftOutlookExpressDbxFileToolStripMenuItem;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				global::System.EventHandler value2 = new global::System.EventHandler(this.SelectDbxFileProfile);
				if (this.microsoftOutlookExpressDbxFileToolStripMenuItem != null)
				{
					this.microsoftOutlookExpressDbxFileToolStripMenuItem.Click -= value2;
				}
				this.microsoftOutlookExpressDbxFileToolStripMenuItem = value;
				if (this.microsoftOutlookExpressDbxFileToolStripMenuItem != null)
				{
					this.microsoftOutlookExpressDbxFileToolStripMenuItem.Click += value2;
				}
			}
		}

		/// <summary>
		/// Clicks select the MBOX file profile via SelectMboxFileProfile.
		/// </summary>
		internal virtual global::System.Windows.Forms.ToolStripMenuItem MBOXFileToolStripMenuItem
		{
			get
			{
				return this.mboxFileToolStripMenuItem;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				global::System.EventHandler value2 = new global::System.EventHandler(this.SelectMboxFileProfile);
				if (this.mboxFileToolStripMenuItem != null)
				{
					this.mboxFileToolStripMenuItem.Click -= value2;
				}
				this.mboxFileToolStripMenuItem = value;
				if (this.mboxFileToolStripMenuItem != null)
				{
					this.mboxFileToolStripMenuItem.Click += value2;
				}
			}
		}

		/// <summary>
		/// Clicks on this item run OpenSelectedArchives, not a save routine.
		/// </summary>
		internal virtual global::System.Windows.Forms.ToolStripMenuItem SaveAsToolStripMenuItem
		{
			get
			{
				return this.saveAsToolStripMenuItem;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				global::System.EventHandler value2 = new global::System.EventHandler(this.OpenSelectedArchives);
				if (this.saveAsToolStripMenuItem != null)
				{
					this.saveAsToolStripMenuItem.Click -= value2;
				}
				this.saveAsToolStripMenuItem = value;
				if (this.saveAsToolStripMenuItem != null)
				{
					this.saveAsToolStripMenuItem.Click += value2;
				}
			}
		}

		/// <summary>
		/// This setter wires no Click handler, so clicking the item itself does nothing from here.
		/// </summary>
		internal virtual global::System.Windows.Forms.ToolStripMenuItem ExportToToolStripMenuItem
		{
			get
			{
				return this.exportToToolStripMenuItem;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this.exportToToolStripMenuItem = value;
			}
		}

		/// <summary>
		/// Clicks run MoveToFolderClick; the item is swapped with the same detach-then-attach steps
		/// as above.
		/// </summary>
		internal virtual global::System.Windows.Forms.ToolStripMenuItem MoveToFolderToolStripMenuItem
		{
			get
			{
				return this.moveToFolderToolStripMenuItem;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				global::System.EventHandler value2 = new global::System.EventHandler(this.MoveToFolderClick);
				if (this.moveToFolderToolStripMenuItem != null)
				{
					this.moveToFolderToolStripMenuItem.Click -= value2;
				}
				this.moveToFolderToolStripMenuItem = value;
				if (this.moveToFolderToolStripMenuItem != null)
				{
					this.moveToFolderToolStripMenuItem.Click += value2;
				}
			}
		}

		/// <summary>
		/// Clicks run DeleteMessageClick.
		/// </summary>
		internal virtual global::System.Windows.Forms.ToolStripMenuItem DeleteToolStripMenuItem2
		{
			get
			{
				return this.deleteToolStripMenuItem2;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				global::System.EventHandler value2 = new global::System.EventHandler(this.DeleteMessageClick);
				if (this.deleteToolStripMenuItem2 != null)
				{
					this.deleteToolStripMenuItem2.Click -= value2;
				}
				this.deleteToolStripMenuItem2 = value;
				if (this.deleteToolStripMenuItem2 != null)
				{
					this.deleteToolStripMenuItem2.Click += value2;
				}
			}
		}

		/// <summary>
		/// Clicks run ConfigureExchangeExport.
		/// </summary>
		internal virtual global::System.Windows.Forms.ToolStripMenuItem MicrosoftExchangeMailboxToolStripMenuItem
		{
			get
			{
				return this.microsoftExchangeMailboxToolStripMenuItem;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				global::System.EventHandler value2 = new global::System.EventHandler(this.ConfigureExchangeExport);
				if (this.microsoftExchangeMailboxToolStripMenuItem != null)
				{
					this.microsoftExchangeMailboxToolStripMenuItem.Click -= value2;
				}
				this.microsoftExchangeMailboxToolStripMenuItem = value;
				if (this.microsoftExchangeMailboxToolStripMenuItem != null)
				{
					this.microsoftExchangeMailboxToolStripMenuItem.Click += value2;
				}
			}
		}

		/// <summary>
		/// Like ExportToToolStripMenuItem, this setter only stores the item and attaches no Click
		/// handler.
		/// </summary>
		internal virtual global::System.Windows.Forms.ToolStripMenuItem GoogleAppsToolStripMenuItem1
		{
			get
			{
				return this.googleAppsToolStripMenuItem1;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this.googleAppsToolStripMenuItem1 = value;
			}
		}

		/// <summary>
		/// Stores the item only; no Click handler is attached here.
		/// </summary>
		internal virtual global::System.Windows.Forms.ToolStripMenuItem GmailToolStripMenuItem1
		{
			get
			{
				return this.gmailToolStripMenuItem1;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this.gmailToolStripMenuItem1 = value;
			}
		}

		/// <summary>
		/// Clicks run ConfigureImapExport.
		/// </summary>
		internal virtual global::System.Windows.Forms.ToolStripMenuItem IMAPMailboxToolStripMenuItem1
		{
			get
			{
				return this.imapMailboxToolStripMenuItem1;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				global::System.EventHandler value2 = new global::System.EventHandler(this.ConfigureImapExport);
				if (this.imapMailboxToolStripMenuItem1 != null)
				{
					this.imapMailboxToolStripMenuItem1.Click -= value2;
				}
				this.imapMailboxToolStripMenuItem1 = value;
				if (this.imapMailboxToolStripMenuItem1 != null)
				{
					this.imapMailboxToolStripMenuItem1.Click += value2;
				}
			}
		}

		/// <summary>
		/// Clicks run ConfigureOutlookExport. Replacing the item through this property moves that
		/// handler to the new instance.
		/// </summary>
		internal virtual global::System.Windows.Forms.ToolStripMenuItem MicrosoftOutlookToolStripMenuItem1
		{
			get
			{
				return this.microsoftOutlookToolStripMenuItem1;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				global::System.EventHandler value2 = new global::System.EventHandler(this.ConfigureOutlookExport);
				if (this.microsoftOutlookToolStripMenuItem1 != null)
				{
					this.microsoftOutlookToolStripMenuItem1.Click -= value2;
				}
				this.microsoftOutlookToolStripMenuItem1 = value;
				if (this.microsoftOutlookToolStripMenuItem1 != null)
				{
					this.microsoftOutlookToolStripMenuItem1.Click += value2;
				}
			}
		}
	}
}
