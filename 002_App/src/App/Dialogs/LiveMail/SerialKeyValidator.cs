using System;
using Base;
using Dialogs2;
using Permissions;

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
