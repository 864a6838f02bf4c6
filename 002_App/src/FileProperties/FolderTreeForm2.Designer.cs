#pragma warning disable 1591
using norroRo.Class;
namespace FileProperties
{
    [global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
    internal partial class FolderTreeForm2 : System.Windows.Forms.Form
    {
		private System.ComponentModel.IContainer components;
		[System.Runtime.CompilerServices.AccessedThroughProperty("TreeView1")]
		private System.Windows.Forms.TreeView _TreeView1;
		[System.Runtime.CompilerServices.AccessedThroughProperty("ImageList1")]
		private System.Windows.Forms.ImageList _ImageList1;
		[System.Runtime.CompilerServices.AccessedThroughProperty("PictureBox1")]
		private System.Windows.Forms.PictureBox _PictureBox1;
		[System.Runtime.CompilerServices.AccessedThroughProperty("LabelHeader")]
		private System.Windows.Forms.Label _LabelHeader;
		[System.Runtime.CompilerServices.AccessedThroughProperty("Label21")]
		private System.Windows.Forms.Label _Label21;
		[System.Runtime.CompilerServices.AccessedThroughProperty("Label20")]
		private System.Windows.Forms.Label _Label20;
		[System.Runtime.CompilerServices.AccessedThroughProperty("Button2")]
		private System.Windows.Forms.Button _Button2;
		[System.Runtime.CompilerServices.AccessedThroughProperty("Button1")]
		private System.Windows.Forms.Button _Button1;
		[System.Runtime.CompilerServices.AccessedThroughProperty("BackgroundWorker1")]
		private System.ComponentModel.BackgroundWorker _BackgroundWorker1;
		[System.Runtime.CompilerServices.AccessedThroughProperty("Circle_64x641")]
		private MetroCircle.Circle_64x64 _Circle_64x641;
		[System.Runtime.CompilerServices.AccessedThroughProperty("ContextMenuStrip1")]
		private System.Windows.Forms.ContextMenuStrip _ContextMenuStrip1;
		[System.Runtime.CompilerServices.AccessedThroughProperty("CollapseAllToolStripMenuItem")]
		private System.Windows.Forms.ToolStripMenuItem _CollapseAllToolStripMenuItem;
		[System.Runtime.CompilerServices.AccessedThroughProperty("ExpandAllToolStripMenuItem")]
		private System.Windows.Forms.ToolStripMenuItem _ExpandAllToolStripMenuItem;
		private IniFile iniFile;
		private System.Collections.Generic.List<string> folderList;
		internal string SelectedFolder;
		[System.NonSerialized]
		internal static Dialogs2.StringResolver Strings;

		public FolderTreeForm2()
		{
			Load += new System.EventHandler(Form_Load);
			Shown += new System.EventHandler(Form_Shown);
			FormClosing += new System.Windows.Forms.FormClosingEventHandler(Form_FormClosing);
			FormClosed += new System.Windows.Forms.FormClosedEventHandler(Form_FormClosed);
			iniFile = new IniFile(Dialogs3.GlobalState.Separator);
			folderList = new System.Collections.Generic.List<string>();
			InitializeComponent();
		}
    }
}
#pragma warning restore 1591
