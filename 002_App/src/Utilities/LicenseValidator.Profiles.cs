using System;
using System.Collections.Generic;
using System.Globalization;
using System.IO;
using System.Linq;
using System.Windows.Forms;

namespace Utilities
{
	/// <summary>
	/// Profiles, one row of the Accounts table each: the kind in ClientType, and in Settings the
	/// profile dialog's named input controls, one "name=value" line each with the value encoded.
	/// </summary>
	internal static partial class LicenseValidator
	{
		internal static void SaveProfile(string profile, string clientType, Dictionary<string, string> values)
		{
			string settings = string.Join("\n", values.Select(pair => pair.Key + "=" + EncodeValue(pair.Value)));
			Execute("DELETE FROM Accounts WHERE Profile = @p0", profile);
			Execute("INSERT INTO Accounts (Profile, ClientType, Settings) VALUES (@p0, @p1, @p2)", profile, clientType, settings);
		}

		/// <summary>
		/// The stored values of the profile; none when it is not stored.
		/// </summary>
		internal static Dictionary<string, string> LoadProfile(string profile)
		{
			Dictionary<string, string> values = new Dictionary<string, string>();
			string settings = (string)Scalar("SELECT Settings FROM Accounts WHERE Profile = @p0", profile) ?? string.Empty;
			foreach (string line in settings.Split(new[] { '\n' }, StringSplitOptions.RemoveEmptyEntries))
			{
				int equals = line.IndexOf('=');
				values[line.Substring(0, equals)] = DecodeValue(line.Substring(equals + 1));
			}
			return values;
		}

		/// <summary>
		/// The profile's settings as stored, when it is a profile of that kind; else null.
		/// </summary>
		internal static string ExportProfile(string profile, string clientType)
		{
			return (string)Scalar("SELECT Settings FROM Accounts WHERE Profile = @p0 AND ClientType = @p1", profile, clientType);
		}

		/// <summary>
		/// Adds the value of each named input control below the parent: its text, check state,
		/// number, date or rows.
		/// </summary>
		internal static Dictionary<string, string> ReadControls(Control parent, Dictionary<string, string> values)
		{
			foreach (Control control in parent.Controls)
			{
				ListView list = control as ListView;
				string value = control is TextBox || control is ComboBox ? control.Text
					: control is CheckBox ? ((CheckBox)control).Checked.ToString()
					: control is RadioButton ? ((RadioButton)control).Checked.ToString()
					: control is NumericUpDown ? ((NumericUpDown)control).Value.ToString(CultureInfo.InvariantCulture)
					: control is DateTimePicker ? ((DateTimePicker)control).Value.ToString("o")
					: list != null ? string.Join("\n", list.Items.Cast<ListViewItem>().Select(item => string.Join("\t", item.SubItems.Cast<ListViewItem.ListViewSubItem>().Select(sub => sub.Text))))
					: null;
				if (value != null && control.Name.Length > 0)
				{
					values[control.Name] = value;
				}
				ReadControls(control, values);
			}
			return values;
		}

		internal static void WriteControls(Control parent, Dictionary<string, string> values)
		{
			foreach (Control control in parent.Controls)
			{
				string value;
				if (values.TryGetValue(control.Name, out value))
				{
					if (control is TextBox || control is ComboBox) control.Text = value;
					else if (control is CheckBox) ((CheckBox)control).Checked = bool.Parse(value);
					else if (control is RadioButton) ((RadioButton)control).Checked = bool.Parse(value);
					else if (control is NumericUpDown) ((NumericUpDown)control).Value = decimal.Parse(value, CultureInfo.InvariantCulture);
					else if (control is DateTimePicker) ((DateTimePicker)control).Value = DateTime.Parse(value, CultureInfo.InvariantCulture, DateTimeStyles.RoundtripKind);
					else if (control is ListView)
					{
						((ListView)control).Items.Clear();
						foreach (string row in value.Split(new[] { '\n' }, StringSplitOptions.RemoveEmptyEntries))
						{
							((ListView)control).Items.Add(new ListViewItem(row.Split('\t')));
						}
					}
				}
				WriteControls(control, values);
			}
		}

		/// <summary>
		/// Fills the profile dialog from the stored profile when it edits one; a new profile keeps
		/// the dialog's defaults.
		/// </summary>
		internal static void LoadProfileForm(Form form, string profile)
		{
			if (!string.IsNullOrEmpty(profile))
			{
				WriteControls(form, LoadProfile(profile));
			}
		}

		internal static void SaveProfileForm(Form form, string profile, string clientType)
		{
			SaveProfile(profile, clientType, ReadControls(form, new Dictionary<string, string>()));
		}

		/// <summary>
		/// Whether each required control holds a value, a tree a chosen node (null stands for one not
		/// required now); the first empty one is named in a message and gets the focus.
		/// </summary>
		internal static bool RequiredFieldsFilled(params Control[] required)
		{
			Control empty = required.FirstOrDefault(control => control is TreeView ? ((TreeView)control).SelectedNode == null : control != null && control.Text.Trim().Length == 0);
			if (empty == null)
			{
				return true;
			}
			MessageBox.Show("Please fill in: " + empty.AccessibleName, Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Exclamation);
			empty.Focus();
			return false;
		}

		/// <summary>
		/// Adds the folder and, below it, each folder it holds to the tree, each node tagged with its
		/// path, and lists the paths. Folders that are missing or cannot be read have no nodes below.
		/// </summary>
		internal static TreeNode AddFolderTree(TreeNodeCollection nodes, string folder, List<string> folders)
		{
			string name = Path.GetFileName(folder.TrimEnd(Path.DirectorySeparatorChar));
			TreeNode node = nodes.Add(name.Length > 0 ? name : folder);
			node.Tag = folder;
			folders.Add(folder);
			try
			{
				foreach (string child in Directory.GetDirectories(folder).OrderBy(name => name))
				{
					AddFolderTree(node.Nodes, child, folders);
				}
			}
			catch (Exception error) when (error is UnauthorizedAccessException || error is IOException)
			{
			}
			return node;
		}
	}
}
