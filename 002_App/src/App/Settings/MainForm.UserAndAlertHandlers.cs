using System;
using System.Collections;
using System.Collections.Generic;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using System.Runtime.CompilerServices;
namespace App.Settings {
    internal partial class MainForm : System.Windows.Forms.Form {
        private void SaveSmimeCertificate(object sender, System.EventArgs e) {
            // Reads the first selected certificate without checking that one is selected, so this
            // handler relies on being reachable only while the certificate list has a selection.
            string certificateName = TextGetter.ToText(EnumeratorCurrentReader.ItemText(ListViewItemGetter.ItemAt(ListViewSelector.SelectedItems(ListViewSettingsCertificates), 0)));
            string format = Utilities.LicenseValidator.GetCertificateFormat(certificateName);
            // The format is compared against two values per branch. Either match picks the filter,
            // and `|` evaluates both comparisons every time.
            bool isMatch = (CultureCompare.CompareString(format, StringTable(56645), false) == 0);
            int comparison = CultureCompare.CompareString(format, StringTable(56650), false);
            int equal = 0;
                if (isMatch | (comparison == equal)) {
                // FilterIndex on a SaveFileDialog is 1-based, so 1, 2 and 3 pick the first, second
                // and third entries of the dialog's filter string.
                FileDialogResultSetter.SetFilterIndex(SaveFileDialogSmimeCertificate, 1);
            }
            else if ((CultureCompare.CompareString(format, StringTable(56655), false) == 0) | (CultureCompare.CompareString(format, StringTable(56660), false) == 0)) {
                FileDialogResultSetter.SetFilterIndex(SaveFileDialogSmimeCertificate, 2);
            }
            else {
                // When none of the six values match, FilterIndex is not assigned. The dialog then
                // keeps whatever index it held from its last use.
                int thirdComparison = CultureCompare.CompareString(format, StringTable(56665), false);
                isMatch = (thirdComparison == 0);
                comparison = CultureCompare.CompareString(format, StringTable(56670), false);
                equal = 0;
                if (isMatch | (comparison == equal)) {
                    FileDialogResultSetter.SetFilterIndex(SaveFileDialogSmimeCertificate, 3);
                }
            }
            // The proposed file name is built from the certificate name, a fixed string and the
            // same format used above, so the name and the chosen filter agree.
            TextPropertySetter.SetFileName(SaveFileDialogSmimeCertificate, Concatenation.OfThree(Utilities.LicenseValidator.GetCertificateName(certificateName), StringTable(4064), format));
            ComponentLauncher.ShowCommonDialog(SaveFileDialogSmimeCertificate);
        }
        private void DeleteSelectedSpamDnsbls(object sender, System.EventArgs e) {
            if (ListViewSpamFilterDNSBL.SelectedItems.Count > 0) {
                // The prompt wording follows the selection count. One item gets the singular
                // question, two or more get the plural.
                string question = (ListViewSpamFilterDNSBL.SelectedItems.Count > 1) ? global::Dialogs.StringResources.AskForDnsblsDeletion : global::Dialogs.StringResources.AskForDnsblDeletion;
                DialogResult answer = MessageBoxPresenter.MessageBoxService(question, Concatenation.OfTwo(StringTable(2874), ApplicationContext.ProductName()), MessageBoxButtons.YesNo, MessageBoxIcon.Question);
                if (answer == DialogResult.Yes) {
                    try {
                        System.Collections.IEnumerator enumerator = default;
                        try {
                            for (enumerator = EnumeratorFactory.Create(ListViewSpamFilterDNSBL.SelectedItems); BooleanValueReader.MoveNext(enumerator); ) {
                                System.Windows.Forms.ListViewItem item = (System.Windows.Forms.ListViewItem)EnumeratorCurrentReader.Current(enumerator);
                                Utilities.LicenseValidator.RemoveDnsbl(TextGetter.ToText(EnumeratorCurrentReader.ItemText(item)));
                                // A log entry is written per removed entry, and only when logging
                                // of spam filter management is switched on.
                                if (Utilities.LicenseValidator.IsActionLogged(MailShelf.UserAction.ManageSpamFilter)) {
                                    global::AccountSettings.StringDecryptors.LogUserAction(MailShelf.UserAction.ManageSpamFilter, TextGetter.ToText(Concatenation.OfObjects(Concatenation.OfObjects(StringTable(4183), EnumeratorCurrentReader.ItemText(item)), StringTable(7838))));
                                }
                            }
                        }
                        finally {
                            // Disposes the enumerator the same way a foreach loop does, so it is
                            // released even when a removal throws.
                            if (enumerator is System.IDisposable) {
                                ResourceActions.DisposeIfAny((enumerator as System.IDisposable));
                            }
                        }
                        // Reloads only after the loop has finished. The list is rebuilt from
                        // stored data and not edited while its SelectedItems collection is being
                        // enumerated.
                        LoadSpamDnsbls();
                    }
                    catch (System.Exception caught) {
                        System.Exception ex = caught;
                        MessageBoxPresenter.MessageBoxService(Concatenation.OfTwo(StringTable(54351), TextGetter.ErrorMessage(ex)), Concatenation.OfTwo(StringTable(2874), ApplicationContext.ProductName()), MessageBoxButtons.OK, MessageBoxIcon.Hand);
                        ErrorRecovery.ApplicationExit();
                    }
                }
            }
        }
        private void ShowAddOrEditUserDialog(object sender, System.EventArgs e) {
            // The profile is set before the shared AddOrEditUser form is shown, so the form opens
            // in the add mode that this value selects.
            App.Dialogs.WindowsMail.ProjectModule.Forms.AddOrEditUser.SelectedProfile = StringTable(4059);
            ComponentLauncher.ShowFormDialog(App.Dialogs.WindowsMail.ProjectModule.Forms.AddOrEditUser);
            Utilities.LicenseValidator.LoadUsers(this);
        }
        private void EditSelectedUser(object sender, System.EventArgs e) {
            // Takes the first selected user only, even when several are selected, and does not
            // check that the selection is non-empty.
            App.Dialogs.WindowsMail.ProjectModule.Forms.AddOrEditUser.SelectedArchive = TextGetter.ToText(EnumeratorCurrentReader.ItemText(ListViewItemGetter.ItemAt(ListViewSelector.SelectedItems(ListViewSettingsUsers), 0)));
            // A different profile value from the add handler opens the same form for editing the
            // user named above.
            App.Dialogs.WindowsMail.ProjectModule.Forms.AddOrEditUser.SelectedProfile = StringTable(4848);
            ComponentLauncher.ShowFormDialog(App.Dialogs.WindowsMail.ProjectModule.Forms.AddOrEditUser);
            Utilities.LicenseValidator.LoadUsers(this);
        }
        private void RemoveSelectedUsers(object sender, System.EventArgs e) {
            if (ListViewSelector.SelectedItems(ListViewSettingsUsers).Count > 0) {
                // Same confirmation pattern as for spam filter entries: nothing changes unless the
                // user answers Yes.
                string question = (ListViewSettingsUsers.SelectedItems.Count > 1) ? global::Dialogs.StringResources.AskForUsersRemoval : global::Dialogs.StringResources.AskForUserRemoval;
                DialogResult answer = MessageBoxPresenter.MessageBoxService(question, Concatenation.OfTwo(StringTable(2874), ApplicationContext.ProductName()), MessageBoxButtons.YesNo, MessageBoxIcon.Question);
                if (answer == DialogResult.Yes) {
                    try {
                        System.Collections.IEnumerator enumerator = default;
                        try {
                            for (enumerator = EnumeratorFactory.Create(ListViewSettingsUsers.SelectedItems); BooleanValueReader.MoveNext(enumerator); ) {
                                System.Windows.Forms.ListViewItem item = (System.Windows.Forms.ListViewItem)EnumeratorCurrentReader.Current(enumerator);
                                // The logged-on user is compared with each selected item. A match
                                // is skipped with a warning, and the other selected users are
                                // still removed.
                                if (ObjectComparison.Equal(EnumeratorCurrentReader.ItemText(item), Dialogs3.GlobalState.Query, false)) {
                                    // This warning appears once for each matching item, and the
                                    // loop carries on.
                                    MessageBoxPresenter.MessageBoxService(global::Dialogs.StringResources.CurrentlyLoggedOnUserNotDeleted, Concatenation.OfTwo(StringTable(2874), ApplicationContext.ProductName()), MessageBoxButtons.OK, MessageBoxIcon.Exclamation);
                                }
                                else {
                                    Utilities.LicenseValidator.RemoveUser(TextGetter.ToText(EnumeratorCurrentReader.ItemText(item)));
                                }
                            }
                        }
                        finally {
                            if (enumerator is System.IDisposable) {
                                ResourceActions.DisposeIfAny((enumerator as System.IDisposable));
                            }
                        }
                        // Reloads the user list once after all removals, whether or not any item
                        // was skipped.
                        Utilities.LicenseValidator.LoadUsers(this);
                    }
                    catch (System.Exception caught) {
                        System.Exception ex = caught;
                        MessageBoxPresenter.MessageBoxService(Concatenation.OfTwo(StringTable(56763), TextGetter.ErrorMessage(ex)), Concatenation.OfTwo(StringTable(2874), ApplicationContext.ProductName()), MessageBoxButtons.OK, MessageBoxIcon.Hand);
                        ErrorRecovery.ApplicationExit();
                    }
                }
            }
        }
        private void EnableSelectedUsers(object sender, System.EventArgs e) {
            if (ListViewSelector.SelectedItems(ListViewSettingsUsers).Count > 0) {
                string question = (ListViewSettingsUsers.SelectedItems.Count > 1) ? global::Dialogs.StringResources.AskForUsersEnable : global::Dialogs.StringResources.AskForUserEnable;
                DialogResult answer = MessageBoxPresenter.MessageBoxService(question, Concatenation.OfTwo(StringTable(2874), ApplicationContext.ProductName()), MessageBoxButtons.YesNo, MessageBoxIcon.Question);
                if (answer == DialogResult.Yes) {
                    try {
                        System.Collections.IEnumerator enumerator = default;
                        try {
                            for (enumerator = EnumeratorFactory.Create(ListViewSettingsUsers.SelectedItems); BooleanValueReader.MoveNext(enumerator); ) {
                                System.Windows.Forms.ListViewItem item = (System.Windows.Forms.ListViewItem)EnumeratorCurrentReader.Current(enumerator);
                                // Enabling is gated on comparing the item text with the logged-on
                                // user value. Unlike removal and disabling, items that fail the
                                // check get no message.
                                if (ValueConverter.ToBoolean(ObjectValueGetter.GetObjectValue(ObjectComparison.NotEqual(EnumeratorCurrentReader.ItemText(item), Dialogs3.GlobalState.Query, false)))) {
                                    global::AccountSettings.StringDecryptors.SetUserEnabled(TextGetter.ToText(EnumeratorCurrentReader.ItemText(item)), true);
                                }
                            }
                        }
                        finally {
                            if (enumerator is System.IDisposable) {
                                ResourceActions.DisposeIfAny((enumerator as System.IDisposable));
                            }
                        }
                        // Reload and error handling follow the same pattern as removal. A failure
                        // partway leaves earlier users enabled and exits the application.
                        Utilities.LicenseValidator.LoadUsers(this);
                    }
                    catch (System.Exception caught) {
                        System.Exception ex = caught;
                        MessageBoxPresenter.MessageBoxService(Concatenation.OfTwo(StringTable(56772), TextGetter.ErrorMessage(ex)), Concatenation.OfTwo(StringTable(2874), ApplicationContext.ProductName()), MessageBoxButtons.OK, MessageBoxIcon.Hand);
                        ErrorRecovery.ApplicationExit();
                    }
                }
            }
        }
        private void DisableSelectedUsers(object sender, System.EventArgs e) {
            if (ListViewSelector.SelectedItems(ListViewSettingsUsers).Count > 0) {
                string question = (ListViewSettingsUsers.SelectedItems.Count > 1) ? global::Dialogs.StringResources.AskForUsersDisable : global::Dialogs.StringResources.AskForUserDisable;
                DialogResult answer = MessageBoxPresenter.MessageBoxService(question, Concatenation.OfTwo(StringTable(2874), ApplicationContext.ProductName()), MessageBoxButtons.YesNo, MessageBoxIcon.Question);
                if (answer == DialogResult.Yes) {
                    try {
                        System.Collections.IEnumerator enumerator = default;
                        try {
                            for (enumerator = EnumeratorFactory.Create(ListViewSettingsUsers.SelectedItems); BooleanValueReader.MoveNext(enumerator); ) {
                                System.Windows.Forms.ListViewItem item = (System.Windows.Forms.ListViewItem)EnumeratorCurrentReader.Current(enumerator);
                                // The logged-on user cannot be disabled here. Every other selected
                                // user is disabled, and the list is reloaded afterwards.
                                bool isCurrentUser = ObjectComparison.Equal(EnumeratorCurrentReader.ItemText(item), Dialogs3.GlobalState.Query, false);
                                if (isCurrentUser) {
                                    MessageBoxPresenter.MessageBoxService(global::Dialogs.StringResources.CurrentlyLoggedOnUserNoDisable, Concatenation.OfTwo(StringTable(2874), ApplicationContext.ProductName()), MessageBoxButtons.OK, MessageBoxIcon.Exclamation);
                                }
                                else {
                                    global::AccountSettings.StringDecryptors.SetUserEnabled(TextGetter.ToText(EnumeratorCurrentReader.ItemText(item)), false);
                                }
                            }
                        }
                        finally {
                            if (enumerator is System.IDisposable) {
                                ResourceActions.DisposeIfAny((enumerator as System.IDisposable));
                            }
                        }
                        Utilities.LicenseValidator.LoadUsers(this);
                    }
                    catch (System.Exception caught) {
                        System.Exception ex = caught;
                        MessageBoxPresenter.MessageBoxService(Concatenation.OfTwo(StringTable(56781), TextGetter.ErrorMessage(ex)), Concatenation.OfTwo(StringTable(2874), ApplicationContext.ProductName()), MessageBoxButtons.OK, MessageBoxIcon.Hand);
                        ErrorRecovery.ApplicationExit();
                    }
                }
            }
        }
        private void ApplyEmailAlertsStateAndRefresh(object sender, System.EventArgs e) {
            // The test button and the options group are enabled separately: the first when alerts
            // can be tested, the second when alerts can be configured.
            EnabledSetter.SetEnabled(ButtonEmailAlertsTest, Utilities.LicenseValidator.CanTestEmailAlerts(this));
            EnabledSetter.SetEnabled(GroupBox32, Utilities.LicenseValidator.IsEmailAlertsConfigurable(this));
            // Unlike the variants without this call, this one also updates the email alerts
            // sidebar.
            Utilities.LicenseValidator.UpdateEmailAlertsSidebar(this);
        }
        private void ApplyEmailAlertsState(object sender, System.EventArgs e) {
            EnabledSetter.SetEnabled(ButtonEmailAlertsTest, Utilities.LicenseValidator.CanTestEmailAlerts(this));
            EnabledSetter.SetEnabled(GroupBox32, Utilities.LicenseValidator.IsEmailAlertsConfigurable(this));
        }
        private void ApplyEmailAlertsStateWithRefresh(object sender, System.EventArgs e) {
            EnabledSetter.SetEnabled(ButtonEmailAlertsTest, Utilities.LicenseValidator.CanTestEmailAlerts(this));
            EnabledSetter.SetEnabled(GroupBox32, Utilities.LicenseValidator.IsEmailAlertsConfigurable(this));
            Utilities.LicenseValidator.UpdateEmailAlertsSidebar(this);
        }
        private void ApplyEmailAlertsStateQuiet(object sender, System.EventArgs e) {
            EnabledSetter.SetEnabled(ButtonEmailAlertsTest, Utilities.LicenseValidator.CanTestEmailAlerts(this));
            EnabledSetter.SetEnabled(GroupBox32, Utilities.LicenseValidator.IsEmailAlertsConfigurable(this));
        }
        private void ApplyEmailAlertsStateRefreshed(object sender, System.EventArgs e) {
            EnabledSetter.SetEnabled(ButtonEmailAlertsTest, Utilities.LicenseValidator.CanTestEmailAlerts(this));
            EnabledSetter.SetEnabled(GroupBox32, Utilities.LicenseValidator.IsEmailAlertsConfigurable(this));
            Utilities.LicenseValidator.UpdateEmailAlertsSidebar(this);
        }
        private void ApplyEmailAlertsStateSilently(object sender, System.EventArgs e) {
            EnabledSetter.SetEnabled(ButtonEmailAlertsTest, Utilities.LicenseValidator.CanTestEmailAlerts(this));
            EnabledSetter.SetEnabled(GroupBox32, Utilities.LicenseValidator.IsEmailAlertsConfigurable(this));
        }
        private void UpdateEmailAlertsGroupEnabled(object sender, System.EventArgs e) {
            // Nothing is updated while EmailAlertsLocked or col is true. Events raised in that
            // state leave the controls as they were.
            if (!EmailAlertsLocked) {
                if (!col) {
                    EnabledSetter.SetEnabled(ButtonEmailAlertsTest, Utilities.LicenseValidator.CanTestEmailAlerts(this));
                    EnabledSetter.SetEnabled(GroupBox32, Utilities.LicenseValidator.IsEmailAlertsConfigurable(this));
                    Utilities.LicenseValidator.UpdateEmailAlertsSidebar(this);
                }
            }
        }
        private void UpdateEmailAlertsGroupEnabledQuiet(object sender, System.EventArgs e) {
            // Same guard as above, but the sidebar is not updated.
            if (!EmailAlertsLocked) {
                if (!col) {
                    EnabledSetter.SetEnabled(ButtonEmailAlertsTest, Utilities.LicenseValidator.CanTestEmailAlerts(this));
                    EnabledSetter.SetEnabled(GroupBox32, Utilities.LicenseValidator.IsEmailAlertsConfigurable(this));
                }
            }
        }
        private void UpdateEmailAlertsGroupAndRefresh(object sender, System.EventArgs e) {
            if (!EmailAlertsLocked) {
                if (!col) {
                    EnabledSetter.SetEnabled(ButtonEmailAlertsTest, Utilities.LicenseValidator.CanTestEmailAlerts(this));
                    EnabledSetter.SetEnabled(GroupBox32, Utilities.LicenseValidator.IsEmailAlertsConfigurable(this));
                    Utilities.LicenseValidator.UpdateEmailAlertsSidebar(this);
                }
            }
        }
        private void UpdateEmailAlertsGroupAndRefreshQuiet(object sender, System.EventArgs e) {
            // Same guard as above, and likewise the sidebar is not updated.
            if (!EmailAlertsLocked) {
                if (!col) {
                    EnabledSetter.SetEnabled(ButtonEmailAlertsTest, Utilities.LicenseValidator.CanTestEmailAlerts(this));
                    EnabledSetter.SetEnabled(GroupBox32, Utilities.LicenseValidator.IsEmailAlertsConfigurable(this));
                }
            }
        }
    }
}
