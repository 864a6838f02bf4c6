using System;
using System.Diagnostics;
using System.Windows.Forms;
using Microsoft.VisualBasic.CompilerServices;
using App.Dialogs.WindowsMail;
using App.Models;
using AccountSettings;
using Dialogs;
using Dialogs3;
using Utilities;

namespace App.Settings
{
    internal partial class MainForm : System.Windows.Forms.Form
    {
        private void CreateProfileShortcuts(object a, System.EventArgs b)
        {
            if (Environment.OSVersion.Platform != PlatformID.Win32NT)
            {
                MessageBox.Show("Shortcuts need Windows: no shortcut was made.", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Hand);
                return;
            }
            if (FolderBrowserDialogShortcutLocation.ShowDialog() == DialogResult.OK)
            {
                var selectedProfiles = ListViewProfiles.SelectedItems;
                if (selectedProfiles.Count <= 0)
                {
                    return;
                }

                foreach (ListViewItem profileItem in selectedProfiles)
                {
                    var shellClassId = new Guid(StringTable.Invoke(54369));
                    var shell = (Accounts.IWshShell)Activator.CreateInstance(Type.GetTypeFromCLSID(shellClassId));
                    var shortcut = (WshShortcutInstance)shell.CreateShortcut(string.Concat(FolderBrowserDialogShortcutLocation.SelectedPath, StringTable.Invoke(5488), StringResources.ShortcutText.Replace(StringTable.Invoke(54418), profileItem.Text), StringTable.Invoke(54427)));
                    {
                        var withBlock = (Dialogs.LiveMail.IWshShortcut)shortcut;
                        withBlock.TargetPath = Application.StartupPath + StringTable.Invoke(54436);
                        withBlock.WorkingDirectory = Application.StartupPath;
                        withBlock.Arguments = Conversions.ToString(profileItem.Tag);
                        withBlock.IconLocation = Application.StartupPath + StringTable.Invoke(54465);
                        withBlock.Description = StringResources.ShortcutDescription.Replace(StringTable.Invoke(54494), profileItem.Text);
                        withBlock.Save();
                    }
                }
                FolderBrowserDialogShortcutLocation.Dispose();
            }
            else
            {
                FolderBrowserDialogShortcutLocation.Dispose();
            }
        }

        private void OpenScheduleSettings(object a, System.EventArgs b)
        {
            if (GlobalState.IsDirty)
            {
                var selectedProfiles = ListViewProfiles.SelectedItems;
                var scheduleForm = ProjectModule.Forms.ScheduleSettings;
                scheduleForm.sharedText = Conversions.ToString(selectedProfiles[0].Tag);
                ProjectModule.Forms.ScheduleSettings.ShowDialog();
            }
            else
            {
                ProjectModule.Forms.Registration.ShowDialog();
            }
        }

        private void RemoveProfileSchedule(object a, System.EventArgs b)
        {
            var selectedProfiles = ListViewProfiles.SelectedItems;
            string taskPrefix = StringTable.Invoke(2874) + Application.ProductName + StringTable.Invoke(5304);
            string taskPath = Conversions.ToString(Operators.ConcatenateObject(Operators.ConcatenateObject(taskPrefix, selectedProfiles[0].Tag), StringTable.Invoke(3989)));

            DialogResult d = default(DialogResult);
            d = MessageBox.Show(StringResources.ScheduleAskForTriggerRemoval, StringTable.Invoke(2874) + Environment.UserName, MessageBoxButtons.YesNo, MessageBoxIcon.Question);
            if (d == DialogResult.Yes)
            {
                try
                {
                    if (LicenseValidator.TaskExists(taskPath))
                    {
                        if (LicenseValidator.IsFileSystem(taskPath) && !LicenseValidator.IsSchedulerX64())
                        {
                            var withBlock = new System.Diagnostics.Process();
                            withBlock.StartInfo.FileName = StringTable.Invoke(4114) + Application.StartupPath + StringTable.Invoke(14023);
                            withBlock.StartInfo.Arguments = StringTable.Invoke(54507) + taskPath + StringTable.Invoke(4114);
                            withBlock.StartInfo.WindowStyle = ProcessWindowStyle.Normal;
                            withBlock.Start();
                            withBlock.Dispose();
                        }
                        else
                        {
                            Version v64ver = new Version(LicenseValidator.GetX64MachineExe());
                            Version v86ver = new Version(StringTable.Invoke(54524));

                            if (v64ver > v86ver)
                            {
                                var process = new System.Diagnostics.Process();
                                process.StartInfo.FileName = StringTable.Invoke(4114) + Application.StartupPath + StringTable.Invoke(14023);
                                process.StartInfo.Arguments = StringTable.Invoke(54507) + taskPath + StringTable.Invoke(4114);
                                process.StartInfo.WindowStyle = ProcessWindowStyle.Normal;
                                process.Start();
                                process.Dispose();
                            }
                            else
                            {
                                using (var ts = new Microsoft.Win32.TaskScheduler.TaskService())
                                {
                                    ts.RootFolder.DeleteTask(taskPath, true);
                                }
                                if (LicenseValidator.AddHistoryIfNeeded(MailShelf.UserAction.ProfileSchedule))
                                {
                                    StringDecryptors.SaveHistory(MailShelf.UserAction.ProfileSchedule, Conversions.ToString(Operators.ConcatenateObject(Operators.ConcatenateObject(StringTable.Invoke(54334), selectedProfiles[0].Tag), StringTable.Invoke(54541))));
                                }
                            }
                            RefreshScheduleState();
                        }
                    }
                }
                catch (Exception ex)
                {
                    ProjectData.SetProjectError(ex);
                    var exp = ex;
                    MessageBox.Show(StringTable.Invoke(54562) + exp.Message, StringTable.Invoke(2874) + Environment.UserName, MessageBoxButtons.OK, MessageBoxIcon.Hand);
                    ProjectData.ClearProjectError();
                }
            }
        }

        private void StopProcessTimer(object a, System.EventArgs b)
        {
            TimerProcess1.Stop();
        }

        private void HistoryFromDateChanged(object a, System.EventArgs b)
        {
            if (ComboBoxHistoryDate.SelectedIndex == 9)
            {
                IniSettings.IniWriteString(StringTable.Invoke(51580), StringTable.Invoke(52466), DateTimePickerHistoryFrom.Value.Date.Ticks.ToString());
            }
        }

        private void HistoryToDateChanged(object a, System.EventArgs b)
        {
            if (ComboBoxHistoryDate.SelectedIndex == 9)
            {
                IniSettings.IniWriteString(StringTable.Invoke(51580), StringTable.Invoke(52479), DateTimePickerHistoryTo.Value.Date.AddDays(1.0).AddSeconds(-1.0).Ticks.ToString());
            }
        }

        private void HistoryActionFilterChanged(object a, System.EventArgs b)
        {
            IniSettings.IniWriteString(StringTable.Invoke(51580), StringTable.Invoke(55108), ComboBoxHistoryActions.SelectedIndex.ToString());
        }

        private void SaveMailDisplayOptions(object a, System.EventArgs b)
        {
            if (!col && ((RadioButton)a).Checked)
            {
                LicenseValidator.SaveChoice(IniSettings, StringTable.Invoke(51499), StringTable.Invoke(51855), MailDisplayRadios);
            }
        }

        private void ViewVerticalChanged(object a, System.EventArgs b)
        {
            if (RadioButtonViewVertical.Checked)
            {
                IniSettings.IniWriteString(StringTable.Invoke(51499), StringTable.Invoke(51554), StringTable.Invoke(2997));
                SplitContainerArchiveBrowser.Orientation = Orientation.Vertical;
            }
        }

        private void ViewHorizontalChanged(object a, System.EventArgs b)
        {
            if (RadioButtonViewHorizontal.Checked)
            {
                IniSettings.IniWriteString(StringTable.Invoke(51499), StringTable.Invoke(51554), StringTable.Invoke(3632));
                SplitContainerArchiveBrowser.Orientation = Orientation.Horizontal;
            }
        }

        private void FontNameChanged(object a, System.EventArgs b)
        {
            IniSettings.IniWriteString(StringTable.Invoke(7240), StringTable.Invoke(7283), Conversions.ToString(ComboBoxFontName.SelectedItem));
            LicenseValidator.ApplyMailFont(this);
            EmailViewer1.NeedsRefresh = true;
        }

        private void FontSizeChanged(object a, System.EventArgs b)
        {
            IniSettings.IniWriteString(StringTable.Invoke(7240), StringTable.Invoke(7296), Conversions.ToString(ComboBoxFontSize.SelectedItem));
            LicenseValidator.ApplyMailFont(this);
            EmailViewer1.NeedsRefresh = true;
        }

        private void FontStyleChanged(object a, System.EventArgs b)
        {
            var fontStyleItem = (AccountProfile)ComboBoxFontStyle.SelectedItem;
            IniSettings.IniWriteString(StringTable.Invoke(7240), StringTable.Invoke(7270), Conversions.ToString(fontStyleItem.Value));
            EmailViewer1.NeedsRefresh = true;
        }

        private void TagSelectionChanged(object a, System.EventArgs b)
        {
            if (this.ListViewTags.SelectedItems.Count == 0)
            {
                this.ButtonTagsEdit.Enabled = false;
                this.ButtonTagsDelete.Enabled = false;
            }
            else
            {
                this.ButtonTagsEdit.Enabled = true;
                this.ButtonTagsDelete.Enabled = true;
            }
        }

        private void AddTag(object a, System.EventArgs b)
        {
            ProjectModule.Forms.AddOrEditTag.Accepted = false;
            ProjectModule.Forms.AddOrEditTag.ShowDialog();
            LicenseValidator.ReloadTags(this);
        }

        private void EditTag(object a, System.EventArgs b)
        {
            ProjectModule.Forms.AddOrEditTag.Accepted = true;
            ProjectModule.Forms.AddOrEditTag.ColorName = Conversions.ToString(this.ListViewTags.SelectedItems[0].Tag);
            ProjectModule.Forms.AddOrEditTag.ShowDialog();
            LicenseValidator.ReloadTags(this);
        }

        private void DeleteSelectedTags(object a, System.EventArgs b)
        {
            DialogResult dialogResult = default(DialogResult);
            dialogResult = MessageBox.Show(StringResources.AskForTagDeletion, StringTable.Invoke(2874) + Environment.UserName, MessageBoxButtons.YesNo, MessageBoxIcon.Question);

            if (dialogResult == DialogResult.Yes)
            {
                try
                {
                    LicenseValidator.DeleteSingleTag(Conversions.ToString(this.ListViewTags.SelectedItems[0].Tag));
                    LicenseValidator.DeleteSingleTagFromEmailTag(Conversions.ToString(this.ListViewTags.SelectedItems[0].Tag));
                    if (LicenseValidator.AddHistoryIfNeeded(MailShelf.UserAction.TagDelete))
                    {
                        StringDecryptors.SaveHistory(MailShelf.UserAction.TagDelete, Conversions.ToString(Operators.ConcatenateObject(Operators.ConcatenateObject(StringTable.Invoke(4260), this.ListViewTags.SelectedItems[0].Tag), StringTable.Invoke(7838))));
                    }
                    LicenseValidator.ReloadTags(this);
                }
                catch (Exception ex)
                {
                    ProjectData.SetProjectError(ex);
                    var exp = ex;
                    MessageBox.Show(StringTable.Invoke(56588) + exp.Message, StringTable.Invoke(2874) + Environment.UserName, MessageBoxButtons.OK, MessageBoxIcon.Hand);
                    ProjectData.ClearProjectError();
                }
            }
        }

        private void BlockRemoteContentChanged(object a, System.EventArgs b)
        {
            if (!(EmailAlertsLocked || col))
            {
                LicenseValidator.GetBlockedImagesOption().SetBlockImages(CheckBoxBlockRemoteContent.Checked);
            }
            LicenseValidator.RefreshBlockedImages(this);
        }
    }
}
