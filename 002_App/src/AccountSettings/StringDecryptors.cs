using System;

namespace AccountSettings {
    
    /// <summary>
    /// Visual Basic module marker. The class cannot be instantiated, and VB callers can reach its
    /// members without naming the class. All state sits in static fields of the nested types below.
    /// </summary>
    [global::Microsoft.VisualBasic.CompilerServices.StandardModule]
    internal sealed partial class StringDecryptors {
        /// <summary>
        /// Every member below turns a numeric key into text through Decryptor. Many keys are shared
        /// across methods. Key 3507 is the fallback of every text reader, and 4771, 4772 and 4773
        /// are the titles for the three helper groups. Changing what one key yields therefore
        /// changes every user of it.
        /// </summary>
        [NonSerialized]
        internal static Dialogs2.StringResolver Decryptor;
        
        /// <summary>
        /// C# runs a static constructor once, before the first access to any static member of the
        /// type. This registration is therefore done before Decryptor is first read through this
        /// class.
        /// </summary>
        static StringDecryptors() {
            App.Dialogs.WindowsMail.TypeRegistry.Initialize(typeof(StringDecryptors));
        }
        /// <summary>
        /// Each nested table type has the same shape: a static Decryptor field and a static
        /// constructor that registers only that type. None of them has instance fields.
        /// </summary>
        internal struct StringTable01 {
            [NonSerialized]
            internal static Dialogs2.StringResolver Decryptor;
            
            /// <summary>
            /// Registration is per type. Touching StringTable01 runs only this constructor and does
            /// not register StringTable02 or any sibling.
            /// </summary>
            static StringTable01() {
                App.Dialogs.WindowsMail.TypeRegistry.Initialize(typeof(StringTable01));
            }
        }
        internal struct StringTable02 {
            [NonSerialized]
            internal static Dialogs2.StringResolver Decryptor;
            
            static StringTable02() {
                App.Dialogs.WindowsMail.TypeRegistry.Initialize(typeof(StringTable02));
            }

            /// <summary>
            /// The name to export the profile under, when it is a profile of this kind.
            /// </summary>
            internal string ExportProfile(string profileName) {
                return Utilities.LicenseValidator.ExportProfile(profileName, Decryptor.Invoke(5131));
            }
        }
        internal struct StringTable03 {
            [NonSerialized]
            internal static Dialogs2.StringResolver Decryptor;
            
            static StringTable03() {
                App.Dialogs.WindowsMail.TypeRegistry.Initialize(typeof(StringTable03));
            }

            /// <summary>
            /// The name to export the profile under, when it is a profile of this kind.
            /// </summary>
            internal string ExportProfile(string profileName) {
                return Utilities.LicenseValidator.ExportProfile(profileName, Decryptor.Invoke(5140));
            }
        }
        internal struct StringTable04 {
            [NonSerialized]
            internal static Dialogs2.StringResolver Decryptor;
            
            static StringTable04() {
                App.Dialogs.WindowsMail.TypeRegistry.Initialize(typeof(StringTable04));
            }

            /// <summary>
            /// The name to export the profile under, when it is a profile of this kind.
            /// </summary>
            internal string ExportProfile(string profileName) {
                return Utilities.LicenseValidator.ExportProfile(profileName, Decryptor.Invoke(5149));
            }
        }
        internal struct StringTable05 {
            [NonSerialized]
            internal static Dialogs2.StringResolver Decryptor;
            
            static StringTable05() {
                App.Dialogs.WindowsMail.TypeRegistry.Initialize(typeof(StringTable05));
            }

            /// <summary>
            /// The name to export the profile under, when it is a profile of this kind.
            /// </summary>
            internal string ExportProfile(string profileName) {
                return Utilities.LicenseValidator.ExportProfile(profileName, Decryptor.Invoke(5162));
            }
        }
        internal struct StringTable06 {
            [NonSerialized]
            internal static Dialogs2.StringResolver Decryptor;
            
            static StringTable06() {
                App.Dialogs.WindowsMail.TypeRegistry.Initialize(typeof(StringTable06));
            }

            /// <summary>
            /// The name to export the profile under, when it is a profile of this kind.
            /// </summary>
            internal string ExportProfile(string profileName) {
                return Utilities.LicenseValidator.ExportProfile(profileName, Decryptor.Invoke(5175));
            }

            /// <summary>
            /// The Mozilla-based client that the profile archives.
            /// </summary>
            internal string GetClientName(string profileName) {
                string client;
                Utilities.LicenseValidator.LoadProfile(profileName).TryGetValue("MozillaLikeClient", out client);
                return client;
            }
        }
        internal struct StringTable07 {
            [NonSerialized]
            internal static Dialogs2.StringResolver Decryptor;
            
            static StringTable07() {
                App.Dialogs.WindowsMail.TypeRegistry.Initialize(typeof(StringTable07));
            }

            /// <summary>
            /// The name to export the profile under, when it is a profile of this kind.
            /// </summary>
            internal string ExportProfile(string profileName) {
                return Utilities.LicenseValidator.ExportProfile(profileName, Decryptor.Invoke(5192));
            }
        }
        internal struct StringTable08 {
            [NonSerialized]
            internal static Dialogs2.StringResolver Decryptor;
            
            static StringTable08() {
                App.Dialogs.WindowsMail.TypeRegistry.Initialize(typeof(StringTable08));
            }

            /// <summary>
            /// The name to export the profile under, when it is a profile of this kind.
            /// </summary>
            internal string ExportProfile(string profileName) {
                return Utilities.LicenseValidator.ExportProfile(profileName, Decryptor.Invoke(5213));
            }
        }
        internal struct StringTable09 {
            [NonSerialized]
            internal static Dialogs2.StringResolver Decryptor;
            
            static StringTable09() {
                App.Dialogs.WindowsMail.TypeRegistry.Initialize(typeof(StringTable09));
            }

            /// <summary>
            /// The name to export the profile under, when it is a profile of this kind.
            /// </summary>
            internal string ExportProfile(string profileName) {
                return Utilities.LicenseValidator.ExportProfile(profileName, Decryptor.Invoke(5230));
            }
        }
        internal struct StringTable10 {
            [NonSerialized]
            internal static Dialogs2.StringResolver Decryptor;
            
            static StringTable10() {
                App.Dialogs.WindowsMail.TypeRegistry.Initialize(typeof(StringTable10));
            }

            /// <summary>
            /// The name to export the profile under, when it is a profile of this kind.
            /// </summary>
            internal string ExportProfile(string profileName) {
                return Utilities.LicenseValidator.ExportProfile(profileName, Decryptor.Invoke(5251));
            }
        }
        internal struct StringTable11 {
            [NonSerialized]
            internal static Dialogs2.StringResolver Decryptor;
            
            static StringTable11() {
                App.Dialogs.WindowsMail.TypeRegistry.Initialize(typeof(StringTable11));
            }

            /// <summary>
            /// The name to export the profile under, when it is a profile of this kind.
            /// </summary>
            internal string ExportProfile(string profileName) {
                return Utilities.LicenseValidator.ExportProfile(profileName, Decryptor.Invoke(5260));
            }
        }
        internal struct StringTable12 {
            [NonSerialized]
            internal static Dialogs2.StringResolver Decryptor;
            
            static StringTable12() {
                App.Dialogs.WindowsMail.TypeRegistry.Initialize(typeof(StringTable12));
            }

            /// <summary>
            /// The name to export the profile under, when it is a profile of this kind.
            /// </summary>
            internal string ExportProfile(string profileName) {
                return Utilities.LicenseValidator.ExportProfile(profileName, Decryptor.Invoke(5265));
            }
        }
        internal struct StringTable13 {
            [NonSerialized]
            internal static Dialogs2.StringResolver Decryptor;
            
            static StringTable13() {
                App.Dialogs.WindowsMail.TypeRegistry.Initialize(typeof(StringTable13));
            }

            /// <summary>
            /// The name to export the profile under, when it is a profile of this kind.
            /// </summary>
            internal string ExportProfile(string profileName) {
                return Utilities.LicenseValidator.ExportProfile(profileName, Decryptor.Invoke(5278));
            }
        }
        internal struct StringTable14 {
            [NonSerialized]
            internal static Dialogs2.StringResolver Decryptor;
            
            static StringTable14() {
                App.Dialogs.WindowsMail.TypeRegistry.Initialize(typeof(StringTable14));
            }

            /// <summary>
            /// The name to export the profile under, when it is a profile of this kind.
            /// </summary>
            internal string ExportProfile(string profileName) {
                return Utilities.LicenseValidator.ExportProfile(profileName, Decryptor.Invoke(5291));
            }
        }
        internal struct StringTable15 {
            [NonSerialized]
            internal static Dialogs2.StringResolver Decryptor;
            
            static StringTable15() {
                App.Dialogs.WindowsMail.TypeRegistry.Initialize(typeof(StringTable15));
            }
        }
        internal struct StringTable16 {
            [NonSerialized]
            internal static Dialogs2.StringResolver Decryptor;
            
            static StringTable16() {
                App.Dialogs.WindowsMail.TypeRegistry.Initialize(typeof(StringTable16));
            }
        }
        internal struct StringTable17 {
            [NonSerialized]
            internal static Dialogs2.StringResolver Decryptor;
            
            static StringTable17() {
                App.Dialogs.WindowsMail.TypeRegistry.Initialize(typeof(StringTable17));
            }
        }
        internal struct StringTable18 {
            [NonSerialized]
            internal static Dialogs2.StringResolver Decryptor;
            
            static StringTable18() {
                App.Dialogs.WindowsMail.TypeRegistry.Initialize(typeof(StringTable18));
            }
        }
        internal struct StringTable19 {
            [NonSerialized]
            internal static Dialogs2.StringResolver Decryptor;
            
            static StringTable19() {
                App.Dialogs.WindowsMail.TypeRegistry.Initialize(typeof(StringTable19));
            }
        }
        internal struct StringTable20 {
            [NonSerialized]
            internal static Dialogs2.StringResolver Decryptor;
            
            static StringTable20() {
                App.Dialogs.WindowsMail.TypeRegistry.Initialize(typeof(StringTable20));
            }
        }
        internal struct StringTable21 {
            [NonSerialized]
            internal static Dialogs2.StringResolver Decryptor;
            
            static StringTable21() {
                App.Dialogs.WindowsMail.TypeRegistry.Initialize(typeof(StringTable21));
            }
        }
        internal struct StringTable22 {
            [NonSerialized]
            internal static Dialogs2.StringResolver Decryptor;
            
            static StringTable22() {
                App.Dialogs.WindowsMail.TypeRegistry.Initialize(typeof(StringTable22));
            }
        }
        internal struct StringTable23 {
            [NonSerialized]
            internal static Dialogs2.StringResolver Decryptor;
            
            static StringTable23() {
                App.Dialogs.WindowsMail.TypeRegistry.Initialize(typeof(StringTable23));
            }
        }
        internal struct StringTable24 {
            [NonSerialized]
            internal static Dialogs2.StringResolver Decryptor;
            
            static StringTable24() {
                App.Dialogs.WindowsMail.TypeRegistry.Initialize(typeof(StringTable24));
            }
        }
        internal struct StringTable25 {
            [NonSerialized]
            internal static Dialogs2.StringResolver Decryptor;
            
            static StringTable25() {
                App.Dialogs.WindowsMail.TypeRegistry.Initialize(typeof(StringTable25));
            }
        }
        internal struct StringTable26 {
            [NonSerialized]
            internal static Dialogs2.StringResolver Decryptor;
            
            static StringTable26() {
                App.Dialogs.WindowsMail.TypeRegistry.Initialize(typeof(StringTable26));
            }
        }
        internal struct StringTable27 {
            [NonSerialized]
            internal static Dialogs2.StringResolver Decryptor;
            
            static StringTable27() {
                App.Dialogs.WindowsMail.TypeRegistry.Initialize(typeof(StringTable27));
            }
        }
        
        /// <summary>
        /// Writers for three true/false flags. Each method picks one of four paths: existing record
        /// or not (RecordExists), then SQLite or SQL Server (IsLocked). The struct has no instance
        /// fields, so a default instance is enough to call these methods. Any database error shows
        /// a message titled from key 4771 and then calls ApplicationExit.
        /// </summary>
        internal struct DataWriter {
            [NonSerialized]
            internal static Dialogs2.StringResolver Decryptor;
            
            /// <summary>
            /// Stores the flag as the text bool.ToString() gives, "True" or "False", on both the
            /// update path and the insert path. Readers therefore see one form whichever path wrote
            /// it.
            /// </summary>
            internal void SaveRecord(bool value) {
                // RecordExists picks the path. When true, the value is joined into the statement
                // text. When false, a fixed statement is used and the value is bound as a
                // parameter.
                if (Utilities.LicenseValidator.RecordExists()) {
                    // IsLocked selects the provider: SQLite when true, SqlClient when false. Both
                    // branches use the same GetConnectionString result, so that string must suit
                    // whichever provider IsLocked selects at the moment of the call.
                    if (Dialogs3.GlobalState.IsLocked) {
                        try {
                            // The second argument true is passed in every SQLite branch of this
                            // file. It selects System.Data.SQLite's framework-based parsing of the
                            // connection string. Keep all branches alike so the same string is
                            // read the same way everywhere.
                            System.Data.SQLite.SQLiteConnection connection = new System.Data.SQLite.SQLiteConnection(Utilities.LicenseValidator.GetConnectionString(), true);
                            // The statement is three pieces joined: leading text (115826), the
                            // value, and closing text (12592). bool.ToString() never contains a
                            // quote, so no escaping is applied. For example, true gives leading +
                            // "True" + closing. DataWriterExtended uses a different closing key
                            // (12594); each closing piece belongs with its own leading texts.
                            string sql = Concatenation.OfThree.Invoke(Decryptor.Invoke(115826), value.ToString(), Decryptor.Invoke(12592));
                            ResourceActions.OpenSQLite.Invoke(connection);
                            System.Data.SQLite.SQLiteCommand command = new System.Data.SQLite.SQLiteCommand(sql, connection);
                            CountGetter.ExecuteSQLiteNonQuery.Invoke(command);
                            ResourceActions.Dispose.Invoke(command);
                            ResourceActions.CloseSQLite.Invoke(connection);
                            ResourceActions.DisposeSQLite.Invoke(connection);
                        }
                        catch (Exception ex) {
                            // Stores the exception in Visual Basic's Err object, as VB's own
                            // handlers do, before the message is built from it.
                            global::Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
                            Exception error = ex;
                            // Each branch passes its own message key (115899 here, 115908 for
                            // SqlClient, and so on), so the four paths of one method can be told
                            // apart in the code. The title comes from key 4771 combined with
                            // ApplicationContext.ProductName.
                            MessageBoxPresenter.MessageBoxService.Invoke(Concatenation.OfTwo.Invoke(Decryptor.Invoke(115899), TextGetter.ErrorMessage.Invoke(error)), Concatenation.OfTwo.Invoke(Decryptor.Invoke(4771), ApplicationContext.ProductName.Invoke()), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand);
                            // Nothing runs after this call in the method. If the call returns, the
                            // write has simply not happened and the method returns normally.
                            ErrorRecovery.ApplicationExit.Invoke();
                        }
                    }
                    else {
                        try {
                            // The SqlClient update path builds the same text as the SQLite one
                            // (115826 + value + 12592). Both providers must accept that statement
                            // unchanged.
                            System.Data.SqlClient.SqlConnection connection = new System.Data.SqlClient.SqlConnection(Utilities.LicenseValidator.GetConnectionString());
                            string sql = Concatenation.OfThree.Invoke(Decryptor.Invoke(115826), value.ToString(), Decryptor.Invoke(12592));
                            ResourceActions.OpenSql.Invoke(connection);
                            System.Data.SqlClient.SqlCommand command = new System.Data.SqlClient.SqlCommand(sql, connection);
                            CountGetter.ExecuteSqlNonQuery.Invoke(command);
                            ResourceActions.Dispose.Invoke(command);
                            ResourceActions.CloseSql.Invoke(connection);
                            ResourceActions.Dispose.Invoke(connection);
                        }
                        catch (Exception ex) {
                            global::Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
                            Exception error = ex;
                            MessageBoxPresenter.MessageBoxService.Invoke(Concatenation.OfTwo.Invoke(Decryptor.Invoke(115908), TextGetter.ErrorMessage.Invoke(error)), Concatenation.OfTwo.Invoke(Decryptor.Invoke(4771), ApplicationContext.ProductName.Invoke()), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand);
                            ErrorRecovery.ApplicationExit.Invoke();
                        }
                    }
                }
                else {
                    if (Dialogs3.GlobalState.IsLocked) {
                        try {
                            System.Data.SQLite.SQLiteConnection connection = new System.Data.SQLite.SQLiteConnection(Utilities.LicenseValidator.GetConnectionString(), true);
                            // Insert side: the statement text is fixed and holds no value. The
                            // value arrives only through the parameter added below.
                            string sql = Decryptor.Invoke(115917);
                            ResourceActions.OpenSQLite.Invoke(connection);
                            System.Data.SQLite.SQLiteCommand command = new System.Data.SQLite.SQLiteCommand(sql, connection);
                            // The parameter name (key 116022) must match the placeholder inside
                            // statement 115917. Change the two keys together. The value is bound
                            // as the text "True" or "False", not as a boolean.
                            SQLiteParameterBinder.Add.Invoke(SQLiteParameterBinder.GetParameters.Invoke(command), new System.Data.SQLite.SQLiteParameter((Decryptor.Invoke(116022)), (value.ToString())));
                            CountGetter.ExecuteSQLiteNonQuery.Invoke(command);
                            ResourceActions.Dispose.Invoke(command);
                            ResourceActions.CloseSQLite.Invoke(connection);
                            ResourceActions.DisposeSQLite.Invoke(connection);
                        }
                        catch (Exception ex) {
                            global::Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
                            Exception error = ex;
                            MessageBoxPresenter.MessageBoxService.Invoke(Concatenation.OfTwo.Invoke(Decryptor.Invoke(116043), TextGetter.ErrorMessage.Invoke(error)), Concatenation.OfTwo.Invoke(Decryptor.Invoke(4771), ApplicationContext.ProductName.Invoke()), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand);
                            ErrorRecovery.ApplicationExit.Invoke();
                        }
                    }
                    else {
                        try {
                            System.Data.SqlClient.SqlConnection connection = new System.Data.SqlClient.SqlConnection(Utilities.LicenseValidator.GetConnectionString());
                            string sql = Decryptor.Invoke(115917);
                            ResourceActions.OpenSql.Invoke(connection);
                            System.Data.SqlClient.SqlCommand command = new System.Data.SqlClient.SqlCommand(sql, connection);
                            // Same parameter name and text form as the SQLite insert above, so
                            // both providers receive identical input.
                            SqlParameterBinder.Add.Invoke(SqlParameterSource.GetParameters.Invoke(command), new System.Data.SqlClient.SqlParameter((Decryptor.Invoke(116022)), (value.ToString())));
                            CountGetter.ExecuteSqlNonQuery.Invoke(command);
                            ResourceActions.Dispose.Invoke(command);
                            ResourceActions.CloseSql.Invoke(connection);
                            ResourceActions.Dispose.Invoke(connection);
                        }
                        catch (Exception ex) {
                            global::Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
                            Exception error = ex;
                            MessageBoxPresenter.MessageBoxService.Invoke(Concatenation.OfTwo.Invoke(Decryptor.Invoke(116052), TextGetter.ErrorMessage.Invoke(error)), Concatenation.OfTwo.Invoke(Decryptor.Invoke(4771), ApplicationContext.ProductName.Invoke()), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand);
                            ErrorRecovery.ApplicationExit.Invoke();
                        }
                    }
                }
            }
            
            /// <summary>
            /// Same four-way split and text form as SaveRecord, for a second flag. Update text:
            /// 116061 + value + 12592. Insert statement: 116156, parameter name 116265. Each branch
            /// has its own message key.
            /// </summary>
            internal void SaveAuditRecord(bool value) {
                if (Utilities.LicenseValidator.RecordExists()) {
                    if (Dialogs3.GlobalState.IsLocked) {
                        try {
                            System.Data.SQLite.SQLiteConnection connection = new System.Data.SQLite.SQLiteConnection(Utilities.LicenseValidator.GetConnectionString(), true);
                            // Same closing piece 12592 as SaveRecord. Only the leading text
                            // differs between the three DataWriter methods.
                            string sql = Concatenation.OfThree.Invoke(Decryptor.Invoke(116061), value.ToString(), Decryptor.Invoke(12592));
                            ResourceActions.OpenSQLite.Invoke(connection);
                            System.Data.SQLite.SQLiteCommand command = new System.Data.SQLite.SQLiteCommand(sql, connection);
                            CountGetter.ExecuteSQLiteNonQuery.Invoke(command);
                            ResourceActions.Dispose.Invoke(command);
                            ResourceActions.CloseSQLite.Invoke(connection);
                            ResourceActions.DisposeSQLite.Invoke(connection);
                        }
                        catch (Exception ex) {
                            global::Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
                            Exception error = ex;
                            MessageBoxPresenter.MessageBoxService.Invoke(Concatenation.OfTwo.Invoke(Decryptor.Invoke(116138), TextGetter.ErrorMessage.Invoke(error)), Concatenation.OfTwo.Invoke(Decryptor.Invoke(4771), ApplicationContext.ProductName.Invoke()), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand);
                            ErrorRecovery.ApplicationExit.Invoke();
                        }
                    }
                    else {
                        try {
                            System.Data.SqlClient.SqlConnection connection = new System.Data.SqlClient.SqlConnection(Utilities.LicenseValidator.GetConnectionString());
                            string sql = Concatenation.OfThree.Invoke(Decryptor.Invoke(116061), value.ToString(), Decryptor.Invoke(12592));
                            ResourceActions.OpenSql.Invoke(connection);
                            System.Data.SqlClient.SqlCommand command = new System.Data.SqlClient.SqlCommand(sql, connection);
                            CountGetter.ExecuteSqlNonQuery.Invoke(command);
                            ResourceActions.Dispose.Invoke(command);
                            ResourceActions.CloseSql.Invoke(connection);
                            ResourceActions.Dispose.Invoke(connection);
                        }
                        catch (Exception ex) {
                            global::Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
                            Exception error = ex;
                            MessageBoxPresenter.MessageBoxService.Invoke(Concatenation.OfTwo.Invoke(Decryptor.Invoke(116147), TextGetter.ErrorMessage.Invoke(error)), Concatenation.OfTwo.Invoke(Decryptor.Invoke(4771), ApplicationContext.ProductName.Invoke()), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand);
                            ErrorRecovery.ApplicationExit.Invoke();
                        }
                    }
                }
                else {
                    if (Dialogs3.GlobalState.IsLocked) {
                        try {
                            System.Data.SQLite.SQLiteConnection connection = new System.Data.SQLite.SQLiteConnection(Utilities.LicenseValidator.GetConnectionString(), true);
                            // Statement 116156 and parameter name 116265 form a pair. Changing one
                            // without the other breaks the binding.
                            string sql = Decryptor.Invoke(116156);
                            ResourceActions.OpenSQLite.Invoke(connection);
                            System.Data.SQLite.SQLiteCommand command = new System.Data.SQLite.SQLiteCommand(sql, connection);
                            SQLiteParameterBinder.Add.Invoke(SQLiteParameterBinder.GetParameters.Invoke(command), new System.Data.SQLite.SQLiteParameter((Decryptor.Invoke(116265)), (value.ToString())));
                            CountGetter.ExecuteSQLiteNonQuery.Invoke(command);
                            ResourceActions.Dispose.Invoke(command);
                            ResourceActions.CloseSQLite.Invoke(connection);
                            ResourceActions.DisposeSQLite.Invoke(connection);
                        }
                        catch (Exception ex) {
                            global::Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
                            Exception error = ex;
                            MessageBoxPresenter.MessageBoxService.Invoke(Concatenation.OfTwo.Invoke(Decryptor.Invoke(116290), TextGetter.ErrorMessage.Invoke(error)), Concatenation.OfTwo.Invoke(Decryptor.Invoke(4771), ApplicationContext.ProductName.Invoke()), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand);
                            ErrorRecovery.ApplicationExit.Invoke();
                        }
                    }
                    else {
                        try {
                            System.Data.SqlClient.SqlConnection connection = new System.Data.SqlClient.SqlConnection(Utilities.LicenseValidator.GetConnectionString());
                            string sql = Decryptor.Invoke(116156);
                            ResourceActions.OpenSql.Invoke(connection);
                            System.Data.SqlClient.SqlCommand command = new System.Data.SqlClient.SqlCommand(sql, connection);
                            SqlParameterBinder.Add.Invoke(SqlParameterSource.GetParameters.Invoke(command), new System.Data.SqlClient.SqlParameter((Decryptor.Invoke(116265)), (value.ToString())));
                            CountGetter.ExecuteSqlNonQuery.Invoke(command);
                            ResourceActions.Dispose.Invoke(command);
                            ResourceActions.CloseSql.Invoke(connection);
                            ResourceActions.Dispose.Invoke(connection);
                        }
                        catch (Exception ex) {
                            global::Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
                            Exception error = ex;
                            MessageBoxPresenter.MessageBoxService.Invoke(Concatenation.OfTwo.Invoke(Decryptor.Invoke(103204), TextGetter.ErrorMessage.Invoke(error)), Concatenation.OfTwo.Invoke(Decryptor.Invoke(4771), ApplicationContext.ProductName.Invoke()), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand);
                            ErrorRecovery.ApplicationExit.Invoke();
                        }
                    }
                }
            }
            
            /// <summary>
            /// Same shape again, for a third flag. Update text: 116299 + value + 12592. Insert
            /// statement: 116390, parameter name 116495.
            /// </summary>
            internal void SaveHistoryRecord(bool value) {
                if (Utilities.LicenseValidator.RecordExists()) {
                    if (Dialogs3.GlobalState.IsLocked) {
                        try {
                            System.Data.SQLite.SQLiteConnection connection = new System.Data.SQLite.SQLiteConnection(Utilities.LicenseValidator.GetConnectionString(), true);
                            string sql = Concatenation.OfThree.Invoke(Decryptor.Invoke(116299), value.ToString(), Decryptor.Invoke(12592));
                            ResourceActions.OpenSQLite.Invoke(connection);
                            System.Data.SQLite.SQLiteCommand command = new System.Data.SQLite.SQLiteCommand(sql, connection);
                            CountGetter.ExecuteSQLiteNonQuery.Invoke(command);
                            ResourceActions.Dispose.Invoke(command);
                            ResourceActions.CloseSQLite.Invoke(connection);
                            ResourceActions.DisposeSQLite.Invoke(connection);
                        }
                        catch (Exception ex) {
                            global::Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
                            Exception error = ex;
                            MessageBoxPresenter.MessageBoxService.Invoke(Concatenation.OfTwo.Invoke(Decryptor.Invoke(116372), TextGetter.ErrorMessage.Invoke(error)), Concatenation.OfTwo.Invoke(Decryptor.Invoke(4771), ApplicationContext.ProductName.Invoke()), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand);
                            ErrorRecovery.ApplicationExit.Invoke();
                        }
                    }
                    else {
                        try {
                            System.Data.SqlClient.SqlConnection connection = new System.Data.SqlClient.SqlConnection(Utilities.LicenseValidator.GetConnectionString());
                            string sql = Concatenation.OfThree.Invoke(Decryptor.Invoke(116299), value.ToString(), Decryptor.Invoke(12592));
                            ResourceActions.OpenSql.Invoke(connection);
                            System.Data.SqlClient.SqlCommand command = new System.Data.SqlClient.SqlCommand(sql, connection);
                            CountGetter.ExecuteSqlNonQuery.Invoke(command);
                            ResourceActions.Dispose.Invoke(command);
                            ResourceActions.CloseSql.Invoke(connection);
                            ResourceActions.Dispose.Invoke(connection);
                        }
                        catch (Exception ex) {
                            global::Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
                            Exception error = ex;
                            MessageBoxPresenter.MessageBoxService.Invoke(Concatenation.OfTwo.Invoke(Decryptor.Invoke(116381), TextGetter.ErrorMessage.Invoke(error)), Concatenation.OfTwo.Invoke(Decryptor.Invoke(4771), ApplicationContext.ProductName.Invoke()), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand);
                            ErrorRecovery.ApplicationExit.Invoke();
                        }
                    }
                }
                else {
                    if (Dialogs3.GlobalState.IsLocked) {
                        try {
                            System.Data.SQLite.SQLiteConnection connection = new System.Data.SQLite.SQLiteConnection(Utilities.LicenseValidator.GetConnectionString(), true);
                            // Insert statement for this flag, shared by the SQLite and SqlClient
                            // branches below.
                            string sql = Decryptor.Invoke(116390);
                            ResourceActions.OpenSQLite.Invoke(connection);
                            System.Data.SQLite.SQLiteCommand command = new System.Data.SQLite.SQLiteCommand(sql, connection);
                            // Parameter name 116495 must match the placeholder in statement
                            // 116390.
                            SQLiteParameterBinder.Add.Invoke(SQLiteParameterBinder.GetParameters.Invoke(command), new System.Data.SQLite.SQLiteParameter((Decryptor.Invoke(116495)), (value.ToString())));
                            CountGetter.ExecuteSQLiteNonQuery.Invoke(command);
                            ResourceActions.Dispose.Invoke(command);
                            ResourceActions.CloseSQLite.Invoke(connection);
                            ResourceActions.DisposeSQLite.Invoke(connection);
                        }
                        catch (Exception ex) {
                            global::Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
                            Exception error = ex;
                            MessageBoxPresenter.MessageBoxService.Invoke(Concatenation.OfTwo.Invoke(Decryptor.Invoke(116516), TextGetter.ErrorMessage.Invoke(error)), Concatenation.OfTwo.Invoke(Decryptor.Invoke(4771), ApplicationContext.ProductName.Invoke()), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand);
                            ErrorRecovery.ApplicationExit.Invoke();
                        }
                    }
                    else {
                        try {
                            System.Data.SqlClient.SqlConnection connection = new System.Data.SqlClient.SqlConnection(Utilities.LicenseValidator.GetConnectionString());
                            string sql = Decryptor.Invoke(116390);
                            ResourceActions.OpenSql.Invoke(connection);
                            System.Data.SqlClient.SqlCommand command = new System.Data.SqlClient.SqlCommand(sql, connection);
                            SqlParameterBinder.Add.Invoke(SqlParameterSource.GetParameters.Invoke(command), new System.Data.SqlClient.SqlParameter((Decryptor.Invoke(116495)), (value.ToString())));
                            CountGetter.ExecuteSqlNonQuery.Invoke(command);
                            ResourceActions.Dispose.Invoke(command);
                            ResourceActions.CloseSql.Invoke(connection);
                            ResourceActions.Dispose.Invoke(connection);
                        }
                        catch (Exception ex) {
                            global::Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
                            Exception error = ex;
                            MessageBoxPresenter.MessageBoxService.Invoke(Concatenation.OfTwo.Invoke(Decryptor.Invoke(116525), TextGetter.ErrorMessage.Invoke(error)), Concatenation.OfTwo.Invoke(Decryptor.Invoke(4771), ApplicationContext.ProductName.Invoke()), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand);
                            ErrorRecovery.ApplicationExit.Invoke();
                        }
                    }
                }
            }
            
            /// <summary>
            /// Runs before the first static access to DataWriter, so DataWriter's own Decryptor
            /// registration happens before any of the writers above read it.
            /// </summary>
            static DataWriter() {
                App.Dialogs.WindowsMail.TypeRegistry.Initialize(typeof(DataWriter));
            }
        }
        
        /// <summary>
        /// Readers for single stored settings. Every reader follows the same rules. When
        /// SettingsExist is false, or the stored text is empty, it returns a default without an
        /// error. On any exception it shows a message titled from key 4772, sets a failure result
        /// (null or 0, distinct from the default), and calls ApplicationExit. No instance state is
        /// used.
        /// </summary>
        internal struct DataReader {
            [NonSerialized]
            internal static Dialogs2.StringResolver Decryptor;
            
            /// <summary>
            /// Returns the stored text for one setting. Query key 116610, column key 116671.
            /// Fallback text key 3507.
            /// </summary>
            internal string LoadSettingValue() {
                // Stays null only on the failure path. Every normal path assigns either the stored
                // text or the 3507 fallback.
                string result = null;
                if (Dialogs3.GlobalState.IsLocked) {
                    try {
                        string value = null;
                        // In the SQLite branch the table exists before the SettingsExist test and
                        // is left unused when no settings exist. The SqlClient branch creates it
                        // only after connecting.
                        System.Data.DataTable table = new System.Data.DataTable();
                        // No settings store means no query at all. The result is the same fallback
                        // as an empty stored value.
                        if (Utilities.LicenseValidator.SettingsExist()) {
                            System.Data.SQLite.SQLiteConnection connection = new System.Data.SQLite.SQLiteConnection(Utilities.LicenseValidator.GetConnectionString(), true);
                            string sql = Decryptor.Invoke(116610);
                            ResourceActions.OpenSQLite.Invoke(connection);
                            System.Data.SQLite.SQLiteDataAdapter adapter = new System.Data.SQLite.SQLiteDataAdapter(sql, connection);
                            TableFiller.Fill.Invoke(adapter, table);
                            ResourceActions.CloseSQLite.Invoke(connection);
                            ResourceActions.DisposeSQLite.Invoke(connection);
                            // The value is taken from index 0 of the filled table and then from
                            // the named column, and turned into a string. Any exception here,
                            // including one caused by an empty result, ends in the catch below.
                            value = TextGetter.ToText.Invoke(RowFieldGetter.Field.Invoke(DataRowAccessor.GetItem.Invoke(TableRowsGetter.Rows.Invoke(table), 0), Decryptor.Invoke(116671)));
                            ResourceActions.DisposeTable.Invoke(table);
                            ResourceActions.Dispose.Invoke(adapter);
                            // An empty stored value and a missing store both yield key 3507, so a
                            // caller cannot tell them apart from the result.
                            if (PathValidator.IsEmpty.Invoke(value)) {
                                result = Decryptor.Invoke(3507);
                            }
                            else {
                                result = value;
                            }
                        }
                        else {
                            result = Decryptor.Invoke(3507);
                        }
                    }
                    catch (Exception ex) {
                        global::Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
                        Exception error = ex;
                        MessageBoxPresenter.MessageBoxService.Invoke(Concatenation.OfTwo.Invoke(Decryptor.Invoke(116684), TextGetter.ErrorMessage.Invoke(error)), Concatenation.OfTwo.Invoke(Decryptor.Invoke(4772), ApplicationContext.ProductName.Invoke()), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand);
                        // Null is set before the exit call. If ApplicationExit returns, the caller
                        // receives null instead of the 3507 fallback and must handle it.
                        result = null;
                        ErrorRecovery.ApplicationExit.Invoke();
                    }
                }
                else {
                    try {
                        if (Utilities.LicenseValidator.SettingsExist()) {
                            // The SqlClient branch is the same as the SQLite one except for the
                            // provider types and the order in which the table is created.
                            System.Data.SqlClient.SqlConnection connection = new System.Data.SqlClient.SqlConnection(Utilities.LicenseValidator.GetConnectionString());
                            string sql = Decryptor.Invoke(116610);
                            ResourceActions.OpenSql.Invoke(connection);
                            System.Data.DataTable table = new System.Data.DataTable();
                            System.Data.SqlClient.SqlDataAdapter adapter = new System.Data.SqlClient.SqlDataAdapter(sql, connection);
                            TableFiller.Fill.Invoke(adapter, table);
                            ResourceActions.CloseSql.Invoke(connection);
                            ResourceActions.Dispose.Invoke(connection);
                            string value = TextGetter.ToText.Invoke(RowFieldGetter.Field.Invoke(DataRowAccessor.GetItem.Invoke(TableRowsGetter.Rows.Invoke(table), 0), Decryptor.Invoke(116671)));
                            ResourceActions.DisposeTable.Invoke(table);
                            ResourceActions.Dispose.Invoke(adapter);
                            if (PathValidator.IsEmpty.Invoke(value)) {
                                result = Decryptor.Invoke(3507);
                            }
                            else {
                                result = value;
                            }
                        }
                        else {
                            result = Decryptor.Invoke(3507);
                        }
                    }
                    catch (Exception ex) {
                        global::Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
                        Exception error = ex;
                        MessageBoxPresenter.MessageBoxService.Invoke(Concatenation.OfTwo.Invoke(Decryptor.Invoke(116693), TextGetter.ErrorMessage.Invoke(error)), Concatenation.OfTwo.Invoke(Decryptor.Invoke(4772), ApplicationContext.ProductName.Invoke()), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand);
                        result = null;
                        ErrorRecovery.ApplicationExit.Invoke();
                    }
                }
                return result;
            }
            
            /// <summary>
            /// Same rules as LoadSettingValue for another setting. Query key 116702, column key
            /// 116759, fallback 3507.
            /// </summary>
            internal string LoadSettingText() {
                string result = null;
                if (Dialogs3.GlobalState.IsLocked) {
                    try {
                        string value = null;
                        System.Data.DataTable table = new System.Data.DataTable();
                        if (Utilities.LicenseValidator.SettingsExist()) {
                            System.Data.SQLite.SQLiteConnection connection = new System.Data.SQLite.SQLiteConnection(Utilities.LicenseValidator.GetConnectionString(), true);
                            string sql = Decryptor.Invoke(116702);
                            ResourceActions.OpenSQLite.Invoke(connection);
                            System.Data.SQLite.SQLiteDataAdapter adapter = new System.Data.SQLite.SQLiteDataAdapter(sql, connection);
                            TableFiller.Fill.Invoke(adapter, table);
                            ResourceActions.CloseSQLite.Invoke(connection);
                            ResourceActions.DisposeSQLite.Invoke(connection);
                            // Column key 116759 must name a column that query 116702 returns.
                            // Otherwise the lookup throws and the program exits.
                            value = TextGetter.ToText.Invoke(RowFieldGetter.Field.Invoke(DataRowAccessor.GetItem.Invoke(TableRowsGetter.Rows.Invoke(table), 0), Decryptor.Invoke(116759)));
                            ResourceActions.DisposeTable.Invoke(table);
                            ResourceActions.Dispose.Invoke(adapter);
                            if (PathValidator.IsEmpty.Invoke(value)) {
                                result = Decryptor.Invoke(3507);
                            }
                            else {
                                result = value;
                            }
                        }
                        else {
                            result = Decryptor.Invoke(3507);
                        }
                    }
                    catch (Exception ex) {
                        global::Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
                        Exception error = ex;
                        MessageBoxPresenter.MessageBoxService.Invoke(Concatenation.OfTwo.Invoke(Decryptor.Invoke(116772), TextGetter.ErrorMessage.Invoke(error)), Concatenation.OfTwo.Invoke(Decryptor.Invoke(4772), ApplicationContext.ProductName.Invoke()), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand);
                        result = null;
                        ErrorRecovery.ApplicationExit.Invoke();
                    }
                }
                else {
                    try {
                        if (Utilities.LicenseValidator.SettingsExist()) {
                            System.Data.SqlClient.SqlConnection connection = new System.Data.SqlClient.SqlConnection(Utilities.LicenseValidator.GetConnectionString());
                            string sql = Decryptor.Invoke(116702);
                            ResourceActions.OpenSql.Invoke(connection);
                            System.Data.DataTable table = new System.Data.DataTable();
                            System.Data.SqlClient.SqlDataAdapter adapter = new System.Data.SqlClient.SqlDataAdapter(sql, connection);
                            TableFiller.Fill.Invoke(adapter, table);
                            ResourceActions.CloseSql.Invoke(connection);
                            ResourceActions.Dispose.Invoke(connection);
                            string value = TextGetter.ToText.Invoke(RowFieldGetter.Field.Invoke(DataRowAccessor.GetItem.Invoke(TableRowsGetter.Rows.Invoke(table), 0), Decryptor.Invoke(116759)));
                            ResourceActions.DisposeTable.Invoke(table);
                            ResourceActions.Dispose.Invoke(adapter);
                            if (PathValidator.IsEmpty.Invoke(value)) {
                                result = Decryptor.Invoke(3507);
                            }
                            else {
                                result = value;
                            }
                        }
                        else {
                            result = Decryptor.Invoke(3507);
                        }
                    }
                    catch (Exception ex) {
                        global::Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
                        Exception error = ex;
                        MessageBoxPresenter.MessageBoxService.Invoke(Concatenation.OfTwo.Invoke(Decryptor.Invoke(116781), TextGetter.ErrorMessage.Invoke(error)), Concatenation.OfTwo.Invoke(Decryptor.Invoke(4772), ApplicationContext.ProductName.Invoke()), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand);
                        result = null;
                        ErrorRecovery.ApplicationExit.Invoke();
                    }
                }
                return result;
            }
            
            /// <summary>
            /// Same rules again. Query key 116790, column key 116851, fallback 3507.
            /// </summary>
            internal string LoadSettingName() {
                string result = null;
                if (Dialogs3.GlobalState.IsLocked) {
                    try {
                        string value = null;
                        System.Data.DataTable table = new System.Data.DataTable();
                        if (Utilities.LicenseValidator.SettingsExist()) {
                            System.Data.SQLite.SQLiteConnection connection = new System.Data.SQLite.SQLiteConnection(Utilities.LicenseValidator.GetConnectionString(), true);
                            string sql = Decryptor.Invoke(116790);
                            ResourceActions.OpenSQLite.Invoke(connection);
                            System.Data.SQLite.SQLiteDataAdapter adapter = new System.Data.SQLite.SQLiteDataAdapter(sql, connection);
                            TableFiller.Fill.Invoke(adapter, table);
                            ResourceActions.CloseSQLite.Invoke(connection);
                            ResourceActions.DisposeSQLite.Invoke(connection);
                            // Column key 116851 pairs with query 116790. Change them together.
                            value = TextGetter.ToText.Invoke(RowFieldGetter.Field.Invoke(DataRowAccessor.GetItem.Invoke(TableRowsGetter.Rows.Invoke(table), 0), Decryptor.Invoke(116851)));
                            ResourceActions.DisposeTable.Invoke(table);
                            ResourceActions.Dispose.Invoke(adapter);
                            if (PathValidator.IsEmpty.Invoke(value)) {
                                result = Decryptor.Invoke(3507);
                            }
                            else {
                                result = value;
                            }
                        }
                        else {
                            result = Decryptor.Invoke(3507);
                        }
                    }
                    catch (Exception ex) {
                        global::Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
                        Exception error = ex;
                        MessageBoxPresenter.MessageBoxService.Invoke(Concatenation.OfTwo.Invoke(Decryptor.Invoke(116868), TextGetter.ErrorMessage.Invoke(error)), Concatenation.OfTwo.Invoke(Decryptor.Invoke(4772), ApplicationContext.ProductName.Invoke()), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand);
                        result = null;
                        ErrorRecovery.ApplicationExit.Invoke();
                    }
                }
                else {
                    try {
                        if (Utilities.LicenseValidator.SettingsExist()) {
                            System.Data.SqlClient.SqlConnection connection = new System.Data.SqlClient.SqlConnection(Utilities.LicenseValidator.GetConnectionString());
                            string sql = Decryptor.Invoke(116790);
                            ResourceActions.OpenSql.Invoke(connection);
                            System.Data.DataTable table = new System.Data.DataTable();
                            System.Data.SqlClient.SqlDataAdapter adapter = new System.Data.SqlClient.SqlDataAdapter(sql, connection);
                            TableFiller.Fill.Invoke(adapter, table);
                            ResourceActions.CloseSql.Invoke(connection);
                            ResourceActions.Dispose.Invoke(connection);
                            string value = TextGetter.ToText.Invoke(RowFieldGetter.Field.Invoke(DataRowAccessor.GetItem.Invoke(TableRowsGetter.Rows.Invoke(table), 0), Decryptor.Invoke(116851)));
                            ResourceActions.DisposeTable.Invoke(table);
                            ResourceActions.Dispose.Invoke(adapter);
                            if (PathValidator.IsEmpty.Invoke(value)) {
                                result = Decryptor.Invoke(3507);
                            }
                            else {
                                result = value;
                            }
                        }
                        else {
                            result = Decryptor.Invoke(3507);
                        }
                    }
                    catch (Exception ex) {
                        global::Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
                        Exception error = ex;
                        MessageBoxPresenter.MessageBoxService.Invoke(Concatenation.OfTwo.Invoke(Decryptor.Invoke(116877), TextGetter.ErrorMessage.Invoke(error)), Concatenation.OfTwo.Invoke(Decryptor.Invoke(4772), ApplicationContext.ProductName.Invoke()), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand);
                        result = null;
                        ErrorRecovery.ApplicationExit.Invoke();
                    }
                }
                return result;
            }
            
            /// <summary>
            /// Returns a stored whole number with default 25. For example, stored "40" gives 40,
            /// stored empty gives 25, no settings gives 25, and any exception gives 0 after the
            /// message. Query key 116886, column key 56491.
            /// </summary>
            internal int LoadSettingCount() {
                // 0 is never a default here. It appears only when the stored text is "0" or when
                // the catch runs.
                int result = 0;
                if (Dialogs3.GlobalState.IsLocked) {
                    try {
                        System.Data.DataTable table = new System.Data.DataTable();
                        if (Utilities.LicenseValidator.SettingsExist()) {
                            System.Data.SQLite.SQLiteConnection connection = new System.Data.SQLite.SQLiteConnection(Utilities.LicenseValidator.GetConnectionString(), true);
                            string sql = Decryptor.Invoke(116886);
                            ResourceActions.OpenSQLite.Invoke(connection);
                            System.Data.SQLite.SQLiteDataAdapter adapter = new System.Data.SQLite.SQLiteDataAdapter(sql, connection);
                            TableFiller.Fill.Invoke(adapter, table);
                            ResourceActions.CloseSQLite.Invoke(connection);
                            ResourceActions.DisposeSQLite.Invoke(connection);
                            string value = TextGetter.ToText.Invoke(RowFieldGetter.Field.Invoke(DataRowAccessor.GetItem.Invoke(TableRowsGetter.Rows.Invoke(table), 0), Decryptor.Invoke(56491)));
                            ResourceActions.DisposeTable.Invoke(table);
                            ResourceActions.Dispose.Invoke(adapter);
                            if (PathValidator.IsEmpty.Invoke(value)) {
                                result = 25;
                            }
                            else {
                                // The stored text becomes the int result here. An exception from
                                // this conversion, such as one raised for text that is not a
                                // number, goes to the catch and yields 0, not 25.
                                result = ValueConverter.ToInteger.Invoke(value);
                            }
                        }
                        else {
                            result = 25;
                        }
                    }
                    catch (Exception ex) {
                        global::Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
                        Exception error = ex;
                        MessageBoxPresenter.MessageBoxService.Invoke(Concatenation.OfTwo.Invoke(Decryptor.Invoke(116939), TextGetter.ErrorMessage.Invoke(error)), Concatenation.OfTwo.Invoke(Decryptor.Invoke(4772), ApplicationContext.ProductName.Invoke()), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand);
                        // The failure result 0 differs from the default 25. A caller seeing 0
                        // cannot tell a stored "0" from the error path.
                        result = 0;
                        ErrorRecovery.ApplicationExit.Invoke();
                    }
                }
                else {
                    try {
                        if (Utilities.LicenseValidator.SettingsExist()) {
                            System.Data.SqlClient.SqlConnection connection = new System.Data.SqlClient.SqlConnection(Utilities.LicenseValidator.GetConnectionString());
                            string sql = Decryptor.Invoke(116886);
                            ResourceActions.OpenSql.Invoke(connection);
                            System.Data.DataTable table = new System.Data.DataTable();
                            System.Data.SqlClient.SqlDataAdapter adapter = new System.Data.SqlClient.SqlDataAdapter(sql, connection);
                            TableFiller.Fill.Invoke(adapter, table);
                            ResourceActions.CloseSql.Invoke(connection);
                            ResourceActions.Dispose.Invoke(connection);
                            string value = TextGetter.ToText.Invoke(RowFieldGetter.Field.Invoke(DataRowAccessor.GetItem.Invoke(TableRowsGetter.Rows.Invoke(table), 0), Decryptor.Invoke(56491)));
                            ResourceActions.DisposeTable.Invoke(table);
                            ResourceActions.Dispose.Invoke(adapter);
                            if (PathValidator.IsEmpty.Invoke(value)) {
                                result = 25;
                            }
                            else {
                                result = ValueConverter.ToInteger.Invoke(value);
                            }
                        }
                        else {
                            // Same default as the SQLite branch. Keep both branches' defaults
                            // equal so the backend choice does not change the value a fresh
                            // install sees.
                            result = 25;
                        }
                    }
                    catch (Exception ex) {
                        global::Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
                        Exception error = ex;
                        MessageBoxPresenter.MessageBoxService.Invoke(Concatenation.OfTwo.Invoke(Decryptor.Invoke(116948), TextGetter.ErrorMessage.Invoke(error)), Concatenation.OfTwo.Invoke(Decryptor.Invoke(4772), ApplicationContext.ProductName.Invoke()), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand);
                        result = 0;
                        ErrorRecovery.ApplicationExit.Invoke();
                    }
                }
                return result;
            }
            
            /// <summary>
            /// Same rules as LoadSettingCount with default 30. Query key 116957, column key 56513.
            /// Stored "12" gives 12, empty or missing gives 30, and an error gives 0.
            /// </summary>
            internal int LoadSettingLimit() {
                int result = 0;
                if (Dialogs3.GlobalState.IsLocked) {
                    try {
                        System.Data.DataTable table = new System.Data.DataTable();
                        if (Utilities.LicenseValidator.SettingsExist()) {
                            System.Data.SQLite.SQLiteConnection connection = new System.Data.SQLite.SQLiteConnection(Utilities.LicenseValidator.GetConnectionString(), true);
                            string sql = Decryptor.Invoke(116957);
                            ResourceActions.OpenSQLite.Invoke(connection);
                            System.Data.SQLite.SQLiteDataAdapter adapter = new System.Data.SQLite.SQLiteDataAdapter(sql, connection);
                            TableFiller.Fill.Invoke(adapter, table);
                            ResourceActions.CloseSQLite.Invoke(connection);
                            ResourceActions.DisposeSQLite.Invoke(connection);
                            string value = TextGetter.ToText.Invoke(RowFieldGetter.Field.Invoke(DataRowAccessor.GetItem.Invoke(TableRowsGetter.Rows.Invoke(table), 0), Decryptor.Invoke(56513)));
                            ResourceActions.DisposeTable.Invoke(table);
                            ResourceActions.Dispose.Invoke(adapter);
                            if (PathValidator.IsEmpty.Invoke(value)) {
                                // The default 30 appears four times in this method, twice per
                                // branch. Change all four together.
                                result = 30;
                            }
                            else {
                                result = ValueConverter.ToInteger.Invoke(value);
                            }
                        }
                        else {
                            result = 30;
                        }
                    }
                    catch (Exception ex) {
                        global::Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
                        Exception error = ex;
                        MessageBoxPresenter.MessageBoxService.Invoke(Concatenation.OfTwo.Invoke(Decryptor.Invoke(117014), TextGetter.ErrorMessage.Invoke(error)), Concatenation.OfTwo.Invoke(Decryptor.Invoke(4772), ApplicationContext.ProductName.Invoke()), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand);
                        result = 0;
                        ErrorRecovery.ApplicationExit.Invoke();
                    }
                }
                else {
                    try {
                        if (Utilities.LicenseValidator.SettingsExist()) {
                            System.Data.SqlClient.SqlConnection connection = new System.Data.SqlClient.SqlConnection(Utilities.LicenseValidator.GetConnectionString());
                            string sql = Decryptor.Invoke(116957);
                            ResourceActions.OpenSql.Invoke(connection);
                            System.Data.DataTable table = new System.Data.DataTable();
                            System.Data.SqlClient.SqlDataAdapter adapter = new System.Data.SqlClient.SqlDataAdapter(sql, connection);
                            TableFiller.Fill.Invoke(adapter, table);
                            ResourceActions.CloseSql.Invoke(connection);
                            ResourceActions.Dispose.Invoke(connection);
                            string value = TextGetter.ToText.Invoke(RowFieldGetter.Field.Invoke(DataRowAccessor.GetItem.Invoke(TableRowsGetter.Rows.Invoke(table), 0), Decryptor.Invoke(56513)));
                            ResourceActions.DisposeTable.Invoke(table);
                            ResourceActions.Dispose.Invoke(adapter);
                            if (PathValidator.IsEmpty.Invoke(value)) {
                                result = 30;
                            }
                            else {
                                result = ValueConverter.ToInteger.Invoke(value);
                            }
                        }
                        else {
                            result = 30;
                        }
                    }
                    catch (Exception ex) {
                        global::Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
                        Exception error = ex;
                        MessageBoxPresenter.MessageBoxService.Invoke(Concatenation.OfTwo.Invoke(Decryptor.Invoke(117023), TextGetter.ErrorMessage.Invoke(error)), Concatenation.OfTwo.Invoke(Decryptor.Invoke(4772), ApplicationContext.ProductName.Invoke()), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand);
                        result = 0;
                        ErrorRecovery.ApplicationExit.Invoke();
                    }
                }
                return result;
            }
            
            /// <summary>
            /// Text reader with the same rules as LoadSettingValue. Query key 117108, column key
            /// 58293, fallback 3507.
            /// </summary>
            internal string LoadSettingLabel() {
                string result = null;
                if (Dialogs3.GlobalState.IsLocked) {
                    try {
                        string value = null;
                        System.Data.DataTable table = new System.Data.DataTable();
                        if (Utilities.LicenseValidator.SettingsExist()) {
                            System.Data.SQLite.SQLiteConnection connection = new System.Data.SQLite.SQLiteConnection(Utilities.LicenseValidator.GetConnectionString(), true);
                            string sql = Decryptor.Invoke(117108);
                            ResourceActions.OpenSQLite.Invoke(connection);
                            System.Data.SQLite.SQLiteDataAdapter adapter = new System.Data.SQLite.SQLiteDataAdapter(sql, connection);
                            TableFiller.Fill.Invoke(adapter, table);
                            ResourceActions.CloseSQLite.Invoke(connection);
                            ResourceActions.DisposeSQLite.Invoke(connection);
                            value = TextGetter.ToText.Invoke(RowFieldGetter.Field.Invoke(DataRowAccessor.GetItem.Invoke(TableRowsGetter.Rows.Invoke(table), 0), Decryptor.Invoke(58293)));
                            ResourceActions.DisposeTable.Invoke(table);
                            ResourceActions.Dispose.Invoke(adapter);
                            if (PathValidator.IsEmpty.Invoke(value)) {
                                result = Decryptor.Invoke(3507);
                            }
                            else {
                                result = value;
                            }
                        }
                        else {
                            result = Decryptor.Invoke(3507);
                        }
                    }
                    catch (Exception ex) {
                        global::Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
                        Exception error = ex;
                        MessageBoxPresenter.MessageBoxService.Invoke(Concatenation.OfTwo.Invoke(Decryptor.Invoke(117169), TextGetter.ErrorMessage.Invoke(error)), Concatenation.OfTwo.Invoke(Decryptor.Invoke(4772), ApplicationContext.ProductName.Invoke()), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand);
                        result = null;
                        ErrorRecovery.ApplicationExit.Invoke();
                    }
                }
                else {
                    try {
                        if (Utilities.LicenseValidator.SettingsExist()) {
                            System.Data.SqlClient.SqlConnection connection = new System.Data.SqlClient.SqlConnection(Utilities.LicenseValidator.GetConnectionString());
                            string sql = Decryptor.Invoke(117108);
                            ResourceActions.OpenSql.Invoke(connection);
                            System.Data.DataTable table = new System.Data.DataTable();
                            System.Data.SqlClient.SqlDataAdapter adapter = new System.Data.SqlClient.SqlDataAdapter(sql, connection);
                            TableFiller.Fill.Invoke(adapter, table);
                            ResourceActions.CloseSql.Invoke(connection);
                            ResourceActions.Dispose.Invoke(connection);
                            string value = TextGetter.ToText.Invoke(RowFieldGetter.Field.Invoke(DataRowAccessor.GetItem.Invoke(TableRowsGetter.Rows.Invoke(table), 0), Decryptor.Invoke(58293)));
                            ResourceActions.DisposeTable.Invoke(table);
                            ResourceActions.Dispose.Invoke(adapter);
                            if (PathValidator.IsEmpty.Invoke(value)) {
                                result = Decryptor.Invoke(3507);
                            }
                            else {
                                result = value;
                            }
                        }
                        else {
                            result = Decryptor.Invoke(3507);
                        }
                    }
                    catch (Exception ex) {
                        global::Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
                        Exception error = ex;
                        MessageBoxPresenter.MessageBoxService.Invoke(Concatenation.OfTwo.Invoke(Decryptor.Invoke(117178), TextGetter.ErrorMessage.Invoke(error)), Concatenation.OfTwo.Invoke(Decryptor.Invoke(4772), ApplicationContext.ProductName.Invoke()), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand);
                        result = null;
                        ErrorRecovery.ApplicationExit.Invoke();
                    }
                }
                return result;
            }
            
            /// <summary>
            /// Like the other text readers, except that non-empty stored text passes through
            /// DecodeValue before it is returned. The only writer in this file that stores
            /// EncodeValue output is ArchiveValue(string). Query key 117187, column key 6902.
            /// </summary>
            internal string LoadSettingCaption() {
                string result = null;
                if (Dialogs3.GlobalState.IsLocked) {
                    try {
                        string value = null;
                        System.Data.DataTable table = new System.Data.DataTable();
                        if (Utilities.LicenseValidator.SettingsExist()) {
                            System.Data.SQLite.SQLiteConnection connection = new System.Data.SQLite.SQLiteConnection(Utilities.LicenseValidator.GetConnectionString(), true);
                            string sql = Decryptor.Invoke(117187);
                            ResourceActions.OpenSQLite.Invoke(connection);
                            System.Data.SQLite.SQLiteDataAdapter adapter = new System.Data.SQLite.SQLiteDataAdapter(sql, connection);
                            TableFiller.Fill.Invoke(adapter, table);
                            ResourceActions.CloseSQLite.Invoke(connection);
                            ResourceActions.DisposeSQLite.Invoke(connection);
                            value = TextGetter.ToText.Invoke(RowFieldGetter.Field.Invoke(DataRowAccessor.GetItem.Invoke(TableRowsGetter.Rows.Invoke(table), 0), Decryptor.Invoke(6902)));
                            ResourceActions.DisposeTable.Invoke(table);
                            ResourceActions.Dispose.Invoke(adapter);
                            if (PathValidator.IsEmpty.Invoke(value)) {
                                // The fallback 3507 is returned as is and never decoded. Only text
                                // read from the database goes through DecodeValue.
                                result = Decryptor.Invoke(3507);
                            }
                            else {
                                // If DecodeValue throws on stored text it cannot handle, the catch
                                // returns null and exits.
                                result = Utilities.LicenseValidator.DecodeValue(value);
                            }
                        }
                        else {
                            result = Decryptor.Invoke(3507);
                        }
                    }
                    catch (Exception ex) {
                        global::Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
                        Exception error = ex;
                        MessageBoxPresenter.MessageBoxService.Invoke(Concatenation.OfTwo.Invoke(Decryptor.Invoke(117248), TextGetter.ErrorMessage.Invoke(error)), Concatenation.OfTwo.Invoke(Decryptor.Invoke(4772), ApplicationContext.ProductName.Invoke()), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand);
                        result = null;
                        ErrorRecovery.ApplicationExit.Invoke();
                    }
                }
                else {
                    try {
                        if (Utilities.LicenseValidator.SettingsExist()) {
                            System.Data.SqlClient.SqlConnection connection = new System.Data.SqlClient.SqlConnection(Utilities.LicenseValidator.GetConnectionString());
                            string sql = Decryptor.Invoke(117187);
                            ResourceActions.OpenSql.Invoke(connection);
                            System.Data.DataTable table = new System.Data.DataTable();
                            System.Data.SqlClient.SqlDataAdapter adapter = new System.Data.SqlClient.SqlDataAdapter(sql, connection);
                            TableFiller.Fill.Invoke(adapter, table);
                            ResourceActions.CloseSql.Invoke(connection);
                            ResourceActions.Dispose.Invoke(connection);
                            string value = TextGetter.ToText.Invoke(RowFieldGetter.Field.Invoke(DataRowAccessor.GetItem.Invoke(TableRowsGetter.Rows.Invoke(table), 0), Decryptor.Invoke(6902)));
                            ResourceActions.DisposeTable.Invoke(table);
                            ResourceActions.Dispose.Invoke(adapter);
                            if (PathValidator.IsEmpty.Invoke(value)) {
                                result = Decryptor.Invoke(3507);
                            }
                            else {
                                result = Utilities.LicenseValidator.DecodeValue(value);
                            }
                        }
                        else {
                            result = Decryptor.Invoke(3507);
                        }
                    }
                    catch (Exception ex) {
                        global::Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
                        Exception error = ex;
                        MessageBoxPresenter.MessageBoxService.Invoke(Concatenation.OfTwo.Invoke(Decryptor.Invoke(117257), TextGetter.ErrorMessage.Invoke(error)), Concatenation.OfTwo.Invoke(Decryptor.Invoke(4772), ApplicationContext.ProductName.Invoke()), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand);
                        result = null;
                        ErrorRecovery.ApplicationExit.Invoke();
                    }
                }
                return result;
            }
            
            /// <summary>
            /// Registration for DataReader's Decryptor, done before the first static access to this
            /// struct.
            /// </summary>
            static DataReader() {
                App.Dialogs.WindowsMail.TypeRegistry.Initialize(typeof(DataReader));
            }
        }
        
        /// <summary>
        /// Writers for many settings. Unlike DataWriter, the path choice uses SettingsExist rather
        /// than RecordExists, update texts end with key 12594 rather than 12592, and message titles
        /// use key 4773. Each method still splits four ways: existing store or not, then SQLite or
        /// SqlClient.
        /// </summary>
        internal struct DataWriterExtended {
            [NonSerialized]
            internal static Dialogs2.StringResolver Decryptor;
            
            /// <summary>
            /// Doubles every single quote so the text stays inside one quoted SQL literal. For
            /// example, it's becomes it''s, and '' becomes ''''. Null is returned as null. Use it
            /// only where a value is joined into statement text. Parameter values must stay raw, or
            /// the stored text would keep the doubled quotes.
            /// </summary>
            private static string EscapeSqlLiteral(string text) {
                return text == null ? null : text.Replace("'", "''");
            }
            
            /// <summary>
            /// Stores a flag as "True" or "False". Update text: 117710 + value + 12594. Insert
            /// statement: 117789, parameter name 92558.
            /// </summary>
            internal void SaveValue(bool value) {
                if (Utilities.LicenseValidator.SettingsExist()) {
                    if (Dialogs3.GlobalState.IsLocked) {
                        try {
                            System.Data.SQLite.SQLiteConnection connection = new System.Data.SQLite.SQLiteConnection(Utilities.LicenseValidator.GetConnectionString(), true);
                            // bool.ToString() never contains a quote, so this joined text needs no
                            // EscapeSqlLiteral.
                            string sql = Concatenation.OfThree.Invoke(Decryptor.Invoke(117710), value.ToString(), Decryptor.Invoke(12594));
                            ResourceActions.OpenSQLite.Invoke(connection);
                            System.Data.SQLite.SQLiteCommand command = new System.Data.SQLite.SQLiteCommand(sql, connection);
                            CountGetter.ExecuteSQLiteNonQuery.Invoke(command);
                            ResourceActions.Dispose.Invoke(command);
                            ResourceActions.CloseSQLite.Invoke(connection);
                            ResourceActions.DisposeSQLite.Invoke(connection);
                        }
                        catch (Exception ex) {
                            global::Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
                            Exception error = ex;
                            MessageBoxPresenter.MessageBoxService.Invoke(Concatenation.OfTwo.Invoke(Decryptor.Invoke(117771), TextGetter.ErrorMessage.Invoke(error)), Concatenation.OfTwo.Invoke(Decryptor.Invoke(4773), ApplicationContext.ProductName.Invoke()), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand);
                            ErrorRecovery.ApplicationExit.Invoke();
                        }
                    }
                    else {
                        try {
                            System.Data.SqlClient.SqlConnection connection = new System.Data.SqlClient.SqlConnection(Utilities.LicenseValidator.GetConnectionString());
                            string sql = Concatenation.OfThree.Invoke(Decryptor.Invoke(117710), value.ToString(), Decryptor.Invoke(12594));
                            ResourceActions.OpenSql.Invoke(connection);
                            System.Data.SqlClient.SqlCommand command = new System.Data.SqlClient.SqlCommand(sql, connection);
                            CountGetter.ExecuteSqlNonQuery.Invoke(command);
                            ResourceActions.Dispose.Invoke(command);
                            ResourceActions.CloseSql.Invoke(connection);
                            ResourceActions.Dispose.Invoke(connection);
                        }
                        catch (Exception ex) {
                            global::Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
                            Exception error = ex;
                            MessageBoxPresenter.MessageBoxService.Invoke(Concatenation.OfTwo.Invoke(Decryptor.Invoke(117780), TextGetter.ErrorMessage.Invoke(error)), Concatenation.OfTwo.Invoke(Decryptor.Invoke(4773), ApplicationContext.ProductName.Invoke()), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand);
                            ErrorRecovery.ApplicationExit.Invoke();
                        }
                    }
                }
                else {
                    if (Dialogs3.GlobalState.IsLocked) {
                        try {
                            System.Data.SQLite.SQLiteConnection connection = new System.Data.SQLite.SQLiteConnection(Utilities.LicenseValidator.GetConnectionString(), true);
                            string sql = Decryptor.Invoke(117789);
                            ResourceActions.OpenSQLite.Invoke(connection);
                            System.Data.SQLite.SQLiteCommand command = new System.Data.SQLite.SQLiteCommand(sql, connection);
                            // The flag is bound as text, matching the text joined into the update
                            // statement.
                            SQLiteParameterBinder.Add.Invoke(SQLiteParameterBinder.GetParameters.Invoke(command), new System.Data.SQLite.SQLiteParameter((Decryptor.Invoke(92558)), (value.ToString())));
                            CountGetter.ExecuteSQLiteNonQuery.Invoke(command);
                            ResourceActions.Dispose.Invoke(command);
                            ResourceActions.CloseSQLite.Invoke(connection);
                            ResourceActions.DisposeSQLite.Invoke(connection);
                        }
                        catch (Exception ex) {
                            global::Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
                            Exception error = ex;
                            MessageBoxPresenter.MessageBoxService.Invoke(Concatenation.OfTwo.Invoke(Decryptor.Invoke(117870), TextGetter.ErrorMessage.Invoke(error)), Concatenation.OfTwo.Invoke(Decryptor.Invoke(4773), ApplicationContext.ProductName.Invoke()), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand);
                            ErrorRecovery.ApplicationExit.Invoke();
                        }
                    }
                    else {
                        try {
                            System.Data.SqlClient.SqlConnection connection = new System.Data.SqlClient.SqlConnection(Utilities.LicenseValidator.GetConnectionString());
                            string sql = Decryptor.Invoke(117789);
                            ResourceActions.OpenSql.Invoke(connection);
                            System.Data.SqlClient.SqlCommand command = new System.Data.SqlClient.SqlCommand(sql, connection);
                            SqlParameterBinder.Add.Invoke(SqlParameterSource.GetParameters.Invoke(command), new System.Data.SqlClient.SqlParameter((Decryptor.Invoke(92558)), (value.ToString())));
                            CountGetter.ExecuteSqlNonQuery.Invoke(command);
                            ResourceActions.Dispose.Invoke(command);
                            ResourceActions.CloseSql.Invoke(connection);
                            ResourceActions.Dispose.Invoke(connection);
                        }
                        catch (Exception ex) {
                            global::Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
                            Exception error = ex;
                            MessageBoxPresenter.MessageBoxService.Invoke(Concatenation.OfTwo.Invoke(Decryptor.Invoke(117879), TextGetter.ErrorMessage.Invoke(error)), Concatenation.OfTwo.Invoke(Decryptor.Invoke(4773), ApplicationContext.ProductName.Invoke()), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand);
                            ErrorRecovery.ApplicationExit.Invoke();
                        }
                    }
                }
            }
            
            /// <summary>
            /// Stores free text. The update path escapes quotes in the joined statement. The insert
            /// path binds the raw value as a parameter. Update key 117888. Insert statement 117971,
            /// parameter name 118060.
            /// </summary>
            internal void SaveValue(string value) {
                if (Utilities.LicenseValidator.SettingsExist()) {
                    if (Dialogs3.GlobalState.IsLocked) {
                        try {
                            System.Data.SQLite.SQLiteConnection connection = new System.Data.SQLite.SQLiteConnection(Utilities.LicenseValidator.GetConnectionString(), true);
                            // Escaping is required here because the value sits inside the
                            // statement text. For example, O'Brien is sent as O''Brien and stored
                            // as O'Brien.
                            string sql = Concatenation.OfThree.Invoke(Decryptor.Invoke(117888), EscapeSqlLiteral(value), Decryptor.Invoke(12594));
                            ResourceActions.OpenSQLite.Invoke(connection);
                            System.Data.SQLite.SQLiteCommand command = new System.Data.SQLite.SQLiteCommand(sql, connection);
                            CountGetter.ExecuteSQLiteNonQuery.Invoke(command);
                            ResourceActions.Dispose.Invoke(command);
                            ResourceActions.CloseSQLite.Invoke(connection);
                            ResourceActions.DisposeSQLite.Invoke(connection);
                        }
                        catch (Exception ex) {
                            global::Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
                            Exception error = ex;
                            MessageBoxPresenter.MessageBoxService.Invoke(Concatenation.OfTwo.Invoke(Decryptor.Invoke(117953), TextGetter.ErrorMessage.Invoke(error)), Concatenation.OfTwo.Invoke(Decryptor.Invoke(4773), ApplicationContext.ProductName.Invoke()), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand);
                            ErrorRecovery.ApplicationExit.Invoke();
                        }
                    }
                    else {
                        try {
                            System.Data.SqlClient.SqlConnection connection = new System.Data.SqlClient.SqlConnection(Utilities.LicenseValidator.GetConnectionString());
                            string sql = Concatenation.OfThree.Invoke(Decryptor.Invoke(117888), EscapeSqlLiteral(value), Decryptor.Invoke(12594));
                            ResourceActions.OpenSql.Invoke(connection);
                            System.Data.SqlClient.SqlCommand command = new System.Data.SqlClient.SqlCommand(sql, connection);
                            CountGetter.ExecuteSqlNonQuery.Invoke(command);
                            ResourceActions.Dispose.Invoke(command);
                            ResourceActions.CloseSql.Invoke(connection);
                            ResourceActions.Dispose.Invoke(connection);
                        }
                        catch (Exception ex) {
                            global::Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
                            Exception error = ex;
                            MessageBoxPresenter.MessageBoxService.Invoke(Concatenation.OfTwo.Invoke(Decryptor.Invoke(117962), TextGetter.ErrorMessage.Invoke(error)), Concatenation.OfTwo.Invoke(Decryptor.Invoke(4773), ApplicationContext.ProductName.Invoke()), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand);
                            ErrorRecovery.ApplicationExit.Invoke();
                        }
                    }
                }
                else {
                    if (Dialogs3.GlobalState.IsLocked) {
                        try {
                            System.Data.SQLite.SQLiteConnection connection = new System.Data.SQLite.SQLiteConnection(Utilities.LicenseValidator.GetConnectionString(), true);
                            string sql = Decryptor.Invoke(117971);
                            ResourceActions.OpenSQLite.Invoke(connection);
                            System.Data.SQLite.SQLiteCommand command = new System.Data.SQLite.SQLiteCommand(sql, connection);
                            // The raw value is bound, not the escaped one. A null string reaches
                            // the parameter as null, not as DBNull.Value.
                            SQLiteParameterBinder.Add.Invoke(SQLiteParameterBinder.GetParameters.Invoke(command), new System.Data.SQLite.SQLiteParameter((Decryptor.Invoke(118060)), (object)(value)));
                            CountGetter.ExecuteSQLiteNonQuery.Invoke(command);
                            ResourceActions.Dispose.Invoke(command);
                            ResourceActions.CloseSQLite.Invoke(connection);
                            ResourceActions.DisposeSQLite.Invoke(connection);
                        }
                        catch (Exception ex) {
                            global::Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
                            Exception error = ex;
                            MessageBoxPresenter.MessageBoxService.Invoke(Concatenation.OfTwo.Invoke(Decryptor.Invoke(118077), TextGetter.ErrorMessage.Invoke(error)), Concatenation.OfTwo.Invoke(Decryptor.Invoke(4773), ApplicationContext.ProductName.Invoke()), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand);
                            ErrorRecovery.ApplicationExit.Invoke();
                        }
                    }
                    else {
                        try {
                            System.Data.SqlClient.SqlConnection connection = new System.Data.SqlClient.SqlConnection(Utilities.LicenseValidator.GetConnectionString());
                            string sql = Decryptor.Invoke(117971);
                            ResourceActions.OpenSql.Invoke(connection);
                            System.Data.SqlClient.SqlCommand command = new System.Data.SqlClient.SqlCommand(sql, connection);
                            // Same raw binding for SqlClient. Escaping here would store the
                            // doubled quotes literally.
                            SqlParameterBinder.Add.Invoke(SqlParameterSource.GetParameters.Invoke(command), new System.Data.SqlClient.SqlParameter((Decryptor.Invoke(118060)), (object)(value)));
                            CountGetter.ExecuteSqlNonQuery.Invoke(command);
                            ResourceActions.Dispose.Invoke(command);
                            ResourceActions.CloseSql.Invoke(connection);
                            ResourceActions.Dispose.Invoke(connection);
                        }
                        catch (Exception ex) {
                            global::Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
                            Exception error = ex;
                            MessageBoxPresenter.MessageBoxService.Invoke(Concatenation.OfTwo.Invoke(Decryptor.Invoke(118086), TextGetter.ErrorMessage.Invoke(error)), Concatenation.OfTwo.Invoke(Decryptor.Invoke(4773), ApplicationContext.ProductName.Invoke()), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand);
                            ErrorRecovery.ApplicationExit.Invoke();
                        }
                    }
                }
            }
            
            /// <summary>
            /// Same pattern as SaveValue(string) for another text setting. Update key 118095 with
            /// escaping. Insert statement 118174, parameter name 118255.
            /// </summary>
            internal void UpdateValue(string value) {
                if (Utilities.LicenseValidator.SettingsExist()) {
                    if (Dialogs3.GlobalState.IsLocked) {
                        try {
                            System.Data.SQLite.SQLiteConnection connection = new System.Data.SQLite.SQLiteConnection(Utilities.LicenseValidator.GetConnectionString(), true);
                            // Escaped for the same reason as in SaveValue(string). Every string
                            // value joined into statement text in this struct goes through
                            // EscapeSqlLiteral.
                            string sql = Concatenation.OfThree.Invoke(Decryptor.Invoke(118095), EscapeSqlLiteral(value), Decryptor.Invoke(12594));
                            ResourceActions.OpenSQLite.Invoke(connection);
                            System.Data.SQLite.SQLiteCommand command = new System.Data.SQLite.SQLiteCommand(sql, connection);
                            CountGetter.ExecuteSQLiteNonQuery.Invoke(command);
                            ResourceActions.Dispose.Invoke(command);
                            ResourceActions.CloseSQLite.Invoke(connection);
                            ResourceActions.DisposeSQLite.Invoke(connection);
                        }
                        catch (Exception ex) {
                            global::Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
                            Exception error = ex;
                            MessageBoxPresenter.MessageBoxService.Invoke(Concatenation.OfTwo.Invoke(Decryptor.Invoke(118156), TextGetter.ErrorMessage.Invoke(error)), Concatenation.OfTwo.Invoke(Decryptor.Invoke(4773), ApplicationContext.ProductName.Invoke()), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand);
                            ErrorRecovery.ApplicationExit.Invoke();
                        }
                    }
                    else {
                        try {
                            System.Data.SqlClient.SqlConnection connection = new System.Data.SqlClient.SqlConnection(Utilities.LicenseValidator.GetConnectionString());
                            string sql = Concatenation.OfThree.Invoke(Decryptor.Invoke(118095), EscapeSqlLiteral(value), Decryptor.Invoke(12594));
                            ResourceActions.OpenSql.Invoke(connection);
                            System.Data.SqlClient.SqlCommand command = new System.Data.SqlClient.SqlCommand(sql, connection);
                            CountGetter.ExecuteSqlNonQuery.Invoke(command);
                            ResourceActions.Dispose.Invoke(command);
                            ResourceActions.CloseSql.Invoke(connection);
                            ResourceActions.Dispose.Invoke(connection);
                        }
                        catch (Exception ex) {
                            global::Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
                            Exception error = ex;
                            MessageBoxPresenter.MessageBoxService.Invoke(Concatenation.OfTwo.Invoke(Decryptor.Invoke(118165), TextGetter.ErrorMessage.Invoke(error)), Concatenation.OfTwo.Invoke(Decryptor.Invoke(4773), ApplicationContext.ProductName.Invoke()), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand);
                            ErrorRecovery.ApplicationExit.Invoke();
                        }
                    }
                }
                else {
                    if (Dialogs3.GlobalState.IsLocked) {
                        try {
                            System.Data.SQLite.SQLiteConnection connection = new System.Data.SQLite.SQLiteConnection(Utilities.LicenseValidator.GetConnectionString(), true);
                            string sql = Decryptor.Invoke(118174);
                            ResourceActions.OpenSQLite.Invoke(connection);
                            System.Data.SQLite.SQLiteCommand command = new System.Data.SQLite.SQLiteCommand(sql, connection);
                            // The parameter value is raw text. Parameter name 118255 pairs with
                            // statement 118174.
                            SQLiteParameterBinder.Add.Invoke(SQLiteParameterBinder.GetParameters.Invoke(command), new System.Data.SQLite.SQLiteParameter((Decryptor.Invoke(118255)), (object)(value)));
                            CountGetter.ExecuteSQLiteNonQuery.Invoke(command);
                            ResourceActions.Dispose.Invoke(command);
                            ResourceActions.CloseSQLite.Invoke(connection);
                            ResourceActions.DisposeSQLite.Invoke(connection);
                        }
                        catch (Exception ex) {
                            global::Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
                            Exception error = ex;
                            MessageBoxPresenter.MessageBoxService.Invoke(Concatenation.OfTwo.Invoke(Decryptor.Invoke(118268), TextGetter.ErrorMessage.Invoke(error)), Concatenation.OfTwo.Invoke(Decryptor.Invoke(4773), ApplicationContext.ProductName.Invoke()), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand);
                            ErrorRecovery.ApplicationExit.Invoke();
                        }
                    }
                    else {
                        try {
                            System.Data.SqlClient.SqlConnection connection = new System.Data.SqlClient.SqlConnection(Utilities.LicenseValidator.GetConnectionString());
                            string sql = Decryptor.Invoke(118174);
                            ResourceActions.OpenSql.Invoke(connection);
                            System.Data.SqlClient.SqlCommand command = new System.Data.SqlClient.SqlCommand(sql, connection);
                            SqlParameterBinder.Add.Invoke(SqlParameterSource.GetParameters.Invoke(command), new System.Data.SqlClient.SqlParameter((Decryptor.Invoke(118255)), (object)(value)));
                            CountGetter.ExecuteSqlNonQuery.Invoke(command);
                            ResourceActions.Dispose.Invoke(command);
                            ResourceActions.CloseSql.Invoke(connection);
                            ResourceActions.Dispose.Invoke(connection);
                        }
                        catch (Exception ex) {
                            global::Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
                            Exception error = ex;
                            MessageBoxPresenter.MessageBoxService.Invoke(Concatenation.OfTwo.Invoke(Decryptor.Invoke(118277), TextGetter.ErrorMessage.Invoke(error)), Concatenation.OfTwo.Invoke(Decryptor.Invoke(4773), ApplicationContext.ProductName.Invoke()), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand);
                            ErrorRecovery.ApplicationExit.Invoke();
                        }
                    }
                }
            }
            
            /// <summary>
            /// Same four-way split for a text value. Update key 118286 with escaping. Insert
            /// statement 118369, parameter name 118458. What the statements do is set by those keys
            /// alone; the method name does not change the shape.
            /// </summary>
            internal void DeleteValue(string value) {
                if (Utilities.LicenseValidator.SettingsExist()) {
                    if (Dialogs3.GlobalState.IsLocked) {
                        try {
                            System.Data.SQLite.SQLiteConnection connection = new System.Data.SQLite.SQLiteConnection(Utilities.LicenseValidator.GetConnectionString(), true);
                            // The joined value is escaped like every other string in the update
                            // paths.
                            string sql = Concatenation.OfThree.Invoke(Decryptor.Invoke(118286), EscapeSqlLiteral(value), Decryptor.Invoke(12594));
                            ResourceActions.OpenSQLite.Invoke(connection);
                            System.Data.SQLite.SQLiteCommand command = new System.Data.SQLite.SQLiteCommand(sql, connection);
                            CountGetter.ExecuteSQLiteNonQuery.Invoke(command);
                            ResourceActions.Dispose.Invoke(command);
                            ResourceActions.CloseSQLite.Invoke(connection);
                            ResourceActions.DisposeSQLite.Invoke(connection);
                        }
                        catch (Exception ex) {
                            global::Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
                            Exception error = ex;
                            MessageBoxPresenter.MessageBoxService.Invoke(Concatenation.OfTwo.Invoke(Decryptor.Invoke(118351), TextGetter.ErrorMessage.Invoke(error)), Concatenation.OfTwo.Invoke(Decryptor.Invoke(4773), ApplicationContext.ProductName.Invoke()), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand);
                            ErrorRecovery.ApplicationExit.Invoke();
                        }
                    }
                    else {
                        try {
                            System.Data.SqlClient.SqlConnection connection = new System.Data.SqlClient.SqlConnection(Utilities.LicenseValidator.GetConnectionString());
                            string sql = Concatenation.OfThree.Invoke(Decryptor.Invoke(118286), EscapeSqlLiteral(value), Decryptor.Invoke(12594));
                            ResourceActions.OpenSql.Invoke(connection);
                            System.Data.SqlClient.SqlCommand command = new System.Data.SqlClient.SqlCommand(sql, connection);
                            CountGetter.ExecuteSqlNonQuery.Invoke(command);
                            ResourceActions.Dispose.Invoke(command);
                            ResourceActions.CloseSql.Invoke(connection);
                            ResourceActions.Dispose.Invoke(connection);
                        }
                        catch (Exception ex) {
                            global::Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
                            Exception error = ex;
                            MessageBoxPresenter.MessageBoxService.Invoke(Concatenation.OfTwo.Invoke(Decryptor.Invoke(118360), TextGetter.ErrorMessage.Invoke(error)), Concatenation.OfTwo.Invoke(Decryptor.Invoke(4773), ApplicationContext.ProductName.Invoke()), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand);
                            ErrorRecovery.ApplicationExit.Invoke();
                        }
                    }
                }
                else {
                    if (Dialogs3.GlobalState.IsLocked) {
                        try {
                            System.Data.SQLite.SQLiteConnection connection = new System.Data.SQLite.SQLiteConnection(Utilities.LicenseValidator.GetConnectionString(), true);
                            string sql = Decryptor.Invoke(118369);
                            ResourceActions.OpenSQLite.Invoke(connection);
                            System.Data.SQLite.SQLiteCommand command = new System.Data.SQLite.SQLiteCommand(sql, connection);
                            // Raw value bound. Parameter name 118458 must match the placeholder in
                            // statement 118369.
                            SQLiteParameterBinder.Add.Invoke(SQLiteParameterBinder.GetParameters.Invoke(command), new System.Data.SQLite.SQLiteParameter((Decryptor.Invoke(118458)), (object)(value)));
                            CountGetter.ExecuteSQLiteNonQuery.Invoke(command);
                            ResourceActions.Dispose.Invoke(command);
                            ResourceActions.CloseSQLite.Invoke(connection);
                            ResourceActions.DisposeSQLite.Invoke(connection);
                        }
                        catch (Exception ex) {
                            global::Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
                            Exception error = ex;
                            MessageBoxPresenter.MessageBoxService.Invoke(Concatenation.OfTwo.Invoke(Decryptor.Invoke(118475), TextGetter.ErrorMessage.Invoke(error)), Concatenation.OfTwo.Invoke(Decryptor.Invoke(4773), ApplicationContext.ProductName.Invoke()), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand);
                            ErrorRecovery.ApplicationExit.Invoke();
                        }
                    }
                    else {
                        try {
                            System.Data.SqlClient.SqlConnection connection = new System.Data.SqlClient.SqlConnection(Utilities.LicenseValidator.GetConnectionString());
                            string sql = Decryptor.Invoke(118369);
                            ResourceActions.OpenSql.Invoke(connection);
                            System.Data.SqlClient.SqlCommand command = new System.Data.SqlClient.SqlCommand(sql, connection);
                            SqlParameterBinder.Add.Invoke(SqlParameterSource.GetParameters.Invoke(command), new System.Data.SqlClient.SqlParameter((Decryptor.Invoke(118458)), (object)(value)));
                            CountGetter.ExecuteSqlNonQuery.Invoke(command);
                            ResourceActions.Dispose.Invoke(command);
                            ResourceActions.CloseSql.Invoke(connection);
                            ResourceActions.Dispose.Invoke(connection);
                        }
                        catch (Exception ex) {
                            global::Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
                            Exception error = ex;
                            MessageBoxPresenter.MessageBoxService.Invoke(Concatenation.OfTwo.Invoke(Decryptor.Invoke(118484), TextGetter.ErrorMessage.Invoke(error)), Concatenation.OfTwo.Invoke(Decryptor.Invoke(4773), ApplicationContext.ProductName.Invoke()), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand);
                            ErrorRecovery.ApplicationExit.Invoke();
                        }
                    }
                }
            }
            
            /// <summary>
            /// Stores a whole number as text. Update text: 118493 + digits + 12594. Insert
            /// statement: 118568, parameter name 88879. For example, 30 becomes "30" in both paths.
            /// LoadSettingCount and LoadSettingLimit turn such text back into an int.
            /// </summary>
            internal void SaveValue(int value) {
                if (Utilities.LicenseValidator.SettingsExist()) {
                    if (Dialogs3.GlobalState.IsLocked) {
                        try {
                            System.Data.SQLite.SQLiteConnection connection = new System.Data.SQLite.SQLiteConnection(Utilities.LicenseValidator.GetConnectionString(), true);
                            // int.ToString() yields digits and possibly a sign, never a quote, so
                            // no escaping is applied.
                            string sql = Concatenation.OfThree.Invoke(Decryptor.Invoke(118493), value.ToString(), Decryptor.Invoke(12594));
                            ResourceActions.OpenSQLite.Invoke(connection);
                            System.Data.SQLite.SQLiteCommand command = new System.Data.SQLite.SQLiteCommand(sql, connection);
                            CountGetter.ExecuteSQLiteNonQuery.Invoke(command);
                            ResourceActions.Dispose.Invoke(command);
                            ResourceActions.CloseSQLite.Invoke(connection);
                            ResourceActions.DisposeSQLite.Invoke(connection);
                        }
                        catch (Exception ex) {
                            global::Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
                            Exception error = ex;
                            MessageBoxPresenter.MessageBoxService.Invoke(Concatenation.OfTwo.Invoke(Decryptor.Invoke(118550), TextGetter.ErrorMessage.Invoke(error)), Concatenation.OfTwo.Invoke(Decryptor.Invoke(4773), ApplicationContext.ProductName.Invoke()), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand);
                            ErrorRecovery.ApplicationExit.Invoke();
                        }
                    }
                    else {
                        try {
                            System.Data.SqlClient.SqlConnection connection = new System.Data.SqlClient.SqlConnection(Utilities.LicenseValidator.GetConnectionString());
                            string sql = Concatenation.OfThree.Invoke(Decryptor.Invoke(118493), value.ToString(), Decryptor.Invoke(12594));
                            ResourceActions.OpenSql.Invoke(connection);
                            System.Data.SqlClient.SqlCommand command = new System.Data.SqlClient.SqlCommand(sql, connection);
                            CountGetter.ExecuteSqlNonQuery.Invoke(command);
                            ResourceActions.Dispose.Invoke(command);
                            ResourceActions.CloseSql.Invoke(connection);
                            ResourceActions.Dispose.Invoke(connection);
                        }
                        catch (Exception ex) {
                            global::Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
                            Exception error = ex;
                            MessageBoxPresenter.MessageBoxService.Invoke(Concatenation.OfTwo.Invoke(Decryptor.Invoke(118559), TextGetter.ErrorMessage.Invoke(error)), Concatenation.OfTwo.Invoke(Decryptor.Invoke(4773), ApplicationContext.ProductName.Invoke()), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand);
                            ErrorRecovery.ApplicationExit.Invoke();
                        }
                    }
                }
                else {
                    if (Dialogs3.GlobalState.IsLocked) {
                        try {
                            System.Data.SQLite.SQLiteConnection connection = new System.Data.SQLite.SQLiteConnection(Utilities.LicenseValidator.GetConnectionString(), true);
                            string sql = Decryptor.Invoke(118568);
                            ResourceActions.OpenSQLite.Invoke(connection);
                            System.Data.SQLite.SQLiteCommand command = new System.Data.SQLite.SQLiteCommand(sql, connection);
                            // The number is bound as the text "30", not as an integer, so the
                            // column receives the same text form as the update path writes.
                            SQLiteParameterBinder.Add.Invoke(SQLiteParameterBinder.GetParameters.Invoke(command), new System.Data.SQLite.SQLiteParameter((Decryptor.Invoke(88879)), (value.ToString())));
                            CountGetter.ExecuteSQLiteNonQuery.Invoke(command);
                            ResourceActions.Dispose.Invoke(command);
                            ResourceActions.CloseSQLite.Invoke(connection);
                            ResourceActions.DisposeSQLite.Invoke(connection);
                        }
                        catch (Exception ex) {
                            global::Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
                            Exception error = ex;
                            MessageBoxPresenter.MessageBoxService.Invoke(Concatenation.OfTwo.Invoke(Decryptor.Invoke(118641), TextGetter.ErrorMessage.Invoke(error)), Concatenation.OfTwo.Invoke(Decryptor.Invoke(4773), ApplicationContext.ProductName.Invoke()), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand);
                            ErrorRecovery.ApplicationExit.Invoke();
                        }
                    }
                    else {
                        try {
                            System.Data.SqlClient.SqlConnection connection = new System.Data.SqlClient.SqlConnection(Utilities.LicenseValidator.GetConnectionString());
                            string sql = Decryptor.Invoke(118568);
                            ResourceActions.OpenSql.Invoke(connection);
                            System.Data.SqlClient.SqlCommand command = new System.Data.SqlClient.SqlCommand(sql, connection);
                            SqlParameterBinder.Add.Invoke(SqlParameterSource.GetParameters.Invoke(command), new System.Data.SqlClient.SqlParameter((Decryptor.Invoke(88879)), (value.ToString())));
                            CountGetter.ExecuteSqlNonQuery.Invoke(command);
                            ResourceActions.Dispose.Invoke(command);
                            ResourceActions.CloseSql.Invoke(connection);
                            ResourceActions.Dispose.Invoke(connection);
                        }
                        catch (Exception ex) {
                            global::Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
                            Exception error = ex;
                            MessageBoxPresenter.MessageBoxService.Invoke(Concatenation.OfTwo.Invoke(Decryptor.Invoke(118650), TextGetter.ErrorMessage.Invoke(error)), Concatenation.OfTwo.Invoke(Decryptor.Invoke(4773), ApplicationContext.ProductName.Invoke()), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand);
                            ErrorRecovery.ApplicationExit.Invoke();
                        }
                    }
                }
            }
            
            /// <summary>
            /// Same as SaveValue(int) for another number. Update key 118659. Insert statement
            /// 118738, parameter name 88901.
            /// </summary>
            internal void UpdateValue(int value) {
                if (Utilities.LicenseValidator.SettingsExist()) {
                    if (Dialogs3.GlobalState.IsLocked) {
                        try {
                            System.Data.SQLite.SQLiteConnection connection = new System.Data.SQLite.SQLiteConnection(Utilities.LicenseValidator.GetConnectionString(), true);
                            string sql = Concatenation.OfThree.Invoke(Decryptor.Invoke(118659), value.ToString(), Decryptor.Invoke(12594));
                            ResourceActions.OpenSQLite.Invoke(connection);
                            System.Data.SQLite.SQLiteCommand command = new System.Data.SQLite.SQLiteCommand(sql, connection);
                            CountGetter.ExecuteSQLiteNonQuery.Invoke(command);
                            ResourceActions.Dispose.Invoke(command);
                            ResourceActions.CloseSQLite.Invoke(connection);
                            ResourceActions.DisposeSQLite.Invoke(connection);
                        }
                        catch (Exception ex) {
                            global::Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
                            Exception error = ex;
                            MessageBoxPresenter.MessageBoxService.Invoke(Concatenation.OfTwo.Invoke(Decryptor.Invoke(118720), TextGetter.ErrorMessage.Invoke(error)), Concatenation.OfTwo.Invoke(Decryptor.Invoke(4773), ApplicationContext.ProductName.Invoke()), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand);
                            ErrorRecovery.ApplicationExit.Invoke();
                        }
                    }
                    else {
                        try {
                            System.Data.SqlClient.SqlConnection connection = new System.Data.SqlClient.SqlConnection(Utilities.LicenseValidator.GetConnectionString());
                            string sql = Concatenation.OfThree.Invoke(Decryptor.Invoke(118659), value.ToString(), Decryptor.Invoke(12594));
                            ResourceActions.OpenSql.Invoke(connection);
                            System.Data.SqlClient.SqlCommand command = new System.Data.SqlClient.SqlCommand(sql, connection);
                            CountGetter.ExecuteSqlNonQuery.Invoke(command);
                            ResourceActions.Dispose.Invoke(command);
                            ResourceActions.CloseSql.Invoke(connection);
                            ResourceActions.Dispose.Invoke(connection);
                        }
                        catch (Exception ex) {
                            global::Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
                            Exception error = ex;
                            MessageBoxPresenter.MessageBoxService.Invoke(Concatenation.OfTwo.Invoke(Decryptor.Invoke(118729), TextGetter.ErrorMessage.Invoke(error)), Concatenation.OfTwo.Invoke(Decryptor.Invoke(4773), ApplicationContext.ProductName.Invoke()), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand);
                            ErrorRecovery.ApplicationExit.Invoke();
                        }
                    }
                }
                else {
                    if (Dialogs3.GlobalState.IsLocked) {
                        try {
                            System.Data.SQLite.SQLiteConnection connection = new System.Data.SQLite.SQLiteConnection(Utilities.LicenseValidator.GetConnectionString(), true);
                            string sql = Decryptor.Invoke(118738);
                            ResourceActions.OpenSQLite.Invoke(connection);
                            System.Data.SQLite.SQLiteCommand command = new System.Data.SQLite.SQLiteCommand(sql, connection);
                            // Text form again, for the same reason as in SaveValue(int). Parameter
                            // name 88901 pairs with statement 118738.
                            SQLiteParameterBinder.Add.Invoke(SQLiteParameterBinder.GetParameters.Invoke(command), new System.Data.SQLite.SQLiteParameter((Decryptor.Invoke(88901)), (value.ToString())));
                            CountGetter.ExecuteSQLiteNonQuery.Invoke(command);
                            ResourceActions.Dispose.Invoke(command);
                            ResourceActions.CloseSQLite.Invoke(connection);
                            ResourceActions.DisposeSQLite.Invoke(connection);
                        }
                        catch (Exception ex) {
                            global::Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
                            Exception error = ex;
                            MessageBoxPresenter.MessageBoxService.Invoke(Concatenation.OfTwo.Invoke(Decryptor.Invoke(118819), TextGetter.ErrorMessage.Invoke(error)), Concatenation.OfTwo.Invoke(Decryptor.Invoke(4773), ApplicationContext.ProductName.Invoke()), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand);
                            ErrorRecovery.ApplicationExit.Invoke();
                        }
                    }
                    else {
                        try {
                            System.Data.SqlClient.SqlConnection connection = new System.Data.SqlClient.SqlConnection(Utilities.LicenseValidator.GetConnectionString());
                            string sql = Decryptor.Invoke(118738);
                            ResourceActions.OpenSql.Invoke(connection);
                            System.Data.SqlClient.SqlCommand command = new System.Data.SqlClient.SqlCommand(sql, connection);
                            SqlParameterBinder.Add.Invoke(SqlParameterSource.GetParameters.Invoke(command), new System.Data.SqlClient.SqlParameter((Decryptor.Invoke(88901)), (value.ToString())));
                            CountGetter.ExecuteSqlNonQuery.Invoke(command);
                            ResourceActions.Dispose.Invoke(command);
                            ResourceActions.CloseSql.Invoke(connection);
                            ResourceActions.Dispose.Invoke(connection);
                        }
                        catch (Exception ex) {
                            global::Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
                            Exception error = ex;
                            MessageBoxPresenter.MessageBoxService.Invoke(Concatenation.OfTwo.Invoke(Decryptor.Invoke(118828), TextGetter.ErrorMessage.Invoke(error)), Concatenation.OfTwo.Invoke(Decryptor.Invoke(4773), ApplicationContext.ProductName.Invoke()), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand);
                            ErrorRecovery.ApplicationExit.Invoke();
                        }
                    }
                }
            }
            
            /// <summary>
            /// Flag writer. Update key 118837. Insert statement 118903, parameter name 118976.
            /// Values are "True" or "False".
            /// </summary>
            internal void UpdateValue(bool value) {
                if (Utilities.LicenseValidator.SettingsExist()) {
                    if (Dialogs3.GlobalState.IsLocked) {
                        try {
                            System.Data.SQLite.SQLiteConnection connection = new System.Data.SQLite.SQLiteConnection(Utilities.LicenseValidator.GetConnectionString(), true);
                            string sql = Concatenation.OfThree.Invoke(Decryptor.Invoke(118837), value.ToString(), Decryptor.Invoke(12594));
                            ResourceActions.OpenSQLite.Invoke(connection);
                            System.Data.SQLite.SQLiteCommand command = new System.Data.SQLite.SQLiteCommand(sql, connection);
                            CountGetter.ExecuteSQLiteNonQuery.Invoke(command);
                            ResourceActions.Dispose.Invoke(command);
                            ResourceActions.CloseSQLite.Invoke(connection);
                            ResourceActions.DisposeSQLite.Invoke(connection);
                        }
                        catch (Exception ex) {
                            global::Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
                            Exception error = ex;
                            // This message key (59438) is the only one in this method outside the
                            // 1188xx run used by its other branches. Keep it if the branch's
                            // message must stay as shown today.
                            MessageBoxPresenter.MessageBoxService.Invoke(Concatenation.OfTwo.Invoke(Decryptor.Invoke(59438), TextGetter.ErrorMessage.Invoke(error)), Concatenation.OfTwo.Invoke(Decryptor.Invoke(4773), ApplicationContext.ProductName.Invoke()), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand);
                            ErrorRecovery.ApplicationExit.Invoke();
                        }
                    }
                    else {
                        try {
                            System.Data.SqlClient.SqlConnection connection = new System.Data.SqlClient.SqlConnection(Utilities.LicenseValidator.GetConnectionString());
                            string sql = Concatenation.OfThree.Invoke(Decryptor.Invoke(118837), value.ToString(), Decryptor.Invoke(12594));
                            ResourceActions.OpenSql.Invoke(connection);
                            System.Data.SqlClient.SqlCommand command = new System.Data.SqlClient.SqlCommand(sql, connection);
                            CountGetter.ExecuteSqlNonQuery.Invoke(command);
                            ResourceActions.Dispose.Invoke(command);
                            ResourceActions.CloseSql.Invoke(connection);
                            ResourceActions.Dispose.Invoke(connection);
                        }
                        catch (Exception ex) {
                            global::Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
                            Exception error = ex;
                            MessageBoxPresenter.MessageBoxService.Invoke(Concatenation.OfTwo.Invoke(Decryptor.Invoke(118894), TextGetter.ErrorMessage.Invoke(error)), Concatenation.OfTwo.Invoke(Decryptor.Invoke(4773), ApplicationContext.ProductName.Invoke()), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand);
                            ErrorRecovery.ApplicationExit.Invoke();
                        }
                    }
                }
                else {
                    if (Dialogs3.GlobalState.IsLocked) {
                        try {
                            System.Data.SQLite.SQLiteConnection connection = new System.Data.SQLite.SQLiteConnection(Utilities.LicenseValidator.GetConnectionString(), true);
                            string sql = Decryptor.Invoke(118903);
                            ResourceActions.OpenSQLite.Invoke(connection);
                            System.Data.SQLite.SQLiteCommand command = new System.Data.SQLite.SQLiteCommand(sql, connection);
                            SQLiteParameterBinder.Add.Invoke(SQLiteParameterBinder.GetParameters.Invoke(command), new System.Data.SQLite.SQLiteParameter((Decryptor.Invoke(118976)), (value.ToString())));
                            CountGetter.ExecuteSQLiteNonQuery.Invoke(command);
                            ResourceActions.Dispose.Invoke(command);
                            ResourceActions.CloseSQLite.Invoke(connection);
                            ResourceActions.DisposeSQLite.Invoke(connection);
                        }
                        catch (Exception ex) {
                            global::Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
                            Exception error = ex;
                            MessageBoxPresenter.MessageBoxService.Invoke(Concatenation.OfTwo.Invoke(Decryptor.Invoke(118985), TextGetter.ErrorMessage.Invoke(error)), Concatenation.OfTwo.Invoke(Decryptor.Invoke(4773), ApplicationContext.ProductName.Invoke()), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand);
                            ErrorRecovery.ApplicationExit.Invoke();
                        }
                    }
                    else {
                        try {
                            System.Data.SqlClient.SqlConnection connection = new System.Data.SqlClient.SqlConnection(Utilities.LicenseValidator.GetConnectionString());
                            string sql = Decryptor.Invoke(118903);
                            ResourceActions.OpenSql.Invoke(connection);
                            System.Data.SqlClient.SqlCommand command = new System.Data.SqlClient.SqlCommand(sql, connection);
                            SqlParameterBinder.Add.Invoke(SqlParameterSource.GetParameters.Invoke(command), new System.Data.SqlClient.SqlParameter((Decryptor.Invoke(118976)), (value.ToString())));
                            CountGetter.ExecuteSqlNonQuery.Invoke(command);
                            ResourceActions.Dispose.Invoke(command);
                            ResourceActions.CloseSql.Invoke(connection);
                            ResourceActions.Dispose.Invoke(connection);
                        }
                        catch (Exception ex) {
                            global::Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
                            Exception error = ex;
                            MessageBoxPresenter.MessageBoxService.Invoke(Concatenation.OfTwo.Invoke(Decryptor.Invoke(118994), TextGetter.ErrorMessage.Invoke(error)), Concatenation.OfTwo.Invoke(Decryptor.Invoke(4773), ApplicationContext.ProductName.Invoke()), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand);
                            ErrorRecovery.ApplicationExit.Invoke();
                        }
                    }
                }
            }
            
            /// <summary>
            /// Text writer. Update key 119003 with escaping. Insert statement 119086, parameter
            /// name 87648 with the raw value.
            /// </summary>
            internal void InsertValue(string value) {
                if (Utilities.LicenseValidator.SettingsExist()) {
                    if (Dialogs3.GlobalState.IsLocked) {
                        try {
                            System.Data.SQLite.SQLiteConnection connection = new System.Data.SQLite.SQLiteConnection(Utilities.LicenseValidator.GetConnectionString(), true);
                            // Escaped because the value is joined into the statement text.
                            string sql = Concatenation.OfThree.Invoke(Decryptor.Invoke(119003), EscapeSqlLiteral(value), Decryptor.Invoke(12594));
                            ResourceActions.OpenSQLite.Invoke(connection);
                            System.Data.SQLite.SQLiteCommand command = new System.Data.SQLite.SQLiteCommand(sql, connection);
                            CountGetter.ExecuteSQLiteNonQuery.Invoke(command);
                            ResourceActions.Dispose.Invoke(command);
                            ResourceActions.CloseSQLite.Invoke(connection);
                            ResourceActions.DisposeSQLite.Invoke(connection);
                        }
                        catch (Exception ex) {
                            global::Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
                            Exception error = ex;
                            MessageBoxPresenter.MessageBoxService.Invoke(Concatenation.OfTwo.Invoke(Decryptor.Invoke(119068), TextGetter.ErrorMessage.Invoke(error)), Concatenation.OfTwo.Invoke(Decryptor.Invoke(4773), ApplicationContext.ProductName.Invoke()), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand);
                            ErrorRecovery.ApplicationExit.Invoke();
                        }
                    }
                    else {
                        try {
                            System.Data.SqlClient.SqlConnection connection = new System.Data.SqlClient.SqlConnection(Utilities.LicenseValidator.GetConnectionString());
                            string sql = Concatenation.OfThree.Invoke(Decryptor.Invoke(119003), EscapeSqlLiteral(value), Decryptor.Invoke(12594));
                            ResourceActions.OpenSql.Invoke(connection);
                            System.Data.SqlClient.SqlCommand command = new System.Data.SqlClient.SqlCommand(sql, connection);
                            CountGetter.ExecuteSqlNonQuery.Invoke(command);
                            ResourceActions.Dispose.Invoke(command);
                            ResourceActions.CloseSql.Invoke(connection);
                            ResourceActions.Dispose.Invoke(connection);
                        }
                        catch (Exception ex) {
                            global::Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
                            Exception error = ex;
                            MessageBoxPresenter.MessageBoxService.Invoke(Concatenation.OfTwo.Invoke(Decryptor.Invoke(119077), TextGetter.ErrorMessage.Invoke(error)), Concatenation.OfTwo.Invoke(Decryptor.Invoke(4773), ApplicationContext.ProductName.Invoke()), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand);
                            ErrorRecovery.ApplicationExit.Invoke();
                        }
                    }
                }
                else {
                    if (Dialogs3.GlobalState.IsLocked) {
                        try {
                            System.Data.SQLite.SQLiteConnection connection = new System.Data.SQLite.SQLiteConnection(Utilities.LicenseValidator.GetConnectionString(), true);
                            string sql = Decryptor.Invoke(119086);
                            ResourceActions.OpenSQLite.Invoke(connection);
                            System.Data.SQLite.SQLiteCommand command = new System.Data.SQLite.SQLiteCommand(sql, connection);
                            // Raw value, with null passed through as null. Parameter name 87648
                            // pairs with statement 119086.
                            SQLiteParameterBinder.Add.Invoke(SQLiteParameterBinder.GetParameters.Invoke(command), new System.Data.SQLite.SQLiteParameter((Decryptor.Invoke(87648)), (object)(value)));
                            CountGetter.ExecuteSQLiteNonQuery.Invoke(command);
                            ResourceActions.Dispose.Invoke(command);
                            ResourceActions.CloseSQLite.Invoke(connection);
                            ResourceActions.DisposeSQLite.Invoke(connection);
                        }
                        catch (Exception ex) {
                            global::Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
                            Exception error = ex;
                            MessageBoxPresenter.MessageBoxService.Invoke(Concatenation.OfTwo.Invoke(Decryptor.Invoke(119171), TextGetter.ErrorMessage.Invoke(error)), Concatenation.OfTwo.Invoke(Decryptor.Invoke(4773), ApplicationContext.ProductName.Invoke()), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand);
                            ErrorRecovery.ApplicationExit.Invoke();
                        }
                    }
                    else {
                        try {
                            System.Data.SqlClient.SqlConnection connection = new System.Data.SqlClient.SqlConnection(Utilities.LicenseValidator.GetConnectionString());
                            string sql = Decryptor.Invoke(119086);
                            ResourceActions.OpenSql.Invoke(connection);
                            System.Data.SqlClient.SqlCommand command = new System.Data.SqlClient.SqlCommand(sql, connection);
                            SqlParameterBinder.Add.Invoke(SqlParameterSource.GetParameters.Invoke(command), new System.Data.SqlClient.SqlParameter((Decryptor.Invoke(87648)), (object)(value)));
                            CountGetter.ExecuteSqlNonQuery.Invoke(command);
                            ResourceActions.Dispose.Invoke(command);
                            ResourceActions.CloseSql.Invoke(connection);
                            ResourceActions.Dispose.Invoke(connection);
                        }
                        catch (Exception ex) {
                            global::Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
                            Exception error = ex;
                            MessageBoxPresenter.MessageBoxService.Invoke(Concatenation.OfTwo.Invoke(Decryptor.Invoke(119180), TextGetter.ErrorMessage.Invoke(error)), Concatenation.OfTwo.Invoke(Decryptor.Invoke(4773), ApplicationContext.ProductName.Invoke()), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand);
                            ErrorRecovery.ApplicationExit.Invoke();
                        }
                    }
                }
            }
            
            /// <summary>
            /// Stores text in encoded form. EncodeValue is applied on both paths, so every stored
            /// value is encoded regardless of which path wrote it. LoadSettingCaption applies
            /// DecodeValue on read. Update key 119189. Insert statement 119272, parameter name
            /// 87691.
            /// </summary>
            internal void ArchiveValue(string value) {
                if (Utilities.LicenseValidator.SettingsExist()) {
                    if (Dialogs3.GlobalState.IsLocked) {
                        try {
                            System.Data.SQLite.SQLiteConnection connection = new System.Data.SQLite.SQLiteConnection(Utilities.LicenseValidator.GetConnectionString(), true);
                            // Encode first, then escape. Escaping must act on the exact text
                            // placed in the statement. Reversing the order would encode the
                            // doubled quotes, and the stored text would no longer decode to the
                            // original value.
                            string sql = Concatenation.OfThree.Invoke(Decryptor.Invoke(119189), EscapeSqlLiteral(Utilities.LicenseValidator.EncodeValue(value)), Decryptor.Invoke(12594));
                            ResourceActions.OpenSQLite.Invoke(connection);
                            System.Data.SQLite.SQLiteCommand command = new System.Data.SQLite.SQLiteCommand(sql, connection);
                            CountGetter.ExecuteSQLiteNonQuery.Invoke(command);
                            ResourceActions.Dispose.Invoke(command);
                            ResourceActions.CloseSQLite.Invoke(connection);
                            ResourceActions.DisposeSQLite.Invoke(connection);
                        }
                        catch (Exception ex) {
                            global::Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
                            Exception error = ex;
                            MessageBoxPresenter.MessageBoxService.Invoke(Concatenation.OfTwo.Invoke(Decryptor.Invoke(119254), TextGetter.ErrorMessage.Invoke(error)), Concatenation.OfTwo.Invoke(Decryptor.Invoke(4773), ApplicationContext.ProductName.Invoke()), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand);
                            ErrorRecovery.ApplicationExit.Invoke();
                        }
                    }
                    else {
                        try {
                            System.Data.SqlClient.SqlConnection connection = new System.Data.SqlClient.SqlConnection(Utilities.LicenseValidator.GetConnectionString());
                            string sql = Concatenation.OfThree.Invoke(Decryptor.Invoke(119189), EscapeSqlLiteral(Utilities.LicenseValidator.EncodeValue(value)), Decryptor.Invoke(12594));
                            ResourceActions.OpenSql.Invoke(connection);
                            System.Data.SqlClient.SqlCommand command = new System.Data.SqlClient.SqlCommand(sql, connection);
                            CountGetter.ExecuteSqlNonQuery.Invoke(command);
                            ResourceActions.Dispose.Invoke(command);
                            ResourceActions.CloseSql.Invoke(connection);
                            ResourceActions.Dispose.Invoke(connection);
                        }
                        catch (Exception ex) {
                            global::Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
                            Exception error = ex;
                            MessageBoxPresenter.MessageBoxService.Invoke(Concatenation.OfTwo.Invoke(Decryptor.Invoke(119263), TextGetter.ErrorMessage.Invoke(error)), Concatenation.OfTwo.Invoke(Decryptor.Invoke(4773), ApplicationContext.ProductName.Invoke()), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand);
                            ErrorRecovery.ApplicationExit.Invoke();
                        }
                    }
                }
                else {
                    if (Dialogs3.GlobalState.IsLocked) {
                        try {
                            System.Data.SQLite.SQLiteConnection connection = new System.Data.SQLite.SQLiteConnection(Utilities.LicenseValidator.GetConnectionString(), true);
                            string sql = Decryptor.Invoke(119272);
                            ResourceActions.OpenSQLite.Invoke(connection);
                            System.Data.SQLite.SQLiteCommand command = new System.Data.SQLite.SQLiteCommand(sql, connection);
                            // Encoded but not escaped: the parameter carries the encoded text as
                            // is.
                            SQLiteParameterBinder.Add.Invoke(SQLiteParameterBinder.GetParameters.Invoke(command), new System.Data.SQLite.SQLiteParameter((Decryptor.Invoke(87691)), (object)(Utilities.LicenseValidator.EncodeValue(value))));
                            CountGetter.ExecuteSQLiteNonQuery.Invoke(command);
                            ResourceActions.Dispose.Invoke(command);
                            ResourceActions.CloseSQLite.Invoke(connection);
                            ResourceActions.DisposeSQLite.Invoke(connection);
                        }
                        catch (Exception ex) {
                            global::Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
                            Exception error = ex;
                            MessageBoxPresenter.MessageBoxService.Invoke(Concatenation.OfTwo.Invoke(Decryptor.Invoke(119357), TextGetter.ErrorMessage.Invoke(error)), Concatenation.OfTwo.Invoke(Decryptor.Invoke(4773), ApplicationContext.ProductName.Invoke()), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand);
                            ErrorRecovery.ApplicationExit.Invoke();
                        }
                    }
                    else {
                        try {
                            System.Data.SqlClient.SqlConnection connection = new System.Data.SqlClient.SqlConnection(Utilities.LicenseValidator.GetConnectionString());
                            string sql = Decryptor.Invoke(119272);
                            ResourceActions.OpenSql.Invoke(connection);
                            System.Data.SqlClient.SqlCommand command = new System.Data.SqlClient.SqlCommand(sql, connection);
                            SqlParameterBinder.Add.Invoke(SqlParameterSource.GetParameters.Invoke(command), new System.Data.SqlClient.SqlParameter((Decryptor.Invoke(87691)), (object)(Utilities.LicenseValidator.EncodeValue(value))));
                            CountGetter.ExecuteSqlNonQuery.Invoke(command);
                            ResourceActions.Dispose.Invoke(command);
                            ResourceActions.CloseSql.Invoke(connection);
                            ResourceActions.Dispose.Invoke(connection);
                        }
                        catch (Exception ex) {
                            global::Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
                            Exception error = ex;
                            MessageBoxPresenter.MessageBoxService.Invoke(Concatenation.OfTwo.Invoke(Decryptor.Invoke(119366), TextGetter.ErrorMessage.Invoke(error)), Concatenation.OfTwo.Invoke(Decryptor.Invoke(4773), ApplicationContext.ProductName.Invoke()), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand);
                            ErrorRecovery.ApplicationExit.Invoke();
                        }
                    }
                }
            }
            
            /// <summary>
            /// Flag writer. Update key 119375. Insert statement 119458, parameter name 119547.
            /// </summary>
            internal void DeleteValue(bool value) {
                if (Utilities.LicenseValidator.SettingsExist()) {
                    if (Dialogs3.GlobalState.IsLocked) {
                        try {
                            System.Data.SQLite.SQLiteConnection connection = new System.Data.SQLite.SQLiteConnection(Utilities.LicenseValidator.GetConnectionString(), true);
                            // No escaping is needed for "True" or "False".
                            string sql = Concatenation.OfThree.Invoke(Decryptor.Invoke(119375), value.ToString(), Decryptor.Invoke(12594));
                            ResourceActions.OpenSQLite.Invoke(connection);
                            System.Data.SQLite.SQLiteCommand command = new System.Data.SQLite.SQLiteCommand(sql, connection);
                            CountGetter.ExecuteSQLiteNonQuery.Invoke(command);
                            ResourceActions.Dispose.Invoke(command);
                            ResourceActions.CloseSQLite.Invoke(connection);
                            ResourceActions.DisposeSQLite.Invoke(connection);
                        }
                        catch (Exception ex) {
                            global::Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
                            Exception error = ex;
                            MessageBoxPresenter.MessageBoxService.Invoke(Concatenation.OfTwo.Invoke(Decryptor.Invoke(119440), TextGetter.ErrorMessage.Invoke(error)), Concatenation.OfTwo.Invoke(Decryptor.Invoke(4773), ApplicationContext.ProductName.Invoke()), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand);
                            ErrorRecovery.ApplicationExit.Invoke();
                        }
                    }
                    else {
                        try {
                            System.Data.SqlClient.SqlConnection connection = new System.Data.SqlClient.SqlConnection(Utilities.LicenseValidator.GetConnectionString());
                            string sql = Concatenation.OfThree.Invoke(Decryptor.Invoke(119375), value.ToString(), Decryptor.Invoke(12594));
                            ResourceActions.OpenSql.Invoke(connection);
                            System.Data.SqlClient.SqlCommand command = new System.Data.SqlClient.SqlCommand(sql, connection);
                            CountGetter.ExecuteSqlNonQuery.Invoke(command);
                            ResourceActions.Dispose.Invoke(command);
                            ResourceActions.CloseSql.Invoke(connection);
                            ResourceActions.Dispose.Invoke(connection);
                        }
                        catch (Exception ex) {
                            global::Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
                            Exception error = ex;
                            MessageBoxPresenter.MessageBoxService.Invoke(Concatenation.OfTwo.Invoke(Decryptor.Invoke(119449), TextGetter.ErrorMessage.Invoke(error)), Concatenation.OfTwo.Invoke(Decryptor.Invoke(4773), ApplicationContext.ProductName.Invoke()), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand);
                            ErrorRecovery.ApplicationExit.Invoke();
                        }
                    }
                }
                else {
                    if (Dialogs3.GlobalState.IsLocked) {
                        try {
                            System.Data.SQLite.SQLiteConnection connection = new System.Data.SQLite.SQLiteConnection(Utilities.LicenseValidator.GetConnectionString(), true);
                            string sql = Decryptor.Invoke(119458);
                            ResourceActions.OpenSQLite.Invoke(connection);
                            System.Data.SQLite.SQLiteCommand command = new System.Data.SQLite.SQLiteCommand(sql, connection);
                            SQLiteParameterBinder.Add.Invoke(SQLiteParameterBinder.GetParameters.Invoke(command), new System.Data.SQLite.SQLiteParameter((Decryptor.Invoke(119547)), (value.ToString())));
                            CountGetter.ExecuteSQLiteNonQuery.Invoke(command);
                            ResourceActions.Dispose.Invoke(command);
                            ResourceActions.CloseSQLite.Invoke(connection);
                            ResourceActions.DisposeSQLite.Invoke(connection);
                        }
                        catch (Exception ex) {
                            global::Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
                            Exception error = ex;
                            MessageBoxPresenter.MessageBoxService.Invoke(Concatenation.OfTwo.Invoke(Decryptor.Invoke(119564), TextGetter.ErrorMessage.Invoke(error)), Concatenation.OfTwo.Invoke(Decryptor.Invoke(4773), ApplicationContext.ProductName.Invoke()), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand);
                            ErrorRecovery.ApplicationExit.Invoke();
                        }
                    }
                    else {
                        try {
                            System.Data.SqlClient.SqlConnection connection = new System.Data.SqlClient.SqlConnection(Utilities.LicenseValidator.GetConnectionString());
                            string sql = Decryptor.Invoke(119458);
                            ResourceActions.OpenSql.Invoke(connection);
                            System.Data.SqlClient.SqlCommand command = new System.Data.SqlClient.SqlCommand(sql, connection);
                            SqlParameterBinder.Add.Invoke(SqlParameterSource.GetParameters.Invoke(command), new System.Data.SqlClient.SqlParameter((Decryptor.Invoke(119547)), (value.ToString())));
                            CountGetter.ExecuteSqlNonQuery.Invoke(command);
                            ResourceActions.Dispose.Invoke(command);
                            ResourceActions.CloseSql.Invoke(connection);
                            ResourceActions.Dispose.Invoke(connection);
                        }
                        catch (Exception ex) {
                            global::Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
                            Exception error = ex;
                            MessageBoxPresenter.MessageBoxService.Invoke(Concatenation.OfTwo.Invoke(Decryptor.Invoke(119573), TextGetter.ErrorMessage.Invoke(error)), Concatenation.OfTwo.Invoke(Decryptor.Invoke(4773), ApplicationContext.ProductName.Invoke()), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand);
                            ErrorRecovery.ApplicationExit.Invoke();
                        }
                    }
                }
            }
            
            /// <summary>
            /// Flag writer. Update key 119582. Insert statement 119661, parameter name 119742.
            /// </summary>
            internal void InsertValue(bool value) {
                if (Utilities.LicenseValidator.SettingsExist()) {
                    if (Dialogs3.GlobalState.IsLocked) {
                        try {
                            System.Data.SQLite.SQLiteConnection connection = new System.Data.SQLite.SQLiteConnection(Utilities.LicenseValidator.GetConnectionString(), true);
                            string sql = Concatenation.OfThree.Invoke(Decryptor.Invoke(119582), value.ToString(), Decryptor.Invoke(12594));
                            ResourceActions.OpenSQLite.Invoke(connection);
                            System.Data.SQLite.SQLiteCommand command = new System.Data.SQLite.SQLiteCommand(sql, connection);
                            CountGetter.ExecuteSQLiteNonQuery.Invoke(command);
                            ResourceActions.Dispose.Invoke(command);
                            ResourceActions.CloseSQLite.Invoke(connection);
                            ResourceActions.DisposeSQLite.Invoke(connection);
                        }
                        catch (Exception ex) {
                            global::Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
                            Exception error = ex;
                            MessageBoxPresenter.MessageBoxService.Invoke(Concatenation.OfTwo.Invoke(Decryptor.Invoke(119643), TextGetter.ErrorMessage.Invoke(error)), Concatenation.OfTwo.Invoke(Decryptor.Invoke(4773), ApplicationContext.ProductName.Invoke()), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand);
                            ErrorRecovery.ApplicationExit.Invoke();
                        }
                    }
                    else {
                        try {
                            System.Data.SqlClient.SqlConnection connection = new System.Data.SqlClient.SqlConnection(Utilities.LicenseValidator.GetConnectionString());
                            string sql = Concatenation.OfThree.Invoke(Decryptor.Invoke(119582), value.ToString(), Decryptor.Invoke(12594));
                            ResourceActions.OpenSql.Invoke(connection);
                            System.Data.SqlClient.SqlCommand command = new System.Data.SqlClient.SqlCommand(sql, connection);
                            CountGetter.ExecuteSqlNonQuery.Invoke(command);
                            ResourceActions.Dispose.Invoke(command);
                            ResourceActions.CloseSql.Invoke(connection);
                            ResourceActions.Dispose.Invoke(connection);
                        }
                        catch (Exception ex) {
                            global::Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
                            Exception error = ex;
                            MessageBoxPresenter.MessageBoxService.Invoke(Concatenation.OfTwo.Invoke(Decryptor.Invoke(119652), TextGetter.ErrorMessage.Invoke(error)), Concatenation.OfTwo.Invoke(Decryptor.Invoke(4773), ApplicationContext.ProductName.Invoke()), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand);
                            ErrorRecovery.ApplicationExit.Invoke();
                        }
                    }
                }
                else {
                    if (Dialogs3.GlobalState.IsLocked) {
                        try {
                            System.Data.SQLite.SQLiteConnection connection = new System.Data.SQLite.SQLiteConnection(Utilities.LicenseValidator.GetConnectionString(), true);
                            string sql = Decryptor.Invoke(119661);
                            ResourceActions.OpenSQLite.Invoke(connection);
                            System.Data.SQLite.SQLiteCommand command = new System.Data.SQLite.SQLiteCommand(sql, connection);
                            SQLiteParameterBinder.Add.Invoke(SQLiteParameterBinder.GetParameters.Invoke(command), new System.Data.SQLite.SQLiteParameter((Decryptor.Invoke(119742)), (value.ToString())));
                            CountGetter.ExecuteSQLiteNonQuery.Invoke(command);
                            ResourceActions.Dispose.Invoke(command);
                            ResourceActions.CloseSQLite.Invoke(connection);
                            ResourceActions.DisposeSQLite.Invoke(connection);
                        }
                        catch (Exception ex) {
                            global::Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
                            Exception error = ex;
                            MessageBoxPresenter.MessageBoxService.Invoke(Concatenation.OfTwo.Invoke(Decryptor.Invoke(119755), TextGetter.ErrorMessage.Invoke(error)), Concatenation.OfTwo.Invoke(Decryptor.Invoke(4773), ApplicationContext.ProductName.Invoke()), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand);
                            ErrorRecovery.ApplicationExit.Invoke();
                        }
                    }
                    else {
                        try {
                            System.Data.SqlClient.SqlConnection connection = new System.Data.SqlClient.SqlConnection(Utilities.LicenseValidator.GetConnectionString());
                            string sql = Decryptor.Invoke(119661);
                            ResourceActions.OpenSql.Invoke(connection);
                            System.Data.SqlClient.SqlCommand command = new System.Data.SqlClient.SqlCommand(sql, connection);
                            SqlParameterBinder.Add.Invoke(SqlParameterSource.GetParameters.Invoke(command), new System.Data.SqlClient.SqlParameter((Decryptor.Invoke(119742)), (value.ToString())));
                            CountGetter.ExecuteSqlNonQuery.Invoke(command);
                            ResourceActions.Dispose.Invoke(command);
                            ResourceActions.CloseSql.Invoke(connection);
                            ResourceActions.Dispose.Invoke(connection);
                        }
                        catch (Exception ex) {
                            global::Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
                            Exception error = ex;
                            MessageBoxPresenter.MessageBoxService.Invoke(Concatenation.OfTwo.Invoke(Decryptor.Invoke(119764), TextGetter.ErrorMessage.Invoke(error)), Concatenation.OfTwo.Invoke(Decryptor.Invoke(4773), ApplicationContext.ProductName.Invoke()), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand);
                            ErrorRecovery.ApplicationExit.Invoke();
                        }
                    }
                }
            }
            
            /// <summary>
            /// Flag writer. Unlike ArchiveValue(string), no EncodeValue is applied, so this flag is
            /// stored as plain "True" or "False". Update key 119773. Insert statement 119860,
            /// parameter name 119953.
            /// </summary>
            internal void ArchiveValue(bool value) {
                if (Utilities.LicenseValidator.SettingsExist()) {
                    if (Dialogs3.GlobalState.IsLocked) {
                        try {
                            System.Data.SQLite.SQLiteConnection connection = new System.Data.SQLite.SQLiteConnection(Utilities.LicenseValidator.GetConnectionString(), true);
                            string sql = Concatenation.OfThree.Invoke(Decryptor.Invoke(119773), value.ToString(), Decryptor.Invoke(12594));
                            ResourceActions.OpenSQLite.Invoke(connection);
                            System.Data.SQLite.SQLiteCommand command = new System.Data.SQLite.SQLiteCommand(sql, connection);
                            CountGetter.ExecuteSQLiteNonQuery.Invoke(command);
                            ResourceActions.Dispose.Invoke(command);
                            ResourceActions.CloseSQLite.Invoke(connection);
                            ResourceActions.DisposeSQLite.Invoke(connection);
                        }
                        catch (Exception ex) {
                            global::Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
                            Exception error = ex;
                            MessageBoxPresenter.MessageBoxService.Invoke(Concatenation.OfTwo.Invoke(Decryptor.Invoke(119842), TextGetter.ErrorMessage.Invoke(error)), Concatenation.OfTwo.Invoke(Decryptor.Invoke(4773), ApplicationContext.ProductName.Invoke()), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand);
                            ErrorRecovery.ApplicationExit.Invoke();
                        }
                    }
                    else {
                        try {
                            System.Data.SqlClient.SqlConnection connection = new System.Data.SqlClient.SqlConnection(Utilities.LicenseValidator.GetConnectionString());
                            string sql = Concatenation.OfThree.Invoke(Decryptor.Invoke(119773), value.ToString(), Decryptor.Invoke(12594));
                            ResourceActions.OpenSql.Invoke(connection);
                            System.Data.SqlClient.SqlCommand command = new System.Data.SqlClient.SqlCommand(sql, connection);
                            CountGetter.ExecuteSqlNonQuery.Invoke(command);
                            ResourceActions.Dispose.Invoke(command);
                            ResourceActions.CloseSql.Invoke(connection);
                            ResourceActions.Dispose.Invoke(connection);
                        }
                        catch (Exception ex) {
                            global::Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
                            Exception error = ex;
                            MessageBoxPresenter.MessageBoxService.Invoke(Concatenation.OfTwo.Invoke(Decryptor.Invoke(119851), TextGetter.ErrorMessage.Invoke(error)), Concatenation.OfTwo.Invoke(Decryptor.Invoke(4773), ApplicationContext.ProductName.Invoke()), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand);
                            ErrorRecovery.ApplicationExit.Invoke();
                        }
                    }
                }
                else {
                    if (Dialogs3.GlobalState.IsLocked) {
                        try {
                            System.Data.SQLite.SQLiteConnection connection = new System.Data.SQLite.SQLiteConnection(Utilities.LicenseValidator.GetConnectionString(), true);
                            string sql = Decryptor.Invoke(119860);
                            ResourceActions.OpenSQLite.Invoke(connection);
                            System.Data.SQLite.SQLiteCommand command = new System.Data.SQLite.SQLiteCommand(sql, connection);
                            // Plain text flag, not encoded, matching the update path above.
                            SQLiteParameterBinder.Add.Invoke(SQLiteParameterBinder.GetParameters.Invoke(command), new System.Data.SQLite.SQLiteParameter((Decryptor.Invoke(119953)), (value.ToString())));
                            CountGetter.ExecuteSQLiteNonQuery.Invoke(command);
                            ResourceActions.Dispose.Invoke(command);
                            ResourceActions.CloseSQLite.Invoke(connection);
                            ResourceActions.DisposeSQLite.Invoke(connection);
                        }
                        catch (Exception ex) {
                            global::Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
                            Exception error = ex;
                            MessageBoxPresenter.MessageBoxService.Invoke(Concatenation.OfTwo.Invoke(Decryptor.Invoke(119970), TextGetter.ErrorMessage.Invoke(error)), Concatenation.OfTwo.Invoke(Decryptor.Invoke(4773), ApplicationContext.ProductName.Invoke()), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand);
                            ErrorRecovery.ApplicationExit.Invoke();
                        }
                    }
                    else {
                        try {
                            System.Data.SqlClient.SqlConnection connection = new System.Data.SqlClient.SqlConnection(Utilities.LicenseValidator.GetConnectionString());
                            string sql = Decryptor.Invoke(119860);
                            ResourceActions.OpenSql.Invoke(connection);
                            System.Data.SqlClient.SqlCommand command = new System.Data.SqlClient.SqlCommand(sql, connection);
                            SqlParameterBinder.Add.Invoke(SqlParameterSource.GetParameters.Invoke(command), new System.Data.SqlClient.SqlParameter((Decryptor.Invoke(119953)), (value.ToString())));
                            CountGetter.ExecuteSqlNonQuery.Invoke(command);
                            ResourceActions.Dispose.Invoke(command);
                            ResourceActions.CloseSql.Invoke(connection);
                            ResourceActions.Dispose.Invoke(connection);
                        }
                        catch (Exception ex) {
                            global::Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
                            Exception error = ex;
                            MessageBoxPresenter.MessageBoxService.Invoke(Concatenation.OfTwo.Invoke(Decryptor.Invoke(119979), TextGetter.ErrorMessage.Invoke(error)), Concatenation.OfTwo.Invoke(Decryptor.Invoke(4773), ApplicationContext.ProductName.Invoke()), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand);
                            ErrorRecovery.ApplicationExit.Invoke();
                        }
                    }
                }
            }
            
            /// <summary>
            /// Flag writer. Update key 119988. Insert statement 120067, parameter name 120148.
            /// </summary>
            internal void ExportValue(bool value) {
                if (Utilities.LicenseValidator.SettingsExist()) {
                    if (Dialogs3.GlobalState.IsLocked) {
                        try {
                            System.Data.SQLite.SQLiteConnection connection = new System.Data.SQLite.SQLiteConnection(Utilities.LicenseValidator.GetConnectionString(), true);
                            string sql = Concatenation.OfThree.Invoke(Decryptor.Invoke(119988), value.ToString(), Decryptor.Invoke(12594));
                            ResourceActions.OpenSQLite.Invoke(connection);
                            System.Data.SQLite.SQLiteCommand command = new System.Data.SQLite.SQLiteCommand(sql, connection);
                            CountGetter.ExecuteSQLiteNonQuery.Invoke(command);
                            ResourceActions.Dispose.Invoke(command);
                            ResourceActions.CloseSQLite.Invoke(connection);
                            ResourceActions.DisposeSQLite.Invoke(connection);
                        }
                        catch (Exception ex) {
                            global::Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
                            Exception error = ex;
                            MessageBoxPresenter.MessageBoxService.Invoke(Concatenation.OfTwo.Invoke(Decryptor.Invoke(120049), TextGetter.ErrorMessage.Invoke(error)), Concatenation.OfTwo.Invoke(Decryptor.Invoke(4773), ApplicationContext.ProductName.Invoke()), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand);
                            ErrorRecovery.ApplicationExit.Invoke();
                        }
                    }
                    else {
                        try {
                            System.Data.SqlClient.SqlConnection connection = new System.Data.SqlClient.SqlConnection(Utilities.LicenseValidator.GetConnectionString());
                            string sql = Concatenation.OfThree.Invoke(Decryptor.Invoke(119988), value.ToString(), Decryptor.Invoke(12594));
                            ResourceActions.OpenSql.Invoke(connection);
                            System.Data.SqlClient.SqlCommand command = new System.Data.SqlClient.SqlCommand(sql, connection);
                            CountGetter.ExecuteSqlNonQuery.Invoke(command);
                            ResourceActions.Dispose.Invoke(command);
                            ResourceActions.CloseSql.Invoke(connection);
                            ResourceActions.Dispose.Invoke(connection);
                        }
                        catch (Exception ex) {
                            global::Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
                            Exception error = ex;
                            MessageBoxPresenter.MessageBoxService.Invoke(Concatenation.OfTwo.Invoke(Decryptor.Invoke(120058), TextGetter.ErrorMessage.Invoke(error)), Concatenation.OfTwo.Invoke(Decryptor.Invoke(4773), ApplicationContext.ProductName.Invoke()), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand);
                            ErrorRecovery.ApplicationExit.Invoke();
                        }
                    }
                }
                else {
                    if (Dialogs3.GlobalState.IsLocked) {
                        try {
                            System.Data.SQLite.SQLiteConnection connection = new System.Data.SQLite.SQLiteConnection(Utilities.LicenseValidator.GetConnectionString(), true);
                            string sql = Decryptor.Invoke(120067);
                            ResourceActions.OpenSQLite.Invoke(connection);
                            System.Data.SQLite.SQLiteCommand command = new System.Data.SQLite.SQLiteCommand(sql, connection);
                            // Parameter name 120148 must match the placeholder in statement
                            // 120067.
                            SQLiteParameterBinder.Add.Invoke(SQLiteParameterBinder.GetParameters.Invoke(command), new System.Data.SQLite.SQLiteParameter((Decryptor.Invoke(120148)), (value.ToString())));
                            CountGetter.ExecuteSQLiteNonQuery.Invoke(command);
                            ResourceActions.Dispose.Invoke(command);
                            ResourceActions.CloseSQLite.Invoke(connection);
                            ResourceActions.DisposeSQLite.Invoke(connection);
                        }
                        catch (Exception ex) {
                            global::Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
                            Exception error = ex;
                            MessageBoxPresenter.MessageBoxService.Invoke(Concatenation.OfTwo.Invoke(Decryptor.Invoke(120161), TextGetter.ErrorMessage.Invoke(error)), Concatenation.OfTwo.Invoke(Decryptor.Invoke(4773), ApplicationContext.ProductName.Invoke()), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand);
                            ErrorRecovery.ApplicationExit.Invoke();
                        }
                    }
                    else {
                        try {
                            System.Data.SqlClient.SqlConnection connection = new System.Data.SqlClient.SqlConnection(Utilities.LicenseValidator.GetConnectionString());
                            string sql = Decryptor.Invoke(120067);
                            ResourceActions.OpenSql.Invoke(connection);
                            System.Data.SqlClient.SqlCommand command = new System.Data.SqlClient.SqlCommand(sql, connection);
                            SqlParameterBinder.Add.Invoke(SqlParameterSource.GetParameters.Invoke(command), new System.Data.SqlClient.SqlParameter((Decryptor.Invoke(120148)), (value.ToString())));
                            CountGetter.ExecuteSqlNonQuery.Invoke(command);
                            ResourceActions.Dispose.Invoke(command);
                            ResourceActions.CloseSql.Invoke(connection);
                            ResourceActions.Dispose.Invoke(connection);
                        }
                        catch (Exception ex) {
                            global::Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
                            Exception error = ex;
                            MessageBoxPresenter.MessageBoxService.Invoke(Concatenation.OfTwo.Invoke(Decryptor.Invoke(120170), TextGetter.ErrorMessage.Invoke(error)), Concatenation.OfTwo.Invoke(Decryptor.Invoke(4773), ApplicationContext.ProductName.Invoke()), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand);
                            ErrorRecovery.ApplicationExit.Invoke();
                        }
                    }
                }
            }
            
            /// <summary>
            /// Flag writer. Update key 120179. Insert statement 120258, parameter name 120339.
            /// </summary>
            internal void RemoveValue(bool value) {
                if (Utilities.LicenseValidator.SettingsExist()) {
                    if (Dialogs3.GlobalState.IsLocked) {
                        try {
                            System.Data.SQLite.SQLiteConnection connection = new System.Data.SQLite.SQLiteConnection(Utilities.LicenseValidator.GetConnectionString(), true);
                            string sql = Concatenation.OfThree.Invoke(Decryptor.Invoke(120179), value.ToString(), Decryptor.Invoke(12594));
                            ResourceActions.OpenSQLite.Invoke(connection);
                            System.Data.SQLite.SQLiteCommand command = new System.Data.SQLite.SQLiteCommand(sql, connection);
                            CountGetter.ExecuteSQLiteNonQuery.Invoke(command);
                            ResourceActions.Dispose.Invoke(command);
                            ResourceActions.CloseSQLite.Invoke(connection);
                            ResourceActions.DisposeSQLite.Invoke(connection);
                        }
                        catch (Exception ex) {
                            global::Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
                            Exception error = ex;
                            MessageBoxPresenter.MessageBoxService.Invoke(Concatenation.OfTwo.Invoke(Decryptor.Invoke(120240), TextGetter.ErrorMessage.Invoke(error)), Concatenation.OfTwo.Invoke(Decryptor.Invoke(4773), ApplicationContext.ProductName.Invoke()), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand);
                            ErrorRecovery.ApplicationExit.Invoke();
                        }
                    }
                    else {
                        try {
                            System.Data.SqlClient.SqlConnection connection = new System.Data.SqlClient.SqlConnection(Utilities.LicenseValidator.GetConnectionString());
                            string sql = Concatenation.OfThree.Invoke(Decryptor.Invoke(120179), value.ToString(), Decryptor.Invoke(12594));
                            ResourceActions.OpenSql.Invoke(connection);
                            System.Data.SqlClient.SqlCommand command = new System.Data.SqlClient.SqlCommand(sql, connection);
                            CountGetter.ExecuteSqlNonQuery.Invoke(command);
                            ResourceActions.Dispose.Invoke(command);
                            ResourceActions.CloseSql.Invoke(connection);
                            ResourceActions.Dispose.Invoke(connection);
                        }
                        catch (Exception ex) {
                            global::Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
                            Exception error = ex;
                            MessageBoxPresenter.MessageBoxService.Invoke(Concatenation.OfTwo.Invoke(Decryptor.Invoke(120249), TextGetter.ErrorMessage.Invoke(error)), Concatenation.OfTwo.Invoke(Decryptor.Invoke(4773), ApplicationContext.ProductName.Invoke()), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand);
                            ErrorRecovery.ApplicationExit.Invoke();
                        }
                    }
                }
                else {
                    if (Dialogs3.GlobalState.IsLocked) {
                        try {
                            System.Data.SQLite.SQLiteConnection connection = new System.Data.SQLite.SQLiteConnection(Utilities.LicenseValidator.GetConnectionString(), true);
                            string sql = Decryptor.Invoke(120258);
                            ResourceActions.OpenSQLite.Invoke(connection);
                            System.Data.SQLite.SQLiteCommand command = new System.Data.SQLite.SQLiteCommand(sql, connection);
                            // Parameter name 120339 pairs with statement 120258. Change them
                            // together.
                            SQLiteParameterBinder.Add.Invoke(SQLiteParameterBinder.GetParameters.Invoke(command), new System.Data.SQLite.SQLiteParameter((Decryptor.Invoke(120339)), (value.ToString())));
                            CountGetter.ExecuteSQLiteNonQuery.Invoke(command);
                            ResourceActions.Dispose.Invoke(command);
                            ResourceActions.CloseSQLite.Invoke(connection);
                            ResourceActions.DisposeSQLite.Invoke(connection);
                        }
                        catch (Exception ex) {
                            global::Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
                            Exception error = ex;
                            MessageBoxPresenter.MessageBoxService.Invoke(Concatenation.OfTwo.Invoke(Decryptor.Invoke(120352), TextGetter.ErrorMessage.Invoke(error)), Concatenation.OfTwo.Invoke(Decryptor.Invoke(4773), ApplicationContext.ProductName.Invoke()), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand);
                            ErrorRecovery.ApplicationExit.Invoke();
                        }
                    }
                    else {
                        try {
                            System.Data.SqlClient.SqlConnection connection = new System.Data.SqlClient.SqlConnection(Utilities.LicenseValidator.GetConnectionString());
                            string sql = Decryptor.Invoke(120258);
                            ResourceActions.OpenSql.Invoke(connection);
                            System.Data.SqlClient.SqlCommand command = new System.Data.SqlClient.SqlCommand(sql, connection);
                            SqlParameterBinder.Add.Invoke(SqlParameterSource.GetParameters.Invoke(command), new System.Data.SqlClient.SqlParameter((Decryptor.Invoke(120339)), (value.ToString())));
                            CountGetter.ExecuteSqlNonQuery.Invoke(command);
                            ResourceActions.Dispose.Invoke(command);
                            ResourceActions.CloseSql.Invoke(connection);
                            ResourceActions.Dispose.Invoke(connection);
                        }
                        catch (Exception ex) {
                            global::Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
                            Exception error = ex;
                            MessageBoxPresenter.MessageBoxService.Invoke(Concatenation.OfTwo.Invoke(Decryptor.Invoke(120361), TextGetter.ErrorMessage.Invoke(error)), Concatenation.OfTwo.Invoke(Decryptor.Invoke(4773), ApplicationContext.ProductName.Invoke()), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand);
                            ErrorRecovery.ApplicationExit.Invoke();
                        }
                    }
                }
            }
            
            /// <summary>
            /// Registration for DataWriterExtended's Decryptor, done before its first static
            /// access.
            /// </summary>
            static DataWriterExtended() {
                App.Dialogs.WindowsMail.TypeRegistry.Initialize(typeof(DataWriterExtended));
            }
        }
    }
}
