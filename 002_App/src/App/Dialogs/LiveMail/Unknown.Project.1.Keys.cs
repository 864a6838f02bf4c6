using System;
using Base;
using Dialogs2;
using Permissions;

namespace Base
{
	/// <summary>
	/// Abstract base for the key and licence data classes. Its constructor fills description before
	/// any subclass field is set.
	/// </summary>
	internal abstract class ComponentBase
	{
		protected internal string description;

		/// <summary>
		/// Static and shared by every ComponentBase subclass, so one assignment serves them all. It
		/// is a separate field from the Lookup fields on the forms.
		/// </summary>
		[NonSerialized]
		internal static StringResolver Lookup;

		static ComponentBase()
		{
			global::App.Dialogs.WindowsMail.TypeRegistry.Initialize(typeof(ComponentBase));
		}

		protected ComponentBase()
		{
			// Runs before any derived constructor body, so every subclass calls Lookup here. That
			// includes a KeyConfiguration built only to be replaced. Lookup must be assigned
			// before the first such object is created, or construction throws a
			// NullReferenceException.
			description = Lookup.Invoke(3456);
		}
	}
}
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
namespace App.Dialogs.LiveMail
{
	internal class SerialKeyValidator : ComponentBase
	{
		private KeyConfiguration keyConfiguration;

		private ConfigStore configStore;

		private Random random;

		/// <summary>
		/// Neither constructor sets this, so it is null until assigned.
		/// </summary>
		private string serialKey;

		/// <summary>
		/// Not called during construction; only the inherited Lookup is.
		/// </summary>
		[NonSerialized]
		internal static StringResolver Lookup3;

		static SerialKeyValidator()
		{
			global::App.Dialogs.WindowsMail.TypeRegistry.Initialize(typeof(SerialKeyValidator));
		}

		public SerialKeyValidator()
		{
			keyConfiguration = new KeyConfiguration();
			configStore = new ConfigStore();
			// The parameterless Random constructor seeds from the system clock. Validators created
			// within the same clock tick produce the same sequence.
			random = new Random();
		}

		public SerialKeyValidator(KeyConfiguration _serialKeyConfiguration)
		{
			// Built only to be overwritten at the end of this constructor.
			keyConfiguration = new KeyConfiguration();
			configStore = new ConfigStore();
			random = new Random();
			// Replaces the default built above, so passing null leaves keyConfiguration null. The
			// discarded default has still run the ComponentBase constructor, so Lookup is needed
			// even when a configuration is passed in.
			keyConfiguration = _serialKeyConfiguration;
		}
	}
}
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
