using System;
using System.CodeDom.Compiler;
using System.Collections;
using System.ComponentModel;
using System.Diagnostics;
using System.Runtime.InteropServices;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.ApplicationServices;
using Microsoft.VisualBasic.CompilerServices;

namespace App.Dialogs.WindowsMail
{
	[GeneratedCode("MyTemplate", "10.0.0.0")]
	[HideModuleName]
	[StandardModule]
	internal static class ProjectModule
	{
		private static readonly ThreadStaticHolder<global::Models.MyComputer> ComputerHolder;

		private static readonly ThreadStaticHolder<global::App.Export.ApplicationInfo> ApplicationHolder;

		private static readonly ThreadStaticHolder<User> UserHolder;

		private static ThreadStaticHolder<FormsCollection> FormsHolder;

		private static readonly ThreadStaticHolder<WebServicesCollection> WebServicesHolder;

		static ProjectModule()
		{
			ComputerHolder = new ThreadStaticHolder<global::Models.MyComputer>();
			ApplicationHolder = new ThreadStaticHolder<global::App.Export.ApplicationInfo>();
			UserHolder = new ThreadStaticHolder<User>();
			FormsHolder = new ThreadStaticHolder<FormsCollection>();
			WebServicesHolder = new ThreadStaticHolder<WebServicesCollection>();
		}

		internal static global::Models.MyComputer Computer
		{
			[DebuggerHidden]
			get { return ComputerHolder.GetInstance; }
		}

		internal static global::App.Export.ApplicationInfo Application
		{
			[DebuggerHidden]
			get { return ApplicationHolder.GetInstance; }
		}

		internal static User User
		{
			[DebuggerHidden]
			get { return UserHolder.GetInstance; }
		}

		internal static FormsCollection Forms
		{
			[DebuggerHidden]
			get { return FormsHolder.GetInstance; }
		}

		[MyGroupCollection("System.Windows.Forms.Form", "Create__Instance__", "Dispose__Instance__", "My.MyProject.Forms")]
		[EditorBrowsable(EditorBrowsableState.Never)]
		internal sealed class FormsCollection
		{
			public global::Dialogs2.UpdateCheckForm UpdateCheck;
			public global::App.Dialogs.NumericInputForm NumericInput;
			public global::Base.ColorChooserForm ColorChooser;
			public global::App.Export.UserAccountForm SharedForm04;
			public global::FileProperties.FilePropertiesForm SharedForm05;
			public global::Dialogs3.ProgressDialogForm SharedForm06;
			public global::Dialogs3.CopyProgressForm SharedForm07;
			public global::Permissions.PrivilegeEditorForm SharedForm08;
			public global::Configuration.ConfigurationForm SharedForm09;
			public global::Utilities.WaitForm SharedForm10;
			public global::Mail.HostedForm11 SharedForm11;
			public global::App.Export.HostedForm12 SharedForm12;
			public global::ColumnSorting.HostedForm13 SharedForm13;
			public global::ah.HostedForm14 SharedForm14;
			public global::App.Accounts.AccountSettingsForm SharedForm15;
			public global::App.Export.ExportForm SharedForm16;
			public global::Models.AccountPickerForm SharedForm17;
			public global::App.Core.ImportForm SharedForm18;
			public global::App.Archive.ArchiveForm SharedForm19;
			public global::App.Dialogs.DatabaseSetupForm SharedForm20;
			public global::App.Export.ScanForm SharedForm21;
			public global::Configuration2.NameCheckForm SharedForm22;
			public global::ArchiveRuleForms.HostedForm23 SharedForm23;
			public global::Dialogs.FileWatchForm SharedForm24;
			public global::AccountSettings.ProgressForm SharedForm25;
			public global::Mail.AboutForm SharedForm26;
			public global::Base.LoadingForm SharedForm27;
			public global::App.Settings.MainForm SharedForm28;
			public global::Dialogs2.HelpForm SharedForm29;
			public global::AccountSettings.AboutForm SharedForm30;
			public global::FileProperties.HostedForm31 SharedForm31;
			public global::App.Export.ProfileForm SharedForm32;
			public global::Dialogs2.ImportSettingsForm SharedForm33;
			public global::App.AccountSettings.AccountSettingsForm SharedForm34;
			public global::App.Core.FolderTreeForm SharedForm35;
			public global::App.Dialogs.AccountSettingsForm SharedForm36;
			public global::App.Core.FolderTreeForm2 SharedForm37;
			public global::App.Archive.MboxProfileForm SharedForm38;
			public global::ArchiveRuleForms.ProfileSettingsForm SharedForm39;
			public global::FileProperties.FolderTreeForm SharedForm40;
			public global::App.Dialogs.DeletionSettingsForm SharedForm41;
			public global::App.Core.ArchiveSettingsForm SharedForm42;
			public global::ArchiveRuleForms.ArchiveRuleForm SharedForm43;
			public global::FileProperties.FolderTreeForm2 SharedForm44;
			public global::Utilities.FolderSelectForm SharedForm45;
			public global::AccountSettings.AccountSettingsForm SharedForm46;
			public global::Dialogs2.PstImportForm SharedForm47;
			public global::App.Core.FolderTreeForm3 SharedForm48;
			public global::App.Dialogs.LiveMail.LiveMailOptionsForm SharedForm49;
			public global::Base.HostedForm50 SharedForm50;
			public global::App.Dialogs.WindowsMail.WindowsMailOptionsForm SharedForm51;
			public global::App.Dialogs.Tree.FolderTreeForm SharedForm52;
			public global::App.Models.ProgressForm SharedForm53;
			public global::Dialogs.AboutForm SharedForm54;
			public global::App.Dialogs.LiveMail.ScheduleForm SharedForm55;
			public global::Dialogs2.CategoryTreeForm SharedForm56;
			public global::AccountSettings.EditorForm SharedForm57;
			public global::Mail.PasswordEntryForm SharedForm58;
			public global::Models.PasswordShowForm SharedForm59;
			public global::App.Accounts.HostedForm60 SharedForm60;
			public global::App.Settings.HostedForm61 SharedForm61;
			public global::ArchiveRuleForms.HostedForm62 SharedForm62;
			public global::ah.HostedForm63 SharedForm63;
			public global::App.Dialogs.Tree.HostedForm64 SharedForm64;
			public global::Configuration.HostedForm65 SharedForm65;

			[ThreadStatic]
			private static Hashtable formsBeingCreated;

			[EditorBrowsable(EditorBrowsableState.Never)]
			[DebuggerHidden]
			public FormsCollection()
			{
			}
		}

		[EditorBrowsable(EditorBrowsableState.Never)]
		[MyGroupCollection("System.Web.Services.Protocols.SoapHttpClientProtocol", "Create__Instance__", "Dispose__Instance__", "")]
		internal sealed class WebServicesCollection
		{
			[EditorBrowsable(EditorBrowsableState.Never)]
			[DebuggerHidden]
			public WebServicesCollection()
			{
			}
		}

		[ComVisible(false)]
		[EditorBrowsable(EditorBrowsableState.Never)]
		internal sealed class ThreadStaticHolder<T> where T : new()
		{
			[ThreadStatic]
			private static T instance;

			internal T GetInstance
			{
				[DebuggerHidden]
				get
				{
					if (instance == null)
					{
						instance = Activator.CreateInstance<T>();
					}
					return instance;
				}
			}

			[DebuggerHidden]
			[EditorBrowsable(EditorBrowsableState.Never)]
			public ThreadStaticHolder()
			{
			}
		}
	}
}
