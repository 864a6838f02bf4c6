using System;
using Base;
using Configuration2;
using Dialogs2;
using Dialogs3;
using Permissions;
using norroRo.Class;

namespace Models
{
	[global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated]
	internal partial class PasswordShowForm : global::System.Windows.Forms.Form
	{
		private global::System.ComponentModel.IContainer components;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("ButtonShowPassword")]
		private global::System.Windows.Forms.Button _ButtonShowPassword;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("PictureBoxShowPassword")]
		private global::System.Windows.Forms.PictureBox _PictureBoxShowPassword;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("Button2")]
		private global::System.Windows.Forms.Button _Button2;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("Button1")]
		private global::System.Windows.Forms.Button _Button1;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("Label2")]
		private global::System.Windows.Forms.Label _Label2;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("TextBox1")]
		private global::System.Windows.Forms.TextBox _TextBox1;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("Label1")]
		private global::System.Windows.Forms.Label _Label1;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("PictureBox1")]
		private global::System.Windows.Forms.PictureBox _PictureBox1;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("Label7")]
		private global::System.Windows.Forms.Label _Label7;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("Label6")]
		private global::System.Windows.Forms.Label _Label6;

		[NonSerialized]
		internal static StringResolver Lookup;

		/// <summary>
		/// Unlike the schedule, tree and editor dialogs, this form creates no IniFile.
		/// </summary>
		public PasswordShowForm()
		{
			Load += new global::System.EventHandler(PasswordShowForm_Load);
			FormClosed += new global::System.Windows.Forms.FormClosedEventHandler(PasswordShowForm_FormClosed);
			InitializeComponent();
		}
	}
}
