namespace App.Settings
{
    using System;
    using System.ComponentModel;
    using System.IO;
    using System.Windows.Forms;

    /// <summary>
    /// Shows the archived message that is chosen in the archive grid, its headers above its text,
    /// and saves it under the name its save dialog is given.
    /// </summary>
    internal class EmailViewer : UserControl
    {
        internal SaveFileDialog SaveFileDialog1;
        private readonly Label header;
        private readonly TextBox body;

        /// <summary>
        /// Set when a display setting changed, so that the message is shown again with it.
        /// </summary>
        internal bool NeedsRefresh;

        /// <summary>
        /// The message's file; none while no single message is chosen.
        /// </summary>
        internal string MessageFile { get; private set; }

        /// <summary>
        /// The file that Save as copies: the chosen row's whose name the save dialog was given.
        /// </summary>
        internal string FileToSave;

        public EmailViewer()
        {
            SaveFileDialog1 = new SaveFileDialog();
            SaveFileDialog1.FileOk += SaveFileDialog1_FileOk;
            header = new Label { Dock = DockStyle.Top, AutoSize = true };
            body = new TextBox { Dock = DockStyle.Fill, Multiline = true, ReadOnly = true, ScrollBars = ScrollBars.Both };
            Controls.Add(body);
            Controls.Add(header);
        }

        /// <summary>
        /// Shows the message of the file, or nothing.
        /// </summary>
        internal void ShowMessage(string file)
        {
            MessageFile = file;
            NeedsRefresh = false;
            header.Text = string.Empty;
            body.Text = string.Empty;
            body.Font = Font;
            if (file == null)
            {
                return;
            }
            MimeKit.MimeMessage message = MimeKit.MimeMessage.Load(file);
            header.Text = string.Join(Environment.NewLine, "From: " + message.From, "To: " + message.To, "Date: " + message.Date.ToString("g"), "Subject: " + message.Subject);
            body.Text = message.TextBody ?? message.HtmlBody ?? string.Empty;
        }

        private void SaveFileDialog1_FileOk(object sender, CancelEventArgs e)
        {
            File.Copy(FileToSave, SaveFileDialog1.FileName, true);
        }
    }
}
