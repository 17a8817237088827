/*
 * Implements a movable dialog for importing saved transactions: on load it points the table
 * adapters at the connection string held in Form1's DTConText and fills the unit conversion, item
 * and voucher setting tables, while the transaction tables wait to be queried. The toolstrip
 * buttons fill TransactionSingleTBL with voucher headers chosen by voucher type, party and branch,
 * with or without a process status. Entering a cell of that header grid loads the matching
 * TransactionsTBL lines and shows them, marking the lines already imported. The save button writes
 * the dataset back through TableAdapterManager. Panel2's mouse handlers share drag, mousex and
 * mousey, so MouseDown has to set them before MouseMove uses them.
 */
using global::System;
using global::System.Collections;
using global::System.ComponentModel;
using global::System.Diagnostics;
using global::System.Drawing;
using global::System.Runtime.CompilerServices;
using global::Microsoft.VisualBasic;
using global::Microsoft.VisualBasic.CompilerServices;
using global::Microsoft.VisualBasic.PowerPacks;
using global::System.Data;
using global::System.Windows.Forms;

namespace DordaFen
{
	public partial class ImportingFrm : Form
	{
		/// <summary>
		/// Each column property below returns its backing field directly, while the setter assigns
		/// the field with the whole method locked on the form instance.
		/// </summary>
		internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn MTotalCost
		{
			get
			{
				return this._MTotalCost;
			}
			// MethodImplOptions.Synchronized on an instance accessor takes a lock on this form, so
			// concurrent assignments of the column run one at a time; the getter takes no lock.
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				this._MTotalCost = value;
			}
		}

		internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn MTAXCatShortNo
		{
			get
			{
				return this._MTAXCatShortNo;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				this._MTAXCatShortNo = value;
			}
		}

		internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn MRateExtraAddDivided
		{
			get
			{
				return this._MRateExtraAddDivided;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				this._MRateExtraAddDivided = value;
			}
		}

		internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn MTotalLandingCost
		{
			get
			{
				return this._MTotalLandingCost;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				this._MTotalLandingCost = value;
			}
		}

		internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn MLandingCostPerUnit
		{
			get
			{
				return this._MLandingCostPerUnit;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				this._MLandingCostPerUnit = value;
			}
		}

		internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn MPartyState
		{
			get
			{
				return this._MPartyState;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				this._MPartyState = value;
			}
		}

		internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn MPartyStateCode
		{
			get
			{
				return this._MPartyStateCode;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				this._MPartyStateCode = value;
			}
		}

		internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn MGSTTransactonType
		{
			get
			{
				return this._MGSTTransactonType;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				this._MGSTTransactonType = value;
			}
		}

		internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn MGSTBusinessType
		{
			get
			{
				return this._MGSTBusinessType;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				this._MGSTBusinessType = value;
			}
		}

		internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn MConvCurrencyNM
		{
			get
			{
				return this._MConvCurrencyNM;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				this._MConvCurrencyNM = value;
			}
		}

		internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn MConvCurrencyRate
		{
			get
			{
				return this._MConvCurrencyRate;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				this._MConvCurrencyRate = value;
			}
		}

		internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn MConvItemRate
		{
			get
			{
				return this._MConvItemRate;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				this._MConvItemRate = value;
			}
		}

		internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn MConvPriceTotal
		{
			get
			{
				return this._MConvPriceTotal;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				this._MConvPriceTotal = value;
			}
		}

		internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn MConvDiscTotal
		{
			get
			{
				return this._MConvDiscTotal;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				this._MConvDiscTotal = value;
			}
		}

		internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn MConvNetPrice
		{
			get
			{
				return this._MConvNetPrice;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				this._MConvNetPrice = value;
			}
		}

		internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn MConvTaxTotal
		{
			get
			{
				return this._MConvTaxTotal;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				this._MConvTaxTotal = value;
			}
		}

		internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn MConvNetTotal
		{
			get
			{
				return this._MConvNetTotal;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				this._MConvNetTotal = value;
			}
		}

		internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn MUpdRetaiPricePer
		{
			get
			{
				return this._MUpdRetaiPricePer;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				this._MUpdRetaiPricePer = value;
			}
		}

		internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn MUpdRetaiPriceAmt
		{
			get
			{
				return this._MUpdRetaiPriceAmt;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				this._MUpdRetaiPriceAmt = value;
			}
		}

		internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn MUpdWholesalePricePer
		{
			get
			{
				return this._MUpdWholesalePricePer;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				this._MUpdWholesalePricePer = value;
			}
		}

		internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn MUpdWholesalePriceAmt
		{
			get
			{
				return this._MUpdWholesalePriceAmt;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				this._MUpdWholesalePriceAmt = value;
			}
		}

		internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn MUpdMRPPer
		{
			get
			{
				return this._MUpdMRPPer;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				this._MUpdMRPPer = value;
			}
		}

		internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn MUpdMRPAmt
		{
			get
			{
				return this._MUpdMRPAmt;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				this._MUpdMRPAmt = value;
			}
		}

		internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn MSection
		{
			get
			{
				return this._MSection;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				this._MSection = value;
			}
		}

		internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn MServiceReminder
		{
			get
			{
				return this._MServiceReminder;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				this._MServiceReminder = value;
			}
		}

		internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn MServiceRemindDays
		{
			get
			{
				return this._MServiceRemindDays;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				this._MServiceRemindDays = value;
			}
		}

		internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn MServiceDueDate
		{
			get
			{
				return this._MServiceDueDate;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				this._MServiceDueDate = value;
			}
		}

		internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn MDueTittle
		{
			get
			{
				return this._MDueTittle;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				this._MDueTittle = value;
			}
		}

		internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn MNonTaxableValue
		{
			get
			{
				return this._MNonTaxableValue;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				this._MNonTaxableValue = value;
			}
		}

		internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn MOrderType
		{
			get
			{
				return this._MOrderType;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				this._MOrderType = value;
			}
		}

		internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn MSOrderRef
		{
			get
			{
				return this._MSOrderRef;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				this._MSOrderRef = value;
			}
		}

		internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn MProfitPer
		{
			get
			{
				return this._MProfitPer;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				this._MProfitPer = value;
			}
		}

		internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn MFreeQty
		{
			get
			{
				return this._MFreeQty;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				this._MFreeQty = value;
			}
		}

		internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn MFreeAmt
		{
			get
			{
				return this._MFreeAmt;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				this._MFreeAmt = value;
			}
		}

		internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn MFreePandL
		{
			get
			{
				return this._MFreePandL;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				this._MFreePandL = value;
			}
		}

		internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn MCountedQty
		{
			get
			{
				return this._MCountedQty;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				this._MCountedQty = value;
			}
		}

		internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn MNetCosting
		{
			get
			{
				return this._MNetCosting;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				this._MNetCosting = value;
			}
		}

		internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn MCoxtPlusTax
		{
			get
			{
				return this._MCoxtPlusTax;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				this._MCoxtPlusTax = value;
			}
		}

		internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn MOrderID
		{
			get
			{
				return this._MOrderID;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				this._MOrderID = value;
			}
		}

		internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn MPrint
		{
			get
			{
				return this._MPrint;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				this._MPrint = value;
			}
		}

		internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn MKOTPass
		{
			get
			{
				return this._MKOTPass;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				this._MKOTPass = value;
			}
		}

		internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn MRebatePer
		{
			get
			{
				return this._MRebatePer;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				this._MRebatePer = value;
			}
		}

		internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn MRebateAmt
		{
			get
			{
				return this._MRebateAmt;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				this._MRebateAmt = value;
			}
		}

		internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn MRebateSupplier
		{
			get
			{
				return this._MRebateSupplier;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				this._MRebateSupplier = value;
			}
		}

		internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn MLastCost
		{
			get
			{
				return this._MLastCost;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				this._MLastCost = value;
			}
		}

		internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn MLastCostTotal
		{
			get
			{
				return this._MLastCostTotal;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				this._MLastCostTotal = value;
			}
		}

		internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn MAverageCost
		{
			get
			{
				return this._MAverageCost;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				this._MAverageCost = value;
			}
		}

		internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn MAverageCostTotal
		{
			get
			{
				return this._MAverageCostTotal;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				this._MAverageCostTotal = value;
			}
		}

		internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn MlandingCost
		{
			get
			{
				return this._MlandingCost;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				this._MlandingCost = value;
			}
		}

		internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn MlandingCostTotal
		{
			get
			{
				return this._MlandingCostTotal;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				this._MlandingCostTotal = value;
			}
		}

		internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn MImageURL
		{
			get
			{
				return this._MImageURL;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				this._MImageURL = value;
			}
		}

		/// <summary>
		/// Unlike the text columns above, this column holds images, so its cells hold image values
		/// rather than text.
		/// </summary>
		internal virtual global::System.Windows.Forms.DataGridViewImageColumn MImage
		{
			get
			{
				return this._MImage;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				this._MImage = value;
			}
		}

		/// <summary>
		/// Moves the form only while drag is set, keeping the cursor at the offset from the form's
		/// top-left corner that MouseDown recorded. Example: the form at Left 400, Top 250 is
		/// pressed with the cursor at (500, 300), giving mousex 100 and mousey 50; when the cursor
		/// reaches (520, 310) the form moves to Left 420, Top 260.
		/// </summary>
		private void Panel2_MouseMove(object sender, MouseEventArgs e)
		{
			if (this.drag)
			{
				// The checked context turns an out-of-range subtraction into an OverflowException
				// instead of a wrapped coordinate.
				this.Top = checked(Cursor.Position.Y - this.mousey);
				this.Left = checked(Cursor.Position.X - this.mousex);
			}
		}


		/// <summary>
		/// Starts a drag and stores how far the cursor sits from the form's top-left corner.
		/// Cursor.Position is in screen coordinates, which match Left and Top when the form is
		/// top-level, so the stored offset stays valid as the form moves.
		/// </summary>
		private void Panel2_MouseDown(object sender, MouseEventArgs e)
		{
			this.drag = true;
			this.mousex = checked(Cursor.Position.X - this.Left);
			this.mousey = checked(Cursor.Position.Y - this.Top);
		}


		/// <summary>
		/// Ends the drag so later MouseMove events leave the form in place, then repaints it at its
		/// final position.
		/// </summary>
		private void Panel2_MouseUp(object sender, MouseEventArgs e)
		{
			this.drag = false;
			base.Refresh();
		}


		/// <summary>
		/// Saves pending edits in order: Validate commits the value in the focused control, EndEdit
		/// pushes the current row's edit into the dataset, and only then does UpdateAll see that
		/// row among the changes it writes. Skipping EndEdit would leave the row still being edited
		/// out of the update.
		/// </summary>
		private void TransactionSingleTBLBindingNavigatorSaveItem_Click(object sender, EventArgs e)
		{
			this.Validate();
			this.TransactionSingleTBLBindingSource.EndEdit();
			this.TableAdapterManager.UpdateAll(this.DordaFenDBDataSet);
		}


		/// <summary>
		/// Each adapter's connection string is set from Form1's DTConText before that adapter runs
		/// Fill, because Fill opens that connection. TransactionsTBL and TransactionSingleTBL are
		/// not filled here; the toolstrip buttons and the header grid's CellEnter fill them on
		/// demand.
		/// </summary>
		private void ImportingFrm_Load(object sender, EventArgs e)
		{
			this.UnitConvertionHeadTableAdapter.Connection.ConnectionString = DordaFen.My.MyProject.Forms.Form1.DTConText.Text;
			this.UnitConvertionHeadTableAdapter.Fill(this.DordaFenDBDataSet.UnitConvertionHead);
			this.TransactionsTBLTableAdapter.Connection.ConnectionString = DordaFen.My.MyProject.Forms.Form1.DTConText.Text;
			this.TransactionSingleTBLTableAdapter.Connection.ConnectionString = DordaFen.My.MyProject.Forms.Form1.DTConText.Text;
			this.VoucherSettingTBLTableAdapter.Connection.ConnectionString = DordaFen.My.MyProject.Forms.Form1.DTConText.Text;
			this.ItemHeadTblTableAdapter.Connection.ConnectionString = DordaFen.My.MyProject.Forms.Form1.DTConText.Text;
			this.ItemHeadTblTableAdapter.Fill(this.DordaFenDBDataSet.ItemHeadTbl);
			this.VoucherSettingTBLTableAdapter.Fill(this.DordaFenDBDataSet.VoucherSettingTBL);
			// Both grids start hidden, and the process and import-again buttons stay disabled
			// until a header row is entered, which shows the lines grid and enables them.
			this.TransactionSingleTBLDataGridView.Visible = false;
			this.TransactionsTBLDataGridView1.Visible = false;
			this.ProcessBtn.Enabled = false;
			this.ImportAgainBtn.Enabled = false;
			// TopMost keeps this dialog above every window that is not itself topmost.
			base.TopMost = true;
		}


		private void DeliveryNoteBtn_Click(object sender, EventArgs e)
		{
		}


		private void ImpQotBtn_Click(object sender, EventArgs e)
		{
		}


		private void SalesOrderBtn_Click(object sender, EventArgs e)
		{
		}


		private void JobcardBtn_Click(object sender, EventArgs e)
		{
		}


		private void ReceiptNoteBtn_Click(object sender, EventArgs e)
		{
		}


		private void PurchaseOrderBtn_Click(object sender, EventArgs e)
		{
		}


		private void SalesBtn_Click(object sender, EventArgs e)
		{
		}


		private void TransactionSingleTBLDataGridView_CellContentClick(object sender, DataGridViewCellEventArgs e)
		{
		}


		private void TransactionsTBLDataGridView1_CellContentClick(object sender, DataGridViewCellEventArgs e)
		{
		}


		private void Button1_Click(object sender, EventArgs e)
		{
		}


		/// <summary>
		/// Each time the form is activated, RectangleShape2 is moved to the origin and sized to the
		/// form's current width and height, so it covers the whole form; size changes between
		/// activations show only at the next activation.
		/// </summary>
		private void ImportingFrm_Activated(object sender, EventArgs e)
		{
			this.RectangleShape2.Width = base.Width;
			this.RectangleShape2.Height = base.Height;
			this.RectangleShape2.Left = 0;
			this.RectangleShape2.Top = 0;
		}


		/// <summary>
		/// Closes the dialog; any edits not saved through the save button remain unsaved in the
		/// database.
		/// </summary>
		private void Button2_Click(object sender, EventArgs e)
		{
			base.Close();
		}


		/// <summary>
		/// Queries the header table using the four toolstrip text boxes as voucher type, party,
		/// branch and process status, passed as typed text.
		/// </summary>
		private void FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStripButton_Click(object sender, EventArgs e)
		{
			try
			{
				// The adapter method receives the texts as arguments rather than building SQL from
				// them here.
				this.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(this.DordaFenDBDataSet.TransactionSingleTBL, this.MSVoucherTypeToolStripTextBox.Text, this.MSParytToolStripTextBox.Text, this.MSBranchToolStripTextBox.Text, this.MSProcessStatusToolStripTextBox.Text);
			}
			catch (Exception ex)
			{
				// A failed query is shown as a message box and the form stays open;
				// SetProjectError and ClearProjectError record the exception in the Visual Basic
				// Err state and then reset it.
				ProjectData.SetProjectError(ex);
				Exception ex2 = ex;
				MessageBox.Show(ex2.Message);
				ProjectData.ClearProjectError();
			}
		}



		/// <summary>
		/// Runs each time a cell of the header grid is entered, so moving between cells of the same
		/// row repeats the whole query and recolouring. The filters imply the cell positions used:
		/// column 1 holds the voucher name, column 2 the invoice number and column 4 the branch.
		/// </summary>
		private void TransactionSingleTBLDataGridView_CellEnter(object sender, DataGridViewCellEventArgs e)
		{
			this.TransactionsTBLTableAdapter.Connection.ConnectionString = DordaFen.My.MyProject.Forms.Form1.DTConText.Text;
			// Reloads TransactionsTBL from the database for the entered voucher name, the party
			// shown on MainTransaction2 and the branch on the main window label, replacing what
			// the lines grid showed for the previous header.
			this.TransactionsTBLTableAdapter.FillByMVoucherNameMPartyMBranch(this.DordaFenDBDataSet.TransactionsTBL, Conversions.ToString(this.TransactionSingleTBLDataGridView.CurrentRow.Cells[1].Value), DordaFen.My.MyProject.Forms.MainTransaction2.PartyMain.Text, DordaFen.My.MyProject.Forms.MdiMainFrm.branchlbl.Text);
			// Narrows the voucher settings to the entered voucher name and the main window's
			// branch. EscapeFilterValue doubles any quote so it cannot end the quoted filter value
			// early.
			this.VoucherSettingTBLBindingSource.Filter = Conversions.ToString(Operators.ConcatenateObject(Operators.ConcatenateObject(Operators.ConcatenateObject(Operators.ConcatenateObject("VoucherName = '", EscapeFilterValue(this.TransactionSingleTBLDataGridView.CurrentRow.Cells[1].Value)), "'and VoucherBranch ='"), EscapeFilterValue(DordaFen.My.MyProject.Forms.MdiMainFrm.branchlbl.Text)), "'"));
			// Narrows the loaded lines to those whose invoice number, voucher name and branch
			// equal the header row's values. The query above used the main window's branch and
			// this filter uses the row's column 4, so lines show only when the two agree.
			this.TransactionsTBLBindingSource.Filter = Conversions.ToString(Operators.ConcatenateObject(Operators.ConcatenateObject(Operators.ConcatenateObject(Operators.ConcatenateObject(Operators.ConcatenateObject(Operators.ConcatenateObject("MInvNo = '", EscapeFilterValue(this.TransactionSingleTBLDataGridView.CurrentRow.Cells[2].Value)), "'and MVoucherName ='"), EscapeFilterValue(this.TransactionSingleTBLDataGridView.CurrentRow.Cells[1].Value)), "'and MBranch ='"), EscapeFilterValue(this.TransactionSingleTBLDataGridView.CurrentRow.Cells[4].Value)), "'"));
			this.TransactionsTBLDataGridView1.Visible = true;
			this.ProcessBtn.Enabled = true;
			this.ImportAgainBtn.Enabled = true;
			checked
			{
				// num is one more than the row count, so the loop from 1 below num runs exactly
				// RowCount times, once per line; with no rows it does not run at all.
				int num = this.TransactionsTBLDataGridView1.RowCount + 1;
				// Walking the binding source moves the grid's current row with it, so each pass
				// reads and colours a different line, starting from the first.
				this.TransactionsTBLBindingSource.MoveFirst();
				for(int rowOffset = 1;rowOffset < num;rowOffset++)
				{
					// Column 62 is found by position, so adding, removing or reordering grid
					// columns before it changes which value is tested here.
					string Str = Conversions.ToString(this.TransactionsTBLDataGridView1.CurrentRow.Cells[62].Value);
					// Only the exact, case-sensitive text Imported paints the line pink; any other
					// status resets it to white, which also clears colours left over from a
					// previous header.
					if (Str == "Imported")
					{
						this.TransactionsTBLDataGridView1.CurrentRow.DefaultCellStyle.BackColor = Color.Pink;
					}
					else
					{
						this.TransactionsTBLDataGridView1.CurrentRow.DefaultCellStyle.BackColor = Color.White;
					}
					// On the last line MoveNext leaves the position where it is, and the loop ends
					// because its count is used up.
					this.TransactionsTBLBindingSource.MoveNext();
				}
				// After colouring, CheckBox1 is cleared and ImportAgainBtn is hidden although it
				// was enabled above, so the user must show it by some other path before it can be
				// clicked.
				this.CheckBox1.Checked = false;
				this.ImportAgainBtn.Visible = false;
			}
		}

		/// <summary>
		/// Same as the four-field query but without a process status, so headers of every status
		/// that match voucher type, party and branch are loaded; errors are reported the same way.
		/// </summary>
		private void FillByMSVoucherTypeMSParytMSBranchToolStripButton_Click(object sender, EventArgs e)
		{
			try
			{
				this.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranch(this.DordaFenDBDataSet.TransactionSingleTBL, this.MSVoucherTypeToolStripTextBox1.Text, this.MSParytToolStripTextBox1.Text, this.MSBranchToolStripTextBox1.Text);
			}
			catch (Exception ex)
			{
				ProjectData.SetProjectError(ex);
				Exception ex2 = ex;
				MessageBox.Show(ex2.Message);
				ProjectData.ClearProjectError();
			}
		}


		/// <summary>
		/// Turns any value into filter-safe text: concatenating with an empty string yields a
		/// string even for a null value, giving empty text, and every single quote is doubled.
		/// Example: O'Neil becomes O''Neil, so the filter reads VoucherName = 'O''Neil' and matches
		/// the literal name.
		/// </summary>
		private static string EscapeFilterValue(object value)
		{
			return Conversions.ToString(Operators.ConcatenateObject(value, "")).Replace("'", "''");
		}


		private void Button4_Click(object sender, EventArgs e)
		{
		}
	}
}
