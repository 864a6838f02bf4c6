// Stand-in for the ScintillaNET editor control, which no package source here serves: a plain
// multi-line text box that keeps the text as it is typed.
namespace ScintillaNET
{
	internal class Scintilla : System.Windows.Forms.TextBox
	{
		public Scintilla()
		{
			Multiline = true;
			ScrollBars = System.Windows.Forms.ScrollBars.Both;
			WordWrap = false;
		}
	}
}
