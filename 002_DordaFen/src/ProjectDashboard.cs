/*
 * Holds a form's toolbar controls in internal virtual properties over backing fields. The property
 * names fall into FillBy groups for project customer, customer mobile, supervaisor, assigned
 * persons and ref no, each paired with branch inputs and, in some groups, status inputs. Controls
 * are assigned through each property's setter. For the eight button properties, that setter also
 * moves the button's Click handler off the old control and onto the new one, so the handler
 * follows whatever the field holds. The strip, label and text box setters only store. Every setter
 * is Synchronized and locks on the form instance, while the getters read their field without a
 * lock.
 */
using System;
using System.Data.SqlClient;
using System.Diagnostics;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace DordaFen
{
    [DesignerGenerated()]
    public partial class ProjectDashboard : System.Windows.Forms.Form
    {
        /// <summary>
        /// Button property whose setter keeps exactly one subscription of
        /// FillByProjectCustomerProjBranchProjectStatusToolStripButton_Click on the button now
        /// stored, provided nothing else adds that handler. Assign through this property rather
        /// than the backing field. Writing the field directly skips the remove and add steps, which
        /// leaves the handler on the old button and none on the new one.
        /// </summary>
        internal virtual System.Windows.Forms.ToolStripButton FillByProjectCustomerProjBranchProjectStatusToolStripButton
        {
            // DebuggerNonUserCode marks this accessor as non-user code, so with Just My Code
            // enabled the debugger steps past it.
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                // The setter allows the field to hold null, so this getter can return null and
                // callers should check before touching the button.
                return _FillByProjectCustomerProjBranchProjectStatusToolStripButton;
            }

            // Synchronized takes a lock on the form instance for the whole setter. Two threads
            // assigning this or any other synchronized setter of the same form therefore cannot
            // interleave the remove, store and add steps.
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                // A new delegate is built on every set, yet the removal below still finds the one
                // added last time, because delegates compare equal when their target and method
                // match.
                EventHandler obj = new EventHandler(FillByProjectCustomerProjBranchProjectStatusToolStripButton_Click);
                // Captures the outgoing button before the field is overwritten; without this step
                // the replaced control would keep raising the handler.
                System.Windows.Forms.ToolStripButton button = _FillByProjectCustomerProjBranchProjectStatusToolStripButton;
                // Guards an empty field. Removing a handler from a button that never had it is
                // harmless, but using -= on a null reference would throw NullReferenceException.
                if (button != null)
                    button.Click -= obj;
                // The field changes only after the old button has been unhooked and before the new
                // one is hooked, so the two buttons are never subscribed at the same time.
                _FillByProjectCustomerProjBranchProjectStatusToolStripButton = value;
                // Reads the field back so the handler goes onto exactly the control that was just
                // stored.
                button = _FillByProjectCustomerProjBranchProjectStatusToolStripButton;
                // Worked case: assign button A, then button B, and A ends with no handler while B
                // has one. Assigning null next removes it from B and adds nothing. Assigning A
                // twice in a row removes and re-adds the handler, so A still has exactly one.
                if (button != null)
                    button.Click += obj;
            }
        }

        /// <summary>
        /// Strip property with a store-only setter that wires no event, so replacing the strip
        /// changes only which object this property returns. The label, text box and button
        /// properties that follow share its FillByProjectCustomerMobileProjBranch name stem.
        /// </summary>
        internal virtual ToolStrip FillByProjectCustomerMobileProjBranchToolStrip
        {
            [DebuggerNonUserCode]
            get
            {
                return _FillByProjectCustomerMobileProjBranchToolStrip;
            }

            // These attributes appear in the opposite order from the label and text box setters.
            // Attribute order has no effect, and this setter still locks on the form.
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode]
            set
            {
                // A single reference store; the lock still makes it wait while any other
                // synchronized setter on this form is running.
                _FillByProjectCustomerMobileProjBranchToolStrip = value;
            }
        }

        /// <summary>
        /// The setter does nothing beyond saving the label, so this code never hides, moves or
        /// disposes a replaced label.
        /// </summary>
        internal virtual ToolStripLabel ProjectCustomerMobileToolStripLabel1
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ProjectCustomerMobileToolStripLabel1;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _ProjectCustomerMobileToolStripLabel1 = value;
            }
        }

        /// <summary>
        /// Text box for this group's customer mobile input. Its setter wires no event, so code that
        /// wants the typed value must read it from the control this getter returns at that moment.
        /// </summary>
        internal virtual ToolStripTextBox ProjectCustomerMobileToolStripTextBox1
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ProjectCustomerMobileToolStripTextBox1;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _ProjectCustomerMobileToolStripTextBox1 = value;
            }
        }

        internal virtual ToolStripLabel ProjBranchToolStripLabel10
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ProjBranchToolStripLabel10;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _ProjBranchToolStripLabel10 = value;
            }
        }

        /// <summary>
        /// The ProjBranch text boxes carry suffixes 10 through 17, and each has its own property
        /// and field, so assigning to one never affects another.
        /// </summary>
        internal virtual ToolStripTextBox ProjBranchToolStripTextBox10
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ProjBranchToolStripTextBox10;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _ProjBranchToolStripTextBox10 = value;
            }
        }

        /// <summary>
        /// Because the property is virtual, a derived form can override it. An override that does
        /// not call this setter also skips the rewiring, so
        /// FillByProjectCustomerMobileProjBranchToolStripButton_Click stays on the old button and
        /// never reaches the new one.
        /// </summary>
        internal virtual ToolStripButton FillByProjectCustomerMobileProjBranchToolStripButton
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                // The getter takes no lock, so a read on another thread while a set is running may
                // see either the old button or the new one.
                return _FillByProjectCustomerMobileProjBranchToolStripButton;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                // The handler is named directly here. It must keep the (object, EventArgs)
                // signature that EventHandler requires, and renaming the method means updating
                // this line.
                EventHandler obj = new EventHandler(FillByProjectCustomerMobileProjBranchToolStripButton_Click);
                ToolStripButton button = _FillByProjectCustomerMobileProjBranchToolStripButton;
                // If this handler had been added to the same button twice, one -= removes only the
                // last occurrence. After being replaced, that button would still fire the handler
                // once per click.
                if (button != null)
                    button.Click -= obj;
                // Assigning null clears the field after unhooking, and the null check below then
                // adds nothing, so no button raises this handler until another one is assigned.
                _FillByProjectCustomerMobileProjBranchToolStripButton = value;
                button = _FillByProjectCustomerMobileProjBranchToolStripButton;
                if (button != null)
                    button.Click += obj;
            }
        }

        /// <summary>
        /// Status variant of the customer mobile group, with customer mobile, branch and status
        /// label and text box properties followed by a wired button.
        /// </summary>
        internal virtual ToolStrip FillByProjectCustomerMobileProjBranchProjectStatusToolStrip
        {
            [DebuggerNonUserCode]
            get
            {
                return _FillByProjectCustomerMobileProjBranchProjectStatusToolStrip;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode]
            set
            {
                // Like the other strip setters, this one only stores and subscribes none of the
                // strip's own events.
                _FillByProjectCustomerMobileProjBranchProjectStatusToolStrip = value;
            }
        }

        internal virtual ToolStripLabel ProjectCustomerMobileToolStripLabel2
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ProjectCustomerMobileToolStripLabel2;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _ProjectCustomerMobileToolStripLabel2 = value;
            }
        }

        /// <summary>
        /// The mobile input here has suffix 2, which separates it from the suffix 1 box in the
        /// group without status; the two are independent controls with separate fields.
        /// </summary>
        internal virtual ToolStripTextBox ProjectCustomerMobileToolStripTextBox2
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ProjectCustomerMobileToolStripTextBox2;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _ProjectCustomerMobileToolStripTextBox2 = value;
            }
        }

        internal virtual ToolStripLabel ProjBranchToolStripLabel11
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ProjBranchToolStripLabel11;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _ProjBranchToolStripLabel11 = value;
            }
        }

        internal virtual ToolStripTextBox ProjBranchToolStripTextBox11
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ProjBranchToolStripTextBox11;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _ProjBranchToolStripTextBox11 = value;
            }
        }

        internal virtual ToolStripLabel ProjectStatusToolStripLabel6
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ProjectStatusToolStripLabel6;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _ProjectStatusToolStripLabel6 = value;
            }
        }

        /// <summary>
        /// ProjectStatus text boxes run from 6 to 9, one per status group, and each setter only
        /// stores.
        /// </summary>
        internal virtual ToolStripTextBox ProjectStatusToolStripTextBox6
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ProjectStatusToolStripTextBox6;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _ProjectStatusToolStripTextBox6 = value;
            }
        }

        /// <summary>
        /// If the same button object were assigned both here and to
        /// FillByProjectCustomerMobileProjBranchToolStripButton, it would carry both handlers, and
        /// one click would run both in the order they were added.
        /// </summary>
        internal virtual ToolStripButton FillByProjectCustomerMobileProjBranchProjectStatusToolStripButton
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _FillByProjectCustomerMobileProjBranchProjectStatusToolStripButton;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                // Constructing the delegate binds it to this form instance, so the handler always
                // runs with this form as its target.
                EventHandler obj = new EventHandler(FillByProjectCustomerMobileProjBranchProjectStatusToolStripButton_Click);
                ToolStripButton button = _FillByProjectCustomerMobileProjBranchProjectStatusToolStripButton;
                // Removal happens before the field is overwritten. Reversing these steps would
                // lose the reference to the old button and leave its subscription in place.
                if (button != null)
                    button.Click -= obj;
                // Assigning the button that is already stored is not skipped: the handler is
                // removed and re-added, so the subscription count stays at one instead of growing.
                _FillByProjectCustomerMobileProjBranchProjectStatusToolStripButton = value;
                button = _FillByProjectCustomerMobileProjBranchProjectStatusToolStripButton;
                // Only a non-null new button gets the handler; leaving the field null is a valid
                // state.
                if (button != null)
                    button.Click += obj;
            }
        }

        /// <summary>
        /// Strip for the supervaisor and branch group; its setter only stores, as every strip
        /// setter here does.
        /// </summary>
        internal virtual ToolStrip FillByProjectSupervaisorProjBranchToolStrip
        {
            [DebuggerNonUserCode]
            get
            {
                return _FillByProjectSupervaisorProjBranchToolStrip;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode]
            set
            {
                _FillByProjectSupervaisorProjBranchToolStrip = value;
            }
        }

        internal virtual ToolStripLabel ProjectSupervaisorToolStripLabel1
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ProjectSupervaisorToolStripLabel1;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _ProjectSupervaisorToolStripLabel1 = value;
            }
        }

        /// <summary>
        /// Supervaisor input for the group without status; the setter stores the control and
        /// attaches no handler.
        /// </summary>
        internal virtual ToolStripTextBox ProjectSupervaisorToolStripTextBox1
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ProjectSupervaisorToolStripTextBox1;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _ProjectSupervaisorToolStripTextBox1 = value;
            }
        }

        internal virtual ToolStripLabel ProjBranchToolStripLabel12
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ProjBranchToolStripLabel12;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _ProjBranchToolStripLabel12 = value;
            }
        }

        internal virtual ToolStripTextBox ProjBranchToolStripTextBox12
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ProjBranchToolStripTextBox12;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _ProjBranchToolStripTextBox12 = value;
            }
        }

        /// <summary>
        /// The setter only unhooks the old button. It does not remove that button from any strip or
        /// dispose it, so a replaced button stays where it was, just without this Click handler.
        /// </summary>
        internal virtual ToolStripButton FillByProjectSupervaisorProjBranchToolStripButton
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _FillByProjectSupervaisorProjBranchToolStripButton;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                // Builds the delegate for FillByProjectSupervaisorProjBranchToolStripButton_Click,
                // which must exist on this form for this line to compile.
                EventHandler obj = new EventHandler(FillByProjectSupervaisorProjBranchToolStripButton_Click);
                ToolStripButton button = _FillByProjectSupervaisorProjBranchToolStripButton;
                if (button != null)
                    button.Click -= obj;
                // While the field changes here, the lock keeps other synchronized setters on this
                // form waiting, but the unlocked getter can still read the field at this moment.
                _FillByProjectSupervaisorProjBranchToolStripButton = value;
                button = _FillByProjectSupervaisorProjBranchToolStripButton;
                // After this step, a click on the stored button calls the handler once, as long as
                // no other code attached it to the same control.
                if (button != null)
                    button.Click += obj;
            }
        }

        /// <summary>
        /// Supervaisor group with status, laid out like the customer mobile status group:
        /// supervaisor, branch and status inputs, then a wired button.
        /// </summary>
        internal virtual ToolStrip FillByProjectSupervaisorProjBranchProjectStatusToolStrip
        {
            [DebuggerNonUserCode]
            get
            {
                return _FillByProjectSupervaisorProjBranchProjectStatusToolStrip;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode]
            set
            {
                _FillByProjectSupervaisorProjBranchProjectStatusToolStrip = value;
            }
        }

        internal virtual ToolStripLabel ProjectSupervaisorToolStripLabel2
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ProjectSupervaisorToolStripLabel2;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _ProjectSupervaisorToolStripLabel2 = value;
            }
        }

        internal virtual ToolStripTextBox ProjectSupervaisorToolStripTextBox2
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ProjectSupervaisorToolStripTextBox2;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _ProjectSupervaisorToolStripTextBox2 = value;
            }
        }

        internal virtual ToolStripLabel ProjBranchToolStripLabel13
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ProjBranchToolStripLabel13;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _ProjBranchToolStripLabel13 = value;
            }
        }

        internal virtual ToolStripTextBox ProjBranchToolStripTextBox13
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ProjBranchToolStripTextBox13;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _ProjBranchToolStripTextBox13 = value;
            }
        }

        internal virtual ToolStripLabel ProjectStatusToolStripLabel7
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ProjectStatusToolStripLabel7;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _ProjectStatusToolStripLabel7 = value;
            }
        }

        /// <summary>
        /// Status text box number 7 belongs to the supervaisor status group and, like the other
        /// text boxes, has no event wiring.
        /// </summary>
        internal virtual ToolStripTextBox ProjectStatusToolStripTextBox7
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ProjectStatusToolStripTextBox7;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _ProjectStatusToolStripTextBox7 = value;
            }
        }

        /// <summary>
        /// Each button setter moves only its own handler. Worked case: with A here (handler H1) and
        /// B in the supervaisor-only property (H2), setting this property to B leaves B with H1 and
        /// H2 and A with none. Setting the other property to A then moves H2, so B keeps H1 and A
        /// gets H2.
        /// </summary>
        internal virtual ToolStripButton FillByProjectSupervaisorProjBranchProjectStatusToolStripButton
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _FillByProjectSupervaisorProjBranchProjectStatusToolStripButton;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                // The delegate's target is this form, so the same method bound to a different form
                // instance would not compare equal and would not be removed here.
                EventHandler obj = new EventHandler(FillByProjectSupervaisorProjBranchProjectStatusToolStripButton_Click);
                ToolStripButton button = _FillByProjectSupervaisorProjBranchProjectStatusToolStripButton;
                // Unhooking comes first, so a click on the old button after this point no longer
                // runs the handler.
                if (button != null)
                    button.Click -= obj;
                _FillByProjectSupervaisorProjBranchProjectStatusToolStripButton = value;
                button = _FillByProjectSupervaisorProjBranchProjectStatusToolStripButton;
                // A new button that already had this handler attached elsewhere would end up with
                // two subscriptions and run the handler twice per click.
                if (button != null)
                    button.Click += obj;
            }
        }

        /// <summary>
        /// Strip for the assigned persons and branch group, whose input pairs use suffixes 1 and
        /// 14.
        /// </summary>
        internal virtual ToolStrip FillByProjectAssignedPersonsProjBranchToolStrip
        {
            [DebuggerNonUserCode]
            get
            {
                return _FillByProjectAssignedPersonsProjBranchToolStrip;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode]
            set
            {
                _FillByProjectAssignedPersonsProjBranchToolStrip = value;
            }
        }

        internal virtual ToolStripLabel ProjectAssignedPersonsToolStripLabel1
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ProjectAssignedPersonsToolStripLabel1;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _ProjectAssignedPersonsToolStripLabel1 = value;
            }
        }

        internal virtual ToolStripTextBox ProjectAssignedPersonsToolStripTextBox1
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ProjectAssignedPersonsToolStripTextBox1;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _ProjectAssignedPersonsToolStripTextBox1 = value;
            }
        }

        internal virtual ToolStripLabel ProjBranchToolStripLabel14
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ProjBranchToolStripLabel14;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _ProjBranchToolStripLabel14 = value;
            }
        }

        internal virtual ToolStripTextBox ProjBranchToolStripTextBox14
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ProjBranchToolStripTextBox14;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _ProjBranchToolStripTextBox14 = value;
            }
        }

        /// <summary>
        /// Assigned persons button for the group without status. Its setter reads and writes only
        /// its own field, so it never touches the status group's button.
        /// </summary>
        internal virtual ToolStripButton FillByProjectAssignedPersonsProjBranchToolStripButton
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _FillByProjectAssignedPersonsProjBranchToolStripButton;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                EventHandler obj = new EventHandler(FillByProjectAssignedPersonsProjBranchToolStripButton_Click);
                ToolStripButton button = _FillByProjectAssignedPersonsProjBranchToolStripButton;
                // This check covers both a field that has not been set yet and an earlier
                // assignment of null.
                if (button != null)
                    button.Click -= obj;
                _FillByProjectAssignedPersonsProjBranchToolStripButton = value;
                button = _FillByProjectAssignedPersonsProjBranchToolStripButton;
                if (button != null)
                    button.Click += obj;
            }
        }

        /// <summary>
        /// Assigned persons group with status, whose text boxes are
        /// ProjectAssignedPersonsToolStripTextBox2, ProjBranchToolStripTextBox15 and
        /// ProjectStatusToolStripTextBox8.
        /// </summary>
        internal virtual ToolStrip FillByProjectAssignedPersonsProjBranchProjectStatusToolStrip
        {
            [DebuggerNonUserCode]
            get
            {
                return _FillByProjectAssignedPersonsProjBranchProjectStatusToolStrip;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode]
            set
            {
                _FillByProjectAssignedPersonsProjBranchProjectStatusToolStrip = value;
            }
        }

        internal virtual ToolStripLabel ProjectAssignedPersonsToolStripLabel2
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ProjectAssignedPersonsToolStripLabel2;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _ProjectAssignedPersonsToolStripLabel2 = value;
            }
        }

        internal virtual ToolStripTextBox ProjectAssignedPersonsToolStripTextBox2
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ProjectAssignedPersonsToolStripTextBox2;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _ProjectAssignedPersonsToolStripTextBox2 = value;
            }
        }

        internal virtual ToolStripLabel ProjBranchToolStripLabel15
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ProjBranchToolStripLabel15;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _ProjBranchToolStripLabel15 = value;
            }
        }

        internal virtual ToolStripTextBox ProjBranchToolStripTextBox15
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ProjBranchToolStripTextBox15;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _ProjBranchToolStripTextBox15 = value;
            }
        }

        internal virtual ToolStripLabel ProjectStatusToolStripLabel8
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ProjectStatusToolStripLabel8;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _ProjectStatusToolStripLabel8 = value;
            }
        }

        internal virtual ToolStripTextBox ProjectStatusToolStripTextBox8
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ProjectStatusToolStripTextBox8;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _ProjectStatusToolStripTextBox8 = value;
            }
        }

        /// <summary>
        /// Reassigning this button while the form is shown moves the handler immediately, so clicks
        /// on the new button run it as soon as the set returns.
        /// </summary>
        internal virtual ToolStripButton FillByProjectAssignedPersonsProjBranchProjectStatusToolStripButton
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _FillByProjectAssignedPersonsProjBranchProjectStatusToolStripButton;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                EventHandler obj = new EventHandler(FillByProjectAssignedPersonsProjBranchProjectStatusToolStripButton_Click);
                ToolStripButton button = _FillByProjectAssignedPersonsProjBranchProjectStatusToolStripButton;
                // The lock is held across the remove and the add, so only the unlocked getter can
                // observe the moment between them.
                if (button != null)
                    button.Click -= obj;
                _FillByProjectAssignedPersonsProjBranchProjectStatusToolStripButton = value;
                button = _FillByProjectAssignedPersonsProjBranchProjectStatusToolStripButton;
                if (button != null)
                    button.Click += obj;
            }
        }

        /// <summary>
        /// Ref no group without status, with inputs ProjectRefNoToolStripTextBox1 and
        /// ProjBranchToolStripTextBox16.
        /// </summary>
        internal virtual ToolStrip FillByProjectRefNoProjBranchToolStrip
        {
            [DebuggerNonUserCode]
            get
            {
                return _FillByProjectRefNoProjBranchToolStrip;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode]
            set
            {
                _FillByProjectRefNoProjBranchToolStrip = value;
            }
        }

        internal virtual ToolStripLabel ProjectRefNoToolStripLabel1
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ProjectRefNoToolStripLabel1;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _ProjectRefNoToolStripLabel1 = value;
            }
        }

        internal virtual ToolStripTextBox ProjectRefNoToolStripTextBox1
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ProjectRefNoToolStripTextBox1;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _ProjectRefNoToolStripTextBox1 = value;
            }
        }

        internal virtual ToolStripLabel ProjBranchToolStripLabel16
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ProjBranchToolStripLabel16;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _ProjBranchToolStripLabel16 = value;
            }
        }

        internal virtual ToolStripTextBox ProjBranchToolStripTextBox16
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ProjBranchToolStripTextBox16;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _ProjBranchToolStripTextBox16 = value;
            }
        }

        /// <summary>
        /// A caller can set this property during setup and again later without unsubscribing
        /// anything by hand, because the setter does the unsubscribe itself.
        /// </summary>
        internal virtual ToolStripButton FillByProjectRefNoProjBranchToolStripButton
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _FillByProjectRefNoProjBranchToolStripButton;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                // The delegate names FillByProjectRefNoProjBranchToolStripButton_Click, so
                // renaming that method means updating this line.
                EventHandler obj = new EventHandler(FillByProjectRefNoProjBranchToolStripButton_Click);
                ToolStripButton button = _FillByProjectRefNoProjBranchToolStripButton;
                if (button != null)
                    button.Click -= obj;
                _FillByProjectRefNoProjBranchToolStripButton = value;
                button = _FillByProjectRefNoProjBranchToolStripButton;
                if (button != null)
                    button.Click += obj;
            }
        }

        /// <summary>
        /// Ref no strip for the status variant, whose inputs use suffixes 2, 17 and 9; its setter
        /// only stores.
        /// </summary>
        internal virtual ToolStrip FillByProjectRefNoProjBranchProjectStatusToolStrip
        {
            [DebuggerNonUserCode]
            get
            {
                return _FillByProjectRefNoProjBranchProjectStatusToolStrip;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode]
            set
            {
                _FillByProjectRefNoProjBranchProjectStatusToolStrip = value;
            }
        }

        internal virtual ToolStripLabel ProjectRefNoToolStripLabel2
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ProjectRefNoToolStripLabel2;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _ProjectRefNoToolStripLabel2 = value;
            }
        }

        internal virtual ToolStripTextBox ProjectRefNoToolStripTextBox2
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ProjectRefNoToolStripTextBox2;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _ProjectRefNoToolStripTextBox2 = value;
            }
        }

        internal virtual ToolStripLabel ProjBranchToolStripLabel17
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ProjBranchToolStripLabel17;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _ProjBranchToolStripLabel17 = value;
            }
        }

        internal virtual ToolStripTextBox ProjBranchToolStripTextBox17
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ProjBranchToolStripTextBox17;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _ProjBranchToolStripTextBox17 = value;
            }
        }

        internal virtual ToolStripLabel ProjectStatusToolStripLabel9
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ProjectStatusToolStripLabel9;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _ProjectStatusToolStripLabel9 = value;
            }
        }

        /// <summary>
        /// Status text box with the highest suffix, 9; like the others, its setter stores the
        /// control without any wiring.
        /// </summary>
        internal virtual ToolStripTextBox ProjectStatusToolStripTextBox9
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ProjectStatusToolStripTextBox9;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _ProjectStatusToolStripTextBox9 = value;
            }
        }
    }
}
