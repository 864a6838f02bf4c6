using System.Drawing;

namespace App.Properties
{
	/// <summary>
	/// The designer images. Their art is not in this repository, so each is a blank bitmap of its
	/// size.
	/// </summary>
	internal static class Resources
	{
		internal static Bitmap _55_WindowsMail_35x35
		{
			get { return new Bitmap(35, 35); }
		}

		internal static Bitmap _58_Outlook_35x35
		{
			get { return new Bitmap(35, 35); }
		}

		internal static Bitmap Secure_Lock_icon__1_38x38
		{
			get { return new Bitmap(38, 38); }
		}
	}
}
