/*
 * Event handlers for the settings form's search options and for starting new mail profiles. Each
 * checkbox and size-box handler writes one value into IniSettings through SearchOptionWriter,
 * under a section id shared by all of them. The checkbox handlers and the two filter handlers then
 * call LicenseValidator.RefreshSearch with this form. The profile handlers read a flag set from
 * GetInstalledClients and either show an exclamation box or open a profile form. The Mozilla-based
 * handlers first set public members of the shared NewProfileMozillaBased form so it has them when
 * shown, and the browse handlers check the chosen portable folder for a file before doing so.
 */
namespace App.Settings
{
	internal partial class MainForm : global::System.Windows.Forms.Form
	{
		#region "Functions"
		/// <summary>
		/// Writes the checkbox state as bool.ToString text under key 52376 in section 52271, so
		/// checked stores "True" and unchecked stores "False". The search is refreshed only after
		/// the write.
		/// </summary>
		private void SaveSearchFromOption(global::System.Object sender, global::System.EventArgs e)
		{
			string section = StringTable.Invoke(52271);
			string key = StringTable.Invoke(52376);
			bool isChecked;
			isChecked = this.CheckBoxSearchFrom.Checked;
			string text = isChecked.ToString();
			global::SearchOptionWriter.Write.Invoke(this.IniSettings, section, key, text);
			global::Utilities.LicenseValidator.RefreshSearch(this);
		}
		/// <summary>
		/// Same steps as SaveSearchFromOption, for CheckBoxSearchTo under key 52393. The five
		/// checkbox handlers differ only in the control and the key id.
		/// </summary>
		private void SaveSearchToOption(global::System.Object sender, global::System.EventArgs e)
		{
			string section = StringTable.Invoke(52271);
			string key = StringTable.Invoke(52393);
			bool isChecked;
			isChecked = this.CheckBoxSearchTo.Checked;
			string text = isChecked.ToString();
			global::SearchOptionWriter.Write.Invoke(this.IniSettings, section, key, text);
			global::Utilities.LicenseValidator.RefreshSearch(this);
		}
		/// <summary>
		/// Same pattern for CheckBoxSearchReplyTo, stored under key 52406.
		/// </summary>
		private void SaveSearchReplyToOption(global::System.Object sender, global::System.EventArgs e)
		{
			string section = StringTable.Invoke(52271);
			string key = StringTable.Invoke(52406);
			bool isChecked;
			isChecked = this.CheckBoxSearchReplyTo.Checked;
			string text = isChecked.ToString();
			global::SearchOptionWriter.Write.Invoke(this.IniSettings, section, key, text);
			global::Utilities.LicenseValidator.RefreshSearch(this);
		}
		/// <summary>
		/// Same pattern for CheckBoxSearchCc, stored under key 52427.
		/// </summary>
		private void SaveSearchCcOption(global::System.Object sender, global::System.EventArgs e)
		{
			string section = StringTable.Invoke(52271);
			string key = StringTable.Invoke(52427);
			bool isChecked;
			isChecked = this.CheckBoxSearchCc.Checked;
			string text = isChecked.ToString();
			global::SearchOptionWriter.Write.Invoke(this.IniSettings, section, key, text);
			global::Utilities.LicenseValidator.RefreshSearch(this);
		}
		/// <summary>
		/// Same pattern for CheckBoxSearchBcc, stored under key 52440.
		/// </summary>
		private void SaveSearchBccOption(global::System.Object sender, global::System.EventArgs e)
		{
			string section = StringTable.Invoke(52271);
			string key = StringTable.Invoke(52440);
			bool isChecked;
			isChecked = this.CheckBoxSearchBcc.Checked;
			string text = isChecked.ToString();
			global::SearchOptionWriter.Write.Invoke(this.IniSettings, section, key, text);
			global::Utilities.LicenseValidator.RefreshSearch(this);
		}
		/// <summary>
		/// Saves the box text as it stands, with no filtering and no RefreshSearch call. Only
		/// ApplySearchSizeFilter rewrites the text, and of this pair only that handler refreshes
		/// the search.
		/// </summary>
		private void SaveSearchSize(global::System.Object sender, global::System.EventArgs e)
		{
			string section = StringTable.Invoke(52271);
			string key = StringTable.Invoke(52583);
			string value;
			value = this.TextBoxSearchSize.Text;
			global::SearchOptionWriter.Write.Invoke(this.IniSettings, section, key, value);
		}

		private void ApplySearchSizeFilter(global::System.Object sender, global::System.EventArgs e)
		{
			// The box text is passed to TextReplacer.RegexReplace with a pattern and a replacement
			// string, and the result is written back to the box. The maximum-size box uses the
			// same pattern and replacement.
			global::TextPropertySetter.SetText.Invoke(this.TextBoxSearchSize, global::TextReplacer.RegexReplace.Invoke(new global::System.Text.RegularExpressions.Regex(StringTable.Invoke(52630)), global::TextGetter.TextBoxText.Invoke(this.TextBoxSearchSize), StringTable.Invoke(1609)));
			// The refresh runs after the filtered text has been set back on the box, so it sees
			// the rewritten value.
			global::Utilities.LicenseValidator.RefreshSearch(this);
		}

		/// <summary>
		/// Counterpart of SaveSearchSize for the maximum-size box, stored under key 52600 in the
		/// same section. It also saves unfiltered text and does no refresh.
		/// </summary>
		private void SaveSearchMaxSize(global::System.Object sender, global::System.EventArgs e)
		{
			string section = StringTable.Invoke(52271);
			string key = StringTable.Invoke(52600);
			string value;
			value = this.TextBoxSearchMaxSize.Text;
			global::SearchOptionWriter.Write.Invoke(this.IniSettings, section, key, value);
		}

		private void ApplySearchMaxSizeFilter(global::System.Object sender, global::System.EventArgs e)
		{
			// A new Regex is built from the table pattern on each call, and the result replaces
			// the box text before the refresh.
			global::TextPropertySetter.SetText.Invoke(this.TextBoxSearchMaxSize, global::TextReplacer.RegexReplace.Invoke(new global::System.Text.RegularExpressions.Regex(StringTable.Invoke(52630)), global::TextGetter.TextBoxText.Invoke(this.TextBoxSearchMaxSize), StringTable.Invoke(1609)));
			global::Utilities.LicenseValidator.RefreshSearch(this);
		}

		/// <summary>
		/// Unlike the three Mozilla-based handlers, this one tests its flag positively. When
		/// IsHidden is set, the Live Mail profile form is shown and the handler returns; otherwise
		/// it falls through to the message.
		/// </summary>
		private void CreateLiveMailProfile(global::System.Object sender, global::System.EventArgs e)
		{
			global::Dialogs3.GlobalState.FlagSet installedClients;
			installedClients = global::Utilities.LicenseValidator.GetInstalledClients();
			if (installedClients.IsHidden) {
				global::ComponentLauncher.ShowFormDialog.Invoke(global::App.Dialogs.WindowsMail.ProjectModule.Forms.NewProfileWindowsLiveMail);
				return;
			}
			// The message text is EmailClientNotInstalled with table string 7504 replaced by table
			// string 7623. The caption is table string 2874 joined to the product name, the same
			// caption every error box in these handlers uses.
			global::MessageBoxPresenter.MessageBoxService.Invoke(global::TextReplacer.Replace.Invoke(global::Dialogs.StringResources.EmailClientNotInstalled, StringTable.Invoke(7504), StringTable.Invoke(7623)), global::Concatenation.OfTwo.Invoke(StringTable.Invoke(2874), global::ApplicationContext.ProductName.Invoke()), global::System.Windows.Forms.MessageBoxButtons.OK, global::System.Windows.Forms.MessageBoxIcon.Exclamation);
		}

		private void CreateMozillaProfile(global::System.Object sender, global::System.EventArgs e)
		{
			global::Dialogs3.GlobalState.FlagSet installedClients;
			installedClients = global::Utilities.LicenseValidator.GetInstalledClients();
			// If the IsArchived flag is clear, the message is shown and the handler returns before
			// any member of the shared form is touched.
			if (!installedClients.IsArchived) {
				global::MessageBoxPresenter.MessageBoxService.Invoke(global::TextReplacer.Replace.Invoke(global::Dialogs.StringResources.EmailClientNotInstalled, StringTable.Invoke(7504), StringTable.Invoke(54123)), global::Concatenation.OfTwo.Invoke(StringTable.Invoke(2874), global::ApplicationContext.ProductName.Invoke()), global::System.Windows.Forms.MessageBoxButtons.OK, global::System.Windows.Forms.MessageBoxIcon.Exclamation);
				return;
			}
			// targetFolder is set before ShowFormDialog. This handler does not reset
			// archiveOnStart or archiveFolder, so any values left on the shared form by a browse
			// handler stay in place.
			global::App.Dialogs.WindowsMail.ProjectModule.Forms.NewProfileMozillaBased.targetFolder = StringTable.Invoke(54106);
			global::ComponentLauncher.ShowFormDialog.Invoke(global::App.Dialogs.WindowsMail.ProjectModule.Forms.NewProfileMozillaBased);
		}

		/// <summary>
		/// Lets the user pick a portable install folder. The dialog description is built from
		/// SelectMozillaBasedPortableLocation by replacing table string 54152 with table string
		/// 54123.
		/// </summary>
		private void BrowseMozillaPortableLocation(global::System.Object sender, global::System.EventArgs e)
		{
			global::TextPropertySetter.SetDescription.Invoke(this.FolderBrowserDialogMozillaBasedPortable, global::TextReplacer.Replace.Invoke(global::Dialogs.StringResources.SelectMozillaBasedPortableLocation, StringTable.Invoke(54152), StringTable.Invoke(54123)));
			if (global::ComponentLauncher.ShowCommonDialog.Invoke(this.FolderBrowserDialogMozillaBasedPortable) == global::System.Windows.Forms.DialogResult.OK) {
				// The folder is accepted only if a file exists at SelectedPath with table string
				// 54173 appended directly, so any path separator has to come from that string. For
				// example, a SelectedPath of C:\P is tested as C:\P followed by that suffix.
				if (global::PathValidator.FileExists.Invoke(this.FolderBrowserDialogMozillaBasedPortable.SelectedPath + StringTable.Invoke(54173))) {
					// archiveOnStart, archiveFolder and targetFolder are all set before the form
					// opens. archiveFolder is the selected path plus table string 4105, built the
					// same way as the check path.
					global::App.Dialogs.WindowsMail.ProjectModule.Forms.NewProfileMozillaBased.archiveOnStart = true;
					global::App.Dialogs.WindowsMail.ProjectModule.Forms.NewProfileMozillaBased.archiveFolder = this.FolderBrowserDialogMozillaBasedPortable.SelectedPath + StringTable.Invoke(4105);
					global::App.Dialogs.WindowsMail.ProjectModule.Forms.NewProfileMozillaBased.targetFolder = StringTable.Invoke(54106);
					global::ComponentLauncher.ShowFormDialog.Invoke(global::App.Dialogs.WindowsMail.ProjectModule.Forms.NewProfileMozillaBased);
				} else {
					// A rejected folder passes the dialog to ResourceActions.Dispose before the error
					// box, the same call a cancelled dialog gets. Only a validated folder skips
					// it.
					global::ResourceActions.Dispose.Invoke(this.FolderBrowserDialogMozillaBasedPortable);
					global::MessageBoxPresenter.MessageBoxService.Invoke(global::TextReplacer.Replace.Invoke(global::Dialogs.StringResources.MozillaBasedPortableNotFound, StringTable.Invoke(54152), StringTable.Invoke(54123)), global::Concatenation.OfTwo.Invoke(StringTable.Invoke(2874), global::ApplicationContext.ProductName.Invoke()), global::System.Windows.Forms.MessageBoxButtons.OK, global::System.Windows.Forms.MessageBoxIcon.Hand);
				}
			} else {
				// Any result other than OK only gets the Dispose call, and no message is shown.
				global::ResourceActions.Dispose.Invoke(this.FolderBrowserDialogMozillaBasedPortable);
			}
		}

		/// <summary>
		/// Second Mozilla-based variant. It gates on IsCompressed, puts table string 54211 into the
		/// message and sets targetFolder to table string 54198.
		/// </summary>
		private void CreateMozillaProfileSecond(global::System.Object sender, global::System.EventArgs e)
		{
			global::Dialogs3.GlobalState.FlagSet installedClients;
			installedClients = global::Utilities.LicenseValidator.GetInstalledClients();
			if (!installedClients.IsCompressed) {
				global::MessageBoxPresenter.MessageBoxService.Invoke(global::TextReplacer.Replace.Invoke(global::Dialogs.StringResources.EmailClientNotInstalled, StringTable.Invoke(7504), StringTable.Invoke(54211)), global::Concatenation.OfTwo.Invoke(StringTable.Invoke(2874), global::ApplicationContext.ProductName.Invoke()), global::System.Windows.Forms.MessageBoxButtons.OK, global::System.Windows.Forms.MessageBoxIcon.Exclamation);
				return;
			}
			global::App.Dialogs.WindowsMail.ProjectModule.Forms.NewProfileMozillaBased.targetFolder = StringTable.Invoke(54198);
			global::ComponentLauncher.ShowFormDialog.Invoke(global::App.Dialogs.WindowsMail.ProjectModule.Forms.NewProfileMozillaBased);
		}

		/// <summary>
		/// Same flow as BrowseMozillaPortableLocation, using 54211 in the description and error
		/// text and 54198 as targetFolder. The check-file suffix 54173 and folder suffix 4105 are
		/// the same in all three browse handlers.
		/// </summary>
		private void BrowseMozillaPortableLocationSecond(global::System.Object sender, global::System.EventArgs e)
		{
			global::TextPropertySetter.SetDescription.Invoke(this.FolderBrowserDialogMozillaBasedPortable, global::TextReplacer.Replace.Invoke(global::Dialogs.StringResources.SelectMozillaBasedPortableLocation, StringTable.Invoke(54152), StringTable.Invoke(54211)));
			if (global::ComponentLauncher.ShowCommonDialog.Invoke(this.FolderBrowserDialogMozillaBasedPortable) == global::System.Windows.Forms.DialogResult.OK) {
				if (global::PathValidator.FileExists.Invoke(this.FolderBrowserDialogMozillaBasedPortable.SelectedPath + StringTable.Invoke(54173))) {
					global::App.Dialogs.WindowsMail.ProjectModule.Forms.NewProfileMozillaBased.archiveOnStart = true;
					global::App.Dialogs.WindowsMail.ProjectModule.Forms.NewProfileMozillaBased.archiveFolder = this.FolderBrowserDialogMozillaBasedPortable.SelectedPath + StringTable.Invoke(4105);
					global::App.Dialogs.WindowsMail.ProjectModule.Forms.NewProfileMozillaBased.targetFolder = StringTable.Invoke(54198);
					global::ComponentLauncher.ShowFormDialog.Invoke(global::App.Dialogs.WindowsMail.ProjectModule.Forms.NewProfileMozillaBased);
				} else {
					global::ResourceActions.Dispose.Invoke(this.FolderBrowserDialogMozillaBasedPortable);
					global::MessageBoxPresenter.MessageBoxService.Invoke(global::TextReplacer.Replace.Invoke(global::Dialogs.StringResources.MozillaBasedPortableNotFound, StringTable.Invoke(54152), StringTable.Invoke(54211)), global::Concatenation.OfTwo.Invoke(StringTable.Invoke(2874), global::ApplicationContext.ProductName.Invoke()), global::System.Windows.Forms.MessageBoxButtons.OK, global::System.Windows.Forms.MessageBoxIcon.Hand);
				}
			} else {
				global::ResourceActions.Dispose.Invoke(this.FolderBrowserDialogMozillaBasedPortable);
			}
		}

		/// <summary>
		/// Third variant. It gates on IsEncrypted, and table string 54236 serves both as the text
		/// put into the message and as targetFolder.
		/// </summary>
		private void CreateMozillaProfileThird(global::System.Object sender, global::System.EventArgs e)
		{
			global::Dialogs3.GlobalState.FlagSet installedClients;
			installedClients = global::Utilities.LicenseValidator.GetInstalledClients();
			if (!installedClients.IsEncrypted) {
				global::MessageBoxPresenter.MessageBoxService.Invoke(global::TextReplacer.Replace.Invoke(global::Dialogs.StringResources.EmailClientNotInstalled, StringTable.Invoke(7504), StringTable.Invoke(54236)), global::Concatenation.OfTwo.Invoke(StringTable.Invoke(2874), global::ApplicationContext.ProductName.Invoke()), global::System.Windows.Forms.MessageBoxButtons.OK, global::System.Windows.Forms.MessageBoxIcon.Exclamation);
				return;
			}
			global::App.Dialogs.WindowsMail.ProjectModule.Forms.NewProfileMozillaBased.targetFolder = StringTable.Invoke(54236);
			global::ComponentLauncher.ShowFormDialog.Invoke(global::App.Dialogs.WindowsMail.ProjectModule.Forms.NewProfileMozillaBased);
		}

		/// <summary>
		/// Same flow as the other two browse handlers, with 54236 used for the description, the
		/// error text and targetFolder.
		/// </summary>
		private void BrowseMozillaPortableLocationThird(global::System.Object sender, global::System.EventArgs e)
		{
			global::TextPropertySetter.SetDescription.Invoke(this.FolderBrowserDialogMozillaBasedPortable, global::TextReplacer.Replace.Invoke(global::Dialogs.StringResources.SelectMozillaBasedPortableLocation, StringTable.Invoke(54152), StringTable.Invoke(54236)));
			if (global::ComponentLauncher.ShowCommonDialog.Invoke(this.FolderBrowserDialogMozillaBasedPortable) == global::System.Windows.Forms.DialogResult.OK) {
				if (global::PathValidator.FileExists.Invoke(this.FolderBrowserDialogMozillaBasedPortable.SelectedPath + StringTable.Invoke(54173))) {
					global::App.Dialogs.WindowsMail.ProjectModule.Forms.NewProfileMozillaBased.archiveOnStart = true;
					global::App.Dialogs.WindowsMail.ProjectModule.Forms.NewProfileMozillaBased.archiveFolder = this.FolderBrowserDialogMozillaBasedPortable.SelectedPath + StringTable.Invoke(4105);
					global::App.Dialogs.WindowsMail.ProjectModule.Forms.NewProfileMozillaBased.targetFolder = StringTable.Invoke(54236);
					global::ComponentLauncher.ShowFormDialog.Invoke(global::App.Dialogs.WindowsMail.ProjectModule.Forms.NewProfileMozillaBased);
				} else {
					global::ResourceActions.Dispose.Invoke(this.FolderBrowserDialogMozillaBasedPortable);
					global::MessageBoxPresenter.MessageBoxService.Invoke(global::TextReplacer.Replace.Invoke(global::Dialogs.StringResources.MozillaBasedPortableNotFound, StringTable.Invoke(54152), StringTable.Invoke(54236)), global::Concatenation.OfTwo.Invoke(StringTable.Invoke(2874), global::ApplicationContext.ProductName.Invoke()), global::System.Windows.Forms.MessageBoxButtons.OK, global::System.Windows.Forms.MessageBoxIcon.Hand);
				}
			} else {
				global::ResourceActions.Dispose.Invoke(this.FolderBrowserDialogMozillaBasedPortable);
			}
		}

		/// <summary>
		/// The body is empty, so any event routed here has no effect.
		/// </summary>
		private void HandleEmptyClick(global::System.Object sender, global::System.EventArgs e)
		{
		}

		/// <summary>
		/// This and the next four handlers each open one fixed profile form through
		/// ComponentLauncher.ShowFormDialog. None of them checks installed clients or presets any
		/// form members first.
		/// </summary>
		private void SelectEmlFilesProfile(global::System.Object sender, global::System.EventArgs e)
		{
			global::ComponentLauncher.ShowFormDialog.Invoke(global::App.Dialogs.WindowsMail.ProjectModule.Forms.NewProfileEmlFiles);
		}

		private void SelectMsgFilesProfile(global::System.Object sender, global::System.EventArgs e)
		{
			global::ComponentLauncher.ShowFormDialog.Invoke(global::App.Dialogs.WindowsMail.ProjectModule.Forms.NewProfileMsgFiles);
		}

		private void SelectPstFileProfile(global::System.Object sender, global::System.EventArgs e)
		{
			global::ComponentLauncher.ShowFormDialog.Invoke(global::App.Dialogs.WindowsMail.ProjectModule.Forms.NewProfilePstFile);
		}

		private void SelectDbxFileProfile(global::System.Object sender, global::System.EventArgs e)
		{
			global::ComponentLauncher.ShowFormDialog.Invoke(global::App.Dialogs.WindowsMail.ProjectModule.Forms.NewProfileDbxFile);
		}

		private void SelectMboxFileProfile(global::System.Object sender, global::System.EventArgs e)
		{
			global::ComponentLauncher.ShowFormDialog.Invoke(global::App.Dialogs.WindowsMail.ProjectModule.Forms.NewProfileMboxFile);
		}

		private void HandleFolderUpClick(global::System.Object sender, global::System.EventArgs e)
		{
			// Delegates to GoToParentFolder on this form.
			this.GoToParentFolder();
		}

		private void NavigateToMainMenu(global::System.Object sender, global::System.EventArgs e)
		{
			// Passes this form to LicenseValidator.ShowMainMenu.
			global::Utilities.LicenseValidator.ShowMainMenu(this);
		}
		#endregion
	}

}
