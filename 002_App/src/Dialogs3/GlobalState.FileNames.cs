namespace Dialogs3
{
    internal sealed partial class GlobalState
    {
        /// <summary>
        /// The text without the characters that a file name on Windows cannot hold.
        /// </summary>
        internal static string RemoveIllegalCharactersForFileName(string text)
        {
            return global::Utilities.LicenseValidator.RemoveIllegalCharacters(text);
        }

        /// <summary>
        /// The file name that a message with this subject is saved under.
        /// </summary>
        internal static string MessageFileName(string subject)
        {
            return RemoveIllegalCharactersForFileName(subject) + ".eml";
        }
    }
}
