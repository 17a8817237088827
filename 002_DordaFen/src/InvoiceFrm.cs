/*
 * Exposes the invoice form's transactions grid and 64 text-box column objects as internal virtual
 * properties, each reading and writing an underscore-prefixed field of the same name. A getter
 * hands back whatever reference is stored, and a setter stores the new reference while holding the
 * form instance's monitor, through MethodImplOptions.Synchronized from the
 * System.Runtime.CompilerServices import. System.Windows.Forms supplies the DataGridView and
 * DataGridViewTextBoxColumn types. Nothing here creates a column, adds it to a grid or checks it;
 * the accessors only record and return references, so until a setter runs a getter yields null.
 */
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using QRCoder;
using System.Runtime.CompilerServices;
using System.Windows.Forms;

namespace DordaFen
{
    public partial class InvoiceFrm
    {
        /// <summary>
        /// Internal limits callers to this assembly, and virtual lets a derived form in the same
        /// assembly replace either accessor. An override does not carry over the Synchronized flag,
        /// so an overriding setter runs without the instance lock unless it is marked again.
        /// </summary>
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn212
        {
            // The getter has no MethodImpl flag, so a read never waits for a setter that another
            // thread is running on the same form.
            get
            {
                // Returns the stored reference as is. Before any assignment that is null, so a
                // caller that reads a member of the result, such as HeaderText, needs the column
                // set first or gets a NullReferenceException.
                return _DataGridViewTextBoxColumn212;
            }

            // On an instance member, Synchronized makes the runtime hold this form object's
            // monitor for the whole setter. That is the same lock a lock(this) block on the form
            // would take, so the two exclude each other.
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Plain assignment with no null check or equality test. Setting null clears the
                // reference, and setting the same column again rewrites the field with no other
                // effect.
                _DataGridViewTextBoxColumn212 = value;
            }
        }

        /// <summary>
        /// Calls go through virtual dispatch. Code holding an InvoiceFrm reference to a derived
        /// form therefore reaches the derived accessor if one is overridden.
        /// </summary>
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn213
        {
            get
            {
                return _DataGridViewTextBoxColumn213;
            }

            // The monitor is reentrant. A setter called on a thread that already holds the form's
            // lock, for example from inside another of these setters, proceeds without
            // deadlocking.
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Storing a new column object only changes what the property returns. Any grid's
                // Columns collection keeps the column objects it already holds.
                _DataGridViewTextBoxColumn213 = value;
            }
        }

        /// <summary>
        /// The property type is DataGridViewTextBoxColumn itself. A class derived from it is
        /// accepted, but another column kind, such as a DataGridViewComboBoxColumn, does not
        /// compile here.
        /// </summary>
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn214
        {
            get
            {
                return _DataGridViewTextBoxColumn214;
            }

            // The lock is taken on the form instance, so setters on two different InvoiceFrm
            // objects never block each other. Only setters on the same form are serialized.
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn214 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn215
        {
            get
            {
                return _DataGridViewTextBoxColumn215;
            }

            // Every setter in this file locks the same object. While one thread sets
            // DataGridViewTextBoxColumn212 on a form, another thread setting
            // DataGridViewTextBoxColumn215 on that form waits until the first setter returns.
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // The body is a single reference write, which the CLR already performs atomically.
                // The lock adds ordering with other code holding the form's monitor rather than
                // guarding a multi-step update.
                _DataGridViewTextBoxColumn215 = value;
            }
        }

        /// <summary>
        /// Holding the form's lock does not move work to the UI thread. WinForms still expects a
        /// column's own members to be used from the thread that created its grid.
        /// </summary>
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn216
        {
            get
            {
                return _DataGridViewTextBoxColumn216;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn216 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn217
        {
            get
            {
                return _DataGridViewTextBoxColumn217;
            }

            // The attribute sits on the set accessor, so only the setter method gets
            // MethodImplOptions.Synchronized; the get accessor above it stays unmarked.
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn217 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn218
        {
            get
            {
                // Between two assignments, repeated reads return the same object.
                // DataGridViewTextBoxColumn does not overload ==, so comparing two reads compares
                // references, and the result stays true until a setter runs.
                return _DataGridViewTextBoxColumn218;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // The setter does not inspect the column's DataGridView owner. A column already
                // placed in some other grid is stored like any other reference.
                _DataGridViewTextBoxColumn218 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn219
        {
            get
            {
                return _DataGridViewTextBoxColumn219;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn219 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn220
        {
            get
            {
                // A derived form overriding this getter could return a column other than the
                // stored one, and callers that use the property would see the override's result
                // instead of the field.
                return _DataGridViewTextBoxColumn220;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn220 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn221
        {
            get
            {
                return _DataGridViewTextBoxColumn221;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Assigning null here leaves any column already shown in a grid on screen, because
                // only this reference is cleared and the grid is not touched.
                _DataGridViewTextBoxColumn221 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn222
        {
            get
            {
                return _DataGridViewTextBoxColumn222;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn222 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn223
        {
            get
            {
                return _DataGridViewTextBoxColumn223;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Overwriting the field does not dispose the previous column. If that column is
                // still in a grid's Columns collection, it stays there and keeps working.
                _DataGridViewTextBoxColumn223 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn224
        {
            get
            {
                return _DataGridViewTextBoxColumn224;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn224 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn225
        {
            get
            {
                return _DataGridViewTextBoxColumn225;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // No change notification is raised. Code that read the old column earlier and kept
                // the reference keeps using that object after the setter replaces it.
                _DataGridViewTextBoxColumn225 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn226
        {
            get
            {
                return _DataGridViewTextBoxColumn226;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn226 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn227
        {
            get
            {
                return _DataGridViewTextBoxColumn227;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // The getter has no side effects, so calling it repeatedly, for instance inside a
                // row loop, returns the same result each time and changes nothing.
                _DataGridViewTextBoxColumn227 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn228
        {
            get
            {
                return _DataGridViewTextBoxColumn228;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn228 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn229
        {
            get
            {
                return _DataGridViewTextBoxColumn229;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Setters for different columns share no state beyond the lock. Assigning
                // DataGridViewTextBoxColumn229 never affects what DataGridViewTextBoxColumn228 or
                // DataGridViewTextBoxColumn230 return.
                _DataGridViewTextBoxColumn229 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn230
        {
            get
            {
                return _DataGridViewTextBoxColumn230;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn230 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn231
        {
            get
            {
                return _DataGridViewTextBoxColumn231;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // The lock is released when the setter returns, whether it returns normally or by
                // exception. A single field store does not throw, though, so the release follows
                // the assignment.
                _DataGridViewTextBoxColumn231 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn232
        {
            get
            {
                return _DataGridViewTextBoxColumn232;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn232 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn233
        {
            get
            {
                return _DataGridViewTextBoxColumn233;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Columns 212 through 236 form a run of 25 properties. The number in each name is
                // part of the identifier only, and nothing in this code ties it to a position in a
                // grid.
                _DataGridViewTextBoxColumn233 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn234
        {
            get
            {
                return _DataGridViewTextBoxColumn234;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn234 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn235
        {
            get
            {
                return _DataGridViewTextBoxColumn235;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // An overriding setter in a derived form could run its own logic before or after
                // storing. The base body shown here performs only this store.
                _DataGridViewTextBoxColumn235 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn236
        {
            get
            {
                return _DataGridViewTextBoxColumn236;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Assigning this last column of the 212 to 236 run follows the same lock and store
                // steps as the first, so any setting order among these columns gives the same
                // final state.
                _DataGridViewTextBoxColumn236 = value;
            }
        }

        /// <summary>
        /// Unlike the other properties here, this one holds the grid control itself. Its type
        /// accepts a DataGridView or any control derived from it.
        /// </summary>
        internal virtual DataGridView TransactionsTBLDataGridView
        {
            get
            {
                // Callers reach the grid's Columns, Rows and DataSource through this getter, so a
                // grid that has not been assigned shows up as a NullReferenceException at the
                // point of use.
                return _TransactionsTBLDataGridView;
            }

            // Setting the grid takes the same form-wide monitor as the column setters. A thread
            // replacing the grid and another replacing a column on the same form run one after the
            // other.
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Replacing the grid reference does not move columns between grids or remove the
                // old control from the form's Controls collection. The column properties keep
                // pointing at their own objects.
                _TransactionsTBLDataGridView = value;
            }
        }

        /// <summary>
        /// Numbering starts again at 1 after the 212 to 236 run. Nothing in the code links a name's
        /// number to the grid property above or to a column index.
        /// </summary>
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn1
        {
            get
            {
                return _DataGridViewTextBoxColumn1;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Storing a column here does not set its DataPropertyName, header or width. Those
                // stay as set on the column object by whatever created it.
                _DataGridViewTextBoxColumn1 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn2
        {
            get
            {
                return _DataGridViewTextBoxColumn2;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn2 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn3
        {
            get
            {
                return _DataGridViewTextBoxColumn3;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn3 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn4
        {
            get
            {
                // Because the getter is virtual, a call costs a virtual dispatch rather than a
                // direct field read. It returns exactly the stored field unless a derived form
                // overrides it.
                return _DataGridViewTextBoxColumn4;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn4 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn5
        {
            get
            {
                return _DataGridViewTextBoxColumn5;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn5 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn6
        {
            get
            {
                return _DataGridViewTextBoxColumn6;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn6 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn7
        {
            get
            {
                return _DataGridViewTextBoxColumn7;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Setting DataGridViewTextBoxColumn7 to a column that is already held by
                // DataGridViewTextBoxColumn6 is allowed. Both properties then return the same
                // object.
                _DataGridViewTextBoxColumn7 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn8
        {
            get
            {
                return _DataGridViewTextBoxColumn8;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn8 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn9
        {
            get
            {
                return _DataGridViewTextBoxColumn9;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn9 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn10
        {
            get
            {
                return _DataGridViewTextBoxColumn10;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Each setter is independent of TransactionsTBLDataGridView. Assigning columns
                // before or after the grid gives the same stored references.
                _DataGridViewTextBoxColumn10 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn11
        {
            get
            {
                return _DataGridViewTextBoxColumn11;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn11 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn12
        {
            get
            {
                return _DataGridViewTextBoxColumn12;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Clearing the grid property to null leaves this and every other column reference
                // intact, since no setter here reads or writes another property's field.
                _DataGridViewTextBoxColumn12 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn13
        {
            get
            {
                return _DataGridViewTextBoxColumn13;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn13 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn14
        {
            get
            {
                return _DataGridViewTextBoxColumn14;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn14 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn15
        {
            get
            {
                return _DataGridViewTextBoxColumn15;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn15 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn16
        {
            get
            {
                return _DataGridViewTextBoxColumn16;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // A thread that is blocked in this setter because another thread holds the form's
                // lock resumes when that lock is released, then overwrites whatever value the
                // other thread stored.
                _DataGridViewTextBoxColumn16 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn17
        {
            get
            {
                return _DataGridViewTextBoxColumn17;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn17 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn18
        {
            get
            {
                return _DataGridViewTextBoxColumn18;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn18 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn19
        {
            get
            {
                return _DataGridViewTextBoxColumn19;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn19 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn20
        {
            get
            {
                return _DataGridViewTextBoxColumn20;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // The setter accepts the value without checking its type beyond the compile-time
                // property type. A derived text-box column passed in is stored and returned as
                // that same derived instance.
                _DataGridViewTextBoxColumn20 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn21
        {
            get
            {
                return _DataGridViewTextBoxColumn21;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn21 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn22
        {
            get
            {
                return _DataGridViewTextBoxColumn22;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn22 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn23
        {
            get
            {
                return _DataGridViewTextBoxColumn23;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // The getter reads the field without locking, so a read that overlaps a set on
                // another thread is not ordered against it by this code.
                _DataGridViewTextBoxColumn23 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn24
        {
            get
            {
                return _DataGridViewTextBoxColumn24;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn24 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn25
        {
            get
            {
                return _DataGridViewTextBoxColumn25;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn25 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn26
        {
            get
            {
                return _DataGridViewTextBoxColumn26;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn26 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn27
        {
            get
            {
                return _DataGridViewTextBoxColumn27;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Returning the field directly means a caller receives a live reference, not a
                // snapshot. Changes the caller makes to the column's properties apply to the
                // stored object.
                _DataGridViewTextBoxColumn27 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn28
        {
            get
            {
                return _DataGridViewTextBoxColumn28;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn28 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn29
        {
            get
            {
                return _DataGridViewTextBoxColumn29;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn29 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn30
        {
            get
            {
                return _DataGridViewTextBoxColumn30;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn30 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn31
        {
            get
            {
                return _DataGridViewTextBoxColumn31;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Internal visibility keeps this setter out of reach of other assemblies. Code in
                // this assembly can replace the column at any time the form's lock is free.
                _DataGridViewTextBoxColumn31 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn32
        {
            get
            {
                return _DataGridViewTextBoxColumn32;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn32 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn33
        {
            get
            {
                return _DataGridViewTextBoxColumn33;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn33 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn34
        {
            get
            {
                return _DataGridViewTextBoxColumn34;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn34 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn35
        {
            get
            {
                return _DataGridViewTextBoxColumn35;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Setting this property to its current value still acquires and releases the
                // form's monitor once, with no other observable effect.
                _DataGridViewTextBoxColumn35 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn36
        {
            get
            {
                return _DataGridViewTextBoxColumn36;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn36 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn37
        {
            get
            {
                return _DataGridViewTextBoxColumn37;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn37 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn38
        {
            get
            {
                return _DataGridViewTextBoxColumn38;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn38 = value;
            }
        }

        /// <summary>
        /// The run 1 through 39 holds 39 properties. With the 25 in the 212 to 236 run, that gives
        /// the 64 column properties, plus the one grid property.
        /// </summary>
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn39
        {
            get
            {
                return _DataGridViewTextBoxColumn39;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Like every setter above, this store ends the locked region. After it returns,
                // the next read of DataGridViewTextBoxColumn39 on any thread that is ordered after
                // the set sees the new column.
                _DataGridViewTextBoxColumn39 = value;
            }
        }
    }
}
