using System;
using System.Collections.Generic;
using System.IO;
using System.Windows.Forms;
using App.Archive;
using App.Core;
using App.Dialogs.WindowsMail;
using Utilities;

namespace App.Export
{
	/// <summary>
	/// An export dialog (the accessor ExportToFileFolder; its subclasses are the other ExportTo*
	/// accessors): it asks for the target of the archive below SourcePath, refuses an empty or
	/// missing one, and hands the job to ExportProgress. Cancel hands on nothing.
	/// </summary>
	internal class ExportForm : Form
	{
		internal string SourcePath;
		internal string ArchiveName;
		internal string Caption;

		private readonly ExportKind kind;
		private readonly bool server;
		internal Label LabelTarget;
		internal TextBox TextBoxTarget;
		internal Button ButtonBrowse;
		internal TextBox TextBoxUser;
		internal TextBox TextBoxPassword;
		internal Button ButtonOK;
		internal Button ButtonCancel;

		public ExportForm() : this(ExportKind.FileFolder, "Folder")
		{
		}

		protected ExportForm(ExportKind kind, string target)
		{
			this.kind = kind;
			server = kind == ExportKind.Imap || kind == ExportKind.Exchange;
			InitializeComponent(target);
		}

		/// <summary>
		/// A server takes a user and a password instead of Browse; a ZIP file takes a password.
		/// </summary>
		private void InitializeComponent(string target)
		{
			LabelTarget = new Label();
			TextBoxTarget = new TextBox();
			ButtonBrowse = new Button();
			TextBoxUser = new TextBox();
			TextBoxPassword = new TextBox();
			ButtonOK = new Button();
			ButtonCancel = new Button();
			SuspendLayout();
			LabelTarget.Text = target;
			LabelTarget.AutoSize = true;
			LabelTarget.Dock = DockStyle.Top;
			TextBoxTarget.AccessibleName = target;
			TextBoxTarget.Dock = DockStyle.Top;
			ButtonBrowse.Text = "Browse...";
			ButtonBrowse.Dock = DockStyle.Top;
			ButtonBrowse.Visible = !server;
			ButtonBrowse.Click += ButtonBrowse_Click;
			TextBoxUser.AccessibleName = "User";
			TextBoxUser.Dock = DockStyle.Top;
			TextBoxUser.Visible = server;
			TextBoxPassword.AccessibleName = "Password";
			TextBoxPassword.UseSystemPasswordChar = true;
			TextBoxPassword.Dock = DockStyle.Top;
			TextBoxPassword.Visible = server || kind == ExportKind.Zip;
			ButtonOK.Text = "OK";
			ButtonOK.Dock = DockStyle.Bottom;
			ButtonOK.Click += ButtonOK_Click;
			ButtonCancel.Text = "Cancel";
			ButtonCancel.DialogResult = DialogResult.Cancel;
			ButtonCancel.Dock = DockStyle.Bottom;
			ButtonCancel.Click += ButtonCancel_Click;
			Controls.Add(ButtonCancel);
			Controls.Add(ButtonOK);
			Controls.Add(TextBoxPassword);
			Controls.Add(TextBoxUser);
			Controls.Add(ButtonBrowse);
			Controls.Add(TextBoxTarget);
			Controls.Add(LabelTarget);
			AcceptButton = ButtonOK;
			CancelButton = ButtonCancel;
			ClientSize = new System.Drawing.Size(420, 200);
			FormBorderStyle = FormBorderStyle.FixedDialog;
			StartPosition = FormStartPosition.CenterParent;
			Load += ExportForm_Load;
			ResumeLayout(false);
			PerformLayout();
		}

		private void ExportForm_Load(object sender, EventArgs e)
		{
			Text = Caption + " " + ArchiveName;
		}

		/// <summary>
		/// A folder for the EML files, else a file of the kind's type.
		/// </summary>
		private void ButtonBrowse_Click(object sender, EventArgs e)
		{
			if (kind == ExportKind.FileFolder)
			{
				using (FolderBrowserDialog dialog = new FolderBrowserDialog { SelectedPath = TextBoxTarget.Text })
				{
					if (dialog.ShowDialog(this) == DialogResult.OK)
					{
						TextBoxTarget.Text = dialog.SelectedPath;
					}
				}
				return;
			}
			using (SaveFileDialog dialog = new SaveFileDialog { FileName = LicenseValidator.RemoveIllegalCharacters(ArchiveName ?? string.Empty), DefaultExt = kind == ExportKind.Zip ? "zip" : kind == ExportKind.Mbox ? "mbox" : "pst" })
			{
				if (dialog.ShowDialog(this) == DialogResult.OK)
				{
					TextBoxTarget.Text = dialog.FileName;
				}
			}
		}

		/// <summary>
		/// Where the job writes: the folder or file, or the mailbox account.
		/// </summary>
		private object Target()
		{
			string target = TextBoxTarget.Text.Trim();
			switch (kind)
			{
				case ExportKind.Imap:
				case ExportKind.Exchange:
					return new Configuration2.ConnectionInfo { HostName = target, UserNameValue = TextBoxUser.Text, PasswordValue = TextBoxPassword.Text };
				case ExportKind.Zip:
					return new ArchiveOptions { FileName = target, UseEncryption = TextBoxPassword.Text.Length > 0, ArchivePassword = TextBoxPassword.Text, Algorithm = Ionic.Zip.EncryptionAlgorithm.WinZipAes256, Level = Ionic.Zlib.CompressionLevel.Default, Comment = ArchiveName };
				default:
					return target;
			}
		}

		private void ButtonOK_Click(object sender, EventArgs e)
		{
			string target = TextBoxTarget.Text.Trim();
			if (!LicenseValidator.RequiredFieldsFilled(TextBoxTarget, server ? TextBoxUser : null))
			{
				return;
			}
			if (!server && !Directory.Exists(kind == ExportKind.FileFolder ? target : Path.GetDirectoryName(Path.GetFullPath(target))))
			{
				MessageBox.Show("The folder " + target + " does not exist.", Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation);
				return;
			}
			ExportProgress progress = ProjectModule.Forms.ExportProgress;
			progress.CurrentJob = new FolderSelection { folderInfo = kind, AccountObject = Target() };
			progress.axf = SourcePath;
			progress.axg = ArchiveName;
			progress.axh = null;
			DialogResult = DialogResult.OK;
		}

		private void ButtonCancel_Click(object sender, EventArgs e)
		{
			ProjectModule.Forms.ExportProgress.CurrentJob = null;
		}
	}

	/// <summary>
	/// The accessor ExportToMbox: one mbox file.
	/// </summary>
	internal class ExportToMbox : ExportForm
	{
		public ExportToMbox() : base(ExportKind.Mbox, "Mbox file")
		{
		}
	}

	/// <summary>
	/// The accessor ExportToZipFile: a ZIP file, encrypted with the password when one is given.
	/// </summary>
	internal class ExportToZipFile : ExportForm
	{
		public ExportToZipFile() : base(ExportKind.Zip, "ZIP file")
		{
		}
	}

	/// <summary>
	/// The accessor ExportToPstFile: an Outlook data file.
	/// </summary>
	internal class ExportToPstFile : ExportForm
	{
		public ExportToPstFile() : base(ExportKind.Pst, "PST file")
		{
		}
	}

	/// <summary>
	/// The accessor ExportToOutlook: the Outlook data file that Outlook opens; bdh, bdk and bdj
	/// are the archive name, source and caption.
	/// </summary>
	internal class ExportToOutlook : ExportForm
	{
		public ExportToOutlook() : base(ExportKind.Outlook, "Outlook data file")
		{
		}

		internal string bdh { get { return ArchiveName; } set { ArchiveName = value; } }
		internal string bdk { get { return SourcePath; } set { SourcePath = value; } }
		internal string bdj { get { return Caption; } set { Caption = value; } }
	}

	/// <summary>
	/// The accessor ExportToExchange: a folder of an Exchange mailbox; azh, azk and azj are the
	/// archive name, source and caption.
	/// </summary>
	internal class ExportToExchange : ExportForm
	{
		public ExportToExchange() : base(ExportKind.Exchange, "Exchange server")
		{
		}

		internal string azh { get { return ArchiveName; } set { ArchiveName = value; } }
		internal string azk { get { return SourcePath; } set { SourcePath = value; } }
		internal string azj { get { return Caption; } set { Caption = value; } }
	}

	/// <summary>
	/// The accessor ExportToImap: a folder of an IMAP mailbox; bbm, bbp and bbo are the archive
	/// name, source and caption.
	/// </summary>
	internal class ExportToImap : ExportForm
	{
		public ExportToImap() : base(ExportKind.Imap, "IMAP server")
		{
		}

		internal string bbm { get { return ArchiveName; } set { ArchiveName = value; } }
		internal string bbp { get { return SourcePath; } set { SourcePath = value; } }
		internal string bbo { get { return Caption; } set { Caption = value; } }
	}
}
