using System;
using System.Collections.Generic;
using System.Data.Common;
using System.Globalization;
using System.IO;
using System.Linq;
using System.Net;
using System.Runtime.CompilerServices;
using System.Threading.Tasks;
using System.Windows.Forms;

namespace Utilities
{
	/// <summary>
	/// What the dialogs share. Profiles are one row of the Accounts table each: the kind in
	/// ClientType, and in Settings the profile dialog's named input controls, one "name=value"
	/// line each with the value encoded; users are kept the same way.
	/// </summary>
	internal static partial class LicenseValidator
	{
		/// <summary>
		/// Raised once a profile is stored, so that the main window lists it.
		/// </summary>
		internal static event Action ProfilesChanged;

		/// <summary>
		/// Stores the profile; one renamed in its dialog (stored as another name) is kept under its
		/// new name only.
		/// </summary>
		internal static void SaveProfile(string profile, string clientType, Dictionary<string, string> values, string storedAs = null)
		{
			if (storedAs != null && storedAs != profile)
			{
				DeleteAccountEntry(storedAs);
			}
			StoreProfile(profile, clientType, Settings(values));
		}

		private static void StoreProfile(string profile, string clientType, string settings)
		{
			Execute("DELETE FROM Accounts WHERE Profile = @p0", profile);
			Execute("INSERT INTO Accounts (Profile, ClientType, Settings) VALUES (@p0, @p1, @p2)", profile, clientType, settings);
			ProfilesChanged?.Invoke();
		}

		/// <summary>
		/// Writes the profile to the file: its name, its kind, then its settings as stored.
		/// </summary>
		internal static void WriteProfileFile(string profile, string path)
		{
			object[] row = Rows("SELECT Profile, ClientType, Settings FROM Accounts WHERE Profile = @p0", profile)[0];
			File.WriteAllText(path, row[0] + "\n" + row[1] + "\n" + row[2]);
		}

		/// <summary>
		/// Stores the profile that the file holds, as WriteProfileFile wrote it.
		/// </summary>
		internal static void ReadProfileFile(string path)
		{
			string[] lines = File.ReadAllText(path).Split(new[] { '\n' }, 3);
			StoreProfile(lines[0].Trim(), lines[1].Trim(), lines.Length > 2 ? lines[2] : string.Empty);
		}

		/// <summary>
		/// The stored values of the profile; none when it is not stored.
		/// </summary>
		internal static Dictionary<string, string> LoadProfile(string profile)
		{
			return Settings((string)Scalar("SELECT Settings FROM Accounts WHERE Profile = @p0", profile));
		}

		private static string Settings(Dictionary<string, string> values)
		{
			return string.Join("\n", values.Select(pair => pair.Key + "=" + EncodeValue(pair.Value)));
		}

		private static Dictionary<string, string> Settings(string settings)
		{
			Dictionary<string, string> values = new Dictionary<string, string>();
			foreach (string line in (settings ?? string.Empty).Split(new[] { '\n' }, StringSplitOptions.RemoveEmptyEntries))
			{
				int equals = line.IndexOf('=');
				values[line.Substring(0, equals)] = DecodeValue(line.Substring(equals + 1));
			}
			return values;
		}

		/// <summary>
		/// The name to export the profile under, when it is a profile of that kind; else null.
		/// </summary>
		internal static string ExportProfile(string profile, string clientType)
		{
			return (string)Scalar("SELECT Profile FROM Accounts WHERE Profile = @p0 AND ClientType = @p1", profile, clientType);
		}

		internal static IEnumerable<string> GetProfileNames()
		{
			using (DbConnection connection = OpenConnection())
			using (DbCommand command = Command(connection, "SELECT Profile FROM Accounts ORDER BY Profile", new object[0]))
			using (DbDataReader reader = command.ExecuteReader())
			{
				List<string> names = new List<string>();
				while (reader.Read())
				{
					names.Add(reader.GetString(0));
				}
				return names;
			}
		}

		/// <summary>
		/// A user of the archive, kept as a profile is: the account dialog's named controls.
		/// </summary>
		internal static void SaveUser(string name, Dictionary<string, string> values)
		{
			Execute("DELETE FROM Users WHERE Name = @p0", name);
			Execute("INSERT INTO Users (Name, Settings) VALUES (@p0, @p1)", name, Settings(values));
		}

		internal static Dictionary<string, string> LoadUser(string name)
		{
			return Settings((string)Scalar("SELECT Settings FROM Users WHERE Name = @p0", name));
		}

		/// <summary>
		/// Adds the value of each named input control below the parent.
		/// </summary>
		internal static Dictionary<string, string> ReadControls(Control parent, Dictionary<string, string> values)
		{
			foreach (Control control in parent.Controls)
			{
				string value = ValueOf(control);
				if (value != null && control.Name.Length > 0)
				{
					values[control.Name] = value;
				}
				ReadControls(control, values);
			}
			return values;
		}

		/// <summary>
		/// The value of an input control: its text, check state, number, date, rows, or the rows
		/// checked in a list with check boxes; null for any other control.
		/// </summary>
		internal static string ValueOf(Control control)
		{
			ListView list = control as ListView;
			return control is TextBox || control is ComboBox ? control.Text
				: control is CheckBox ? ((CheckBox)control).Checked.ToString()
				: control is RadioButton ? ((RadioButton)control).Checked.ToString()
				: control is NumericUpDown ? ((NumericUpDown)control).Value.ToString(CultureInfo.InvariantCulture)
				: control is DateTimePicker ? ((DateTimePicker)control).Value.ToString("o")
				: list != null && list.CheckBoxes ? string.Join("\n", list.CheckedItems.Cast<ListViewItem>().Select(item => item.Text))
				: list != null ? string.Join("\n", list.Items.Cast<ListViewItem>().Select(item => string.Join("\t", item.SubItems.Cast<ListViewItem.ListViewSubItem>().Select(sub => sub.Text))))
				: null;
		}

		internal static void WriteControls(Control parent, Dictionary<string, string> values)
		{
			foreach (Control control in parent.Controls)
			{
				string value;
				if (values.TryGetValue(control.Name, out value))
				{
					WriteControl(control, value);
				}
				WriteControls(control, values);
			}
		}

		internal static void WriteControl(Control control, string value)
		{
			if (control is TextBox || control is ComboBox) control.Text = value;
			else if (control is CheckBox) ((CheckBox)control).Checked = bool.Parse(value);
			else if (control is RadioButton) ((RadioButton)control).Checked = bool.Parse(value);
			else if (control is NumericUpDown) ((NumericUpDown)control).Value = decimal.Parse(value, CultureInfo.InvariantCulture);
			else if (control is DateTimePicker) ((DateTimePicker)control).Value = DateTime.Parse(value, CultureInfo.InvariantCulture, DateTimeStyles.RoundtripKind);
			else if (control is ListView && ((ListView)control).CheckBoxes)
			{
				foreach (ListViewItem item in ((ListView)control).Items)
				{
					item.Checked = value.Split('\n').Contains(item.Text);
				}
			}
			else if (control is ListView)
			{
				((ListView)control).Items.Clear();
				foreach (string row in value.Split(new[] { '\n' }, StringSplitOptions.RemoveEmptyEntries))
				{
					((ListView)control).Items.Add(new ListViewItem(row.Split('\t')));
				}
			}
		}

		/// <summary>
		/// The values of a dialog's named controls as it first loaded: the accessors keep one form,
		/// so a dialog opened for a new entry starts from them again.
		/// </summary>
		private static readonly ConditionalWeakTable<Form, Dictionary<string, string>> firstValues = new ConditionalWeakTable<Form, Dictionary<string, string>>();

		internal static Dictionary<string, string> FirstValues(Form form)
		{
			return firstValues.GetValue(form, first => ReadControls(first, new Dictionary<string, string>()));
		}

		/// <summary>
		/// Fills the profile dialog from the stored profile when it edits one; a new profile starts
		/// from the dialog's defaults.
		/// </summary>
		internal static void LoadProfileForm(Form form, string profile)
		{
			Dictionary<string, string> defaults = FirstValues(form);
			WriteControls(form, string.IsNullOrEmpty(profile) ? defaults : LoadProfile(profile));
		}

		internal static void SaveProfileForm(Form form, string profile, string clientType, string storedAs = null)
		{
			SaveProfile(profile, clientType, ReadControls(form, new Dictionary<string, string>()), storedAs);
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
		/// path, and lists the paths. Folders that are missing or cannot be read have no nodes below;
		/// the folders of search results are left out.
		/// </summary>
		internal static TreeNode AddFolderTree(TreeNodeCollection nodes, string folder, List<string> folders)
		{
			string name = Path.GetFileName(folder.TrimEnd(Path.DirectorySeparatorChar));
			TreeNode node = nodes.Add(name.Length > 0 ? name : folder);
			node.Tag = folder;
			folders.Add(folder);
			try
			{
				foreach (string child in Directory.GetDirectories(folder).Where(child => !child.Contains(Resolver(52266))).OrderBy(name => name))
				{
					AddFolderTree(node.Nodes, child, folders);
				}
			}
			catch (Exception error) when (error is UnauthorizedAccessException || error is IOException)
			{
			}
			return node;
		}

		/// <summary>
		/// Copies the named files from below one folder to below another in the background, with
		/// the bar showing the bytes copied, then calls done on the form's thread: true when all
		/// were copied. When cancelled, or when a copy fails, the copies made are deleted.
		/// </summary>
		internal static void CopyFiles(Form form, ProgressBar bar, string sourceRoot, string targetRoot, IList<string> names, Func<bool> cancelled, Action<bool> done)
		{
			long total = Math.Max(1L, names.Sum(name => new FileInfo(sourceRoot + name).Length));
			long copied = 0L;
			Task<bool> copy = Task.Run(() =>
			{
				List<string> made = new List<string>();
				byte[] buffer = new byte[65536];
				try
				{
					foreach (string name in names)
					{
						Directory.CreateDirectory(Path.GetDirectoryName(Path.GetFullPath(targetRoot + name)));
						made.Add(targetRoot + name);
						using (Stream source = File.OpenRead(sourceRoot + name))
						using (Stream target = File.Create(targetRoot + name))
						{
							for (int read; (read = source.Read(buffer, 0, buffer.Length)) > 0 && !cancelled();)
							{
								target.Write(buffer, 0, read);
								copied += read;
								form.BeginInvoke((Action)(() => bar.Value = (int)(100 * copied / total)));
							}
						}
						if (cancelled())
						{
							throw new OperationCanceledException();
						}
					}
					return true;
				}
				catch (Exception error) when (error is IOException || error is UnauthorizedAccessException || error is OperationCanceledException)
				{
					made.ForEach(File.Delete);
					return false;
				}
			});
			copy.ContinueWith(result => form.BeginInvoke(done, result.Result));
		}

		/// <summary>
		/// The current version as the update server gives it. The server's address in the
		/// program is hidden, so the setting UPDATE_SERVER_HOST (environment) gives it.
		/// </summary>
		internal static string GetCurrentVersion()
		{
			using (WebClient client = new WebClient())
			{
				return client.DownloadString(Environment.GetEnvironmentVariable("UPDATE_SERVER_HOST") + "/version.txt").Trim();
			}
		}
	}
}
