using Microsoft.VisualBasic.ApplicationServices;

namespace App.Export
{
	/// <summary>
	/// The program as Visual Basic's application model runs it (My.Application).
	/// </summary>
	internal class ApplicationInfo : WindowsFormsApplicationBase
	{
	}
}
