using System;
using System.CodeDom.Compiler;
using System.Collections;
using System.ComponentModel;
using System.Diagnostics;
using System.Reflection;
using System.Runtime.CompilerServices;
using System.Runtime.ExceptionServices;
using System.Runtime.InteropServices;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.ApplicationServices;
using Microsoft.VisualBasic.CompilerServices;

namespace App.Dialogs.WindowsMail
{
	[GeneratedCode("MyTemplate", "10.0.0.0")]
	[HideModuleName]
	[StandardModule]
	internal static partial class ProjectModule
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
		internal sealed partial class FormsCollection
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
			public global::App.Export.ExportForm SharedForm16;
			public global::App.Dialogs.DatabaseSetupForm SharedForm20;
			public global::AccountSettings.AboutForm SharedForm30;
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
			public global::App.Dialogs.WindowsMail.WindowsMailOptionsForm SharedForm51;
			public global::App.Dialogs.Tree.FolderTreeForm SharedForm52;
			public global::App.Models.ProgressForm SharedForm53;
			public global::Dialogs.AboutForm SharedForm54;
			public global::App.Dialogs.LiveMail.ScheduleForm SharedForm55;
			public global::Dialogs2.CategoryTreeForm SharedForm56;
			public global::AccountSettings.EditorForm SharedForm57;
			public global::Mail.PasswordEntryForm SharedForm58;
			public global::Models.PasswordShowForm SharedForm59;
			public global::App.Export.ExportProgress m_ExportProgress;
			public global::App.Export.ExportToMbox m_ExportToMbox;
			public global::App.Export.ExportToZipFile m_ExportToZipFile;
			public global::App.Export.ExportToPstFile m_ExportToPstFile;
			public global::App.Export.ExportToOutlook m_ExportToOutlook;
			public global::App.Export.ExportToExchange m_ExportToExchange;
			public global::App.Export.ExportToImap m_ExportToImap;
			public global::App.Export.MoveToFolder m_MoveToFolder;

			[ThreadStatic]
			private static Hashtable formsBeingCreated;

			internal global::App.Export.ExportProgress ExportProgress
			{
				get { return m_ExportProgress = Create__Instance__(m_ExportProgress); }
				set { Dispose__Instance__(ref m_ExportProgress, value); }
			}

			internal global::App.Export.ExportForm ExportToFileFolder
			{
				get { return SharedForm16 = Create__Instance__(SharedForm16); }
				set { Dispose__Instance__(ref SharedForm16, value); }
			}

			internal global::App.Export.ExportToMbox ExportToMbox
			{
				get { return m_ExportToMbox = Create__Instance__(m_ExportToMbox); }
				set { Dispose__Instance__(ref m_ExportToMbox, value); }
			}

			internal global::App.Export.ExportToZipFile ExportToZipFile
			{
				get { return m_ExportToZipFile = Create__Instance__(m_ExportToZipFile); }
				set { Dispose__Instance__(ref m_ExportToZipFile, value); }
			}

			internal global::App.Export.ExportToPstFile ExportToPstFile
			{
				get { return m_ExportToPstFile = Create__Instance__(m_ExportToPstFile); }
				set { Dispose__Instance__(ref m_ExportToPstFile, value); }
			}

			internal global::App.Export.ExportToOutlook ExportToOutlook
			{
				get { return m_ExportToOutlook = Create__Instance__(m_ExportToOutlook); }
				set { Dispose__Instance__(ref m_ExportToOutlook, value); }
			}

			internal global::App.Export.ExportToExchange ExportToExchange
			{
				get { return m_ExportToExchange = Create__Instance__(m_ExportToExchange); }
				set { Dispose__Instance__(ref m_ExportToExchange, value); }
			}

			internal global::App.Export.ExportToImap ExportToImap
			{
				get { return m_ExportToImap = Create__Instance__(m_ExportToImap); }
				set { Dispose__Instance__(ref m_ExportToImap, value); }
			}

			internal global::App.Export.MoveToFolder MoveToFolder
			{
				get { return m_MoveToFolder = Create__Instance__(m_MoveToFolder); }
				set { Dispose__Instance__(ref m_MoveToFolder, value); }
			}

			internal global::Dialogs2.UpdateCheckForm About
			{
				get { return UpdateCheck = Create__Instance__(UpdateCheck); }
				set { Dispose__Instance__(ref UpdateCheck, value); }
			}

			internal global::Base.ColorChooserForm AddOrEditTag
			{
				get { return ColorChooser = Create__Instance__(ColorChooser); }
				set { Dispose__Instance__(ref ColorChooser, value); }
			}

			internal global::App.Export.UserAccountForm AddOrEditUser
			{
				get { return SharedForm04 = Create__Instance__(SharedForm04); }
				set { Dispose__Instance__(ref SharedForm04, value); }
			}

			internal global::App.Models.ProgressForm LoadingMoveDatabase
			{
				get { return SharedForm53 = Create__Instance__(SharedForm53); }
				set { Dispose__Instance__(ref SharedForm53, value); }
			}

			internal global::App.Export.ProfileForm NewProfileDbxFile
			{
				get { return SharedForm32 = Create__Instance__(SharedForm32); }
				set { Dispose__Instance__(ref SharedForm32, value); }
			}

			internal global::Dialogs2.ImportSettingsForm NewProfileEmlFiles
			{
				get { return SharedForm33 = Create__Instance__(SharedForm33); }
				set { Dispose__Instance__(ref SharedForm33, value); }
			}

			internal global::App.AccountSettings.AccountSettingsForm NewProfileExchange
			{
				get { return SharedForm34 = Create__Instance__(SharedForm34); }
				set { Dispose__Instance__(ref SharedForm34, value); }
			}

			internal global::App.Dialogs.AccountSettingsForm NewProfileImap
			{
				get { return SharedForm36 = Create__Instance__(SharedForm36); }
				set { Dispose__Instance__(ref SharedForm36, value); }
			}

			internal global::App.Archive.MboxProfileForm NewProfileMboxFile
			{
				get { return SharedForm38 = Create__Instance__(SharedForm38); }
				set { Dispose__Instance__(ref SharedForm38, value); }
			}

			internal global::ArchiveRuleForms.ProfileSettingsForm NewProfileMozillaBased
			{
				get { return SharedForm39 = Create__Instance__(SharedForm39); }
				set { Dispose__Instance__(ref SharedForm39, value); }
			}

			internal global::App.Dialogs.DeletionSettingsForm NewProfileMsgFiles
			{
				get { return SharedForm41 = Create__Instance__(SharedForm41); }
				set { Dispose__Instance__(ref SharedForm41, value); }
			}

			internal global::App.Core.ArchiveSettingsForm NewProfileOutlook
			{
				get { return SharedForm42 = Create__Instance__(SharedForm42); }
				set { Dispose__Instance__(ref SharedForm42, value); }
			}

			internal global::ArchiveRuleForms.ArchiveRuleForm NewProfileOutlookExpress
			{
				get { return SharedForm43 = Create__Instance__(SharedForm43); }
				set { Dispose__Instance__(ref SharedForm43, value); }
			}

			internal global::AccountSettings.AccountSettingsForm NewProfilePop3
			{
				get { return SharedForm46 = Create__Instance__(SharedForm46); }
				set { Dispose__Instance__(ref SharedForm46, value); }
			}

			internal global::Dialogs2.PstImportForm NewProfilePstFile
			{
				get { return SharedForm47 = Create__Instance__(SharedForm47); }
				set { Dispose__Instance__(ref SharedForm47, value); }
			}

			internal global::App.Dialogs.LiveMail.LiveMailOptionsForm NewProfileWindowsLiveMail
			{
				get { return SharedForm49 = Create__Instance__(SharedForm49); }
				set { Dispose__Instance__(ref SharedForm49, value); }
			}

			internal global::App.Dialogs.WindowsMail.WindowsMailOptionsForm NewProfileWindowsMail
			{
				get { return SharedForm51 = Create__Instance__(SharedForm51); }
				set { Dispose__Instance__(ref SharedForm51, value); }
			}

			internal global::Dialogs.AboutForm Registration
			{
				get { return SharedForm54 = Create__Instance__(SharedForm54); }
				set { Dispose__Instance__(ref SharedForm54, value); }
			}

			internal global::App.Dialogs.LiveMail.ScheduleForm ScheduleSettings
			{
				get { return SharedForm55 = Create__Instance__(SharedForm55); }
				set { Dispose__Instance__(ref SharedForm55, value); }
			}

			internal global::Mail.PasswordEntryForm SettingsSecurityAddFileExtensions
			{
				get { return SharedForm58 = Create__Instance__(SharedForm58); }
				set { Dispose__Instance__(ref SharedForm58, value); }
			}

			/// <summary>
			/// Gives the form, made anew when there is none yet or it has been disposed.
			/// </summary>
			[DebuggerHidden]
			private static T Create__Instance__<T>(T instance) where T : Form, new()
			{
				if (instance != null && !instance.IsDisposed)
				{
					return instance;
				}
				if (formsBeingCreated == null)
				{
					formsBeingCreated = new Hashtable();
				}
				else if (formsBeingCreated.ContainsKey(typeof(T)))
				{
					throw new InvalidOperationException("The form " + typeof(T).Name + " refers to itself while it is being created.");
				}
				formsBeingCreated.Add(typeof(T), null);
				try
				{
					// A check in the form's class constructor refuses before the form exists.
					RuntimeHelpers.RunClassConstructor(typeof(T).TypeHandle);
					return new T();
				}
				catch (TargetInvocationException ex) when (ex.InnerException != null)
				{
					ExceptionDispatchInfo.Capture(ex.InnerException).Throw();
					throw;
				}
				finally
				{
					formsBeingCreated.Remove(typeof(T));
				}
			}

			/// <summary>
			/// Setting a form to null disposes it; no other value can be set.
			/// </summary>
			[DebuggerHidden]
			private static void Dispose__Instance__<T>(ref T instance, T value) where T : Form
			{
				if (value == instance)
				{
					return;
				}
				if (value != null)
				{
					throw new ArgumentException("Property can only be set to null");
				}
				instance.Dispose();
				instance = null;
			}

			/// <summary>
			/// Disposes the forms it holds but the one given, so that none is left for a finalizer to
			/// dispose once its owner has gone.
			/// </summary>
			internal void DisposeForms(Form keep)
			{
				foreach (FieldInfo field in GetType().GetFields())
				{
					Form form = field.GetValue(this) as Form;
					if (form != null && form != keep)
					{
						form.Dispose();
					}
				}
			}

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
