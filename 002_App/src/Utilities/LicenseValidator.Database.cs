using System;
using System.Data.SqlClient;
using System.Windows.Forms;
using App.Dialogs;

namespace Utilities
{
	/// <summary>
	/// The SQL Server page of the database set-up wizard.
	/// </summary>
	internal static partial class LicenseValidator
	{
		/// <summary>
		/// Next is enabled once a server and a database are named and, with SQL Server sign-in, a
		/// user.
		/// </summary>
		internal static void ValidateMsSqlPage(DatabaseSetupForm form)
		{
			form.ButtonTabPage5Next.Enabled = form.ComboBoxMsSqlServer.Text.Trim().Length > 0 && form.ComboBoxMsSqlDatabase.Text.Trim().Length > 0 && (form.RadioButtonMsSqlWinAuth.Checked || form.TextBoxMsSqlUser.Text.Trim().Length > 0);
		}

		/// <summary>
		/// The databases can be listed once a server is named.
		/// </summary>
		internal static void UpdateMsSqlPage(DatabaseSetupForm form)
		{
			form.ButtonEnumerateDatabases.Enabled = form.ComboBoxMsSqlServer.Text.Trim().Length > 0;
			ValidateMsSqlPage(form);
		}

		internal static void ResetMsSqlDatabases(DatabaseSetupForm form)
		{
			form.ComboBoxMsSqlDatabase.Items.Clear();
			form.ComboBoxMsSqlDatabase.Text = string.Empty;
		}

		/// <summary>
		/// Lists the databases of the page's server with the page's sign-in; a server that cannot
		/// be reached is reported and the list stays empty.
		/// </summary>
		internal static void LoadMsSqlDatabases(DatabaseSetupForm form)
		{
			ResetMsSqlDatabases(form);
			SqlConnectionStringBuilder builder = new SqlConnectionStringBuilder { DataSource = form.ComboBoxMsSqlServer.Text, IntegratedSecurity = form.RadioButtonMsSqlWinAuth.Checked, ConnectTimeout = 5 };
			if (!builder.IntegratedSecurity)
			{
				builder.UserID = form.TextBoxMsSqlUser.Text;
				builder.Password = form.TextBoxMsSqlPassword.Text;
			}
			try
			{
				using (SqlConnection connection = new SqlConnection(builder.ConnectionString))
				using (SqlCommand command = new SqlCommand("SELECT name FROM sys.databases ORDER BY name", connection))
				{
					connection.Open();
					using (SqlDataReader reader = command.ExecuteReader())
					{
						while (reader.Read())
						{
							form.ComboBoxMsSqlDatabase.Items.Add(reader.GetString(0));
						}
					}
				}
			}
			catch (Exception error) when (error is SqlException || error is InvalidOperationException || error is ArgumentException)
			{
				MessageBox.Show("The databases could not be listed: " + error.Message, Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Hand);
			}
		}
	}
}
