/*
 * Handles the main form's help menu, resize and close events, and declares the help form's fields
 * along with a type-level check on the running assembly. The ideas and bug-report handlers fill a
 * string array with a site entry followed by label and value pairs, pass it to MailBodyBuilder,
 * and hand the result to ProcessLauncher; the two site handlers pass a stored address straight to
 * ProcessLauncher. The four handlers wrapped in try blocks send any exception to ShowErrorAndExit,
 * which reports it and ends the application. HelpForm's static constructor runs before the first
 * instance is built, so a failed check there stops every HelpForm from being created.
 */
using System;
using System.ComponentModel;
using System.Reflection;
using System.Security;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using App.Dialogs.WindowsMail;
using Dialogs;
using Dialogs2;
using Dialogs3;
using Utilities;
using norroRo.Class;

namespace App.Settings
{
    internal partial class MainForm : System.Windows.Forms.Form
    {
        private void OnAboutMenuClick(object sender, EventArgs e)
        {
            {
                UpdateCheckForm v_Form = ProjectModule.Forms.About;
                // The flag is set on the shared About form before it is shown, which is the only
                // difference from the about button handler, which shows the same form without
                // touching the flag.
                v_Form.CheckingUpdates = true;
                DialogResult v_ResponseAbout = ComponentLauncher.ShowFormDialog.Invoke(ProjectModule.Forms.About);
            }
        }

        private void OnIdeasClick(object sender, EventArgs e)
        {
            try
            {
                {
                    // Slot 0 holds the site entry, and slots 1-2, 3-4 and 5-6 are label and value
                    // pairs, with each value trimmed before use.
                    string[] v_BodyLines = new string[7];
                    v_BodyLines[0] = StringResources.WebsiteIdeas;
                    v_BodyLines[1] = StringTable.Invoke(57848);
                    v_BodyLines[2] = LicenseValidator.TrimWhiteSpace(GlobalState.Password);
                    v_BodyLines[3] = StringTable.Invoke(57967);
                    v_BodyLines[4] = LicenseValidator.TrimWhiteSpace(ComputerInfo.Invoke());
                    v_BodyLines[5] = StringTable.Invoke(3372);
                    v_BodyLines[6] = LicenseValidator.TrimWhiteSpace(GlobalState.Owner);
                    ProcessLauncher.Invoke(MailBodyBuilder.Invoke(v_BodyLines));
                }
            }
            catch (Exception ex)
            {
                // Each handler passes its own message id, so the error text shows which action
                // failed.
                ShowErrorAndExit(58094, ex);
            }
        }

        private void OnBugReportClick(object sender, EventArgs e)
        {
            try
            {
                string v_LogName;
                // The log name depends only on the OS bitness and is used only as the last part of
                // the path built for slot 8.
                if (PlatformInfo.Is64BitOperatingSystem.Invoke())
                {
                    v_LogName = StringTable.Invoke(58103);
                }
                else
                {
                    v_LogName = StringTable.Invoke(58112);
                }

                {
                    // The first seven entries match the ideas handler, followed by two more pairs:
                    // a built path in slots 7-8 and total physical memory as text in slots 9-10.
                    string[] v_BodyLines = new string[11];
                    v_BodyLines[0] = StringResources.WebsiteBug;
                    v_BodyLines[1] = StringTable.Invoke(57848);
                    v_BodyLines[2] = LicenseValidator.TrimWhiteSpace(GlobalState.Password);
                    v_BodyLines[3] = StringTable.Invoke(57967);
                    v_BodyLines[4] = LicenseValidator.TrimWhiteSpace(ComputerInfo.Invoke());
                    v_BodyLines[5] = StringTable.Invoke(3372);
                    v_BodyLines[6] = LicenseValidator.TrimWhiteSpace(GlobalState.Owner);
                    v_BodyLines[7] = StringTable.Invoke(58015);
                    v_BodyLines[8] = LicenseValidator.TrimWhiteSpace(PathBuilder.Invoke(TextGetter.OSFullName.Invoke(ComputerResolver.Invoke(ProjectModule.Computer)), TextGetter.UserName.Invoke(UserResolver.Invoke()), v_LogName));
                    v_BodyLines[9] = StringTable.Invoke(58121);
                    v_BodyLines[10] = LicenseValidator.TrimWhiteSpace(TextGetter.BytesText.Invoke(MemoryInfo.TotalPhysicalMemory.Invoke(ComputerResolver.Invoke(ProjectModule.Computer))));
                    ProcessLauncher.Invoke(MailBodyBuilder.Invoke(v_BodyLines));
                }
            }
            catch (Exception ex)
            {
                ShowErrorAndExit(58138, ex);
            }
        }

        private void OnProductSiteClick(object sender, EventArgs e)
        {
            try
            {
                ProcessLauncher.Invoke(StringResources.ProductWebsite);
            }
            catch (Exception ex)
            {
                ShowErrorAndExit(58147, ex);
            }
        }

        private void OnWebsiteClick(object sender, EventArgs e)
        {
            try
            {
                ProcessLauncher.Invoke(StringResources.WebsiteLink);
            }
            catch (Exception ex)
            {
                ShowErrorAndExit(58156, ex);
            }
        }

        private void OnAboutButtonClick(object sender, EventArgs e)
        {
            DialogResult v_ResponseAbout = ComponentLauncher.ShowFormDialog.Invoke(ProjectModule.Forms.About);
        }

        private void OnResize(object sender, EventArgs e)
        {
            // Layout is adjusted on every resize, including a minimize, before the tray setting is
            // checked.
            LicenseValidator.AdjustLayout(this);
            string v_Setting = ColorPalette.Invoke(this.IniSettings, StringTable.Invoke(3667), StringTable.Invoke(51739), null);
            // The setting text is converted to a number, so "2" becomes 2.0 and turns on the tray
            // step, while any other value skips it.
            if (ValueConverter.ToDouble.Invoke(v_Setting) == 2d)
            {
                // Only a minimized window is sent to the tray, so restoring or resizing leaves it
                // where it is.
                if (WindowStateRules.Invoke(this) == FormWindowState.Minimized)
                {
                    LicenseValidator.MinimizeToTray(this);
                }
            }
        }

        private void OnFormClosed(object sender, EventArgs e)
        {
            // The window state is stored first and the form is cleaned up after it.
            LicenseValidator.StoreWindowState(this);
            LicenseValidator.CleanupForm(this);
        }

        private static void ShowErrorAndExit(int messageId, Exception ex)
        {
            // The message joins the looked-up text for the given id with the exception's message,
            // and the caption joins a fixed looked-up text with UserInfo.
            MessageBoxService.Invoke(LocalizedText.Invoke(StringTable.Invoke(messageId), TextGetter.ErrorMessage.Invoke(ex)), LocalizedText.Invoke(StringTable.Invoke(2874), UserInfo.Invoke()), MessageBoxButtons.OK, MessageBoxIcon.Hand);
            // The application exits as soon as the message box call returns, so no handler carries
            // on after an error.
            ApplicationExit.Invoke();
        }

        private delegate void TreeNodeAction(System.Windows.Forms.TreeNode tvn);

        /// <summary>
        /// ThreeAlias has the same value as Three, so a stored 3 matches both names, and converting
        /// it to text may return either one.
        /// </summary>
        internal enum ItemKind : uint
        {
            Zero = 0u,
            One = 1u,
            Two = 2u,
            Three = 3u,
            ThreeAlias = 3u,
            Four = 4u,
            Five = 5u,
            Six = 6u,
            Seven = 7u,
            Eight = 8u,
            Nine = 9u,
            Ten = 10u,
            Eleven = 11u,
        }

        private delegate void PanelVisibilityHandler(System.Windows.Forms.Panel Panel, bool Visible);
    }
}
namespace Dialogs2
{
    [global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
    internal partial class HelpForm : System.Windows.Forms.Form
    {
        private System.ComponentModel.IContainer components;
        private System.Windows.Forms.Label LabelHeader;
        private System.Windows.Forms.PictureBox PictureBox1;
        private System.Windows.Forms.Button Button2;
        private System.Windows.Forms.Button Button1;
        private System.Windows.Forms.ImageList ImageList1;
        private System.Windows.Forms.Label Label21;
        private System.Windows.Forms.Label Label20;
        private System.Windows.Forms.TreeView TreeView1;
        private System.Windows.Forms.ContextMenuStrip ContextMenuStrip1;
        private System.Windows.Forms.ToolStripMenuItem CollapseAllToolStripMenuItem;
        private System.Windows.Forms.ToolStripMenuItem ExpandAllToolStripMenuItem;
        private IniFile settingsIni;
        internal string titleText;
        internal string versionText;
        internal string buildText;
        internal string editionText;

        [global::System.NonSerialized()]
        internal static StringResolver TextDecoder;

        public HelpForm()
        {
            // The event handlers are attached and the ini helper is built before
            // InitializeComponent runs.
            Load += new System.EventHandler(HelpForm_Load);
            FormClosed += new System.Windows.Forms.FormClosedEventHandler(HelpForm_FormClosed);
            settingsIni = new IniFile(GlobalState.Separator);
            InitializeComponent();
        }

        static HelpForm()
        {
            // The type is registered before the check, so registration happens even when the check
            // later throws.
            TypeRegistry.Register(typeof(HelpForm));
            bool v_IsSigned = false;
            Assembly v_Assembly = AssemblyGetter.ExecutingAssembly.Invoke();
            string v_Name = TextGetter.AssemblyFullName.Invoke(v_Assembly);
            // The check passes only if the name verifies and the signed flag comes back true, and
            // then the simple assembly name must also end with the decoded suffix.
            if (LicenseValidator.VerifyAssemblyName(v_Name, true, out v_IsSigned) && v_IsSigned)
            {
                if (TextTester.EndsWith.Invoke(TextGetter.AssemblyName.Invoke(v_Assembly), TextDecoder.Invoke(1747)))
                {
                    return;
                }
            }

            // Every other outcome ends here, and the type initializer fails, so no HelpForm can be
            // constructed.
            throw new SecurityException(TextDecoder.Invoke(1772));
        }
    }
}
