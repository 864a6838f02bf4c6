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

internal static class Holder009
{
	internal static readonly Func<object, object, object> Instance1 = Operators.ConcatenateObject;
}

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

internal static class Holder027
{
	internal static readonly Func<object, Type, string, object[], string[], Type[], bool[], object> Instance1 = NewLateBinding.LateGet;
}

internal static class Holder028
{
	internal static readonly Func<object, TreeNodeCollection> Instance2 = treeView => ((TreeView)treeView).Nodes;
}

internal static class Holder029
{
	internal static readonly Func<object, string, bool, TreeNode[]> Instance2 = (nodes, key, searchAllChildren) => ((TreeNodeCollection)nodes).Find(key, searchAllChildren);
}

internal static class Holder030
{
	internal static readonly Action<object, TreeNode> Instance2 = (treeView, node) => ((TreeView)treeView).SelectedNode = node;
}

internal static class Holder031
{
	internal static readonly Func<object, DataGridViewCellStyle> Instance2 = cell => ((DataGridViewCell)cell).Style;
}

internal static class Holder052
{
	internal static readonly Func<string, double> Instance1 = Conversions.ToDouble;
}

internal static class Holder056
{
	internal static readonly Func<object, bool> Instance1 = Conversions.ToBoolean;
}

internal static class Holder075
{
	internal static readonly Func<object, TreeNode> Instance2 = treeView => ((TreeView)treeView).SelectedNode;
}

internal static class Holder078
{
	internal static readonly Func<string, string[], StringSplitOptions, string[]> Instance2 = (text, separators, options) => text.Split(separators, options);
}

internal static class Holder103
{
	internal static readonly Func<ResourceManager, string, CultureInfo, string> Instance2 = (resources, name, culture) => resources.GetString(name, culture) ?? name;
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
	internal static readonly Func<string, string, bool> Instance6 = (text, part) => text.Contains(part);
	internal static readonly Func<object, string, bool> Instance4 = (text, suffix) => Conversions.ToString(text).EndsWith(suffix, StringComparison.Ordinal);
}

internal static class Holder187
{
	internal static readonly Func<string, string, string, string> Instance2 = (text, oldValue, newValue) => text.Replace(oldValue, newValue);
	internal static readonly Func<Regex, string, string, string> Instance4 = (regex, input, replacement) => regex.Replace(input, replacement);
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
	internal static readonly Func<TextBox, string> Instance12 = textBox => textBox.Text;
	internal static readonly Func<string, string> Instance32 = text => text.Trim();
	internal static readonly Func<object, string> Instance94 = node => ((TreeNode)node).ToolTipText;
	internal static readonly Func<object, string> Instance96 = node => ((TreeNode)node).Name;
	internal static readonly Func<object, string> Instance98 = node => ((TreeNode)node).Text;
	internal static readonly Func<Microsoft.VisualBasic.Devices.ComputerInfo, string> Instance78 = info => info.OSFullName;
	internal static readonly Func<Microsoft.VisualBasic.ApplicationServices.User, string> Instance80 = user => user.Name;
	internal static readonly Func<ulong, string> Instance110 = bytes => bytes.ToString();
}

internal static class Holder192
{
	internal static readonly Func<object, object> Instance1 = System.Runtime.CompilerServices.RuntimeHelpers.GetObjectValue;
	internal static readonly Func<object, object> Instance2 = System.Runtime.CompilerServices.RuntimeHelpers.GetObjectValue;
}

internal static class Holder194
{
	internal static readonly Func<object, int> Instance18 = text => ((string)text).Length;
	internal static readonly Func<object, int> Instance24 = row => ((DataGridViewRow)row).Index;
	internal static readonly Func<object, int> Instance26 = rows => ((DataGridViewSelectedRowCollection)rows).Count;
	internal static readonly Func<ListView.SelectedListViewItemCollection, int> Instance34 = items => items.Count;
	internal static readonly Func<SQLiteCommand, int> Instance88 = command => command.ExecuteNonQuery();
	internal static readonly Func<SqlCommand, int> Instance90 = command => command.ExecuteNonQuery();
}

internal static class Holder196
{
	internal static readonly Action<object> Instance2 = disposable =>
	{
		if (disposable != null)
		{
			((IDisposable)disposable).Dispose();
		}
	};
	internal static readonly Action<IDisposable> Instance14 = disposable => disposable.Dispose();
	internal static readonly Action<SQLiteConnection> Instance56 = connection => connection.Open();
	internal static readonly Action<SQLiteConnection> Instance58 = connection => connection.Close();
	internal static readonly Action<SQLiteConnection> Instance60 = connection => connection.Dispose();
	internal static readonly Action<DataTable> Instance66 = table => table.Dispose();
	internal static readonly Action<SqlConnection> Instance68 = connection => connection.Open();
	internal static readonly Action<SqlConnection> Instance70 = connection => connection.Close();
}

internal static class Holder197
{
	internal static readonly Action<Control, bool> Instance46 = (control, enabled) => control.Enabled = enabled;
}

internal static class AccountLookup
{
	internal static readonly Func<object, object, bool, object> CompareNotEqual = Operators.CompareObjectNotEqual;
}

internal static class ApplicationContext
{
	internal static readonly Func<string> UserInfo = () => Application.ProductName;
	internal static readonly Func<string> iyu = () => Application.ProductName;
	internal static readonly Func<string> NewLine = () => Environment.NewLine;
}

internal static class BooleanValueReader
{
	internal static readonly Func<CheckBox, bool> CheckBoxChecked = checkBox => checkBox.Checked;
	internal static readonly Func<object, bool> Checked = checkBox => ((CheckBox)checkBox).Checked;
	internal static readonly Func<RadioButton, bool> RadioButtonChecked = radioButton => radioButton.Checked;
	internal static readonly Func<object, bool> MoveNext = enumerator => ((IEnumerator)enumerator).MoveNext();
	internal static readonly Func<object, bool> EnumeratorMoveNext = enumerator => ((IEnumerator)enumerator).MoveNext();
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

internal static class CertificateFileReader
{
	internal static readonly Func<string, string, string, string> PathBuilder = string.Concat;
}

internal static class CertificateWriter
{
	internal static readonly Action<FolderBrowserDialog, string> DescriptionSetter = (dialog, text) => dialog.Description = text;
	internal static readonly Action<TextBox, string> TextSetter = (textBox, text) => textBox.Text = text;
	internal static readonly Action<FileDialog, string> SetFileName = (dialog, fileName) => dialog.FileName = fileName;
	internal static readonly Action<FileDialog, string> ijf = (dialog, fileName) => dialog.FileName = fileName;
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
	internal static readonly Func<CommonDialog, DialogResult> DialogLauncher = dialog => dialog.ShowDialog();
	internal static readonly Func<CommonDialog, DialogResult> ShowFileDialog = dialog => dialog.ShowDialog();
	internal static readonly Func<CommonDialog, DialogResult> jam = dialog => dialog.ShowDialog();
	internal static readonly Func<Form, DialogResult> FormLauncher = form => form.ShowDialog();
	internal static readonly Func<Form, DialogResult> Instance = form => form.ShowDialog();
	internal static readonly Func<Form, DialogResult> ShowFormDialog = form => form.ShowDialog();
	internal static readonly Func<object, DialogResult> ShowDialog = form => ((Form)form).ShowDialog();
}

internal static class CultureCompare
{
	internal static readonly Func<string, string, bool, int> FileAttributeReader = Operators.CompareString;
}

internal static class DataRowAccessor
{
	internal static readonly Func<DataRowCollection, int, DataRow> GetItem = (rows, index) => rows[index];
}

internal static class EnumeratorCurrentReader
{
	internal static readonly Func<object, object> Current = enumerator => ((IEnumerator)enumerator).Current;
	internal static readonly Func<object, object> CellValue = cell => ((DataGridViewCell)cell).Value;
	internal static readonly Func<object, object> NodeText = node => ((TreeNode)node).Tag;
	internal static readonly Func<ListViewItem, string> ItemText = item => item.Text;
	internal static readonly Func<ListViewItem, string> TextOf = item => item.Text;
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

internal static class ExtensionChecker
{
	internal static readonly Func<object, object, bool, bool> Equal = Operators.ConditionalCompareObjectEqual;
	internal static readonly Func<object, object, bool, bool> iyl = Operators.ConditionalCompareObjectEqual;
	internal static readonly Func<object, object, bool, bool> AreEqual = Operators.ConditionalCompareObjectEqual;
}

internal static class GridColumnAccessor
{
	internal static readonly Func<object, DataGridViewRowCollection> Rows = grid => ((DataGridView)grid).Rows;
}

internal static class GridSelector
{
	internal static readonly Func<object, DataGridViewSelectedRowCollection> SelectedRows = grid => ((DataGridView)grid).SelectedRows;
}

internal static class ItemTextGetter
{
	internal static readonly Func<object, string> ToText = Conversions.ToString;
	internal static readonly Func<object, string> AsString = Conversions.ToString;
}

internal static class ListViewItemGetter
{
	internal static readonly Func<ListView.SelectedListViewItemCollection, int, ListViewItem> ItemAt = (items, index) => items[index];
}

internal static class ListViewSelector
{
	internal static readonly Func<ListView, ListView.SelectedListViewItemCollection> SelectedItems = listView => listView.SelectedItems;
	internal static readonly Func<ListView, ListView.SelectedListViewItemCollection> SelectedItemsOf = listView => listView.SelectedItems;
}

internal static class MessageBoxPresenter
{
	internal static readonly Func<string, string, MessageBoxButtons, MessageBoxIcon, DialogResult> MessageBoxService = MessageBox.Show;
}

internal static class PathValidator
{
	internal static readonly Func<string, bool> IsEmpty = string.IsNullOrEmpty;
	internal static readonly Func<string, bool> Validator = System.IO.File.Exists;
}

internal static class ResourceFormatter
{
	internal static readonly Func<string, string, string> LocalizedText = string.Concat;
}

internal static class RowIndexer
{
	internal static readonly Func<object, int, DataGridViewRow> Item = (rows, index) => ((DataGridViewRowCollection)rows)[index];
}

internal static class SearchOptionWriter
{
	internal static readonly Action<object, string, string, string> Instance = (ini, section, key, value) => ((IniFile)ini).IniWriteString(section, key, value);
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
	internal static readonly Func<string, int, string> jlz = Strings.Left;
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
	internal static readonly Action<ToolStripItem, EventHandler> HandlerRemover = (item, handler) => item.Click -= handler;
	internal static readonly Action<ToolStripItem, EventHandler> AddClickHandler = (item, handler) => item.Click += handler;
	internal static readonly Action<CheckBox, EventHandler> CheckedChangedRemover = (box, handler) => box.CheckedChanged -= handler;
	internal static readonly Action<CheckBox, EventHandler> AddCheckedChangedHandler = (box, handler) => box.CheckedChanged += handler;
}

internal static class Holder092
{
	internal static readonly Func<Microsoft.VisualBasic.Devices.ComputerInfo, ulong> Instance2 = info => info.TotalPhysicalMemory;
}

internal static class Holder182
{
	internal static readonly Func<bool> Instance2 = () => Environment.Is64BitOperatingSystem;
}

internal static class FileDialogResultSetter
{
	internal static readonly Action<FileDialog, int> SetFilterIndex = (dialog, index) => dialog.FilterIndex = index;
}
