using System;
using Base;
using Dialogs2;
using Permissions;

namespace Dialogs2
{
	internal class KeyConfiguration : ComponentBase
	{
		private int[] keyParts;

		private bool[] features;

		private bool enabled;

		public KeyConfiguration()
		{
			// A fresh configuration starts with a single part holding 1.
			keyParts = new int[] { 1 };
			// Eight flags, all off, so a fresh configuration enables none of them.
			features = new bool[] { false, false, false, false, false, false, false, false };
			// A fresh configuration starts enabled even though no feature flag is set.
			enabled = true;
		}
	}
}
