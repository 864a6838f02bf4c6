using System;
using System.IO;
using System.Windows.Forms;
using Microsoft.VisualBasic.ApplicationServices;

namespace App.Export
{
	/// <summary>
	/// The program as Visual Basic's application model runs it (My.Application), with the main
	/// window as its main form.
	/// </summary>
	internal class ApplicationInfo : WindowsFormsApplicationBase
	{
		protected override void OnCreateMainForm()
		{
			System.Runtime.CompilerServices.RuntimeHelpers.RunClassConstructor(typeof(global::App.Settings.MainForm).TypeHandle);
			MainForm = new global::App.Settings.MainForm();
		}

		/// <summary>
		/// The start: the settings in the INI file beside the program, then the main window.
		/// </summary>
		[STAThread]
		internal static void Main(string[] args)
		{
			global::Utilities.LicenseValidator.InitializeGlobalState(Path.Combine(Application.StartupPath, Application.ProductName + ".ini"));
			global::App.Dialogs.WindowsMail.ProjectModule.Application.Run(args);
		}
	}
}
