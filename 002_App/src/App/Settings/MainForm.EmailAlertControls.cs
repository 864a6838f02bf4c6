/*
 * Exposes form controls (check boxes, labels, group boxes, picture boxes, column headers and menu
 * items) as virtual properties over their backing fields, so that assigning a control also moves
 * its event handler onto it. Setters for controls that need behaviour first detach a handler from
 * the control currently held, then store the new control, then attach the same handler to it. As a
 * result, only the control held at the moment raises the form's handler. The remaining properties
 * only read and write their field. Each setter is marked Synchronized, which takes a lock on the
 * form instance for the whole assignment.
 */
namespace App.Settings
{
    partial class MainForm : global::System.Windows.Forms.Form
    {
        /// <summary>
        /// Holds the check box whose CheckedChanged event runs SaveNotifyOnCompletion. The getter
        /// returns the field without locking, so a read can overlap a setter running on another
        /// thread.
        /// </summary>
        virtual internal global::System.Windows.Forms.CheckBox CheckBoxEmailAlertsNotifyOnCompletion
        {
            get
            {
                return checkBoxEmailAlertsNotifyOnCompletion;
            }
            // Synchronized on an instance member locks on this form, so two assignments to any of
            // these properties cannot interleave their detach, store and attach steps.
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                // A fresh delegate is built on each set, but delegates over the same method and
                // target compare equal, so removing this one unhooks the instance attached by the
                // previous set.
                global::System.EventHandler handler = new global::System.EventHandler(SaveNotifyOnCompletion);
                // Reads through the getter, which still returns the old control at this point. On
                // the first assignment the field is null and the detach step is skipped.
                if (CheckBoxEmailAlertsNotifyOnCompletion != null)
                {
                    // Without this removal, replacing control A with control B would leave A still
                    // calling SaveNotifyOnCompletion. Example: set A, then set B; A is detached
                    // here and only B stays wired.
                    CheckBoxEmailAlertsNotifyOnCompletion.CheckedChanged -= handler;
                }

                // Storing before the second check makes the getter below return the new control.
                // Assigning null therefore leaves no control wired to the handler.
                checkBoxEmailAlertsNotifyOnCompletion = value;
                // Reassigning the same control detaches and then re-attaches it, so it ends with
                // one subscription rather than two.
                if (CheckBoxEmailAlertsNotifyOnCompletion != null)
                {
                    CheckBoxEmailAlertsNotifyOnCompletion.CheckedChanged += handler;
                }
            }
        }

        /// <summary>
        /// Check box whose CheckedChanged event runs ApplySslPortDefault. It is rewired with the
        /// same detach, store, attach order as the other handled controls.
        /// </summary>
        virtual internal global::System.Windows.Forms.CheckBox CheckBoxEmailAlertsSsl
        {
            get
            {
                return checkBoxEmailAlertsSsl;
            }
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                // The handler is tied to this form instance, so only subscriptions made by this
                // form are removed when the control is swapped.
                global::System.EventHandler handler = new global::System.EventHandler(ApplySslPortDefault);
                if (CheckBoxEmailAlertsSsl != null)
                {
                    CheckBoxEmailAlertsSsl.CheckedChanged -= handler;
                }

                checkBoxEmailAlertsSsl = value;
                if (CheckBoxEmailAlertsSsl != null)
                {
                    CheckBoxEmailAlertsSsl.CheckedChanged += handler;
                }
            }
        }

        /// <summary>
        /// Plain accessor with no event wiring. The setter only stores the reference, although it
        /// still takes the instance lock.
        /// </summary>
        virtual internal global::System.Windows.Forms.Label Label32
        {
            get
            {
                return label32;
            }
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                label32 = value;
            }
        }

        virtual internal global::System.Windows.Forms.Label Label22
        {
            get
            {
                return label22;
            }
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                label22 = value;
            }
        }

        /// <summary>
        /// Group box whose Enter event, not a click or change event, calls RefreshSettingsPanel.
        /// </summary>
        virtual internal global::System.Windows.Forms.GroupBox GroupBox32
        {
            get
            {
                return groupBox32;
            }
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                // RefreshSettingsPanel runs through the EventHandler signature, so it receives the
                // group box as sender and an EventArgs.
                global::System.EventHandler handler = new global::System.EventHandler(RefreshSettingsPanel);
                if (GroupBox32 != null)
                {
                    // Detaching before the swap keeps a group box that has been replaced from
                    // refreshing the panel when it gains focus.
                    GroupBox32.Enter -= handler;
                }

                groupBox32 = value;
                if (GroupBox32 != null)
                {
                    GroupBox32.Enter += handler;
                }
            }
        }

        /// <summary>
        /// Menu item whose Click event calls OnProductSiteClick. It follows the same swap rules as
        /// the other handled controls.
        /// </summary>
        virtual internal global::System.Windows.Forms.ToolStripMenuItem MailShelfsWebsiteToolStripMenuItem
        {
            get
            {
                return mailShelfsWebsiteToolStripMenuItem;
            }
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                // Built from OnProductSiteClick, so the handler must keep the (object, EventArgs)
                // signature for this delegate to compile.
                global::System.EventHandler handler = new global::System.EventHandler(OnProductSiteClick);
                if (MailShelfsWebsiteToolStripMenuItem != null)
                {
                    MailShelfsWebsiteToolStripMenuItem.Click -= handler;
                }

                mailShelfsWebsiteToolStripMenuItem = value;
                if (MailShelfsWebsiteToolStripMenuItem != null)
                {
                    MailShelfsWebsiteToolStripMenuItem.Click += handler;
                }
            }
        }

        /// <summary>
        /// Plain picture box accessor. It attaches no handler, so replacing the control changes no
        /// behaviour here.
        /// </summary>
        virtual internal global::System.Windows.Forms.PictureBox PictureBox2
        {
            get
            {
                return pictureBox2;
            }
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                pictureBox2 = value;
            }
        }

        virtual internal global::System.Windows.Forms.Label Label62
        {
            get
            {
                return label62;
            }
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                label62 = value;
            }
        }

        virtual internal global::System.Windows.Forms.Label Label63
        {
            get
            {
                return label63;
            }
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                label63 = value;
            }
        }

        virtual internal global::System.Windows.Forms.Label LabelTabPageSettings10Separator
        {
            get
            {
                return labelTabPageSettings10Separator;
            }
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                labelTabPageSettings10Separator = value;
            }
        }

        virtual internal global::System.Windows.Forms.Label Label64
        {
            get
            {
                return label64;
            }
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                label64 = value;
            }
        }

        /// <summary>
        /// Column header accessor with no events. The setter stores the reference and nothing else.
        /// </summary>
        virtual internal global::System.Windows.Forms.ColumnHeader ColumnHeader27
        {
            get
            {
                return columnHeader27;
            }
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                columnHeader27 = value;
            }
        }

        virtual internal global::System.Windows.Forms.GroupBox GroupBox33
        {
            get
            {
                return groupBox33;
            }
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                groupBox33 = value;
            }
        }

        virtual internal global::System.Windows.Forms.Label Label65
        {
            get
            {
                return label65;
            }
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                label65 = value;
            }
        }

        virtual internal global::System.Windows.Forms.Label Label67
        {
            get
            {
                return label67;
            }
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                label67 = value;
            }
        }

        virtual internal global::System.Windows.Forms.Label Label66
        {
            get
            {
                return label66;
            }
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                label66 = value;
            }
        }

        /// <summary>
        /// Menu item whose Click event calls OpenToolStripMenuItem_Click.
        /// </summary>
        virtual internal global::System.Windows.Forms.ToolStripMenuItem OpenToolStripMenuItem
        {
            get
            {
                return openToolStripMenuItem;
            }
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                // Because the getter is used for the null checks, a subclass that overrides this
                // virtual property would change which control gets detached and attached.
                global::System.EventHandler handler = new global::System.EventHandler(OpenToolStripMenuItem_Click);
                if (OpenToolStripMenuItem != null)
                {
                    OpenToolStripMenuItem.Click -= handler;
                }

                openToolStripMenuItem = value;
                if (OpenToolStripMenuItem != null)
                {
                    OpenToolStripMenuItem.Click += handler;
                }
            }
        }

        /// <summary>
        /// Menu item whose Click event calls DeleteToolStripMenuItem3_Click. Swapping in a new item
        /// moves the delete action to it and removes it from the old one.
        /// </summary>
        virtual internal global::System.Windows.Forms.ToolStripMenuItem DeleteToolStripMenuItem3
        {
            get
            {
                return deleteToolStripMenuItem3;
            }
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                global::System.EventHandler handler = new global::System.EventHandler(DeleteToolStripMenuItem3_Click);
                if (DeleteToolStripMenuItem3 != null)
                {
                    DeleteToolStripMenuItem3.Click -= handler;
                }

                deleteToolStripMenuItem3 = value;
                if (DeleteToolStripMenuItem3 != null)
                {
                    DeleteToolStripMenuItem3.Click += handler;
                }
            }
        }

        /// <summary>
        /// Check box whose CheckedChanged event runs SaveNotifyOnUpdates. It is wired separately
        /// from the completion check box, so each saves through its own handler.
        /// </summary>
        virtual internal global::System.Windows.Forms.CheckBox CheckBoxEmailAlertsNotifyOnUpdates
        {
            get
            {
                return checkBoxEmailAlertsNotifyOnUpdates;
            }
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                // CheckedChanged is raised when Checked is set in code as well as by the user, so
                // SaveNotifyOnUpdates can also run when the form sets the box itself.
                global::System.EventHandler handler = new global::System.EventHandler(SaveNotifyOnUpdates);
                if (CheckBoxEmailAlertsNotifyOnUpdates != null)
                {
                    CheckBoxEmailAlertsNotifyOnUpdates.CheckedChanged -= handler;
                }

                checkBoxEmailAlertsNotifyOnUpdates = value;
                if (CheckBoxEmailAlertsNotifyOnUpdates != null)
                {
                    CheckBoxEmailAlertsNotifyOnUpdates.CheckedChanged += handler;
                }
            }
        }

        /// <summary>
        /// Menu item whose Click event calls RefreshToolStripMenuItem_Click. It is separate from
        /// RefreshToolStripMenuItem1, which has its own handler.
        /// </summary>
        virtual internal global::System.Windows.Forms.ToolStripMenuItem RefreshToolStripMenuItem
        {
            get
            {
                return refreshToolStripMenuItem;
            }
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                global::System.EventHandler handler = new global::System.EventHandler(RefreshToolStripMenuItem_Click);
                if (RefreshToolStripMenuItem != null)
                {
                    RefreshToolStripMenuItem.Click -= handler;
                }

                refreshToolStripMenuItem = value;
                if (RefreshToolStripMenuItem != null)
                {
                    RefreshToolStripMenuItem.Click += handler;
                }
            }
        }

        /// <summary>
        /// Second refresh menu item, wired to RefreshToolStripMenuItem1_Click rather than sharing
        /// the handler above.
        /// </summary>
        virtual internal global::System.Windows.Forms.ToolStripMenuItem RefreshToolStripMenuItem1
        {
            get
            {
                return refreshToolStripMenuItem1;
            }
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                // The subscription follows this property's own field, so replacing one refresh
                // item leaves the other refresh item's wiring alone.
                global::System.EventHandler handler = new global::System.EventHandler(RefreshToolStripMenuItem1_Click);
                if (RefreshToolStripMenuItem1 != null)
                {
                    RefreshToolStripMenuItem1.Click -= handler;
                }

                refreshToolStripMenuItem1 = value;
                if (RefreshToolStripMenuItem1 != null)
                {
                    RefreshToolStripMenuItem1.Click += handler;
                }
            }
        }

        /// <summary>
        /// Plain label accessor. Any count text shown in it is set elsewhere, not by this property.
        /// </summary>
        virtual internal global::System.Windows.Forms.Label LabelProfilesCount
        {
            get
            {
                return labelProfilesCount;
            }
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                labelProfilesCount = value;
            }
        }

        virtual internal global::System.Windows.Forms.Label LabelResultsCount
        {
            get
            {
                return labelResultsCount;
            }
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                labelResultsCount = value;
            }
        }

        /// <summary>
        /// Menu item whose Click event calls NewArchiveToolStripMenuItem_Click. Its wiring lives in
        /// the setter, so the handler takes effect only once a control has been assigned through
        /// this property.
        /// </summary>
        virtual internal global::System.Windows.Forms.ToolStripMenuItem NewArchiveToolStripMenuItem
        {
            get
            {
                return newArchiveToolStripMenuItem;
            }
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                global::System.EventHandler handler = new global::System.EventHandler(NewArchiveToolStripMenuItem_Click);
                if (NewArchiveToolStripMenuItem != null)
                {
                    NewArchiveToolStripMenuItem.Click -= handler;
                }

                newArchiveToolStripMenuItem = value;
                if (NewArchiveToolStripMenuItem != null)
                {
                    NewArchiveToolStripMenuItem.Click += handler;
                }
            }
        }

        /// <summary>
        /// Plain group box accessor. Unlike GroupBox32, it has no Enter handler.
        /// </summary>
        virtual internal global::System.Windows.Forms.GroupBox GroupBox36
        {
            get
            {
                return groupBox36;
            }
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                groupBox36 = value;
            }
        }

        /// <summary>
        /// Column header accessor with no events. The setter only replaces the stored reference.
        /// </summary>
        virtual internal global::System.Windows.Forms.ColumnHeader ColumnHeaderTags
        {
            get
            {
                return columnHeaderTags;
            }
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                columnHeaderTags = value;
            }
        }

        /// <summary>
        /// Menu item whose Click event calls MarkToolStripMenuItem_Click.
        /// </summary>
        virtual internal global::System.Windows.Forms.ToolStripMenuItem MarkToolStripMenuItem
        {
            get
            {
                return markToolStripMenuItem;
            }
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                // The detach step is harmless when the handler was never attached, since removing
                // an absent delegate from an event leaves it unchanged.
                global::System.EventHandler handler = new global::System.EventHandler(MarkToolStripMenuItem_Click);
                if (MarkToolStripMenuItem != null)
                {
                    MarkToolStripMenuItem.Click -= handler;
                }

                markToolStripMenuItem = value;
                if (MarkToolStripMenuItem != null)
                {
                    MarkToolStripMenuItem.Click += handler;
                }
            }
        }

        /// <summary>
        /// Plain picture box accessor, with a lock-taking setter and no handler.
        /// </summary>
        virtual internal global::System.Windows.Forms.PictureBox PictureBox7
        {
            get
            {
                return pictureBox7;
            }
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                pictureBox7 = value;
            }
        }

        virtual internal global::System.Windows.Forms.Label Label70
        {
            get
            {
                return label70;
            }
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                label70 = value;
            }
        }

        virtual internal global::System.Windows.Forms.Label Label71
        {
            get
            {
                return label71;
            }
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                label71 = value;
            }
        }

        /// <summary>
        /// Plain label accessor. The setter swaps the reference and wires nothing.
        /// </summary>
        virtual internal global::System.Windows.Forms.Label LabelTabPageSettings12Separator
        {
            get
            {
                return labelTabPageSettings12Separator;
            }
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                labelTabPageSettings12Separator = value;
            }
        }

        /// <summary>
        /// Plain group box accessor. It attaches no Enter handler, so swapping it does not refresh
        /// any panel.
        /// </summary>
        virtual internal global::System.Windows.Forms.GroupBox GroupBox37
        {
            get
            {
                return groupBox37;
            }
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                groupBox37 = value;
            }
        }

        /// <summary>
        /// Plain label accessor. Like the other plain accessors here, it only stores and returns
        /// its field under the instance lock.
        /// </summary>
        virtual internal global::System.Windows.Forms.Label Label72
        {
            get
            {
                return label72;
            }
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                label72 = value;
            }
        }
    }
}
