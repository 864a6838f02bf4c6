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
            if (CultureCompare.FileAttributeReader.Invoke(Holder191.Instance96.Invoke((object)Holder075.Instance2.Invoke((object)TreeViewArchive)), StringTable.Invoke(51825), false) == 0 || CultureCompare.FileAttributeReader.Invoke(Holder191.Instance96.Invoke((object)Holder075.Instance2.Invoke((object)TreeViewArchive)), StringTable.Invoke(51838), false) == 0)
            {
                d = ItemTextGetter.ToText.Invoke(Holder009.Instance1.Invoke((object)Holder191.Instance98.Invoke((object)LicenseValidator.GetArchiveNode(Holder075.Instance2.Invoke((object)TreeViewArchive))), EnumeratorCurrentReader.NodeText.Invoke((object)Holder075.Instance2.Invoke((object)TreeViewArchive))));
                if (Holder186.Instance4.Invoke((object)d, StringTable.Invoke(5488)))
                    d = StringSlicer.Left.Invoke((object)d, Holder194.Instance18.Invoke((object)d) - 1);
                ProjectModule.Forms.ExportToFileFolder.ArchiveName = Holder191.Instance94.Invoke((object)LicenseValidator.GetArchiveNode(Holder075.Instance2.Invoke((object)TreeViewArchive)));
            }
            else if (CultureCompare.FileAttributeReader.Invoke(Holder191.Instance96.Invoke((object)Holder075.Instance2.Invoke((object)TreeViewArchive)), StringTable.Invoke(51791), false) == 0 && ExtensionChecker.Equal.Invoke(EnumeratorCurrentReader.NodeText.Invoke((object)Holder075.Instance2.Invoke((object)TreeViewArchive)), (object)StringTable.Invoke(51804), false))
            {
                d = CertificateFileReader.PathBuilder.Invoke(Holder191.Instance98.Invoke((object)LicenseValidator.GetArchiveNode(Holder075.Instance2.Invoke((object)TreeViewArchive))), StringTable.Invoke(52266), Holder191.Instance98.Invoke((object)Holder075.Instance2.Invoke((object)TreeViewArchive)));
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
                if (CultureCompare.FileAttributeReader.Invoke(Holder191.Instance96.Invoke((object)Holder075.Instance2.Invoke((object)TreeViewArchive)), StringTable.Invoke(51825), false) == 0 || CultureCompare.FileAttributeReader.Invoke(Holder191.Instance96.Invoke((object)Holder075.Instance2.Invoke((object)TreeViewArchive)), StringTable.Invoke(51838), false) == 0)
                {
                    d = ItemTextGetter.ToText.Invoke(Holder009.Instance1.Invoke((object)Holder191.Instance98.Invoke((object)LicenseValidator.GetArchiveNode(Holder075.Instance2.Invoke((object)TreeViewArchive))), EnumeratorCurrentReader.NodeText.Invoke((object)Holder075.Instance2.Invoke((object)TreeViewArchive))));
                    if (Holder186.Instance4.Invoke((object)d, StringTable.Invoke(5488)))
                        d = StringSlicer.Left.Invoke((object)d, Holder194.Instance18.Invoke((object)d) - 1);
                    ProjectModule.Forms.ExportToPstFile.ArchiveName = Holder191.Instance94.Invoke((object)LicenseValidator.GetArchiveNode(Holder075.Instance2.Invoke((object)TreeViewArchive)));
                }
                else if (CultureCompare.FileAttributeReader.Invoke(Holder191.Instance96.Invoke((object)Holder075.Instance2.Invoke((object)TreeViewArchive)), StringTable.Invoke(51791), false) == 0 && ExtensionChecker.Equal.Invoke(EnumeratorCurrentReader.NodeText.Invoke((object)Holder075.Instance2.Invoke((object)TreeViewArchive)), (object)StringTable.Invoke(51804), false))
                {
                    d = CertificateFileReader.PathBuilder.Invoke(Holder191.Instance98.Invoke((object)LicenseValidator.GetArchiveNode(Holder075.Instance2.Invoke((object)TreeViewArchive))), StringTable.Invoke(52266), Holder191.Instance98.Invoke((object)Holder075.Instance2.Invoke((object)TreeViewArchive)));
                    ProjectModule.Forms.ExportToPstFile.ArchiveName = StringTable.Invoke(2825);
                }
                ProjectModule.Forms.ExportToPstFile.SourcePath = d;
                ProjectModule.Forms.ExportToPstFile.Caption = StringTable.Invoke(7477);
                ComponentLauncher.ShowDialog.Invoke((object)ProjectModule.Forms.ExportToPstFile);
                if (ProjectModule.Forms.ExportProgress.CurrentJob != null)
                    ComponentLauncher.ShowDialog.Invoke((object)ProjectModule.Forms.ExportProgress);
            }
            else
                MessageBoxPresenter.MessageBoxService.Invoke(StringResources.FeatureRequirementOutlook, ResourceFormatter.LocalizedText.Invoke(StringTable.Invoke(2874), ApplicationContext.UserInfo.Invoke()), MessageBoxButtons.OK, MessageBoxIcon.Exclamation);
        }
        private void ExportMboxClick(object a, System.EventArgs b)
        {
            string d = StringTable.Invoke(1609);
            if (CultureCompare.FileAttributeReader.Invoke(Holder191.Instance96.Invoke((object)Holder075.Instance2.Invoke((object)TreeViewArchive)), StringTable.Invoke(51825), false) == 0 || CultureCompare.FileAttributeReader.Invoke(Holder191.Instance96.Invoke((object)Holder075.Instance2.Invoke((object)TreeViewArchive)), StringTable.Invoke(51838), false) == 0)
            {
                d = ItemTextGetter.ToText.Invoke(Holder009.Instance1.Invoke((object)Holder191.Instance98.Invoke((object)LicenseValidator.GetArchiveNode(Holder075.Instance2.Invoke((object)TreeViewArchive))), EnumeratorCurrentReader.NodeText.Invoke((object)Holder075.Instance2.Invoke((object)TreeViewArchive))));
                if (Holder186.Instance4.Invoke((object)d, StringTable.Invoke(5488)))
                    d = StringSlicer.Left.Invoke((object)d, Holder194.Instance18.Invoke((object)d) - 1);
                ProjectModule.Forms.ExportToMbox.ArchiveName = Holder191.Instance94.Invoke((object)LicenseValidator.GetArchiveNode(Holder075.Instance2.Invoke((object)TreeViewArchive)));
            }
            else if (CultureCompare.FileAttributeReader.Invoke(Holder191.Instance96.Invoke((object)Holder075.Instance2.Invoke((object)TreeViewArchive)), StringTable.Invoke(51791), false) == 0 && ExtensionChecker.Equal.Invoke(EnumeratorCurrentReader.NodeText.Invoke((object)Holder075.Instance2.Invoke((object)TreeViewArchive)), (object)StringTable.Invoke(51804), false))
            {
                d = CertificateFileReader.PathBuilder.Invoke(Holder191.Instance98.Invoke((object)LicenseValidator.GetArchiveNode(Holder075.Instance2.Invoke((object)TreeViewArchive))), StringTable.Invoke(52266), Holder191.Instance98.Invoke((object)Holder075.Instance2.Invoke((object)TreeViewArchive)));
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
            if (CultureCompare.FileAttributeReader.Invoke(Holder191.Instance96.Invoke((object)Holder075.Instance2.Invoke((object)TreeViewArchive)), StringTable.Invoke(51825), false) == 0 || CultureCompare.FileAttributeReader.Invoke(Holder191.Instance96.Invoke((object)Holder075.Instance2.Invoke((object)TreeViewArchive)), StringTable.Invoke(51838), false) == 0)
            {
                d = ItemTextGetter.ToText.Invoke(Holder009.Instance1.Invoke((object)Holder191.Instance98.Invoke((object)LicenseValidator.GetArchiveNode(Holder075.Instance2.Invoke((object)TreeViewArchive))), EnumeratorCurrentReader.NodeText.Invoke((object)Holder075.Instance2.Invoke((object)TreeViewArchive))));
                if (Holder186.Instance4.Invoke((object)d, StringTable.Invoke(5488)))
                    d = StringSlicer.Left.Invoke((object)d, Holder194.Instance18.Invoke((object)d) - 1);
                ProjectModule.Forms.ExportToZipFile.ArchiveName = Holder191.Instance94.Invoke((object)LicenseValidator.GetArchiveNode(Holder075.Instance2.Invoke((object)TreeViewArchive)));
            }
            else if (CultureCompare.FileAttributeReader.Invoke(Holder191.Instance96.Invoke((object)Holder075.Instance2.Invoke((object)TreeViewArchive)), StringTable.Invoke(51791), false) == 0 && ExtensionChecker.Equal.Invoke(EnumeratorCurrentReader.NodeText.Invoke((object)Holder075.Instance2.Invoke((object)TreeViewArchive)), (object)StringTable.Invoke(51804), false))
            {
                d = CertificateFileReader.PathBuilder.Invoke(Holder191.Instance98.Invoke((object)LicenseValidator.GetArchiveNode(Holder075.Instance2.Invoke((object)TreeViewArchive))), StringTable.Invoke(52266), Holder191.Instance98.Invoke((object)Holder075.Instance2.Invoke((object)TreeViewArchive)));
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
            d = MessageBoxPresenter.MessageBoxService.Invoke(StringResources.AskToDeleteMessage, ResourceFormatter.LocalizedText.Invoke(StringTable.Invoke(2874), ApplicationContext.UserInfo.Invoke()), MessageBoxButtons.YesNo, MessageBoxIcon.Question);
            if (d != DialogResult.Yes)
                return;
            this.DeleteSelectedMessages();
        }
        private void TagSelectedMessages(object a, EventArgs b)
        {
            if (ExtensionChecker.Equal.Invoke(Holder027.Instance1.Invoke(a, null, StringTable.Invoke(7820), new object[0], null, null, null), (object)StringTable.Invoke(7684), false))
                ComponentLauncher.ShowDialog.Invoke((object)ProjectModule.Forms.AddOrEditTag);
            if (ExtensionChecker.Equal.Invoke(Holder027.Instance1.Invoke(a, null, StringTable.Invoke(7820), new object[0], null, null, null), (object)StringTable.Invoke(7693), false))
            {
                TabSelector.Select.Invoke((object)TabControl1, TabPage6);
                TreeNode[] i = Holder029.Instance2.Invoke((object)Holder028.Instance2.Invoke((object)TreeViewSettings), StringTable.Invoke(7829), false);
                int e = 0;
                while (e < i.Length)
                {
                    TreeNode d = i[e];
                    BooleanValueReader.ExpandAll.Invoke((object)TreeViewSettings);
                    Holder030.Instance2.Invoke((object)TreeViewSettings, d);
                    break;
                }
            }
            if (ExtensionChecker.Equal.Invoke(Holder027.Instance1.Invoke(a, null, StringTable.Invoke(7820), new object[0], null, null, null), (object)StringTable.Invoke(7710), false))
            {
                DataGridViewSelectedRowCollection i = GridSelector.SelectedRows.Invoke((object)DataGridViewArchives);
                if (Holder194.Instance26.Invoke((object)i) > 0)
                {
                    IEnumerator dh = default(IEnumerator);
                    try
                    {
                        dh = EnumeratorFactory.GetEnumerator.Invoke((object)i);
                        while (BooleanValueReader.MoveNext.Invoke((object)dh))
                        {
                            DataGridViewRow m = (DataGridViewRow)EnumeratorCurrentReader.Current.Invoke((object)dh);
                            LicenseValidator.SetMessageTag(ItemTextGetter.ToText.Invoke(EnumeratorCurrentReader.CellValue.Invoke((object)CellAccessor.Item.Invoke((object)CellGetter.Cells.Invoke((object)RowIndexer.Item.Invoke((object)GridColumnAccessor.Rows.Invoke((object)DataGridViewArchives), Holder194.Instance24.Invoke((object)m))), 8))), string.Empty);
                            CellValueSetter.SetValue.Invoke((object)CellAccessor.Item.Invoke((object)CellGetter.Cells.Invoke((object)RowIndexer.Item.Invoke((object)GridColumnAccessor.Rows.Invoke((object)DataGridViewArchives), Holder194.Instance24.Invoke((object)m))), 9), (object)null);
                            StyleColorSetter.SetBackColor.Invoke((object)Holder031.Instance2.Invoke((object)CellAccessor.Item.Invoke((object)CellGetter.Cells.Invoke((object)m), 1)), ColorDefaults.Default.Invoke());
                            StyleColorSetter.SetBackColor.Invoke((object)Holder031.Instance2.Invoke((object)CellAccessor.Item.Invoke((object)CellGetter.Cells.Invoke((object)m), 2)), ColorDefaults.Default.Invoke());
                            StyleColorSetter.SetBackColor.Invoke((object)Holder031.Instance2.Invoke((object)CellAccessor.Item.Invoke((object)CellGetter.Cells.Invoke((object)m), 3)), ColorDefaults.Default.Invoke());
                            StyleColorSetter.SetBackColor.Invoke((object)Holder031.Instance2.Invoke((object)CellAccessor.Item.Invoke((object)CellGetter.Cells.Invoke((object)m), 5)), ColorDefaults.Default.Invoke());
                            if (LicenseValidator.IsActionLogged(MailShelf.UserAction.TagMessage))
                                StringDecryptors.LogAction(MailShelf.UserAction.TagMessage, ItemTextGetter.ToText.Invoke(Holder009.Instance1.Invoke(Holder009.Instance1.Invoke((object)StringTable.Invoke(7421), EnumeratorCurrentReader.CellValue.Invoke((object)CellAccessor.Item.Invoke((object)CellGetter.Cells.Invoke((object)RowIndexer.Item.Invoke((object)GridColumnAccessor.Rows.Invoke((object)DataGridViewArchives), Holder194.Instance24.Invoke((object)m))), 8))), (object)StringTable.Invoke(7838))));
                        }
                    }
                    finally
                    {
                        if (dh is IDisposable)
                        {
                            Holder196.Instance2.Invoke((object)(dh as IDisposable));
                        }
                    }
                }
            }
            if (ExtensionChecker.Equal.Invoke(Holder027.Instance1.Invoke(a, null, StringTable.Invoke(7820), new object[0], null, null, null), (object)StringTable.Invoke(7807), false))
            {
                string y = ItemTextGetter.ToText.Invoke(Holder027.Instance1.Invoke(a, null, StringTable.Invoke(7859), new object[0], null, null, null));
                string[] p = StringSplitter.Split.Invoke((object)LicenseValidator.GetTagColor(y), new char[] { ',' });
                Color x = ColorBuilder.FromRgb.Invoke(Holder188.Instance1.Invoke(p[0]), Holder188.Instance1.Invoke(p[1]), Holder188.Instance1.Invoke(p[2]));
                DataGridViewSelectedRowCollection s = GridSelector.SelectedRows.Invoke((object)DataGridViewArchives);
                if (Holder194.Instance26.Invoke((object)s) > 0)
                {
                    IEnumerator eb = default(IEnumerator);
                    try
                    {
                        eb = EnumeratorFactory.GetEnumerator.Invoke((object)s);
                        while (BooleanValueReader.MoveNext.Invoke((object)eb))
                        {
                            DataGridViewRow m = (DataGridViewRow)EnumeratorCurrentReader.Current.Invoke((object)eb);
                            LicenseValidator.SetMessageTag(ItemTextGetter.ToText.Invoke(EnumeratorCurrentReader.CellValue.Invoke((object)CellAccessor.Item.Invoke((object)CellGetter.Cells.Invoke((object)RowIndexer.Item.Invoke((object)GridColumnAccessor.Rows.Invoke((object)DataGridViewArchives), Holder194.Instance24.Invoke((object)m))), 8))), y);
                            CellValueSetter.SetValue.Invoke((object)CellAccessor.Item.Invoke((object)CellGetter.Cells.Invoke((object)RowIndexer.Item.Invoke((object)GridColumnAccessor.Rows.Invoke((object)DataGridViewArchives), Holder194.Instance24.Invoke((object)m))), 9), (object)y);
                            StyleColorSetter.SetBackColor.Invoke((object)Holder031.Instance2.Invoke((object)CellAccessor.Item.Invoke((object)CellGetter.Cells.Invoke((object)m), 1)), x);
                            StyleColorSetter.SetBackColor.Invoke((object)Holder031.Instance2.Invoke((object)CellAccessor.Item.Invoke((object)CellGetter.Cells.Invoke((object)m), 2)), x);
                            StyleColorSetter.SetBackColor.Invoke((object)Holder031.Instance2.Invoke((object)CellAccessor.Item.Invoke((object)CellGetter.Cells.Invoke((object)m), 3)), x);
                            StyleColorSetter.SetBackColor.Invoke((object)Holder031.Instance2.Invoke((object)CellAccessor.Item.Invoke((object)CellGetter.Cells.Invoke((object)m), 5)), x);
                            if (LicenseValidator.IsActionLogged(MailShelf.UserAction.TagMessage))
                                StringDecryptors.LogAction(MailShelf.UserAction.TagMessage, ItemTextGetter.ToText.Invoke(Holder009.Instance1.Invoke(Holder009.Instance1.Invoke(Holder009.Instance1.Invoke((object)StringTable.Invoke(7421), EnumeratorCurrentReader.CellValue.Invoke((object)CellAccessor.Item.Invoke((object)CellGetter.Cells.Invoke((object)RowIndexer.Item.Invoke((object)GridColumnAccessor.Rows.Invoke((object)DataGridViewArchives), Holder194.Instance24.Invoke((object)m))), 8))), (object)StringTable.Invoke(7864)), (object)LicenseValidator.GetTagName(y))));
                        }
                    }
                    finally
                    {
                        if (eb is IDisposable)
                        {
                            Holder196.Instance2.Invoke((object)(eb as IDisposable));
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
