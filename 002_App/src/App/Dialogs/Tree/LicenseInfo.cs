using System;
using Base;
using Dialogs2;
using Permissions;

namespace App.Dialogs.Tree
{
	internal class LicenseInfo : ComponentBase
	{
		internal KeyConfiguration keyConfiguration;

		internal ConfigStore configStore;

		private string defaultKey;

		internal string licenseKey;

		/// <summary>
		/// Separate from the inherited Lookup. Both are invoked while an instance is built: Lookup
		/// by the base constructor, Lookup2 by the constructors here.
		/// </summary>
		[NonSerialized]
		internal static StringResolver Lookup2;

		static LicenseInfo()
		{
			global::App.Dialogs.WindowsMail.TypeRegistry.Initialize(typeof(LicenseInfo));
		}

		public LicenseInfo()
		{
			keyConfiguration = new KeyConfiguration();
			configStore = new ConfigStore();
			// defaultKey and licenseKey are resolved from the same id. A new LicenseInfo therefore
			// starts with licenseKey holding the default value until something replaces it.
			defaultKey = Lookup2.Invoke(3469);
			licenseKey = Lookup2.Invoke(3469);
		}

		public LicenseInfo(KeyConfiguration _serialKeyConfiguration)
		{
			keyConfiguration = new KeyConfiguration();
			configStore = new ConfigStore();
			defaultKey = Lookup2.Invoke(3469);
			licenseKey = Lookup2.Invoke(3469);
			// Same pattern as SerialKeyValidator: the default configuration is dropped, and a null
			// argument leaves the field null. Both Lookup and Lookup2 must be set before this
			// constructor runs.
			keyConfiguration = _serialKeyConfiguration;
		}
	}
}
