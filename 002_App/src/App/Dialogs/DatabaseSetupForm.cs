/*
 * Runs a multi-page setup wizard on a TabControl that chooses where the application's database
 * lives and saves that choice to an INI settings file. Next buttons pick the following page from
 * radio buttons and from setupMode, and store the page to come back to in a back-target field
 * before switching. The MS SQL page reloads its values from the settings every time it is entered
 * and passes validation and database listing to LicenseValidator. The shared-folder page writes
 * the settings, runs the database move dialog, updates GlobalState, tries to share the folder,
 * then goes to the final page.
 */
using System.IO;
using App.Dialogs.WindowsMail;
using Dialogs;
using Dialogs2;
using Dialogs3;
using Microsoft.VisualBasic.CompilerServices;
using System;
using System.ComponentModel;
using System.Data;
using System.Data.Sql;
using System.Diagnostics;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using Utilities;
using norroRo.Class;

namespace App.Dialogs
{
    [DesignerGenerated()]
    internal partial class DatabaseSetupForm : Form
    {
        private IContainer components;
        private TabControl _TabControl1;
        private TabPage _TabPage1;
        private Button _ButtonTabPage1Cancel;
        private Button _ButtonTabPage1Next;
        private Label _LabelFooterSeparator;
        private Label _LabelFooter;
        private Label _Label2;
        private Label _Label1;
        private Panel _Panel1;
        private TabPage _TabPage2;
        private Label _Label7;
        private RadioButton _RadioButton2;
        private Label _Label5;
        private RadioButton _RadioButton1;
        private Button _ButtonTabPage2Back;
        private Button _ButtonTabPage2Cancel;
        private Button _ButtonTabPage2Next;
        private Label _Label3;
        private Label _Label4;
        private TabPage _TabPage3;
        private TabPage _TabPage5;
        private PictureBox _PictureBox1;
        private PictureBox _PictureBox2;
        private Label _Label12;
        private Label _Label19;
        private Label _Label18;
        private Panel _Panel2;
        private Label _Label9;
        private Label _Label6;
        private Panel _Panel3;
        private PictureBox _PictureBox3;
        private Label _Label8;
        private Label _Label14;
        private Label _Label15;
        private RadioButton _RadioButton3;
        private Label _Label16;
        private RadioButton _RadioButton4;
        private Button _ButtonTabPage3Back;
        private Button _ButtonTabPage3Cancel;
        private Button _ButtonTabPage3Next;
        private Label _Label17;
        private Label _Label20;
        private Panel _Panel4;
        private PictureBox _PictureBox4;
        private Label _Label11;
        private Label _Label13;
        private Button _ButtonTabPage5Back;
        private Button _ButtonTabPage5Cancel;
        private Button _ButtonTabPage5Next;
        private Label _Label23;
        private Label _Label24;
        private Button _ButtonEnumerateDatabases;
        private Label _Label41;
        private ComboBox _ComboBoxMsSqlServer;
        private Button _ButtonEnumerateSqlServers;
        private ComboBox _ComboBoxMsSqlDatabase;
        private RadioButton _RadioButtonMsSqlWinAuth;
        private Label _Label42;
        private RadioButton _RadioButtonMsSqlSqlAuth;
        private Label _Label43;
        private Label _Label44;
        private TextBox _TextBoxMsSqlPassword;
        private TextBox _TextBoxMsSqlUser;
        private Label _Label10;
        private LinkLabel _LinkLabelInstallMsSql;
        private TabPage _TabPage4;
        private Label _Label22;
        private Panel _Panel5;
        private PictureBox _PictureBox5;
        private Label _Label21;
        private Label _Label25;
        private Label _Label26;
        private RadioButton _RadioButton5;
        private Label _Label27;
        private RadioButton _RadioButton6;
        private Button _ButtonTabPage4Back;
        private Button _ButtonTabPage4Cancel;
        private Button _ButtonTabPage4Next;
        private Label _Label28;
        private Label _Label29;
        private ComboBox _ComboBox1;
        private TabPage _TabPage7;
        private Button _ButtonTabPage7Close;
        private Label _Label36;
        private Label _Label37;
        private Label _Label38;
        private Label _Label39;
        private Panel _Panel7;
        private PictureBox _PictureBox7;
        private Button _ButtonDatabaseTest;
        private Button _ButtonEnumerateInstallations;
        private Label _Label30;
        private Label _Label31;
        private Label _Label32;
        private TabPage _TabPage6;
        private Button _ButtonTabPage6Back;
        private Button _ButtonTabPage6Cancel;
        private Button _ButtonTabPage6Next;
        private Label _Label47;
        private Label _Label48;
        private Label _Label33;
        private Label _Label34;
        private Panel _Panel6;
        private PictureBox _PictureBox6;
        private Label _Label35;
        private Label _Label40;
        private Label _Label45;
        private RadioButton _RadioButton7;
        private Label _Label46;
        private RadioButton _RadioButton8;
        private TabPage _TabPage8;
        private Button _ButtonTabPage8Back;
        private Button _ButtonTabPage8Cancel;
        private Button _ButtonTabPage8Next;
        private Label _Label53;
        private Label _Label54;
        private Label _Label49;
        private Label _Label50;
        private Panel _Panel8;
        private PictureBox _PictureBox8;
        private Label _Label51;
        private Label _Label52;
        private Label _Label55;
        private TextBox _TextBox1;
        private Label _Label56;
        private Button _Button1;
        private FolderBrowserDialog _FolderBrowserDialog1;
        private FolderBrowserDialog _FolderBrowserDialog2;
        /// <summary>
        /// Settings store opened on GlobalState.Separator in the constructor; the MS SQL page reads
        /// it, and the folder pages write the chosen mode and database path to it.
        /// </summary>
        internal IniFile iniSettings;
        private TabPage savedPage1;
        private TabPage savedPage2;
        /// <summary>
        /// Page that TabPage5's Back button returns to; it must be set before switching to
        /// TabPage5, as ButtonTabPage6Next_Click does with TabPage6.
        /// </summary>
        private TabPage page5BackTarget;
        /// <summary>
        /// Page that TabPage6's Back button shows when clicked.
        /// </summary>
        private TabPage page6BackTarget;
        /// <summary>
        /// Page that TabPage8's Back button returns to; ButtonTabPage6Next_Click sets it to
        /// TabPage6 just before it opens TabPage8.
        /// </summary>
        private TabPage page8BackTarget;
        private int stepCount;
        /// <summary>
        /// Chooses between two setup paths: 0 shows the MS SQL install link and sends the
        /// shared-folder choice to TabPage8, and 1 asks for an existing database folder instead.
        /// </summary>
        private int setupMode;
        private int retryCount;
        private int updateCount;
        private bool labelsUpdated;
        /// <summary>
        /// UNC-style path made in the constructor from a resource prefix, this machine's name and a
        /// resource suffix; TabPage8 places it in its label text, derives the share name from it,
        /// checks whether it exists and saves it.
        /// </summary>
        private string shareUncPath;
        /// <summary>
        /// Starts true and is set to false after any failed share attempt; nothing shown sets it
        /// back to true, so one failure keeps the share path from being saved for as long as this
        /// form exists.
        /// </summary>
        private bool shareSucceeded;
        internal HookWindow setupConfig;

        /// <summary>
        /// Static resolver that turns numeric ids into the strings this form uses; it is shared by
        /// all instances and is dereferenced in the constructor, so it must be assigned before the
        /// first form is created or construction throws NullReferenceException.
        /// </summary>
        [NonSerialized]
        internal static StringResolver resourceStrings;

        /// <summary>
        /// Hooks the Load, FormClosing and FormClosed handlers first, then sets the wizard counters
        /// and flags, and calls InitializeComponent last, so the designer controls exist only after
        /// these fields are set.
        /// </summary>
        public DatabaseSetupForm()
        {
            this.Load += this.Form11_Load;
            this.FormClosing += this.Form11_FormClosing;
            this.FormClosed += this.Form11_FormClosed;
            iniSettings = new IniFile(GlobalState.Separator);
            stepCount = 0;
            setupMode = 0;
            retryCount = 0;
            updateCount = 0;
            labelsUpdated = false;
            // For a machine named PC1 this gives resolved(10765) + "PC1" + resolved(11499);
            // TabPage8 later removes this same prefix and machine name to get the share name.
            shareUncPath = resourceStrings.Invoke(10765) + Environment.MachineName + resourceStrings.Invoke(11499);
            shareSucceeded = true;
            InitializeComponent();
        }

        /// <summary>
        /// Runs once per AppDomain, before the first instance is created or a static member is
        /// used, and registers the form type with TypeRegistry.
        /// </summary>
        static DatabaseSetupForm()
        {
            TypeRegistry.Register(typeof(DatabaseSetupForm));
        }

        /// <summary>
        /// Designer-style accessor over a control field; the setter is marked Synchronized, so each
        /// assignment locks on this form instance.
        /// </summary>
        internal virtual Label Label10
        {
            get
            {
                return this._Label10;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label10 = value;
            }
        }

        internal virtual Label Label22
        {
            get
            {
                return this._Label22;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label22 = value;
            }
        }

        internal virtual Label Label21
        {
            get
            {
                return this._Label21;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label21 = value;
            }
        }

        internal virtual Label Label25
        {
            get
            {
                return this._Label25;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label25 = value;
            }
        }

        internal virtual Label Label26
        {
            get
            {
                return this._Label26;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label26 = value;
            }
        }

        internal virtual Label Label27
        {
            get
            {
                return this._Label27;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label27 = value;
            }
        }

        internal virtual Label Label28
        {
            get
            {
                return this._Label28;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label28 = value;
            }
        }

        internal virtual Label Label29
        {
            get
            {
                return this._Label29;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label29 = value;
            }
        }

        internal virtual Label Label36
        {
            get
            {
                return this._Label36;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label36 = value;
            }
        }

        internal virtual Label Label37
        {
            get
            {
                return this._Label37;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label37 = value;
            }
        }

        internal virtual Label Label38
        {
            get
            {
                return this._Label38;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label38 = value;
            }
        }

        internal virtual Label Label39
        {
            get
            {
                return this._Label39;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label39 = value;
            }
        }

        internal virtual Label Label30
        {
            get
            {
                return this._Label30;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label30 = value;
            }
        }

        internal virtual Label Label31
        {
            get
            {
                return this._Label31;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label31 = value;
            }
        }

        internal virtual Label Label32
        {
            get
            {
                return this._Label32;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label32 = value;
            }
        }

        internal virtual Label Label47
        {
            get
            {
                return this._Label47;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label47 = value;
            }
        }

        internal virtual Label Label48
        {
            get
            {
                return this._Label48;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label48 = value;
            }
        }

        internal virtual Label Label33
        {
            get
            {
                return this._Label33;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label33 = value;
            }
        }

        internal virtual Label Label34
        {
            get
            {
                return this._Label34;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label34 = value;
            }
        }

        internal virtual Label Label35
        {
            get
            {
                return this._Label35;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label35 = value;
            }
        }

        internal virtual Label Label40
        {
            get
            {
                return this._Label40;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label40 = value;
            }
        }

        internal virtual Label Label45
        {
            get
            {
                return this._Label45;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label45 = value;
            }
        }

        internal virtual Label Label46
        {
            get
            {
                return this._Label46;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label46 = value;
            }
        }

        internal virtual Label Label53
        {
            get
            {
                return this._Label53;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label53 = value;
            }
        }

        internal virtual Label Label54
        {
            get
            {
                return this._Label54;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label54 = value;
            }
        }

        internal virtual Label Label49
        {
            get
            {
                return this._Label49;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label49 = value;
            }
        }

        internal virtual Label Label50
        {
            get
            {
                return this._Label50;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label50 = value;
            }
        }

        internal virtual Label Label51
        {
            get
            {
                return this._Label51;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label51 = value;
            }
        }

        internal virtual Label Label52
        {
            get
            {
                return this._Label52;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label52 = value;
            }
        }

        internal virtual Label Label55
        {
            get
            {
                return this._Label55;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label55 = value;
            }
        }

        internal virtual Label Label56
        {
            get
            {
                return this._Label56;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label56 = value;
            }
        }

        /// <summary>
        /// Returns to whatever page6BackTarget holds when clicked.
        /// </summary>
        private void ButtonTabPage6Back_Click(Object sender, EventArgs e)
        {
            TabControl1.SelectedTab = page6BackTarget;
        }

        /// <summary>
        /// The two radio checks are separate ifs, not if/else: RadioButton8 leads to a
        /// shared-folder path and RadioButton7 to the MS SQL page (TabPage5), and when neither is
        /// checked the click does nothing.
        /// </summary>
        private void ButtonTabPage6Next_Click(Object sender, EventArgs e)
        {
            if (RadioButton8.Checked)
            {
                if (setupMode == 0)
                {
                    // Back target is set before the page change so TabPage8's Back button returns
                    // here.
                    page8BackTarget = TabPage6;
                    TabControl1.SelectedTab = TabPage8;
                }
                else if (setupMode == 1)
                {
                    // Mode 1 uses a folder that must already hold the database file (the name from
                    // 13398 is appended, which is the same suffix ButtonTabPage8Next uses for
                    // GlobalState.Checksum).
                    if (FolderBrowserDialog2.ShowDialog() == DialogResult.OK)
                    {
                        try
                        {
                            if (File.Exists(FolderBrowserDialog2.SelectedPath + resourceStrings.Invoke(13398)))
                            {
                                // Write-then-delete probe: a temporary file is written and removed
                                // to prove the folder is writable, and any IO error jumps to the
                                // catch before either setting is saved, so a failed probe leaves
                                // the settings unchanged.
                                ProjectModule.Computer.FileSystem.WriteAllText(FolderBrowserDialog2.SelectedPath + resourceStrings.Invoke(10248), resourceStrings.Invoke(10277), false);
                                File.Delete(FolderBrowserDialog2.SelectedPath + resourceStrings.Invoke(10248));
                                // These are the same two setting writes that
                                // ButtonTabPage8Next_Click does: first the mode value, then the
                                // folder path.
                                iniSettings.SetValue(resourceStrings.Invoke(4928), resourceStrings.Invoke(4941), resourceStrings.Invoke(4954));
                                iniSettings.SetValue(resourceStrings.Invoke(2906), resourceStrings.Invoke(13199), FolderBrowserDialog2.SelectedPath);
                                TabControl1.SelectedTab = TabPage7;
                            }
                            else
                            {
                                MessageBox.Show(StringResources.InternalMultiUserDatabaseDoesNotExists, resourceStrings.Invoke(2113) + Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Exclamation);
                            }
                        }
                        catch (Exception ex)
                        {
                            MessageBox.Show(resourceStrings.Invoke(13427) + ex.Message, resourceStrings.Invoke(2113) + Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Hand);
                        }
                    }
                    else
                    {
                        FolderBrowserDialog2.Dispose();
                    }
                }
            }

            if (RadioButton7.Checked)
            {
                // Back target is set so TabPage5's Back button returns to this page.
                page5BackTarget = TabPage6;
                TabControl1.SelectedTab = TabPage5;
            }
        }

        private void ButtonTabPage6Cancel_Click(Object sender, EventArgs e)
        {
            this.Close();
        }

        /// <summary>
        /// Rebuilds the MS SQL page from the saved settings on each entry, so servers found earlier
        /// by enumeration are dropped when the user leaves and comes back.
        /// </summary>
        private void TabPage5_Enter(Object sender, EventArgs e)
        {
            if (setupMode == 0)
            {
                LinkLabelInstallMsSql.Visible = true;
            }
            else
            {
                LinkLabelInstallMsSql.Visible = false;
            }

            // After Clear the list holds at most the saved server. The saved server is added only
            // when there is one and it differs from the value string 848 resolves to.
            ComboBoxMsSqlServer.Items.Clear();
            if (iniSettings.GetValue(resourceStrings.Invoke(4963), resourceStrings.Invoke(13362), "").Length > 0 && Operators.CompareString(iniSettings.GetValue(resourceStrings.Invoke(4963), resourceStrings.Invoke(13362), (string)null), resourceStrings.Invoke(848), false) != 0 && !ComboBoxMsSqlServer.Items.Contains(iniSettings.GetValue(resourceStrings.Invoke(4963), resourceStrings.Invoke(13362), "")))
            {
                ComboBoxMsSqlServer.Items.Add(iniSettings.GetValue(resourceStrings.Invoke(4963), resourceStrings.Invoke(13362), ""));
            }

            // Text is set even when the saved value was not added to the list, so a saved server
            // still shows up in the combo box.
            ComboBoxMsSqlServer.Text = iniSettings.GetValue(resourceStrings.Invoke(4963), resourceStrings.Invoke(13362), (string)null);
            // Saved auth value 1 selects Windows auth and 2 selects SQL auth; any other numeric
            // value falls back to Windows auth. Setting Checked fires the CheckedChanged handlers
            // below only when the state really changes, so a button that is already checked does
            // not reload credentials.
            if (Conversions.ToDouble(iniSettings.GetValue(resourceStrings.Invoke(4963), resourceStrings.Invoke(13371), (string)null)) == 1d)
            {
                RadioButtonMsSqlWinAuth.Checked = true;
            }
            else if (Conversions.ToDouble(iniSettings.GetValue(resourceStrings.Invoke(4963), resourceStrings.Invoke(13371), (string)null)) == 2d)
            {
                RadioButtonMsSqlSqlAuth.Checked = true;
            }
            else
            {
                RadioButtonMsSqlWinAuth.Checked = true;
            }

            // Runs after the fields are filled so LicenseValidator sees the restored server and
            // auth choice.
            LicenseValidator.UpdateMsSqlPage(this);
        }

        /// <summary>
        /// Selection changes call UpdateMsSqlPage, while typed text changes call ValidateMsSqlPage;
        /// the database combo box follows the same split.
        /// </summary>
        private void ComboBoxMsSqlServer_SelectedIndexChanged(Object sender, EventArgs e)
        {
            LicenseValidator.UpdateMsSqlPage(this);
        }

        private void ComboBoxMsSqlServer_TextChanged(Object sender, EventArgs e)
        {
            LicenseValidator.ValidateMsSqlPage(this);
        }

        /// <summary>
        /// Asks SqlDataSourceEnumerator for the servers it can see. This call runs on the UI
        /// thread, so the form waits until it returns. The list is cleared first, so if enumeration
        /// throws, the list stays empty and the error text is shown.
        /// </summary>
        private void ButtonEnumerateSqlServers_Click(Object sender, EventArgs e)
        {
            try
            {
                ComboBoxMsSqlServer.Items.Clear();
                DataTable servers = SqlDataSourceEnumerator.Instance.GetDataSources();
                foreach (DataRow row in servers.Rows)
                {
                    string serverName = Conversions.ToString(row[resourceStrings.Invoke(13436)]);
                    // When the second column is non-empty, it is added after the separator from
                    // 4727, so a row ("SRV", "X") becomes "SRV" + sep + "X", and a row ("SRV", "")
                    // stays "SRV".
                    if (row[resourceStrings.Invoke(13453)].ToString().Length > 0)
                    {
                        serverName = Conversions.ToString(Operators.ConcatenateObject(serverName + resourceStrings.Invoke(4727), row[resourceStrings.Invoke(13453)]));
                    }

                    ComboBoxMsSqlServer.Items.Add(serverName);
                }

                LicenseValidator.UpdateMsSqlPage(this);
            }
            catch (Exception ex)
            {
                MessageBox.Show(resourceStrings.Invoke(13470) + ex.Message, resourceStrings.Invoke(2113) + Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Hand);
            }
        }

        /// <summary>
        /// Windows auth needs no user or password, so those boxes are disabled; the database list
        /// is reset because it was built with the previous credentials.
        /// </summary>
        private void RadioButtonMsSqlWinAuth_CheckedChanged(Object sender, EventArgs e)
        {
            if (RadioButtonMsSqlWinAuth.Checked)
            {
                TextBoxMsSqlUser.Enabled = false;
                TextBoxMsSqlPassword.Enabled = false;
                ComboBoxMsSqlDatabase.Enabled = true;
                LicenseValidator.ResetMsSqlDatabases(this);
                LicenseValidator.ValidateMsSqlPage(this);
            }
        }

        /// <summary>
        /// Each time SQL auth is chosen, the saved user name and the decrypted saved password are
        /// written into the boxes, replacing anything typed before, and then the database list is
        /// reset and the page is validated again.
        /// </summary>
        private void RadioButtonMsSqlSqlAuth_CheckedChanged(Object sender, EventArgs e)
        {
            if (RadioButtonMsSqlSqlAuth.Checked)
            {
                TextBoxMsSqlUser.Enabled = true;
                TextBoxMsSqlPassword.Enabled = true;
                TextBoxMsSqlUser.Text = iniSettings.GetValue(resourceStrings.Invoke(4963), resourceStrings.Invoke(13380), (string)null);
                TextBoxMsSqlPassword.Text = LicenseValidator.DecryptPassword(iniSettings.GetValue(resourceStrings.Invoke(4963), resourceStrings.Invoke(4243), (string)null));
                LicenseValidator.ResetMsSqlDatabases(this);
                LicenseValidator.ValidateMsSqlPage(this);
            }
        }

        /// <summary>
        /// Runs validation on every keystroke, so the page state always matches the current
        /// credentials.
        /// </summary>
        private void TextBoxMsSqlUser_TextChanged(Object sender, EventArgs e)
        {
            LicenseValidator.ValidateMsSqlPage(this);
        }

        private void TextBoxMsSqlPassword_TextChanged(Object sender, EventArgs e)
        {
            LicenseValidator.ValidateMsSqlPage(this);
        }

        private void ComboBoxMsSqlDatabase_SelectedIndexChanged(Object sender, EventArgs e)
        {
            LicenseValidator.UpdateMsSqlPage(this);
        }

        private void ComboBoxMsSqlDatabase_TextChanged(Object sender, EventArgs e)
        {
            LicenseValidator.ValidateMsSqlPage(this);
        }

        /// <summary>
        /// Loads the database list with the current server and credentials, then refreshes the page
        /// from the new list.
        /// </summary>
        private void ButtonEnumerateDatabases_Click(Object sender, EventArgs e)
        {
            LicenseValidator.LoadMsSqlDatabases(this);
            LicenseValidator.UpdateMsSqlPage(this);
        }

        private void ButtonTabPage5Back_Click(Object sender, EventArgs e)
        {
            TabControl1.SelectedTab = page5BackTarget;
        }

        private void ButtonTabPage5Cancel_Click(Object sender, EventArgs e)
        {
            this.Close();
        }

        /// <summary>
        /// Fills in the placeholders in Label56 with the product name and the share path; once
        /// replaced, the tokens are gone, so entering the page again does not change the text a
        /// second time.
        /// </summary>
        private void TabPage8_Enter(Object sender, EventArgs e)
        {
            Label56.Text = Label56.Text.Replace(resourceStrings.Invoke(3233), Application.ProductName);
            Label56.Text = Label56.Text.Replace(resourceStrings.Invoke(13633), shareUncPath);
            DirectoryInfo documents = new DirectoryInfo(LicenseValidator.CommonDocumentsFolder());
            // Resets the target folder on every entry to the parent of the common documents folder
            // plus the 13654 separator plus the product name, which overwrites any folder chosen
            // before.
            TextBox1.Text = documents.Parent.FullName + resourceStrings.Invoke(13654) + Application.ProductName;
        }

        /// <summary>
        /// Next stays disabled while the folder text equals the string 848 resolves to; any other
        /// text enables it, even if it is not a valid path.
        /// </summary>
        private void TextBox1_TextChanged(Object sender, EventArgs e)
        {
            if (Operators.CompareString(TextBox1.Text, resourceStrings.Invoke(848), false) == 0)
            {
                ButtonTabPage8Next.Enabled = false;
            }
            else
            {
                ButtonTabPage8Next.Enabled = true;
            }
        }

        /// <summary>
        /// The browser starts at the same default folder TabPage8_Enter suggests, and the chosen
        /// folder is copied to TextBox1 only after the write-then-delete probe shows it can be
        /// written to.
        /// </summary>
        private void Button1_Click(Object sender, EventArgs e)
        {
            DirectoryInfo documents = new DirectoryInfo(LicenseValidator.CommonDocumentsFolder());
            FolderBrowserDialog1.SelectedPath = documents.Parent.FullName + resourceStrings.Invoke(13654) + Application.ProductName;
            if (FolderBrowserDialog1.ShowDialog() == DialogResult.OK)
            {
                try
                {
                    ProjectModule.Computer.FileSystem.WriteAllText(FolderBrowserDialog1.SelectedPath + resourceStrings.Invoke(10248), resourceStrings.Invoke(10277), false);
                    File.Delete(FolderBrowserDialog1.SelectedPath + resourceStrings.Invoke(10248));
                    TextBox1.Text = FolderBrowserDialog1.SelectedPath;
                }
                catch (Exception ex)
                {
                    MessageBox.Show(resourceStrings.Invoke(13667) + ex.Message, resourceStrings.Invoke(2113) + Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Hand);
                }
            }
            else
            {
                FolderBrowserDialog1.Dispose();
            }
        }

        private void ButtonTabPage8Back_Click(Object sender, EventArgs e)
        {
            TabControl1.SelectedTab = page8BackTarget;
        }

        /// <summary>
        /// The order matters: the move dialog reads SourcePath from the old GlobalState.Suffix, so
        /// Suffix and Checksum must be updated only after ShowDialog returns, or the source would
        /// already point to the new folder.
        /// </summary>
        private void ButtonTabPage8Next_Click(Object sender, EventArgs e)
        {
            iniSettings.SetValue(resourceStrings.Invoke(4928), resourceStrings.Invoke(4941), resourceStrings.Invoke(4954));
            iniSettings.SetValue(resourceStrings.Invoke(2906), resourceStrings.Invoke(13199), TextBox1.Text);
            ProjectModule.Forms.LoadingMoveDatabase.SourcePath = GlobalState.Suffix;
            ProjectModule.Forms.LoadingMoveDatabase.DestinationPath = TextBox1.Text;
            ProjectModule.Forms.LoadingMoveDatabase.ShowDialog();
            GlobalState.Suffix = TextBox1.Text;
            // Checksum is the new folder plus the database file name from 13398, the same file
            // that page 6 checks for in mode 1.
            GlobalState.Checksum = GlobalState.Suffix + resourceStrings.Invoke(13398);
            LicenseValidator.SetDatabaseMode(ConnectionChannel.SharedFolder, Conversions.ToString(2));
            // Removes every occurrence of prefix + machine name + the 4727 separator from
            // shareUncPath, replacing it with the 848 string; with prefix P and machine PC1, P +
            // "PC1" + sep + "Data" gives the 848 string + "Data".
            string shareName = shareUncPath.Replace(resourceStrings.Invoke(10765) + Environment.MachineName + resourceStrings.Invoke(4727), resourceStrings.Invoke(848));
            string folder = TextBox1.Text;
            // Sharing is tried only when the UNC path cannot already be reached as a directory, so
            // a share that already exists is kept and shareSucceeded stays as it was.
            if (!Directory.Exists(shareUncPath))
            {
                // When LicenseValidator can share folders itself, it does so; otherwise an
                // external program from the system directory is run with arguments built from
                // resources.
                if (LicenseValidator.CanShareFolders())
                {
                    if (!LicenseValidator.ShareFolder(shareName, folder, resourceStrings.Invoke(848)))
                    {
                        shareSucceeded = false;
                        MessageBox.Show(StringResources.ShareFolderFailed, resourceStrings.Invoke(2113) + Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Exclamation);
                    }
                }
                else
                {
                    // The five argument pieces are joined with no added spaces, and double quotes
                    // are removed from the folder so they cannot break the quoting the resource
                    // pieces supply; a non-zero exit code counts as a failed share.
                    Process process = new Process();
                    try
                    {
                        process.StartInfo.FileName = resourceStrings.Invoke(3353) + Environment.SystemDirectory + resourceStrings.Invoke(13262);
                        string[] arguments = new string[5];
                        arguments[0] = resourceStrings.Invoke(13676);
                        arguments[1] = shareName;
                        arguments[2] = resourceStrings.Invoke(13701);
                        arguments[3] = folder.Replace("\"", string.Empty);
                        arguments[4] = resourceStrings.Invoke(3353);
                        process.StartInfo.Arguments = string.Concat(arguments);
                        process.StartInfo.WindowStyle = ProcessWindowStyle.Normal;
                        process.Start();
                        process.WaitForExit();
                        if (process.ExitCode != 0)
                        {
                            shareSucceeded = false;
                            MessageBox.Show(StringResources.ShareFolderFailed, resourceStrings.Invoke(2113) + Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Exclamation);
                        }
                    }
                    catch (Exception ex)
                    {
                        shareSucceeded = false;
                        MessageBox.Show(resourceStrings.Invoke(13706) + ex.Message, resourceStrings.Invoke(2113) + Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Hand);
                    }
                    finally
                    {
                        // Disposed in finally so the process handle is released on both success
                        // and exception.
                        process.Dispose();
                    }
                }
            }

            // On success, the share path is saved both in the main settings and in an INI file
            // inside the shared folder itself (folder + 13216), so the folder keeps its own record
            // of how it is shared.
            if (shareSucceeded)
            {
                iniSettings.SetValue(resourceStrings.Invoke(4928), resourceStrings.Invoke(13715), shareUncPath);
                IniFile shareSettings = new IniFile(folder + resourceStrings.Invoke(13216));
                shareSettings.SetValue(resourceStrings.Invoke(13732), resourceStrings.Invoke(13715), shareUncPath);
            }

            // Moves on to the final page even after a share failure; the failure shows only as the
            // message box and the missing share settings.
            TabControl1.SelectedTab = TabPage7;
        }

        private void ButtonTabPage8Cancel_Click(Object sender, EventArgs e)
        {
            this.Close();
        }

        /// <summary>
        /// Puts the product name into the two summary labels each time the page is entered.
        /// </summary>
        private void TabPage7_Enter(Object sender, EventArgs e)
        {
            Label39.Text = Label39.Text.Replace(resourceStrings.Invoke(3233), Application.ProductName);
            Label38.Text = Label38.Text.Replace(resourceStrings.Invoke(3233), Application.ProductName);
            labelsUpdated = true;
        }

        /// <summary>
        /// Closing raises the FormClosing and FormClosed handlers hooked in the constructor, the
        /// same as the Cancel buttons do.
        /// </summary>
        private void ButtonTabPage7Close_Click(Object sender, EventArgs e)
        {
            this.Close();
        }
    }
}
