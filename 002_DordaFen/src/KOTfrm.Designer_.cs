/*
 * Holds, as properties of the KOTfrm Windows Forms form, a long run of DataGridView column objects
 * that the form reads and replaces by name. Each property is a pass-through: the getter hands back
 * the stored column reference as it is, and the setter stores whatever reference it is given, null
 * included, with no checks or side effects. Only the setters are marked Synchronized, so a write
 * locks the form instance for the length of the assignment while reads take no lock. Nothing here
 * creates a column, adds it to a grid or styles it; these members only hold references.
 */
namespace DordaFen
{
    using Microsoft.VisualBasic.CompilerServices;
    using System.CodeDom.Compiler;
    using System.Runtime.CompilerServices;
    using System.Windows.Forms;
    
    
    [global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
    public partial class KOTfrm : System.Windows.Forms.Form
    {
        /// <summary>
        /// Every property in this class has the shape shown here. It is internal, so only code in
        /// the same assembly can reach it, and virtual, so a derived form may override either
        /// accessor. The getter is plain and the setter runs under a method-level lock. The
        /// properties share no code, so a behaviour change meant for every column has to be made in
        /// each property separately.
        /// </summary>
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn138
        {
            // The getter takes no lock, so a read that races with a set on another thread returns
            // either the old or the new reference. In .NET a reference read or write is atomic, so
            // the reader never gets a partly written value.
            get
            {
                // Code that reads through this property instead of the stored reference goes
                // through the virtual accessor, so an override in a derived form is honoured on
                // every such read.
                return this._DataGridViewTextBoxColumn138;
            }
            // MethodImplOptions.Synchronized on an instance setter makes the runtime lock on the
            // form object itself around the body. Two threads assigning at once are serialized,
            // and any code that also locks on this same form instance waits while an assignment is
            // in progress.
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Only the reference is stored. The previous column is not removed from a grid,
                // disposed or detached here, and the new one is not added anywhere, so replacing
                // the value does not by itself change what any grid displays.
                this._DataGridViewTextBoxColumn138 = value;
            }
        }
        /// <summary>
        /// This property works like DataGridViewTextBoxColumn138 but wraps its own separate
        /// reference, so setting one numbered column never changes another.
        /// </summary>
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn139
        {
            get
            {
                return this._DataGridViewTextBoxColumn139;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._DataGridViewTextBoxColumn139 = value;
            }
        }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn140
        {
            get
            {
                return this._DataGridViewTextBoxColumn140;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._DataGridViewTextBoxColumn140 = value;
            }
        }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn141
        {
            get
            {
                return this._DataGridViewTextBoxColumn141;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._DataGridViewTextBoxColumn141 = value;
            }
        }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn142
        {
            get
            {
                return this._DataGridViewTextBoxColumn142;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._DataGridViewTextBoxColumn142 = value;
            }
        }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn143
        {
            get
            {
                return this._DataGridViewTextBoxColumn143;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._DataGridViewTextBoxColumn143 = value;
            }
        }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn144
        {
            get
            {
                return this._DataGridViewTextBoxColumn144;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._DataGridViewTextBoxColumn144 = value;
            }
        }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn145
        {
            get
            {
                return this._DataGridViewTextBoxColumn145;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._DataGridViewTextBoxColumn145 = value;
            }
        }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn146
        {
            get
            {
                return this._DataGridViewTextBoxColumn146;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._DataGridViewTextBoxColumn146 = value;
            }
        }
        /// <summary>
        /// The lock covers a single assignment. A caller that needs several of these columns
        /// replaced together, with no reader seeing a mix of old and new, must hold its own lock
        /// around the whole sequence.
        /// </summary>
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn147
        {
            get
            {
                return this._DataGridViewTextBoxColumn147;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._DataGridViewTextBoxColumn147 = value;
            }
        }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn148
        {
            get
            {
                return this._DataGridViewTextBoxColumn148;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._DataGridViewTextBoxColumn148 = value;
            }
        }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn149
        {
            get
            {
                return this._DataGridViewTextBoxColumn149;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._DataGridViewTextBoxColumn149 = value;
            }
        }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn150
        {
            get
            {
                return this._DataGridViewTextBoxColumn150;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._DataGridViewTextBoxColumn150 = value;
            }
        }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn151
        {
            get
            {
                return this._DataGridViewTextBoxColumn151;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._DataGridViewTextBoxColumn151 = value;
            }
        }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn152
        {
            get
            {
                return this._DataGridViewTextBoxColumn152;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._DataGridViewTextBoxColumn152 = value;
            }
        }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn153
        {
            get
            {
                return this._DataGridViewTextBoxColumn153;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._DataGridViewTextBoxColumn153 = value;
            }
        }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn154
        {
            get
            {
                return this._DataGridViewTextBoxColumn154;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._DataGridViewTextBoxColumn154 = value;
            }
        }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn155
        {
            get
            {
                return this._DataGridViewTextBoxColumn155;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._DataGridViewTextBoxColumn155 = value;
            }
        }
        /// <summary>
        /// No code here reaches these columns by their number; each one can be reached only through
        /// its own property name. Renaming a property therefore means changing every use of that
        /// name, and there is no index to loop over.
        /// </summary>
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn156
        {
            get
            {
                return this._DataGridViewTextBoxColumn156;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._DataGridViewTextBoxColumn156 = value;
            }
        }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn157
        {
            get
            {
                return this._DataGridViewTextBoxColumn157;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._DataGridViewTextBoxColumn157 = value;
            }
        }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn158
        {
            get
            {
                return this._DataGridViewTextBoxColumn158;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._DataGridViewTextBoxColumn158 = value;
            }
        }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn159
        {
            get
            {
                return this._DataGridViewTextBoxColumn159;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._DataGridViewTextBoxColumn159 = value;
            }
        }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn160
        {
            get
            {
                return this._DataGridViewTextBoxColumn160;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._DataGridViewTextBoxColumn160 = value;
            }
        }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn161
        {
            get
            {
                return this._DataGridViewTextBoxColumn161;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._DataGridViewTextBoxColumn161 = value;
            }
        }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn162
        {
            get
            {
                return this._DataGridViewTextBoxColumn162;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._DataGridViewTextBoxColumn162 = value;
            }
        }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn163
        {
            get
            {
                return this._DataGridViewTextBoxColumn163;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._DataGridViewTextBoxColumn163 = value;
            }
        }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn164
        {
            get
            {
                return this._DataGridViewTextBoxColumn164;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._DataGridViewTextBoxColumn164 = value;
            }
        }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn165
        {
            get
            {
                return this._DataGridViewTextBoxColumn165;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._DataGridViewTextBoxColumn165 = value;
            }
        }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn166
        {
            get
            {
                return this._DataGridViewTextBoxColumn166;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._DataGridViewTextBoxColumn166 = value;
            }
        }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn167
        {
            get
            {
                return this._DataGridViewTextBoxColumn167;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._DataGridViewTextBoxColumn167 = value;
            }
        }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn168
        {
            get
            {
                return this._DataGridViewTextBoxColumn168;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._DataGridViewTextBoxColumn168 = value;
            }
        }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn169
        {
            get
            {
                return this._DataGridViewTextBoxColumn169;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._DataGridViewTextBoxColumn169 = value;
            }
        }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn170
        {
            get
            {
                return this._DataGridViewTextBoxColumn170;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._DataGridViewTextBoxColumn170 = value;
            }
        }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn171
        {
            get
            {
                return this._DataGridViewTextBoxColumn171;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._DataGridViewTextBoxColumn171 = value;
            }
        }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn172
        {
            get
            {
                return this._DataGridViewTextBoxColumn172;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._DataGridViewTextBoxColumn172 = value;
            }
        }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn173
        {
            get
            {
                return this._DataGridViewTextBoxColumn173;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._DataGridViewTextBoxColumn173 = value;
            }
        }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn174
        {
            get
            {
                return this._DataGridViewTextBoxColumn174;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._DataGridViewTextBoxColumn174 = value;
            }
        }
        /// <summary>
        /// Like the other numbered text box column properties, this one accepts any
        /// DataGridViewTextBoxColumn or a derived type, so a subclass instance can be stored and is
        /// returned unchanged by the getter.
        /// </summary>
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn176
        {
            get
            {
                return this._DataGridViewTextBoxColumn176;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._DataGridViewTextBoxColumn176 = value;
            }
        }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn177
        {
            get
            {
                return this._DataGridViewTextBoxColumn177;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._DataGridViewTextBoxColumn177 = value;
            }
        }
        /// <summary>
        /// Although the name matches the text box properties around it, this property is typed
        /// DataGridViewCheckBoxColumn. Code must assign a check box column here; assigning a
        /// DataGridViewTextBoxColumn will not compile.
        /// </summary>
        internal virtual DataGridViewCheckBoxColumn DataGridViewTextBoxColumn178
        {
            get
            {
                // The getter returns the check box column type, so callers get check box column
                // members directly without a cast. That is unlike the neighbouring properties,
                // whose getters return text box columns.
                return this._DataGridViewTextBoxColumn178;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // The same Synchronized locking on the form instance applies here as for the text
                // box columns, so this setter and all the others contend for one lock.
                this._DataGridViewTextBoxColumn178 = value;
            }
        }
        /// <summary>
        /// From here on the properties have descriptive names rather than numbers. In the code,
        /// each one still has the same DataGridViewTextBoxColumn type and pass-through accessors,
        /// so nothing here ties a name to a particular format or value type.
        /// </summary>
        internal virtual DataGridViewTextBoxColumn MBatchPackingDt
        {
            get
            {
                return this._MBatchPackingDt;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._MBatchPackingDt = value;
            }
        }
        /// <summary>
        /// Every stored reference is separate, so assigning one column object to two of these
        /// properties makes both names refer to that same column, and changes made through either
        /// name show up through the other.
        /// </summary>
        internal virtual DataGridViewTextBoxColumn MItemDescription
        {
            get
            {
                return this._MItemDescription;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._MItemDescription = value;
            }
        }
        internal virtual DataGridViewTextBoxColumn MImportingReference
        {
            get
            {
                return this._MImportingReference;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._MImportingReference = value;
            }
        }
        internal virtual DataGridViewTextBoxColumn MPartyItemReference
        {
            get
            {
                return this._MPartyItemReference;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._MPartyItemReference = value;
            }
        }
        internal virtual DataGridViewTextBoxColumn MWarranty
        {
            get
            {
                return this._MWarranty;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._MWarranty = value;
            }
        }
        internal virtual DataGridViewTextBoxColumn MCountryOfOrigin
        {
            get
            {
                return this._MCountryOfOrigin;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._MCountryOfOrigin = value;
            }
        }
        /// <summary>
        /// MCustomize1, MCustomize2 and MCustomize3 are three independent properties with nothing
        /// shared between them. Setting one leaves the other two as they were.
        /// </summary>
        internal virtual DataGridViewTextBoxColumn MCustomize1
        {
            get
            {
                return this._MCustomize1;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._MCustomize1 = value;
            }
        }
        internal virtual DataGridViewTextBoxColumn MCustomize2
        {
            get
            {
                return this._MCustomize2;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._MCustomize2 = value;
            }
        }
        internal virtual DataGridViewTextBoxColumn MCustomize3
        {
            get
            {
                return this._MCustomize3;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._MCustomize3 = value;
            }
        }
        /// <summary>
        /// These four properties begin with the same prefix, but nothing links them. Each setter
        /// takes the form lock on its own, so updating all four is four separate locked steps, not
        /// one atomic change.
        /// </summary>
        internal virtual DataGridViewTextBoxColumn MImportVoucher
        {
            get
            {
                return this._MImportVoucher;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._MImportVoucher = value;
            }
        }
        internal virtual DataGridViewTextBoxColumn MImportVoucherNo
        {
            get
            {
                return this._MImportVoucherNo;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._MImportVoucherNo = value;
            }
        }
        internal virtual DataGridViewTextBoxColumn MImportVoucherReference
        {
            get
            {
                return this._MImportVoucherReference;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._MImportVoucherReference = value;
            }
        }
        internal virtual DataGridViewTextBoxColumn MImportVoucherDate
        {
            get
            {
                return this._MImportVoucherDate;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._MImportVoucherDate = value;
            }
        }
        internal virtual DataGridViewTextBoxColumn MStkLocation
        {
            get
            {
                return this._MStkLocation;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._MStkLocation = value;
            }
        }
        internal virtual DataGridViewTextBoxColumn MProjectRef
        {
            get
            {
                return this._MProjectRef;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._MProjectRef = value;
            }
        }
        internal virtual DataGridViewTextBoxColumn MArea
        {
            get
            {
                return this._MArea;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._MArea = value;
            }
        }
        /// <summary>
        /// The property type is text box column no matter what its cells hold. Anything that reads
        /// values out of this column's cells has to do its own conversion, because this accessor
        /// does none.
        /// </summary>
        internal virtual DataGridViewTextBoxColumn MTotalCost
        {
            get
            {
                return this._MTotalCost;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._MTotalCost = value;
            }
        }
        internal virtual DataGridViewTextBoxColumn MTAXCatShortNo
        {
            get
            {
                return this._MTAXCatShortNo;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._MTAXCatShortNo = value;
            }
        }
        /// <summary>
        /// The setter stores the value before it returns, so a read that begins after the set
        /// completes, on any thread, gets the new reference.
        /// </summary>
        internal virtual DataGridViewTextBoxColumn MRateExtraAddDivided
        {
            get
            {
                return this._MRateExtraAddDivided;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._MRateExtraAddDivided = value;
            }
        }
        internal virtual DataGridViewTextBoxColumn MTotalLandingCost
        {
            get
            {
                return this._MTotalLandingCost;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._MTotalLandingCost = value;
            }
        }
        internal virtual DataGridViewTextBoxColumn MLandingCostPerUnit
        {
            get
            {
                return this._MLandingCostPerUnit;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._MLandingCostPerUnit = value;
            }
        }
        /// <summary>
        /// Setting this property to null is allowed and is stored. A later read then returns null,
        /// and any caller that dereferences it without checking gets a NullReferenceException.
        /// </summary>
        internal virtual DataGridViewTextBoxColumn MPartyState
        {
            get
            {
                return this._MPartyState;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._MPartyState = value;
            }
        }
        internal virtual DataGridViewTextBoxColumn MPartyStateCode
        {
            get
            {
                return this._MPartyStateCode;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._MPartyStateCode = value;
            }
        }
        internal virtual DataGridViewTextBoxColumn MGSTTransactonType
        {
            get
            {
                return this._MGSTTransactonType;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._MGSTTransactonType = value;
            }
        }
        internal virtual DataGridViewTextBoxColumn MGSTBusinessType
        {
            get
            {
                return this._MGSTBusinessType;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._MGSTBusinessType = value;
            }
        }
        /// <summary>
        /// An override in a derived form replaces this accessor's body, and the Synchronized flag
        /// belongs to this setter only. A derived setter does not take the form lock unless it sets
        /// that flag itself or calls this base setter.
        /// </summary>
        internal virtual DataGridViewTextBoxColumn MConvCurrencyNM
        {
            get
            {
                return this._MConvCurrencyNM;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._MConvCurrencyNM = value;
            }
        }
        internal virtual DataGridViewTextBoxColumn MConvCurrencyRate
        {
            get
            {
                return this._MConvCurrencyRate;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._MConvCurrencyRate = value;
            }
        }
        /// <summary>
        /// The lock makes the assignment thread-safe only in the narrow sense above. Using the
        /// column object itself from another thread is a separate matter, because Windows Forms
        /// objects are meant to be used on the thread that owns their grid.
        /// </summary>
        internal virtual DataGridViewTextBoxColumn MConvItemRate
        {
            get
            {
                return this._MConvItemRate;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // This final setter behaves like every setter above: it stores the given reference
                // under the form lock and returns without notifying, validating or touching any
                // grid.
                this._MConvItemRate = value;
            }
        }
    }
}
