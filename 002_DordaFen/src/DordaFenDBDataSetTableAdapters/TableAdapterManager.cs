/*
 * Writes the newly added rows of a dataset to the database one table at a time, using per-table
 * adapters held in this class's fields. UpdateInsertedRows handles each table whose adapter field
 * is set. For each one it picks out the rows in the Added state and passes them to that adapter's
 * Update. It then adds the returned count to a running total and appends the same rows to a list
 * the caller supplies. The order of the blocks is the order in which inserts reach the database,
 * so a table written earlier has its new rows stored before any table below it. Warning 1591
 * (missing XML comment on a visible member) is turned off here and turned back on after the
 * namespace.
 */
#pragma warning disable 1591

namespace DordaFen.DordaFenDBDataSetTableAdapters {
    /// <summary>
    ///TableAdapterManager is used to coordinate TableAdapters in the dataset to enable Hierarchical Update scenarios
    ///</summary>
    public partial class TableAdapterManager : global::System.ComponentModel.Component {
        
        /// <summary>
        /// Marks the method as non-user code for the debugger, so with Just My Code enabled,
        /// stepping goes over it rather than into it.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
        private int UpdateInsertedRows(DordaFenDBDataSet dataSet, global::System.Collections.Generic.List<global::System.Data.DataRow> allAddedRows) {
            // Running total of Update results across all tables. Example: AccountGroupHead has 3
            // added rows and MOPBankSummary has 2, and both Update calls report every row. Then
            // result goes 0, 3, 5, and the method returns 5 unless later tables add more.
            int result = 0;
            // A null adapter field means this table is not written at all. Its Added rows stay as
            // they are in the dataset and are not put into allAddedRows.
            if ((this._accountGroupHeadTableAdapter != null)) {
                // Select with no filter and no sort, but with the Added row state, returns a new
                // array. It holds only rows inserted into the table since changes were last
                // accepted. Modified, Deleted and Unchanged rows are left out, so this pass covers
                // inserts only.
                global::System.Data.DataRow[] updatedRows = dataSet.AccountGroupHead.Select(null, null, global::System.Data.DataViewRowState.Added);
                if ((updatedRows != null)) {
                    // An empty array skips the adapter entirely. A table with no new rows
                    // therefore makes no Update call and adds nothing to result or to
                    // allAddedRows.
                    if ((0 < updatedRows.Length)) {
                        // The count that Update returns is what gets added, not the array length.
                        // If an adapter reports fewer affected rows than it was given, result ends
                        // up below the number of rows appended to allAddedRows.
                        result = (result + this._accountGroupHeadTableAdapter.Update(updatedRows));
                        // Rows are appended only after their Update returns. A throwing Update
                        // leaves this table's rows out of the list, while rows from tables above
                        // stay in it.
                        allAddedRows.AddRange(updatedRows);
                    }
                }
            }
            // MOPBankSummary inserts go second, right after AccountGroupHead. Swapping these two
            // blocks changes which table's new rows exist in the database first.
            if ((this._mOPBankSummaryTableAdapter != null)) {
                global::System.Data.DataRow[] updatedRows = dataSet.MOPBankSummary.Select(null, null, global::System.Data.DataViewRowState.Added);
                if ((updatedRows != null)) {
                    if ((0 < updatedRows.Length)) {
                        result = (result + this._mOPBankSummaryTableAdapter.Update(updatedRows));
                        allAddedRows.AddRange(updatedRows);
                    }
                }
            }
            // MOPSummary follows MOPBankSummary. Each block declares its own updatedRows inside
            // its if, so no array carries over from the block above.
            if ((this._mOPSummaryTableAdapter != null)) {
                global::System.Data.DataRow[] updatedRows = dataSet.MOPSummary.Select(null, null, global::System.Data.DataViewRowState.Added);
                if ((updatedRows != null)) {
                    if ((0 < updatedRows.Length)) {
                        result = (result + this._mOPSummaryTableAdapter.Update(updatedRows));
                        allAddedRows.AddRange(updatedRows);
                    }
                }
            }
            // BalanceSheetLiabilities rows are sent before BalanceSheetAssets rows, since this
            // block precedes the assets block below it.
            if ((this._balanceSheetLiabilitiesTableAdapter != null)) {
                global::System.Data.DataRow[] updatedRows = dataSet.BalanceSheetLiabilities.Select(null, null, global::System.Data.DataViewRowState.Added);
                if ((updatedRows != null)) {
                    if ((0 < updatedRows.Length)) {
                        result = (result + this._balanceSheetLiabilitiesTableAdapter.Update(updatedRows));
                        allAddedRows.AddRange(updatedRows);
                    }
                }
            }
            // If the BalanceSheetAssets adapter throws, the liabilities rows above are already
            // stored and appended, and nothing below this point runs.
            if ((this._balanceSheetAssetsTableAdapter != null)) {
                global::System.Data.DataRow[] updatedRows = dataSet.BalanceSheetAssets.Select(null, null, global::System.Data.DataViewRowState.Added);
                if ((updatedRows != null)) {
                    if ((0 < updatedRows.Length)) {
                        result = (result + this._balanceSheetAssetsTableAdapter.Update(updatedRows));
                        allAddedRows.AddRange(updatedRows);
                    }
                }
            }
            // PhysicalInventoryRegister is written after both balance sheet tables and before
            // TradingAccount, and its added rows join allAddedRows after theirs.
            if ((this._physicalInventoryRegisterTableAdapter != null)) {
                global::System.Data.DataRow[] updatedRows = dataSet.PhysicalInventoryRegister.Select(null, null, global::System.Data.DataViewRowState.Added);
                if ((updatedRows != null)) {
                    if ((0 < updatedRows.Length)) {
                        result = (result + this._physicalInventoryRegisterTableAdapter.Update(updatedRows));
                        allAddedRows.AddRange(updatedRows);
                    }
                }
            }
            // TradingAccount inserts run here. Example: Update reports 4 rows and earlier tables
            // have brought the total to 10, so result becomes 14.
            if ((this._tradingAccountTableAdapter != null)) {
                global::System.Data.DataRow[] updatedRows = dataSet.TradingAccount.Select(null, null, global::System.Data.DataViewRowState.Added);
                if ((updatedRows != null)) {
                    if ((0 < updatedRows.Length)) {
                        result = (result + this._tradingAccountTableAdapter.Update(updatedRows));
                        allAddedRows.AddRange(updatedRows);
                    }
                }
            }
            // PandLAccount follows TradingAccount. The two are handled independently, each only
            // when its own adapter field is set.
            if ((this._pandLAccountTableAdapter != null)) {
                global::System.Data.DataRow[] updatedRows = dataSet.PandLAccount.Select(null, null, global::System.Data.DataViewRowState.Added);
                if ((updatedRows != null)) {
                    if ((0 < updatedRows.Length)) {
                        result = (result + this._pandLAccountTableAdapter.Update(updatedRows));
                        allAddedRows.AddRange(updatedRows);
                    }
                }
            }
            // OrderMgmt is written ahead of the two summarised report tables below, so its new
            // rows reach the database before theirs.
            if ((this._orderMgmtTableAdapter != null)) {
                global::System.Data.DataRow[] updatedRows = dataSet.OrderMgmt.Select(null, null, global::System.Data.DataViewRowState.Added);
                if ((updatedRows != null)) {
                    if ((0 < updatedRows.Length)) {
                        result = (result + this._orderMgmtTableAdapter.Update(updatedRows));
                        allAddedRows.AddRange(updatedRows);
                    }
                }
            }
            // Only SummariseSingleRpt's Added rows are sent here. Edits to existing rows of this
            // table are not part of this method's work.
            if ((this._summariseSingleRptTableAdapter != null)) {
                global::System.Data.DataRow[] updatedRows = dataSet.SummariseSingleRpt.Select(null, null, global::System.Data.DataViewRowState.Added);
                if ((updatedRows != null)) {
                    if ((0 < updatedRows.Length)) {
                        result = (result + this._summariseSingleRptTableAdapter.Update(updatedRows));
                        allAddedRows.AddRange(updatedRows);
                    }
                }
            }
            // SummarisedTraItmRpt comes right after SummariseSingleRpt. A null adapter for either
            // one skips only that table, not the other.
            if ((this._summarisedTraItmRptTableAdapter != null)) {
                global::System.Data.DataRow[] updatedRows = dataSet.SummarisedTraItmRpt.Select(null, null, global::System.Data.DataViewRowState.Added);
                if ((updatedRows != null)) {
                    if ((0 < updatedRows.Length)) {
                        result = (result + this._summarisedTraItmRptTableAdapter.Update(updatedRows));
                        allAddedRows.AddRange(updatedRows);
                    }
                }
            }
            // MOPCreditSummary is the third MOP table in the sequence, placed well after
            // MOPBankSummary and MOPSummary at the top.
            if ((this._mOPCreditSummaryTableAdapter != null)) {
                global::System.Data.DataRow[] updatedRows = dataSet.MOPCreditSummary.Select(null, null, global::System.Data.DataViewRowState.Added);
                if ((updatedRows != null)) {
                    if ((0 < updatedRows.Length)) {
                        result = (result + this._mOPCreditSummaryTableAdapter.Update(updatedRows));
                        allAddedRows.AddRange(updatedRows);
                    }
                }
            }
            // PartyData inserts are sent before the CLTra report tables below. With 0 added rows,
            // nothing is appended and result keeps its value.
            if ((this._partyDataTableAdapter != null)) {
                global::System.Data.DataRow[] updatedRows = dataSet.PartyData.Select(null, null, global::System.Data.DataViewRowState.Added);
                if ((updatedRows != null)) {
                    if ((0 < updatedRows.Length)) {
                        result = (result + this._partyDataTableAdapter.Update(updatedRows));
                        allAddedRows.AddRange(updatedRows);
                    }
                }
            }
            // CLTraSingleRpt precedes CLTraItmRpt, the same single-then-item order used for the
            // summarised report tables above.
            if ((this._cLTraSingleRptTableAdapter != null)) {
                global::System.Data.DataRow[] updatedRows = dataSet.CLTraSingleRpt.Select(null, null, global::System.Data.DataViewRowState.Added);
                if ((updatedRows != null)) {
                    if ((0 < updatedRows.Length)) {
                        result = (result + this._cLTraSingleRptTableAdapter.Update(updatedRows));
                        allAddedRows.AddRange(updatedRows);
                    }
                }
            }
            // CLTraItmRpt rows are appended to allAddedRows in the order Select returned them,
            // after all CLTraSingleRpt rows.
            if ((this._cLTraItmRptTableAdapter != null)) {
                global::System.Data.DataRow[] updatedRows = dataSet.CLTraItmRpt.Select(null, null, global::System.Data.DataViewRowState.Added);
                if ((updatedRows != null)) {
                    if ((0 < updatedRows.Length)) {
                        result = (result + this._cLTraItmRptTableAdapter.Update(updatedRows));
                        allAddedRows.AddRange(updatedRows);
                    }
                }
            }
            // VCRefHead is written here, after the report tables and before LedgerAllMain.
            if ((this._vCRefHeadTableAdapter != null)) {
                global::System.Data.DataRow[] updatedRows = dataSet.VCRefHead.Select(null, null, global::System.Data.DataViewRowState.Added);
                if ((updatedRows != null)) {
                    if ((0 < updatedRows.Length)) {
                        result = (result + this._vCRefHeadTableAdapter.Update(updatedRows));
                        allAddedRows.AddRange(updatedRows);
                    }
                }
            }
            // LedgerAllMain sits early in the order, far ahead of LedgerVoucherTBL, LedgerMainTBL
            // and LedgerHeadTbl near the bottom, whose rows are stored later.
            if ((this._ledgerAllMainTableAdapter != null)) {
                global::System.Data.DataRow[] updatedRows = dataSet.LedgerAllMain.Select(null, null, global::System.Data.DataViewRowState.Added);
                if ((updatedRows != null)) {
                    if ((0 < updatedRows.Length)) {
                        result = (result + this._ledgerAllMainTableAdapter.Update(updatedRows));
                        allAddedRows.AddRange(updatedRows);
                    }
                }
            }
            // CounterUserLogin starts the three Counter tables, which run back to back in login,
            // summary, closing order.
            if ((this._counterUserLoginTableAdapter != null)) {
                global::System.Data.DataRow[] updatedRows = dataSet.CounterUserLogin.Select(null, null, global::System.Data.DataViewRowState.Added);
                if ((updatedRows != null)) {
                    if ((0 < updatedRows.Length)) {
                        result = (result + this._counterUserLoginTableAdapter.Update(updatedRows));
                        allAddedRows.AddRange(updatedRows);
                    }
                }
            }
            // CounterTrSummary runs after CounterUserLogin. An exception here leaves the login
            // rows written and the closing rows unattempted.
            if ((this._counterTrSummaryTableAdapter != null)) {
                global::System.Data.DataRow[] updatedRows = dataSet.CounterTrSummary.Select(null, null, global::System.Data.DataViewRowState.Added);
                if ((updatedRows != null)) {
                    if ((0 < updatedRows.Length)) {
                        result = (result + this._counterTrSummaryTableAdapter.Update(updatedRows));
                        allAddedRows.AddRange(updatedRows);
                    }
                }
            }
            // CounterClossing ends the Counter group, so its inserts follow those of both other
            // Counter tables.
            if ((this._counterClossingTableAdapter != null)) {
                global::System.Data.DataRow[] updatedRows = dataSet.CounterClossing.Select(null, null, global::System.Data.DataViewRowState.Added);
                if ((updatedRows != null)) {
                    if ((0 < updatedRows.Length)) {
                        result = (result + this._counterClossingTableAdapter.Update(updatedRows));
                        allAddedRows.AddRange(updatedRows);
                    }
                }
            }
            // ProjectLabelsTBL is written long before ProjectItemHead and ProjectHead further
            // down.
            if ((this._projectLabelsTBLTableAdapter != null)) {
                global::System.Data.DataRow[] updatedRows = dataSet.ProjectLabelsTBL.Select(null, null, global::System.Data.DataViewRowState.Added);
                if ((updatedRows != null)) {
                    if ((0 < updatedRows.Length)) {
                        result = (result + this._projectLabelsTBLTableAdapter.Update(updatedRows));
                        allAddedRows.AddRange(updatedRows);
                    }
                }
            }
            // If SectionsTBL holds only modified rows, Select gives an empty array and no Update
            // call is made.
            if ((this._sectionsTBLTableAdapter != null)) {
                global::System.Data.DataRow[] updatedRows = dataSet.SectionsTBL.Select(null, null, global::System.Data.DataViewRowState.Added);
                if ((updatedRows != null)) {
                    if ((0 < updatedRows.Length)) {
                        result = (result + this._sectionsTBLTableAdapter.Update(updatedRows));
                        allAddedRows.AddRange(updatedRows);
                    }
                }
            }
            // VoucherNamesTBL is stored before VoucherSettingTBL, which comes much later in the
            // sequence.
            if ((this._voucherNamesTBLTableAdapter != null)) {
                global::System.Data.DataRow[] updatedRows = dataSet.VoucherNamesTBL.Select(null, null, global::System.Data.DataViewRowState.Added);
                if ((updatedRows != null)) {
                    if ((0 < updatedRows.Length)) {
                        result = (result + this._voucherNamesTBLTableAdapter.Update(updatedRows));
                        allAddedRows.AddRange(updatedRows);
                    }
                }
            }
            // StkRptWidthRp rows go here. TransactioRpdWidth, the other width table, is written
            // near the end.
            if ((this._stkRptWidthRpTableAdapter != null)) {
                global::System.Data.DataRow[] updatedRows = dataSet.StkRptWidthRp.Select(null, null, global::System.Data.DataViewRowState.Added);
                if ((updatedRows != null)) {
                    if ((0 < updatedRows.Length)) {
                        result = (result + this._stkRptWidthRpTableAdapter.Update(updatedRows));
                        allAddedRows.AddRange(updatedRows);
                    }
                }
            }
            // SMSTemplateTBL is sent ahead of SMSStoreTBL and SMSSettingsTBL, both of which come
            // later.
            if ((this._sMSTemplateTBLTableAdapter != null)) {
                global::System.Data.DataRow[] updatedRows = dataSet.SMSTemplateTBL.Select(null, null, global::System.Data.DataViewRowState.Added);
                if ((updatedRows != null)) {
                    if ((0 < updatedRows.Length)) {
                        result = (result + this._sMSTemplateTBLTableAdapter.Update(updatedRows));
                        allAddedRows.AddRange(updatedRows);
                    }
                }
            }
            // MOPEmployeeSummary follows the SMS template table and precedes ZPOSReport.
            if ((this._mOPEmployeeSummaryTableAdapter != null)) {
                global::System.Data.DataRow[] updatedRows = dataSet.MOPEmployeeSummary.Select(null, null, global::System.Data.DataViewRowState.Added);
                if ((updatedRows != null)) {
                    if ((0 < updatedRows.Length)) {
                        result = (result + this._mOPEmployeeSummaryTableAdapter.Update(updatedRows));
                        allAddedRows.AddRange(updatedRows);
                    }
                }
            }
            // result grows by whatever the ZPOSReport adapter's Update reports, whether or not
            // that matches the number of rows passed in.
            if ((this._zPOSReportTableAdapter != null)) {
                global::System.Data.DataRow[] updatedRows = dataSet.ZPOSReport.Select(null, null, global::System.Data.DataViewRowState.Added);
                if ((updatedRows != null)) {
                    if ((0 < updatedRows.Length)) {
                        result = (result + this._zPOSReportTableAdapter.Update(updatedRows));
                        allAddedRows.AddRange(updatedRows);
                    }
                }
            }
            // BalanceSheetVerticalTBL is written here, apart from the two BalanceSheet tables near
            // the top of the method.
            if ((this._balanceSheetVerticalTBLTableAdapter != null)) {
                global::System.Data.DataRow[] updatedRows = dataSet.BalanceSheetVerticalTBL.Select(null, null, global::System.Data.DataViewRowState.Added);
                if ((updatedRows != null)) {
                    if ((0 < updatedRows.Length)) {
                        result = (result + this._balanceSheetVerticalTBLTableAdapter.Update(updatedRows));
                        allAddedRows.AddRange(updatedRows);
                    }
                }
            }
            // WIPCategoryHead is stored before WIPStages, which comes after ShiftTenderTbl and
            // PandLVerticalTBL.
            if ((this._wIPCategoryHeadTableAdapter != null)) {
                global::System.Data.DataRow[] updatedRows = dataSet.WIPCategoryHead.Select(null, null, global::System.Data.DataViewRowState.Added);
                if ((updatedRows != null)) {
                    if ((0 < updatedRows.Length)) {
                        result = (result + this._wIPCategoryHeadTableAdapter.Update(updatedRows));
                        allAddedRows.AddRange(updatedRows);
                    }
                }
            }
            // ShiftTenderTbl is written well ahead of Shifts, whose block comes after OrderTBL
            // further down.
            if ((this._shiftTenderTblTableAdapter != null)) {
                global::System.Data.DataRow[] updatedRows = dataSet.ShiftTenderTbl.Select(null, null, global::System.Data.DataViewRowState.Added);
                if ((updatedRows != null)) {
                    if ((0 < updatedRows.Length)) {
                        result = (result + this._shiftTenderTblTableAdapter.Update(updatedRows));
                        allAddedRows.AddRange(updatedRows);
                    }
                }
            }
            // PandLVerticalTBL follows ShiftTenderTbl. Like every block, it reads only the table
            // that matches its own adapter.
            if ((this._pandLVerticalTBLTableAdapter != null)) {
                global::System.Data.DataRow[] updatedRows = dataSet.PandLVerticalTBL.Select(null, null, global::System.Data.DataViewRowState.Added);
                if ((updatedRows != null)) {
                    if ((0 < updatedRows.Length)) {
                        result = (result + this._pandLVerticalTBLTableAdapter.Update(updatedRows));
                        allAddedRows.AddRange(updatedRows);
                    }
                }
            }
            // WIPStages comes after WIPCategoryHead. Reversing the two would store new stage rows
            // before new category rows.
            if ((this._wIPStagesTableAdapter != null)) {
                global::System.Data.DataRow[] updatedRows = dataSet.WIPStages.Select(null, null, global::System.Data.DataViewRowState.Added);
                if ((updatedRows != null)) {
                    if ((0 < updatedRows.Length)) {
                        result = (result + this._wIPStagesTableAdapter.Update(updatedRows));
                        allAddedRows.AddRange(updatedRows);
                    }
                }
            }
            // FTP_Tbl's new rows join allAddedRows after the WIPStages rows and before the
            // FinancialYearTBL rows.
            if ((this._fTP_TblTableAdapter != null)) {
                global::System.Data.DataRow[] updatedRows = dataSet.FTP_Tbl.Select(null, null, global::System.Data.DataViewRowState.Added);
                if ((updatedRows != null)) {
                    if ((0 < updatedRows.Length)) {
                        result = (result + this._fTP_TblTableAdapter.Update(updatedRows));
                        allAddedRows.AddRange(updatedRows);
                    }
                }
            }
            // FinancialYearTBL is written just before YearEndBalanceTBL, the next block.
            if ((this._financialYearTBLTableAdapter != null)) {
                global::System.Data.DataRow[] updatedRows = dataSet.FinancialYearTBL.Select(null, null, global::System.Data.DataViewRowState.Added);
                if ((updatedRows != null)) {
                    if ((0 < updatedRows.Length)) {
                        result = (result + this._financialYearTBLTableAdapter.Update(updatedRows));
                        allAddedRows.AddRange(updatedRows);
                    }
                }
            }
            // YearEndBalanceTBL follows FinancialYearTBL, so a failure here leaves the new
            // financial year rows already stored.
            if ((this._yearEndBalanceTBLTableAdapter != null)) {
                global::System.Data.DataRow[] updatedRows = dataSet.YearEndBalanceTBL.Select(null, null, global::System.Data.DataViewRowState.Added);
                if ((updatedRows != null)) {
                    if ((0 < updatedRows.Length)) {
                        result = (result + this._yearEndBalanceTBLTableAdapter.Update(updatedRows));
                        allAddedRows.AddRange(updatedRows);
                    }
                }
            }
            // OrderTBL inserts are sent here, after OrderMgmt near the top and before Shifts.
            if ((this._orderTBLTableAdapter != null)) {
                global::System.Data.DataRow[] updatedRows = dataSet.OrderTBL.Select(null, null, global::System.Data.DataViewRowState.Added);
                if ((updatedRows != null)) {
                    if ((0 < updatedRows.Length)) {
                        result = (result + this._orderTBLTableAdapter.Update(updatedRows));
                        allAddedRows.AddRange(updatedRows);
                    }
                }
            }
            // Shifts rows are written after the ShiftTenderTbl rows far above and before
            // MOPUserSummary.
            if ((this._shiftsTableAdapter != null)) {
                global::System.Data.DataRow[] updatedRows = dataSet.Shifts.Select(null, null, global::System.Data.DataViewRowState.Added);
                if ((updatedRows != null)) {
                    if ((0 < updatedRows.Length)) {
                        result = (result + this._shiftsTableAdapter.Update(updatedRows));
                        allAddedRows.AddRange(updatedRows);
                    }
                }
            }
            // MOPUserSummary is the last MOP table, and its rows come after those of
            // MOPEmployeeSummary and MOPCreditSummary in allAddedRows.
            if ((this._mOPUserSummaryTableAdapter != null)) {
                global::System.Data.DataRow[] updatedRows = dataSet.MOPUserSummary.Select(null, null, global::System.Data.DataViewRowState.Added);
                if ((updatedRows != null)) {
                    if ((0 < updatedRows.Length)) {
                        result = (result + this._mOPUserSummaryTableAdapter.Update(updatedRows));
                        allAddedRows.AddRange(updatedRows);
                    }
                }
            }
            // ChartOfAccounts is written here, well after AccountGroupHead and before
            // AccountUndersTbl near the bottom.
            if ((this._chartOfAccountsTableAdapter != null)) {
                global::System.Data.DataRow[] updatedRows = dataSet.ChartOfAccounts.Select(null, null, global::System.Data.DataViewRowState.Added);
                if ((updatedRows != null)) {
                    if ((0 < updatedRows.Length)) {
                        result = (result + this._chartOfAccountsTableAdapter.Update(updatedRows));
                        allAddedRows.AddRange(updatedRows);
                    }
                }
            }
            // DaySummaryCategory is stored before DaySummaryItem, which comes several blocks
            // later.
            if ((this._daySummaryCategoryTableAdapter != null)) {
                global::System.Data.DataRow[] updatedRows = dataSet.DaySummaryCategory.Select(null, null, global::System.Data.DataViewRowState.Added);
                if ((updatedRows != null)) {
                    if ((0 < updatedRows.Length)) {
                        result = (result + this._daySummaryCategoryTableAdapter.Update(updatedRows));
                        allAddedRows.AddRange(updatedRows);
                    }
                }
            }
            // StockOrderRequest rows are sent ahead of StockLocationHead, one of the last tables
            // written.
            if ((this._stockOrderRequestTableAdapter != null)) {
                global::System.Data.DataRow[] updatedRows = dataSet.StockOrderRequest.Select(null, null, global::System.Data.DataViewRowState.Added);
                if ((updatedRows != null)) {
                    if ((0 < updatedRows.Length)) {
                        result = (result + this._stockOrderRequestTableAdapter.Update(updatedRows));
                        allAddedRows.AddRange(updatedRows);
                    }
                }
            }
            // PREmployeeTBL precedes PRAttendanceTBL, so new employee rows are stored before new
            // attendance rows.
            if ((this._pREmployeeTBLTableAdapter != null)) {
                global::System.Data.DataRow[] updatedRows = dataSet.PREmployeeTBL.Select(null, null, global::System.Data.DataViewRowState.Added);
                if ((updatedRows != null)) {
                    if ((0 < updatedRows.Length)) {
                        result = (result + this._pREmployeeTBLTableAdapter.Update(updatedRows));
                        allAddedRows.AddRange(updatedRows);
                    }
                }
            }
            // PRAttendanceTBL runs right after PREmployeeTBL. A null PREmployeeTBL adapter does
            // not stop this block.
            if ((this._pRAttendanceTBLTableAdapter != null)) {
                global::System.Data.DataRow[] updatedRows = dataSet.PRAttendanceTBL.Select(null, null, global::System.Data.DataViewRowState.Added);
                if ((updatedRows != null)) {
                    if ((0 < updatedRows.Length)) {
                        result = (result + this._pRAttendanceTBLTableAdapter.Update(updatedRows));
                        allAddedRows.AddRange(updatedRows);
                    }
                }
            }
            // With 0 added rows in KOTStatusTBL, result and the list stay unchanged and the
            // adapter is not called.
            if ((this._kOTStatusTBLTableAdapter != null)) {
                global::System.Data.DataRow[] updatedRows = dataSet.KOTStatusTBL.Select(null, null, global::System.Data.DataViewRowState.Added);
                if ((updatedRows != null)) {
                    if ((0 < updatedRows.Length)) {
                        result = (result + this._kOTStatusTBLTableAdapter.Update(updatedRows));
                        allAddedRows.AddRange(updatedRows);
                    }
                }
            }
            // BatchAutoGen is written before BatchHead, which comes much later in the sequence.
            if ((this._batchAutoGenTableAdapter != null)) {
                global::System.Data.DataRow[] updatedRows = dataSet.BatchAutoGen.Select(null, null, global::System.Data.DataViewRowState.Added);
                if ((updatedRows != null)) {
                    if ((0 < updatedRows.Length)) {
                        result = (result + this._batchAutoGenTableAdapter.Update(updatedRows));
                        allAddedRows.AddRange(updatedRows);
                    }
                }
            }
            // ItemAddons is stored before ItemHeadTbl, ItemGroupTbl and ItemDescription further
            // down.
            if ((this._itemAddonsTableAdapter != null)) {
                global::System.Data.DataRow[] updatedRows = dataSet.ItemAddons.Select(null, null, global::System.Data.DataViewRowState.Added);
                if ((updatedRows != null)) {
                    if ((0 < updatedRows.Length)) {
                        result = (result + this._itemAddonsTableAdapter.Update(updatedRows));
                        allAddedRows.AddRange(updatedRows);
                    }
                }
            }
            // InquiryStatusTbl goes before InquiryListTbl, the next block.
            if ((this._inquiryStatusTblTableAdapter != null)) {
                global::System.Data.DataRow[] updatedRows = dataSet.InquiryStatusTbl.Select(null, null, global::System.Data.DataViewRowState.Added);
                if ((updatedRows != null)) {
                    if ((0 < updatedRows.Length)) {
                        result = (result + this._inquiryStatusTblTableAdapter.Update(updatedRows));
                        allAddedRows.AddRange(updatedRows);
                    }
                }
            }
            // InquiryListTbl follows InquiryStatusTbl. Each of the two depends only on its own
            // adapter field being set.
            if ((this._inquiryListTblTableAdapter != null)) {
                global::System.Data.DataRow[] updatedRows = dataSet.InquiryListTbl.Select(null, null, global::System.Data.DataViewRowState.Added);
                if ((updatedRows != null)) {
                    if ((0 < updatedRows.Length)) {
                        result = (result + this._inquiryListTblTableAdapter.Update(updatedRows));
                        allAddedRows.AddRange(updatedRows);
                    }
                }
            }
            // AlternativeItems rows are sent here, before DaySummaryItem.
            if ((this._alternativeItemsTableAdapter != null)) {
                global::System.Data.DataRow[] updatedRows = dataSet.AlternativeItems.Select(null, null, global::System.Data.DataViewRowState.Added);
                if ((updatedRows != null)) {
                    if ((0 < updatedRows.Length)) {
                        result = (result + this._alternativeItemsTableAdapter.Update(updatedRows));
                        allAddedRows.AddRange(updatedRows);
                    }
                }
            }
            // DaySummaryItem comes after DaySummaryCategory, which was written several blocks
            // above.
            if ((this._daySummaryItemTableAdapter != null)) {
                global::System.Data.DataRow[] updatedRows = dataSet.DaySummaryItem.Select(null, null, global::System.Data.DataViewRowState.Added);
                if ((updatedRows != null)) {
                    if ((0 < updatedRows.Length)) {
                        result = (result + this._daySummaryItemTableAdapter.Update(updatedRows));
                        allAddedRows.AddRange(updatedRows);
                    }
                }
            }
            // TaxSummaryTBL is stored well before TaxCategoryHead and TaxHeadTbl near the end.
            if ((this._taxSummaryTBLTableAdapter != null)) {
                global::System.Data.DataRow[] updatedRows = dataSet.TaxSummaryTBL.Select(null, null, global::System.Data.DataViewRowState.Added);
                if ((updatedRows != null)) {
                    if ((0 < updatedRows.Length)) {
                        result = (result + this._taxSummaryTBLTableAdapter.Update(updatedRows));
                        allAddedRows.AddRange(updatedRows);
                    }
                }
            }
            // ProjectItemHead precedes ProjectHead, which is written much later, after CompanyTBL.
            if ((this._projectItemHeadTableAdapter != null)) {
                global::System.Data.DataRow[] updatedRows = dataSet.ProjectItemHead.Select(null, null, global::System.Data.DataViewRowState.Added);
                if ((updatedRows != null)) {
                    if ((0 < updatedRows.Length)) {
                        result = (result + this._projectItemHeadTableAdapter.Update(updatedRows));
                        allAddedRows.AddRange(updatedRows);
                    }
                }
            }
            // SerialsLedTBL is written ahead of SerialsTBL further down.
            if ((this._serialsLedTBLTableAdapter != null)) {
                global::System.Data.DataRow[] updatedRows = dataSet.SerialsLedTBL.Select(null, null, global::System.Data.DataViewRowState.Added);
                if ((updatedRows != null)) {
                    if ((0 < updatedRows.Length)) {
                        result = (result + this._serialsLedTBLTableAdapter.Update(updatedRows));
                        allAddedRows.AddRange(updatedRows);
                    }
                }
            }
            // Only NotesTBL's Added rows are sent, and rows marked for deletion are not removed by
            // this method.
            if ((this._notesTBLTableAdapter != null)) {
                global::System.Data.DataRow[] updatedRows = dataSet.NotesTBL.Select(null, null, global::System.Data.DataViewRowState.Added);
                if ((updatedRows != null)) {
                    if ((0 < updatedRows.Length)) {
                        result = (result + this._notesTBLTableAdapter.Update(updatedRows));
                        allAddedRows.AddRange(updatedRows);
                    }
                }
            }
            // ManufacturerTbl rows go in just before the three Ledger tables below.
            if ((this._manufacturerTblTableAdapter != null)) {
                global::System.Data.DataRow[] updatedRows = dataSet.ManufacturerTbl.Select(null, null, global::System.Data.DataViewRowState.Added);
                if ((updatedRows != null)) {
                    if ((0 < updatedRows.Length)) {
                        result = (result + this._manufacturerTblTableAdapter.Update(updatedRows));
                        allAddedRows.AddRange(updatedRows);
                    }
                }
            }
            // LedgerVoucherTBL starts a run of three Ledger tables written in voucher, main, head
            // order.
            if ((this._ledgerVoucherTBLTableAdapter != null)) {
                global::System.Data.DataRow[] updatedRows = dataSet.LedgerVoucherTBL.Select(null, null, global::System.Data.DataViewRowState.Added);
                if ((updatedRows != null)) {
                    if ((0 < updatedRows.Length)) {
                        result = (result + this._ledgerVoucherTBLTableAdapter.Update(updatedRows));
                        allAddedRows.AddRange(updatedRows);
                    }
                }
            }
            // LedgerMainTBL follows LedgerVoucherTBL. An exception in the voucher block above
            // means this block never runs.
            if ((this._ledgerMainTBLTableAdapter != null)) {
                global::System.Data.DataRow[] updatedRows = dataSet.LedgerMainTBL.Select(null, null, global::System.Data.DataViewRowState.Added);
                if ((updatedRows != null)) {
                    if ((0 < updatedRows.Length)) {
                        result = (result + this._ledgerMainTBLTableAdapter.Update(updatedRows));
                        allAddedRows.AddRange(updatedRows);
                    }
                }
            }
            // LedgerHeadTbl ends the Ledger run, so head rows reach the database after voucher and
            // main rows.
            if ((this._ledgerHeadTblTableAdapter != null)) {
                global::System.Data.DataRow[] updatedRows = dataSet.LedgerHeadTbl.Select(null, null, global::System.Data.DataViewRowState.Added);
                if ((updatedRows != null)) {
                    if ((0 < updatedRows.Length)) {
                        result = (result + this._ledgerHeadTblTableAdapter.Update(updatedRows));
                        allAddedRows.AddRange(updatedRows);
                    }
                }
            }
            // ItemHeadTbl starts the item run, written in head, group, description order.
            if ((this._itemHeadTblTableAdapter != null)) {
                global::System.Data.DataRow[] updatedRows = dataSet.ItemHeadTbl.Select(null, null, global::System.Data.DataViewRowState.Added);
                if ((updatedRows != null)) {
                    if ((0 < updatedRows.Length)) {
                        result = (result + this._itemHeadTblTableAdapter.Update(updatedRows));
                        allAddedRows.AddRange(updatedRows);
                    }
                }
            }
            // ItemGroupTbl is written after the ItemHeadTbl rows. Moving it above would store new
            // groups first.
            if ((this._itemGroupTblTableAdapter != null)) {
                global::System.Data.DataRow[] updatedRows = dataSet.ItemGroupTbl.Select(null, null, global::System.Data.DataViewRowState.Added);
                if ((updatedRows != null)) {
                    if ((0 < updatedRows.Length)) {
                        result = (result + this._itemGroupTblTableAdapter.Update(updatedRows));
                        allAddedRows.AddRange(updatedRows);
                    }
                }
            }
            // ItemDescription completes the item run after ItemGroupTbl.
            if ((this._itemDescriptionTableAdapter != null)) {
                global::System.Data.DataRow[] updatedRows = dataSet.ItemDescription.Select(null, null, global::System.Data.DataViewRowState.Added);
                if ((updatedRows != null)) {
                    if ((0 < updatedRows.Length)) {
                        result = (result + this._itemDescriptionTableAdapter.Update(updatedRows));
                        allAddedRows.AddRange(updatedRows);
                    }
                }
            }
            // ERG rows are written here, between ItemDescription and DBverTBL.
            if ((this._eRGTableAdapter != null)) {
                global::System.Data.DataRow[] updatedRows = dataSet.ERG.Select(null, null, global::System.Data.DataViewRowState.Added);
                if ((updatedRows != null)) {
                    if ((0 < updatedRows.Length)) {
                        result = (result + this._eRGTableAdapter.Update(updatedRows));
                        allAddedRows.AddRange(updatedRows);
                    }
                }
            }
            // Any newly added DBverTBL rows are inserted at this point, after ERG.
            if ((this._dBverTBLTableAdapter != null)) {
                global::System.Data.DataRow[] updatedRows = dataSet.DBverTBL.Select(null, null, global::System.Data.DataViewRowState.Added);
                if ((updatedRows != null)) {
                    if ((0 < updatedRows.Length)) {
                        result = (result + this._dBverTBLTableAdapter.Update(updatedRows));
                        allAddedRows.AddRange(updatedRows);
                    }
                }
            }
            // PayRoll is sent after PRAttendanceTBL and PREmployeeTBL, which were both written
            // much earlier.
            if ((this._payRollTableAdapter != null)) {
                global::System.Data.DataRow[] updatedRows = dataSet.PayRoll.Select(null, null, global::System.Data.DataViewRowState.Added);
                if ((updatedRows != null)) {
                    if ((0 < updatedRows.Length)) {
                        result = (result + this._payRollTableAdapter.Update(updatedRows));
                        allAddedRows.AddRange(updatedRows);
                    }
                }
            }
            // CusTAndC inserts go here, before CategoryHead.
            if ((this._cusTAndCTableAdapter != null)) {
                global::System.Data.DataRow[] updatedRows = dataSet.CusTAndC.Select(null, null, global::System.Data.DataViewRowState.Added);
                if ((updatedRows != null)) {
                    if ((0 < updatedRows.Length)) {
                        result = (result + this._cusTAndCTableAdapter.Update(updatedRows));
                        allAddedRows.AddRange(updatedRows);
                    }
                }
            }
            // CategoryHead is written after WIPCategoryHead and DaySummaryCategory above, and
            // before TaxCategoryHead below.
            if ((this._categoryHeadTableAdapter != null)) {
                global::System.Data.DataRow[] updatedRows = dataSet.CategoryHead.Select(null, null, global::System.Data.DataViewRowState.Added);
                if ((updatedRows != null)) {
                    if ((0 < updatedRows.Length)) {
                        result = (result + this._categoryHeadTableAdapter.Update(updatedRows));
                        allAddedRows.AddRange(updatedRows);
                    }
                }
            }
            // BVSettle rows are sent before the two Budget tables.
            if ((this._bVSettleTableAdapter != null)) {
                global::System.Data.DataRow[] updatedRows = dataSet.BVSettle.Select(null, null, global::System.Data.DataViewRowState.Added);
                if ((updatedRows != null)) {
                    if ((0 < updatedRows.Length)) {
                        result = (result + this._bVSettleTableAdapter.Update(updatedRows));
                        allAddedRows.AddRange(updatedRows);
                    }
                }
            }
            // BudgetMain precedes BudgetAssign, the next block.
            if ((this._budgetMainTableAdapter != null)) {
                global::System.Data.DataRow[] updatedRows = dataSet.BudgetMain.Select(null, null, global::System.Data.DataViewRowState.Added);
                if ((updatedRows != null)) {
                    if ((0 < updatedRows.Length)) {
                        result = (result + this._budgetMainTableAdapter.Update(updatedRows));
                        allAddedRows.AddRange(updatedRows);
                    }
                }
            }
            // BudgetAssign follows BudgetMain. If BudgetMain's adapter is null, BudgetMain rows
            // stay unsent while these rows still go.
            if ((this._budgetAssignTableAdapter != null)) {
                global::System.Data.DataRow[] updatedRows = dataSet.BudgetAssign.Select(null, null, global::System.Data.DataViewRowState.Added);
                if ((updatedRows != null)) {
                    if ((0 < updatedRows.Length)) {
                        result = (result + this._budgetAssignTableAdapter.Update(updatedRows));
                        allAddedRows.AddRange(updatedRows);
                    }
                }
            }
            // BranchHeadTbl is written here, before BatchHead.
            if ((this._branchHeadTblTableAdapter != null)) {
                global::System.Data.DataRow[] updatedRows = dataSet.BranchHeadTbl.Select(null, null, global::System.Data.DataViewRowState.Added);
                if ((updatedRows != null)) {
                    if ((0 < updatedRows.Length)) {
                        result = (result + this._branchHeadTblTableAdapter.Update(updatedRows));
                        allAddedRows.AddRange(updatedRows);
                    }
                }
            }
            // BatchHead comes long after BatchAutoGen, so new BatchAutoGen rows are stored first.
            if ((this._batchHeadTableAdapter != null)) {
                global::System.Data.DataRow[] updatedRows = dataSet.BatchHead.Select(null, null, global::System.Data.DataViewRowState.Added);
                if ((updatedRows != null)) {
                    if ((0 < updatedRows.Length)) {
                        result = (result + this._batchHeadTableAdapter.Update(updatedRows));
                        allAddedRows.AddRange(updatedRows);
                    }
                }
            }
            // AttachDocTbl inserts are sent after BatchHead and before AreaPartyTBL.
            if ((this._attachDocTblTableAdapter != null)) {
                global::System.Data.DataRow[] updatedRows = dataSet.AttachDocTbl.Select(null, null, global::System.Data.DataViewRowState.Added);
                if ((updatedRows != null)) {
                    if ((0 < updatedRows.Length)) {
                        result = (result + this._attachDocTblTableAdapter.Update(updatedRows));
                        allAddedRows.AddRange(updatedRows);
                    }
                }
            }
            // AreaPartyTBL is written after PartyData, which was sent near the top.
            if ((this._areaPartyTBLTableAdapter != null)) {
                global::System.Data.DataRow[] updatedRows = dataSet.AreaPartyTBL.Select(null, null, global::System.Data.DataViewRowState.Added);
                if ((updatedRows != null)) {
                    if ((0 < updatedRows.Length)) {
                        result = (result + this._areaPartyTBLTableAdapter.Update(updatedRows));
                        allAddedRows.AddRange(updatedRows);
                    }
                }
            }
            // AccTBtbl rows appended here land in allAddedRows after those of every table above.
            if ((this._accTBtblTableAdapter != null)) {
                global::System.Data.DataRow[] updatedRows = dataSet.AccTBtbl.Select(null, null, global::System.Data.DataViewRowState.Added);
                if ((updatedRows != null)) {
                    if ((0 < updatedRows.Length)) {
                        result = (result + this._accTBtblTableAdapter.Update(updatedRows));
                        allAddedRows.AddRange(updatedRows);
                    }
                }
            }
            // AccountUndersTbl is written after AccountGroupHead and ChartOfAccounts.
            if ((this._accountUndersTblTableAdapter != null)) {
                global::System.Data.DataRow[] updatedRows = dataSet.AccountUndersTbl.Select(null, null, global::System.Data.DataViewRowState.Added);
                if ((updatedRows != null)) {
                    if ((0 < updatedRows.Length)) {
                        result = (result + this._accountUndersTblTableAdapter.Update(updatedRows));
                        allAddedRows.AddRange(updatedRows);
                    }
                }
            }
            // CompanyTBL rows go here, after AccTBtbl and AccountUndersTbl and before ProjectHead.
            if ((this._companyTBLTableAdapter != null)) {
                global::System.Data.DataRow[] updatedRows = dataSet.CompanyTBL.Select(null, null, global::System.Data.DataViewRowState.Added);
                if ((updatedRows != null)) {
                    if ((0 < updatedRows.Length)) {
                        result = (result + this._companyTBLTableAdapter.Update(updatedRows));
                        allAddedRows.AddRange(updatedRows);
                    }
                }
            }
            // ProjectHead is stored after ProjectLabelsTBL and ProjectItemHead, both written much
            // earlier.
            if ((this._projectHeadTableAdapter != null)) {
                global::System.Data.DataRow[] updatedRows = dataSet.ProjectHead.Select(null, null, global::System.Data.DataViewRowState.Added);
                if ((updatedRows != null)) {
                    if ((0 < updatedRows.Length)) {
                        result = (result + this._projectHeadTableAdapter.Update(updatedRows));
                        allAddedRows.AddRange(updatedRows);
                    }
                }
            }
            // RackHeadTbl inserts are sent here, before Reminder.
            if ((this._rackHeadTblTableAdapter != null)) {
                global::System.Data.DataRow[] updatedRows = dataSet.RackHeadTbl.Select(null, null, global::System.Data.DataViewRowState.Added);
                if ((updatedRows != null)) {
                    if ((0 < updatedRows.Length)) {
                        result = (result + this._rackHeadTblTableAdapter.Update(updatedRows));
                        allAddedRows.AddRange(updatedRows);
                    }
                }
            }
            // Reminder gets the same single pass over its Added rows, placed before
            // ItemHeadSettings.
            if ((this._reminderTableAdapter != null)) {
                global::System.Data.DataRow[] updatedRows = dataSet.Reminder.Select(null, null, global::System.Data.DataViewRowState.Added);
                if ((updatedRows != null)) {
                    if ((0 < updatedRows.Length)) {
                        result = (result + this._reminderTableAdapter.Update(updatedRows));
                        allAddedRows.AddRange(updatedRows);
                    }
                }
            }
            // ItemHeadSettings is written after ItemHeadTbl, so head rows added in the same
            // dataset are stored before settings rows.
            if ((this._itemHeadSettingsTableAdapter != null)) {
                global::System.Data.DataRow[] updatedRows = dataSet.ItemHeadSettings.Select(null, null, global::System.Data.DataViewRowState.Added);
                if ((updatedRows != null)) {
                    if ((0 < updatedRows.Length)) {
                        result = (result + this._itemHeadSettingsTableAdapter.Update(updatedRows));
                        allAddedRows.AddRange(updatedRows);
                    }
                }
            }
            // SerialsTBL follows SerialsLedTBL, which was written much earlier.
            if ((this._serialsTBLTableAdapter != null)) {
                global::System.Data.DataRow[] updatedRows = dataSet.SerialsTBL.Select(null, null, global::System.Data.DataViewRowState.Added);
                if ((updatedRows != null)) {
                    if ((0 < updatedRows.Length)) {
                        result = (result + this._serialsTBLTableAdapter.Update(updatedRows));
                        allAddedRows.AddRange(updatedRows);
                    }
                }
            }
            // StateListTBL is written before CountryListTBL, the next block.
            if ((this._stateListTBLTableAdapter != null)) {
                global::System.Data.DataRow[] updatedRows = dataSet.StateListTBL.Select(null, null, global::System.Data.DataViewRowState.Added);
                if ((updatedRows != null)) {
                    if ((0 < updatedRows.Length)) {
                        result = (result + this._stateListTBLTableAdapter.Update(updatedRows));
                        allAddedRows.AddRange(updatedRows);
                    }
                }
            }
            // CountryListTBL comes after StateListTBL. Swapping them would change which list's new
            // rows are stored first.
            if ((this._countryListTBLTableAdapter != null)) {
                global::System.Data.DataRow[] updatedRows = dataSet.CountryListTBL.Select(null, null, global::System.Data.DataViewRowState.Added);
                if ((updatedRows != null)) {
                    if ((0 < updatedRows.Length)) {
                        result = (result + this._countryListTBLTableAdapter.Update(updatedRows));
                        allAddedRows.AddRange(updatedRows);
                    }
                }
            }
            // BarcodeImageTbl rows are sent after CountryListTBL and before ProfitMarginTBL.
            if ((this._barcodeImageTblTableAdapter != null)) {
                global::System.Data.DataRow[] updatedRows = dataSet.BarcodeImageTbl.Select(null, null, global::System.Data.DataViewRowState.Added);
                if ((updatedRows != null)) {
                    if ((0 < updatedRows.Length)) {
                        result = (result + this._barcodeImageTblTableAdapter.Update(updatedRows));
                        allAddedRows.AddRange(updatedRows);
                    }
                }
            }
            // ProfitMarginTBL's count adds onto a total that by now may include counts from every
            // table above.
            if ((this._profitMarginTBLTableAdapter != null)) {
                global::System.Data.DataRow[] updatedRows = dataSet.ProfitMarginTBL.Select(null, null, global::System.Data.DataViewRowState.Added);
                if ((updatedRows != null)) {
                    if ((0 < updatedRows.Length)) {
                        result = (result + this._profitMarginTBLTableAdapter.Update(updatedRows));
                        allAddedRows.AddRange(updatedRows);
                    }
                }
            }
            // ActivityMonitor2 inserts go here, before CurrencyHead.
            if ((this._activityMonitor2TableAdapter != null)) {
                global::System.Data.DataRow[] updatedRows = dataSet.ActivityMonitor2.Select(null, null, global::System.Data.DataViewRowState.Added);
                if ((updatedRows != null)) {
                    if ((0 < updatedRows.Length)) {
                        result = (result + this._activityMonitor2TableAdapter.Update(updatedRows));
                        allAddedRows.AddRange(updatedRows);
                    }
                }
            }
            // CurrencyHead is written late in the order, after the new rows of most other tables.
            if ((this._currencyHeadTableAdapter != null)) {
                global::System.Data.DataRow[] updatedRows = dataSet.CurrencyHead.Select(null, null, global::System.Data.DataViewRowState.Added);
                if ((updatedRows != null)) {
                    if ((0 < updatedRows.Length)) {
                        result = (result + this._currencyHeadTableAdapter.Update(updatedRows));
                        allAddedRows.AddRange(updatedRows);
                    }
                }
            }
            // TaxCategoryHead follows TaxSummaryTBL far above and precedes TaxHeadTbl further
            // down.
            if ((this._taxCategoryHeadTableAdapter != null)) {
                global::System.Data.DataRow[] updatedRows = dataSet.TaxCategoryHead.Select(null, null, global::System.Data.DataViewRowState.Added);
                if ((updatedRows != null)) {
                    if ((0 < updatedRows.Length)) {
                        result = (result + this._taxCategoryHeadTableAdapter.Update(updatedRows));
                        allAddedRows.AddRange(updatedRows);
                    }
                }
            }
            // SMSStoreTBL is written after SMSTemplateTBL and before SMSSettingsTBL.
            if ((this._sMSStoreTBLTableAdapter != null)) {
                global::System.Data.DataRow[] updatedRows = dataSet.SMSStoreTBL.Select(null, null, global::System.Data.DataViewRowState.Added);
                if ((updatedRows != null)) {
                    if ((0 < updatedRows.Length)) {
                        result = (result + this._sMSStoreTBLTableAdapter.Update(updatedRows));
                        allAddedRows.AddRange(updatedRows);
                    }
                }
            }
            // SMSSettingsTBL comes last among the SMS tables.
            if ((this._sMSSettingsTBLTableAdapter != null)) {
                global::System.Data.DataRow[] updatedRows = dataSet.SMSSettingsTBL.Select(null, null, global::System.Data.DataViewRowState.Added);
                if ((updatedRows != null)) {
                    if ((0 < updatedRows.Length)) {
                        result = (result + this._sMSSettingsTBLTableAdapter.Update(updatedRows));
                        allAddedRows.AddRange(updatedRows);
                    }
                }
            }
            // DataEntryUpd rows are sent here, before VoucherSettingTBL.
            if ((this._dataEntryUpdTableAdapter != null)) {
                global::System.Data.DataRow[] updatedRows = dataSet.DataEntryUpd.Select(null, null, global::System.Data.DataViewRowState.Added);
                if ((updatedRows != null)) {
                    if ((0 < updatedRows.Length)) {
                        result = (result + this._dataEntryUpdTableAdapter.Update(updatedRows));
                        allAddedRows.AddRange(updatedRows);
                    }
                }
            }
            // VoucherSettingTBL is written long after VoucherNamesTBL.
            if ((this._voucherSettingTBLTableAdapter != null)) {
                global::System.Data.DataRow[] updatedRows = dataSet.VoucherSettingTBL.Select(null, null, global::System.Data.DataViewRowState.Added);
                if ((updatedRows != null)) {
                    if ((0 < updatedRows.Length)) {
                        result = (result + this._voucherSettingTBLTableAdapter.Update(updatedRows));
                        allAddedRows.AddRange(updatedRows);
                    }
                }
            }
            // UsrPrmiss is stored before UserAcc2, the next block.
            if ((this._usrPrmissTableAdapter != null)) {
                global::System.Data.DataRow[] updatedRows = dataSet.UsrPrmiss.Select(null, null, global::System.Data.DataViewRowState.Added);
                if ((updatedRows != null)) {
                    if ((0 < updatedRows.Length)) {
                        result = (result + this._usrPrmissTableAdapter.Update(updatedRows));
                        allAddedRows.AddRange(updatedRows);
                    }
                }
            }
            // UserAcc2 follows UsrPrmiss. An exception from UsrPrmiss stops the method before this
            // table is reached.
            if ((this._userAcc2TableAdapter != null)) {
                global::System.Data.DataRow[] updatedRows = dataSet.UserAcc2.Select(null, null, global::System.Data.DataViewRowState.Added);
                if ((updatedRows != null)) {
                    if ((0 < updatedRows.Length)) {
                        result = (result + this._userAcc2TableAdapter.Update(updatedRows));
                        allAddedRows.AddRange(updatedRows);
                    }
                }
            }
            // UnitTbl is written before UnitConvertionHead.
            if ((this._unitTblTableAdapter != null)) {
                global::System.Data.DataRow[] updatedRows = dataSet.UnitTbl.Select(null, null, global::System.Data.DataViewRowState.Added);
                if ((updatedRows != null)) {
                    if ((0 < updatedRows.Length)) {
                        result = (result + this._unitTblTableAdapter.Update(updatedRows));
                        allAddedRows.AddRange(updatedRows);
                    }
                }
            }
            // UnitConvertionHead follows UnitTbl, so new unit rows are stored first.
            if ((this._unitConvertionHeadTableAdapter != null)) {
                global::System.Data.DataRow[] updatedRows = dataSet.UnitConvertionHead.Select(null, null, global::System.Data.DataViewRowState.Added);
                if ((updatedRows != null)) {
                    if ((0 < updatedRows.Length)) {
                        result = (result + this._unitConvertionHeadTableAdapter.Update(updatedRows));
                        allAddedRows.AddRange(updatedRows);
                    }
                }
            }
            // TransactioRpdWidth is written before the two transaction tables below.
            if ((this._transactioRpdWidthTableAdapter != null)) {
                global::System.Data.DataRow[] updatedRows = dataSet.TransactioRpdWidth.Select(null, null, global::System.Data.DataViewRowState.Added);
                if ((updatedRows != null)) {
                    if ((0 < updatedRows.Length)) {
                        result = (result + this._transactioRpdWidthTableAdapter.Update(updatedRows));
                        allAddedRows.AddRange(updatedRows);
                    }
                }
            }
            // TransactionsTBL precedes TransactionSingleTBL.
            if ((this._transactionsTBLTableAdapter != null)) {
                global::System.Data.DataRow[] updatedRows = dataSet.TransactionsTBL.Select(null, null, global::System.Data.DataViewRowState.Added);
                if ((updatedRows != null)) {
                    if ((0 < updatedRows.Length)) {
                        result = (result + this._transactionsTBLTableAdapter.Update(updatedRows));
                        allAddedRows.AddRange(updatedRows);
                    }
                }
            }
            // TransactionSingleTBL follows TransactionsTBL both in insert order and in
            // allAddedRows.
            if ((this._transactionSingleTBLTableAdapter != null)) {
                global::System.Data.DataRow[] updatedRows = dataSet.TransactionSingleTBL.Select(null, null, global::System.Data.DataViewRowState.Added);
                if ((updatedRows != null)) {
                    if ((0 < updatedRows.Length)) {
                        result = (result + this._transactionSingleTBLTableAdapter.Update(updatedRows));
                        allAddedRows.AddRange(updatedRows);
                    }
                }
            }
            // TaxHeadTbl is the last tax table written, after TaxSummaryTBL and TaxCategoryHead.
            if ((this._taxHeadTblTableAdapter != null)) {
                global::System.Data.DataRow[] updatedRows = dataSet.TaxHeadTbl.Select(null, null, global::System.Data.DataViewRowState.Added);
                if ((updatedRows != null)) {
                    if ((0 < updatedRows.Length)) {
                        result = (result + this._taxHeadTblTableAdapter.Update(updatedRows));
                        allAddedRows.AddRange(updatedRows);
                    }
                }
            }
            // StockLocationHead rows are sent near the end, long after StockOrderRequest.
            if ((this._stockLocationHeadTableAdapter != null)) {
                global::System.Data.DataRow[] updatedRows = dataSet.StockLocationHead.Select(null, null, global::System.Data.DataViewRowState.Added);
                if ((updatedRows != null)) {
                    if ((0 < updatedRows.Length)) {
                        result = (result + this._stockLocationHeadTableAdapter.Update(updatedRows));
                        allAddedRows.AddRange(updatedRows);
                    }
                }
            }
            // ReportTittle inserts go here, before AMCTBL.
            if ((this._reportTittleTableAdapter != null)) {
                global::System.Data.DataRow[] updatedRows = dataSet.ReportTittle.Select(null, null, global::System.Data.DataViewRowState.Added);
                if ((updatedRows != null)) {
                    if ((0 < updatedRows.Length)) {
                        result = (result + this._reportTittleTableAdapter.Update(updatedRows));
                        allAddedRows.AddRange(updatedRows);
                    }
                }
            }
            // AMCTBL is the second-to-last table written.
            if ((this._aMCTBLTableAdapter != null)) {
                global::System.Data.DataRow[] updatedRows = dataSet.AMCTBL.Select(null, null, global::System.Data.DataViewRowState.Added);
                if ((updatedRows != null)) {
                    if ((0 < updatedRows.Length)) {
                        result = (result + this._aMCTBLTableAdapter.Update(updatedRows));
                        allAddedRows.AddRange(updatedRows);
                    }
                }
            }
            // PaymentFileTBL is written last, so its rows are the final entries appended to
            // allAddedRows.
            if ((this._paymentFileTBLTableAdapter != null)) {
                global::System.Data.DataRow[] updatedRows = dataSet.PaymentFileTBL.Select(null, null, global::System.Data.DataViewRowState.Added);
                if ((updatedRows != null)) {
                    if ((0 < updatedRows.Length)) {
                        result = (result + this._paymentFileTBLTableAdapter.Update(updatedRows));
                        allAddedRows.AddRange(updatedRows);
                    }
                }
            }
            // Returns the summed counts from every Update that ran. The result is 0 when no
            // adapter field is set or none of the tables with an adapter has added rows.
            return result;
        }
    }
}

#pragma warning restore 1591
