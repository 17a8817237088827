using System;
using System.Windows.Forms;
using Microsoft.VisualBasic.CompilerServices;
namespace DordaFen
{
    public partial class Update2Frm : System.Windows.Forms.Form
    {
        internal virtual DordaFen.DordaFenDBDataSetTableAdapters.InquiryStatusTblTableAdapter InquiryStatusTblTableAdapter
        {
            get
            {
                return _InquiryStatusTblTableAdapter;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _InquiryStatusTblTableAdapter = value;
            }
        }

        internal virtual System.Windows.Forms.DataGridView InquiryStatusTblDataGridView
        {
            get
            {
                return _InquiryStatusTblDataGridView;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _InquiryStatusTblDataGridView = value;
            }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn286
        {
            get
            {
                return _DataGridViewTextBoxColumn286;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn286 = value;
            }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn287
        {
            get
            {
                return _DataGridViewTextBoxColumn287;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn287 = value;
            }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn288
        {
            get
            {
                return _DataGridViewTextBoxColumn288;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn288 = value;
            }
        }

        internal virtual System.Windows.Forms.TextBox InqTittleTextBox
        {
            get
            {
                return _InqTittleTextBox;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _InqTittleTextBox = value;
            }
        }

        internal virtual System.Windows.Forms.Button inquiryStatus
        {
            get
            {
                return _inquiryStatus;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                if (_inquiryStatus is not null)
                {
                    _inquiryStatus.Click -= inquiryStatus_Click;
                }

                _inquiryStatus = value;
                if (_inquiryStatus is not null)
                {
                    _inquiryStatus.Click += inquiryStatus_Click;
                }
            }
        }

        internal virtual System.Windows.Forms.GroupBox GroupBox24
        {
            get
            {
                return _GroupBox24;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _GroupBox24 = value;
            }
        }

        internal virtual System.Windows.Forms.GroupBox GroupBox25
        {
            get
            {
                return _GroupBox25;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _GroupBox25 = value;
            }
        }

        internal virtual System.Windows.Forms.BindingSource BatchAutoGenBindingSource
        {
            get
            {
                return _BatchAutoGenBindingSource;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _BatchAutoGenBindingSource = value;
            }
        }

        internal virtual DordaFen.DordaFenDBDataSetTableAdapters.BatchAutoGenTableAdapter BatchAutoGenTableAdapter
        {
            get
            {
                return _BatchAutoGenTableAdapter;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _BatchAutoGenTableAdapter = value;
            }
        }

        internal virtual System.Windows.Forms.DataGridView BatchAutoGenDataGridView
        {
            get
            {
                return _BatchAutoGenDataGridView;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _BatchAutoGenDataGridView = value;
            }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn289
        {
            get
            {
                return _DataGridViewTextBoxColumn289;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn289 = value;
            }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn290
        {
            get
            {
                return _DataGridViewTextBoxColumn290;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn290 = value;
            }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn291
        {
            get
            {
                return _DataGridViewTextBoxColumn291;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn291 = value;
            }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn292
        {
            get
            {
                return _DataGridViewTextBoxColumn292;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn292 = value;
            }
        }

        internal virtual System.Windows.Forms.Button BatchAutoGenBtn
        {
            get
            {
                return _BatchAutoGenBtn;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                if (_BatchAutoGenBtn is not null)
                {
                    _BatchAutoGenBtn.Click -= BatchAutoGenBtn_Click;
                }

                _BatchAutoGenBtn = value;
                if (_BatchAutoGenBtn is not null)
                {
                    _BatchAutoGenBtn.Click += BatchAutoGenBtn_Click;
                }
            }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn5
        {
            get
            {
                return _DataGridViewTextBoxColumn5;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn5 = value;
            }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn6
        {
            get
            {
                return _DataGridViewTextBoxColumn6;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn6 = value;
            }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn72
        {
            get
            {
                return _DataGridViewTextBoxColumn72;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn72 = value;
            }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn PrintMode
        {
            get
            {
                return _PrintMode;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _PrintMode = value;
            }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn RestrictRePrint
        {
            get
            {
                return _RestrictRePrint;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _RestrictRePrint = value;
            }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn VoucherHead
        {
            get
            {
                return _VoucherHead;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _VoucherHead = value;
            }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn VCToHead
        {
            get
            {
                return _VCToHead;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _VCToHead = value;
            }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn VCNoHead
        {
            get
            {
                return _VCNoHead;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _VCNoHead = value;
            }
        }

        internal virtual System.Windows.Forms.TextBox LedNameTextBox
        {
            get
            {
                return _LedNameTextBox;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _LedNameTextBox = value;
            }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn114
        {
            get
            {
                return _DataGridViewTextBoxColumn114;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn114 = value;
            }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn115
        {
            get
            {
                return _DataGridViewTextBoxColumn115;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn115 = value;
            }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn142
        {
            get
            {
                return _DataGridViewTextBoxColumn142;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn142 = value;
            }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn LedgID
        {
            get
            {
                return _LedgID;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _LedgID = value;
            }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn LedLedgerType
        {
            get
            {
                return _LedLedgerType;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _LedLedgerType = value;
            }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn LedgerUnder
        {
            get
            {
                return _LedgerUnder;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _LedgerUnder = value;
            }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn LedAccountSpecific
        {
            get
            {
                return _LedAccountSpecific;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _LedAccountSpecific = value;
            }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn LedDashboardDisplay
        {
            get
            {
                return _LedDashboardDisplay;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _LedDashboardDisplay = value;
            }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn LedAct
        {
            get
            {
                return _LedAct;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _LedAct = value;
            }
        }

        internal virtual System.Windows.Forms.Timer EndTimer
        {
            get
            {
                return _EndTimer;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                if (_EndTimer is not null)
                {
                    _EndTimer.Tick -= EndTimer_Tick;
                }

                _EndTimer = value;
                if (_EndTimer is not null)
                {
                    _EndTimer.Tick += EndTimer_Tick;
                }
            }
        }

        private void DBverTBLBindingNavigatorSaveItem_Click(object sender, EventArgs e)
        {
            Validate();
            DBverTBLBindingSource.EndEdit();
            TableAdapterManager.UpdateAll(this.DordaFenDBDataSet);
        }

        private void Update2Frm_Load(object sender, EventArgs e)
        {
            BatchAutoGenTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
            BatchAutoGenTableAdapter.Fill(this.DordaFenDBDataSet.BatchAutoGen);
            InquiryStatusTblTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
            InquiryStatusTblTableAdapter.Fill(this.DordaFenDBDataSet.InquiryStatusTbl);
            StkRptWidthRpTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
            StkRptWidthRpTableAdapter.Fill(this.DordaFenDBDataSet.StkRptWidthRp);
            CLTraItmRptTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
            CLTraItmRptTableAdapter.Fill(this.DordaFenDBDataSet.CLTraItmRpt);
            CLTraSingleRptTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
            CLTraSingleRptTableAdapter.Fill(this.DordaFenDBDataSet.CLTraSingleRpt);
            DBverTBLTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
            DBverTBLTableAdapter.Fill(this.DordaFenDBDataSet.DBverTBL);
            BranchHeadTblTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
            BranchHeadTblTableAdapter.Fill(this.DordaFenDBDataSet.BranchHeadTbl);
            VoucherSettingTBLTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
            VoucherSettingTBLTableAdapter.Fill(this.DordaFenDBDataSet.VoucherSettingTBL);
            UserAcc2TableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
            UserAcc2TableAdapter.Fill(this.DordaFenDBDataSet.UserAcc2);
            UsrPrmissTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
            UsrPrmissTableAdapter.Fill(this.DordaFenDBDataSet.UsrPrmiss);
            StockLocationHeadTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
            StockLocationHeadTableAdapter.Fill(this.DordaFenDBDataSet.StockLocationHead);
            AreaPartyTBLTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
            AreaPartyTBLTableAdapter.Fill(this.DordaFenDBDataSet.AreaPartyTBL);
            DataEntryUpdTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
            DataEntryUpdTableAdapter.Fill(this.DordaFenDBDataSet.DataEntryUpd);
            SMSSettingsTBLTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
            SMSSettingsTBLTableAdapter.Fill(this.DordaFenDBDataSet.SMSSettingsTBL);
            TaxCategoryHeadTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
            TaxCategoryHeadTableAdapter.Fill(this.DordaFenDBDataSet.TaxCategoryHead);
            CurrencyHeadTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
            CurrencyHeadTableAdapter.Fill(this.DordaFenDBDataSet.CurrencyHead);
            AccountGroupHeadTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
            AccountGroupHeadTableAdapter.Fill(this.DordaFenDBDataSet.AccountGroupHead);
            TaxHeadTblTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
            TaxHeadTblTableAdapter.Fill(this.DordaFenDBDataSet.TaxHeadTbl);
            LedgerHeadTblTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
            LedgerHeadTblTableAdapter.Fill(this.DordaFenDBDataSet.LedgerHeadTbl);
            SerialsTBLTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
            SerialsTBLTableAdapter.Fill(this.DordaFenDBDataSet.SerialsTBL);
            ItemHeadSettingsTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
            ItemHeadSettingsTableAdapter.Fill(this.DordaFenDBDataSet.ItemHeadSettings);
            SerialsLedTBLTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
            SerialsLedTBLTableAdapter.Fill(this.DordaFenDBDataSet.SerialsLedTBL);
            VoucherNamesTBLTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
            VoucherNamesTBLTableAdapter.Fill(this.DordaFenDBDataSet.VoucherNamesTBL);
            SectionsTBLTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
            SectionsTBLTableAdapter.Fill(this.DordaFenDBDataSet.SectionsTBL);
            ProjectLabelsTBLTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
            ProjectLabelsTBLTableAdapter.Fill(this.DordaFenDBDataSet.ProjectLabelsTBL);
            VCRefHeadTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
            VCRefHeadTableAdapter.Fill(this.DordaFenDBDataSet.VCRefHead);
            Button1.Enabled = true;
        }

        private void EndTimer_Tick(object sender, EventArgs e)
        {
            Button1_Click(sender, e);
            EndTimer.Enabled = false;
        }

        private void Button1_Click(object sender, EventArgs e)
        {
            this.Cursor = Cursors.WaitCursor;
            ProductionBtn_Click(sender, e);
            EndTimer.Enabled = false;
            Button1.Enabled = false;
        }
    }
}
