namespace App.Dialogs.WindowsMail
{
	internal static partial class ProjectModule
	{
		internal sealed partial class FormsCollection
		{
			public global::App.Settings.MainForm SharedForm28;
			public global::Dialogs2.HelpForm SharedForm29;
		}
	}
}
