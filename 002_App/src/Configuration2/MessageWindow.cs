/*
 * Declares a NativeWindow subclass with a four-int rectangle struct and two tab-control message
 * constants. Its static constructor registers the type, then runs an assembly check like
 * AboutForm's, this time through CheckAssembly, and throws SecurityException if it fails.
 */
namespace Configuration2
{
	internal class MessageWindow : global::System.Windows.Forms.NativeWindow
	{
		/// <summary>
		/// Structs default to sequential layout, so these four ints keep the Left, Top, Right,
		/// Bottom order of a Win32 RECT; reordering them changes that layout.
		/// </summary>
		private struct NativeRect
		{
			public int Left;

			public int Top;

			public int Right;

			public int Bottom;
		}

		[field: global::System.NonSerialized]
		internal static global::Dialogs2.StringResolver resourceLookup;

		private const int TcmFirst = 4864;

		/// <summary>
		/// 4904 equals TcmFirst (4864) plus 40.
		/// </summary>
		private const int TcmAdjustRect = 4904;

		static MessageWindow()
		{
			global::System.RuntimeTypeHandle typeHandle = typeof(global::Configuration2.MessageWindow).TypeHandle;
			global::App.Dialogs.WindowsMail.TypeRegistry.Register(global::System.Type.GetTypeFromHandle(typeHandle));
			bool flag = false;
			global::System.Reflection.Assembly assembly = global::AssemblyGetter.ExecutingAssembly.Invoke();
			string assemblyName = global::TextGetter.AssemblyFullName.Invoke(assembly);
			// VerifyAssembly's place is taken here by CheckAssembly, with the name suffix resolved
			// from id 1756.
			if (!(global::Utilities.LicenseValidator.CheckAssembly(assemblyName, true, out flag) && flag && global::TextTester.EndsWith.Invoke(global::TextGetter.AssemblyName.Invoke(assembly), resourceLookup.Invoke(1756))))
			{
				throw new global::System.Security.SecurityException(resourceLookup.Invoke(1781));
			}
		}

		public MessageWindow()
		{
		}
	}
}
