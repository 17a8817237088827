using System;
using System.ComponentModel;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using Microsoft.VisualBasic.PowerPacks;

namespace DordaFen
{
	public partial class ExpiryReportFrm : System.Windows.Forms.Form
	{
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn53
        {
            get
            {
                return this._DataGridViewTextBoxColumn53;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._DataGridViewTextBoxColumn53 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn54
        {
            get
            {
                return this._DataGridViewTextBoxColumn54;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._DataGridViewTextBoxColumn54 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn55
        {
            get
            {
                return this._DataGridViewTextBoxColumn55;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._DataGridViewTextBoxColumn55 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn56
        {
            get
            {
                return this._DataGridViewTextBoxColumn56;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._DataGridViewTextBoxColumn56 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn57
        {
            get
            {
                return this._DataGridViewTextBoxColumn57;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._DataGridViewTextBoxColumn57 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn58
        {
            get
            {
                return this._DataGridViewTextBoxColumn58;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._DataGridViewTextBoxColumn58 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn59
        {
            get
            {
                return this._DataGridViewTextBoxColumn59;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._DataGridViewTextBoxColumn59 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn60
        {
            get
            {
                return this._DataGridViewTextBoxColumn60;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._DataGridViewTextBoxColumn60 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn61
        {
            get
            {
                return this._DataGridViewTextBoxColumn61;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._DataGridViewTextBoxColumn61 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn MBatchStatus
        {
            get
            {
                return this._MBatchStatus;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._MBatchStatus = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn MUnitConvStatus
        {
            get
            {
                return this._MUnitConvStatus;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._MUnitConvStatus = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn MDestinationBranch
        {
            get
            {
                return this._MDestinationBranch;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._MDestinationBranch = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn MTransactionBranch
        {
            get
            {
                return this._MTransactionBranch;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._MTransactionBranch = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn MProcessStatus
        {
            get
            {
                return this._MProcessStatus;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._MProcessStatus = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn MBatchPackingDt
        {
            get
            {
                return this._MBatchPackingDt;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._MBatchPackingDt = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn MItemDescription
        {
            get
            {
                return this._MItemDescription;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._MItemDescription = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn MImportingReference
        {
            get
            {
                return this._MImportingReference;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._MImportingReference = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn MPartyItemReference
        {
            get
            {
                return this._MPartyItemReference;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._MPartyItemReference = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn MWarranty
        {
            get
            {
                return this._MWarranty;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._MWarranty = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn MCountryOfOrigin
        {
            get
            {
                return this._MCountryOfOrigin;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._MCountryOfOrigin = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn MCustomize1
        {
            get
            {
                return this._MCustomize1;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._MCustomize1 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn MCustomize2
        {
            get
            {
                return this._MCustomize2;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._MCustomize2 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn MCustomize3
        {
            get
            {
                return this._MCustomize3;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._MCustomize3 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn MImportVoucher
        {
            get
            {
                return this._MImportVoucher;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._MImportVoucher = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn MImportVoucherNo
        {
            get
            {
                return this._MImportVoucherNo;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._MImportVoucherNo = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn MImportVoucherReference
        {
            get
            {
                return this._MImportVoucherReference;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._MImportVoucherReference = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn MImportVoucherDate
        {
            get
            {
                return this._MImportVoucherDate;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._MImportVoucherDate = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn MStkLocation
        {
            get
            {
                return this._MStkLocation;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._MStkLocation = value;
            }
        }

        private void Panel2_MouseMove(object sender, System.Windows.Forms.MouseEventArgs e)
			{
				if (drag == true) {
					this.Top = System.Windows.Forms.Cursor.Position.Y - mousey;
					this.Left = System.Windows.Forms.Cursor.Position.X - mousex;
				}
			}

			private void Panel2_MouseDown(object sender, System.Windows.Forms.MouseEventArgs e)
			{
				drag = true;
				mousex = System.Windows.Forms.Cursor.Position.X - this.Left;
				mousey = System.Windows.Forms.Cursor.Position.Y - this.Top;
			}

			private void Panel2_MouseUp(object sender, System.Windows.Forms.MouseEventArgs e)
			{
				drag = false;
				this.Refresh();
			}

		private void BatchHeadFrm_Load(object sender, System.EventArgs e)
		{
			 Microsoft.Win32.Registry.SetValue(@"HKEY_CURRENT_USER\Control Panel\International", "sShortDate", "dd/MM/yyyy");
            BatchHeadTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
            BranchHeadTblTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
            TransactionsTBLTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;

            BranchHeadTblTableAdapter.Fill(DordaFenDBDataSet.BranchHeadTbl);
            BatchHeadTableAdapter.Fill(DordaFenDBDataSet.BatchHead);
            TransactionsTBLTableAdapter.Fill(DordaFenDBDataSet.TransactionsTBL);

			ItemSearchModeComboBox.Text = "Batch Code Search";

            My.MyProject.Forms.MdiMainFrm.VoucherSettingTBLTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
            My.MyProject.Forms.MdiMainFrm.CompanyTBLTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;

            My.MyProject.Forms.MdiMainFrm.CompanyTBLTableAdapter.Fill(My.MyProject.Forms.MdiMainFrm.DordaFenDBDataSet.CompanyTBL);
            My.MyProject.Forms.MdiMainFrm.VoucherSettingTBLTableAdapter.Fill(My.MyProject.Forms.MdiMainFrm.DordaFenDBDataSet.VoucherSettingTBL);

			Timer1.Enabled = true;
			if (My.MyProject.Forms.MdiMainFrm.branchlbl.Enabled == true) {
				BranchCmb.Enabled = true;
			}
			else {
				BranchCmb.Enabled = false;
			}

            StockClassCmb.Text = "Expiry Date";
		}

		private void BatchHeadFrm_Activated(object sender, System.EventArgs e)
		{
			RectangleShape2.Width = this.Width;
			RectangleShape2.Height = this.Height;
			RectangleShape2.Left = 0;
			RectangleShape2.Top = 0;
		}


        private void BatchHeadBindingNavigatorSaveItem_Click(object sender, System.EventArgs e)
		{
			this.Validate();
			this.BatchHeadBindingSource.EndEdit();
			this.TableAdapterManager.UpdateAll(this.DordaFenDBDataSet);
		}
		

		private void SaveBtn_Click(System.Object sender, System.EventArgs e)
		{
		

		}

		private void Button4_Click(System.Object sender, System.EventArgs e)
		{
			Close();
		}

		private void OKBtn_Click(System.Object sender, System.EventArgs e)
		{
		
		}

		private void SearchText2_TextChanged(System.Object sender, System.EventArgs e)
			{
				try {
					if (ItemSearchModeComboBox.Text == "Item Name Search")
						BatchHeadBindingSource.Filter = "BatchItemName Like '%" + SearchText2.Text + "%'";
					if (ItemSearchModeComboBox.Text == "Item Code Search")
						BatchHeadBindingSource.Filter = "BatchItemCode Like '%" + SearchText2.Text + "%'";
					if (ItemSearchModeComboBox.Text == "Barcode Scan")
						BatchHeadBindingSource.Filter = "BatchItemBarcode Like '%" + SearchText2.Text + "%'";
					if (ItemSearchModeComboBox.Text == "Def Language Search")
						BatchHeadBindingSource.Filter = "BatchItemNameOlang Like '%" + SearchText2.Text + "%'";
					if (ItemSearchModeComboBox.Text == "Batch Code Search")
						BatchHeadBindingSource.Filter = "BatchCode Like '%" + SearchText2.Text + "%'";
				} catch (Exception ex) {
					ProjectData.SetProjectError(ex);
                    ProjectData.ClearProjectError();
				}
			}

		private void BatchHeadDataGridView_CellEnter(System.Object sender, DataGridViewCellEventArgs e)
		{
			TransactionsTBLBindingSource.Filter = "MItemCode = '" + BatchHeadDataGridView.CurrentRow.Cells[0].Value + "'and MBranch ='" + BranchCmb.Text + "'and MBatchCode ='" + BatchHeadDataGridView.CurrentRow.Cells[2].Value + "'";

			string tr;
			tr = Conversions.ToString(0);
            int loopTo = TransactionsTBLDataGridView.RowCount - 1;
			for ( int i = 0; i <= loopTo; i++) {
				tr = Conversions.ToString(Operators.AddObject(tr, TransactionsTBLDataGridView.Rows[i].Cells[29].Value));
			}
			StkInTxt.Text = tr;


			string tr1;
			tr1 = Conversions.ToString(0);
            int loopTo1 = TransactionsTBLDataGridView.RowCount - 1;
			for ( int i1 = 0; i1 <= loopTo1; i1++) {
				tr1 = Conversions.ToString(Operators.AddObject(tr1, TransactionsTBLDataGridView.Rows[i1].Cells[30].Value));
			}
			StkOutTxt.Text = tr1;

			AvailableQtyTxt.Text =Conversions.ToString(Conversion.Val(StkInTxt.Text) - Conversion.Val(StkOutTxt.Text));


			if (My.MyProject.Forms.MdiMainFrm.VoucherTypeTextBox.Text == "Purchase" | My.MyProject.Forms.MdiMainFrm.VoucherTypeTextBox.Text == "Receipt Note" | My.MyProject.Forms.MdiMainFrm.VoucherTypeTextBox.Text == "Stock Adjustment IN" | My.MyProject.Forms.MdiMainFrm.VoucherTypeTextBox.Text == "Opening Stock" | My.MyProject.Forms.MdiMainFrm.VoucherTypeTextBox.Text == "Sales Return") {
				AvailableQtyEntered.Text =Conversions.ToString( Conversion.Val(StkInTxt.Text) - Conversion.Val(StkOutTxt.Text) + Conversion.Val(EnterdQty.Text));
			}
			if (My.MyProject.Forms.MdiMainFrm.VoucherTypeTextBox.Text == "Sales" | My.MyProject.Forms.MdiMainFrm.VoucherTypeTextBox.Text == "Job Card" | My.MyProject.Forms.MdiMainFrm.VoucherTypeTextBox.Text == "Stock Adjustment OUT" | My.MyProject.Forms.MdiMainFrm.VoucherTypeTextBox.Text == "Delivery Note" | My.MyProject.Forms.MdiMainFrm.VoucherTypeTextBox.Text == "Purchase Return" | My.MyProject.Forms.MdiMainFrm.VoucherTypeTextBox.Text == "Stock Transfer") {
				AvailableQtyEntered.Text =Conversions.ToString( Conversion.Val(StkInTxt.Text) - Conversion.Val(StkOutTxt.Text) - Conversion.Val(EnterdQty.Text));
			}
		}

		private void BatchHeadDataGridView_CellContentClick(System.Object sender, System.Windows.Forms.DataGridViewCellEventArgs e)
		{

		}

		private void Button10_Click(System.Object sender, System.EventArgs e)
		{
		
		}

		private void EditBtn_Click(System.Object sender, System.EventArgs e)
		{
		

		}

		private void DeleteBtn_Click(System.Object sender, System.EventArgs e)
		{
		
		}

		private void ShortKeysBtn_Click(System.Object sender, System.EventArgs e)
		{
		

		}

		private void Button6_Click(System.Object sender, System.EventArgs e)
		{
			Timer1.Enabled = true;
		}

		private void ViewReport_Click(System.Object sender, System.EventArgs e)
			{
				PictureBox1.Visible = false;

				if (RadioButton1.Checked == true) {
					if (StockClassCmb.Text == "Expiry Date")
						BatchHeadBindingSource.Filter = "BatchExpiry >= '" + NewDate.Text + "'and BatchExpiry <='" + DateTimePicker1.Text + "'";
					else
						BatchHeadBindingSource.Filter = "BatchPackingDate >= '" + NewDate.Text + "'and BatchPackingDate <='" + DateTimePicker1.Text + "'";
					BatchHeadDataGridView.Sort(BatchHeadDataGridView.Columns[3], System.ComponentModel.ListSortDirection.Ascending);
				}
				else {
                    BatchHeadBindingSource.RemoveFilter();
                    int loopTo = BatchHeadDataGridView.RowCount + 1;
					BatchHeadBindingSource.MoveFirst();
					for ( int i = 1; i < loopTo; i++) {
						TransactionsTBLBindingSource.Filter = "MItemCode = '" + BatchHeadDataGridView.CurrentRow.Cells[0].Value + "'and MBranch ='" + BranchCmb.Text + "'and MBatchCode ='" + BatchHeadDataGridView.CurrentRow.Cells[2].Value + "'";

						string tr;
						tr = Conversions.ToString(0);
						int loopTo1 = TransactionsTBLDataGridView.RowCount - 1;
						for (int i1 = 0; i1 <= loopTo1; i1++)
						{
							tr = Conversions.ToString(Operators.AddObject(tr, TransactionsTBLDataGridView.Rows[i1].Cells[29].Value));
						}
						StkInTxt.Text = tr;


						string tr1;
						tr1 = Conversions.ToString(0);
						int loopTo2 = TransactionsTBLDataGridView.RowCount - 1;
						for (int i2 = 0; i2 <= loopTo2; i2++)
						{
							tr1 = Conversions.ToString(Operators.AddObject(tr1, TransactionsTBLDataGridView.Rows[i2].Cells[30].Value));
						}
						StkOutTxt.Text = tr1;

						AvailableQtyTxt.Text = Conversions.ToString(Conversion.Val(StkInTxt.Text) - Conversion.Val(StkOutTxt.Text));


						BatchHeadDataGridView.CurrentRow.Cells[6].Value = Conversion.Val(StkInTxt.Text) - Conversion.Val(StkOutTxt.Text);
						if (Conversion.Val(AvailableQtyTxt.Text) <= 0) {
							BatchHeadDataGridView.CurrentRow.Cells[5].Value = "0";
						}
						else {
							BatchHeadDataGridView.CurrentRow.Cells[5].Value = "1";
						}

						BatchHeadBindingSource.MoveNext();
					}

					BatchHeadBindingSource.MoveFirst();
					if (StockClassCmb.Text == "Expiry Date")
						BatchHeadBindingSource.Filter = "BatchExpiry >= '" + NewDate.Text + "'and BatchExpiry <='" + DateTimePicker1.Text + "'and BatchMRP ='" + Conversions.ToString(Conversion.Val(1)) + "'";
					else
						BatchHeadBindingSource.Filter = "BatchPackingDate >= '" + NewDate.Text + "'and BatchPackingDate <='" + DateTimePicker1.Text + "'and BatchMRP ='" + Conversions.ToString(Conversion.Val(1)) + "'";

					BatchHeadDataGridView.Sort(BatchHeadDataGridView.Columns[3], System.ComponentModel.ListSortDirection.Ascending);
				}

			}

		private void Button3_Click(System.Object sender, System.EventArgs e)
		{
		

		}

		private void Timer2_Tick(System.Object sender, System.EventArgs e)
		{
			try {
				My.MyProject.Forms.MdiMainFrm.UsrPrmissBindingSource.Filter = "PerUserName = '" + My.MyProject.Forms.MdiMainFrm.UserLBL.Text + "'and PVoucher ='Expiry Report'";
				if (Operators.ConditionalCompareObjectEqual(My.MyProject.Forms.MdiMainFrm.UsrPrmissDataGridView.CurrentRow.Cells[2].Value, "Block", false)) {
					this.Close();
				}
				Timer2.Enabled = false;
			} catch (Exception ex) {
				ProjectData.SetProjectError(ex);
				Timer2.Enabled = false;
                ProjectData.ClearProjectError();
			}
		}
	}
}
