namespace App.Models
{
	using System;
	using System.ComponentModel;
	using System.Runtime.CompilerServices;
	using System.Windows.Forms;
	using App.Dialogs.WindowsMail;
	using Dialogs2;
	using Dialogs3;
	using Microsoft.VisualBasic.CompilerServices;

	[DesignerGenerated]
	internal partial class ProgressForm : Form
	{
		[Flags]
		public enum AccessRights : uint
		{
			GenericRead = 2147483648u,
			GenericWrite = 1073741824u,
			GenericExecute = 536870912u,
			GenericAll = 268435456u
		}

		[Flags]
		public enum SearchOptions : uint
		{
			None = 0u,
			Recursive = 1u,
			IncludeFiles = 2u,
			IncludeFolders = 4u
		}

		public enum ProgressStage : uint
		{
			Connecting = 1u,
			Authenticating,
			Transferring,
			Verifying,
			Completed
		}

		[Flags]
		public enum FlagBits : uint
		{
			Bit0 = 1u,
			Bit1 = 2u,
			Bit2 = 4u,
			Bit4 = 16u,
			Bit5 = 32u,
			Bit6 = 64u,
			Bit7 = 128u,
			Bit8 = 256u,
			Bit9 = 512u,
			Bit10 = 1024u,
			Bit11 = 2048u,
			Bit12 = 4096u,
			Bit13 = 8192u,
			Bit14 = 16384u,
			Bit31 = 2147483648u,
			Bit30 = 1073741824u,
			Bit29 = 536870912u,
			Bit28 = 268435456u,
			Bit27 = 134217728u,
			Bit26 = 67108864u,
			Bit25 = 33554432u,
			Bit24 = 16777216u,
			Bit21 = 2097152u,
			Bit20 = 1048576u,
			Bit19 = 524288u
		}

		private IContainer components;

		[AccessedThroughProperty("BackgroundWorker1")]
		private BackgroundWorker _BackgroundWorker1;

		[AccessedThroughProperty("ProgressBar1")]
		private ProgressBar _ProgressBar1;

		private norroRo.Class.IniFile iniFile;

		internal string SourcePath;

		internal string TargetPath;

		internal bool IsCancelled;

		private long currentValue;

		private long maximumValue;

		private bool finished;

		[NonSerialized]
		internal static StringResolver Resolver;

		public ProgressForm()
		{
			base.Load += __n4bf5122f344554c53bde2ebb;
			base.FormClosing += __n4bf5122f344554c53bde2ebb;
			base.FormClosed += __n4bf5122f344554c53bde2ebb;
			iniFile = new norroRo.Class.IniFile(GlobalState.Separator);
			IsCancelled = false;
			currentValue = 0L;
			maximumValue = 0L;
			kzs();
		}

		static ProgressForm()
		{
			TypeRegistry.hdk(typeof(ProgressForm));
		}
	}
}
