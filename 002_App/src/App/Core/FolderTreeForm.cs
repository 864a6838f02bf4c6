/*
 * Sets up a form built around a tree view with an image list, a context menu with collapse-all and
 * expand-all entries, a check box, two buttons and a background worker. Its static constructor
 * registers the type and then checks the license of the executing assembly; any failure throws.
 * The instance constructor hooks four lifecycle events, starts an empty folder list and copies the
 * account email, password, host and autodiscover flag from the NewProfileExchange form's controls
 * before building its own controls.
 */
namespace App.Core
{
    [global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
    internal partial class FolderTreeForm : global::System.Windows.Forms.Form
    {
        private global::System.ComponentModel.IContainer components;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("TreeView1")]
        private global::System.Windows.Forms.TreeView _TreeView1;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("ImageList1")]
        private global::System.Windows.Forms.ImageList _ImageList1;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("PictureBox1")]
        private global::System.Windows.Forms.PictureBox _PictureBox1;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("LabelHeader")]
        private global::System.Windows.Forms.Label _LabelHeader;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("Label21")]
        private global::System.Windows.Forms.Label _Label21;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("Label20")]
        private global::System.Windows.Forms.Label _Label20;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("Button2")]
        private global::System.Windows.Forms.Button _Button2;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("Button1")]
        private global::System.Windows.Forms.Button _Button1;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("CheckBox1")]
        private global::System.Windows.Forms.CheckBox _CheckBox1;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("Circle_64x641")]
        private global::MetroCircle.Circle_64x64 _Circle_64x641;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("BackgroundWorker1")]
        private global::System.ComponentModel.BackgroundWorker _BackgroundWorker1;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("ContextMenuStrip1")]
        private global::System.Windows.Forms.ContextMenuStrip _ContextMenuStrip1;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("CollapseAllToolStripMenuItem")]
        private global::System.Windows.Forms.ToolStripMenuItem _CollapseAllToolStripMenuItem;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("ExpandAllToolStripMenuItem")]
        private global::System.Windows.Forms.ToolStripMenuItem _ExpandAllToolStripMenuItem;

        private global::norroRo.Class.IniFile iniFile;

        private global::System.Collections.Generic.List<string> folderList;

        private string accountEmail;

        private string accountPassword;

        private string accountHost;

        private bool useAutodiscover;

        [global::System.NonSerialized]
        internal static global::Dialogs2.StringResolver textResolver;

        static FolderTreeForm()
        {
            global::App.Dialogs.WindowsMail.TypeRegistry.hdk(typeof(FolderTreeForm));
            bool isValid = false;
            global::System.Reflection.Assembly assembly = global::AssemblyGetter.ExecutingAssembly.Invoke();
            string assemblyName = global::TextGetter.AssemblyFullName.Invoke(assembly);
            // Throws if any one of three checks fails: lry returns false, lry reports the assembly
            // as not valid, or the assembly name does not end with the string for key 2068. An
            // exception here makes the type fail to initialize, and every later use of
            // FolderTreeForm then fails too.
            if (!global::Utilities.LicenseValidator.lry(assemblyName, true, out isValid)
                || !isValid
                || !global::TextTester.EndsWith.Invoke(global::TextGetter.AssemblyName.Invoke(assembly), textResolver.Invoke(2068)))
            {
                throw new global::System.Security.SecurityException(textResolver.Invoke(2093));
            }
        }

        public FolderTreeForm()
        {
            this.Load += new global::System.EventHandler(this.FolderTreeForm_Load);
            this.Shown += new global::System.EventHandler(this.FolderTreeForm_Shown);
            this.FormClosing += new global::System.Windows.Forms.FormClosingEventHandler(this.FolderTreeForm_FormClosing);
            this.FormClosed += new global::System.Windows.Forms.FormClosedEventHandler(this.FolderTreeForm_FormClosed);
            this.iniFile = new global::norroRo.Class.IniFile(global::Dialogs3.GlobalState.Separator);
            // Starts empty, so code that reads it sees zero folders until something adds to it.
            this.folderList = new global::System.Collections.Generic.List<string>();
            // The values are copied when the form is constructed; strings are immutable, so edits
            // made later in NewProfileExchange do not reach these fields.
            this.accountEmail = global::App.Dialogs.WindowsMail.ProjectModule.Forms.NewProfileExchange.TextBoxAccountEmail.Text;
            this.accountPassword = global::App.Dialogs.WindowsMail.ProjectModule.Forms.NewProfileExchange.TextBoxAccountPassword.Text;
            this.accountHost = global::App.Dialogs.WindowsMail.ProjectModule.Forms.NewProfileExchange.TextBoxAccountHost.Text;
            this.useAutodiscover = global::App.Dialogs.WindowsMail.ProjectModule.Forms.NewProfileExchange.CheckBoxAutodiscoverHost.Checked;
            this.InitializeComponent();
        }
    }
}
