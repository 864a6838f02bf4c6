/*
 * A dialog form built from a prompt label, a text box, a numeric up-down, a picture box and two
 * buttons. Its internal fields for a title, a prompt and an integer value can be set or read by
 * other code in the assembly, and Confirmed records the outcome. The constructor wires the load
 * and close handlers before it builds the controls.
 */
using System.ComponentModel;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using Microsoft.VisualBasic.CompilerServices;

namespace App.Dialogs
{
	[DesignerGenerated]
	internal partial class NumericInputForm : Form
	{
		private IContainer components;

		[AccessedThroughProperty("Button2")]
		private Button _Button2;

		[AccessedThroughProperty("Button1")]
		private Button _Button1;

		[AccessedThroughProperty("Label6")]
		private Label _Label6;

		[AccessedThroughProperty("Label7")]
		private Label _Label7;

		[AccessedThroughProperty("TextBox1")]
		private TextBox _TextBox1;

		[AccessedThroughProperty("Label2")]
		private Label _Label2;

		[AccessedThroughProperty("Label1")]
		private Label _Label1;

		[AccessedThroughProperty("PictureBox1")]
		private PictureBox _PictureBox1;

		[AccessedThroughProperty("Label3")]
		private Label _Label3;

		[AccessedThroughProperty("NumericUpDown1")]
		private NumericUpDown _NumericUpDown1;

		/// <summary>
		/// Starts false on each new instance.
		/// </summary>
		internal bool Confirmed;

		internal string InputTitle;

		internal string InputPrompt;

		internal int InputValue;

		/// <summary>
		/// Load is raised only when the form is first shown, so subscribing before
		/// InitializeComponent still catches it.
		/// </summary>
		public NumericInputForm()
		{
			this.Load += this.NumericInputForm_Load;
			this.FormClosed += this.NumericInputForm_FormClosed;
			this.Confirmed = false;
			this.InitializeComponent();
		}
	}
}
