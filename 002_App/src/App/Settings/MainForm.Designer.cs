namespace App.Settings
{
    partial class MainForm : global::System.Windows.Forms.Form
    {
        internal virtual global::System.Windows.Forms.ToolStripMenuItem WindowsMailToolStripMenuItem1
        {
            get => windowsMailToolStripMenuItem1;
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                var handler = new global::System.EventHandler(ExportToWindowsMail);
                if (windowsMailToolStripMenuItem1 != null)
                {
                    global::EventHandlerRegistry.RemoveClickHandler(windowsMailToolStripMenuItem1, handler);
                }

                windowsMailToolStripMenuItem1 = value;
                if (windowsMailToolStripMenuItem1 != null)
                {
                    global::EventHandlerRegistry.AddClickHandler(windowsMailToolStripMenuItem1, handler);
                }
            }
        }

        internal virtual global::System.Windows.Forms.ToolStripMenuItem WindowsLiveMailToolStripMenuItem1
        {
            get => windowsLiveMailToolStripMenuItem1;
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                var handler = new global::System.EventHandler(ExportToWindowsLiveMail);
                if (windowsLiveMailToolStripMenuItem1 != null)
                {
                    global::EventHandlerRegistry.RemoveClickHandler(windowsLiveMailToolStripMenuItem1, handler);
                }

                windowsLiveMailToolStripMenuItem1 = value;
                if (windowsLiveMailToolStripMenuItem1 != null)
                {
                    global::EventHandlerRegistry.AddClickHandler(windowsLiveMailToolStripMenuItem1, handler);
                }
            }
        }

        internal virtual global::System.Windows.Forms.ToolStripMenuItem MozillaThunderbirdToolStripMenuItem
        {
            get => mozillaThunderbirdToolStripMenuItem;
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set => mozillaThunderbirdToolStripMenuItem = value;
        }

        internal virtual global::System.Windows.Forms.ToolStripMenuItem MozillaSeaMonkeyToolStripMenuItem1
        {
            get => mozillaSeaMonkeyToolStripMenuItem1;
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set => mozillaSeaMonkeyToolStripMenuItem1 = value;
        }

        internal virtual global::System.Windows.Forms.ToolStripMenuItem PostboxToolStripMenuItem1
        {
            get => postboxToolStripMenuItem1;
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set => postboxToolStripMenuItem1 = value;
        }

        internal virtual global::System.Windows.Forms.ToolStripMenuItem FileFolderToolStripMenuItem
        {
            get => fileFolderToolStripMenuItem;
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                var handler = new global::System.EventHandler(ExportFolderClick);
                if (fileFolderToolStripMenuItem != null)
                {
                    global::EventHandlerRegistry.RemoveClickHandler(fileFolderToolStripMenuItem, handler);
                }

                fileFolderToolStripMenuItem = value;
                if (fileFolderToolStripMenuItem != null)
                {
                    global::EventHandlerRegistry.AddClickHandler(fileFolderToolStripMenuItem, handler);
                }
            }
        }

        internal virtual global::System.Windows.Forms.ToolStripMenuItem MicrosoftOutlookPSTFileToolStripMenuItem1
        {
            get => microsoftOutlookPstFileToolStripMenuItem1;
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                var handler = new global::System.EventHandler(ExportPstClick);
                if (microsoftOutlookPstFileToolStripMenuItem1 != null)
                {
                    global::EventHandlerRegistry.RemoveClickHandler(microsoftOutlookPstFileToolStripMenuItem1, handler);
                }

                microsoftOutlookPstFileToolStripMenuItem1 = value;
                if (microsoftOutlookPstFileToolStripMenuItem1 != null)
                {
                    global::EventHandlerRegistry.AddClickHandler(microsoftOutlookPstFileToolStripMenuItem1, handler);
                }
            }
        }

        internal virtual global::System.Windows.Forms.ToolStripMenuItem MBOXFileToolStripMenuItem1
        {
            get => mboxFileToolStripMenuItem1;
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                var handler = new global::System.EventHandler(ExportMboxClick);
                if (mboxFileToolStripMenuItem1 != null)
                {
                    global::EventHandlerRegistry.RemoveClickHandler(mboxFileToolStripMenuItem1, handler);
                }

                mboxFileToolStripMenuItem1 = value;
                if (mboxFileToolStripMenuItem1 != null)
                {
                    global::EventHandlerRegistry.AddClickHandler(mboxFileToolStripMenuItem1, handler);
                }
            }
        }

        internal virtual global::System.Windows.Forms.ToolStripMenuItem ZIPFileToolStripMenuItem
        {
            get => zipFileToolStripMenuItem;
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                var handler = new global::System.EventHandler(ExportZipClick);
                if (zipFileToolStripMenuItem != null)
                {
                    global::EventHandlerRegistry.RemoveClickHandler(zipFileToolStripMenuItem, handler);
                }

                zipFileToolStripMenuItem = value;
                if (zipFileToolStripMenuItem != null)
                {
                    global::EventHandlerRegistry.AddClickHandler(zipFileToolStripMenuItem, handler);
                }
            }
        }

        internal virtual global::System.Windows.Forms.ToolStripMenuItem ExportToToolStripMenuItem1
        {
            get => exportToToolStripMenuItem1;
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set => exportToToolStripMenuItem1 = value;
        }

        internal virtual global::System.Windows.Forms.ToolStripMenuItem MoveToFolderToolStripMenuItem1
        {
            get => moveToFolderToolStripMenuItem1;
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                var handler = new global::System.EventHandler(MoveToFolderClick);
                if (moveToFolderToolStripMenuItem1 != null)
                {
                    global::EventHandlerRegistry.RemoveClickHandler(moveToFolderToolStripMenuItem1, handler);
                }

                moveToFolderToolStripMenuItem1 = value;
                if (moveToFolderToolStripMenuItem1 != null)
                {
                    global::EventHandlerRegistry.AddClickHandler(moveToFolderToolStripMenuItem1, handler);
                }
            }
        }

        internal virtual global::System.Windows.Forms.ToolStripMenuItem NewFolderToolStripMenuItem
        {
            get => newFolderToolStripMenuItem;
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                var handler = new global::System.EventHandler(NewFolderClick);
                if (newFolderToolStripMenuItem != null)
                {
                    global::EventHandlerRegistry.RemoveClickHandler(newFolderToolStripMenuItem, handler);
                }

                newFolderToolStripMenuItem = value;
                if (newFolderToolStripMenuItem != null)
                {
                    global::EventHandlerRegistry.AddClickHandler(newFolderToolStripMenuItem, handler);
                }
            }
        }

        internal virtual global::System.Windows.Forms.ToolStripMenuItem MicrosoftExchangeMailboxToolStripMenuItem1
        {
            get => microsoftExchangeMailboxToolStripMenuItem1;
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                var handler = new global::System.EventHandler(ExportExchangeClick);
                if (microsoftExchangeMailboxToolStripMenuItem1 != null)
                {
                    global::EventHandlerRegistry.RemoveClickHandler(microsoftExchangeMailboxToolStripMenuItem1, handler);
                }

                microsoftExchangeMailboxToolStripMenuItem1 = value;
                if (microsoftExchangeMailboxToolStripMenuItem1 != null)
                {
                    global::EventHandlerRegistry.AddClickHandler(microsoftExchangeMailboxToolStripMenuItem1, handler);
                }
            }
        }

        internal virtual global::System.Windows.Forms.ToolStripMenuItem IMAPMailboxToolStripMenuItem2
        {
            get => imapMailboxToolStripMenuItem2;
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                var handler = new global::System.EventHandler(ExportImapClick);
                if (imapMailboxToolStripMenuItem2 != null)
                {
                    global::EventHandlerRegistry.RemoveClickHandler(imapMailboxToolStripMenuItem2, handler);
                }

                imapMailboxToolStripMenuItem2 = value;
                if (imapMailboxToolStripMenuItem2 != null)
                {
                    global::EventHandlerRegistry.AddClickHandler(imapMailboxToolStripMenuItem2, handler);
                }
            }
        }

        internal virtual global::System.Windows.Forms.Label LabelEmailCount
        {
            get => labelEmailCount;
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set => labelEmailCount = value;
        }

        internal virtual global::System.Windows.Forms.Label LabelHomeArchivedMessages
        {
            get => labelHomeArchivedMessages;
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set => labelHomeArchivedMessages = value;
        }

        internal virtual global::System.Windows.Forms.Label LabelHomeArchivedMessagesSize
        {
            get => labelHomeArchivedMessagesSize;
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set => labelHomeArchivedMessagesSize = value;
        }

        internal virtual global::System.Windows.Forms.Label Label31
        {
            get => label31;
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set => label31 = value;
        }

        internal virtual global::System.Windows.Forms.Label Label26
        {
            get => label26;
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set => label26 = value;
        }

        internal virtual global::System.Windows.Forms.Label LabelHomeProcessor
        {
            get => labelHomeProcessor;
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set => labelHomeProcessor = value;
        }

        internal virtual global::System.Windows.Forms.Label Label27
        {
            get => label27;
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set => label27 = value;
        }

        internal virtual global::System.Windows.Forms.Label LabelHomeMemory
        {
            get => labelHomeMemory;
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set => labelHomeMemory = value;
        }

        internal virtual global::System.Windows.Forms.Label Label28
        {
            get => label28;
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set => label28 = value;
        }

        internal virtual global::System.Windows.Forms.Label LabelTabPageSettings5Separator
        {
            get => labelTabPageSettings5Separator;
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set => labelTabPageSettings5Separator = value;
        }

        internal virtual global::System.Windows.Forms.Label Label29
        {
            get => label29;
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set => label29 = value;
        }

        internal virtual global::System.Windows.Forms.Label Label30
        {
            get => label30;
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set => label30 = value;
        }

        internal virtual global::System.Windows.Forms.Label LabelTabPageSettings2Separator
        {
            get => labelTabPageSettings2Separator;
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set => labelTabPageSettings2Separator = value;
        }

        internal virtual global::System.Windows.Forms.Label Label33
        {
            get => label33;
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set => label33 = value;
        }

        internal virtual global::System.Windows.Forms.Label Label34
        {
            get => label34;
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set => label34 = value;
        }

        internal virtual global::System.Windows.Forms.Label Label35
        {
            get => label35;
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set => label35 = value;
        }

        internal virtual global::System.Windows.Forms.Label LabelTabPageSettings6Separator
        {
            get => labelTabPageSettings6Separator;
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set => labelTabPageSettings6Separator = value;
        }

        internal virtual global::System.Windows.Forms.Label Label37
        {
            get => label37;
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set => label37 = value;
        }
    }
}
