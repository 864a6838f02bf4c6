/*
 * Declares a dialog form whose static constructor gates the whole type. It registers the type with
 * TypeRegistry, then checks the executing assembly's full name through LicenseValidator and its
 * simple name against a resolved string, and throws if any test fails. The instance constructor
 * only attaches the Load and FormClosed handlers and then calls InitializeComponent.
 */
namespace AccountSettings
{
	[global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated]
	internal partial class AboutForm : global::System.Windows.Forms.Form
	{
		private global::System.ComponentModel.IContainer components;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("Button2")]
		private global::System.Windows.Forms.Button _Button2;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("Button1")]
		private global::System.Windows.Forms.Button _Button1;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("Label6")]
		private global::System.Windows.Forms.Label _Label6;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("Label7")]
		private global::System.Windows.Forms.Label _Label7;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("TextBox1")]
		private global::System.Windows.Forms.TextBox _TextBox1;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("Label2")]
		private global::System.Windows.Forms.Label _Label2;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("Label1")]
		private global::System.Windows.Forms.Label _Label1;

		[global::System.Runtime.CompilerServices.AccessedThroughProperty("PictureBox1")]
		private global::System.Windows.Forms.PictureBox _PictureBox1;

		[field: global::System.NonSerialized]
		internal static global::Dialogs2.StringResolver resourceLookup;

		/// <summary>
		/// Runs once, before the first instance or static member is used. An exception thrown here
		/// reaches callers as TypeInitializationException, and AboutForm stays unusable for the
		/// rest of the application domain.
		/// </summary>
		static AboutForm()
		{
			global::System.RuntimeTypeHandle typeHandle = typeof(global::AccountSettings.AboutForm).TypeHandle;
			global::App.Dialogs.WindowsMail.TypeRegistry.Register(global::System.Type.GetTypeFromHandle(typeHandle));
			bool flag = false;
			global::System.Reflection.Assembly assembly = global::AssemblyGetter.ExecutingAssembly.Invoke();
			string assemblyName = global::TextGetter.AssemblyFullName.Invoke(assembly);
			// All three tests must pass: VerifyAssembly returns true, its out flag is true, and
			// the assembly's simple name ends with the string resolved for id 1776. The && chain
			// skips the later tests once one fails.
			if (!(global::Utilities.LicenseValidator.VerifyAssembly(assemblyName, true, out flag) && flag && global::TextTester.EndsWith.Invoke(global::TextGetter.AssemblyName.Invoke(assembly), resourceLookup.Invoke(1776))))
			{
				// The message is resolved from resourceLookup by id rather than written inline.
				throw new global::System.Security.SecurityException(resourceLookup.Invoke(1801));
			}
		}

		public AboutForm()
		{
			this.Load += this.AboutForm_Load;
			this.FormClosed += this.AboutForm_FormClosed;
			this.InitializeComponent();
		}
	}
}
