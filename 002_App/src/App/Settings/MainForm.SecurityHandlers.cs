/*
 * Event handlers for the security page of the settings form copy its controls into settings
 * reached through LicenseValidator. Each flag handler reads one check box and stores it through
 * the object from GetSecuritySettings only when EmailAlertsLocked and col are both false. It then
 * always asks LicenseValidator to refresh that group's controls, so the screen updates even when
 * the write was blocked. Each list handler rebuilds a whole stored list from a multi-line text
 * box, clearing it and then adding one trimmed entry per non-empty line. File extension lists go
 * through a shared add dialog or a confirm-then-remove path, each ending in a list view reload,
 * and two radio buttons choose certificate store 1 or 2.
 */
using System;
using System.Collections;
using System.Collections.Generic;
using App.Dialogs.WindowsMail;
using AccountSettings;
using Dialogs;
using Dialogs2;
using Utilities;

namespace App.Settings
{
    internal partial class MainForm : System.Windows.Forms.Form
    {
        /// <summary>
        /// Runs when the check box changes; the value stored is whatever the control shows at that
        /// moment.
        /// </summary>
        private void SaveRemoteContentExceptionsFlag(object sender, System.EventArgs e)
        {
            // The `&` operator evaluates both flags; the setting is written only when both are
            // false, otherwise the stored value is left untouched.
            if (!this.EmailAlertsLocked & !this.col)
            {
                var x = LicenseValidator.GetSecuritySettings();
                x.SetRemoteContentExceptionsEnabled(BooleanValueReader.CheckBoxChecked.Invoke(this.CheckBoxRemoteContentExceptions));
            }
            // The refresh sits outside the guard, so the remote content controls are redrawn after
            // every toggle, including blocked ones.
            LicenseValidator.RefreshRemoteContentControls(this);
        }
        /// <summary>
        /// Replaces the stored remote content exception list with the text box contents. Clearing
        /// happens on every path, so lines deleted from the text box also disappear from the
        /// settings.
        /// </summary>
        private void SaveRemoteContentExceptionList(object sender, System.EventArgs e)
        {
            // When the whole text equals string 1609, the list is only cleared and nothing is
            // added.
            if (CultureCompare.CompareString.Invoke(TextGetter.TextBoxText.Invoke(this.TextBoxRemoteContentExceptions), StringTable.Invoke(1609), false) == 0)
            {
                LicenseValidator.ClearRemoteContentExceptions();
                return;
            }
            LicenseValidator.ClearRemoteContentExceptions();

            // Go through each line and send it to the settings object
            string[] data = TextSplitter.Split.Invoke(TextGetter.TextBoxText.Invoke(this.TextBoxRemoteContentExceptions), new string[] { ApplicationContext.NewLine.Invoke() }, StringSplitOptions.RemoveEmptyEntries);
            // Splitting on ApplicationContext.NewLine with RemoveEmptyEntries drops blank lines.
            // For example, "a", an empty line and "b" give the two-element array ["a", "b"], so
            // the loop adds two entries.
            int x = 0;
            while (x < data.Length)
            {
                string line = data[x];

                // Replaces string 2900 with string 1609 repeatedly until the line holds no more
                // occurrences, so occurrences produced by one pass are also caught. The cleaned
                // line is then trimmed before it is stored.
                while (TextTester.Contains.Invoke(line, StringTable.Invoke(2900)))
                    line = TextReplacer.Replace.Invoke(line, StringTable.Invoke(2900), StringTable.Invoke(1609));
                // Each line becomes its own entry, in text box order.
                LicenseValidator.AddRemoteContentException(TextGetter.Trim.Invoke(line));
                x += 1;
            }
        }
        /// <summary>
        /// Uses the same guarded write and unconditional refresh as the exceptions flag, for the
        /// remote content restrictions check box.
        /// </summary>
        private void SaveRemoteContentRestrictionsFlag(object sender, System.EventArgs e)
        {
            if (!this.EmailAlertsLocked & !this.col)
            {
                var x = LicenseValidator.GetSecuritySettings();
                x.SetRemoteContentRestrictionsEnabled(BooleanValueReader.CheckBoxChecked.Invoke(this.CheckBoxRemoteContentRestrictions));
            }
            LicenseValidator.RefreshRemoteContentControls(this);
        }
        /// <summary>
        /// Uses the same clear-then-rebuild steps as the exception list, but through
        /// ClearRemoteContentRestrictions and AddRemoteContentRestriction. Editing one text box
        /// never touches the other list.
        /// </summary>
        private void SaveRemoteContentRestrictionList(object sender, System.EventArgs e)
        {
            if (CultureCompare.CompareString.Invoke(TextGetter.TextBoxText.Invoke(this.TextBoxRemoteContentRestrictions), StringTable.Invoke(1609), false) == 0)
            {
                LicenseValidator.ClearRemoteContentRestrictions();
                return;
            }
            LicenseValidator.ClearRemoteContentRestrictions();

            // Go through each line and send it to the settings object
            string[] data = TextSplitter.Split.Invoke(TextGetter.TextBoxText.Invoke(this.TextBoxRemoteContentRestrictions), new string[] { ApplicationContext.NewLine.Invoke() }, StringSplitOptions.RemoveEmptyEntries);
            int x = 0;
            while (x < data.Length)
            {
                string line = data[x];

                // Uses the same repeated replacement and trim as the exception list.
                while (TextTester.Contains.Invoke(line, StringTable.Invoke(2900)))
                    line = TextReplacer.Replace.Invoke(line, StringTable.Invoke(2900), StringTable.Invoke(1609));
                LicenseValidator.AddRemoteContentRestriction(TextGetter.Trim.Invoke(line));
                x += 1;
            }
        }
        /// <summary>
        /// RefreshUrlControls is shared by the ask-to-visit, URL exception and URL restriction
        /// flags, so toggling any one of the three redraws the whole URL group.
        /// </summary>
        private void SaveAskToVisitUrlFlag(object sender, System.EventArgs e)
        {
            if (!this.EmailAlertsLocked & !this.col)
            {
                var x = LicenseValidator.GetSecuritySettings();
                x.SetAskToVisitUrl(BooleanValueReader.CheckBoxChecked.Invoke(this.CheckBoxAskToVisitUrl));
            }
            LicenseValidator.RefreshUrlControls(this);
        }
        /// <summary>
        /// Stores the URL exceptions check box under the same two-flag guard.
        /// </summary>
        private void SaveUrlExceptionsFlag(object sender, System.EventArgs e)
        {
            if (!this.EmailAlertsLocked & !this.col)
            {
                var x = LicenseValidator.GetSecuritySettings();
                x.SetUrlExceptionsEnabled(BooleanValueReader.CheckBoxChecked.Invoke(this.CheckBoxUrlExceptions));
            }
            LicenseValidator.RefreshUrlControls(this);
        }
        /// <summary>
        /// Rebuilds the URL exception list. A text equal to string 1609 just empties it, and
        /// otherwise each non-empty line is cleaned, trimmed and added.
        /// </summary>
        private void SaveUrlExceptionList(object sender, System.EventArgs e)
        {
            if (CultureCompare.CompareString.Invoke(TextGetter.TextBoxText.Invoke(this.TextBoxUrlExceptions), StringTable.Invoke(1609), false) == 0)
            {
                LicenseValidator.ClearUrlExceptions();
                return;
            }
            LicenseValidator.ClearUrlExceptions();

            // Go through each line and send it to the settings object
            string[] data = TextSplitter.Split.Invoke(TextGetter.TextBoxText.Invoke(this.TextBoxUrlExceptions), new string[] { ApplicationContext.NewLine.Invoke() }, StringSplitOptions.RemoveEmptyEntries);
            int x = 0;
            while (x < data.Length)
            {
                string line = data[x];

                while (TextTester.Contains.Invoke(line, StringTable.Invoke(2900)))
                    line = TextReplacer.Replace.Invoke(line, StringTable.Invoke(2900), StringTable.Invoke(1609));
                LicenseValidator.AddUrlException(TextGetter.Trim.Invoke(line));
                x += 1;
            }
        }
        /// <summary>
        /// Stores the URL restrictions check box under the same guard and refreshes the URL group
        /// afterwards.
        /// </summary>
        private void SaveUrlRestrictionsFlag(object sender, System.EventArgs e)
        {
            if (!this.EmailAlertsLocked & !this.col)
            {
                var x = LicenseValidator.GetSecuritySettings();
                x.SetUrlRestrictionsEnabled(BooleanValueReader.CheckBoxChecked.Invoke(this.CheckBoxUrlRestrictions));
            }
            LicenseValidator.RefreshUrlControls(this);
        }
        /// <summary>
        /// Rebuilds the URL restriction list with the same clear, split, replace and trim steps,
        /// feeding AddUrlRestriction.
        /// </summary>
        private void SaveUrlRestrictionList(object sender, System.EventArgs e)
        {
            if (CultureCompare.CompareString.Invoke(TextGetter.TextBoxText.Invoke(this.TextBoxUrlRestrictions), StringTable.Invoke(1609), false) == 0)
            {
                LicenseValidator.ClearUrlRestrictions();
                return;
            }
            LicenseValidator.ClearUrlRestrictions();

            // Go through each line and send it to the settings object
            string[] data = TextSplitter.Split.Invoke(TextGetter.TextBoxText.Invoke(this.TextBoxUrlRestrictions), new string[] { ApplicationContext.NewLine.Invoke() }, StringSplitOptions.RemoveEmptyEntries);
            int x = 0;
            while (x < data.Length)
            {
                string line = data[x];

                while (TextTester.Contains.Invoke(line, StringTable.Invoke(2900)))
                    line = TextReplacer.Replace.Invoke(line, StringTable.Invoke(2900), StringTable.Invoke(1609));
                LicenseValidator.AddUrlRestriction(TextGetter.Trim.Invoke(line));
                x += 1;
            }
        }
        /// <summary>
        /// This flag and both file flags below end in RefreshAttachmentControls, so any of them
        /// updates the attachment group.
        /// </summary>
        private void SaveAskToOpenAttachmentFlag(object sender, System.EventArgs e)
        {
            if (!this.EmailAlertsLocked & !this.col)
            {
                var x = LicenseValidator.GetSecuritySettings();
                x.SetAskToOpenAttachment(BooleanValueReader.CheckBoxChecked.Invoke(this.CheckBoxAskToOpenAttachment));
            }
            LicenseValidator.RefreshAttachmentControls(this);
        }
        /// <summary>
        /// Stores the file exceptions check box only when both guard flags are false.
        /// </summary>
        private void SaveFileExceptionsFlag(object sender, System.EventArgs e)
        {
            if (!this.EmailAlertsLocked & !this.col)
            {
                var x = LicenseValidator.GetSecuritySettings();
                x.SetFileExceptionsEnabled(BooleanValueReader.CheckBoxChecked.Invoke(this.CheckBoxFileExceptions));
            }
            LicenseValidator.RefreshAttachmentControls(this);
        }
        /// <summary>
        /// Stores the file restrictions check box under the same guard.
        /// </summary>
        private void SaveFileRestrictionsFlag(object sender, System.EventArgs e)
        {
            if (!this.EmailAlertsLocked & !this.col)
            {
                var x = LicenseValidator.GetSecuritySettings();
                x.SetFileRestrictionsEnabled(BooleanValueReader.CheckBoxChecked.Invoke(this.CheckBoxFileRestrictions));
            }
            LicenseValidator.RefreshAttachmentControls(this);
        }

        /// <summary>
        /// Opens the shared add-extensions dialog and then reloads the file exception list view.
        /// The dialog result is not checked, so the reload runs whether the dialog was accepted or
        /// cancelled.
        /// </summary>
        private void AddFileExtensionSetting(object sender, System.EventArgs e)
        {
            // The same dialog instance serves the restriction list, which sets this field to
            // string 56619. It therefore has to be set again before every show.
            ProjectModule.Forms.SettingsSecurityAddFileExtensions.enteredPassword = StringTable.Invoke(56597);
            var result = ComponentLauncher.ShowFormDialog.Invoke(ProjectModule.Forms.SettingsSecurityAddFileExtensions);
            LoadFileExceptions();
        }
        /// <summary>
        /// Removes the selected file exceptions after a Yes/No confirmation. Nothing happens when
        /// no item is selected.
        /// </summary>
        private void DeleteFileExceptions(object sender, System.EventArgs e)
        {
            System.Windows.Forms.ListView.SelectedListViewItemCollection selected = ListViewSelector.SelectedItems.Invoke(this.ListViewFileExceptions);
            if (CountGetter.SelectedItemCount.Invoke(selected) > 0)
            {
                string mess = null;
                // The selection count chooses the wording. For example, three selected items use
                // AskForFileExceptionsDeletion, and one item uses AskForFileExceptionDeletion.
                if (CountGetter.SelectedItemCount.Invoke(selected) > 1)
                {
                    mess = StringResources.AskForFileExceptionsDeletion;
                }
                else
                {
                    mess = StringResources.AskForFileExceptionDeletion;
                }
                // The caption is string 2874 joined to the product name. Only a Yes answer leads
                // to removal.
                System.Windows.Forms.DialogResult res = MessageBoxPresenter.MessageBoxService.Invoke(mess, Concatenation.OfTwo.Invoke(StringTable.Invoke(2874), ApplicationContext.ProductName.Invoke()), System.Windows.Forms.MessageBoxButtons.YesNo, System.Windows.Forms.MessageBoxIcon.Question);
                if (res == System.Windows.Forms.DialogResult.Yes)
                {
                    IEnumerator selected_enumerator = null;
                    try
                    {
                        try
                        {
                            // Walks the live selected-items collection and removes one stored
                            // entry per item.
                            selected_enumerator = EnumeratorFactory.GetEnumerator.Invoke(selected);
                            while (BooleanValueReader.MoveNext.Invoke(selected_enumerator))
                            {
                                System.Windows.Forms.ListViewItem item = (System.Windows.Forms.ListViewItem)EnumeratorCurrentReader.Current.Invoke(selected_enumerator);
                                // The item's text is what identifies the stored entry to remove.
                                LicenseValidator.RemoveFileException(TextGetter.ToText.Invoke(EnumeratorCurrentReader.ItemText.Invoke(item)));
                            }
                        }
                        finally
                        {
                            // The finally block disposes the enumerator when it is disposable,
                            // even if a removal throws.
                            if (selected_enumerator is IDisposable)
                            {
                                ResourceActions.DisposeIfAny.Invoke(selected_enumerator as IDisposable);
                            }
                        }
                        // The reload runs only after every removal succeeded, so the list view
                        // then matches the stored list.
                        this.LoadFileExceptions();
                    }
                    catch (Exception ex)
                    {
                        // Any exception from removal, disposal or reload shows string 56610
                        // followed by the error message and then exits the application. The list
                        // view is not reloaded on this path.
                        MessageBoxPresenter.MessageBoxService.Invoke(Concatenation.OfTwo.Invoke(StringTable.Invoke(56610), TextGetter.ErrorMessage.Invoke(ex)), Concatenation.OfTwo.Invoke(StringTable.Invoke(2874), ApplicationContext.ProductName.Invoke()), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand);
                        ErrorRecovery.ApplicationExit.Invoke();
                    }
                }
            }
        }
        /// <summary>
        /// Works like AddFileExtensionSetting but marks the shared dialog with string 56619 and
        /// reloads the file restriction list afterwards.
        /// </summary>
        private void AddFileRestrictionExtension(object sender, System.EventArgs e)
        {
            ProjectModule.Forms.SettingsSecurityAddFileExtensions.enteredPassword = StringTable.Invoke(56619);
            var result = ComponentLauncher.ShowFormDialog.Invoke(ProjectModule.Forms.SettingsSecurityAddFileExtensions);
            LoadFileRestrictions();
        }
        /// <summary>
        /// Uses the same confirm, remove and reload steps as DeleteFileExceptions, applied to the
        /// file restriction list view and RemoveFileRestriction.
        /// </summary>
        private void DeleteFileRestrictions(object sender, System.EventArgs e)
        {
            System.Windows.Forms.ListView.SelectedListViewItemCollection selected = ListViewSelector.SelectedItems.Invoke(this.ListViewFileRestrictions);
            if (CountGetter.SelectedItemCount.Invoke(selected) > 0)
            {
                string mess = null;
                // More than one selected item gives the plural prompt
                // AskForFileRestrictionsDeletion.
                if (CountGetter.SelectedItemCount.Invoke(selected) > 1)
                {
                    mess = StringResources.AskForFileRestrictionsDeletion;
                }
                else
                {
                    mess = StringResources.AskForFileRestrictionDeletion;
                }
                System.Windows.Forms.DialogResult res = MessageBoxPresenter.MessageBoxService.Invoke(mess, Concatenation.OfTwo.Invoke(StringTable.Invoke(2874), ApplicationContext.ProductName.Invoke()), System.Windows.Forms.MessageBoxButtons.YesNo, System.Windows.Forms.MessageBoxIcon.Question);
                if (res == System.Windows.Forms.DialogResult.Yes)
                {
                    IEnumerator selected_enumerator = null;
                    try
                    {
                        try
                        {
                            selected_enumerator = EnumeratorFactory.GetEnumerator.Invoke(selected);
                            while (BooleanValueReader.MoveNext.Invoke(selected_enumerator))
                            {
                                System.Windows.Forms.ListViewItem item = (System.Windows.Forms.ListViewItem)EnumeratorCurrentReader.Current.Invoke(selected_enumerator);
                                LicenseValidator.RemoveFileRestriction(TextGetter.ToText.Invoke(EnumeratorCurrentReader.ItemText.Invoke(item)));
                            }
                        }
                        finally
                        {
                            if (selected_enumerator is IDisposable)
                            {
                                ResourceActions.DisposeIfAny.Invoke(selected_enumerator as IDisposable);
                            }
                        }
                        // Reached only when every RemoveFileRestriction call succeeded.
                        this.LoadFileRestrictions();
                    }
                    catch (Exception ex)
                    {
                        // On failure, shows string 56636 with the error message and exits the
                        // application, as the exception path does.
                        MessageBoxPresenter.MessageBoxService.Invoke(Concatenation.OfTwo.Invoke(StringTable.Invoke(56636), TextGetter.ErrorMessage.Invoke(ex)), Concatenation.OfTwo.Invoke(StringTable.Invoke(2874), ApplicationContext.ProductName.Invoke()), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand);
                        ErrorRecovery.ApplicationExit.Invoke();
                    }
                }
            }
        }
        /// <summary>
        /// Acts only when its radio button has become checked, so the unchecking event does
        /// nothing. Store 1 is then written under the usual two-flag guard.
        /// </summary>
        private void ApplyCertStore1Selection(object sender, System.EventArgs e)
        {
            if (BooleanValueReader.RadioButtonChecked.Invoke(this.RadioButtonCertStore1))
            {
                if (!this.EmailAlertsLocked & !this.col)
                    LicenseValidator.GetCertificateSettings().SetCertificateStore(1);
            }
        }
        /// <summary>
        /// Handles both checking and unchecking, so the certificate list view is enabled only while
        /// store 2 is selected.
        /// </summary>
        private void ApplyCertStore2Selection(object sender, System.EventArgs e)
        {
            if (BooleanValueReader.RadioButtonChecked.Invoke(this.RadioButtonCertStore2))
            {
                EnabledSetter.SetEnabled.Invoke(this.ListViewSettingsCertificates, true);

                // Set the cert store radiobutton
                if (this.EmailAlertsLocked == false & this.col == false)
                    LicenseValidator.GetCertificateSettings().SetCertificateStore(2);
                // Refreshes the certificate controls every time store 2 becomes checked, even when
                // the guard blocked the store write.
                LicenseValidator.RefreshCertificateControls(this);
            }
            else
            {
                // Disables the certificate list whenever store 2 is unchecked, for example when
                // store 1 is picked.
                EnabledSetter.SetEnabled.Invoke(this.ListViewSettingsCertificates, false);
            }
        }
        /// <summary>
        /// Shows the S/MIME certificate open-file dialog through
        /// ComponentLauncher.ShowCommonDialog.
        /// </summary>
        private void BrowseSmimeCertificate(object sender, System.EventArgs e)
        {
            var openFileDialogSmimeCertificate = ComponentLauncher.ShowCommonDialog.Invoke(this.OpenFileDialogSmimeCertificate);
        }
    }
}
