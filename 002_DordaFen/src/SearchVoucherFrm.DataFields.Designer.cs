using System;
using System.Runtime.CompilerServices;
using Microsoft.VisualBasic.CompilerServices;
using System.Windows.Forms;

namespace DordaFen
{
    [global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
    public partial class SearchVoucherFrm : System.Windows.Forms.Form
    {
        internal virtual DordaFenDBDataSet DordaFenDBDataSet { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }
        internal virtual BindingSource TransactionSingleTBLBindingSource { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }
        internal virtual DordaFenDBDataSetTableAdapters.TransactionSingleTBLTableAdapter TransactionSingleTBLTableAdapter { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }
        internal virtual DordaFenDBDataSetTableAdapters.TableAdapterManager TableAdapterManager { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }
        internal virtual BindingNavigator TransactionSingleTBLBindingNavigator { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }
        internal virtual System.Windows.Forms.ToolStripButton BindingNavigatorAddNewItem { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual ToolStripLabel BindingNavigatorCountItem
        {
            get
            {
                return _BindingNavigatorCountItem;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _BindingNavigatorCountItem = value;
            }
        }

        internal virtual System.Windows.Forms.ToolStripButton BindingNavigatorDeleteItem { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual System.Windows.Forms.ToolStripButton BindingNavigatorMoveFirstItem { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual System.Windows.Forms.ToolStripButton BindingNavigatorMovePreviousItem { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual System.Windows.Forms.ToolStripSeparator BindingNavigatorSeparator { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual System.Windows.Forms.ToolStripTextBox BindingNavigatorPositionItem { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual System.Windows.Forms.ToolStripSeparator BindingNavigatorSeparator1 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual System.Windows.Forms.ToolStripButton BindingNavigatorMoveNextItem { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual System.Windows.Forms.ToolStripButton BindingNavigatorMoveLastItem { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual System.Windows.Forms.ToolStripSeparator BindingNavigatorSeparator2 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual System.Windows.Forms.ToolStripButton TransactionSingleTBLBindingNavigatorSaveItem
        {
            get
            {
                return _TransactionSingleTBLBindingNavigatorSaveItem;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                var eventValue = new System.EventHandler(TransactionSingleTBLBindingNavigatorSaveItem_Click);
                if (_TransactionSingleTBLBindingNavigatorSaveItem != null)
                    _TransactionSingleTBLBindingNavigatorSaveItem.Click -= eventValue;
                _TransactionSingleTBLBindingNavigatorSaveItem = value;
                if (_TransactionSingleTBLBindingNavigatorSaveItem != null)
                    _TransactionSingleTBLBindingNavigatorSaveItem.Click += eventValue;
            }
        }

        internal virtual System.Windows.Forms.DataGridView TransactionSingleTBLDataGridView { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual System.Windows.Forms.DateTimePicker DateTimePicker1 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual System.Windows.Forms.DateTimePicker DateTimePicker2 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual ToolStrip FillByMSVoucherNameMSBranchToolStrip
        {
            get
            {
                return _FillByMSVoucherNameMSBranchToolStrip;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _FillByMSVoucherNameMSBranchToolStrip = value;
            }
        }

        internal virtual System.Windows.Forms.ToolStripLabel MSVoucherNameToolStripLabel { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual System.Windows.Forms.ToolStripTextBox MSVoucherNameToolStripTextBox { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual System.Windows.Forms.ToolStripLabel MSBranchToolStripLabel { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual System.Windows.Forms.ToolStripTextBox MSBranchToolStripTextBox { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual System.Windows.Forms.ToolStripLabel MSDateToolStripLabel { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual ToolStripTextBox MSDateToolStripTextBox
        {
            get
            {
                return _MSDateToolStripTextBox;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MSDateToolStripTextBox = value;
            }
        }

        internal virtual System.Windows.Forms.ToolStripLabel MSDate2ToolStripLabel { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual ToolStripTextBox MSDate2ToolStripTextBox
        {
            get
            {
                return _MSDate2ToolStripTextBox;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MSDate2ToolStripTextBox = value;
            }
        }

        internal virtual ToolStripButton FillByMSVoucherNameMSBranchToolStripButton
        {
            get
            {
                return _FillByMSVoucherNameMSBranchToolStripButton;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                var eventValue = new System.EventHandler(FillByMSVoucherNameMSBranchToolStripButton_Click);
                if (_FillByMSVoucherNameMSBranchToolStripButton != null)
                    _FillByMSVoucherNameMSBranchToolStripButton.Click -= eventValue;
                _FillByMSVoucherNameMSBranchToolStripButton = value;
                if (_FillByMSVoucherNameMSBranchToolStripButton != null)
                    _FillByMSVoucherNameMSBranchToolStripButton.Click += eventValue;
            }
        }

        internal virtual TabControl TabControl1
        {
            get
            {
                return _TabControl1;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _TabControl1 = value;
            }
        }

        internal virtual System.Windows.Forms.TabPage TabPage1
        {
            get
            {
                return _TabPage1;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                var eventValue = new System.EventHandler(TabPage1_Click);
                if (_TabPage1 != null)
                    _TabPage1.Click -= eventValue;
                _TabPage1 = value;
                if (_TabPage1 != null)
                    _TabPage1.Click += eventValue;
            }
        }

        internal virtual System.Windows.Forms.DateTimePicker TodayPic
        {
            get
            {
                return _TodayPic;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _TodayPic = value;
            }
        }

        internal virtual System.Windows.Forms.Button TodayBBtn
        {
            get
            {
                return _TodayBBtn;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                var eventValue = new System.EventHandler(TodayBBtn_Click);
                if (_TodayBBtn != null)
                    _TodayBBtn.Click -= eventValue;
                _TodayBBtn = value;
                if (_TodayBBtn != null)
                    _TodayBBtn.Click += eventValue;
            }
        }

        internal virtual System.Windows.Forms.Button YesterdayBtn
        {
            get
            {
                return _YesterdayBtn;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                var eventValue = new System.EventHandler(YesterdayBtn_Click);
                if (_YesterdayBtn != null)
                    _YesterdayBtn.Click -= eventValue;
                _YesterdayBtn = value;
                if (_YesterdayBtn != null)
                    _YesterdayBtn.Click += eventValue;
            }
        }

        internal virtual System.Windows.Forms.Button AllBttn
        {
            get
            {
                return _AllBttn;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                var eventValue = new System.EventHandler(AllBttn_Click);
                if (_AllBttn != null)
                    _AllBttn.Click -= eventValue;
                _AllBttn = value;
                if (_AllBttn != null)
                    _AllBttn.Click += eventValue;
            }
        }

        internal virtual System.Windows.Forms.Button year1Btn
        {
            get
            {
                return _year1Btn;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                var eventValue = new System.EventHandler(year1Btn_Click);
                if (_year1Btn != null)
                    _year1Btn.Click -= eventValue;
                _year1Btn = value;
                if (_year1Btn != null)
                    _year1Btn.Click += eventValue;
            }
        }

        internal virtual System.Windows.Forms.Button Btb30Day
        {
            get
            {
                return _Btb30Day;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                var eventValue = new System.EventHandler(Btb30Day_Click);
                if (_Btb30Day != null)
                    _Btb30Day.Click -= eventValue;
                _Btb30Day = value;
                if (_Btb30Day != null)
                    _Btb30Day.Click += eventValue;
            }
        }

        internal virtual System.Windows.Forms.Button Btn7D
        {
            get
            {
                return _Btn7D;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                var eventValue = new System.EventHandler(Btn7D_Click);
                if (_Btn7D != null)
                    _Btn7D.Click -= eventValue;
                _Btn7D = value;
                if (_Btn7D != null)
                    _Btn7D.Click += eventValue;
            }
        }

        internal virtual System.Windows.Forms.TabPage TabPage2 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual System.Windows.Forms.Button DefReferenceBTN
        {
            get
            {
                return _DefReferenceBTN;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                var eventValue = new System.EventHandler(DefReferenceBTN_Click);
                if (_DefReferenceBTN != null)
                    _DefReferenceBTN.Click -= eventValue;
                _DefReferenceBTN = value;
                if (_DefReferenceBTN != null)
                    _DefReferenceBTN.Click += eventValue;
            }
        }

        internal virtual System.Windows.Forms.TextBox DefReferenceTxt { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual System.Windows.Forms.Label DefReferenceLBL { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual System.Windows.Forms.Button CusRefSearchBTN10
        {
            get
            {
                return _CusRefSearchBTN10;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                var eventValue = new System.EventHandler(CusRefSearchBTN10_Click);
                if (_CusRefSearchBTN10 != null)
                    _CusRefSearchBTN10.Click -= eventValue;
                _CusRefSearchBTN10 = value;
                if (_CusRefSearchBTN10 != null)
                    _CusRefSearchBTN10.Click += eventValue;
            }
        }

        internal virtual System.Windows.Forms.TextBox CusRefSearchTxt10 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual System.Windows.Forms.Label CusRefSearchLBL10 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual System.Windows.Forms.Button CusRefSearchBTN9
        {
            get
            {
                return _CusRefSearchBTN9;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                var eventValue = new System.EventHandler(CusRefSearchBTN9_Click);
                if (_CusRefSearchBTN9 != null)
                    _CusRefSearchBTN9.Click -= eventValue;
                _CusRefSearchBTN9 = value;
                if (_CusRefSearchBTN9 != null)
                    _CusRefSearchBTN9.Click += eventValue;
            }
        }

        internal virtual System.Windows.Forms.TextBox CusRefSearchTxt9 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual System.Windows.Forms.Label CusRefSearchLBL9 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual System.Windows.Forms.Button CusRefSearchBTN8
        {
            get
            {
                return _CusRefSearchBTN8;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                var eventValue = new System.EventHandler(CusRefSearchBTN8_Click);
                if (_CusRefSearchBTN8 != null)
                    _CusRefSearchBTN8.Click -= eventValue;
                _CusRefSearchBTN8 = value;
                if (_CusRefSearchBTN8 != null)
                    _CusRefSearchBTN8.Click += eventValue;
            }
        }

        internal virtual System.Windows.Forms.TextBox CusRefSearchTxt8 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual System.Windows.Forms.Label CusRefSearchLBL8 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual System.Windows.Forms.Button CusRefSearchBTN7
        {
            get
            {
                return _CusRefSearchBTN7;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                var eventValue = new System.EventHandler(CusRefSearchBTN7_Click);
                if (_CusRefSearchBTN7 != null)
                    _CusRefSearchBTN7.Click -= eventValue;
                _CusRefSearchBTN7 = value;
                if (_CusRefSearchBTN7 != null)
                    _CusRefSearchBTN7.Click += eventValue;
            }
        }

        internal virtual System.Windows.Forms.TextBox CusRefSearchTxt7 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual System.Windows.Forms.Label CusRefSearchLBL7 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual System.Windows.Forms.Button CusRefSearchBTN6
        {
            get
            {
                return _CusRefSearchBTN6;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                var eventValue = new System.EventHandler(CusRefSearchBTN6_Click);
                if (_CusRefSearchBTN6 != null)
                    _CusRefSearchBTN6.Click -= eventValue;
                _CusRefSearchBTN6 = value;
                if (_CusRefSearchBTN6 != null)
                    _CusRefSearchBTN6.Click += eventValue;
            }
        }

        internal virtual System.Windows.Forms.TextBox CusRefSearchTxt6 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual System.Windows.Forms.Label CusRefSearchLBL6 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual System.Windows.Forms.Button CusRefSearchBTN5
        {
            get
            {
                return _CusRefSearchBTN5;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                var eventValue = new System.EventHandler(CusRefSearchBTN5_Click);
                if (_CusRefSearchBTN5 != null)
                    _CusRefSearchBTN5.Click -= eventValue;
                _CusRefSearchBTN5 = value;
                if (_CusRefSearchBTN5 != null)
                    _CusRefSearchBTN5.Click += eventValue;
            }
        }

        internal virtual System.Windows.Forms.TextBox CusRefSearchTxt5 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual System.Windows.Forms.Label CusRefSearchLBL5 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }
    }
}
