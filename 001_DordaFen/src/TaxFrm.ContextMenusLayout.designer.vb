Partial Class TaxFrm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeContextMenusLayout()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TaxFrm))
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ToolStripMenuItem18.Text = "Refresh Template"
        Me.TransactionSingleTBLTableAdapter.ClearBeforeFill = True
        Me.FillByMSCustomsDateToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FillByMSCustomsDateToolStripButton})
        Me.FillByMSCustomsDateToolStrip.Location = New System.Drawing.Point(0, 30)
        Me.FillByMSCustomsDateToolStrip.Name = "FillByMSCustomsDateToolStrip"
        Me.FillByMSCustomsDateToolStrip.Size = New System.Drawing.Size(1359, 25)
        Me.FillByMSCustomsDateToolStrip.TabIndex = 446
        Me.FillByMSCustomsDateToolStrip.Text = "FillByMSCustomsDateToolStrip"
        Me.FillByMSCustomsDateToolStrip.Visible = False
        '
        'FillByMSCustomsDateToolStripButton
        '
        Me.FillByMSCustomsDateToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByMSCustomsDateToolStripButton.Name = "FillByMSCustomsDateToolStripButton"
        Me.FillByMSCustomsDateToolStripButton.Size = New System.Drawing.Size(127, 22)
        Me.FillByMSCustomsDateToolStripButton.Text = "FillByMSCustomsDate"
        '
        'SalesContextMenue
        '
        Me.SalesContextMenue.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SalesDetailsToolStripMenuItem, Me.ReturnAdjustDetailsToolStripMenuItem})
        Me.SalesContextMenue.Name = "SalesContextMenue"
        Me.SalesContextMenue.Size = New System.Drawing.Size(193, 48)
        '
        'SalesDetailsToolStripMenuItem
        '
        Me.SalesDetailsToolStripMenuItem.Name = "SalesDetailsToolStripMenuItem"
        Me.SalesDetailsToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.SalesDetailsToolStripMenuItem.Text = "Sales Details"
        '
        'ReturnAdjustDetailsToolStripMenuItem
        '
        Me.ReturnAdjustDetailsToolStripMenuItem.Name = "ReturnAdjustDetailsToolStripMenuItem"
        Me.ReturnAdjustDetailsToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.ReturnAdjustDetailsToolStripMenuItem.Text = "Return / Adjust Details"
        '
        'PurchaseContextMenu
        '
        Me.PurchaseContextMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem19, Me.ToolStripMenuItem20})
        Me.PurchaseContextMenu.Name = "SalesContextMenue"
        Me.PurchaseContextMenu.Size = New System.Drawing.Size(193, 48)
        '
        'ToolStripMenuItem19
        '
        Me.ToolStripMenuItem19.Name = "ToolStripMenuItem19"
        Me.ToolStripMenuItem19.Size = New System.Drawing.Size(192, 22)
        Me.ToolStripMenuItem19.Text = "Purchase Details"
        '
        'ToolStripMenuItem20
        '
        Me.ToolStripMenuItem20.Name = "ToolStripMenuItem20"
        Me.ToolStripMenuItem20.Size = New System.Drawing.Size(192, 22)
        Me.ToolStripMenuItem20.Text = "Return / Adjust Details"
        '
        'DataGridViewTextBoxColumn159
        '
        Me.DataGridViewTextBoxColumn159.DataPropertyName = "MSCustomsDate"
        Me.DataGridViewTextBoxColumn159.HeaderText = "Date (Customs)"
        Me.DataGridViewTextBoxColumn159.Name = "DataGridViewTextBoxColumn159"
        Me.DataGridViewTextBoxColumn159.ReadOnly = True
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "MSDate"
        Me.DataGridViewTextBoxColumn19.HeaderText = "Date (Invoice)"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        '
        'MSParyt
        '
        Me.MSParyt.DataPropertyName = "MSParyt"
        Me.MSParyt.HeaderText = "Supplier"
        Me.MSParyt.Name = "MSParyt"
        Me.MSParyt.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "MSVoucherName"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Voucher"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "MSInvNo"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Inv No."
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "MSReference"
        Me.DataGridViewTextBoxColumn13.HeaderText = "Reference"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        '
        'DataGridViewTextBoxColumn160
        '
        Me.DataGridViewTextBoxColumn160.DataPropertyName = "MSCustomsDocNo"
        Me.DataGridViewTextBoxColumn160.HeaderText = "Document No"
        Me.DataGridViewTextBoxColumn160.Name = "DataGridViewTextBoxColumn160"
        Me.DataGridViewTextBoxColumn160.ReadOnly = True
        '
        'DataGridViewTextBoxColumn161
        '
        Me.DataGridViewTextBoxColumn161.DataPropertyName = "MSCustomsCurrency"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "N3"
        Me.DataGridViewTextBoxColumn161.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn161.HeaderText = "Supplier Currency"
        Me.DataGridViewTextBoxColumn161.Name = "DataGridViewTextBoxColumn161"
        Me.DataGridViewTextBoxColumn161.ReadOnly = True
        '
        'DataGridViewTextBoxColumn162
        '
        Me.DataGridViewTextBoxColumn162.DataPropertyName = "MSCustomsBillAmt"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "N3"
        Me.DataGridViewTextBoxColumn162.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn162.HeaderText = "Supplier BillAmt"
        Me.DataGridViewTextBoxColumn162.Name = "DataGridViewTextBoxColumn162"
        Me.DataGridViewTextBoxColumn162.ReadOnly = True
        '
        'DataGridViewTextBoxColumn163
        '
        Me.DataGridViewTextBoxColumn163.DataPropertyName = "MSCustomsCIFValue"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "N3"
        Me.DataGridViewTextBoxColumn163.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewTextBoxColumn163.HeaderText = "CIF Value"
        Me.DataGridViewTextBoxColumn163.Name = "DataGridViewTextBoxColumn163"
        Me.DataGridViewTextBoxColumn163.ReadOnly = True
        '
        'DataGridViewTextBoxColumn164
        '
        Me.DataGridViewTextBoxColumn164.DataPropertyName = "MSCustomsDuty"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N3"
        Me.DataGridViewTextBoxColumn164.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridViewTextBoxColumn164.HeaderText = "Duty"
        Me.DataGridViewTextBoxColumn164.Name = "DataGridViewTextBoxColumn164"
        Me.DataGridViewTextBoxColumn164.ReadOnly = True
        '
        'DataGridViewTextBoxColumn165
        '
        Me.DataGridViewTextBoxColumn165.DataPropertyName = "MSCustomsTaxable"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "N3"
        Me.DataGridViewTextBoxColumn165.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridViewTextBoxColumn165.HeaderText = "Taxable"
        Me.DataGridViewTextBoxColumn165.Name = "DataGridViewTextBoxColumn165"
        Me.DataGridViewTextBoxColumn165.ReadOnly = True
        '
        'DataGridViewTextBoxColumn166
        '
        Me.DataGridViewTextBoxColumn166.DataPropertyName = "MSCustomsVAT"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "N3"
        Me.DataGridViewTextBoxColumn166.DefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridViewTextBoxColumn166.HeaderText = "VAT"
        Me.DataGridViewTextBoxColumn166.Name = "DataGridViewTextBoxColumn166"
        Me.DataGridViewTextBoxColumn166.ReadOnly = True
        '
        'DataGridViewTextBoxColumn167
        '
        Me.DataGridViewTextBoxColumn167.DataPropertyName = "MSCustomsOtherCharges"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "N3"
        Me.DataGridViewTextBoxColumn167.DefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridViewTextBoxColumn167.HeaderText = "Other Charges"
        Me.DataGridViewTextBoxColumn167.Name = "DataGridViewTextBoxColumn167"
        Me.DataGridViewTextBoxColumn167.ReadOnly = True
        '
        'DataGridViewTextBoxColumn168
        '
        Me.DataGridViewTextBoxColumn168.DataPropertyName = "MSCustomsDefinite"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        DataGridViewCellStyle11.Format = "N3"
        Me.DataGridViewTextBoxColumn168.DefaultCellStyle = DataGridViewCellStyle11
        Me.DataGridViewTextBoxColumn168.HeaderText = "Definite"
        Me.DataGridViewTextBoxColumn168.Name = "DataGridViewTextBoxColumn168"
        Me.DataGridViewTextBoxColumn168.ReadOnly = True
        '
        'TaxFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1224, 749)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.FillByMSCustomsDateToolStrip)
        Me.Controls.Add(Me.FillByMDateRangeToolStrip)
        Me.Controls.Add(Me.FillByDateRangeToolStrip)
        Me.Controls.Add(Me.FillByDateRangeToolStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "TaxFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "TaxFrm"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.CompanyTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportTittleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerVoucherTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransactionsTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProfitMarginTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TaxCategoryHeadBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TaxCategoryHeadBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TaxCategoryHeadBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BranchHeadTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel18.ResumeLayout(False)
        Me.Panel18.PerformLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TaxCategoryHeadDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        CType(Me.CompanyTBLDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.Panel16.ResumeLayout(False)
        CType(Me.VoucherSettingTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VoucherSettingTBLBindingSource5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VoucherSettingTBLBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VoucherSettingTBLBindingSource3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VoucherSettingTBLBindingSource4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VoucherSettingTBLBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        CType(Me.TaxHeadTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerVoucherTBLDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.Panel19.ResumeLayout(False)
        Me.Panel20.ResumeLayout(False)
        Me.Panel20.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        CType(Me.TransactionsTBLDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel21.ResumeLayout(False)
        Me.Panel22.ResumeLayout(False)
        Me.Panel22.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.Panel14.ResumeLayout(False)
        CType(Me.ProfitMarginTBLDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel23.ResumeLayout(False)
        Me.Panel24.ResumeLayout(False)
        Me.Panel24.PerformLayout()
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.Panel15.ResumeLayout(False)
        Me.Panel25.ResumeLayout(False)
        Me.Panel26.ResumeLayout(False)
        Me.Panel26.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        CType(Me.TransactionSingleTBLDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransactionSingleTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel27.ResumeLayout(False)
        Me.Panel28.ResumeLayout(False)
        Me.Panel28.PerformLayout()
        Me.Panel17.ResumeLayout(False)
        Me.Panel17.PerformLayout()
        Me.FillByMDateRangeToolStrip.ResumeLayout(False)
        Me.FillByMDateRangeToolStrip.PerformLayout()
        Me.FillByDateRangeToolStrip.ResumeLayout(False)
        Me.FillByDateRangeToolStrip.PerformLayout()
        Me.FillByDateRangeToolStrip1.ResumeLayout(False)
        Me.FillByDateRangeToolStrip1.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ContextMenuStrip2.ResumeLayout(False)
        Me.ContextMenuStrip3.ResumeLayout(False)
        Me.ContextMenuStrip4.ResumeLayout(False)
        Me.FillByMSCustomsDateToolStrip.ResumeLayout(False)
        Me.FillByMSCustomsDateToolStrip.PerformLayout()
        Me.SalesContextMenue.ResumeLayout(False)
        Me.PurchaseContextMenu.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
