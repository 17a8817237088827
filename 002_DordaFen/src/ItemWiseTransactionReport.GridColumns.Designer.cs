namespace DordaFen {
	public partial class ItemWiseTransactionReport : System.Windows.Forms.Form {
		internal virtual System.Windows.Forms.ToolStripMenuItem ByUserSummarizedToolStripMenuItem {
			get => _ByUserSummarizedToolStripMenuItem;
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set {
				System.EventHandler eventHandler = new System.EventHandler(ByUserSummarizedToolStripMenuItem_Click);
				System.Windows.Forms.ToolStripMenuItem toolStripMenuItem = this._ByUserSummarizedToolStripMenuItem;
				if (toolStripMenuItem != null) {
					toolStripMenuItem.Click -= eventHandler;
				}
				this._ByUserSummarizedToolStripMenuItem = value;
				toolStripMenuItem = this._ByUserSummarizedToolStripMenuItem;
				if (toolStripMenuItem != null) {
					toolStripMenuItem.Click += eventHandler;
				}
			}
		}

		internal virtual System.Windows.Forms.ToolStripMenuItem ByRackSummarizedToolStripMenuItem {
			get => _ByRackSummarizedToolStripMenuItem;
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set {
				System.EventHandler eventHandler = new System.EventHandler(ByRackSummarizedToolStripMenuItem_Click);
				System.Windows.Forms.ToolStripMenuItem toolStripMenuItem = this._ByRackSummarizedToolStripMenuItem;
				if (toolStripMenuItem != null) {
					toolStripMenuItem.Click -= eventHandler;
				}
				this._ByRackSummarizedToolStripMenuItem = value;
				toolStripMenuItem = this._ByRackSummarizedToolStripMenuItem;
				if (toolStripMenuItem != null) {
					toolStripMenuItem.Click += eventHandler;
				}
			}
		}

		internal virtual System.Windows.Forms.ToolStripMenuItem ByTaxClassSummarizedToolStripMenuItem {
			get => _ByTaxClassSummarizedToolStripMenuItem;
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set {
				System.EventHandler eventHandler = new System.EventHandler(ByTaxClassSummarizedToolStripMenuItem_Click);
				System.Windows.Forms.ToolStripMenuItem toolStripMenuItem = this._ByTaxClassSummarizedToolStripMenuItem;
				if (toolStripMenuItem != null) {
					toolStripMenuItem.Click -= eventHandler;
				}
				this._ByTaxClassSummarizedToolStripMenuItem = value;
				toolStripMenuItem = this._ByTaxClassSummarizedToolStripMenuItem;
				if (toolStripMenuItem != null) {
					toolStripMenuItem.Click += eventHandler;
				}
			}
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn51 {
			get => _DataGridViewTextBoxColumn51;
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set => _DataGridViewTextBoxColumn51 = value;
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn57 {
			get => _DataGridViewTextBoxColumn57;
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set => _DataGridViewTextBoxColumn57 = value;
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn45 {
			get => _DataGridViewTextBoxColumn45;
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set => _DataGridViewTextBoxColumn45 = value;
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn46 {
			get => _DataGridViewTextBoxColumn46;
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set => _DataGridViewTextBoxColumn46 = value;
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn47 {
			get => _DataGridViewTextBoxColumn47;
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set => _DataGridViewTextBoxColumn47 = value;
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn48 {
			get => _DataGridViewTextBoxColumn48;
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set => _DataGridViewTextBoxColumn48 = value;
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn49 {
			get => _DataGridViewTextBoxColumn49;
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set => _DataGridViewTextBoxColumn49 = value;
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn50 {
			get => _DataGridViewTextBoxColumn50;
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set => _DataGridViewTextBoxColumn50 = value;
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn53 {
			get => _DataGridViewTextBoxColumn53;
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set => _DataGridViewTextBoxColumn53 = value;
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn54 {
			get => _DataGridViewTextBoxColumn54;
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set => _DataGridViewTextBoxColumn54 = value;
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn55 {
			get => _DataGridViewTextBoxColumn55;
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set => _DataGridViewTextBoxColumn55 = value;
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn56 {
			get => _DataGridViewTextBoxColumn56;
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set => _DataGridViewTextBoxColumn56 = value;
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn59 {
			get => _DataGridViewTextBoxColumn59;
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set => _DataGridViewTextBoxColumn59 = value;
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn60 {
			get => _DataGridViewTextBoxColumn60;
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set => _DataGridViewTextBoxColumn60 = value;
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn61 {
			get => _DataGridViewTextBoxColumn61;
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set => _DataGridViewTextBoxColumn61 = value;
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn62 {
			get => _DataGridViewTextBoxColumn62;
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set => _DataGridViewTextBoxColumn62 = value;
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn63 {
			get => _DataGridViewTextBoxColumn63;
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set => _DataGridViewTextBoxColumn63 = value;
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn64 {
			get => _DataGridViewTextBoxColumn64;
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set => _DataGridViewTextBoxColumn64 = value;
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn65 {
			get => _DataGridViewTextBoxColumn65;
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set => _DataGridViewTextBoxColumn65 = value;
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn66 {
			get => _DataGridViewTextBoxColumn66;
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set => _DataGridViewTextBoxColumn66 = value;
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn67 {
			get => _DataGridViewTextBoxColumn67;
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set => _DataGridViewTextBoxColumn67 = value;
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn MSection {
			get => _MSection;
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set => _MSection = value;
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn MCountryOfOrigin {
			get => _MCountryOfOrigin;
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set => _MCountryOfOrigin = value;
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn68 {
			get => _DataGridViewTextBoxColumn68;
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set => _DataGridViewTextBoxColumn68 = value;
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn69 {
			get => _DataGridViewTextBoxColumn69;
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set => _DataGridViewTextBoxColumn69 = value;
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn70 {
			get => _DataGridViewTextBoxColumn70;
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set => _DataGridViewTextBoxColumn70 = value;
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn71 {
			get => _DataGridViewTextBoxColumn71;
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set => _DataGridViewTextBoxColumn71 = value;
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn72 {
			get => _DataGridViewTextBoxColumn72;
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set => _DataGridViewTextBoxColumn72 = value;
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn75 {
			get => _DataGridViewTextBoxColumn75;
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set => _DataGridViewTextBoxColumn75 = value;
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn76 {
			get => _DataGridViewTextBoxColumn76;
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set => _DataGridViewTextBoxColumn76 = value;
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn77 {
			get => _DataGridViewTextBoxColumn77;
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set => _DataGridViewTextBoxColumn77 = value;
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn78 {
			get => _DataGridViewTextBoxColumn78;
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set => _DataGridViewTextBoxColumn78 = value;
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn79 {
			get => _DataGridViewTextBoxColumn79;
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set => _DataGridViewTextBoxColumn79 = value;
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn80 {
			get => _DataGridViewTextBoxColumn80;
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set => _DataGridViewTextBoxColumn80 = value;
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn MSgstPer {
			get => _MSgstPer;
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set => _MSgstPer = value;
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn MSgstAmtTotal {
			get => _MSgstAmtTotal;
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set => _MSgstAmtTotal = value;
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn MCgstPer {
			get => _MCgstPer;
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set => _MCgstPer = value;
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn MCgstAmtTotal {
			get => _MCgstAmtTotal;
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set => _MCgstAmtTotal = value;
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn MIGstPer {
			get => _MIGstPer;
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set => _MIGstPer = value;
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn MIgstAmtTotal {
			get => _MIgstAmtTotal;
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set => _MIgstAmtTotal = value;
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn MCessPer {
			get => _MCessPer;
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set => _MCessPer = value;
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn MCessAmtTotal {
			get => _MCessAmtTotal;
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set => _MCessAmtTotal = value;
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn89 {
			get => _DataGridViewTextBoxColumn89;
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set => _DataGridViewTextBoxColumn89 = value;
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn90 {
			get => _DataGridViewTextBoxColumn90;
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set => _DataGridViewTextBoxColumn90 = value;
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn91 {
			get => _DataGridViewTextBoxColumn91;
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set => _DataGridViewTextBoxColumn91 = value;
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn92 {
			get => _DataGridViewTextBoxColumn92;
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set => _DataGridViewTextBoxColumn92 = value;
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn93 {
			get => _DataGridViewTextBoxColumn93;
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set => _DataGridViewTextBoxColumn93 = value;
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn100 {
			get => _DataGridViewTextBoxColumn100;
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set => _DataGridViewTextBoxColumn100 = value;
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn107 {
			get => _DataGridViewTextBoxColumn107;
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set => _DataGridViewTextBoxColumn107 = value;
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn94 {
			get => _DataGridViewTextBoxColumn94;
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set => _DataGridViewTextBoxColumn94 = value;
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn98 {
			get => _DataGridViewTextBoxColumn98;
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set => _DataGridViewTextBoxColumn98 = value;
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn99 {
			get => _DataGridViewTextBoxColumn99;
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set => _DataGridViewTextBoxColumn99 = value;
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn MProfitPer {
			get => _MProfitPer;
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set => _MProfitPer = value;
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn MNonTaxableValue {
			get => _MNonTaxableValue;
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set => _MNonTaxableValue = value;
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn MFreeQty {
			get => _MFreeQty;
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set => _MFreeQty = value;
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn MFreeAmt {
			get => _MFreeAmt;
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set => _MFreeAmt = value;
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn MStockInHand {
			get => _MStockInHand;
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set => _MStockInHand = value;
		}

		internal virtual System.Windows.Forms.Button StockBtn {
			get => _StockBtn;
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set {
				System.EventHandler eventHandler = new System.EventHandler(StockBtn_Click);
				System.Windows.Forms.Button button = this._StockBtn;
				if (button != null) {
					button.Click -= eventHandler;
				}
				this._StockBtn = value;
				button = this._StockBtn;
				if (button != null) {
					button.Click += eventHandler;
				}
			}
		}

		internal virtual System.Windows.Forms.DateTimePicker OldDt {
			get => _OldDt;
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set {
				this._OldDt = value;
			}
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn24 {
			get => _DataGridViewTextBoxColumn24;
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set => _DataGridViewTextBoxColumn24 = value;
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn25 {
			get => _DataGridViewTextBoxColumn25;
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set => _DataGridViewTextBoxColumn25 = value;
		}
	}
}
