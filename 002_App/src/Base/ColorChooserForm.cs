/*
 * A dialog form combining a colour picker dialog, three buttons, labels, a text box and a picture
 * box. Its internal fields carry a colour's name, its code and a Color value, and Accepted flags
 * the outcome. The constructor hooks the load and close handlers, then resets Accepted and lays
 * out the controls.
 */
using System.ComponentModel;
using System.Drawing;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using Microsoft.VisualBasic.CompilerServices;

namespace Base
{
	[DesignerGenerated]
	internal partial class ColorChooserForm : Form
	{
		private IContainer components;

		[AccessedThroughProperty("ColorDialog1")]
		private ColorDialog _ColorDialog1;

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

		[AccessedThroughProperty("Button3")]
		private Button _Button3;

		[AccessedThroughProperty("Label3")]
		private Label _Label3;

		internal bool Accepted;

		internal string ColorName;

		internal string ColorCode;

		/// <summary>
		/// Color is a struct, so until it is assigned this holds Color.Empty, not null.
		/// </summary>
		internal Color SelectedColor;

		/// <summary>
		/// Setting Accepted here gives each new instance the same false start.
		/// </summary>
		public ColorChooserForm()
		{
			this.Load += this.ColorChooserForm_Load;
			this.FormClosed += this.ColorChooserForm_FormClosed;
			this.Accepted = false;
			this.InitializeComponent();
		}
	}
}
