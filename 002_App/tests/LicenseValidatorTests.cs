using System;
using System.Data.SQLite;
using System.Data.SqlClient;
using System.IO;
using Dialogs3;
using norroRo.Class;
using Utilities;
using Xunit;

public class LicenseValidatorTests : IDisposable
{
	private readonly string folder = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName());

	public LicenseValidatorTests()
	{
		Directory.CreateDirectory(folder);
	}

	public void Dispose()
	{
		Directory.Delete(folder, true);
	}

	private string Ini(params string[] lines)
	{
		string path = Path.Combine(folder, "settings.ini");
		File.WriteAllLines(path, lines);
		return path;
	}

	[Fact]
	public void ConnectionStringFollowsTheDatabaseMode()
	{
		string archive = Path.Combine(folder, "archive");
		LicenseValidator.InitializeGlobalState(Ini("[#2906]", "#13199=" + archive));
		Assert.True(GlobalState.IsLocked);
		Assert.Equal(archive + "#13398", new SQLiteConnectionStringBuilder(LicenseValidator.GetConnectionString()).DataSource);

		new IniFile(GlobalState.Separator).SetValue("#4963", "#13362", "127.0.0.1");
		new IniFile(GlobalState.Separator).SetValue("#4963", "#13389", "Archive");
		new IniFile(GlobalState.Separator).SetValue("#4963", "#13371", "2");
		new IniFile(GlobalState.Separator).SetValue("#4963", "#13380", "archiver");
		new IniFile(GlobalState.Separator).SetValue("#4963", "#4243", LicenseValidator.EncodeValue("s3cret"));
		new IniFile(GlobalState.Separator).SetValue("#4928", "#4941", "#4999");
		LicenseValidator.InitializeGlobalState(GlobalState.Separator);
		Assert.False(GlobalState.IsLocked);
		SqlConnectionStringBuilder server = new SqlConnectionStringBuilder(LicenseValidator.GetConnectionString());
		Assert.Equal("127.0.0.1", server.DataSource);
		Assert.Equal("Archive", server.InitialCatalog);
		Assert.Equal("archiver", server.UserID);
		Assert.Equal("s3cret", server.Password);
		Assert.False(server.IntegratedSecurity);

		new IniFile(GlobalState.Separator).SetValue("#4963", "#13371", "1");
		Assert.True(new SqlConnectionStringBuilder(LicenseValidator.GetConnectionString()).IntegratedSecurity);
	}

	[Fact]
	public void EncodedValuesRoundTrip()
	{
		string text = "Mot de passe: é'\"; DROP";
		Assert.NotEqual(text, LicenseValidator.EncodeValue(text));
		Assert.Equal(text, LicenseValidator.DecodeValue(LicenseValidator.EncodeValue(text)));
		Assert.Equal(string.Empty, LicenseValidator.DecryptPassword(null));
	}

	[Fact]
	public void ArchiveHelpersWriteAndReadThroughTheSchema()
	{
		LicenseValidator.InitializeGlobalState(Ini("[#2906]", "#13199=" + Path.Combine(folder, "db")));
		using (SQLiteConnection connection = new SQLiteConnection(LicenseValidator.GetConnectionString()))
		{
			connection.Open();
			new SQLiteCommand("INSERT INTO Accounts (Profile, ClientType) VALUES ('Work', 'IMAP')", connection).ExecuteNonQuery();
		}
		Assert.Equal("IMAP", LicenseValidator.GetEmailClientTypeOfProfile("Work"));
		LicenseValidator.DeleteAccountEntry("Work");
		Assert.Null(LicenseValidator.GetEmailClientTypeOfProfile("Work"));

		Assert.False(LicenseValidator.SettingsExist());
		Assert.False(LicenseValidator.IsActionLogged(MailShelf.UserAction.TagMessage));
	}
}
