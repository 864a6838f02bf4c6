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
