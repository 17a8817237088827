using System;
using System.CodeDom.Compiler;
using System.Data;
using System.Diagnostics;
using System.Runtime.CompilerServices;
using System.Xml.Serialization;
using Microsoft.VisualBasic.CompilerServices;

namespace DordaFen
{
	public partial class DordaFenDBDataSet : DataSet
	{
		public partial class ShiftTenderTblRow : DataRow
		{
			[DebuggerNonUserCode]
			[GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
			public decimal TSales
			{
				get
				{
					try
					{
						return Conversions.ToDecimal(base[tableShiftTenderTbl.TSalesColumn]);
					}
					catch (InvalidCastException e)
					{
						ProjectData.SetProjectError(e);
						InvalidCastException ex = e;
						throw new StrongTypingException("The value for column 'TSales' in table 'ShiftTenderTbl' is DBNull.", ex);
					}
				}
				set
				{
					base[tableShiftTenderTbl.TSalesColumn] = value;
				}
			}

			[DebuggerNonUserCode]
			[GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
			public decimal TSalesRtn
			{
				get
				{
					try
					{
						return Conversions.ToDecimal(base[tableShiftTenderTbl.TSalesRtnColumn]);
					}
					catch (InvalidCastException e)
					{
						ProjectData.SetProjectError(e);
						InvalidCastException ex = e;
						throw new StrongTypingException("The value for column 'TSalesRtn' in table 'ShiftTenderTbl' is DBNull.", ex);
					}
				}
				set
				{
					base[tableShiftTenderTbl.TSalesRtnColumn] = value;
				}
			}

			[DebuggerNonUserCode]
			[GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
			public decimal TPurchase
			{
				get
				{
					try
					{
						return Conversions.ToDecimal(base[tableShiftTenderTbl.TPurchaseColumn]);
					}
					catch (InvalidCastException e)
					{
						ProjectData.SetProjectError(e);
						InvalidCastException ex = e;
						throw new StrongTypingException("The value for column 'TPurchase' in table 'ShiftTenderTbl' is DBNull.", ex);
					}
				}
				set
				{
					base[tableShiftTenderTbl.TPurchaseColumn] = value;
				}
			}

			[DebuggerNonUserCode]
			[GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
			public decimal TPurchaseTrn
			{
				get
				{
					try
					{
						return Conversions.ToDecimal(base[tableShiftTenderTbl.TPurchaseTrnColumn]);
					}
					catch (InvalidCastException e)
					{
						ProjectData.SetProjectError(e);
						InvalidCastException ex = e;
						throw new StrongTypingException("The value for column 'TPurchaseTrn' in table 'ShiftTenderTbl' is DBNull.", ex);
					}
				}
				set
				{
					base[tableShiftTenderTbl.TPurchaseTrnColumn] = value;
				}
			}

			[DebuggerNonUserCode]
			[GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
			public decimal TCashinHand
			{
				get
				{
					try
					{
						return Conversions.ToDecimal(base[tableShiftTenderTbl.TCashinHandColumn]);
					}
					catch (InvalidCastException e)
					{
						ProjectData.SetProjectError(e);
						InvalidCastException ex = e;
						throw new StrongTypingException("The value for column 'TCashinHand' in table 'ShiftTenderTbl' is DBNull.", ex);
					}
				}
				set
				{
					base[tableShiftTenderTbl.TCashinHandColumn] = value;
				}
			}

			[DebuggerNonUserCode]
			[GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
			public decimal TCounted
			{
				get
				{
					try
					{
						return Conversions.ToDecimal(base[tableShiftTenderTbl.TCountedColumn]);
					}
					catch (InvalidCastException e)
					{
						ProjectData.SetProjectError(e);
						InvalidCastException ex = e;
						throw new StrongTypingException("The value for column 'TCounted' in table 'ShiftTenderTbl' is DBNull.", ex);
					}
				}
				set
				{
					base[tableShiftTenderTbl.TCountedColumn] = value;
				}
			}

			[DebuggerNonUserCode]
			[GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
			public decimal TVariation
			{
				get
				{
					try
					{
						return Conversions.ToDecimal(base[tableShiftTenderTbl.TVariationColumn]);
					}
					catch (InvalidCastException e)
					{
						ProjectData.SetProjectError(e);
						InvalidCastException ex = e;
						throw new StrongTypingException("The value for column 'TVariation' in table 'ShiftTenderTbl' is DBNull.", ex);
					}
				}
				set
				{
					base[tableShiftTenderTbl.TVariationColumn] = value;
				}
			}

			[DebuggerNonUserCode]
			[GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
			public bool IsTShiftIDNull()
			{
				return IsNull(tableShiftTenderTbl.TShiftIDColumn);
			}

			[DebuggerNonUserCode]
			[GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
			public void SetTShiftIDNull()
			{
				base[tableShiftTenderTbl.TShiftIDColumn] = RuntimeHelpers.GetObjectValue(Convert.DBNull);
			}

			[DebuggerNonUserCode]
			[GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
			public bool IsTShiftUserNull()
			{
				return IsNull(tableShiftTenderTbl.TShiftUserColumn);
			}

			[DebuggerNonUserCode]
			[GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
			public void SetTShiftUserNull()
			{
				base[tableShiftTenderTbl.TShiftUserColumn] = RuntimeHelpers.GetObjectValue(Convert.DBNull);
			}

			[DebuggerNonUserCode]
			[GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
			public bool IsTMopAccountsNull()
			{
				return IsNull(tableShiftTenderTbl.TMopAccountsColumn);
			}

			[DebuggerNonUserCode]
			[GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
			public void SetTMopAccountsNull()
			{
				base[tableShiftTenderTbl.TMopAccountsColumn] = RuntimeHelpers.GetObjectValue(Convert.DBNull);
			}

			[DebuggerNonUserCode]
			[GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
			public bool IsTOpeningNull()
			{
				return IsNull(tableShiftTenderTbl.TOpeningColumn);
			}

			[DebuggerNonUserCode]
			[GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
			public void SetTOpeningNull()
			{
				base[tableShiftTenderTbl.TOpeningColumn] = RuntimeHelpers.GetObjectValue(Convert.DBNull);
			}

			[DebuggerNonUserCode]
			[GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
			public bool IsTSalesNull()
			{
				return IsNull(tableShiftTenderTbl.TSalesColumn);
			}

			[DebuggerNonUserCode]
			[GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
			public void SetTSalesNull()
			{
				base[tableShiftTenderTbl.TSalesColumn] = RuntimeHelpers.GetObjectValue(Convert.DBNull);
			}

			[DebuggerNonUserCode]
			[GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
			public bool IsTSalesRtnNull()
			{
				return IsNull(tableShiftTenderTbl.TSalesRtnColumn);
			}

			[DebuggerNonUserCode]
			[GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
			public void SetTSalesRtnNull()
			{
				base[tableShiftTenderTbl.TSalesRtnColumn] = RuntimeHelpers.GetObjectValue(Convert.DBNull);
			}

			[DebuggerNonUserCode]
			[GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
			public bool IsTPurchaseNull()
			{
				return IsNull(tableShiftTenderTbl.TPurchaseColumn);
			}

			[DebuggerNonUserCode]
			[GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
			public void SetTPurchaseNull()
			{
				base[tableShiftTenderTbl.TPurchaseColumn] = RuntimeHelpers.GetObjectValue(Convert.DBNull);
			}

			[DebuggerNonUserCode]
			[GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
			public bool IsTPurchaseTrnNull()
			{
				return IsNull(tableShiftTenderTbl.TPurchaseTrnColumn);
			}

			[DebuggerNonUserCode]
			[GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
			public void SetTPurchaseTrnNull()
			{
				base[tableShiftTenderTbl.TPurchaseTrnColumn] = RuntimeHelpers.GetObjectValue(Convert.DBNull);
			}

			[DebuggerNonUserCode]
			[GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
			public bool IsTCashinHandNull()
			{
				return IsNull(tableShiftTenderTbl.TCashinHandColumn);
			}

			[DebuggerNonUserCode]
			[GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
			public void SetTCashinHandNull()
			{
				base[tableShiftTenderTbl.TCashinHandColumn] = RuntimeHelpers.GetObjectValue(Convert.DBNull);
			}

			[DebuggerNonUserCode]
			[GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
			public bool IsTCountedNull()
			{
				return IsNull(tableShiftTenderTbl.TCountedColumn);
			}

			[DebuggerNonUserCode]
			[GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
			public void SetTCountedNull()
			{
				base[tableShiftTenderTbl.TCountedColumn] = RuntimeHelpers.GetObjectValue(Convert.DBNull);
			}

			[DebuggerNonUserCode]
			[GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
			public bool IsTVariationNull()
			{
				return IsNull(tableShiftTenderTbl.TVariationColumn);
			}

			[DebuggerNonUserCode]
			[GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
			public void SetTVariationNull()
			{
				base[tableShiftTenderTbl.TVariationColumn] = RuntimeHelpers.GetObjectValue(Convert.DBNull);
			}
		}

		public class WIPCategoryHeadRow : DataRow
		{
			private WIPCategoryHeadDataTable tableWIPCategoryHead;

			[DebuggerNonUserCode]
			[GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
			internal WIPCategoryHeadRow(DataRowBuilder rb) : base(rb)
			{
				tableWIPCategoryHead = (WIPCategoryHeadDataTable)Table;
			}

			[DebuggerNonUserCode]
			[GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
			public int WIPCATID
			{
				get
				{
					return Conversions.ToInteger(base[tableWIPCategoryHead.WIPCATIDColumn]);
				}
				set
				{
					base[tableWIPCategoryHead.WIPCATIDColumn] = value;
				}
			}

			[DebuggerNonUserCode]
			[GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
			public string WIPCategory
			{
				get
				{
					return Conversions.ToString(base[tableWIPCategoryHead.WIPCategoryColumn]);
				}
				set
				{
					base[tableWIPCategoryHead.WIPCategoryColumn] = value;
				}
			}
		}

		public class BalanceSheetVerticalTBLRow : DataRow
		{
			private BalanceSheetVerticalTBLDataTable tableBalanceSheetVerticalTBL;

			[DebuggerNonUserCode]
			[GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
			internal BalanceSheetVerticalTBLRow(DataRowBuilder rb) : base(rb)
			{
				tableBalanceSheetVerticalTBL = (BalanceSheetVerticalTBLDataTable)Table;
			}

			[DebuggerNonUserCode]
			[GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
			public int BSTBId
			{
				get
				{
					return Conversions.ToInteger(base[tableBalanceSheetVerticalTBL.BSTBIdColumn]);
				}
				set
				{
					base[tableBalanceSheetVerticalTBL.BSTBIdColumn] = value;
				}
			}

			[DebuggerNonUserCode]
			[GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
			public DateTime BSTBDate
			{
				get
				{
					try
					{
						return Conversions.ToDate(base[tableBalanceSheetVerticalTBL.BSTBDateColumn]);
					}
					catch (InvalidCastException e)
					{
						ProjectData.SetProjectError(e);
						InvalidCastException ex = e;
						throw new StrongTypingException("The value for column 'BSTBDate' in table 'BalanceSheetVerticalTBL' is DBNull.", ex);
					}
				}
				set
				{
					base[tableBalanceSheetVerticalTBL.BSTBDateColumn] = value;
				}
			}

			[DebuggerNonUserCode]
			[GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
			public string BSTBParticulars
			{
				get
				{
					try
					{
						return Conversions.ToString(base[tableBalanceSheetVerticalTBL.BSTBParticularsColumn]);
					}
					catch (InvalidCastException e)
					{
						ProjectData.SetProjectError(e);
						InvalidCastException ex = e;
						throw new StrongTypingException("The value for column 'BSTBParticulars' in table 'BalanceSheetVerticalTBL' is DBNull.", ex);
					}
				}
				set
				{
					base[tableBalanceSheetVerticalTBL.BSTBParticularsColumn] = value;
				}
			}

			[DebuggerNonUserCode]
			[GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
			public decimal BSTBDr
			{
				get
				{
					try
					{
						return Conversions.ToDecimal(base[tableBalanceSheetVerticalTBL.BSTBDrColumn]);
					}
					catch (InvalidCastException e)
					{
						ProjectData.SetProjectError(e);
						InvalidCastException ex = e;
						throw new StrongTypingException("The value for column 'BSTBDr' in table 'BalanceSheetVerticalTBL' is DBNull.", ex);
					}
				}
				set
				{
					base[tableBalanceSheetVerticalTBL.BSTBDrColumn] = value;
				}
			}

			[DebuggerNonUserCode]
			[GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
			public decimal BSTBCr
			{
				get
				{
					try
					{
						return Conversions.ToDecimal(base[tableBalanceSheetVerticalTBL.BSTBCrColumn]);
					}
					catch (InvalidCastException e)
					{
						ProjectData.SetProjectError(e);
						InvalidCastException ex = e;
						throw new StrongTypingException("The value for column 'BSTBCr' in table 'BalanceSheetVerticalTBL' is DBNull.", ex);
					}
				}
				set
				{
					base[tableBalanceSheetVerticalTBL.BSTBCrColumn] = value;
				}
			}

			[DebuggerNonUserCode]
			[GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
			public decimal BSTBTotal
			{
				get
				{
					try
					{
						return Conversions.ToDecimal(base[tableBalanceSheetVerticalTBL.BSTBTotalColumn]);
					}
					catch (InvalidCastException e)
					{
						ProjectData.SetProjectError(e);
						InvalidCastException ex = e;
						throw new StrongTypingException("The value for column 'BSTBTotal' in table 'BalanceSheetVerticalTBL' is DBNull.", ex);
					}
				}
				set
				{
					base[tableBalanceSheetVerticalTBL.BSTBTotalColumn] = value;
				}
			}

			[DebuggerNonUserCode]
			[GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
			public string BSLedGroup
			{
				get
				{
					try
					{
						return Conversions.ToString(base[tableBalanceSheetVerticalTBL.BSLedGroupColumn]);
					}
					catch (InvalidCastException e)
					{
						ProjectData.SetProjectError(e);
						InvalidCastException ex = e;
						throw new StrongTypingException("The value for column 'BSLedGroup' in table 'BalanceSheetVerticalTBL' is DBNull.", ex);
					}
				}
				set
				{
					base[tableBalanceSheetVerticalTBL.BSLedGroupColumn] = value;
				}
			}

			[DebuggerNonUserCode]
			[GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
			public string BSAccLedgerName
			{
				get
				{
					try
					{
						return Conversions.ToString(base[tableBalanceSheetVerticalTBL.BSAccLedgerNameColumn]);
					}
					catch (InvalidCastException e)
					{
						ProjectData.SetProjectError(e);
						InvalidCastException ex = e;
						throw new StrongTypingException("The value for column 'BSAccLedgerName' in table 'BalanceSheetVerticalTBL' is DBNull.", ex);
					}
				}
				set
				{
					base[tableBalanceSheetVerticalTBL.BSAccLedgerNameColumn] = value;
				}
			}

			[DebuggerNonUserCode]
			[GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
			public decimal BSPreviousPeriod
			{
				get
				{
					try
					{
						return Conversions.ToDecimal(base[tableBalanceSheetVerticalTBL.BSPreviousPeriodColumn]);
					}
					catch (InvalidCastException e)
					{
						ProjectData.SetProjectError(e);
						InvalidCastException ex = e;
						throw new StrongTypingException("The value for column 'BSPreviousPeriod' in table 'BalanceSheetVerticalTBL' is DBNull.", ex);
					}
				}
				set
				{
					base[tableBalanceSheetVerticalTBL.BSPreviousPeriodColumn] = value;
				}
			}

			[DebuggerNonUserCode]
			[GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
			public decimal BSCurrentPeriod
			{
				get
				{
					try
					{
						return Conversions.ToDecimal(base[tableBalanceSheetVerticalTBL.BSCurrentPeriodColumn]);
					}
					catch (InvalidCastException e)
					{
						ProjectData.SetProjectError(e);
						InvalidCastException ex = e;
						throw new StrongTypingException("The value for column 'BSCurrentPeriod' in table 'BalanceSheetVerticalTBL' is DBNull.", ex);
					}
				}
				set
				{
					base[tableBalanceSheetVerticalTBL.BSCurrentPeriodColumn] = value;
				}
			}

			[DebuggerNonUserCode]
			[GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
			public bool IsBSTBDateNull()
			{
				return IsNull(tableBalanceSheetVerticalTBL.BSTBDateColumn);
			}

			[DebuggerNonUserCode]
			[GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
			public void SetBSTBDateNull()
			{
				base[tableBalanceSheetVerticalTBL.BSTBDateColumn] = RuntimeHelpers.GetObjectValue(Convert.DBNull);
			}

			[DebuggerNonUserCode]
			[GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
			public bool IsBSTBParticularsNull()
			{
				return IsNull(tableBalanceSheetVerticalTBL.BSTBParticularsColumn);
			}

			[DebuggerNonUserCode]
			[GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
			public void SetBSTBParticularsNull()
			{
				base[tableBalanceSheetVerticalTBL.BSTBParticularsColumn] = RuntimeHelpers.GetObjectValue(Convert.DBNull);
			}

			[DebuggerNonUserCode]
			[GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
			public bool IsBSTBDrNull()
			{
				return IsNull(tableBalanceSheetVerticalTBL.BSTBDrColumn);
			}

			[DebuggerNonUserCode]
			[GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
			public void SetBSTBDrNull()
			{
				base[tableBalanceSheetVerticalTBL.BSTBDrColumn] = RuntimeHelpers.GetObjectValue(Convert.DBNull);
			}

			[DebuggerNonUserCode]
			[GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
			public bool IsBSTBCrNull()
			{
				return IsNull(tableBalanceSheetVerticalTBL.BSTBCrColumn);
			}

			[DebuggerNonUserCode]
			[GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
			public void SetBSTBCrNull()
			{
				base[tableBalanceSheetVerticalTBL.BSTBCrColumn] = RuntimeHelpers.GetObjectValue(Convert.DBNull);
			}

			[DebuggerNonUserCode]
			[GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
			public bool IsBSTBTotalNull()
			{
				return IsNull(tableBalanceSheetVerticalTBL.BSTBTotalColumn);
			}

			[DebuggerNonUserCode]
			[GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
			public void SetBSTBTotalNull()
			{
				base[tableBalanceSheetVerticalTBL.BSTBTotalColumn] = RuntimeHelpers.GetObjectValue(Convert.DBNull);
			}

			[DebuggerNonUserCode]
			[GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
			public bool IsBSLedGroupNull()
			{
				return IsNull(tableBalanceSheetVerticalTBL.BSLedGroupColumn);
			}

			[DebuggerNonUserCode]
			[GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
			public void SetBSLedGroupNull()
			{
				base[tableBalanceSheetVerticalTBL.BSLedGroupColumn] = RuntimeHelpers.GetObjectValue(Convert.DBNull);
			}

			[DebuggerNonUserCode]
			[GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
			public bool IsBSAccLedgerNameNull()
			{
				return IsNull(tableBalanceSheetVerticalTBL.BSAccLedgerNameColumn);
			}

			[DebuggerNonUserCode]
			[GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
			public void SetBSAccLedgerNameNull()
			{
				base[tableBalanceSheetVerticalTBL.BSAccLedgerNameColumn] = RuntimeHelpers.GetObjectValue(Convert.DBNull);
			}

			[DebuggerNonUserCode]
			[GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
			public bool IsBSPreviousPeriodNull()
			{
				return IsNull(tableBalanceSheetVerticalTBL.BSPreviousPeriodColumn);
			}

			[DebuggerNonUserCode]
			[GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
			public void SetBSPreviousPeriodNull()
			{
				base[tableBalanceSheetVerticalTBL.BSPreviousPeriodColumn] = RuntimeHelpers.GetObjectValue(Convert.DBNull);
			}

			[DebuggerNonUserCode]
			[GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
			public bool IsBSCurrentPeriodNull()
			{
				return IsNull(tableBalanceSheetVerticalTBL.BSCurrentPeriodColumn);
			}

			[DebuggerNonUserCode]
			[GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
			public void SetBSCurrentPeriodNull()
			{
				base[tableBalanceSheetVerticalTBL.BSCurrentPeriodColumn] = RuntimeHelpers.GetObjectValue(Convert.DBNull);
			}
		}

		public partial class AMCTBLRow : DataRow
		{
			private AMCTBLDataTable tableAMCTBL;
		}
	}
}
