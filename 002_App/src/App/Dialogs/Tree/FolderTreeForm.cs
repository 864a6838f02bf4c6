using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data.SQLite;
using System.IO;
using System.Linq;
using System.Text;
using System.Windows.Forms;
using Dialogs3;
using Ionic.Zip;

namespace App.Dialogs.Tree
{
	/// <summary>
	/// The custom SQL query: the SQLite databases found in the archive's folder are listed, each
	/// with a query node whose text is the SQL to run (edit it in place); Execute runs the selected
	/// query against its database and lists the rows below it.
	/// </summary>
	internal partial class FolderTreeForm
	{
		private const string DefaultQuery = "SELECT name FROM sqlite_master WHERE type = 'table'";

		private void Form_Load(object sender, EventArgs e)
		{
			TreeView1.LabelEdit = true;
			BackgroundWorker1.RunWorkerAsync();
		}

		private void Form_Shown(object sender, EventArgs e)
		{
			TreeView1.Focus();
		}

		/// <summary>
		/// The dialog stays open while the databases are being searched for.
		/// </summary>
		private void Form_FormClosing(object sender, FormClosingEventArgs e)
		{
			e.Cancel = BackgroundWorker1.IsBusy;
		}

		/// <summary>
		/// Remembers the database last chosen, to choose it again next time.
		/// </summary>
		private void Form_FormClosed(object sender, FormClosedEventArgs e)
		{
			TreeNode node = TreeView1.SelectedNode;
			if (node != null)
			{
				iniFile.SetValue("CustomSqlQuery", "Database", DatabaseNode(node).Tag.ToString());
			}
		}

		/// <summary>
		/// Searches the archive's folder and the folders below it for SQLite files.
		/// </summary>
		private void BackgroundWorker1_DoWork(object sender, DoWorkEventArgs e)
		{
			string folder = Path.GetDirectoryName(Path.GetFullPath(GlobalState.Checksum));
			byte[] header = Encoding.ASCII.GetBytes("SQLite format 3\0");
			List<string> found = new List<string>();
			foreach (string file in Directory.EnumerateFiles(folder, "*", SearchOption.AllDirectories).OrderBy(name => name))
			{
				byte[] start = new byte[header.Length];
				try
				{
					using (FileStream stream = new FileStream(file, FileMode.Open, FileAccess.Read, FileShare.ReadWrite))
					{
						if (stream.Read(start, 0, start.Length) == start.Length && start.SequenceEqual(header))
						{
							found.Add(file);
						}
					}
				}
				catch (Exception error) when (error is IOException || error is UnauthorizedAccessException)
				{
				}
			}
			e.Result = found;
		}

		private void BackgroundWorker1_RunWorkerCompleted(object sender, RunWorkerCompletedEventArgs e)
		{
			foundDatabases = (List<string>)e.Result;
			TreeView1.Nodes.Clear();
			string last = iniFile.GetValue("CustomSqlQuery", "Database", string.Empty);
			foreach (string database in foundDatabases)
			{
				TreeNode node = TreeView1.Nodes.Add(database, database, 1, 1);
				node.Tag = database;
				node.Nodes.Add(DefaultQuery, DefaultQuery, 3, 3);
				node.Expand();
				if (database == last)
				{
					TreeView1.SelectedNode = node.Nodes[0];
				}
			}
			Label21.Text = "Found Sqlite-Databases: " + foundDatabases.Count;
		}

		/// <summary>
		/// Reload searches again.
		/// </summary>
		private void Button2_Click(object sender, EventArgs e)
		{
			if (!BackgroundWorker1.IsBusy)
			{
				BackgroundWorker1.RunWorkerAsync();
			}
		}

		private static TreeNode DatabaseNode(TreeNode node)
		{
			return node.Parent == null ? node : DatabaseNode(node.Parent);
		}

		/// <summary>
		/// Runs the selected query (or the first query of the selected database) and lists what it
		/// gives below it: each row, or the number of rows changed. With the check box set, the
		/// database is first kept in a ZIP file beside it, with a RecoveryInfo.txt naming the
		/// query. An empty query is refused and a failing one shows its error.
		/// </summary>
		private void Button1_Click(object sender, EventArgs e)
		{
			if (TreeView1.SelectedNode == null)
			{
				MessageBox.Show("Please choose a database.", Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation);
				return;
			}
			TreeNode database = DatabaseNode(TreeView1.SelectedNode);
			TreeNode query = TreeView1.SelectedNode.Level == 1 ? TreeView1.SelectedNode : TreeView1.SelectedNode.Level == 2 ? TreeView1.SelectedNode.Parent : database.Nodes[0];
			string sql = query.Text.Trim();
			if (sql.Length == 0)
			{
				MessageBox.Show("Please type a query.", Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation);
				return;
			}
			string path = (string)database.Tag;
			try
			{
				if (CheckBox1.Checked)
				{
					using (ZipFile zip = new ZipFile())
					{
						zip.AddEntry(Path.GetFileName(path), File.ReadAllBytes(path));
						zip.AddEntry("RecoveryInfo.txt", "Database: " + path + Environment.NewLine + "Query: " + sql + Environment.NewLine + "Time: " + DateTime.Now.ToString("s") + Environment.NewLine);
						zip.Save(path + "." + DateTime.Now.ToString("yyyyMMddHHmmss") + ".zip");
					}
				}
				query.Nodes.Clear();
				using (SQLiteConnection connection = new SQLiteConnection(new SQLiteConnectionStringBuilder { DataSource = path }.ConnectionString, true))
				using (SQLiteCommand command = new SQLiteCommand(sql, connection))
				{
					connection.Open();
					using (SQLiteDataReader reader = command.ExecuteReader())
					{
						while (reader.Read())
						{
							string row = string.Join("; ", Enumerable.Range(0, reader.FieldCount).Select(i => reader.GetName(i) + " = " + Convert.ToString(reader.GetValue(i))));
							query.Nodes.Add(row, row, 2, 2);
						}
						if (reader.FieldCount == 0)
						{
							query.Nodes.Add(reader.RecordsAffected + " rows changed");
						}
					}
				}
				query.Expand();
			}
			catch (Exception error) when (error is SQLiteException || error is IOException || error is UnauthorizedAccessException)
			{
				MessageBox.Show(error.Message, Text, MessageBoxButtons.OK, MessageBoxIcon.Hand);
			}
		}

		private void CollapseAllToolStripMenuItem_Click(object sender, EventArgs e)
		{
			TreeView1.CollapseAll();
		}

		private void ExpandAllToolStripMenuItem_Click(object sender, EventArgs e)
		{
			TreeView1.ExpandAll();
		}
	}
}
