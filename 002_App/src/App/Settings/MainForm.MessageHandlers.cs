#pragma warning disable 1591

using System;
using System.Collections;
using System.Drawing;
using System.Windows.Forms;

using AccountSettings;
using App.Dialogs.WindowsMail;
using Dialogs;
using Dialogs3;
using Utilities;

namespace App.Settings
{
    partial class MainForm
    {
        private void ExportFolderClick(object a, System.EventArgs b)
        {
            string d = StringTable.Invoke(1609);
            if (CultureCompare.CompareString.Invoke(TextGetter.NodeName.Invoke((object)TreeAccessor.SelectedNode.Invoke((object)TreeViewArchive)), StringTable.Invoke(51825), false) == 0 || CultureCompare.CompareString.Invoke(TextGetter.NodeName.Invoke((object)TreeAccessor.SelectedNode.Invoke((object)TreeViewArchive)), StringTable.Invoke(51838), false) == 0)
            {
                d = TextGetter.ToText.Invoke(Concatenation.OfObjects.Invoke((object)TextGetter.NodeText.Invoke((object)LicenseValidator.GetArchiveNode(TreeAccessor.SelectedNode.Invoke((object)TreeViewArchive))), EnumeratorCurrentReader.NodeTag.Invoke((object)TreeAccessor.SelectedNode.Invoke((object)TreeViewArchive))));
                if (TextTester.EndsWith.Invoke((object)d, StringTable.Invoke(5488)))
                    d = StringSlicer.Left.Invoke((object)d, CountGetter.TextLength.Invoke((object)d) - 1);
                ProjectModule.Forms.ExportToFileFolder.ArchiveName = TextGetter.NodeToolTip.Invoke((object)LicenseValidator.GetArchiveNode(TreeAccessor.SelectedNode.Invoke((object)TreeViewArchive)));
            }
            else if (CultureCompare.CompareString.Invoke(TextGetter.NodeName.Invoke((object)TreeAccessor.SelectedNode.Invoke((object)TreeViewArchive)), StringTable.Invoke(51791), false) == 0 && ObjectComparison.Equal.Invoke(EnumeratorCurrentReader.NodeTag.Invoke((object)TreeAccessor.SelectedNode.Invoke((object)TreeViewArchive)), (object)StringTable.Invoke(51804), false))
            {
                d = Concatenation.OfThree.Invoke(TextGetter.NodeText.Invoke((object)LicenseValidator.GetArchiveNode(TreeAccessor.SelectedNode.Invoke((object)TreeViewArchive))), StringTable.Invoke(52266), TextGetter.NodeText.Invoke((object)TreeAccessor.SelectedNode.Invoke((object)TreeViewArchive)));
                ProjectModule.Forms.ExportToFileFolder.ArchiveName = StringTable.Invoke(2825);
            }
            ProjectModule.Forms.ExportToFileFolder.SourcePath = d;
            ProjectModule.Forms.ExportToFileFolder.Caption = StringTable.Invoke(7477);
            ComponentLauncher.ShowDialog.Invoke((object)ProjectModule.Forms.ExportToFileFolder);
            if (ProjectModule.Forms.ExportProgress.CurrentJob != null)
                ComponentLauncher.ShowDialog.Invoke((object)ProjectModule.Forms.ExportProgress);
        }
        private void ExportPstClick(object a, System.EventArgs b)
        {
            string d;
            GlobalState.FlagSet e = LicenseValidator.GetFlags();
            if (e.IsReadable)
            {
                d = StringTable.Invoke(1609);
                if (CultureCompare.CompareString.Invoke(TextGetter.NodeName.Invoke((object)TreeAccessor.SelectedNode.Invoke((object)TreeViewArchive)), StringTable.Invoke(51825), false) == 0 || CultureCompare.CompareString.Invoke(TextGetter.NodeName.Invoke((object)TreeAccessor.SelectedNode.Invoke((object)TreeViewArchive)), StringTable.Invoke(51838), false) == 0)
                {
                    d = TextGetter.ToText.Invoke(Concatenation.OfObjects.Invoke((object)TextGetter.NodeText.Invoke((object)LicenseValidator.GetArchiveNode(TreeAccessor.SelectedNode.Invoke((object)TreeViewArchive))), EnumeratorCurrentReader.NodeTag.Invoke((object)TreeAccessor.SelectedNode.Invoke((object)TreeViewArchive))));
                    if (TextTester.EndsWith.Invoke((object)d, StringTable.Invoke(5488)))
                        d = StringSlicer.Left.Invoke((object)d, CountGetter.TextLength.Invoke((object)d) - 1);
                    ProjectModule.Forms.ExportToPstFile.ArchiveName = TextGetter.NodeToolTip.Invoke((object)LicenseValidator.GetArchiveNode(TreeAccessor.SelectedNode.Invoke((object)TreeViewArchive)));
                }
                else if (CultureCompare.CompareString.Invoke(TextGetter.NodeName.Invoke((object)TreeAccessor.SelectedNode.Invoke((object)TreeViewArchive)), StringTable.Invoke(51791), false) == 0 && ObjectComparison.Equal.Invoke(EnumeratorCurrentReader.NodeTag.Invoke((object)TreeAccessor.SelectedNode.Invoke((object)TreeViewArchive)), (object)StringTable.Invoke(51804), false))
                {
                    d = Concatenation.OfThree.Invoke(TextGetter.NodeText.Invoke((object)LicenseValidator.GetArchiveNode(TreeAccessor.SelectedNode.Invoke((object)TreeViewArchive))), StringTable.Invoke(52266), TextGetter.NodeText.Invoke((object)TreeAccessor.SelectedNode.Invoke((object)TreeViewArchive)));
                    ProjectModule.Forms.ExportToPstFile.ArchiveName = StringTable.Invoke(2825);
                }
                ProjectModule.Forms.ExportToPstFile.SourcePath = d;
                ProjectModule.Forms.ExportToPstFile.Caption = StringTable.Invoke(7477);
                ComponentLauncher.ShowDialog.Invoke((object)ProjectModule.Forms.ExportToPstFile);
                if (ProjectModule.Forms.ExportProgress.CurrentJob != null)
                    ComponentLauncher.ShowDialog.Invoke((object)ProjectModule.Forms.ExportProgress);
            }
            else
                MessageBoxPresenter.MessageBoxService.Invoke(StringResources.FeatureRequirementOutlook, Concatenation.OfTwo.Invoke(StringTable.Invoke(2874), ApplicationContext.ProductName.Invoke()), MessageBoxButtons.OK, MessageBoxIcon.Exclamation);
        }
        private void ExportMboxClick(object a, System.EventArgs b)
        {
            string d = StringTable.Invoke(1609);
            if (CultureCompare.CompareString.Invoke(TextGetter.NodeName.Invoke((object)TreeAccessor.SelectedNode.Invoke((object)TreeViewArchive)), StringTable.Invoke(51825), false) == 0 || CultureCompare.CompareString.Invoke(TextGetter.NodeName.Invoke((object)TreeAccessor.SelectedNode.Invoke((object)TreeViewArchive)), StringTable.Invoke(51838), false) == 0)
            {
                d = TextGetter.ToText.Invoke(Concatenation.OfObjects.Invoke((object)TextGetter.NodeText.Invoke((object)LicenseValidator.GetArchiveNode(TreeAccessor.SelectedNode.Invoke((object)TreeViewArchive))), EnumeratorCurrentReader.NodeTag.Invoke((object)TreeAccessor.SelectedNode.Invoke((object)TreeViewArchive))));
                if (TextTester.EndsWith.Invoke((object)d, StringTable.Invoke(5488)))
                    d = StringSlicer.Left.Invoke((object)d, CountGetter.TextLength.Invoke((object)d) - 1);
                ProjectModule.Forms.ExportToMbox.ArchiveName = TextGetter.NodeToolTip.Invoke((object)LicenseValidator.GetArchiveNode(TreeAccessor.SelectedNode.Invoke((object)TreeViewArchive)));
            }
            else if (CultureCompare.CompareString.Invoke(TextGetter.NodeName.Invoke((object)TreeAccessor.SelectedNode.Invoke((object)TreeViewArchive)), StringTable.Invoke(51791), false) == 0 && ObjectComparison.Equal.Invoke(EnumeratorCurrentReader.NodeTag.Invoke((object)TreeAccessor.SelectedNode.Invoke((object)TreeViewArchive)), (object)StringTable.Invoke(51804), false))
            {
                d = Concatenation.OfThree.Invoke(TextGetter.NodeText.Invoke((object)LicenseValidator.GetArchiveNode(TreeAccessor.SelectedNode.Invoke((object)TreeViewArchive))), StringTable.Invoke(52266), TextGetter.NodeText.Invoke((object)TreeAccessor.SelectedNode.Invoke((object)TreeViewArchive)));
                ProjectModule.Forms.ExportToMbox.ArchiveName = StringTable.Invoke(2825);
            }
            ProjectModule.Forms.ExportToMbox.SourcePath = d;
            ProjectModule.Forms.ExportToMbox.Caption = StringTable.Invoke(7477);
            ComponentLauncher.ShowDialog.Invoke((object)ProjectModule.Forms.ExportToMbox);
            if (ProjectModule.Forms.ExportProgress.CurrentJob != null)
                ComponentLauncher.ShowDialog.Invoke((object)ProjectModule.Forms.ExportProgress);
        }
        private void ExportZipClick(object a, System.EventArgs b)
        {
            string d = StringTable.Invoke(1609);
            if (CultureCompare.CompareString.Invoke(TextGetter.NodeName.Invoke((object)TreeAccessor.SelectedNode.Invoke((object)TreeViewArchive)), StringTable.Invoke(51825), false) == 0 || CultureCompare.CompareString.Invoke(TextGetter.NodeName.Invoke((object)TreeAccessor.SelectedNode.Invoke((object)TreeViewArchive)), StringTable.Invoke(51838), false) == 0)
            {
                d = TextGetter.ToText.Invoke(Concatenation.OfObjects.Invoke((object)TextGetter.NodeText.Invoke((object)LicenseValidator.GetArchiveNode(TreeAccessor.SelectedNode.Invoke((object)TreeViewArchive))), EnumeratorCurrentReader.NodeTag.Invoke((object)TreeAccessor.SelectedNode.Invoke((object)TreeViewArchive))));
                if (TextTester.EndsWith.Invoke((object)d, StringTable.Invoke(5488)))
                    d = StringSlicer.Left.Invoke((object)d, CountGetter.TextLength.Invoke((object)d) - 1);
                ProjectModule.Forms.ExportToZipFile.ArchiveName = TextGetter.NodeToolTip.Invoke((object)LicenseValidator.GetArchiveNode(TreeAccessor.SelectedNode.Invoke((object)TreeViewArchive)));
            }
            else if (CultureCompare.CompareString.Invoke(TextGetter.NodeName.Invoke((object)TreeAccessor.SelectedNode.Invoke((object)TreeViewArchive)), StringTable.Invoke(51791), false) == 0 && ObjectComparison.Equal.Invoke(EnumeratorCurrentReader.NodeTag.Invoke((object)TreeAccessor.SelectedNode.Invoke((object)TreeViewArchive)), (object)StringTable.Invoke(51804), false))
            {
                d = Concatenation.OfThree.Invoke(TextGetter.NodeText.Invoke((object)LicenseValidator.GetArchiveNode(TreeAccessor.SelectedNode.Invoke((object)TreeViewArchive))), StringTable.Invoke(52266), TextGetter.NodeText.Invoke((object)TreeAccessor.SelectedNode.Invoke((object)TreeViewArchive)));
                ProjectModule.Forms.ExportToZipFile.ArchiveName = StringTable.Invoke(2825);
            }
            ProjectModule.Forms.ExportToZipFile.SourcePath = d;
            ProjectModule.Forms.ExportToZipFile.Caption = StringTable.Invoke(7477);
            ComponentLauncher.ShowDialog.Invoke((object)ProjectModule.Forms.ExportToZipFile);
            if (ProjectModule.Forms.ExportProgress.CurrentJob != null)
                ComponentLauncher.ShowDialog.Invoke((object)ProjectModule.Forms.ExportProgress);
        }
        private void MoveToFolderClick(object a, EventArgs b)
        {
            ProjectModule.Forms.MoveToFolder.editionText = StringTable.Invoke(7477);
            ProjectModule.Forms.MoveToFolder.ArchiveFolder = TreeViewArchive.SelectedNode == null ? null : LicenseValidator.GetArchiveNode(TreeViewArchive.SelectedNode).Text;
            ProjectModule.Forms.MoveToFolder.SelectedMessages.Clear();
            ProjectModule.Forms.MoveToFolder.SelectedMessages.AddRange(SelectedMessageFiles());
            ComponentLauncher.ShowDialog.Invoke((object)ProjectModule.Forms.MoveToFolder);
            LoadMessages();
        }
        private void DeleteMessageClick(object a, System.EventArgs b)
        {
            DialogResult d;
            d = MessageBoxPresenter.MessageBoxService.Invoke(StringResources.AskToDeleteMessage, Concatenation.OfTwo.Invoke(StringTable.Invoke(2874), ApplicationContext.ProductName.Invoke()), MessageBoxButtons.YesNo, MessageBoxIcon.Question);
            if (d != DialogResult.Yes)
                return;
            this.DeleteSelectedMessages();
        }
        private void TagSelectedMessages(object a, EventArgs b)
        {
            if (ObjectComparison.Equal.Invoke(LateBinder.LateGet.Invoke(a, null, StringTable.Invoke(7820), new object[0], null, null, null), (object)StringTable.Invoke(7684), false))
                ComponentLauncher.ShowDialog.Invoke((object)ProjectModule.Forms.AddOrEditTag);
            if (ObjectComparison.Equal.Invoke(LateBinder.LateGet.Invoke(a, null, StringTable.Invoke(7820), new object[0], null, null, null), (object)StringTable.Invoke(7693), false))
            {
                TabSelector.Select.Invoke((object)TabControl1, TabPage6);
                TreeNode[] i = TreeAccessor.Find.Invoke((object)TreeAccessor.Nodes.Invoke((object)TreeViewSettings), StringTable.Invoke(7829), false);
                int e = 0;
                while (e < i.Length)
                {
                    TreeNode d = i[e];
                    BooleanValueReader.ExpandAll.Invoke((object)TreeViewSettings);
                    TreeAccessor.SetSelectedNode.Invoke((object)TreeViewSettings, d);
                    break;
                }
            }
            if (ObjectComparison.Equal.Invoke(LateBinder.LateGet.Invoke(a, null, StringTable.Invoke(7820), new object[0], null, null, null), (object)StringTable.Invoke(7710), false))
            {
                DataGridViewSelectedRowCollection i = GridSelector.SelectedRows.Invoke((object)DataGridViewArchives);
                if (CountGetter.SelectedRowCount.Invoke((object)i) > 0)
                {
                    IEnumerator dh = default(IEnumerator);
                    try
                    {
                        dh = EnumeratorFactory.GetEnumerator.Invoke((object)i);
                        while (BooleanValueReader.MoveNext.Invoke((object)dh))
                        {
                            DataGridViewRow m = (DataGridViewRow)EnumeratorCurrentReader.Current.Invoke((object)dh);
                            LicenseValidator.SetMessageTag(TextGetter.ToText.Invoke(EnumeratorCurrentReader.CellValue.Invoke((object)CellAccessor.Item.Invoke((object)CellGetter.Cells.Invoke((object)RowIndexer.Item.Invoke((object)GridColumnAccessor.Rows.Invoke((object)DataGridViewArchives), CountGetter.RowIndex.Invoke((object)m))), 8))), string.Empty);
                            CellValueSetter.SetValue.Invoke((object)CellAccessor.Item.Invoke((object)CellGetter.Cells.Invoke((object)RowIndexer.Item.Invoke((object)GridColumnAccessor.Rows.Invoke((object)DataGridViewArchives), CountGetter.RowIndex.Invoke((object)m))), 9), (object)null);
                            StyleColorSetter.SetBackColor.Invoke((object)CellStyleGetter.Style.Invoke((object)CellAccessor.Item.Invoke((object)CellGetter.Cells.Invoke((object)m), 1)), ColorDefaults.Default.Invoke());
                            StyleColorSetter.SetBackColor.Invoke((object)CellStyleGetter.Style.Invoke((object)CellAccessor.Item.Invoke((object)CellGetter.Cells.Invoke((object)m), 2)), ColorDefaults.Default.Invoke());
                            StyleColorSetter.SetBackColor.Invoke((object)CellStyleGetter.Style.Invoke((object)CellAccessor.Item.Invoke((object)CellGetter.Cells.Invoke((object)m), 3)), ColorDefaults.Default.Invoke());
                            StyleColorSetter.SetBackColor.Invoke((object)CellStyleGetter.Style.Invoke((object)CellAccessor.Item.Invoke((object)CellGetter.Cells.Invoke((object)m), 5)), ColorDefaults.Default.Invoke());
                            if (LicenseValidator.IsActionLogged(MailShelf.UserAction.TagMessage))
                                StringDecryptors.LogAction(MailShelf.UserAction.TagMessage, TextGetter.ToText.Invoke(Concatenation.OfObjects.Invoke(Concatenation.OfObjects.Invoke((object)StringTable.Invoke(7421), EnumeratorCurrentReader.CellValue.Invoke((object)CellAccessor.Item.Invoke((object)CellGetter.Cells.Invoke((object)RowIndexer.Item.Invoke((object)GridColumnAccessor.Rows.Invoke((object)DataGridViewArchives), CountGetter.RowIndex.Invoke((object)m))), 8))), (object)StringTable.Invoke(7838))));
                        }
                    }
                    finally
                    {
                        if (dh is IDisposable)
                        {
                            ResourceActions.DisposeIfAny.Invoke((object)(dh as IDisposable));
                        }
                    }
                }
            }
            if (ObjectComparison.Equal.Invoke(LateBinder.LateGet.Invoke(a, null, StringTable.Invoke(7820), new object[0], null, null, null), (object)StringTable.Invoke(7807), false))
            {
                string y = TextGetter.ToText.Invoke(LateBinder.LateGet.Invoke(a, null, StringTable.Invoke(7859), new object[0], null, null, null));
                string[] p = StringSplitter.Split.Invoke((object)LicenseValidator.GetTagColor(y), new char[] { ',' });
                Color x = ColorBuilder.FromRgb.Invoke(ValueConverter.ToInteger.Invoke(p[0]), ValueConverter.ToInteger.Invoke(p[1]), ValueConverter.ToInteger.Invoke(p[2]));
                DataGridViewSelectedRowCollection s = GridSelector.SelectedRows.Invoke((object)DataGridViewArchives);
                if (CountGetter.SelectedRowCount.Invoke((object)s) > 0)
                {
                    IEnumerator eb = default(IEnumerator);
                    try
                    {
                        eb = EnumeratorFactory.GetEnumerator.Invoke((object)s);
                        while (BooleanValueReader.MoveNext.Invoke((object)eb))
                        {
                            DataGridViewRow m = (DataGridViewRow)EnumeratorCurrentReader.Current.Invoke((object)eb);
                            LicenseValidator.SetMessageTag(TextGetter.ToText.Invoke(EnumeratorCurrentReader.CellValue.Invoke((object)CellAccessor.Item.Invoke((object)CellGetter.Cells.Invoke((object)RowIndexer.Item.Invoke((object)GridColumnAccessor.Rows.Invoke((object)DataGridViewArchives), CountGetter.RowIndex.Invoke((object)m))), 8))), y);
                            CellValueSetter.SetValue.Invoke((object)CellAccessor.Item.Invoke((object)CellGetter.Cells.Invoke((object)RowIndexer.Item.Invoke((object)GridColumnAccessor.Rows.Invoke((object)DataGridViewArchives), CountGetter.RowIndex.Invoke((object)m))), 9), (object)y);
                            StyleColorSetter.SetBackColor.Invoke((object)CellStyleGetter.Style.Invoke((object)CellAccessor.Item.Invoke((object)CellGetter.Cells.Invoke((object)m), 1)), x);
                            StyleColorSetter.SetBackColor.Invoke((object)CellStyleGetter.Style.Invoke((object)CellAccessor.Item.Invoke((object)CellGetter.Cells.Invoke((object)m), 2)), x);
                            StyleColorSetter.SetBackColor.Invoke((object)CellStyleGetter.Style.Invoke((object)CellAccessor.Item.Invoke((object)CellGetter.Cells.Invoke((object)m), 3)), x);
                            StyleColorSetter.SetBackColor.Invoke((object)CellStyleGetter.Style.Invoke((object)CellAccessor.Item.Invoke((object)CellGetter.Cells.Invoke((object)m), 5)), x);
                            if (LicenseValidator.IsActionLogged(MailShelf.UserAction.TagMessage))
                                StringDecryptors.LogAction(MailShelf.UserAction.TagMessage, TextGetter.ToText.Invoke(Concatenation.OfObjects.Invoke(Concatenation.OfObjects.Invoke(Concatenation.OfObjects.Invoke((object)StringTable.Invoke(7421), EnumeratorCurrentReader.CellValue.Invoke((object)CellAccessor.Item.Invoke((object)CellGetter.Cells.Invoke((object)RowIndexer.Item.Invoke((object)GridColumnAccessor.Rows.Invoke((object)DataGridViewArchives), CountGetter.RowIndex.Invoke((object)m))), 8))), (object)StringTable.Invoke(7864)), (object)LicenseValidator.GetTagName(y))));
                        }
                    }
                    finally
                    {
                        if (eb is IDisposable)
                        {
                            ResourceActions.DisposeIfAny.Invoke((object)(eb as IDisposable));
                        }
                    }
                }
            }
        }
        private void CloseClick(object a, EventArgs b) { LicenseValidator.UpdateForm(this); }
        private void SearchSubjectChanged(object sender, EventArgs e)
        {
            SearchOptionWriter.Write.Invoke((object)IniSettings, StringTable.Invoke(52271), StringTable.Invoke(52280), BooleanValueReader.Checked.Invoke((object)CheckBoxSearchSubject).ToString());
            LicenseValidator.UpdateForm(this);
        }
        private void SearchBodyChanged(object sender, EventArgs e)
        {
            SearchOptionWriter.Write.Invoke((object)IniSettings, StringTable.Invoke(52271), StringTable.Invoke(52301), BooleanValueReader.Checked.Invoke((object)CheckBoxSearchBody).ToString());
            LicenseValidator.UpdateForm(this);
        }
        private void SearchHeadersChanged(object sender, EventArgs e)
        {
            SearchOptionWriter.Write.Invoke((object)IniSettings, StringTable.Invoke(52271), StringTable.Invoke(52318), BooleanValueReader.Checked.Invoke((object)CheckBoxSearchHeaders).ToString());
            LicenseValidator.UpdateForm(this);
        }
        private void SearchAttachmentFileNamesChanged(object sender, EventArgs e)
        {
            SearchOptionWriter.Write.Invoke((object)IniSettings, StringTable.Invoke(52271), StringTable.Invoke(52339), BooleanValueReader.Checked.Invoke((object)CheckBoxAttachmentFileNames).ToString());
            LicenseValidator.UpdateForm(this);
        }
    }
}
