using Microsoft.VisualBasic.CompilerServices;
using System.Runtime.CompilerServices;
using System.Windows.Forms;

namespace DordaFen
{
    public partial class SearchVoucherFrm : Form
    {
        private Button _CusRefSearchBTN4;

        internal virtual Button CusRefSearchBTN4
        {
            get
            {
                return _CusRefSearchBTN4;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                if (_CusRefSearchBTN4 != null)
                {
                    _CusRefSearchBTN4.Click -= CusRefSearchBTN4_Click;
                }

                _CusRefSearchBTN4 = value;
                if (_CusRefSearchBTN4 != null)
                {
                    _CusRefSearchBTN4.Click += CusRefSearchBTN4_Click;
                }
            }
        }

        internal virtual TextBox CusRefSearchTxt4 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual System.Windows.Forms.Label CusRefSearchLBL4 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        private Button _CusRefSearchBTN3;

        internal virtual Button CusRefSearchBTN3
        {
            get
            {
                return _CusRefSearchBTN3;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                if (_CusRefSearchBTN3 != null)
                {
                    _CusRefSearchBTN3.Click -= CusRefSearchBTN3_Click;
                }

                _CusRefSearchBTN3 = value;
                if (_CusRefSearchBTN3 != null)
                {
                    _CusRefSearchBTN3.Click += CusRefSearchBTN3_Click;
                }
            }
        }

        internal virtual TextBox CusRefSearchTxt3 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual System.Windows.Forms.Label CusRefSearchLBL3 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        private Button _CusRefSearchBTN2;

        internal virtual Button CusRefSearchBTN2
        {
            get
            {
                return _CusRefSearchBTN2;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                if (_CusRefSearchBTN2 != null)
                {
                    _CusRefSearchBTN2.Click -= CusRefSearchBTN2_Click;
                }

                _CusRefSearchBTN2 = value;
                if (_CusRefSearchBTN2 != null)
                {
                    _CusRefSearchBTN2.Click += CusRefSearchBTN2_Click;
                }
            }
        }

        internal virtual TextBox CusRefSearchTxt2 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual System.Windows.Forms.Label CusRefSearchLBL2 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        private Button _CusRefSearchBTN1;

        internal virtual Button CusRefSearchBTN1
        {
            get
            {
                return _CusRefSearchBTN1;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                if (_CusRefSearchBTN1 != null)
                {
                    _CusRefSearchBTN1.Click -= CusRefSearchBTN1_Click;
                }

                _CusRefSearchBTN1 = value;
                if (_CusRefSearchBTN1 != null)
                {
                    _CusRefSearchBTN1.Click += CusRefSearchBTN1_Click;
                }
            }
        }

        internal virtual TextBox CusRefSearchTxt1 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual System.Windows.Forms.Label CusRefSearchLBL1 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual BindingSource VCRefHeadBindingSource { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual DordaFenDBDataSetTableAdapters.VCRefHeadTableAdapter VCRefHeadTableAdapter { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual DataGridView VCRefHeadDataGridView { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual ToolStrip FillByRefToolStrip { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual ToolStripLabel RefVoucherToolStripLabel { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual ToolStripTextBox RefVoucherToolStripTextBox { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        private ToolStripButton _FillByRefToolStripButton;

        internal virtual ToolStripButton FillByRefToolStripButton
        {
            get
            {
                return _FillByRefToolStripButton;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                if (_FillByRefToolStripButton != null)
                {
                    _FillByRefToolStripButton.Click -= FillByRefToolStripButton_Click;
                }

                _FillByRefToolStripButton = value;
                if (_FillByRefToolStripButton != null)
                {
                    _FillByRefToolStripButton.Click += FillByRefToolStripButton_Click;
                }
            }
        }

        internal virtual DataGridViewTextBoxColumn VRID { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn2 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn3 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn4 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn5 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn6 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn7 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn8 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn9 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn10 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn11 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn12 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual TabPage TabPage3 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual ToolStrip FillByMSReferenceToolStrip { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual ToolStripLabel MSReferenceToolStripLabel { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual ToolStripTextBox MSReferenceToolStripTextBox { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        private ToolStripButton _FillByMSReferenceToolStripButton;

        internal virtual ToolStripButton FillByMSReferenceToolStripButton
        {
            get
            {
                return _FillByMSReferenceToolStripButton;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                if (_FillByMSReferenceToolStripButton != null)
                {
                    _FillByMSReferenceToolStripButton.Click -= FillByMSReferenceToolStripButton_Click;
                }

                _FillByMSReferenceToolStripButton = value;
                if (_FillByMSReferenceToolStripButton != null)
                {
                    _FillByMSReferenceToolStripButton.Click += FillByMSReferenceToolStripButton_Click;
                }
            }
        }

        internal virtual ToolStrip FillByMSReferenceBVRToolStrip { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual ToolStripLabel MSBranchToolStripLabel1 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual ToolStripTextBox MSBranchToolStripTextBox1 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual ToolStripLabel MSVoucherNameToolStripLabel1 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual ToolStripTextBox MSVoucherNameToolStripTextBox1 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual ToolStripLabel MSReferenceToolStripLabel1 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual ToolStripTextBox MSReferenceToolStripTextBox1 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        private ToolStripButton _FillByMSReferenceBVRToolStripButton;

        internal virtual ToolStripButton FillByMSReferenceBVRToolStripButton
        {
            get
            {
                return _FillByMSReferenceBVRToolStripButton;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                if (_FillByMSReferenceBVRToolStripButton != null)
                {
                    _FillByMSReferenceBVRToolStripButton.Click -= FillByMSReferenceBVRToolStripButton_Click;
                }

                _FillByMSReferenceBVRToolStripButton = value;
                if (_FillByMSReferenceBVRToolStripButton != null)
                {
                    _FillByMSReferenceBVRToolStripButton.Click += FillByMSReferenceBVRToolStripButton_Click;
                }
            }
        }

        internal virtual ToolStrip FillByMSRef1ToolStrip { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual ToolStripLabel MSBranchToolStripLabel2 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual ToolStripTextBox MSBranchToolStripTextBox2 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual ToolStripLabel MSVoucherNameToolStripLabel2 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual ToolStripTextBox MSVoucherNameToolStripTextBox2 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual ToolStripLabel MSRef1ToolStripLabel { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual ToolStripTextBox MSRef1ToolStripTextBox { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        private ToolStripButton _FillByMSRef1ToolStripButton;

        internal virtual ToolStripButton FillByMSRef1ToolStripButton
        {
            get
            {
                return _FillByMSRef1ToolStripButton;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                if (_FillByMSRef1ToolStripButton != null)
                {
                    _FillByMSRef1ToolStripButton.Click -= FillByMSRef1ToolStripButton_Click;
                }

                _FillByMSRef1ToolStripButton = value;
                if (_FillByMSRef1ToolStripButton != null)
                {
                    _FillByMSRef1ToolStripButton.Click += FillByMSRef1ToolStripButton_Click;
                }
            }
        }

        internal virtual ToolStrip FillByMSRef2ToolStrip { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual ToolStripLabel MSBranchToolStripLabel3 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual ToolStripTextBox MSBranchToolStripTextBox3 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual ToolStripLabel MSVoucherNameToolStripLabel3 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual ToolStripTextBox MSVoucherNameToolStripTextBox3 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual ToolStripLabel MSRef2ToolStripLabel { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual ToolStripTextBox MSRef2ToolStripTextBox { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        private ToolStripButton _FillByMSRef2ToolStripButton;

        internal virtual ToolStripButton FillByMSRef2ToolStripButton
        {
            get
            {
                return _FillByMSRef2ToolStripButton;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                if (_FillByMSRef2ToolStripButton != null)
                {
                    _FillByMSRef2ToolStripButton.Click -= FillByMSRef2ToolStripButton_Click;
                }

                _FillByMSRef2ToolStripButton = value;
                if (_FillByMSRef2ToolStripButton != null)
                {
                    _FillByMSRef2ToolStripButton.Click += FillByMSRef2ToolStripButton_Click;
                }
            }
        }

        internal virtual ToolStrip FillByMSRef3ToolStrip { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual ToolStripLabel MSBranchToolStripLabel4 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual ToolStripTextBox MSBranchToolStripTextBox4 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }
    }
}
