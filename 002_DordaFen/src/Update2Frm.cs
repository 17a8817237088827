/*
 * Holds the form's controls and data components as virtual, settable properties. These include
 * group boxes, text boxes, grids with their text-box columns, and, for each of VoucherNamesTBL,
 * SectionsTBL, ProjectLabelsTBL, VCRefHead and CLTraSingleRpt, a binding source, a typed table
 * adapter from DordaFenDBDataSetTableAdapters and a DataGridView. Most properties are plain
 * auto-properties that start as null and carry no wiring. The four buttons instead keep a private
 * backing field, and their setters move a Click handler from the old button to the new one. A
 * button therefore reacts to clicks only once it has been assigned through its property.
 */
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace DordaFen
{
    public partial class Update2Frm : global::System.Windows.Forms.Form
    {
        internal virtual System.Windows.Forms.GroupBox GroupBox16 { get; set; }
        /// <summary>
        /// The VoucherNamesTBL binding source, table adapter and grid are declared side by side,
        /// but nothing here links them to each other; each stays null until assigned.
        /// </summary>
        internal virtual System.Windows.Forms.BindingSource VoucherNamesTBLBindingSource { get; set; }
        internal virtual DordaFenDBDataSetTableAdapters.VoucherNamesTBLTableAdapter VoucherNamesTBLTableAdapter { get; set; }
        internal virtual System.Windows.Forms.DataGridView VoucherNamesTBLDataGridView { get; set; }

        internal virtual System.Windows.Forms.TextBox VoucherNameTextBox { get; set; }

        /// <summary>
        /// Assign the button only through VoucherNamesBtn. Writing this field directly bypasses the
        /// setter, so no Click handler is attached or removed.
        /// </summary>
        private System.Windows.Forms.Button withEventsField_VoucherNamesBtn;

        /// <summary>
        /// Any assignment to this property re-wires VoucherNamesBtn_Click, so the handler follows
        /// whichever button the property currently holds.
        /// </summary>
        internal virtual System.Windows.Forms.Button VoucherNamesBtn
        {
            get
            {
                return withEventsField_VoucherNamesBtn;
            }

            set
            {
                // Unhooking the previous button first stops it from still firing the handler after
                // being replaced. Assigning the same button twice detaches and then re-attaches
                // it, so it ends with exactly one subscription rather than two.
                if (withEventsField_VoucherNamesBtn != null)
                {
                    withEventsField_VoucherNamesBtn.Click -= VoucherNamesBtn_Click;
                }

                withEventsField_VoucherNamesBtn = value;
                // Setting the property to null leaves the field null and attaches nothing, which
                // disconnects the handler from every button.
                if (withEventsField_VoucherNamesBtn != null)
                {
                    withEventsField_VoucherNamesBtn.Click += VoucherNamesBtn_Click;
                }
            }
        }

        internal virtual System.Windows.Forms.GroupBox GroupBox17 { get; set; }
        /// <summary>
        /// The numbered columns carry no meaning in their names. VoucherTypeVC is the only named
        /// column in this group.
        /// </summary>
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn133 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn134 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn135 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn VoucherTypeVC { get; set; }

        internal virtual System.Windows.Forms.TextBox VoucherTypeVCTextBox { get; set; }
        /// <summary>
        /// SectionsTBL gets the same binding source, table adapter and grid trio as
        /// VoucherNamesTBL, with two numbered columns.
        /// </summary>
        internal virtual System.Windows.Forms.BindingSource SectionsTBLBindingSource { get; set; }
        internal virtual DordaFenDBDataSetTableAdapters.SectionsTBLTableAdapter SectionsTBLTableAdapter { get; set; }
        internal virtual System.Windows.Forms.DataGridView SectionsTBLDataGridView { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn136 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn137 { get; set; }

        /// <summary>
        /// This is the backing field for SectionBTN and follows the same rule as the voucher-names
        /// button: change it only through the property.
        /// </summary>
        private System.Windows.Forms.Button withEventsField_SectionBTN;

        internal virtual System.Windows.Forms.Button SectionBTN
        {
            get
            {
                return withEventsField_SectionBTN;
            }

            set
            {
                // The same detach-then-attach order as VoucherNamesBtn keeps SectionBTN_Click
                // subscribed once, and only on the current button.
                if (withEventsField_SectionBTN != null)
                {
                    withEventsField_SectionBTN.Click -= SectionBTN_Click;
                }

                withEventsField_SectionBTN = value;
                if (withEventsField_SectionBTN != null)
                {
                    withEventsField_SectionBTN.Click += SectionBTN_Click;
                }
            }
        }

        internal virtual System.Windows.Forms.GroupBox GroupBox18 { get; set; }

        /// <summary>
        /// This is the backing field for ProjectLBLBtn. Its setter moves ProjectLBLBtn_Click in the
        /// same way.
        /// </summary>
        private System.Windows.Forms.Button withEventsField_ProjectLBLBtn;

        internal virtual System.Windows.Forms.Button ProjectLBLBtn
        {
            get
            {
                return withEventsField_ProjectLBLBtn;
            }

            set
            {
                // Detaching before reassigning means a replaced ProjectLBLBtn stops raising
                // ProjectLBLBtn_Click.
                if (withEventsField_ProjectLBLBtn != null)
                {
                    withEventsField_ProjectLBLBtn.Click -= ProjectLBLBtn_Click;
                }

                withEventsField_ProjectLBLBtn = value;
                if (withEventsField_ProjectLBLBtn != null)
                {
                    withEventsField_ProjectLBLBtn.Click += ProjectLBLBtn_Click;
                }
            }
        }

        /// <summary>
        /// ProjectLabelsTBL has the largest set of columns of any grid declared here.
        /// </summary>
        internal virtual System.Windows.Forms.BindingSource ProjectLabelsTBLBindingSource { get; set; }
        internal virtual DordaFenDBDataSetTableAdapters.ProjectLabelsTBLTableAdapter ProjectLabelsTBLTableAdapter { get; set; }
        internal virtual System.Windows.Forms.DataGridView ProjectLabelsTBLDataGridView { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn138 { get; set; }
        /// <summary>
        /// Column 153 is declared between 138 and 139, so the numeric suffixes do not follow
        /// declaration order. Rely on the property name, not the number, when locating a column.
        /// </summary>
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn153 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn139 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn140 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn141 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn143 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn144 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn145 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn146 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn147 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn148 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn149 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn150 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn151 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn152 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn154 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn155 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn156 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn157 { get; set; }
        internal virtual System.Windows.Forms.GroupBox GroupBox19 { get; set; }
        /// <summary>
        /// DBUpdStatusTextBox is declared as a plain TextBox with no handler wiring.
        /// </summary>
        internal virtual System.Windows.Forms.TextBox DBUpdStatusTextBox { get; set; }
        internal virtual System.Windows.Forms.GroupBox GroupBox20 { get; set; }
        /// <summary>
        /// VCRefHead follows the same binding source, table adapter and grid pattern as the tables
        /// above.
        /// </summary>
        internal virtual System.Windows.Forms.BindingSource VCRefHeadBindingSource { get; set; }
        internal virtual DordaFenDBDataSetTableAdapters.VCRefHeadTableAdapter VCRefHeadTableAdapter { get; set; }
        internal virtual System.Windows.Forms.DataGridView VCRefHeadDataGridView { get; set; }

        /// <summary>
        /// This is the backing field for VCcusRef. Only the property setter keeps VCcusRef_Click
        /// attached to it.
        /// </summary>
        private System.Windows.Forms.Button withEventsField_VCcusRef;

        internal virtual System.Windows.Forms.Button VCcusRef
        {
            get
            {
                return withEventsField_VCcusRef;
            }

            set
            {
                // Removing VCcusRef_Click from the outgoing button before storing the new one
                // prevents both buttons from triggering it.
                if (withEventsField_VCcusRef != null)
                {
                    withEventsField_VCcusRef.Click -= VCcusRef_Click;
                }

                withEventsField_VCcusRef = value;
                if (withEventsField_VCcusRef != null)
                {
                    withEventsField_VCcusRef.Click += VCcusRef_Click;
                }
            }
        }

        /// <summary>
        /// RefVoucherTextBox is a separate TextBox from the RefVoucher grid column declared below.
        /// </summary>
        internal virtual System.Windows.Forms.TextBox RefVoucherTextBox { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn158 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn159 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn160 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn161 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn162 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn163 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn164 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn165 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn166 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn167 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn168 { get; set; }
        /// <summary>
        /// RefVoucher is the only named column after the numbered run from 158 to 168.
        /// </summary>
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn RefVoucher { get; set; }
        /// <summary>
        /// CLTraSingleRpt has a binding source, table adapter and grid, but no button property is
        /// declared for it here.
        /// </summary>
        internal virtual System.Windows.Forms.BindingSource CLTraSingleRptBindingSource { get; set; }
        internal virtual DordaFenDBDataSetTableAdapters.CLTraSingleRptTableAdapter CLTraSingleRptTableAdapter { get; set; }
        internal virtual System.Windows.Forms.DataGridView CLTraSingleRptDataGridView { get; set; }
    }
}
