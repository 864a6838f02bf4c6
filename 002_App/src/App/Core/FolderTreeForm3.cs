/*
 * Sets up a Windows Forms dialog built around a tree view with an image list, a context menu with
 * two items, a check box, two buttons and a background worker. The constructor wires Load, Shown,
 * FormClosing and FormClosed, creates an IniFile bound to Dialogs3.GlobalState.Separator and an
 * empty folder list, and then builds the controls. The static constructor registers the type with
 * TypeRegistry once. SelectedFolder is internal, so callers in the assembly can read it after the
 * dialog has closed.
 */
namespace App.Core
{
	[global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated]
	internal partial class FolderTreeForm3 : global::System.Windows.Forms.Form
	{
		/// <summary>
		/// Load and then Shown fire as the form first opens. FormClosing, which can cancel the
		/// close by setting e.Cancel, comes before FormClosed, and the four handlers run in that
		/// order.
		/// </summary>
		public FolderTreeForm3() : base()
		{
			this.Load += new global::System.EventHandler(this.FolderTreeForm3_Load);
			this.Shown += new global::System.EventHandler(this.FolderTreeForm3_Shown);
			this.FormClosing += new global::System.Windows.Forms.FormClosingEventHandler(this.FolderTreeForm3_FormClosing);
			this.FormClosed += new global::System.Windows.Forms.FormClosedEventHandler(this.FolderTreeForm3_FormClosed);
			this._settingsIni = new global::norroRo.Class.IniFile(global::Dialogs3.GlobalState.Separator);
			// _folders exists as an empty list before InitializeComponent, so the handlers can add
			// to it or enumerate it without a null check.
			this._folders = new global::System.Collections.Generic.List<string>();
			this.InitializeComponent();
		}

		/// <summary>
		/// Runs once per application domain, before the first instance is created or any static
		/// member is touched.
		/// </summary>
		static FolderTreeForm3()
		{
			global::System.Type type = typeof(global::App.Core.FolderTreeForm3);
			global::App.Dialogs.WindowsMail.TypeRegistry.Register(type);
		}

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
		private global::norroRo.Class.IniFile _settingsIni;
		private global::System.Collections.Generic.List<string> _folders;
		/// <summary>
		/// Starts null and stays null unless code assigns it.
		/// </summary>
		internal string SelectedFolder;
		[global::System.NonSerialized]
		internal static global::Dialogs2.StringResolver Resolver;
	}
}
