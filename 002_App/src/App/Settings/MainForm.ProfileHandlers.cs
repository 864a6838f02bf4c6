using System;
using System.Windows.Forms;
using Microsoft.VisualBasic.CompilerServices;
using Microsoft.Win32.TaskScheduler;
using App.Dialogs.WindowsMail;
using AccountSettings;
using Dialogs;
using Dialogs3;
using Utilities;

namespace App.Settings
{
internal partial class MainForm : System.Windows.Forms.Form
{
		private void OnEndScheduledTaskClick(object sender, System.EventArgs e)
		{
			System.Windows.Forms.ListView.SelectedListViewItemCollection d = (default(System.Windows.Forms.ListView.SelectedListViewItemCollection));
			d = ListViewProfiles.SelectedItems;
			string profileName = Conversions.ToString(Operators.ConcatenateObject(Operators.ConcatenateObject(StringTable.Invoke(2874) + System.Windows.Forms.Application.ProductName + StringTable.Invoke(5304), d[0].Tag), StringTable.Invoke(3989)));
			System.Windows.Forms.DialogResult messageBoxResult = default(System.Windows.Forms.DialogResult);
			messageBoxResult = MessageBox.Show(StringResources.ScheduleEndTask, StringTable.Invoke(2874) + System.Windows.Forms.Application.ProductName, MessageBoxButtons.YesNo, MessageBoxIcon.Question);
			if (messageBoxResult == System.Windows.Forms.DialogResult.Yes) {
				try {
					Task t = LicenseValidator.FindTask(profileName);
					t.Stop();
					LatestProfilesRefresh();
				} catch ( System.Exception ex ) {
					Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
					System.Exception exc = ex;
					MessageBox.Show(StringTable.Invoke(54307) + exc.Message, StringTable.Invoke(2874) + System.Windows.Forms.Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Hand);
					Microsoft.VisualBasic.CompilerServices.ProjectData.ClearProjectError();
				}
			}
		}

		private void OnEnableScheduledTaskClick(object sender, System.EventArgs e)
		{
			try {
				System.Windows.Forms.ListView.SelectedListViewItemCollection d = (default(System.Windows.Forms.ListView.SelectedListViewItemCollection));
				d = ListViewProfiles.SelectedItems;
				string profileName = Conversions.ToString(Operators.ConcatenateObject(Operators.ConcatenateObject(StringTable.Invoke(2874) + System.Windows.Forms.Application.ProductName + StringTable.Invoke(5304), d[0].Tag), StringTable.Invoke(3989)));
				Task t = LicenseValidator.FindTask(profileName);
				t.Enabled = true;
				LatestProfilesRefresh();
			} catch ( System.Exception ex ) {
				Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
				System.Exception exc = ex;
				MessageBox.Show(StringTable.Invoke(54316) + exc.Message, StringTable.Invoke(2874) + System.Windows.Forms.Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Hand);
				Microsoft.VisualBasic.CompilerServices.ProjectData.ClearProjectError();
			}
		}

		private void OnDisableScheduledTaskClick(object sender, System.EventArgs e)
		{
			try {
				System.Windows.Forms.ListView.SelectedListViewItemCollection d = (default(System.Windows.Forms.ListView.SelectedListViewItemCollection));
				d = ListViewProfiles.SelectedItems;
				string profileName = Conversions.ToString(Operators.ConcatenateObject(Operators.ConcatenateObject(StringTable.Invoke(2874) + System.Windows.Forms.Application.ProductName + StringTable.Invoke(5304), d[0].Tag), StringTable.Invoke(3989)));
				Task t = LicenseValidator.FindTask(profileName);
				t.Enabled = false;
				LatestProfilesRefresh();
			} catch ( System.Exception ex ) {
				Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
				System.Exception exc = ex;
				MessageBox.Show(StringTable.Invoke(54325) + exc.Message, StringTable.Invoke(2874) + System.Windows.Forms.Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Hand);
				Microsoft.VisualBasic.CompilerServices.ProjectData.ClearProjectError();
			}
		}

		private void OnNewProfileClick(object sender, System.EventArgs e)
		{
			//Profile New mit Auswahl des Mail-Clients
			System.Windows.Forms.ListView.SelectedListViewItemCollection d = (default(System.Windows.Forms.ListView.SelectedListViewItemCollection));
			d = ListViewProfiles.SelectedItems;
			string emailClientType = LicenseValidator.GetEmailClientTypeOfProfile(Conversions.ToString(d[0].Tag));
			if (Operators.CompareString(emailClientType, StringTable.Invoke(5131), false) == 0) {
				ProjectModule.Forms.NewProfileImap.isCreatingNewProfileFile = true;
				ProjectModule.Forms.NewProfileImap.ProfileName = Conversions.ToString(d[0].Tag);
				ProjectModule.Forms.NewProfileImap.ShowDialog();
			}
			if (Operators.CompareString(emailClientType, StringTable.Invoke(5140), false) == 0) {
				ProjectModule.Forms.NewProfilePop3.isCreatingNewProfileFile = true;
				ProjectModule.Forms.NewProfilePop3.ProfileName = Conversions.ToString(d[0].Tag);
				ProjectModule.Forms.NewProfilePop3.ShowDialog();
			}
			if (Operators.CompareString(emailClientType, StringTable.Invoke(5149), false) == 0) {
				ProjectModule.Forms.NewProfileExchange.isCreatingNewProfile = true;
				ProjectModule.Forms.NewProfileExchange.ProfileName = Conversions.ToString(d[0].Tag);
				ProjectModule.Forms.NewProfileExchange.ShowDialog();
			}
			if (Operators.CompareString(emailClientType, StringTable.Invoke(5162), false) == 0) {
				GlobalState.FlagSet obj_EmailClientInstalled_1 = LicenseValidator.EmailClientPresent();
				if (obj_EmailClientInstalled_1.IsReadable) {
					ProjectModule.Forms.NewProfileOutlook.isCreatingNewProfile = true;
					ProjectModule.Forms.NewProfileOutlook.ProfileName = Conversions.ToString(d[0].Tag);
					ProjectModule.Forms.NewProfileOutlook.ShowDialog();
				} else {
					MessageBox.Show(StringResources.EmailClientNotInstalled.Replace(StringTable.Invoke(7504), StringTable.Invoke(7517)), StringTable.Invoke(2874) + System.Windows.Forms.Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Exclamation);
				}
			}
			if (Operators.CompareString(emailClientType, StringTable.Invoke(5175), false) == 0) {
				StringDecryptors.StringTable06 mozillaSettings = LicenseValidator.GetMozillaSettings();
				string strEmailClientName = mozillaSettings.GetClientName(Conversions.ToString(d[0].Tag));
				if (Operators.CompareString(strEmailClientName, StringTable.Invoke(54106), false) == 0) {
					GlobalState.FlagSet obj_EmailClientInstalled_2 = LicenseValidator.EmailClientPresent();
					if (obj_EmailClientInstalled_2.IsArchived) {
						ProjectModule.Forms.NewProfileMozillaBased.isCreatingNewProfileFile = true;
						ProjectModule.Forms.NewProfileMozillaBased.ProfileName = Conversions.ToString(d[0].Tag);
						ProjectModule.Forms.NewProfileMozillaBased.MozillaLikeClient = strEmailClientName;
						ProjectModule.Forms.NewProfileMozillaBased.ShowDialog();
					} else {
						MessageBox.Show(StringResources.EmailClientNotInstalled.Replace(StringTable.Invoke(7504), StringTable.Invoke(54123)), StringTable.Invoke(2874) + System.Windows.Forms.Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Exclamation);
					}
				}
				if (Operators.CompareString(strEmailClientName, StringTable.Invoke(54198), false) == 0) {
					GlobalState.FlagSet obj_EmailClientInstalled_2 = LicenseValidator.EmailClientPresent();
					if (obj_EmailClientInstalled_2.IsCompressed) {
						ProjectModule.Forms.NewProfileMozillaBased.isCreatingNewProfileFile = true;
						ProjectModule.Forms.NewProfileMozillaBased.ProfileName = Conversions.ToString(d[0].Tag);
						ProjectModule.Forms.NewProfileMozillaBased.MozillaLikeClient = strEmailClientName;
						ProjectModule.Forms.NewProfileMozillaBased.ShowDialog();
					} else {
						MessageBox.Show(StringResources.EmailClientNotInstalled.Replace(StringTable.Invoke(7504), StringTable.Invoke(54211)), StringTable.Invoke(2874) + System.Windows.Forms.Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Exclamation);
					}
				}
				if (Operators.CompareString(strEmailClientName, StringTable.Invoke(54236), false) == 0) {
					GlobalState.FlagSet obj_EmailClientInstalled_2 = LicenseValidator.EmailClientPresent();
					if (obj_EmailClientInstalled_2.IsEncrypted) {
						ProjectModule.Forms.NewProfileMozillaBased.isCreatingNewProfileFile = true;
						ProjectModule.Forms.NewProfileMozillaBased.ProfileName = Conversions.ToString(d[0].Tag);
						ProjectModule.Forms.NewProfileMozillaBased.MozillaLikeClient = strEmailClientName;
						ProjectModule.Forms.NewProfileMozillaBased.ShowDialog();
					} else {
						MessageBox.Show(StringResources.EmailClientNotInstalled.Replace(StringTable.Invoke(7504), StringTable.Invoke(54236)), StringTable.Invoke(2874) + System.Windows.Forms.Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Exclamation);
					}
				}
			}
			if (Operators.CompareString(emailClientType, StringTable.Invoke(5192), false) == 0) {
				GlobalState.FlagSet obj_EmailClientInstalled_3 = LicenseValidator.EmailClientPresent();
				if (obj_EmailClientInstalled_3.IsHidden) {
					ProjectModule.Forms.NewProfileWindowsLiveMail.isCreatingNewProfile = true;
					ProjectModule.Forms.NewProfileWindowsLiveMail.ProfileName = Conversions.ToString(d[0].Tag);
					ProjectModule.Forms.NewProfileWindowsLiveMail.ShowDialog();
				} else {
					MessageBox.Show(StringResources.EmailClientNotInstalled.Replace(StringTable.Invoke(7504), StringTable.Invoke(7623)), StringTable.Invoke(2874) + System.Windows.Forms.Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Exclamation);
				}
			}
			if (Operators.CompareString(emailClientType, StringTable.Invoke(5213), false) == 0) {
				GlobalState.FlagSet obj_EmailClientInstalled_4 = LicenseValidator.EmailClientPresent();
				if (obj_EmailClientInstalled_4.IsExecutable) {
					ProjectModule.Forms.NewProfileWindowsMail.isCreatingNewProfile = true;
					ProjectModule.Forms.NewProfileWindowsMail.ProfileName = Conversions.ToString(d[0].Tag);
					ProjectModule.Forms.NewProfileWindowsMail.ShowDialog();
				} else {
					MessageBox.Show(StringResources.EmailClientNotInstalled.Replace(StringTable.Invoke(7504), StringTable.Invoke(7572)), StringTable.Invoke(2874) + System.Windows.Forms.Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Exclamation);
				}
			}
			if (Operators.CompareString(emailClientType, StringTable.Invoke(5230), false) == 0) {
				GlobalState.FlagSet obj_EmailClientInstalled_5 = LicenseValidator.EmailClientPresent();
				if (obj_EmailClientInstalled_5.IsWritable) {
					ProjectModule.Forms.NewProfileOutlookExpress.isCreatingNewProfile = true;
					ProjectModule.Forms.NewProfileOutlookExpress.ProfileName = Conversions.ToString(d[0].Tag);
					ProjectModule.Forms.NewProfileOutlookExpress.ShowDialog();
				} else {
					MessageBox.Show(StringResources.EmailClientNotInstalled.Replace(StringTable.Invoke(7504), StringTable.Invoke(54069)), StringTable.Invoke(2874) + System.Windows.Forms.Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Exclamation);
				}
			}
			if (Operators.CompareString(emailClientType, StringTable.Invoke(5251), false) == 0) {
				ProjectModule.Forms.NewProfileMboxFile.isCreatingNewProfileFile = true;
				ProjectModule.Forms.NewProfileMboxFile.ProfileName = Conversions.ToString(d[0].Tag);
				ProjectModule.Forms.NewProfileMboxFile.ShowDialog();
			}
			if (Operators.CompareString(emailClientType, StringTable.Invoke(5260), false) == 0) {
				ProjectModule.Forms.NewProfileDbxFile.isCreatingNewProfileFile = true;
				ProjectModule.Forms.NewProfileDbxFile.ProfileName = Conversions.ToString(d[0].Tag);
				ProjectModule.Forms.NewProfileDbxFile.ShowDialog();
			}
			if (Operators.CompareString(emailClientType, StringTable.Invoke(5265), false) == 0) {
				ProjectModule.Forms.NewProfileEmlFiles.isCreatingNewProfileFile = true;
				ProjectModule.Forms.NewProfileEmlFiles.ProfileName = Conversions.ToString(d[0].Tag);
				ProjectModule.Forms.NewProfileEmlFiles.ShowDialog();
			}
			if (Operators.CompareString(emailClientType, StringTable.Invoke(5278), false) == 0) {
				ProjectModule.Forms.NewProfileMsgFiles.isCreatingNewProfileFile = true;
				ProjectModule.Forms.NewProfileMsgFiles.ProfileName = Conversions.ToString(d[0].Tag);
				ProjectModule.Forms.NewProfileMsgFiles.ShowDialog();
			}
			if (Operators.CompareString(emailClientType, StringTable.Invoke(5291), false) == 0) {
				ProjectModule.Forms.NewProfilePstFile.isCreatingNewProfileFile = true;
				ProjectModule.Forms.NewProfilePstFile.ProfileName = Conversions.ToString(d[0].Tag);
				ProjectModule.Forms.NewProfilePstFile.ShowDialog();
			}
		}

		private void OnDeleteProfilesClick(object sender, System.EventArgs e)
		{
			System.Collections.IEnumerator enumerator = default(System.Collections.IEnumerator);
			System.Windows.Forms.ListView.SelectedListViewItemCollection d = (default(System.Windows.Forms.ListView.SelectedListViewItemCollection));
			d = ListViewProfiles.SelectedItems;
			if (d.Count > 0) {
				string sCondition = "";
				if (d.Count <= 1) {
					sCondition = StringResources.AskForProfileDeletion;
				} else {
					sCondition = StringResources.AskForProfilesDeletion;
				}
				System.Windows.Forms.DialogResult messageBoxResult = MessageBox.Show(sCondition, StringTable.Invoke(2874) + System.Windows.Forms.Application.ProductName, MessageBoxButtons.YesNo, MessageBoxIcon.Question);
				if (messageBoxResult == System.Windows.Forms.DialogResult.Yes) {
					try {
						try {
							enumerator = d.GetEnumerator();
							while (enumerator.MoveNext()) {
								System.Windows.Forms.ListViewItem t = (System.Windows.Forms.ListViewItem)enumerator.Current;
								string sTaskName = Conversions.ToString(t.Tag);
								string sTaskToDelete = string.Concat(new string[] { StringTable.Invoke(2874), System.Windows.Forms.Application.ProductName, StringTable.Invoke(5304), sTaskName, StringTable.Invoke(3989) });
								if (LicenseValidator.IsScheduledTaskExisting(sTaskToDelete)) {
									using (TaskService ts = new TaskService()) {
										ts.RootFolder.DeleteTask(sTaskToDelete, true);
									}
								}
								LicenseValidator.DeleteAccountEntry(sTaskName);
								LicenseValidator.DeleteScheduleEntry(sTaskName);
								LicenseValidator.DeleteTaskEntry(sTaskName);
								LicenseValidator.DeleteImportLogEntry(sTaskName);
								if (LicenseValidator.IsUserActionLoggingEnabled(MailShelf.UserAction.ProfileDelete)) {
									StringDecryptors.StoreLog(MailShelf.UserAction.ProfileDelete, StringTable.Invoke(54334) + sTaskName);
								}
							}
						} finally {
							if (enumerator is System.IDisposable) {
								((System.IDisposable)enumerator).Dispose();
							}
						}
						LatestProfilesRefresh();
					} catch ( System.Exception ex ) {
						Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
						System.Exception exc = ex;
						MessageBox.Show(StringTable.Invoke(54351) + exc.Message, StringTable.Invoke(2874) + System.Windows.Forms.Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Hand);
						Microsoft.VisualBasic.CompilerServices.ProjectData.ClearProjectError();
					}
				}
			}
		}

		private void OnImportProfileClick(object sender, System.EventArgs e)
		{
			this.OpenFileDialogImportProfile.ShowDialog();
		}

		private void OnExportProfileClick(object sender, System.EventArgs e)
		{
			System.Windows.Forms.ListView.SelectedListViewItemCollection selected = ListViewProfiles.SelectedItems;
			string profileName = Conversions.ToString(selected[0].Tag);
			string strEmailProfile = null;
			string emailClientTypeFromProfileData = LicenseValidator.GetEmailClientTypeOfProfile(profileName);
			//IMAP
			if (Operators.CompareString(emailClientTypeFromProfileData, StringTable.Invoke(5131), false) == 0) {
				StringDecryptors.StringTable02 objExportImap = LicenseValidator.GetImapSettings();
				strEmailProfile = objExportImap.ExportProfile(profileName);
			}
			if (Operators.CompareString(emailClientTypeFromProfileData, StringTable.Invoke(5140), false) == 0) {
				StringDecryptors.StringTable03 objExportPop3 = LicenseValidator.GetPop3Settings();
				strEmailProfile = objExportPop3.ExportProfile(profileName);
			}
			//EXCHANGE
			if (Operators.CompareString(emailClientTypeFromProfileData, StringTable.Invoke(5149), false) == 0) {
				StringDecryptors.StringTable04 objExportExchange = LicenseValidator.GetExchangeSettings();
				strEmailProfile = objExportExchange.ExportProfile(profileName);
			}
			//OUTLOOK
			if (Operators.CompareString(emailClientTypeFromProfileData, StringTable.Invoke(5162), false) == 0) {
				StringDecryptors.StringTable05 objExportOutlook = LicenseValidator.GetOutlookSettings();
				strEmailProfile = objExportOutlook.ExportProfile(profileName);
			}
			if (Operators.CompareString(emailClientTypeFromProfileData, StringTable.Invoke(5175), false) == 0) {
				StringDecryptors.StringTable06 objExportMozilla = LicenseValidator.GetMozillaSettings();
				objExportMozilla.GetClientName(profileName);
				objExportMozilla = LicenseValidator.GetMozillaSettings();
				strEmailProfile = objExportMozilla.ExportProfile(profileName);
			}
			//WINDOWS-LIVE-MAIL
			if (Operators.CompareString(emailClientTypeFromProfileData, StringTable.Invoke(5192), false) == 0) {
				StringDecryptors.StringTable07 objExportWindowsLiveMail = LicenseValidator.GetWindowsLiveMailSettings();
				strEmailProfile = objExportWindowsLiveMail.ExportProfile(profileName);
			}
			//WINDOWS-MAIL
			if (Operators.CompareString(emailClientTypeFromProfileData, StringTable.Invoke(5213), false) == 0) {
				StringDecryptors.StringTable08 objExportWindowsMail = LicenseValidator.GetWindowsMailSettings();
				strEmailProfile = objExportWindowsMail.ExportProfile(profileName);
			}
			//OUTLOOK EXPRESS
			if (Operators.CompareString(emailClientTypeFromProfileData, StringTable.Invoke(5230), false) == 0) {
				StringDecryptors.StringTable09 ObjExportOutlookExpress = LicenseValidator.GetOutlookExpressSettings();
				strEmailProfile = ObjExportOutlookExpress.ExportProfile(profileName);
			}
			//MBOX
			if (Operators.CompareString(emailClientTypeFromProfileData, StringTable.Invoke(5251), false) == 0) {
				StringDecryptors.StringTable10 objExportMbox = LicenseValidator.GetMboxSettings();
				strEmailProfile = objExportMbox.ExportProfile(profileName);
			}
			//DBX
			if (Operators.CompareString(emailClientTypeFromProfileData, StringTable.Invoke(5260), false) == 0) {
				StringDecryptors.StringTable11 objExportDbx = LicenseValidator.GetDbxSettings();
				strEmailProfile = objExportDbx.ExportProfile(profileName);
			}
			//EML
			if (Operators.CompareString(emailClientTypeFromProfileData, StringTable.Invoke(5265), false) == 0) {
				StringDecryptors.StringTable12 objExportEml = LicenseValidator.GetEmlSettings();
				strEmailProfile = objExportEml.ExportProfile(profileName);
			}
			//MSG
			if (Operators.CompareString(emailClientTypeFromProfileData, StringTable.Invoke(5278), false) == 0) {
				StringDecryptors.StringTable13 objExportMsg = LicenseValidator.GetMsgSettings();
				strEmailProfile = objExportMsg.ExportProfile(profileName);
			}
			//PST
			if (Operators.CompareString(emailClientTypeFromProfileData, StringTable.Invoke(5291), false) == 0) {
				StringDecryptors.StringTable14 objExportPst = LicenseValidator.GetPstSettings();
				strEmailProfile = objExportPst.ExportProfile(profileName);
			}
			SaveFileDialogExportProfile.FileName = GlobalState.RemoveIllegalCharactersForFileName(strEmailProfile) + StringTable.Invoke(54360);
			this.SaveFileDialogExportProfile.ShowDialog();
		}
}
}
