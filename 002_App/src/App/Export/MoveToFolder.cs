using System;
using System.Collections.Generic;
using System.IO;
using System.Windows.Forms;
using Dialogs3;
using Utilities;

namespace App.Export
{
	/// <summary>
	/// The accessor MoveToFolder: the user picks a folder of the archive (below ArchiveFolder, the
	/// database folder by default), and the archived messages in SelectedMessages move there.
	/// </summary>
	internal class MoveToFolder : Form
	{
		internal string editionText;
		internal string ArchiveFolder;
		internal readonly List<string> SelectedMessages = new List<string>();

		internal TreeView TreeView1;
		internal Button ButtonOK;
		internal Button ButtonCancel;

		public MoveToFolder()
		{
			InitializeComponent();
		}

		private void InitializeComponent()
		{
			TreeView1 = new TreeView();
			ButtonOK = new Button();
			ButtonCancel = new Button();
			SuspendLayout();
			TreeView1.AccessibleName = "Folder";
			TreeView1.HideSelection = false;
			TreeView1.Dock = DockStyle.Fill;
			ButtonOK.Text = "Move";
			ButtonOK.Dock = DockStyle.Bottom;
			ButtonOK.Click += ButtonOK_Click;
			ButtonCancel.Text = "Cancel";
			ButtonCancel.DialogResult = DialogResult.Cancel;
			ButtonCancel.Dock = DockStyle.Bottom;
			Controls.Add(TreeView1);
			Controls.Add(ButtonOK);
			Controls.Add(ButtonCancel);
			AcceptButton = ButtonOK;
			CancelButton = ButtonCancel;
			ClientSize = new System.Drawing.Size(360, 420);
			StartPosition = FormStartPosition.CenterParent;
			Load += MoveToFolder_Load;
			ResumeLayout(false);
		}

		private void MoveToFolder_Load(object sender, EventArgs e)
		{
			Text = editionText;
			TreeView1.Nodes.Clear();
			LicenseValidator.AddFolderTree(TreeView1.Nodes, ArchiveFolder ?? GlobalState.Suffix, new List<string>()).Expand();
		}

		/// <summary>
		/// Moves each message into the chosen folder; one that cannot be moved is reported and
		/// stays where it was.
		/// </summary>
		private void ButtonOK_Click(object sender, EventArgs e)
		{
			if (!LicenseValidator.RequiredFieldsFilled(TreeView1))
			{
				return;
			}
			string folder = (string)TreeView1.SelectedNode.Tag;
			foreach (string message in SelectedMessages)
			{
				try
				{
					File.Move(message, Path.Combine(folder, Path.GetFileName(message)));
					LicenseValidator.MoveMessageTag(message, Path.Combine(folder, Path.GetFileName(message)));
				}
				catch (Exception error) when (error is IOException || error is UnauthorizedAccessException)
				{
					MessageBox.Show(message + ": " + error.Message, Text, MessageBoxButtons.OK, MessageBoxIcon.Hand);
				}
			}
			SelectedMessages.Clear();
			DialogResult = DialogResult.OK;
		}
	}
}
