using System;
using System.Data.Common;
using System.Data.SQLite;
using System.Data.SqlClient;
using System.IO;
using System.Management;
using System.Security.Principal;
using System.Text;
using System.Text.RegularExpressions;
using System.Windows.Forms;
using AccountSettings;
using Dialogs2;
using Dialogs3;
using Microsoft.Win32;
using Microsoft.Win32.TaskScheduler;
using norroRo.Class;

namespace Utilities
{
	/// <summary>
	/// The program's helper module: the archive database, the settings it reads at start, the
	/// mail clients installed and the scheduled tasks.
	/// </summary>
	internal static partial class LicenseValidator
	{
		[NonSerialized]
		internal static StringResolver Resolver;

		static LicenseValidator()
		{
			global::App.Dialogs.WindowsMail.TypeRegistry.Initialize(typeof(LicenseValidator));
		}

		/// <summary>
		/// Reads what the jobs need before anything writes it: the INI path, the database folder
		/// and file, and whether the archive is SQLite (the default) or SQL Server. A SQLite
		/// archive gets its schema when it is missing.
		/// </summary>
		internal static void InitializeGlobalState(string iniPath)
		{
			GlobalState.Separator = iniPath;
			IniFile ini = new IniFile(iniPath);
			string defaultFolder = Path.Combine(CommonDocumentsFolder(), Application.ProductName);
			GlobalState.Suffix = ini.GetValue(Resolver(2906), Resolver(13199), defaultFolder);
			GlobalState.Checksum = GlobalState.Suffix + Resolver(13398);
			GlobalState.IsLocked = ini.GetValue(Resolver(4928), Resolver(4941), Resolver(4954)) == Resolver(4954);
			GlobalState.Signature = norroRo.API.WindowsMail.WindowsMailAccount.StoreFolder;
			GlobalState.Code = norroRo.API.WindowsLiveMail.WindowsLiveMailAccount.StoreFolder;
			if (GlobalState.IsLocked)
			{
				Directory.CreateDirectory(Path.GetDirectoryName(Path.GetFullPath(GlobalState.Checksum)));
				using (Stream stream = typeof(LicenseValidator).Assembly.GetManifestResourceStream("Data.Schema.sql"))
				using (StreamReader reader = new StreamReader(stream))
				{
					Execute(reader.ReadToEnd());
				}
			}
		}

		/// <summary>
		/// The documents folder shared by all users; Mono has none, and there the shared data
		/// folder takes its place.
		/// </summary>
		internal static string CommonDocumentsFolder()
		{
			string folder = Environment.GetFolderPath(Environment.SpecialFolder.CommonDocuments);
			return folder.Length > 0 ? folder : Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData);
		}

		/// <summary>
		/// The SQLite file while GlobalState.IsLocked is set, else the SQL Server that the INI's
		/// database section names, with Windows or SQL Server sign-in.
		/// </summary>
		internal static string GetConnectionString()
		{
			if (GlobalState.IsLocked)
			{
				return new SQLiteConnectionStringBuilder { DataSource = GlobalState.Checksum }.ConnectionString;
			}
			IniFile ini = new IniFile(GlobalState.Separator);
			SqlConnectionStringBuilder builder = new SqlConnectionStringBuilder();
			builder.DataSource = ini.GetValue(Resolver(4963), Resolver(13362), string.Empty);
			builder.InitialCatalog = ini.GetValue(Resolver(4963), Resolver(13389), string.Empty);
			if (ini.GetValue(Resolver(4963), Resolver(13371), "1") == "2")
			{
				builder.UserID = ini.GetValue(Resolver(4963), Resolver(13380), string.Empty);
				builder.Password = DecryptPassword(ini.GetValue(Resolver(4963), Resolver(4243), string.Empty));
			}
			else
			{
				builder.IntegratedSecurity = true;
			}
			return builder.ConnectionString;
		}

		private static DbConnection OpenConnection()
		{
			DbConnection connection = GlobalState.IsLocked ? (DbConnection)new SQLiteConnection(GetConnectionString(), true) : new SqlConnection(GetConnectionString());
			connection.Open();
			return connection;
		}

		private static DbCommand Command(DbConnection connection, string sql, object[] values)
		{
			DbCommand command = connection.CreateCommand();
			command.CommandText = sql;
			for (int i = 0; i < values.Length; i++)
			{
				DbParameter parameter = command.CreateParameter();
				parameter.ParameterName = "@p" + i;
				parameter.Value = values[i] ?? DBNull.Value;
				command.Parameters.Add(parameter);
			}
			return command;
		}

		private static void Execute(string sql, params object[] values)
		{
			using (DbConnection connection = OpenConnection())
			using (DbCommand command = Command(connection, sql, values))
			{
				command.ExecuteNonQuery();
			}
		}

		private static object Scalar(string sql, params object[] values)
		{
			using (DbConnection connection = OpenConnection())
			using (DbCommand command = Command(connection, sql, values))
			{
				object value = command.ExecuteScalar();
				return value == DBNull.Value ? null : value;
			}
		}

		internal static bool SettingsExist()
		{
			return Convert.ToInt32(Scalar("SELECT COUNT(*) FROM Settings")) > 0;
		}

		internal static bool RecordExists()
		{
			return Convert.ToInt32(Scalar("SELECT COUNT(*) FROM Options")) > 0;
		}

		/// <summary>
		/// Stored text is kept as Base64 of its UTF-8 bytes.
		/// </summary>
		internal static string EncodeValue(string value)
		{
			return Convert.ToBase64String(Encoding.UTF8.GetBytes(value));
		}

		internal static string DecodeValue(string value)
		{
			return Encoding.UTF8.GetString(Convert.FromBase64String(value));
		}

		/// <summary>
		/// The INI keeps the SQL Server password encoded; an empty entry stays empty.
		/// </summary>
		internal static string DecryptPassword(string value)
		{
			return string.IsNullOrEmpty(value) ? string.Empty : DecodeValue(value);
		}

		internal static StringDecryptors.StringTable02 GetImapSettings() { return new StringDecryptors.StringTable02(); }
		internal static StringDecryptors.StringTable03 GetPop3Settings() { return new StringDecryptors.StringTable03(); }
		internal static StringDecryptors.StringTable04 GetExchangeSettings() { return new StringDecryptors.StringTable04(); }
		internal static StringDecryptors.StringTable05 GetOutlookSettings() { return new StringDecryptors.StringTable05(); }
		internal static StringDecryptors.StringTable06 GetMozillaSettings() { return new StringDecryptors.StringTable06(); }
		internal static StringDecryptors.StringTable07 GetWindowsLiveMailSettings() { return new StringDecryptors.StringTable07(); }
		internal static StringDecryptors.StringTable08 GetWindowsMailSettings() { return new StringDecryptors.StringTable08(); }
		internal static StringDecryptors.StringTable09 GetOutlookExpressSettings() { return new StringDecryptors.StringTable09(); }
		internal static StringDecryptors.StringTable10 GetMboxSettings() { return new StringDecryptors.StringTable10(); }
		internal static StringDecryptors.StringTable11 GetDbxSettings() { return new StringDecryptors.StringTable11(); }
		internal static StringDecryptors.StringTable12 GetEmlSettings() { return new StringDecryptors.StringTable12(); }
		internal static StringDecryptors.StringTable13 GetMsgSettings() { return new StringDecryptors.StringTable13(); }
		internal static StringDecryptors.StringTable14 GetPstSettings() { return new StringDecryptors.StringTable14(); }

		internal static string GetEmailClientTypeOfProfile(string profile)
		{
			return (string)Scalar("SELECT ClientType FROM Accounts WHERE Profile = @p0", profile);
		}

		internal static void DeleteAccountEntry(string profile)
		{
			Execute("DELETE FROM Accounts WHERE Profile = @p0", profile);
		}

		internal static void DeleteScheduleEntry(string profile)
		{
			Execute("DELETE FROM Schedules WHERE Profile = @p0", profile);
		}

		internal static void DeleteTaskEntry(string profile)
		{
			Execute("DELETE FROM Tasks WHERE Profile = @p0", profile);
		}

		internal static void DeleteImportLogEntry(string profile)
		{
			Execute("DELETE FROM ImportLog WHERE Profile = @p0", profile);
		}

		internal static string GetTagName(string tag)
		{
			return (string)Scalar("SELECT Name FROM Tags WHERE Id = @p0", tag);
		}

		/// <summary>
		/// The tag's colour as "red,green,blue".
		/// </summary>
		internal static string GetTagColor(string tag)
		{
			return (string)Scalar("SELECT Color FROM Tags WHERE Id = @p0", tag);
		}

		/// <summary>
		/// Gives the message the tag; an empty tag takes its tag away.
		/// </summary>
		internal static void SetMessageTag(string message, string tag)
		{
			Execute("DELETE FROM EmailTags WHERE MessageId = @p0", message);
			if (!string.IsNullOrEmpty(tag))
			{
				Execute("INSERT INTO EmailTags (MessageId, TagId) VALUES (@p0, @p1)", message, tag);
			}
		}

		/// <summary>
		/// Stores the tag with its name and its colour as "red,green,blue".
		/// </summary>
		internal static void SaveTag(string tag, string name, string color)
		{
			Execute("DELETE FROM Tags WHERE Id = @p0", tag);
			Execute("INSERT INTO Tags (Id, Name, Color) VALUES (@p0, @p1, @p2)", tag, name, color);
		}

		/// <summary>
		/// Adds the file extension to the named list of the security settings, once.
		/// </summary>
		internal static void AddFileExtension(string list, string extension)
		{
			Execute("DELETE FROM FileExtensions WHERE List = @p0 AND Extension = @p1", list, extension);
			Execute("INSERT INTO FileExtensions (List, Extension) VALUES (@p0, @p1)", list, extension);
		}

		internal static void DeleteSingleTag(string tag)
		{
			Execute("DELETE FROM Tags WHERE Id = @p0", tag);
		}

		internal static void DeleteSingleTagFromEmailTag(string tag)
		{
			Execute("DELETE FROM EmailTags WHERE TagId = @p0", tag);
		}

		internal static void RemoveUser(string name)
		{
			Execute("DELETE FROM Users WHERE Name = @p0", name);
			Execute("DELETE FROM UserStates WHERE Name = @p0", name);
		}

		/// <summary>
		/// Whether the history records this kind of action.
		/// </summary>
		internal static bool IsActionLogged(MailShelf.UserAction action)
		{
			return Convert.ToInt32(Scalar("SELECT COUNT(*) FROM LoggedActions WHERE Action = @p0", (int)action)) > 0;
		}

		internal static bool IsUserActionLoggingEnabled(MailShelf.UserAction action)
		{
			return IsActionLogged(action);
		}

		internal static bool AddHistoryIfNeeded(MailShelf.UserAction action)
		{
			return IsActionLogged(action);
		}

		/// <summary>
		/// Keeps the database mode of the channel in the INI's database section, and the channel as
		/// the database in use; a shared folder holds a SQLite archive.
		/// </summary>
		internal static void SetDatabaseMode(ConnectionChannel channel, string mode)
		{
			IniFile ini = new IniFile(GlobalState.Separator);
			ini.SetValue(Resolver(4928), channel.ToString(), mode);
			ini.SetValue(Resolver(4928), Resolver(4941), channel == ConnectionChannel.SharedFolder ? Resolver(4954) : channel.ToString());
			GlobalState.IsLocked = channel == ConnectionChannel.SharedFolder;
		}

		/// <summary>
		/// Whether this system shares folders through WMI's Win32_Share.
		/// </summary>
		internal static bool CanShareFolders()
		{
			try
			{
				using (ManagementClass shares = new ManagementClass("Win32_Share"))
				{
					return shares.GetMethodParameters("Create") != null && new WindowsPrincipal(WindowsIdentity.GetCurrent()).IsInRole(WindowsBuiltInRole.Administrator);
				}
			}
			catch (Exception)
			{
				return false;
			}
		}

		/// <summary>
		/// Shares the folder as a disk share; true when WMI reports success (0).
		/// </summary>
		internal static bool ShareFolder(string shareName, string folder, string description)
		{
			using (ManagementClass shares = new ManagementClass("Win32_Share"))
			{
				ManagementBaseObject parameters = shares.GetMethodParameters("Create");
				parameters["Path"] = folder;
				parameters["Name"] = shareName;
				parameters["Type"] = 0;
				parameters["Description"] = description;
				ManagementBaseObject result = shares.InvokeMethod("Create", parameters, null);
				return Convert.ToUInt32(result.Properties["ReturnValue"].Value) == 0;
			}
		}

		private static bool MailClientRegistered(string client)
		{
			using (RegistryKey key = Registry.LocalMachine.OpenSubKey(@"SOFTWARE\Clients\Mail\" + client))
			{
				return key != null;
			}
		}

		/// <summary>
		/// The mail clients registered on this machine: Outlook, Outlook Express, Windows Mail,
		/// Windows Live Mail and the three Mozilla-based clients.
		/// </summary>
		internal static GlobalState.FlagSet GetInstalledClients()
		{
			GlobalState.FlagSet clients = new GlobalState.FlagSet();
			clients.IsReadable = MailClientRegistered("Microsoft Outlook");
			clients.IsWritable = MailClientRegistered("Outlook Express");
			clients.IsExecutable = MailClientRegistered("Windows Mail");
			clients.IsHidden = MailClientRegistered("Windows Live Mail");
			clients.IsArchived = MailClientRegistered(Resolver(54123));
			clients.IsCompressed = MailClientRegistered(Resolver(54211));
			clients.IsEncrypted = MailClientRegistered(Resolver(54236));
			return clients;
		}

		internal static GlobalState.FlagSet EmailClientPresent()
		{
			return GetInstalledClients();
		}

		internal static GlobalState.FlagSet GetFlags()
		{
			return GetInstalledClients();
		}

		internal static GlobalState.FlagSet low()
		{
			return GetInstalledClients();
		}

		/// <summary>
		/// The Windows Task Scheduler is there only on Windows; elsewhere no TaskService is made.
		/// </summary>
		internal static bool TaskSchedulerAvailable => Environment.OSVersion.Platform == PlatformID.Win32NT;

		internal static bool TaskExists(string taskPath)
		{
			if (!TaskSchedulerAvailable)
			{
				return false;
			}
			using (TaskService service = new TaskService())
			{
				return service.GetTask(taskPath) != null;
			}
		}

		/// <summary>
		/// The task of that name in the Windows Task Scheduler. Off Windows no TaskService is made
		/// and the refusal says that the Task Scheduler needs Windows.
		/// </summary>
		internal static Task FindTask(string name)
		{
			if (!TaskSchedulerAvailable)
			{
				throw new PlatformNotSupportedException("The Task Scheduler needs Windows.");
			}
			return new TaskService().FindTask(name);
		}

		internal static bool IsScheduledTaskExisting(string taskPath)
		{
			return TaskExists(taskPath);
		}

		/// <summary>
		/// The text with each run of white space made one space, and none at either end.
		/// </summary>
		internal static string TrimWhiteSpace(string text)
		{
			return Regex.Replace(text ?? string.Empty, @"\s+", " ").Trim();
		}
	}
}
