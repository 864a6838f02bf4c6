namespace Dialogs2
{
    using System;
    using System.Windows.Forms;

    internal partial class HelpForm
    {
        private void InitializeComponent()
        {
            components = new System.ComponentModel.Container();
            LabelHeader = new Label();
            PictureBox1 = new PictureBox();
            Button2 = new Button();
            Button1 = new Button();
            ImageList1 = new ImageList(components);
            Label21 = new Label();
            Label20 = new Label();
            TreeView1 = new TreeView();
            ContextMenuStrip1 = new ContextMenuStrip(components);
            CollapseAllToolStripMenuItem = new ToolStripMenuItem("Collapse all");
            ExpandAllToolStripMenuItem = new ToolStripMenuItem("Expand all");
            SuspendLayout();
            ContextMenuStrip1.Items.AddRange(new ToolStripItem[] { CollapseAllToolStripMenuItem, ExpandAllToolStripMenuItem });
            TreeView1.ContextMenuStrip = ContextMenuStrip1;
            TreeView1.ImageList = ImageList1;
            TreeView1.Dock = DockStyle.Fill;
            LabelHeader.Dock = DockStyle.Top;
            PictureBox1.Dock = DockStyle.Top;
            Label20.Dock = DockStyle.Top;
            Label21.Dock = DockStyle.Top;
            Button1.Text = "OK";
            Button1.DialogResult = DialogResult.OK;
            Button1.Dock = DockStyle.Bottom;
            Button2.Text = "Cancel";
            Button2.DialogResult = DialogResult.Cancel;
            Button2.Dock = DockStyle.Bottom;
            Controls.Add(TreeView1);
            Controls.Add(Label21);
            Controls.Add(Label20);
            Controls.Add(PictureBox1);
            Controls.Add(LabelHeader);
            Controls.Add(Button1);
            Controls.Add(Button2);
            AcceptButton = Button1;
            CancelButton = Button2;
            ClientSize = new System.Drawing.Size(420, 460);
            StartPosition = FormStartPosition.CenterParent;
            ResumeLayout(false);
        }

        /// <summary>
        /// Shows the program's title, version, build and edition, and the topic chosen last.
        /// </summary>
        private void HelpForm_Load(object sender, EventArgs e)
        {
            Text = titleText;
            LabelHeader.Text = titleText;
            Label20.Text = versionText + " " + buildText;
            Label21.Text = editionText;
            TreeView1.ExpandAll();
            TreeNode[] last = TreeView1.Nodes.Find(settingsIni.GetValue("Help", "LastTopic", string.Empty), true);
            if (last.Length > 0)
            {
                TreeView1.SelectedNode = last[0];
            }
        }

        private void HelpForm_FormClosed(object sender, FormClosedEventArgs e)
        {
            settingsIni.SetValue("Help", "LastTopic", TreeView1.SelectedNode == null ? string.Empty : TreeView1.SelectedNode.Name);
        }
    }
}
