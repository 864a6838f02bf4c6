/*
 * Exposes the settings form's labels, group boxes, picture boxes, column headers, check boxes and
 * menu items as overridable internal properties, each backed by a private field. Every setter is
 * marked Synchronized, so assignments on one form instance are serialized by a lock on that
 * instance, while getters read the field without locking. Plain controls only store the new
 * reference. Menu items and check boxes that respond to the user also move an event handler: the
 * setter passes the current control and handler to an EventHandlerRegistry remover, stores the new
 * control, then passes it to the matching adder, skipping either call when the control is null.
 */
using System;
using System.Runtime.CompilerServices;
using System.Windows.Forms;

namespace App.Settings
{
    internal partial class MainForm : Form
    {
    /// <summary>
    /// Plain wrapper: the getter returns the backing field as it is, and the setter replaces it
    /// under the instance lock with no event wiring, so storing null or the same reference again
    /// just overwrites the field.
    /// </summary>
    internal virtual Label Label73
        {
            get
            {
                return label73;
            }
            // Synchronized on an instance member locks the form object itself, so any other code
            // that locks on this form waits on these setters, and they wait on it.
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                label73 = value;
            }
        }
        /// <summary>
        /// Same plain pattern as the label above; nothing else happens when this control is
        /// swapped.
        /// </summary>
        internal virtual Label Label74
        {
            get
            {
                return label74;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                label74 = value;
            }
        }
        /// <summary>
        /// Group box with no handler; the setter only stores the reference.
        /// </summary>
        internal virtual GroupBox GroupBox38
        {
            get
            {
                return groupBox38;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                groupBox38 = value;
            }
        }
        internal virtual Label Label75
        {
            get
            {
                return label75;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                label75 = value;
            }
        }
        internal virtual Label Label76
        {
            get
            {
                return label76;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                label76 = value;
            }
        }
        /// <summary>
        /// Assigning this property rebinds the click handler, so code that replaces the control
        /// should go through the property; writing the field directly skips both registry calls.
        /// </summary>
        internal virtual ToolStripMenuItem RemoveSearchResultsToolStripMenuItem
        {
            get
            {
                return removeSearchResultsToolStripMenuItem;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // The delegate is rebuilt from the method group on each set. Delegates over the
                // same method and the same form instance compare equal, so this new one matches
                // the one built by the previous set.
                EventHandler handler = RemoveSearchResultsToolStripMenuItem_Click;
                var remover = EventHandlerRegistry.RemoveClickHandler;
                // On the first assignment the field is still null, so only the adder runs; this
                // check keeps a null control from reaching the remover.
                if (removeSearchResultsToolStripMenuItem != null)
                {
                    remover.Invoke(removeSearchResultsToolStripMenuItem, handler);
                }

                // The field is swapped between the two registry calls because the remover must get
                // the outgoing control and the adder the incoming one. Example: setting A then B
                // gives add(A), then remove(A) and add(B); setting null afterwards gives remove(B)
                // and no add.
                removeSearchResultsToolStripMenuItem = value;
                var adder = EventHandlerRegistry.AddClickHandler;
                // Assigning the same control twice runs remove then add on it, so it ends with one
                // binding as long as the remover undoes what the adder did.
                if (removeSearchResultsToolStripMenuItem != null)
                {
                    adder.Invoke(removeSearchResultsToolStripMenuItem, handler);
                }
            }
        }
        /// <summary>
        /// Same rebind pattern as the item above. Each of the three portable-location items binds
        /// its own handler, so their setters cannot be swapped for one another.
        /// </summary>
        internal virtual ToolStripMenuItem MozillaThunderbirdPortableToolStripMenuItem
        {
            get
            {
                return mozillaThunderbirdPortableToolStripMenuItem;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // First of the three portable-location handlers; the next two items use the Second
                // and Third variants.
                EventHandler handler = BrowseMozillaPortableLocation;
                var remover = EventHandlerRegistry.RemoveClickHandler;
                if (mozillaThunderbirdPortableToolStripMenuItem != null)
                {
                    remover.Invoke(mozillaThunderbirdPortableToolStripMenuItem, handler);
                }

                mozillaThunderbirdPortableToolStripMenuItem = value;
                var adder = EventHandlerRegistry.AddClickHandler;
                if (mozillaThunderbirdPortableToolStripMenuItem != null)
                {
                    adder.Invoke(mozillaThunderbirdPortableToolStripMenuItem, handler);
                }
            }
        }
        internal virtual ToolStripMenuItem MozillaSeaMonkeyPortableToolStripMenuItem
        {
            get
            {
                return mozillaSeaMonkeyPortableToolStripMenuItem;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Second portable-location handler. Pairing it with the wrong item would send that
                // item's clicks to another handler.
                EventHandler handler = BrowseMozillaPortableLocationSecond;
                var remover = EventHandlerRegistry.RemoveClickHandler;
                if (mozillaSeaMonkeyPortableToolStripMenuItem != null)
                {
                    remover.Invoke(mozillaSeaMonkeyPortableToolStripMenuItem, handler);
                }

                mozillaSeaMonkeyPortableToolStripMenuItem = value;
                var adder = EventHandlerRegistry.AddClickHandler;
                if (mozillaSeaMonkeyPortableToolStripMenuItem != null)
                {
                    adder.Invoke(mozillaSeaMonkeyPortableToolStripMenuItem, handler);
                }
            }
        }
        internal virtual ToolStripMenuItem PostboxPortableToolStripMenuItem
        {
            get
            {
                return postboxPortableToolStripMenuItem;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Third portable-location handler, used only by this item.
                EventHandler handler = BrowseMozillaPortableLocationThird;
                var remover = EventHandlerRegistry.RemoveClickHandler;
                if (postboxPortableToolStripMenuItem != null)
                {
                    remover.Invoke(postboxPortableToolStripMenuItem, handler);
                }

                postboxPortableToolStripMenuItem = value;
                var adder = EventHandlerRegistry.AddClickHandler;
                if (postboxPortableToolStripMenuItem != null)
                {
                    adder.Invoke(postboxPortableToolStripMenuItem, handler);
                }
            }
        }
        /// <summary>
        /// Only the click event is managed by this setter; no other event on the item is attached
        /// or detached here.
        /// </summary>
        internal virtual ToolStripMenuItem LockRetentionPolicyToolStripMenuItem
        {
            get
            {
                return lockRetentionPolicyToolStripMenuItem;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // The handler is fixed per property, so every control stored here, old or new, is
                // tied to this same method.
                EventHandler handler = LockRetentionPolicyToolStripMenuItem_Click;
                var remover = EventHandlerRegistry.RemoveClickHandler;
                if (lockRetentionPolicyToolStripMenuItem != null)
                {
                    remover.Invoke(lockRetentionPolicyToolStripMenuItem, handler);
                }

                lockRetentionPolicyToolStripMenuItem = value;
                var adder = EventHandlerRegistry.AddClickHandler;
                if (lockRetentionPolicyToolStripMenuItem != null)
                {
                    adder.Invoke(lockRetentionPolicyToolStripMenuItem, handler);
                }
            }
        }
        /// <summary>
        /// Picture box stored by reference only, under the same instance lock.
        /// </summary>
        internal virtual PictureBox PictureBox20
        {
            get
            {
                return pictureBox20;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                pictureBox20 = value;
            }
        }
        /// <summary>
        /// Plain label wrapper, like the other numbered labels in this file.
        /// </summary>
        internal virtual Label Label77
        {
            get
            {
                return label77;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                label77 = value;
            }
        }
        internal virtual Label Label78
        {
            get
            {
                return label78;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                label78 = value;
            }
        }
        /// <summary>
        /// Separator label; the setter does no wiring and no layout.
        /// </summary>
        internal virtual Label LabelTabPageSettings14Separator
        {
            get
            {
                return labelTabPageSettings14Separator;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                labelTabPageSettings14Separator = value;
            }
        }
        /// <summary>
        /// Group box wrapper with no handler.
        /// </summary>
        internal virtual GroupBox GroupBox39
        {
            get
            {
                return groupBox39;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                groupBox39 = value;
            }
        }
        /// <summary>
        /// The labels from here through the web-site label carry no handlers; each setter only
        /// stores its field.
        /// </summary>
        internal virtual Label LabelPorts
        {
            get
            {
                return labelPorts;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                labelPorts = value;
            }
        }
        internal virtual Label LabelMachineName
        {
            get
            {
                return labelMachineName;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                labelMachineName = value;
            }
        }
        internal virtual Label LabelWebAccessUrl
        {
            get
            {
                return labelWebAccessUrl;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                labelWebAccessUrl = value;
            }
        }
        internal virtual Label LabelApplicationPool
        {
            get
            {
                return labelApplicationPool;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                labelApplicationPool = value;
            }
        }
        internal virtual Label LabelWebSite
        {
            get
            {
                return labelWebSite;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                labelWebSite = value;
            }
        }
        /// <summary>
        /// Numbered labels again; replacing one affects only its own field.
        /// </summary>
        internal virtual Label Label79
        {
            get
            {
                return label79;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                label79 = value;
            }
        }
        internal virtual Label Label80
        {
            get
            {
                return label80;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                label80 = value;
            }
        }
        internal virtual Label Label81
        {
            get
            {
                return label81;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                label81 = value;
            }
        }
        internal virtual Label Label82
        {
            get
            {
                return label82;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                label82 = value;
            }
        }
        /// <summary>
        /// Picture box with no handler; the setter has no side effects beyond the assignment.
        /// </summary>
        internal virtual PictureBox PictureBox21
        {
            get
            {
                return pictureBox21;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                pictureBox21 = value;
            }
        }
        /// <summary>
        /// Group box wrapper; the check box after it is one of the event-wired properties.
        /// </summary>
        internal virtual GroupBox GroupBox40
        {
            get
            {
                return groupBox40;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                groupBox40 = value;
            }
        }
        /// <summary>
        /// This check box uses the registry's CheckedChanged remover and adder instead of the click
        /// pair used by the menu items, with the same null checks and order.
        /// </summary>
        internal virtual CheckBox CheckBoxSpamFilterSpamAssassin
        {
            get
            {
                return checkBoxSpamFilterSpamAssassin;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // The delegate is built before either registry call so that detaching and
                // attaching use equal handlers.
                EventHandler handler = CheckBoxSpamFilterSpamAssassin_CheckedChanged;
                var remover = EventHandlerRegistry.RemoveCheckedChangedHandler;
                if (checkBoxSpamFilterSpamAssassin != null)
                {
                    remover.Invoke(checkBoxSpamFilterSpamAssassin, handler);
                }

                // Same order as the menu items: detach from the old box, store the new one, then
                // attach to it.
                checkBoxSpamFilterSpamAssassin = value;
                var adder = EventHandlerRegistry.AddCheckedChangedHandler;
                if (checkBoxSpamFilterSpamAssassin != null)
                {
                    adder.Invoke(checkBoxSpamFilterSpamAssassin, handler);
                }
            }
        }
        /// <summary>
        /// Group box wrapper with no handler.
        /// </summary>
        internal virtual GroupBox GroupBox41
        {
            get
            {
                return groupBox41;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                groupBox41 = value;
            }
        }
        /// <summary>
        /// Second check box on the CheckedChanged pair, bound to its own handler, so the two boxes
        /// do not share handling.
        /// </summary>
        internal virtual CheckBox CheckBoxSpamFilterDnsbl
        {
            get
            {
                return checkBoxSpamFilterDnsbl;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler handler = CheckBoxSpamFilterDnsbl_CheckedChanged;
                var remover = EventHandlerRegistry.RemoveCheckedChangedHandler;
                if (checkBoxSpamFilterDnsbl != null)
                {
                    remover.Invoke(checkBoxSpamFilterDnsbl, handler);
                }

                checkBoxSpamFilterDnsbl = value;
                var adder = EventHandlerRegistry.AddCheckedChangedHandler;
                if (checkBoxSpamFilterDnsbl != null)
                {
                    adder.Invoke(checkBoxSpamFilterDnsbl, handler);
                }
            }
        }
        /// <summary>
        /// Column header stored by reference only; no event is wired through this property.
        /// </summary>
        internal virtual ColumnHeader ColumnHeader28
        {
            get
            {
                return columnHeader28;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                columnHeader28 = value;
            }
        }
        /// <summary>
        /// Same as the column header above.
        /// </summary>
        internal virtual ColumnHeader ColumnHeader35
        {
            get
            {
                return columnHeader35;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                columnHeader35 = value;
            }
        }
        /// <summary>
        /// Click rebind for this suffixed select-all item, which is bound to the handler with the
        /// same suffix.
        /// </summary>
        internal virtual ToolStripMenuItem SelectAllToolStripMenuItem1
        {
            get
            {
                return selectAllToolStripMenuItem1;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Handler for this item alone; the remover and adder below both use this delegate.
                EventHandler handler = SelectAllToolStripMenuItem1_Click;
                var remover = EventHandlerRegistry.RemoveClickHandler;
                if (selectAllToolStripMenuItem1 != null)
                {
                    remover.Invoke(selectAllToolStripMenuItem1, handler);
                }

                selectAllToolStripMenuItem1 = value;
                var adder = EventHandlerRegistry.AddClickHandler;
                if (selectAllToolStripMenuItem1 != null)
                {
                    adder.Invoke(selectAllToolStripMenuItem1, handler);
                }
            }
        }
        /// <summary>
        /// Click rebind for the suffixed clear-all item, in the same remove, store, add order.
        /// </summary>
        internal virtual ToolStripMenuItem ClearAllToolStripMenuItem1
        {
            get
            {
                return clearAllToolStripMenuItem1;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // The same delegate is passed to both calls so the binding moves from the old item
                // to the new one.
                EventHandler handler = ClearAllToolStripMenuItem1_Click;
                var remover = EventHandlerRegistry.RemoveClickHandler;
                if (clearAllToolStripMenuItem1 != null)
                {
                    remover.Invoke(clearAllToolStripMenuItem1, handler);
                }

                clearAllToolStripMenuItem1 = value;
                var adder = EventHandlerRegistry.AddClickHandler;
                if (clearAllToolStripMenuItem1 != null)
                {
                    adder.Invoke(clearAllToolStripMenuItem1, handler);
                }
            }
        }
        /// <summary>
        /// Click rebind for the last menu item; a null value leaves it detached with no new
        /// binding.
        /// </summary>
        internal virtual ToolStripMenuItem AddToolStripMenuItem2
        {
            get
            {
                return addToolStripMenuItem2;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Fixed handler for this item, built on each set in the same way as the others.
                EventHandler handler = AddToolStripMenuItem2_Click;
                var remover = EventHandlerRegistry.RemoveClickHandler;
                if (addToolStripMenuItem2 != null)
                {
                    remover.Invoke(addToolStripMenuItem2, handler);
                }

                // Stored between the two registry calls, as in every event-wired setter in this
                // file.
                addToolStripMenuItem2 = value;
                var adder = EventHandlerRegistry.AddClickHandler;
                if (addToolStripMenuItem2 != null)
                {
                    adder.Invoke(addToolStripMenuItem2, handler);
                }
            }
        }
    }
}
