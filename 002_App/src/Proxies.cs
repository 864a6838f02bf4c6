// The program's proxy holders: each field is bound to the plain framework call that its name and
// its call sites show.
using System;
using System.Data;
using System.Data.Common;
using System.Data.SQLite;
using System.Data.SqlClient;
using System.Globalization;
using System.Reflection;
using System.Resources;
using System.Windows.Forms;
using Microsoft.VisualBasic.CompilerServices;

internal static class Holder022
{
	internal static readonly Func<DbDataAdapter, DataTable, int> Instance2 = (adapter, table) => adapter.Fill(table);
}

internal static class Holder023
{
	internal static readonly Func<DataTable, DataRowCollection> Instance2 = table => table.Rows;
}

internal static class Holder024
{
	internal static readonly Func<DataRow, string, object> Instance2 = (row, column) => row[column];
}

internal static class Holder103
{
	internal static readonly Func<ResourceManager, string, CultureInfo, string> Instance2 = (resources, name, culture) => resources.GetString(name, culture);
}

internal static class Holder104
{
	internal static readonly Func<ResourceManager, string, CultureInfo, object> Instance2 = (resources, name, culture) => resources.GetObject(name, culture);
}

internal static class Holder142
{
	internal static readonly Func<SQLiteCommand, SQLiteParameterCollection> Instance2 = command => command.Parameters;
}

internal static class Holder143
{
	internal static readonly Func<SQLiteParameterCollection, SQLiteParameter, int> Instance2 = (parameters, parameter) => parameters.Add(parameter);
}

internal static class Holder186
{
	internal static readonly Func<string, string, bool> Instance4 = string.Equals;
}

internal static class Holder188
{
	internal static readonly Func<string, int> Instance1 = Conversions.ToInteger;
}

internal static class Holder190
{
	internal static readonly Func<Assembly> Instance1 = () => Assembly.GetExecutingAssembly();
}

internal static class Holder191
{
	internal static readonly Func<Assembly, string> Instance2 = assembly => assembly.FullName;
	internal static readonly Func<Assembly, string> Instance4 = assembly => assembly.GetName().Name;
	internal static readonly Func<object, string> Instance6 = Conversions.ToString;
	internal static readonly Func<Exception, string> Instance8 = error => error.Message;
}

internal static class Holder192
{
	internal static readonly Func<object, object> Instance1 = System.Runtime.CompilerServices.RuntimeHelpers.GetObjectValue;
}

internal static class Holder194
{
	internal static readonly Func<SQLiteCommand, int> Instance88 = command => command.ExecuteNonQuery();
	internal static readonly Func<SqlCommand, int> Instance90 = command => command.ExecuteNonQuery();
}

internal static class Holder196
{
	internal static readonly Action<IDisposable> Instance14 = disposable => disposable.Dispose();
	internal static readonly Action<SQLiteConnection> Instance56 = connection => connection.Open();
	internal static readonly Action<SQLiteConnection> Instance58 = connection => connection.Close();
	internal static readonly Action<SQLiteConnection> Instance60 = connection => connection.Dispose();
	internal static readonly Action<DataTable> Instance66 = table => table.Dispose();
	internal static readonly Action<SqlConnection> Instance68 = connection => connection.Open();
	internal static readonly Action<SqlConnection> Instance70 = connection => connection.Close();
}

internal static class ApplicationContext
{
	internal static readonly Func<string> UserInfo = () => Application.ProductName;
}

internal static class CertificateFileReader
{
	internal static readonly Func<string, string, string, string> PathBuilder = string.Concat;
}

internal static class DataRowAccessor
{
	internal static readonly Func<DataRowCollection, int, DataRow> GetItem = (rows, index) => rows[index];
}

internal static class ErrorRecovery
{
	internal static readonly Action ApplicationExit = Application.Exit;
}

internal static class MessageBoxPresenter
{
	internal static readonly Func<string, string, MessageBoxButtons, MessageBoxIcon, DialogResult> MessageBoxService = MessageBox.Show;
}

internal static class PathValidator
{
	internal static readonly Func<string, bool> IsEmpty = string.IsNullOrEmpty;
}

internal static class ResourceFormatter
{
	internal static readonly Func<string, string, string> LocalizedText = string.Concat;
}

internal static class SqlParameterBinder
{
	internal static readonly Func<SqlParameterCollection, SqlParameter, SqlParameter> Add = (parameters, parameter) => parameters.Add(parameter);
}

internal static class SqlParameterSource
{
	internal static readonly Func<SqlCommand, SqlParameterCollection> GetParameters = command => command.Parameters;
}
