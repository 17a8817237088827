using System;
using System.Windows.Forms;

namespace DordaFen
{
    public partial class VoucherDefault : System.Windows.Forms.Form
    {
        internal virtual System.Windows.Forms.BindingSource BranchHeadTblBindingSource
        {
            get
            {
                return _BranchHeadTblBindingSource;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _BranchHeadTblBindingSource = value;
            }
        }

        internal virtual DordaFenDBDataSetTableAdapters.BranchHeadTblTableAdapter BranchHeadTblTableAdapter
        {
            get
            {
                return _BranchHeadTblTableAdapter;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _BranchHeadTblTableAdapter = value;
            }
        }

        internal virtual System.Windows.Forms.DataGridView BranchHeadTblDataGridView
        {
            get
            {
                return _BranchHeadTblDataGridView;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _BranchHeadTblDataGridView = value;
            }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn89
        {
            get
            {
                return _DataGridViewTextBoxColumn89;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn89 = value;
            }
        }

        internal virtual System.Windows.Forms.TextBox Voucher22
        {
            get
            {
                return _Voucher22;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Voucher22 = value;
            }
        }

        internal virtual System.Windows.Forms.TextBox VCtype22
        {
            get
            {
                return _VCtype22;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _VCtype22 = value;
            }
        }

        internal virtual System.Windows.Forms.TextBox VCorJO
        {
            get
            {
                return _VCorJO;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _VCorJO = value;
            }
        }

        internal virtual System.Windows.Forms.TextBox WBarCodeTextBox
        {
            get
            {
                return _WBarCodeTextBox;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _WBarCodeTextBox = value;
            }
        }

        internal virtual System.Windows.Forms.TextBox WItemCodeTextBox
        {
            get
            {
                return _WItemCodeTextBox;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _WItemCodeTextBox = value;
            }
        }

        internal virtual System.Windows.Forms.TextBox WDefLangTextBox
        {
            get
            {
                return _WDefLangTextBox;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _WDefLangTextBox = value;
            }
        }

        internal virtual System.Windows.Forms.TextBox WItemTextBox
        {
            get
            {
                return _WItemTextBox;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _WItemTextBox = value;
            }
        }

        internal virtual System.Windows.Forms.TextBox WSnoTextBox
        {
            get
            {
                return _WSnoTextBox;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _WSnoTextBox = value;
            }
        }

        internal virtual System.Windows.Forms.TextBox ItemDiscountPerTextBox
        {
            get
            {
                return _ItemDiscountPerTextBox;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _ItemDiscountPerTextBox = value;
            }
        }

        internal virtual System.Windows.Forms.TextBox MinMaxPriceVouchersTextBox
        {
            get
            {
                return _MinMaxPriceVouchersTextBox;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _MinMaxPriceVouchersTextBox = value;
            }
        }

        internal virtual System.Windows.Forms.TextBox BillDiscountTextBox
        {
            get
            {
                return _BillDiscountTextBox;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _BillDiscountTextBox = value;
            }
        }

        internal virtual System.Windows.Forms.TextBox NegativeStockProcessTextBox
        {
            get
            {
                return _NegativeStockProcessTextBox;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _NegativeStockProcessTextBox = value;
            }
        }

        internal virtual System.Windows.Forms.TextBox EditRateTextBox
        {
            get
            {
                return _EditRateTextBox;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _EditRateTextBox = value;
            }
        }

        internal virtual System.Windows.Forms.TextBox CostingTextBox
        {
            get
            {
                return _CostingTextBox;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _CostingTextBox = value;
            }
        }

        internal virtual System.Windows.Forms.TextBox ChaingeVCDateAndTimeTextBox
        {
            get
            {
                return _ChaingeVCDateAndTimeTextBox;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _ChaingeVCDateAndTimeTextBox = value;
            }
        }

        internal virtual System.Windows.Forms.TextBox ZeroValueVoucherProcessTextBox
        {
            get
            {
                return _ZeroValueVoucherProcessTextBox;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _ZeroValueVoucherProcessTextBox = value;
            }
        }

        internal virtual System.Windows.Forms.TextBox ItemDiscountAmtTextBox
        {
            get
            {
                return _ItemDiscountAmtTextBox;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _ItemDiscountAmtTextBox = value;
            }
        }

        internal virtual System.Windows.Forms.TextBox PrintModeTextBox
        {
            get
            {
                return _PrintModeTextBox;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _PrintModeTextBox = value;
            }
        }

        internal virtual System.Windows.Forms.TextBox DefaultItemSearchModeTextBox
        {
            get
            {
                return _DefaultItemSearchModeTextBox;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DefaultItemSearchModeTextBox = value;
            }
        }

        internal virtual System.Windows.Forms.TextBox DefMOPTextBox
        {
            get
            {
                return _DefMOPTextBox;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DefMOPTextBox = value;
            }
        }

        internal virtual System.Windows.Forms.TextBox DefEmployeeTextBox
        {
            get
            {
                return _DefEmployeeTextBox;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DefEmployeeTextBox = value;
            }
        }

        internal virtual System.Windows.Forms.TextBox DefPriceListTextBox
        {
            get
            {
                return _DefPriceListTextBox;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DefPriceListTextBox = value;
            }
        }

        internal virtual System.Windows.Forms.TextBox DefTAXCatShortNoTextBox
        {
            get
            {
                return _DefTAXCatShortNoTextBox;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DefTAXCatShortNoTextBox = value;
            }
        }

        internal virtual System.Windows.Forms.TextBox DefaultStkLocationTextBox
        {
            get
            {
                return _DefaultStkLocationTextBox;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DefaultStkLocationTextBox = value;
            }
        }

        internal virtual System.Windows.Forms.TextBox TaxCalcModeTextBox
        {
            get
            {
                return _TaxCalcModeTextBox;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _TaxCalcModeTextBox = value;
            }
        }

        internal virtual System.Windows.Forms.TextBox RestrictRePrintTextBox
        {
            get
            {
                return _RestrictRePrintTextBox;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _RestrictRePrintTextBox = value;
            }
        }

        internal virtual System.Windows.Forms.TextBox branchtxt
        {
            get
            {
                return _branchtxt;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _branchtxt = value;
            }
        }

        internal virtual System.Windows.Forms.DataGridView VoucherSettingTBLDataGridView
        {
            get
            {
                return _VoucherSettingTBLDataGridView;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _VoucherSettingTBLDataGridView = value;
            }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn4
        {
            get
            {
                return _DataGridViewTextBoxColumn4;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn4 = value;
            }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn2
        {
            get
            {
                return _DataGridViewTextBoxColumn2;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn2 = value;
            }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn3
        {
            get
            {
                return _DataGridViewTextBoxColumn3;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn3 = value;
            }
        }

        internal virtual System.Windows.Forms.TextBox ActionTypeTXT
        {
            get
            {
                return _ActionTypeTXT;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _ActionTypeTXT = value;
            }
        }

        internal virtual System.Windows.Forms.Button BranchBTN
        {
            get
            {
                return _BranchBTN;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                EventHandler handler = BranchBTN_Click;
                if (_BranchBTN != null)
                {
                    _BranchBTN.Click -= handler;
                }

                _BranchBTN = value;
                if (_BranchBTN != null)
                {
                    _BranchBTN.Click += handler;
                }
            }
        }

        internal virtual System.Windows.Forms.Label MoveLbl
        {
            get
            {
                return _MoveLbl;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _MoveLbl = value;
            }
        }

        internal virtual System.Windows.Forms.Button VoucherBTN
        {
            get
            {
                return _VoucherBTN;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                EventHandler handler = VoucherBTN_Click;
                if (_VoucherBTN != null)
                {
                    _VoucherBTN.Click -= handler;
                }

                _VoucherBTN = value;
                if (_VoucherBTN != null)
                {
                    _VoucherBTN.Click += handler;
                }
            }
        }

        internal virtual System.Windows.Forms.TextBox DefaultSearchFocusTextBox
        {
            get
            {
                return _DefaultSearchFocusTextBox;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DefaultSearchFocusTextBox = value;
            }
        }

        internal virtual System.Windows.Forms.TextBox PriceListSelectionTextBox
        {
            get
            {
                return _PriceListSelectionTextBox;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _PriceListSelectionTextBox = value;
            }
        }

        internal virtual System.Windows.Forms.TextBox HoldTransactionTextBox
        {
            get
            {
                return _HoldTransactionTextBox;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _HoldTransactionTextBox = value;
            }
        }

        internal virtual System.Windows.Forms.TextBox ItemwisePrintSelectionTextBox
        {
            get
            {
                return _ItemwisePrintSelectionTextBox;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _ItemwisePrintSelectionTextBox = value;
            }
        }

        private void VoucherSettingTBLBindingNavigatorSaveItem_Click(object sender, EventArgs e)
        {
            Validate();
            VoucherSettingTBLBindingSource.EndEdit();
            TableAdapterManager.UpdateAll(DordaFenDBDataSet);
        }

        private void VoucherDefault_Load(object sender, EventArgs e)
        {
            BranchHeadTblTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
            BranchHeadTblTableAdapter.Fill(DordaFenDBDataSet.BranchHeadTbl);
            VoucherSettingTBLTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
            VoucherSettingTBLTableAdapter.Fill(DordaFenDBDataSet.VoucherSettingTBL);
        }

        private bool UpdateCompulsoryEmployeeSelect()
        {
            try
            {
                string updateQuery = @"
        UPDATE VoucherSettingTBL
        SET CompulsoryEmployeeSelect = 'No'
        WHERE CompulsoryEmployeeSelect IS NULL
        ";
                using (var con = new System.Data.SqlClient.SqlConnection(My.MyProject.Forms.Form1.DTConText.Text + ";Persist Security Info=True"))
                {
                    using (var com = new System.Data.SqlClient.SqlCommand(updateQuery, con))
                    {
                        con.Open();
                        com.ExecuteNonQuery();
                    }
                }

                return true;
            }
            catch (Exception ex)
            {
                MessageBox.Show(ex.Message);
                return false;
            }
        }

        private bool UpdateSummarizeItemsOnBarcodeScan()
        {
            try
            {
                string updateQuery = @"
        UPDATE VoucherSettingTBL
        SET SummarizeItemsOnBarcodeScan = 'Enable'
        WHERE SummarizeItemsOnBarcodeScan IS NULL
        ";
                using (var con = new System.Data.SqlClient.SqlConnection(My.MyProject.Forms.Form1.DTConText.Text + ";Persist Security Info=True"))
                {
                    using (var com = new System.Data.SqlClient.SqlCommand(updateQuery, con))
                    {
                        con.Open();
                        com.ExecuteNonQuery();
                    }
                }

                return true;
            }
            catch (Exception ex)
            {
                MessageBox.Show(ex.Message);
                return false;
            }
        }
    }
}
