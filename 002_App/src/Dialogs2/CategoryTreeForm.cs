using System;
using Base;
using Configuration2;
using Dialogs2;
using Dialogs3;
using Permissions;
using norroRo.Class;

namespace Dialogs2
{
	[global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated]
	internal partial class CategoryTreeForm : global::System.Windows.Forms.Form
	{
		private global::System.ComponentModel.IContainer components;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("TreeView1")]
		private global::System.Windows.Forms.TreeView _TreeView1;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("ImageList1")]
		private global::System.Windows.Forms.ImageList _ImageList1;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("Button2")]
		private global::System.Windows.Forms.Button _Button2;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("Button1")]
		private global::System.Windows.Forms.Button _Button1;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("Label21")]
		private global::System.Windows.Forms.Label _Label21;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("Label20")]
		private global::System.Windows.Forms.Label _Label20;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("LabelHeader")]
		private global::System.Windows.Forms.Label _LabelHeader;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("PictureBox1")]
		private global::System.Windows.Forms.PictureBox _PictureBox1;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("ContextMenuStrip1")]
		private global::System.Windows.Forms.ContextMenuStrip _ContextMenuStrip1;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("CollapseAllToolStripMenuItem")]
		private global::System.Windows.Forms.ToolStripMenuItem _CollapseAllToolStripMenuItem;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("ExpandAllToolStripMenuItem")]
		private global::System.Windows.Forms.ToolStripMenuItem _ExpandAllToolStripMenuItem;

		private IniFile iniFile;

		/// <summary>
		/// Null until assigned; nothing in the constructor sets it or secondValue.
		/// </summary>
		internal string firstValue;

		internal string secondValue;

		[NonSerialized]
		internal static StringResolver Lookup;

		public CategoryTreeForm()
		{
			Load += new global::System.EventHandler(CategoryTreeForm_Load);
			FormClosed += new global::System.Windows.Forms.FormClosedEventHandler(CategoryTreeForm_FormClosed);
			// Created before InitializeComponent, so handlers fired during control setup can
			// already use it.
			iniFile = new IniFile(GlobalState.Separator);
			InitializeComponent();
		}
	}
}
