/*
 * Declares an empty NativeWindow subclass with a RECT-shaped struct and the same two tab-control
 * message constants.
 */
namespace Dialogs2
{
	internal class HookWindow : global::System.Windows.Forms.NativeWindow
	{
		public HookWindow()
		{
		}

		private struct HookRect
		{
			public int Left;

			public int Top;

			public int Right;

			public int Bottom;
		}

		private const int TcmFirst = 4864;

		private const int TcmAdjustRect = 4904;
	}
}
