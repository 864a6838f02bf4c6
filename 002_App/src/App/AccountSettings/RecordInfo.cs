namespace App.AccountSettings
{
	using System;

	internal class RecordInfo
	{
		internal string Title;

		internal string Description;

		/// <summary>
		/// Index starts at 0 and IsActive at false until set.
		/// </summary>
		internal int Index;

		internal bool IsActive;
	}
}
