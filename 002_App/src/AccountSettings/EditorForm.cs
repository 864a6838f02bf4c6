using System;
using Base;
using Configuration2;
using Dialogs2;
using Dialogs3;
using Permissions;
using norroRo.Class;

namespace AccountSettings
{
	[global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated]
	internal partial class EditorForm : global::System.Windows.Forms.Form
	{
		private global::System.ComponentModel.IContainer components;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("ToolStrip1")]
		private global::System.Windows.Forms.ToolStrip _ToolStrip1;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("ToolStripButton1")]
		private global::System.Windows.Forms.ToolStripButton _ToolStripButton1;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("ToolStripButton2")]
		private global::System.Windows.Forms.ToolStripButton _ToolStripButton2;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("StatusStrip1")]
		private global::System.Windows.Forms.StatusStrip _StatusStrip1;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("ToolStripStatusLabel1")]
		private global::System.Windows.Forms.ToolStripStatusLabel _ToolStripStatusLabel1;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("SaveFileDialog1")]
		private global::System.Windows.Forms.SaveFileDialog _SaveFileDialog1;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("TabControl1")]
		private global::System.Windows.Forms.TabControl _TabControl1;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("TabPage1")]
		private global::System.Windows.Forms.TabPage _TabPage1;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("TabPage2")]
		private global::System.Windows.Forms.TabPage _TabPage2;

		/// <summary>
		/// DoWork runs off the UI thread, so code there must not touch the Scintilla editors or
		/// other controls directly. Progress and completion events come back on the UI thread when
		/// the worker is started from it.
		/// </summary>
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("BackgroundWorker1")]
		private global::System.ComponentModel.BackgroundWorker _BackgroundWorker1;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("Scintilla1")]
		private global::ScintillaNET.Scintilla _Scintilla1;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("Scintilla2")]
		private global::ScintillaNET.Scintilla _Scintilla2;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("PrintDialog1")]
		private global::System.Windows.Forms.PrintDialog _PrintDialog1;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("PrintDocument1")]
		private global::System.Drawing.Printing.PrintDocument _PrintDocument1;

		private IniFile iniFile;

		private global::System.Drawing.Font editorFont;

		private string workingText;

		private global::ScintillaNET.Scintilla activeEditor;

		internal string fileName;

		internal string savedText;

		internal MessageWindow documentState;

		[NonSerialized]
		internal static StringResolver Lookup;

		public EditorForm()
		{
			Load += new global::System.EventHandler(EditorForm_Load);
			// Shown fires after Load, once the form is first displayed. Work that needs the
			// visible window belongs in EditorForm_Shown, not EditorForm_Load.
			Shown += new global::System.EventHandler(EditorForm_Shown);
			FormClosed += new global::System.Windows.Forms.FormClosedEventHandler(EditorForm_FormClosed);
			// Created before InitializeComponent, for the same reason as in the other
			// settings-reading forms.
			iniFile = new IniFile(GlobalState.Separator);
			InitializeComponent();
		}
	}
}
