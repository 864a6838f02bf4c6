using System;
using System.ComponentModel;
using System.Windows.Forms;
using App.Models;
using norroRo.API.WindowsMail;
using Utilities;

namespace App.Dialogs.WindowsMail
{
	internal partial class WindowsMailOptionsForm
	{
		internal bool isCreatingNewProfile;
		internal string ProfileName;

		/// <summary>
		/// Reads the Windows Mail accounts in the background, with the spinner turning, while the
		/// timer keeps Continue off until they are listed.
		/// </summary>
		private void Form_Load(object sender, EventArgs e)
		{
			ComboBoxAccountEmail.Items.Clear();
			Circle_20x202.shown = true;
			Timer1.Start();
			BackgroundWorker1.RunWorkerAsync(WindowsMailAccount.StoreFolder);
		}

		private void BackgroundWorker1_DoWork(object sender, DoWorkEventArgs e)
		{
			foreach (WindowsMailAccount found in WindowsMailAccount.GetAccounts((string)e.Argument))
			{
				BackgroundWorker1.ReportProgress(0, found);
			}
		}

		private void BackgroundWorker1_ProgressChanged(object sender, ProgressChangedEventArgs e)
		{
			WindowsMailAccount found = (WindowsMailAccount)e.UserState;
			ComboBoxAccountEmail.Items.Add(new AccountProfile { displayName = found.Email, Value = found });
		}

		/// <summary>
		/// Once the accounts are listed, the stored profile fills the dialog when it edits one;
		/// else the first account is chosen.
		/// </summary>
		private void BackgroundWorker1_RunWorkerCompleted(object sender, RunWorkerCompletedEventArgs e)
		{
			Circle_20x202.shown = false;
			LicenseValidator.LoadProfileForm(this, ProfileName);
			if (ComboBoxAccountEmail.SelectedIndex < 0 && ComboBoxAccountEmail.Items.Count > 0)
			{
				ComboBoxAccountEmail.SelectedIndex = 0;
			}
		}

		private void Timer1_Tick(object sender, EventArgs e)
		{
			Button1.Enabled = !BackgroundWorker1.IsBusy;
		}

		/// <summary>
		/// Continue needs an account, and the folders to archive when only some are; then the
		/// dialog closes with OK.
		/// </summary>
		private void Button1_Click(object sender, EventArgs e)
		{
			if (LicenseValidator.RequiredFieldsFilled(ComboBoxAccountEmail, RadioButtonSpecificFolders.Checked ? TextBoxIncludedFolders : null))
			{
				DialogResult = DialogResult.OK;
			}
		}

		private void Button2_Click(object sender, EventArgs e)
		{
			DialogResult = DialogResult.Cancel;
		}

		private void RadioButtonFolders_CheckedChanged(object sender, EventArgs e)
		{
			TextBoxIncludedFolders.Enabled = RadioButtonSpecificFolders.Checked;
			TextBoxExcludedFolders.Enabled = RadioButtonAllFolders.Checked;
		}

		private void RadioButtonArchiving_CheckedChanged(object sender, EventArgs e)
		{
			Label33.Visible = RadioButtonDynamicArchiving.Checked;
		}

		private void LinkLabelAddIncluded_LinkClicked(object sender, LinkLabelLinkClickedEventArgs e)
		{
			RadioButtonSpecificFolders.Checked = true;
			TextBoxIncludedFolders.Focus();
		}

		private void CheckBoxArchiveOnlyOlder_CheckedChanged(object sender, EventArgs e)
		{
			RadioButtonArchiveOnlyOlderRange.Enabled = CheckBoxArchiveOnlyOlder.Checked;
			RadioButtonArchiveOnlyOlderDate.Enabled = CheckBoxArchiveOnlyOlder.Checked;
			RadioButtonArchiveOnlyOlder_CheckedChanged(sender, e);
		}

		private void RadioButtonArchiveOnlyOlder_CheckedChanged(object sender, EventArgs e)
		{
			NumericUpDownRangeInterval.Enabled = CheckBoxArchiveOnlyOlder.Checked && RadioButtonArchiveOnlyOlderRange.Checked;
			ComboBoxRangeUnit.Enabled = NumericUpDownRangeInterval.Enabled;
			DateTimePickerDate.Enabled = CheckBoxArchiveOnlyOlder.Checked && RadioButtonArchiveOnlyOlderDate.Checked;
			DateTimePickerTime.Enabled = DateTimePickerDate.Enabled;
		}

		/// <summary>
		/// Choosing how old turns the age limit on.
		/// </summary>
		private void RadioButtonArchiveOnlyOlder_Click(object sender, EventArgs e)
		{
			CheckBoxArchiveOnlyOlder.Checked = true;
		}

		private void ListViewUsers_SelectedIndexChanged(object sender, EventArgs e)
		{
			Label3.Text = ListViewUsers.SelectedItems.Count > 0 ? ListViewUsers.SelectedItems[0].Text : string.Empty;
		}

		private void CheckBoxAllowDuplicates_CheckedChanged(object sender, EventArgs e)
		{
			selectionMade = true;
		}

		private void Form_FormClosed(object sender, FormClosedEventArgs e)
		{
			Timer1.Stop();
			if (DialogResult == DialogResult.OK)
			{
				account = (WindowsMailAccount)((AccountProfile)ComboBoxAccountEmail.SelectedItem).Value;
				selectedAccountName = account.Name;
				LicenseValidator.SaveProfileForm(this, ProfileName ?? account.Email, LicenseValidator.Resolver(5213));
			}
			ProfileName = null;
			isCreatingNewProfile = false;
		}
	}
}
