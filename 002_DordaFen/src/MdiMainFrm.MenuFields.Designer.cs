using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using System;
using System.CodeDom.Compiler;
using System.Resources;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
namespace DordaFen
{
	public partial class MdiMainFrm : Form
	{
		internal virtual ToolStripMenuItem StockAdjustmentOUTToolStripMenuItem
		{
			get
			{
				return _StockAdjustmentOUTToolStripMenuItem;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EventHandler obj = this.StockAdjustmentOUTToolStripMenuItem_Click;
				if (_StockAdjustmentOUTToolStripMenuItem != null)
				{
					_StockAdjustmentOUTToolStripMenuItem.Click -= obj;
				}
				_StockAdjustmentOUTToolStripMenuItem = value;
				if (_StockAdjustmentOUTToolStripMenuItem != null)
				{
					_StockAdjustmentOUTToolStripMenuItem.Click += obj;
				}
			}
		}

		internal virtual ToolStripMenuItem OpeningBalanceToolStripMenuItem
		{
			get
			{
				return _OpeningBalanceToolStripMenuItem;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EventHandler obj = this.OpeningBalanceToolStripMenuItem_Click;
				if (_OpeningBalanceToolStripMenuItem != null)
				{
					_OpeningBalanceToolStripMenuItem.Click -= obj;
				}
				_OpeningBalanceToolStripMenuItem = value;
				if (_OpeningBalanceToolStripMenuItem != null)
				{
					_OpeningBalanceToolStripMenuItem.Click += obj;
				}
			}
		}

		internal virtual ToolStripSeparator ToolStripSeparator8
		{
			get
			{
				return _ToolStripSeparator8;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_ToolStripSeparator8 = value;
			}
		}

		internal virtual ToolStripMenuItem StockTransferToolStripMenuItem
		{
			get
			{
				return _StockTransferToolStripMenuItem;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EventHandler obj = this.StockTransferToolStripMenuItem_Click;
				if (_StockTransferToolStripMenuItem != null)
				{
					_StockTransferToolStripMenuItem.Click -= obj;
				}
				_StockTransferToolStripMenuItem = value;
				if (_StockTransferToolStripMenuItem != null)
				{
					_StockTransferToolStripMenuItem.Click += obj;
				}
			}
		}

		internal virtual Label branchlbl
		{
			get
			{
				return _branchlbl;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_branchlbl = value;
			}
		}

		internal virtual ToolStripMenuItem ReportsToolStripMenuItem
		{
			get
			{
				return _ReportsToolStripMenuItem;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_ReportsToolStripMenuItem = value;
			}
		}

		internal virtual ToolStripMenuItem AccountHeadReportToolStripMenuItem
		{
			get
			{
				return _AccountHeadReportToolStripMenuItem;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EventHandler obj = this.AccountHeadReportToolStripMenuItem_Click;
				if (_AccountHeadReportToolStripMenuItem != null)
				{
					_AccountHeadReportToolStripMenuItem.Click -= obj;
				}
				_AccountHeadReportToolStripMenuItem = value;
				if (_AccountHeadReportToolStripMenuItem != null)
				{
					_AccountHeadReportToolStripMenuItem.Click += obj;
				}
			}
		}

		internal virtual ToolStripSeparator ToolStripSeparator4
		{
			get
			{
				return _ToolStripSeparator4;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_ToolStripSeparator4 = value;
			}
		}

		internal virtual ToolStripSeparator ToolStripSeparator12
		{
			get
			{
				return _ToolStripSeparator12;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_ToolStripSeparator12 = value;
			}
		}

		internal virtual ToolStripSeparator ToolStripSeparator9
		{
			get
			{
				return _ToolStripSeparator9;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_ToolStripSeparator9 = value;
			}
		}

		internal virtual ToolStripSeparator ToolStripSeparator10
		{
			get
			{
				return _ToolStripSeparator10;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_ToolStripSeparator10 = value;
			}
		}

		internal virtual ToolStripSeparator ToolStripSeparator11
		{
			get
			{
				return _ToolStripSeparator11;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_ToolStripSeparator11 = value;
			}
		}

		internal virtual ToolStripMenuItem SalesReportToolStripMenuItem
		{
			get
			{
				return _SalesReportToolStripMenuItem;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EventHandler obj = this.SalesReportToolStripMenuItem_Click;
				if (_SalesReportToolStripMenuItem != null)
				{
					_SalesReportToolStripMenuItem.Click -= obj;
				}
				_SalesReportToolStripMenuItem = value;
				if (_SalesReportToolStripMenuItem != null)
				{
					_SalesReportToolStripMenuItem.Click += obj;
				}
			}
		}

		internal virtual ToolStripMenuItem CashMemoReportToolStripMenuItem
		{
			get
			{
				return _CashMemoReportToolStripMenuItem;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EventHandler obj = this.CashMemoReportToolStripMenuItem_Click;
				if (_CashMemoReportToolStripMenuItem != null)
				{
					_CashMemoReportToolStripMenuItem.Click -= obj;
				}
				_CashMemoReportToolStripMenuItem = value;
				if (_CashMemoReportToolStripMenuItem != null)
				{
					_CashMemoReportToolStripMenuItem.Click += obj;
				}
			}
		}

		internal virtual ToolStripMenuItem ServiceReportToolStripMenuItem
		{
			get
			{
				return _ServiceReportToolStripMenuItem;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EventHandler obj = this.ServiceReportToolStripMenuItem_Click;
				if (_ServiceReportToolStripMenuItem != null)
				{
					_ServiceReportToolStripMenuItem.Click -= obj;
				}
				_ServiceReportToolStripMenuItem = value;
				if (_ServiceReportToolStripMenuItem != null)
				{
					_ServiceReportToolStripMenuItem.Click += obj;
				}
			}
		}

		internal virtual ToolStripMenuItem POSReportToolStripMenuItem
		{
			get
			{
				return _POSReportToolStripMenuItem;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EventHandler obj = this.POSReportToolStripMenuItem_Click;
				if (_POSReportToolStripMenuItem != null)
				{
					_POSReportToolStripMenuItem.Click -= obj;
				}
				_POSReportToolStripMenuItem = value;
				if (_POSReportToolStripMenuItem != null)
				{
					_POSReportToolStripMenuItem.Click += obj;
				}
			}
		}

		internal virtual ToolStripMenuItem SalesReturnReportToolStripMenuItem
		{
			get
			{
				return _SalesReturnReportToolStripMenuItem;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EventHandler obj = this.SalesReturnReportToolStripMenuItem_Click;
				if (_SalesReturnReportToolStripMenuItem != null)
				{
					_SalesReturnReportToolStripMenuItem.Click -= obj;
				}
				_SalesReturnReportToolStripMenuItem = value;
				if (_SalesReturnReportToolStripMenuItem != null)
				{
					_SalesReturnReportToolStripMenuItem.Click += obj;
				}
			}
		}

		internal virtual ToolStripSeparator ToolStripSeparator13
		{
			get
			{
				return _ToolStripSeparator13;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_ToolStripSeparator13 = value;
			}
		}

		internal virtual ToolStripMenuItem PurchaseReportToolStripMenuItem
		{
			get
			{
				return _PurchaseReportToolStripMenuItem;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EventHandler obj = this.PurchaseReportToolStripMenuItem_Click;
				if (_PurchaseReportToolStripMenuItem != null)
				{
					_PurchaseReportToolStripMenuItem.Click -= obj;
				}
				_PurchaseReportToolStripMenuItem = value;
				if (_PurchaseReportToolStripMenuItem != null)
				{
					_PurchaseReportToolStripMenuItem.Click += obj;
				}
			}
		}

		internal virtual ToolStripMenuItem LocalPurchaseReportToolStripMenuItem
		{
			get
			{
				return _LocalPurchaseReportToolStripMenuItem;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EventHandler obj = this.LocalPurchaseReportToolStripMenuItem_Click;
				if (_LocalPurchaseReportToolStripMenuItem != null)
				{
					_LocalPurchaseReportToolStripMenuItem.Click -= obj;
				}
				_LocalPurchaseReportToolStripMenuItem = value;
				if (_LocalPurchaseReportToolStripMenuItem != null)
				{
					_LocalPurchaseReportToolStripMenuItem.Click += obj;
				}
			}
		}

		internal virtual ToolStripMenuItem PurchaseReturnReportToolStripMenuItem
		{
			get
			{
				return _PurchaseReturnReportToolStripMenuItem;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EventHandler obj = this.PurchaseReturnReportToolStripMenuItem_Click;
				if (_PurchaseReturnReportToolStripMenuItem != null)
				{
					_PurchaseReturnReportToolStripMenuItem.Click -= obj;
				}
				_PurchaseReturnReportToolStripMenuItem = value;
				if (_PurchaseReturnReportToolStripMenuItem != null)
				{
					_PurchaseReturnReportToolStripMenuItem.Click += obj;
				}
			}
		}

		internal virtual ToolStripSeparator ToolStripSeparator14
		{
			get
			{
				return _ToolStripSeparator14;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_ToolStripSeparator14 = value;
			}
		}

		internal virtual ToolStripMenuItem StockTransferRepoertToolStripMenuItem
		{
			get
			{
				return _StockTransferRepoertToolStripMenuItem;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EventHandler obj = this.StockTransferRepoertToolStripMenuItem_Click;
				if (_StockTransferRepoertToolStripMenuItem != null)
				{
					_StockTransferRepoertToolStripMenuItem.Click -= obj;
				}
				_StockTransferRepoertToolStripMenuItem = value;
				if (_StockTransferRepoertToolStripMenuItem != null)
				{
					_StockTransferRepoertToolStripMenuItem.Click += obj;
				}
			}
		}

		internal virtual ToolStripSeparator ToolStripSeparator15
		{
			get
			{
				return _ToolStripSeparator15;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_ToolStripSeparator15 = value;
			}
		}

		internal virtual ToolStripMenuItem QuotationReportToolStripMenuItem
		{
			get
			{
				return _QuotationReportToolStripMenuItem;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EventHandler obj = this.QuotationReportToolStripMenuItem_Click;
				if (_QuotationReportToolStripMenuItem != null)
				{
					_QuotationReportToolStripMenuItem.Click -= obj;
				}
				_QuotationReportToolStripMenuItem = value;
				if (_QuotationReportToolStripMenuItem != null)
				{
					_QuotationReportToolStripMenuItem.Click += obj;
				}
			}
		}

		internal virtual ToolStripSeparator ToolStripSeparator16
		{
			get
			{
				return _ToolStripSeparator16;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_ToolStripSeparator16 = value;
			}
		}

		internal virtual ToolStripMenuItem DeliveryNoteReportToolStripMenuItem
		{
			get
			{
				return _DeliveryNoteReportToolStripMenuItem;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EventHandler obj = this.DeliveryNoteReportToolStripMenuItem_Click;
				if (_DeliveryNoteReportToolStripMenuItem != null)
				{
					_DeliveryNoteReportToolStripMenuItem.Click -= obj;
				}
				_DeliveryNoteReportToolStripMenuItem = value;
				if (_DeliveryNoteReportToolStripMenuItem != null)
				{
					_DeliveryNoteReportToolStripMenuItem.Click += obj;
				}
			}
		}

		internal virtual ToolStripMenuItem ReceiptNoteReportToolStripMenuItem
		{
			get
			{
				return _ReceiptNoteReportToolStripMenuItem;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EventHandler obj = this.ReceiptNoteReportToolStripMenuItem_Click;
				if (_ReceiptNoteReportToolStripMenuItem != null)
				{
					_ReceiptNoteReportToolStripMenuItem.Click -= obj;
				}
				_ReceiptNoteReportToolStripMenuItem = value;
				if (_ReceiptNoteReportToolStripMenuItem != null)
				{
					_ReceiptNoteReportToolStripMenuItem.Click += obj;
				}
			}
		}

		internal virtual ToolStripMenuItem JobcardReportToolStripMenuItem
		{
			get
			{
				return _JobcardReportToolStripMenuItem;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EventHandler obj = this.JobcardReportToolStripMenuItem_Click;
				if (_JobcardReportToolStripMenuItem != null)
				{
					_JobcardReportToolStripMenuItem.Click -= obj;
				}
				_JobcardReportToolStripMenuItem = value;
				if (_JobcardReportToolStripMenuItem != null)
				{
					_JobcardReportToolStripMenuItem.Click += obj;
				}
			}
		}

		internal virtual ToolStripMenuItem SalesOrderReportToolStripMenuItem
		{
			get
			{
				return _SalesOrderReportToolStripMenuItem;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EventHandler obj = this.SalesOrderReportToolStripMenuItem_Click;
				if (_SalesOrderReportToolStripMenuItem != null)
				{
					_SalesOrderReportToolStripMenuItem.Click -= obj;
				}
				_SalesOrderReportToolStripMenuItem = value;
				if (_SalesOrderReportToolStripMenuItem != null)
				{
					_SalesOrderReportToolStripMenuItem.Click += obj;
				}
			}
		}

		internal virtual ToolStripMenuItem PurchaseOrderReportToolStripMenuItem
		{
			get
			{
				return _PurchaseOrderReportToolStripMenuItem;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EventHandler obj = this.PurchaseOrderReportToolStripMenuItem_Click;
				if (_PurchaseOrderReportToolStripMenuItem != null)
				{
					_PurchaseOrderReportToolStripMenuItem.Click -= obj;
				}
				_PurchaseOrderReportToolStripMenuItem = value;
				if (_PurchaseOrderReportToolStripMenuItem != null)
				{
					_PurchaseOrderReportToolStripMenuItem.Click += obj;
				}
			}
		}

		internal virtual ToolStripSeparator ToolStripSeparator17
		{
			get
			{
				return _ToolStripSeparator17;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_ToolStripSeparator17 = value;
			}
		}

		internal virtual ToolStripMenuItem OpeningStockReportToolStripMenuItem
		{
			get
			{
				return _OpeningStockReportToolStripMenuItem;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EventHandler obj = this.OpeningStockReportToolStripMenuItem_Click;
				if (_OpeningStockReportToolStripMenuItem != null)
				{
					_OpeningStockReportToolStripMenuItem.Click -= obj;
				}
				_OpeningStockReportToolStripMenuItem = value;
				if (_OpeningStockReportToolStripMenuItem != null)
				{
					_OpeningStockReportToolStripMenuItem.Click += obj;
				}
			}
		}

		internal virtual ToolStripSeparator ToolStripSeparator18
		{
			get
			{
				return _ToolStripSeparator18;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_ToolStripSeparator18 = value;
			}
		}

		internal virtual ToolStripMenuItem StockAdjustmentINReportToolStripMenuItem
		{
			get
			{
				return _StockAdjustmentINReportToolStripMenuItem;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EventHandler obj = this.StockAdjustmentINReportToolStripMenuItem_Click;
				if (_StockAdjustmentINReportToolStripMenuItem != null)
				{
					_StockAdjustmentINReportToolStripMenuItem.Click -= obj;
				}
				_StockAdjustmentINReportToolStripMenuItem = value;
				if (_StockAdjustmentINReportToolStripMenuItem != null)
				{
					_StockAdjustmentINReportToolStripMenuItem.Click += obj;
				}
			}
		}

		internal virtual ToolStripMenuItem StockAdjustmentOUTReportToolStripMenuItem
		{
			get
			{
				return _StockAdjustmentOUTReportToolStripMenuItem;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EventHandler obj = this.StockAdjustmentOUTReportToolStripMenuItem_Click;
				if (_StockAdjustmentOUTReportToolStripMenuItem != null)
				{
					_StockAdjustmentOUTReportToolStripMenuItem.Click -= obj;
				}
				_StockAdjustmentOUTReportToolStripMenuItem = value;
				if (_StockAdjustmentOUTReportToolStripMenuItem != null)
				{
					_StockAdjustmentOUTReportToolStripMenuItem.Click += obj;
				}
			}
		}

		internal virtual ToolStripMenuItem StockReportToolStripMenuItem
		{
			get
			{
				return _StockReportToolStripMenuItem;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EventHandler obj = this.StockReportToolStripMenuItem_Click;
				if (_StockReportToolStripMenuItem != null)
				{
					_StockReportToolStripMenuItem.Click -= obj;
				}
				_StockReportToolStripMenuItem = value;
				if (_StockReportToolStripMenuItem != null)
				{
					_StockReportToolStripMenuItem.Click += obj;
				}
			}
		}

		internal virtual ToolStripSeparator ToolStripSeparator19
		{
			get
			{
				return _ToolStripSeparator19;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_ToolStripSeparator19 = value;
			}
		}

		internal virtual ToolStripMenuItem AnalysisToolStripMenuItem
		{
			get
			{
				return _AnalysisToolStripMenuItem;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_AnalysisToolStripMenuItem = value;
			}
		}

		internal virtual ToolStripMenuItem SalesProfitAnalysisToolStripMenuItem
		{
			get
			{
				return _SalesProfitAnalysisToolStripMenuItem;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EventHandler obj = this.SalesProfitAnalysisToolStripMenuItem_Click;
				if (_SalesProfitAnalysisToolStripMenuItem != null)
				{
					_SalesProfitAnalysisToolStripMenuItem.Click -= obj;
				}
				_SalesProfitAnalysisToolStripMenuItem = value;
				if (_SalesProfitAnalysisToolStripMenuItem != null)
				{
					_SalesProfitAnalysisToolStripMenuItem.Click += obj;
				}
			}
		}

		internal virtual ToolStripMenuItem NetProfitAnalysisToolStripMenuItem
		{
			get
			{
				return _NetProfitAnalysisToolStripMenuItem;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EventHandler obj = this.NetProfitAnalysisToolStripMenuItem_Click;
				if (_NetProfitAnalysisToolStripMenuItem != null)
				{
					_NetProfitAnalysisToolStripMenuItem.Click -= obj;
				}
				_NetProfitAnalysisToolStripMenuItem = value;
				if (_NetProfitAnalysisToolStripMenuItem != null)
				{
					_NetProfitAnalysisToolStripMenuItem.Click += obj;
				}
			}
		}

		internal virtual ToolStripMenuItem TAXToolStripMenuItem
		{
			get
			{
				return _TAXToolStripMenuItem;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_TAXToolStripMenuItem = value;
			}
		}

		internal virtual ToolStripMenuItem TAXReportToolStripMenuItem
		{
			get
			{
				return _TAXReportToolStripMenuItem;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EventHandler obj = this.TAXReportToolStripMenuItem_Click;
				if (_TAXReportToolStripMenuItem != null)
				{
					_TAXReportToolStripMenuItem.Click -= obj;
				}
				_TAXReportToolStripMenuItem = value;
				if (_TAXReportToolStripMenuItem != null)
				{
					_TAXReportToolStripMenuItem.Click += obj;
				}
			}
		}

		internal virtual ToolStripMenuItem ToolsToolStripMenuItem
		{
			get
			{
				return _ToolsToolStripMenuItem;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_ToolsToolStripMenuItem = value;
			}
		}

		internal virtual ToolStripMenuItem PriceUpdaterToolStripMenuItem
		{
			get
			{
				return _PriceUpdaterToolStripMenuItem;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EventHandler obj = this.PriceUpdaterToolStripMenuItem_Click;
				if (_PriceUpdaterToolStripMenuItem != null)
				{
					_PriceUpdaterToolStripMenuItem.Click -= obj;
				}
				_PriceUpdaterToolStripMenuItem = value;
				if (_PriceUpdaterToolStripMenuItem != null)
				{
					_PriceUpdaterToolStripMenuItem.Click += obj;
				}
			}
		}

		internal virtual ToolStripMenuItem AttachDocumentToolStripMenuItem
		{
			get
			{
				return _AttachDocumentToolStripMenuItem;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_AttachDocumentToolStripMenuItem = value;
			}
		}

		internal virtual ToolStripMenuItem DataBackupRestoreToolStripMenuItem
		{
			get
			{
				return _DataBackupRestoreToolStripMenuItem;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EventHandler obj = this.DataBackupRestoreToolStripMenuItem_Click;
				if (_DataBackupRestoreToolStripMenuItem != null)
				{
					_DataBackupRestoreToolStripMenuItem.Click -= obj;
				}
				_DataBackupRestoreToolStripMenuItem = value;
				if (_DataBackupRestoreToolStripMenuItem != null)
				{
					_DataBackupRestoreToolStripMenuItem.Click += obj;
				}
			}
		}
	}
}
