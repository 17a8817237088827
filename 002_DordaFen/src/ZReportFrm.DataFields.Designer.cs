using System;
using System.Runtime.CompilerServices;
using System.Windows.Forms;

namespace DordaFen
{
    public partial class ZReportFrm : Form
    {
        internal virtual DordaFen.DordaFenDBDataSet DordaFenDBDataSet
        {
            get
            {
                return _DordaFenDBDataSet;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DordaFenDBDataSet = value;
            }
        }

        internal virtual BindingSource UserAcc2BindingSource
        {
            get
            {
                return _UserAcc2BindingSource;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UserAcc2BindingSource = value;
            }
        }

        internal virtual DordaFen.DordaFenDBDataSetTableAdapters.UserAcc2TableAdapter UserAcc2TableAdapter
        {
            get
            {
                return _UserAcc2TableAdapter;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UserAcc2TableAdapter = value;
            }
        }

        internal virtual BindingSource ZPOSReportBindingSource
        {
            get
            {
                return _ZPOSReportBindingSource;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _ZPOSReportBindingSource = value;
            }
        }

        internal virtual DordaFen.DordaFenDBDataSetTableAdapters.ZPOSReportTableAdapter ZPOSReportTableAdapter
        {
            get
            {
                return _ZPOSReportTableAdapter;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _ZPOSReportTableAdapter = value;
            }
        }

        internal virtual DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager TableAdapterManager
        {
            get
            {
                return _TableAdapterManager;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _TableAdapterManager = value;
            }
        }

        internal virtual ToolStrip FillByBranchUserDateToolStrip
        {
            get
            {
                return _FillByBranchUserDateToolStrip;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _FillByBranchUserDateToolStrip = value;
            }
        }

        internal virtual ToolStripLabel ZBranchToolStripLabel
        {
            get
            {
                return _ZBranchToolStripLabel;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _ZBranchToolStripLabel = value;
            }
        }

        internal virtual ToolStripTextBox ZBranchToolStripTextBox
        {
            get
            {
                return _ZBranchToolStripTextBox;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _ZBranchToolStripTextBox = value;
            }
        }

        internal virtual ToolStripLabel ZUserToolStripLabel
        {
            get
            {
                return _ZUserToolStripLabel;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _ZUserToolStripLabel = value;
            }
        }

        internal virtual ToolStripTextBox ZUserToolStripTextBox
        {
            get
            {
                return _ZUserToolStripTextBox;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _ZUserToolStripTextBox = value;
            }
        }

        internal virtual ToolStripLabel ZdateToolStripLabel
        {
            get
            {
                return _ZdateToolStripLabel;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _ZdateToolStripLabel = value;
            }
        }

        internal virtual ToolStripTextBox ZdateToolStripTextBox
        {
            get
            {
                return _ZdateToolStripTextBox;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _ZdateToolStripTextBox = value;
            }
        }

        internal virtual ToolStripButton FillByBranchUserDateToolStripButton
        {
            get
            {
                return _FillByBranchUserDateToolStripButton;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler obj = FillByBranchUserDateToolStripButton_Click;
                ToolStripButton fillByBranchUserDateToolStripButton = _FillByBranchUserDateToolStripButton;
                if (fillByBranchUserDateToolStripButton != null)
                {
                    fillByBranchUserDateToolStripButton.Click -= obj;
                }

                _FillByBranchUserDateToolStripButton = value;
                fillByBranchUserDateToolStripButton = _FillByBranchUserDateToolStripButton;
                if (fillByBranchUserDateToolStripButton != null)
                {
                    fillByBranchUserDateToolStripButton.Click += obj;
                }
            }
        }

        internal virtual BindingSource TransactionSingleTBLBindingSource
        {
            get
            {
                return _TransactionSingleTBLBindingSource;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _TransactionSingleTBLBindingSource = value;
            }
        }

        internal virtual DordaFen.DordaFenDBDataSetTableAdapters.TransactionSingleTBLTableAdapter TransactionSingleTBLTableAdapter
        {
            get
            {
                return _TransactionSingleTBLTableAdapter;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _TransactionSingleTBLTableAdapter = value;
            }
        }

        internal virtual ToolStrip FillByBranchUserShiftDateToolStrip
        {
            get
            {
                return _FillByBranchUserShiftDateToolStrip;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _FillByBranchUserShiftDateToolStrip = value;
            }
        }

        internal virtual ToolStripLabel MSBranchToolStripLabel
        {
            get
            {
                return _MSBranchToolStripLabel;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MSBranchToolStripLabel = value;
            }
        }

        internal virtual ToolStripTextBox MSBranchToolStripTextBox
        {
            get
            {
                return _MSBranchToolStripTextBox;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MSBranchToolStripTextBox = value;
            }
        }

        internal virtual ToolStripLabel MSUserToolStripLabel
        {
            get
            {
                return _MSUserToolStripLabel;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MSUserToolStripLabel = value;
            }
        }

        internal virtual ToolStripTextBox MSUserToolStripTextBox
        {
            get
            {
                return _MSUserToolStripTextBox;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MSUserToolStripTextBox = value;
            }
        }

        internal virtual ToolStripLabel MSShiftToolStripLabel
        {
            get
            {
                return _MSShiftToolStripLabel;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MSShiftToolStripLabel = value;
            }
        }

        internal virtual ToolStripTextBox MSShiftToolStripTextBox
        {
            get
            {
                return _MSShiftToolStripTextBox;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MSShiftToolStripTextBox = value;
            }
        }

        internal virtual ToolStripLabel MSDateToolStripLabel
        {
            get
            {
                return _MSDateToolStripLabel;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MSDateToolStripLabel = value;
            }
        }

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

        internal virtual ToolStripLabel MSDate2ToolStripLabel
        {
            get
            {
                return _MSDate2ToolStripLabel;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MSDate2ToolStripLabel = value;
            }
        }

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

        internal virtual ToolStripButton FillByBranchUserShiftDateToolStripButton
        {
            get
            {
                return _FillByBranchUserShiftDateToolStripButton;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler obj = FillByBranchUserShiftDateToolStripButton_Click;
                ToolStripButton fillByBranchUserShiftDateToolStripButton = _FillByBranchUserShiftDateToolStripButton;
                if (fillByBranchUserShiftDateToolStripButton != null)
                {
                    fillByBranchUserShiftDateToolStripButton.Click -= obj;
                }

                _FillByBranchUserShiftDateToolStripButton = value;
                fillByBranchUserShiftDateToolStripButton = _FillByBranchUserShiftDateToolStripButton;
                if (fillByBranchUserShiftDateToolStripButton != null)
                {
                    fillByBranchUserShiftDateToolStripButton.Click += obj;
                }
            }
        }

        internal virtual Panel Panel1
        {
            get
            {
                return _Panel1;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                MouseEventHandler obj = Panel1_MouseMove;
                MouseEventHandler value2 = Panel1_MouseDown;
                MouseEventHandler value3 = Panel1_MouseUp;
                Panel panel = _Panel1;
                if (panel != null)
                {
                    panel.MouseMove -= obj;
                    panel.MouseDown -= value2;
                    panel.MouseUp -= value3;
                }

                _Panel1 = value;
                panel = _Panel1;
                if (panel != null)
                {
                    panel.MouseMove += obj;
                    panel.MouseDown += value2;
                    panel.MouseUp += value3;
                }
            }
        }

        internal virtual Panel Panel10
        {
            get
            {
                return _Panel10;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Panel10 = value;
            }
        }

        internal virtual Button CloseBtn
        {
            get
            {
                return _CloseBtn;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler obj = CloseBtn_Click;
                Button closeBtn = _CloseBtn;
                if (closeBtn != null)
                {
                    closeBtn.Click -= obj;
                }

                _CloseBtn = value;
                closeBtn = _CloseBtn;
                if (closeBtn != null)
                {
                    closeBtn.Click += obj;
                }
            }
        }

        internal virtual BindingSource TransactionSingleTBLBindingSource1
        {
            get
            {
                return _TransactionSingleTBLBindingSource1;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _TransactionSingleTBLBindingSource1 = value;
            }
        }

        internal virtual Label Label27
        {
            get
            {
                return _Label27;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label27 = value;
            }
        }

        internal virtual BindingSource CompanyTBLBindingSource
        {
            get
            {
                return _CompanyTBLBindingSource;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _CompanyTBLBindingSource = value;
            }
        }

        internal virtual DataGridView CompanyTBLDataGridView
        {
            get
            {
                return _CompanyTBLDataGridView;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _CompanyTBLDataGridView = value;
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

        internal virtual DataGridViewImageColumn DataGridViewImageColumn1
        {
            get
            {
                return _DataGridViewImageColumn1;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewImageColumn1 = value;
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

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn27
        {
            get
            {
                return _DataGridViewTextBoxColumn27;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn27 = value;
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

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn31
        {
            get
            {
                return _DataGridViewTextBoxColumn31;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn31 = value;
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

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn35
        {
            get
            {
                return _DataGridViewTextBoxColumn35;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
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

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn39
        {
            get
            {
                return _DataGridViewTextBoxColumn39;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn39 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn40
        {
            get
            {
                return _DataGridViewTextBoxColumn40;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn40 = value;
            }
        }

        internal virtual DordaFen.DordaFenDBDataSetTableAdapters.CompanyTBLTableAdapter CompanyTBLTableAdapter
        {
            get
            {
                return _CompanyTBLTableAdapter;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _CompanyTBLTableAdapter = value;
            }
        }

        internal virtual BindingSource ReportTittleBindingSource
        {
            get
            {
                return _ReportTittleBindingSource;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _ReportTittleBindingSource = value;
            }
        }

        internal virtual DordaFen.DordaFenDBDataSetTableAdapters.ReportTittleTableAdapter ReportTittleTableAdapter
        {
            get
            {
                return _ReportTittleTableAdapter;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _ReportTittleTableAdapter = value;
            }
        }

        internal virtual DataGridView ReportTittleDataGridView
        {
            get
            {
                return _ReportTittleDataGridView;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _ReportTittleDataGridView = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn41
        {
            get
            {
                return _DataGridViewTextBoxColumn41;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn41 = value;
            }
        }
    }
}
