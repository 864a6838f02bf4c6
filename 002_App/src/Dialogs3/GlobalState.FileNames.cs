namespace Dialogs3
{
    using System.IO;

    internal sealed partial class GlobalState
    {
        /// <summary>
        /// The text without the characters that a file name cannot hold.
        /// </summary>
        internal static string RemoveIllegalCharactersForFileName(string text)
        {
            foreach (char c in Path.GetInvalidFileNameChars())
            {
                text = text.Replace(c.ToString(), string.Empty);
            }
            return text;
        }

        /// <summary>
        /// The file name that a message with this subject is saved under.
        /// </summary>
        internal static string kyj(string subject)
        {
            return RemoveIllegalCharactersForFileName(subject) + ".eml";
        }
    }
}
