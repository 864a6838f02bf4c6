namespace AccountSettings {
    using Utilities;

    internal sealed partial class StringDecryptors {
        /// <summary>
        /// The history of what users did, under the names that the main window's jobs call it by.
        /// </summary>
        internal static void SaveHistory(MailShelf.UserAction action, string text) { LicenseValidator.AddHistory(action, text); }
        internal static void LogAction(MailShelf.UserAction action, string text) { LicenseValidator.AddHistory(action, text); }
        internal static void StoreLog(MailShelf.UserAction action, string text) { LicenseValidator.AddHistory(action, text); }
        internal static void LogUserAction(MailShelf.UserAction action, string text) { LicenseValidator.AddHistory(action, text); }

        internal static void SetUserEnabled(string name, bool enabled) { LicenseValidator.SetUserEnabled(name, enabled); }
    }
}
