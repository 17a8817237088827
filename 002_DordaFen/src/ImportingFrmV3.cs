/*
 * Holds the grid column references, one button and a few event handlers for an import form. Many
 * column properties wrap backing fields: each setter locks on the form instance, and each getter
 * reads without locking. The chk property keeps chk_Click attached to whichever button is
 * currently assigned. Three Panel2 mouse handlers share the drag flag and the mousex and mousey
 * offsets to move the whole form with the pointer: MouseDown must run first to set them, MouseMove
 * reads them, and MouseUp clears the flag. The navigator save handler validates, ends the binding
 * edit and then writes all tables, in that order.
 */
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using Microsoft.VisualBasic.PowerPacks;
using System;
using System.IO.Compression;
using System.Runtime.CompilerServices;
using System.Windows.Forms;

namespace DordaFen
{
    [DesignerGenerated]
    public partial class ImportingFrmV3 : Form
    {
        /// <summary>
        /// Each column property below follows this shape: it only stores and returns a backing
        /// field. Code that reads it sees the instance last assigned, or null if nothing has been
        /// assigned yet.
        /// </summary>
        internal virtual DataGridViewTextBoxColumn MPartyItemReference
        {
            // The getter takes no lock. Reference reads are atomic in .NET, so a read that
            // overlaps a set sees either the old column or the new one, never a mix.
            get
            {
                return _MPartyItemReference;
            }
            // Synchronized makes this instance setter lock on the form object itself for the call,
            // so concurrent assignments to any of these column properties run one at a time.
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // This is a plain assignment with no null check and no event wiring, so assigning
                // null just clears the reference. Unlike chk further down, no handler has to move
                // with the column.
                _MPartyItemReference = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn MWarranty
        {
            get
            {
                return _MWarranty;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MWarranty = value;
            }
        }

        /// <summary>
        /// Replacing a column through this property only swaps the stored reference. It does not
        /// add the new column to a grid's Columns collection or remove the old one, so a grid keeps
        /// showing whatever column it already holds.
        /// </summary>
        internal virtual DataGridViewTextBoxColumn MCountryOfOrigin
        {
            get
            {
                return _MCountryOfOrigin;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MCountryOfOrigin = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn MCustomize1
        {
            get
            {
                return _MCustomize1;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MCustomize1 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn MCustomize2
        {
            get
            {
                return _MCustomize2;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MCustomize2 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn MCustomize3
        {
            get
            {
                return _MCustomize3;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MCustomize3 = value;
            }
        }

        /// <summary>
        /// These voucher-related columns are independent fields. Setting one never touches another,
        /// so nothing in these properties keeps a row's voucher values consistent.
        /// </summary>
        internal virtual DataGridViewTextBoxColumn MImportVoucher
        {
            get
            {
                return _MImportVoucher;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MImportVoucher = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn MImportVoucherNo
        {
            get
            {
                return _MImportVoucherNo;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MImportVoucherNo = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn MImportVoucherReference
        {
            get
            {
                return _MImportVoucherReference;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MImportVoucherReference = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn MImportVoucherDate
        {
            get
            {
                return _MImportVoucherDate;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MImportVoucherDate = value;
            }
        }

        /// <summary>
        /// The assignment stores the same object, not a copy. A change to this column's header,
        /// width or visibility through either reference is seen through both.
        /// </summary>
        internal virtual DataGridViewTextBoxColumn MStkLocation
        {
            get
            {
                return _MStkLocation;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MStkLocation = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn MProjectRef
        {
            get
            {
                return _MProjectRef;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MProjectRef = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn MArea
        {
            get
            {
                return _MArea;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MArea = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn MTotalCost
        {
            get
            {
                return _MTotalCost;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MTotalCost = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn MTAXCatShortNo
        {
            get
            {
                return _MTAXCatShortNo;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MTAXCatShortNo = value;
            }
        }

        /// <summary>
        /// The column properties are internal virtual, so code in the same assembly may read or
        /// replace them. An override in a derived form replaces the accessor bodies, and MethodImpl
        /// flags are not inherited, so an overriding setter locks only if it repeats the attribute.
        /// </summary>
        internal virtual DataGridViewTextBoxColumn MRateExtraAddDivided
        {
            get
            {
                return _MRateExtraAddDivided;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MRateExtraAddDivided = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn MTotalLandingCost
        {
            get
            {
                return _MTotalLandingCost;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MTotalLandingCost = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn MLandingCostPerUnit
        {
            get
            {
                return _MLandingCostPerUnit;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MLandingCostPerUnit = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn MPartyState
        {
            get
            {
                return _MPartyState;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MPartyState = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn MPartyStateCode
        {
            get
            {
                return _MPartyStateCode;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MPartyStateCode = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn MGSTTransactonType
        {
            get
            {
                return _MGSTTransactonType;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MGSTTransactonType = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn MGSTBusinessType
        {
            get
            {
                return _MGSTBusinessType;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MGSTBusinessType = value;
            }
        }

        /// <summary>
        /// The currency conversion columns are only references here. No rate is applied and no
        /// total is computed inside these properties.
        /// </summary>
        internal virtual DataGridViewTextBoxColumn MConvCurrencyNM
        {
            get
            {
                return _MConvCurrencyNM;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MConvCurrencyNM = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn MConvCurrencyRate
        {
            get
            {
                return _MConvCurrencyRate;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MConvCurrencyRate = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn MConvItemRate
        {
            get
            {
                return _MConvItemRate;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MConvItemRate = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn MConvPriceTotal
        {
            get
            {
                return _MConvPriceTotal;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MConvPriceTotal = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn MConvDiscTotal
        {
            get
            {
                return _MConvDiscTotal;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MConvDiscTotal = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn MConvNetPrice
        {
            get
            {
                return _MConvNetPrice;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MConvNetPrice = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn MConvTaxTotal
        {
            get
            {
                return _MConvTaxTotal;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MConvTaxTotal = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn MConvNetTotal
        {
            get
            {
                return _MConvNetTotal;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MConvNetTotal = value;
            }
        }

        /// <summary>
        /// As with every column property, the getter and setter do no validation. Any
        /// DataGridViewTextBoxColumn, including one from another grid, can be stored.
        /// </summary>
        internal virtual DataGridViewTextBoxColumn MUpdRetaiPricePer
        {
            get
            {
                return _MUpdRetaiPricePer;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MUpdRetaiPricePer = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn MUpdRetaiPriceAmt
        {
            get
            {
                return _MUpdRetaiPriceAmt;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MUpdRetaiPriceAmt = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn MUpdWholesalePricePer
        {
            get
            {
                return _MUpdWholesalePricePer;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MUpdWholesalePricePer = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn MUpdWholesalePriceAmt
        {
            get
            {
                return _MUpdWholesalePriceAmt;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MUpdWholesalePriceAmt = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn MUpdMRPPer
        {
            get
            {
                return _MUpdMRPPer;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MUpdMRPPer = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn MUpdMRPAmt
        {
            get
            {
                return _MUpdMRPAmt;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MUpdMRPAmt = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn MSection
        {
            get
            {
                return _MSection;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MSection = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn MServiceReminder
        {
            get
            {
                return _MServiceReminder;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MServiceReminder = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn MServiceRemindDays
        {
            get
            {
                return _MServiceRemindDays;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MServiceRemindDays = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn MServiceDueDate
        {
            get
            {
                return _MServiceDueDate;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MServiceDueDate = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn MDueTittle
        {
            get
            {
                return _MDueTittle;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MDueTittle = value;
            }
        }

        /// <summary>
        /// Reading this property returns a column object, not a cell value. To get a row's value, a
        /// caller still has to go through the grid row's Cells, using this column's index or name.
        /// </summary>
        internal virtual DataGridViewTextBoxColumn MNonTaxableValue
        {
            get
            {
                return _MNonTaxableValue;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MNonTaxableValue = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn MOrderType
        {
            get
            {
                return _MOrderType;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MOrderType = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn MSOrderRef
        {
            get
            {
                return _MSOrderRef;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MSOrderRef = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn MProfitPer
        {
            get
            {
                return _MProfitPer;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MProfitPer = value;
            }
        }

        /// <summary>
        /// These free quantity and amount columns are stored separately, and nothing here derives
        /// one from the other.
        /// </summary>
        internal virtual DataGridViewTextBoxColumn MFreeQty
        {
            get
            {
                return _MFreeQty;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MFreeQty = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn MFreeAmt
        {
            get
            {
                return _MFreeAmt;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MFreeAmt = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn MFreePandL
        {
            get
            {
                return _MFreePandL;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MFreePandL = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn MCountedQty
        {
            get
            {
                return _MCountedQty;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MCountedQty = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn MNetCosting
        {
            get
            {
                return _MNetCosting;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MNetCosting = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn MCoxtPlusTax
        {
            get
            {
                return _MCoxtPlusTax;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MCoxtPlusTax = value;
            }
        }

        /// <summary>
        /// The lock in the setter guards only this field assignment. It does not cover any later
        /// use of the column, such as changes to its cells.
        /// </summary>
        internal virtual DataGridViewTextBoxColumn MOrderID
        {
            get
            {
                return _MOrderID;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MOrderID = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn MPrint
        {
            get
            {
                return _MPrint;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MPrint = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn MKOTPass
        {
            get
            {
                return _MKOTPass;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MKOTPass = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn MRebatePer
        {
            get
            {
                return _MRebatePer;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MRebatePer = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn MRebateAmt
        {
            get
            {
                return _MRebateAmt;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MRebateAmt = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn MRebateSupplier
        {
            get
            {
                return _MRebateSupplier;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MRebateSupplier = value;
            }
        }

        /// <summary>
        /// The cost-related columns from here on are also plain references. No averaging or total
        /// is worked out in these accessors.
        /// </summary>
        internal virtual DataGridViewTextBoxColumn MLastCost
        {
            get
            {
                return _MLastCost;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MLastCost = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn MLastCostTotal
        {
            get
            {
                return _MLastCostTotal;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MLastCostTotal = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn MAverageCost
        {
            get
            {
                return _MAverageCost;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MAverageCost = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn MAverageCostTotal
        {
            get
            {
                return _MAverageCostTotal;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MAverageCostTotal = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn MlandingCost
        {
            get
            {
                return _MlandingCost;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MlandingCost = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn MlandingCostTotal
        {
            get
            {
                return _MlandingCostTotal;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MlandingCostTotal = value;
            }
        }

        /// <summary>
        /// This text column and the image column below are separate properties. Nothing here loads
        /// an image from this column's cells into the image column.
        /// </summary>
        internal virtual DataGridViewTextBoxColumn MImageURL
        {
            get
            {
                return _MImageURL;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MImageURL = value;
            }
        }

        /// <summary>
        /// This is the only property in the group typed as DataGridViewImageColumn. Its cells paint
        /// an image value rather than text, so its value is not a string.
        /// </summary>
        internal virtual DataGridViewImageColumn MImage
        {
            get
            {
                return _MImage;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MImage = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn MUniqueLineIDVoucher
        {
            get
            {
                return _MUniqueLineIDVoucher;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MUniqueLineIDVoucher = value;
            }
        }

        /// <summary>
        /// MImportedQty, MPendingQty and QtyImport are three separate column references. Nothing in
        /// these properties computes one from another.
        /// </summary>
        internal virtual DataGridViewTextBoxColumn MImportedQty
        {
            get
            {
                return _MImportedQty;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MImportedQty = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn MPendingQty
        {
            get
            {
                return _MPendingQty;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MPendingQty = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn QtyImport
        {
            get
            {
                return _QtyImport;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _QtyImport = value;
            }
        }

        /// <summary>
        /// This is the last column property. Adding a new column means adding a backing field and a
        /// property of this same shape.
        /// </summary>
        internal virtual DataGridViewTextBoxColumn MUniqueLineIDTargetVcType
        {
            get
            {
                return _MUniqueLineIDTargetVcType;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MUniqueLineIDTargetVcType = value;
            }
        }

        /// <summary>
        /// Unlike the column properties, this setter also moves the click subscription, so
        /// chk_Click is attached to whichever button the field holds and to no other.
        /// </summary>
        internal virtual Button chk
        {
            get
            {
                return _chk;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // A new delegate is built on each assignment. Removing it still detaches an
                // earlier subscription, because delegates with the same target and method compare
                // equal.
                EventHandler obj = chk_Click;
                Button button = _chk;
                // The outgoing button is detached before the field is overwritten; otherwise it
                // would keep calling chk_Click after being replaced. Because removal comes first,
                // reassigning the same button leaves exactly one subscription, not two.
                if (button != null)
                {
                    button.Click -= obj;
                }

                // Assigning null stores null and skips the wiring below, so clearing the property
                // fully unhooks the handler.
                _chk = value;
                button = _chk;
                if (button != null)
                {
                    button.Click += obj;
                }
            }
        }

        /// <summary>
        /// Keeps the grab point under the pointer by setting the form's top-left corner to the
        /// screen cursor position minus the offset stored at MouseDown. For example, with mousex
        /// 30, a cursor at screen X 180 puts Left at 150.
        /// </summary>
        private void Panel2_MouseMove(object sender, MouseEventArgs e)
        {
            // Without this check, any hover over the panel would move the form. These handlers set
            // the flag only in MouseDown and clear it only in MouseUp.
            if (drag)
            {
                // Cursor.Position is in screen coordinates, unlike e.Location, which is relative
                // to the panel and would shift as the form moves. The checked block turns an int
                // overflow in the subtraction into an OverflowException instead of a wrapped
                // coordinate.
                this.Top = checked(Cursor.Position.Y - mousey);
                this.Left = checked(Cursor.Position.X - mousex);
            }
        }

        /// <summary>
        /// Any mouse button starts a drag here, since e.Button is not inspected. The offset
        /// recorded is the cursor position relative to the form's corner. Example: a form at Left
        /// 100, Top 50 with the cursor at screen (130, 60) gives mousex 30 and mousey 10.
        /// </summary>
        private void Panel2_MouseDown(object sender, MouseEventArgs e)
        {
            drag = true;
            mousex = checked(Cursor.Position.X - this.Left);
            mousey = checked(Cursor.Position.Y - this.Top);
        }

        /// <summary>
        /// Clearing the flag makes later MouseMove events leave the form where it is. Refresh then
        /// invalidates the form and its child controls and repaints them at once in the final
        /// position.
        /// </summary>
        private void Panel2_MouseUp(object sender, MouseEventArgs e)
        {
            drag = false;
            this.Refresh();
        }

        /// <summary>
        /// Saves the navigator's data in three steps. The order matters: each step hands pending
        /// values on to the next.
        /// </summary>
        private void TransactionSingleTBLBindingNavigatorSaveItem_Click(object sender, EventArgs e)
        {
            // Validate runs validation on the control that has focus, so a value still being
            // edited in that control is pushed through its bindings before the data is saved.
            this.Validate();
            // EndEdit commits the current row's pending edit to the underlying data table. Without
            // it, that row stays in an edit state and its change would not be among those sent by
            // UpdateAll.
            this.TransactionSingleTBLBindingSource.EndEdit();
            // UpdateAll sends the inserts, updates and deletes recorded in DordaFenDBDataSet
            // through the manager's table adapters. A database error comes back as an exception
            // from this call, and this handler has no try block around it.
            this.TableAdapterManager.UpdateAll(this.DordaFenDBDataSet);
        }
    }
}
