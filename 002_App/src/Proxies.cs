// The program's proxy holders: each field is bound to the plain framework call that its name and
// its call sites show.
using System;
using System.Collections;
using System.Data;
using System.Data.Common;
using System.Data.SQLite;
using System.Data.SqlClient;
using System.Globalization;
using System.Reflection;
using System.Resources;
using System.Text.RegularExpressions;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using norroRo.Class;

internal static class Concatenation
{
	internal static readonly Func<object, object, object> OfObjects = Operators.ConcatenateObject;
	internal static readonly Func<string, string, string> OfTwo = string.Concat;
	internal static readonly Func<string, string, string, string> OfThree = string.Concat;
}

internal static class TableFiller
{
	internal static readonly Func<DbDataAdapter, DataTable, int> Fill = (adapter, table) => adapter.Fill(table);
}

internal static class TableRowsGetter
{
	internal static readonly Func<DataTable, DataRowCollection> Rows = table => table.Rows;
}

internal static class RowFieldGetter
{
	internal static readonly Func<DataRow, string, object> Field = (row, column) => row[column];
}

internal static class LateBinder
{
	internal static readonly Func<object, Type, string, object[], string[], Type[], bool[], object> LateGet = NewLateBinding.LateGet;
}

internal static class TreeAccessor
{
	internal static readonly Func<object, TreeNodeCollection> Nodes = treeView => ((TreeView)treeView).Nodes;
	internal static readonly Func<object, string, bool, TreeNode[]> Find = (nodes, key, searchAllChildren) => ((TreeNodeCollection)nodes).Find(key, searchAllChildren);
	internal static readonly Action<object, TreeNode> SetSelectedNode = (treeView, node) => ((TreeView)treeView).SelectedNode = node;
	internal static readonly Func<object, TreeNode> SelectedNode = treeView => ((TreeView)treeView).SelectedNode;
}

internal static class CellStyleGetter
{
	internal static readonly Func<object, DataGridViewCellStyle> Style = cell => ((DataGridViewCell)cell).Style;
}

internal static class ValueConverter
{
	internal static readonly Func<string, double> ToDouble = Conversions.ToDouble;
	internal static readonly Func<object, bool> ToBoolean = Conversions.ToBoolean;
	internal static readonly Func<string, int> ToInteger = Conversions.ToInteger;
}

internal static class TextSplitter
{
	internal static readonly Func<string, string[], StringSplitOptions, string[]> Split = (text, separators, options) => text.Split(separators, options);
}

internal static class ResourceLookup
{
	internal static readonly Func<ResourceManager, string, CultureInfo, string> GetString = (resources, name, culture) => resources.GetString(name, culture) ?? name;
	internal static readonly Func<ResourceManager, string, CultureInfo, object> GetObject = (resources, name, culture) => resources.GetObject(name, culture);
}

internal static class SQLiteParameterBinder
{
	internal static readonly Func<SQLiteCommand, SQLiteParameterCollection> GetParameters = command => command.Parameters;
	internal static readonly Func<SQLiteParameterCollection, SQLiteParameter, int> Add = (parameters, parameter) => parameters.Add(parameter);
}

internal static class TextTester
{
	internal static readonly Func<string, string, bool> Contains = (text, part) => text.Contains(part);
	internal static readonly Func<object, string, bool> EndsWith = (text, suffix) => Conversions.ToString(text).EndsWith(suffix, StringComparison.Ordinal);
}

internal static class TextReplacer
{
	internal static readonly Func<string, string, string, string> Replace = (text, oldValue, newValue) => text.Replace(oldValue, newValue);
	internal static readonly Func<Regex, string, string, string> RegexReplace = (regex, input, replacement) => regex.Replace(input, replacement);
}

internal static class AssemblyGetter
{
	internal static readonly Func<Assembly> ExecutingAssembly = () => Assembly.GetExecutingAssembly();
}

internal static class TextGetter
{
	internal static readonly Func<Assembly, string> AssemblyFullName = assembly => assembly.FullName;
	internal static readonly Func<Assembly, string> AssemblyName = assembly => assembly.GetName().Name;
	internal static readonly Func<object, string> ToText = Conversions.ToString;
	internal static readonly Func<Exception, string> ErrorMessage = error => error.Message;
	internal static readonly Func<TextBox, string> TextBoxText = textBox => textBox.Text;
	internal static readonly Func<string, string> Trim = text => text.Trim();
	internal static readonly Func<object, string> NodeToolTip = node => ((TreeNode)node).ToolTipText;
	internal static readonly Func<object, string> NodeName = node => ((TreeNode)node).Name;
	internal static readonly Func<object, string> NodeText = node => ((TreeNode)node).Text;
	internal static readonly Func<Microsoft.VisualBasic.Devices.ComputerInfo, string> OSFullName = info => info.OSFullName;
	internal static readonly Func<Microsoft.VisualBasic.ApplicationServices.User, string> UserName = user => user.Name;
	internal static readonly Func<ulong, string> BytesText = bytes => bytes.ToString();
}

internal static class ObjectValueGetter
{
	internal static readonly Func<object, object> GetObjectValue = System.Runtime.CompilerServices.RuntimeHelpers.GetObjectValue;
}

internal static class CountGetter
{
	internal static readonly Func<object, int> TextLength = text => ((string)text).Length;
	internal static readonly Func<object, int> RowIndex = row => ((DataGridViewRow)row).Index;
	internal static readonly Func<object, int> SelectedRowCount = rows => ((DataGridViewSelectedRowCollection)rows).Count;
	internal static readonly Func<ListView.SelectedListViewItemCollection, int> SelectedItemCount = items => items.Count;
	internal static readonly Func<SQLiteCommand, int> ExecuteSQLiteNonQuery = command => command.ExecuteNonQuery();
	internal static readonly Func<SqlCommand, int> ExecuteSqlNonQuery = command => command.ExecuteNonQuery();
}

internal static class ResourceActions
{
	internal static readonly Action<object> DisposeIfAny = disposable =>
	{
		if (disposable != null)
		{
			((IDisposable)disposable).Dispose();
		}
	};
	internal static readonly Action<IDisposable> Dispose = disposable => disposable.Dispose();
	internal static readonly Action<SQLiteConnection> OpenSQLite = connection => connection.Open();
	internal static readonly Action<SQLiteConnection> CloseSQLite = connection => connection.Close();
	internal static readonly Action<SQLiteConnection> DisposeSQLite = connection => connection.Dispose();
	internal static readonly Action<DataTable> DisposeTable = table => table.Dispose();
	internal static readonly Action<SqlConnection> OpenSql = connection => connection.Open();
	internal static readonly Action<SqlConnection> CloseSql = connection => connection.Close();
}

internal static class EnabledSetter
{
	internal static readonly Action<Control, bool> SetEnabled = (control, enabled) => control.Enabled = enabled;
}

internal static class ApplicationContext
{
	internal static readonly Func<string> ProductName = () => Application.ProductName;
	internal static readonly Func<string> NewLine = () => Environment.NewLine;
}

internal static class BooleanValueReader
{
	internal static readonly Func<CheckBox, bool> CheckBoxChecked = checkBox => checkBox.Checked;
	internal static readonly Func<object, bool> Checked = checkBox => ((CheckBox)checkBox).Checked;
	internal static readonly Func<RadioButton, bool> RadioButtonChecked = radioButton => radioButton.Checked;
	internal static readonly Func<object, bool> MoveNext = enumerator => ((IEnumerator)enumerator).MoveNext();
	internal static readonly Action<object> ExpandAll = treeView => ((TreeView)treeView).ExpandAll();
}

internal static class CellAccessor
{
	internal static readonly Func<object, int, DataGridViewCell> Item = (cells, index) => ((DataGridViewCellCollection)cells)[index];
}

internal static class CellGetter
{
	internal static readonly Func<object, DataGridViewCellCollection> Cells = row => ((DataGridViewRow)row).Cells;
}

internal static class CellValueSetter
{
	internal static readonly Action<object, object> SetValue = (cell, value) => ((DataGridViewCell)cell).Value = value;
}

internal static class TextPropertySetter
{
	internal static readonly Action<FolderBrowserDialog, string> SetDescription = (dialog, text) => dialog.Description = text;
	internal static readonly Action<TextBox, string> SetText = (textBox, text) => textBox.Text = text;
	internal static readonly Action<FileDialog, string> SetFileName = (dialog, fileName) => dialog.FileName = fileName;
}

internal static class ColorBuilder
{
	internal static readonly Func<int, int, int, System.Drawing.Color> FromRgb = System.Drawing.Color.FromArgb;
}

internal static class ColorDefaults
{
	internal static readonly Func<System.Drawing.Color> Default = () => System.Drawing.Color.Empty;
}

internal static class ComponentLauncher
{
	internal static readonly Func<CommonDialog, DialogResult> ShowCommonDialog = dialog => dialog.ShowDialog();
	internal static readonly Func<Form, DialogResult> ShowFormDialog = form => form.ShowDialog();
	internal static readonly Func<object, DialogResult> ShowDialog = form => ((Form)form).ShowDialog();
}

internal static class CultureCompare
{
	internal static readonly Func<string, string, bool, int> CompareString = Operators.CompareString;
}

internal static class DataRowAccessor
{
	internal static readonly Func<DataRowCollection, int, DataRow> GetItem = (rows, index) => rows[index];
}

internal static class EnumeratorCurrentReader
{
	internal static readonly Func<object, object> Current = enumerator => ((IEnumerator)enumerator).Current;
	internal static readonly Func<object, object> CellValue = cell => ((DataGridViewCell)cell).Value;
	internal static readonly Func<object, object> NodeTag = node => ((TreeNode)node).Tag;
	internal static readonly Func<ListViewItem, string> ItemText = item => item.Text;
}

internal static class EnumeratorFactory
{
	internal static readonly Func<object, IEnumerator> GetEnumerator = items => ((IEnumerable)items).GetEnumerator();
	internal static readonly Func<IEnumerable, IEnumerator> Create = items => items.GetEnumerator();
}

internal static class ErrorRecovery
{
	internal static readonly Action ApplicationExit = Application.Exit;
}

internal static class ObjectComparison
{
	internal static readonly Func<object, object, bool, bool> Equal = Operators.ConditionalCompareObjectEqual;
	internal static readonly Func<object, object, bool, object> NotEqual = Operators.CompareObjectNotEqual;
}

internal static class GridColumnAccessor
{
	internal static readonly Func<object, DataGridViewRowCollection> Rows = grid => ((DataGridView)grid).Rows;
}

internal static class GridSelector
{
	internal static readonly Func<object, DataGridViewSelectedRowCollection> SelectedRows = grid => ((DataGridView)grid).SelectedRows;
}

internal static class ListViewItemGetter
{
	internal static readonly Func<ListView.SelectedListViewItemCollection, int, ListViewItem> ItemAt = (items, index) => items[index];
}

internal static class ListViewSelector
{
	internal static readonly Func<ListView, ListView.SelectedListViewItemCollection> SelectedItems = listView => listView.SelectedItems;
}

internal static class MessageBoxPresenter
{
	internal static readonly Func<string, string, MessageBoxButtons, MessageBoxIcon, DialogResult> MessageBoxService = MessageBox.Show;
}

internal static class PathValidator
{
	internal static readonly Func<string, bool> IsEmpty = string.IsNullOrEmpty;
	internal static readonly Func<string, bool> FileExists = System.IO.File.Exists;
}

internal static class RowIndexer
{
	internal static readonly Func<object, int, DataGridViewRow> Item = (rows, index) => ((DataGridViewRowCollection)rows)[index];
}

internal static class SearchOptionWriter
{
	internal static readonly Action<object, string, string, string> Write = (ini, section, key, value) => ((IniFile)ini).IniWriteString(section, key, value);
}

internal static class SqlParameterBinder
{
	internal static readonly Func<SqlParameterCollection, SqlParameter, SqlParameter> Add = (parameters, parameter) => parameters.Add(parameter);
}

internal static class SqlParameterSource
{
	internal static readonly Func<SqlCommand, SqlParameterCollection> GetParameters = command => command.Parameters;
}

internal static class StringSlicer
{
	internal static readonly Func<object, int, string> Left = (text, length) => Strings.Left((string)text, length);
}

internal static class StringSplitter
{
	internal static readonly Func<object, char[], string[]> Split = (text, separators) => ((string)text).Split(separators);
}

internal static class StyleColorSetter
{
	internal static readonly Action<object, System.Drawing.Color> SetBackColor = (style, color) => ((DataGridViewCellStyle)style).BackColor = color;
}

internal static class TabSelector
{
	internal static readonly Action<object, TabPage> Select = (tabControl, page) => ((TabControl)tabControl).SelectedTab = page;
}

internal static class EventHandlerRegistry
{
	internal static readonly Action<ToolStripItem, EventHandler> RemoveClickHandler = (item, handler) => item.Click -= handler;
	internal static readonly Action<ToolStripItem, EventHandler> AddClickHandler = (item, handler) => item.Click += handler;
	internal static readonly Action<CheckBox, EventHandler> RemoveCheckedChangedHandler = (box, handler) => box.CheckedChanged -= handler;
	internal static readonly Action<CheckBox, EventHandler> AddCheckedChangedHandler = (box, handler) => box.CheckedChanged += handler;
}

internal static class MemoryInfo
{
	internal static readonly Func<Microsoft.VisualBasic.Devices.ComputerInfo, ulong> TotalPhysicalMemory = info => info.TotalPhysicalMemory;
}

internal static class PlatformInfo
{
	internal static readonly Func<bool> Is64BitOperatingSystem = () => Environment.Is64BitOperatingSystem;
}

internal static class FileDialogResultSetter
{
	internal static readonly Action<FileDialog, int> SetFilterIndex = (dialog, index) => dialog.FilterIndex = index;
}
