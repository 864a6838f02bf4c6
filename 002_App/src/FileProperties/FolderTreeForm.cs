/*
 * Holds the controls and state of a dialog that shows folders in a tree, with a context menu to
 * expand or collapse every node, a check box, OK and Cancel-style buttons, and a busy indicator
 * beside a background worker. The constructor hooks the Load, Shown, FormClosing and FormClosed
 * handlers, creates an INI-file helper from the shared separator and builds the controls; Windows
 * Forms raises those events in the order Load, Shown, FormClosing, FormClosed.
 */
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using Microsoft.VisualBasic.CompilerServices;

namespace FileProperties
{
    [DesignerGenerated()]
    internal partial class FolderTreeForm : Form
    {
        private IContainer components;
        [AccessedThroughProperty("TreeView1")]
        private TreeView _TreeView1;
        [AccessedThroughProperty("ImageList1")]
        private ImageList _ImageList1;
        [AccessedThroughProperty("PictureBox1")]
        private PictureBox _PictureBox1;
        [AccessedThroughProperty("LabelHeader")]
        private Label _LabelHeader;
        [AccessedThroughProperty("Label21")]
        private Label _Label21;
        [AccessedThroughProperty("Label20")]
        private Label _Label20;
        [AccessedThroughProperty("Button2")]
        private Button _Button2;
        [AccessedThroughProperty("Button1")]
        private Button _Button1;
        [AccessedThroughProperty("CheckBox1")]
        private CheckBox _CheckBox1;
        [AccessedThroughProperty("Circle_64x641")]
        private MetroCircle.Circle_64x64 _Circle_64x641;
        /// <summary>
        /// Its DoWork handler runs on a thread-pool thread, so the tree view must not be changed
        /// from there directly.
        /// </summary>
        [AccessedThroughProperty("BackgroundWorker1")]
        private BackgroundWorker _BackgroundWorker1;
        [AccessedThroughProperty("ContextMenuStrip1")]
        private ContextMenuStrip _ContextMenuStrip1;
        [AccessedThroughProperty("CollapseAllToolStripMenuItem")]
        private ToolStripMenuItem _CollapseAllToolStripMenuItem;
        [AccessedThroughProperty("ExpandAllToolStripMenuItem")]
        private ToolStripMenuItem _ExpandAllToolStripMenuItem;

        norroRo.Class.IniFile iniFile;
        /// <summary>
        /// Starts as an empty list, so it is never null when the form is created.
        /// </summary>
        List<string> folderPaths = new List<string>();
        /// <summary>
        /// Internal and null until assigned, so other code in the assembly reading it has to allow
        /// for null.
        /// </summary>
        internal string selectedFolder;

        /// <summary>
        /// Static, so every instance of the dialog shares this single resolver.
        /// </summary>
        [NonSerialized]
        internal static Dialogs2.StringResolver textLookup;

        public FolderTreeForm()
        {
            // FormClosing is raised before FormClosed and can still cancel the close through its
            // event arguments; FormClosed cannot.
            FormClosing += new FormClosingEventHandler(FolderTreeForm_FormClosing);
            FormClosed += new FormClosedEventHandler(FolderTreeForm_FormClosed);
            Load += new EventHandler(FolderTreeForm_Load);
            Shown += new EventHandler(FolderTreeForm_Shown);
            iniFile = new norroRo.Class.IniFile(Dialogs3.GlobalState.Separator);
            InitializeComponent();
        }
    }
}
