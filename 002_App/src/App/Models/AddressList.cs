/*
 * Two plain holders: AccountProfile pairs a display name with an untyped value, and
 * FolderSelection pairs an export kind, an untyped account object and a list of folder names, with
 * no checks on what is stored.
 */
using System.Collections.Generic;
using Microsoft.VisualBasic;
using App.Models;
using App.Core;
using App.Dialogs.LiveMail;
using norroRo.API.WindowsMail;
namespace App.Models
{
	internal class AccountProfile
	{
	
		internal string displayName;
		/// <summary>
		/// Untyped, so readers of Value must cast back to whatever was stored; a wrong cast fails
		/// where it is read.
		/// </summary>
		private object data;

		internal object Value
		{
			get { return data; }
			set { data = value; }
		}
		public AccountProfile()
		{
		}

		/// <summary>
		/// The account combo boxes show the profile by its name.
		/// </summary>
		public override string ToString()
		{
			// Null until displayName is assigned, since the constructor sets nothing.
			return displayName;
		}
	}
	
}
namespace App.Core
{
	internal class FolderSelection
	{
	
		internal App.Archive.ExportKind folderInfo;
		private object data;

		internal object AccountObject
		{
			get { return data; }
			set { data = value; }
		}
		/// <summary>
		/// Starts null; it must be assigned before folders are added.
		/// </summary>
		internal System.Collections.Generic.List<string> selectedFolders;
		public FolderSelection()
		{
		}
	}
	
}
