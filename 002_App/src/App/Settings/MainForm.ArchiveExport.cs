/*
 * MainForm handles events from the archive grid and the archive tree, either saving selected
 * messages through EmailViewer1 or passing the selected archive or folder to an export form. The
 * Exchange, IMAP and Outlook handlers fill fields on a shared dialog from ProjectModule.Forms and
 * show it. After that dialog closes, they open ExportProgress only if CurrentJob is non-null. The
 * Windows Mail and Windows Live Mail handlers skip that dialog: they build a FolderSelection from
 * the selected grid rows and fill ExportProgress themselves. Every export handler derives the same
 * path text from TreeViewArchive.SelectedNode, and the static constructor must pass its license
 * check before any of this can run.
 */
#pragma warning disable CS0109
#pragma warning disable CS0162
#pragma warning disable CS0219
#pragma warning disable CS0436
#pragma warning disable 8073
#pragma warning disable 8601
#pragma warning disable CS1634
#pragma warning disable CS1635
using Microsoft.VisualBasic.CompilerServices;
using System;
using System.Collections;
using System.Collections.Generic;
using System.Diagnostics;
using System.Reflection;
using System.Security;
using System.Windows.Forms;
using App.Archive;
using App.Core;
using App.Dialogs.WindowsMail;
using App.Models;
using Dialogs;
using Dialogs3;
using Models;
using Utilities;

namespace App.Settings
{
	internal partial class MainForm : Form
	{
		/// <summary>
		/// Runs once, before the first use of MainForm. It registers the type, then requires three
		/// things: lrz must return true, its out flag must be true, and the short assembly name
		/// must end with a string-table suffix. A SecurityException thrown from a type initializer
		/// reaches callers as a TypeInitializationException, and MainForm stays unusable for the
		/// rest of the AppDomain.
		/// </summary>
		static MainForm()
		{
			TypeRegistry.hdk(typeof(MainForm));
			bool isValid = false;
			Assembly assembly = AssemblyGetter.ExecutingAssembly.Invoke();
			string assemblyName = TextGetter.AssemblyFullName.Invoke(assembly);
			// The || chain short-circuits, so the out flag is read only after lrz has returned
			// true, and the suffix test runs only when both license results pass.
			if (!LicenseValidator.lrz(assemblyName, true, out isValid) || !isValid || !TextTester.EndsWith.Invoke(TextGetter.AssemblyName.Invoke(assembly), StringTable.Invoke(1610)))
			{
				throw new SecurityException(StringTable.Invoke(1635));
			}
			// These two static values are assigned only when every check above has passed; after a
			// throw they are never set.
			LicenseLevel = 17;
			LicenseChecked = false;
		}

		/// <summary>
		/// Event handler whose only work is to hand this form instance to LicenseValidator.luj.
		/// </summary>
		private void ValidateForm(object sender, EventArgs e)
		{
			MainForm form = this;
			LicenseValidator.luj(form);
		}

		/// <summary>
		/// With zero or one selected rows, the label shows only StatusPrefix. With more rows, it
		/// joins six parts in a fixed order; for example, three rows give StatusPrefix, a
		/// string-table piece, "3", another piece, StringSelected and a final piece.
		/// </summary>
		private void RefreshEmailCount(object sender, EventArgs e)
		{
			int num = DataGridViewArchives.SelectedRows.Count;
			if (num <= 1)
			{
				LabelEmailCount.Text = StatusPrefix;
			}
			else
			{
				// Only the multi-row branch passes the viewer to lvx and disables it. This method
				// does not re-enable the viewer when the selection drops back to one row.
				LicenseValidator.lvx(EmailViewer1);
				EnabledSetter.SetEnabled.Invoke(EmailViewer1, false);
				Label labelEmailCount = LabelEmailCount;
				string[] obj = new string[6]
				{
					StatusPrefix,
					null,
					null,
					null,
					null,
					null
				};
				obj[1] = StringTable.Invoke(5304);
				obj[2] = num.ToString();
				obj[3] = StringTable.Invoke(2900);
				obj[4] = StringResources.StringSelected;
				obj[5] = StringTable.Invoke(3989);
				labelEmailCount.Text = string.Concat(obj);
			}
		}

		/// <summary>
		/// Handles each selected row in turn, so selecting several rows produces one prompt or one
		/// save dialog per row. The value in column 8 goes through lii and then lxq, and that
		/// result decides between the trial prompt and the save dialog.
		/// </summary>
		private void OpenSelectedArchives(object sender, EventArgs e)
		{
			IEnumerator enumerator = null;
			try
			{
				enumerator = DataGridViewArchives.SelectedRows.GetEnumerator();
				while (enumerator.MoveNext())
				{
					DataGridViewRow dataGridViewRow = (DataGridViewRow)enumerator.Current;
					// The row is read again through DataGridViewArchives.Rows by index, not
					// through dataGridViewRow directly; both refer to the same grid row.
					if (LicenseValidator.lxq(LicenseValidator.lii(Conversions.ToString(DataGridViewArchives.Rows[dataGridViewRow.Index].Cells[8].Value))))
					{
						// A string-table placeholder in the restriction text is replaced with the
						// product name. The caption is a fixed prefix followed by the product
						// name.
						DialogResult dialogResult = MessageBox.Show(StringResources.TrialRestrictionSave.Replace(StringTable.Invoke(7360), ApplicationContext.ProductName.Invoke()), string.Concat(StringTable.Invoke(2874), ApplicationContext.ProductName.Invoke()), MessageBoxButtons.YesNo, MessageBoxIcon.Question);
						if (dialogResult == DialogResult.Yes)
						{
							try
							{
								// LateCall with a null instance and typeof(Process) calls a static
								// Process member whose name comes from the string table. Setting
								// copyBack to true lets a by-ref change to the argument flow back,
								// and GlobalState.Context is updated only if that flag is still
								// set afterwards.
								object[] arguments = new object[1];
								arguments[0] = ObjectValueGetter.GetObjectValue.Invoke(GlobalState.Context);
								bool[] copyBack = new bool[1];
								copyBack[0] = true;
								NewLateBinding.LateCall(null, typeof(Process), StringTable.Invoke(7385), arguments, null, null, copyBack, true);
								if (copyBack[0])
								{
									GlobalState.Context = ObjectValueGetter.GetObjectValue.Invoke(arguments[0]);
								}
							}
							catch (Exception ex)
							{
								// A failed call shows the exception message and is then cleared
								// from the VB Err state, so the loop moves on to the next selected
								// row.
								ProjectData.SetProjectError(ex);
								MessageBox.Show(string.Concat(StringTable.Invoke(52257), TextGetter.ErrorMessage.Invoke(ex)), string.Concat(StringTable.Invoke(2874), ApplicationContext.ProductName.Invoke()), MessageBoxButtons.OK, MessageBoxIcon.Hand);
								ProjectData.ClearProjectError();
							}
						}
					}
					else
					{
						// Column 1 of the row, passed through GlobalState.MessageFileName, seeds the viewer's
						// save dialog before it is launched.
						TextPropertySetter.SetFileName.Invoke(EmailViewer1.SaveFileDialog1, GlobalState.MessageFileName(Conversions.ToString(DataGridViewArchives.Rows[dataGridViewRow.Index].Cells[1].Value)));
						// FileToSave is set from column 8 before the dialog opens. Anything that
						// happens after the dialog closes is left to EmailViewer1.
						EmailViewer1.FileToSave = Conversions.ToString(DataGridViewArchives.Rows[dataGridViewRow.Index].Cells[8].Value);
						ComponentLauncher.ShowCommonDialog.Invoke(EmailViewer1.SaveFileDialog1);
					}
				}
			}
			finally
			{
				// Runs even when a message box or dialog inside the loop throws, so the row
				// enumerator is always released.
				if (enumerator is IDisposable)
				{
					((IDisposable)enumerator).Dispose();
				}
			}
		}

		/// <summary>
		/// The path text starts as a string-table default. For either of two node names, it becomes
		/// the archive node's text joined with the selected node's Tag. For a third node name whose
		/// Tag matches a string-table value, it becomes the archive node's text, a separator and
		/// the selected node's text. When neither case matches, the default text is kept and azh is
		/// left as the shared form last held it.
		/// </summary>
		private void ConfigureExchangeExport(object sender, EventArgs e)
		{
			string text = StringTable.Invoke(1609);
			// The | operator evaluates both comparisons. CompareString with false does a binary,
			// case-sensitive compare, and treats Nothing the same as an empty string.
			if (Operators.CompareString(TextGetter.NodeName.Invoke(TreeViewArchive.SelectedNode), StringTable.Invoke(51825), false) == 0 | Operators.CompareString(TextGetter.NodeName.Invoke(TreeViewArchive.SelectedNode), StringTable.Invoke(51838), false) == 0)
			{
				text = Conversions.ToString(Concatenation.OfObjects.Invoke(TextGetter.NodeText.Invoke(LicenseValidator.GetArchiveNode(TreeViewArchive.SelectedNode)), TreeViewArchive.SelectedNode.Tag));
				// The check is for a string-table suffix, but Left always removes exactly one
				// character. For example, a 12-character text ending in the suffix becomes its
				// first 11 characters.
				if (TextTester.EndsWith.Invoke(text, StringTable.Invoke(5488)))
				{
					text = StringSlicer.Left.Invoke(text, text.Length - 1);
				}
				// ExportToExchange is one shared instance, so these fields must be set before
				// ShowDialog reads them.
				ProjectModule.Forms.ExportToExchange.azh = TextGetter.NodeToolTip.Invoke(LicenseValidator.GetArchiveNode(TreeViewArchive.SelectedNode));
			}
			else if (Operators.CompareString(TextGetter.NodeName.Invoke(TreeViewArchive.SelectedNode), StringTable.Invoke(51791), false) == 0 && ObjectComparison.Equal.Invoke(TreeViewArchive.SelectedNode.Tag, StringTable.Invoke(51804), false))
			{
				text = string.Concat(TextGetter.NodeText.Invoke(LicenseValidator.GetArchiveNode(TreeViewArchive.SelectedNode)), StringTable.Invoke(52266), TextGetter.NodeText.Invoke(TreeViewArchive.SelectedNode));
				ProjectModule.Forms.ExportToExchange.azh = StringTable.Invoke(2825);
			}
			ProjectModule.Forms.ExportToExchange.azk = text;
			ProjectModule.Forms.ExportToExchange.azj = StringTable.Invoke(7477);
			// ShowDialog blocks until the export form closes, so CurrentJob is checked only
			// afterwards.
			ProjectModule.Forms.ExportToExchange.ShowDialog();
			// The progress form opens only while its CurrentJob field is non-null. If the export
			// dialog leaves CurrentJob null, no progress is shown.
			if (ProjectModule.Forms.ExportProgress.CurrentJob != null)
			{
				ProjectModule.Forms.ExportProgress.ShowDialog();
			}
		}

		/// <summary>
		/// Follows the same steps as the Exchange handler, writing to ExportToImap's bbm, bbp and
		/// bbo fields instead of azh, azk and azj.
		/// </summary>
		private void ConfigureImapExport(object sender, EventArgs e)
		{
			string text = StringTable.Invoke(1609);
			if (Operators.CompareString(TextGetter.NodeName.Invoke(TreeViewArchive.SelectedNode), StringTable.Invoke(51825), false) == 0 | Operators.CompareString(TextGetter.NodeName.Invoke(TreeViewArchive.SelectedNode), StringTable.Invoke(51838), false) == 0)
			{
				text = Conversions.ToString(Concatenation.OfObjects.Invoke(TextGetter.NodeText.Invoke(LicenseValidator.GetArchiveNode(TreeViewArchive.SelectedNode)), TreeViewArchive.SelectedNode.Tag));
				if (TextTester.EndsWith.Invoke(text, StringTable.Invoke(5488)))
				{
					text = StringSlicer.Left.Invoke(text, text.Length - 1);
				}
				ProjectModule.Forms.ExportToImap.bbm = TextGetter.NodeToolTip.Invoke(LicenseValidator.GetArchiveNode(TreeViewArchive.SelectedNode));
			}
			else if (Operators.CompareString(TextGetter.NodeName.Invoke(TreeViewArchive.SelectedNode), StringTable.Invoke(51791), false) == 0 && ObjectComparison.Equal.Invoke(TreeViewArchive.SelectedNode.Tag, StringTable.Invoke(51804), false))
			{
				text = string.Concat(TextGetter.NodeText.Invoke(LicenseValidator.GetArchiveNode(TreeViewArchive.SelectedNode)), StringTable.Invoke(52266), TextGetter.NodeText.Invoke(TreeViewArchive.SelectedNode));
				ProjectModule.Forms.ExportToImap.bbm = StringTable.Invoke(2825);
			}
			ProjectModule.Forms.ExportToImap.bbp = text;
			ProjectModule.Forms.ExportToImap.bbo = StringTable.Invoke(7477);
			ProjectModule.Forms.ExportToImap.ShowDialog();
			// As in the Exchange handler, the progress form opens only when the IMAP dialog has
			// left a non-null CurrentJob.
			if (ProjectModule.Forms.ExportProgress.CurrentJob != null)
			{
				ProjectModule.Forms.ExportProgress.ShowDialog();
			}
		}

		/// <summary>
		/// Reads a fresh FlagSet from low() on every click. If IsReadable is false, no export form
		/// opens and only a warning is shown. Otherwise it follows the Exchange steps using
		/// ExportToOutlook's bdh, bdk and bdj fields.
		/// </summary>
		private void ConfigureOutlookExport(object sender, EventArgs e)
		{
			GlobalState.FlagSet flags = LicenseValidator.low();
			if (flags.IsReadable)
			{
				string text = StringTable.Invoke(1609);
				if (Operators.CompareString(TextGetter.NodeName.Invoke(TreeViewArchive.SelectedNode), StringTable.Invoke(51825), false) == 0 | Operators.CompareString(TextGetter.NodeName.Invoke(TreeViewArchive.SelectedNode), StringTable.Invoke(51838), false) == 0)
				{
					text = Conversions.ToString(Concatenation.OfObjects.Invoke(TextGetter.NodeText.Invoke(LicenseValidator.GetArchiveNode(TreeViewArchive.SelectedNode)), TreeViewArchive.SelectedNode.Tag));
					if (TextTester.EndsWith.Invoke(text, StringTable.Invoke(5488)))
					{
						text = StringSlicer.Left.Invoke(text, text.Length - 1);
					}
					ProjectModule.Forms.ExportToOutlook.bdh = TextGetter.NodeToolTip.Invoke(LicenseValidator.GetArchiveNode(TreeViewArchive.SelectedNode));
				}
				else if (Operators.CompareString(TextGetter.NodeName.Invoke(TreeViewArchive.SelectedNode), StringTable.Invoke(51791), false) == 0 && ObjectComparison.Equal.Invoke(TreeViewArchive.SelectedNode.Tag, StringTable.Invoke(51804), false))
				{
					text = string.Concat(TextGetter.NodeText.Invoke(LicenseValidator.GetArchiveNode(TreeViewArchive.SelectedNode)), StringTable.Invoke(52266), TextGetter.NodeText.Invoke(TreeViewArchive.SelectedNode));
					ProjectModule.Forms.ExportToOutlook.bdh = StringTable.Invoke(2825);
				}
				ProjectModule.Forms.ExportToOutlook.bdk = text;
				ProjectModule.Forms.ExportToOutlook.bdj = StringTable.Invoke(7477);
				ProjectModule.Forms.ExportToOutlook.ShowDialog();
				if (ProjectModule.Forms.ExportProgress.CurrentJob != null)
				{
					ProjectModule.Forms.ExportProgress.ShowDialog();
				}
			}
			else
			{
				// A string-table placeholder in EmailClientNotInstalled is replaced with a value
				// specific to this handler. The Windows Mail and Windows Live Mail handlers
				// substitute different values.
				MessageBox.Show(StringResources.EmailClientNotInstalled.Replace(StringTable.Invoke(7504), StringTable.Invoke(7517)), string.Concat(StringTable.Invoke(2874), ApplicationContext.ProductName.Invoke()), MessageBoxButtons.OK, MessageBoxIcon.Exclamation);
			}
		}

		/// <summary>
		/// Gated on IsExecutable, then on a Yes answer to the confirmation. Unlike the dialog-based
		/// exports, it builds the FolderSelection here and assigns CurrentJob itself, so no
		/// intermediate export dialog is shown.
		/// </summary>
		private void ExportToWindowsMail(object sender, EventArgs e)
		{
			GlobalState.FlagSet flags = LicenseValidator.low();
			if (flags.IsExecutable)
			{
				DialogResult dialogResult = MessageBox.Show(StringResources.AskForWindowsMailEmailsExport, string.Concat(StringTable.Invoke(2874), ApplicationContext.ProductName.Invoke()), MessageBoxButtons.YesNo, MessageBoxIcon.Question);
				if (dialogResult == DialogResult.Yes)
				{
					// The account object's Label is GlobalState.Signature followed by a
					// string-table suffix.
					ContactInfo contactInfo = new ContactInfo
					{
						Label = string.Concat(GlobalState.Signature, StringTable.Invoke(7551))
					};
					List<string> list = new List<string>();
					IEnumerator enumerator = null;
					try
					{
						enumerator = DataGridViewArchives.SelectedRows.GetEnumerator();
						while (enumerator.MoveNext())
						{
							DataGridViewRow dataGridViewRow = (DataGridViewRow)enumerator.Current;
							// Each key is column 0, a separator and column 8. Rows that produce
							// the same key are stored once, in the order they were first seen. For
							// example, two selected rows with equal columns 0 and 8 yield one
							// entry.
							string left = Conversions.ToString(DataGridViewArchives.Rows[dataGridViewRow.Index].Cells[0].Value);
							string right = Conversions.ToString(DataGridViewArchives.Rows[dataGridViewRow.Index].Cells[8].Value);
							if (!list.Contains(string.Concat(left, StringTable.Invoke(5437), right)))
							{
								list.Add(string.Concat(left, StringTable.Invoke(5437), right));
							}
						}
					}
					finally
					{
						if (enumerator is IDisposable)
						{
							((IDisposable)enumerator).Dispose();
						}
					}
					// This carries the export kind, the account object and the de-duplicated keys
					// to the progress form through CurrentJob.
					FolderSelection folderSelection = new FolderSelection();
					folderSelection.folderInfo = ExportKind.WindowsMail;
					folderSelection.AccountObject = contactInfo;
					folderSelection.selectedFolders = list;
					// In the first node case, axg gets the archive node's tooltip and axh gets the
					// same tooltip passed through RemoveIllegalCharacters. In the second case,
					// only axg is set, to a fixed string, and axh keeps its previous value.
					string text = StringTable.Invoke(1609);
					if (Operators.CompareString(TextGetter.NodeName.Invoke(TreeViewArchive.SelectedNode), StringTable.Invoke(51825), false) == 0 | Operators.CompareString(TextGetter.NodeName.Invoke(TreeViewArchive.SelectedNode), StringTable.Invoke(51838), false) == 0)
					{
						text = Conversions.ToString(Concatenation.OfObjects.Invoke(TextGetter.NodeText.Invoke(LicenseValidator.GetArchiveNode(TreeViewArchive.SelectedNode)), TreeViewArchive.SelectedNode.Tag));
						if (TextTester.EndsWith.Invoke(text, StringTable.Invoke(5488)))
						{
							text = StringSlicer.Left.Invoke(text, text.Length - 1);
						}
						ProjectModule.Forms.ExportProgress.axg = TextGetter.NodeToolTip.Invoke(LicenseValidator.GetArchiveNode(TreeViewArchive.SelectedNode));
						ProjectModule.Forms.ExportProgress.axh = LicenseValidator.RemoveIllegalCharacters(TextGetter.NodeToolTip.Invoke(LicenseValidator.GetArchiveNode(TreeViewArchive.SelectedNode)));
					}
					else if (Operators.CompareString(TextGetter.NodeName.Invoke(TreeViewArchive.SelectedNode), StringTable.Invoke(51791), false) == 0 && ObjectComparison.Equal.Invoke(TreeViewArchive.SelectedNode.Tag, StringTable.Invoke(51804), false))
					{
						text = string.Concat(TextGetter.NodeText.Invoke(LicenseValidator.GetArchiveNode(TreeViewArchive.SelectedNode)), StringTable.Invoke(52266), TextGetter.NodeText.Invoke(TreeViewArchive.SelectedNode));
						ProjectModule.Forms.ExportProgress.axg = StringTable.Invoke(2825);
					}
					// The path text is stored before CurrentJob, so it is in place when the progress
					// form opens.
					ProjectModule.Forms.ExportProgress.axf = text;
					ProjectModule.Forms.ExportProgress.CurrentJob = folderSelection;
					// Uses the same guard as the dialog-based handlers; here CurrentJob was
					// assigned a new FolderSelection just above.
					if (ProjectModule.Forms.ExportProgress.CurrentJob != null)
					{
						ProjectModule.Forms.ExportProgress.ShowDialog();
					}
				}
			}
			else
			{
				MessageBox.Show(StringResources.EmailClientNotInstalled.Replace(StringTable.Invoke(7504), StringTable.Invoke(7572)), string.Concat(StringTable.Invoke(2874), ApplicationContext.ProductName.Invoke()), MessageBoxButtons.OK, MessageBoxIcon.Exclamation);
			}
		}

		/// <summary>
		/// Matches the Windows Mail handler with three differences: it is gated on IsHidden, the
		/// account object is a ProxyInfo whose Proxy is GlobalState.Code plus a string-table
		/// suffix, and the job is tagged ExportKind.WindowsLiveMail.
		/// </summary>
		private void ExportToWindowsLiveMail(object sender, EventArgs e)
		{
			GlobalState.FlagSet flags = LicenseValidator.low();
			if (flags.IsHidden)
			{
				DialogResult dialogResult = MessageBox.Show(StringResources.AskForWindowsLiveMailEmailsExport, string.Concat(StringTable.Invoke(2874), ApplicationContext.ProductName.Invoke()), MessageBoxButtons.YesNo, MessageBoxIcon.Question);
				if (dialogResult == DialogResult.Yes)
				{
					ProxyInfo proxyInfo = new ProxyInfo
					{
						Proxy = string.Concat(GlobalState.Code, StringTable.Invoke(7598))
					};
					List<string> list = new List<string>();
					IEnumerator enumerator = null;
					try
					{
						enumerator = DataGridViewArchives.SelectedRows.GetEnumerator();
						while (enumerator.MoveNext())
						{
							DataGridViewRow dataGridViewRow = (DataGridViewRow)enumerator.Current;
							// Builds keys with the same column 0, separator and column 8 rule as
							// the Windows Mail handler, skipping any duplicate key.
							string left = Conversions.ToString(DataGridViewArchives.Rows[dataGridViewRow.Index].Cells[0].Value);
							string right = Conversions.ToString(DataGridViewArchives.Rows[dataGridViewRow.Index].Cells[8].Value);
							if (!list.Contains(string.Concat(left, StringTable.Invoke(5437), right)))
							{
								list.Add(string.Concat(left, StringTable.Invoke(5437), right));
							}
						}
					}
					finally
					{
						if (enumerator is IDisposable)
						{
							((IDisposable)enumerator).Dispose();
						}
					}
					FolderSelection folderSelection = new FolderSelection();
					folderSelection.folderInfo = ExportKind.WindowsLiveMail;
					folderSelection.AccountObject = proxyInfo;
					folderSelection.selectedFolders = list;
					string text = StringTable.Invoke(1609);
					if (Operators.CompareString(TextGetter.NodeName.Invoke(TreeViewArchive.SelectedNode), StringTable.Invoke(51825), false) == 0 | Operators.CompareString(TextGetter.NodeName.Invoke(TreeViewArchive.SelectedNode), StringTable.Invoke(51838), false) == 0)
					{
						text = Conversions.ToString(Concatenation.OfObjects.Invoke(TextGetter.NodeText.Invoke(LicenseValidator.GetArchiveNode(TreeViewArchive.SelectedNode)), TreeViewArchive.SelectedNode.Tag));
						if (TextTester.EndsWith.Invoke(text, StringTable.Invoke(5488)))
						{
							text = StringSlicer.Left.Invoke(text, text.Length - 1);
						}
						ProjectModule.Forms.ExportProgress.axg = TextGetter.NodeToolTip.Invoke(LicenseValidator.GetArchiveNode(TreeViewArchive.SelectedNode));
						// As in the Windows Mail handler, axh is set only in this first node case
						// and keeps its previous value otherwise.
						ProjectModule.Forms.ExportProgress.axh = LicenseValidator.RemoveIllegalCharacters(TextGetter.NodeToolTip.Invoke(LicenseValidator.GetArchiveNode(TreeViewArchive.SelectedNode)));
					}
					else if (Operators.CompareString(TextGetter.NodeName.Invoke(TreeViewArchive.SelectedNode), StringTable.Invoke(51791), false) == 0 && ObjectComparison.Equal.Invoke(TreeViewArchive.SelectedNode.Tag, StringTable.Invoke(51804), false))
					{
						text = string.Concat(TextGetter.NodeText.Invoke(LicenseValidator.GetArchiveNode(TreeViewArchive.SelectedNode)), StringTable.Invoke(52266), TextGetter.NodeText.Invoke(TreeViewArchive.SelectedNode));
						ProjectModule.Forms.ExportProgress.axg = StringTable.Invoke(2825);
					}
					ProjectModule.Forms.ExportProgress.axf = text;
					ProjectModule.Forms.ExportProgress.CurrentJob = folderSelection;
					if (ProjectModule.Forms.ExportProgress.CurrentJob != null)
					{
						ProjectModule.Forms.ExportProgress.ShowDialog();
					}
				}
			}
			else
			{
				// Shows the same not-installed warning as the other handlers, with a replacement
				// value specific to this client.
				MessageBox.Show(StringResources.EmailClientNotInstalled.Replace(StringTable.Invoke(7504), StringTable.Invoke(7623)), string.Concat(StringTable.Invoke(2874), ApplicationContext.ProductName.Invoke()), MessageBoxButtons.OK, MessageBoxIcon.Exclamation);
			}
		}
	}
}
