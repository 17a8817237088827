/*
 * Validates and saves a new property item when the save button is clicked, then updates related
 * records and other open forms. Entry fields are checked and cleaned in stages: min/max rates,
 * special characters in the item code, leading or trailing spaces, default values for blank
 * fields, and then required fields. Item code and barcode are then looked up in the database, and
 * the first duplicate found stops the save with a message. Only after every check passes is the
 * row inserted into ItemHeadTbl. After the insert, the handler may add a matching ledger, advance
 * the code and barcode serial counters, refresh the product list and transaction forms, and close
 * itself.
 */
using System;
using System.Data;
using System.Data.Odbc;
using System.Data.SqlClient;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using DordaFen.My;
using IDAutomation.Windows.Forms.LinearBarCode;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using Microsoft.VisualBasic.PowerPacks;
using DordaFen.My.Resources;

namespace DordaFen
{
	[DesignerGenerated()]
	public partial class NewProperty : Form
	{
		private void SaveBtn2_Click(object sender, System.EventArgs e)
		{
			// The item mode is set before any check runs, so the required-field test and the
			// ItemMode column of the insert both see "PROPERTY".
			ItemModeCmb.Text = "PROPERTY";


			// The rate check applies only when min/max is "Enabled", and then both rates must be
			// non-zero. Conversion.Val reads only the leading number, so blank or non-numeric text
			// counts as 0. For example, min "10" with max "" gives Val("") = 0, so the message
			// shows and nothing else in the handler runs.
			if (Operators.CompareString(MinMaxStatusCmb.Text, "Enabled", false) == 0 & (Conversion.Val(MaxRateTxt.Text) == 0d | Conversion.Val(MinRateTxt.Text) == 0d))
			{
				Interaction.MsgBox("Please Enter Minium Rate Or Maximum Rate", MsgBoxStyle.OkOnly);
			}
			else
			{
				// Cleaning of the item code happens only when this setting text is exactly "Reject
				// Special Characters". The comparison is case-sensitive because CompareString is
				// called with textCompare false.
				if (Operators.CompareString(ItemCodeAvoidSpecialCharTextBox.Text, "Reject Special Characters", false) == 0)
				{
					// Works on a copy of the code text, so the text box is only written once the
					// scan is finished.
					string unwantedcharater = ItemCodeTxt.Text;
					// Each punctuation character in this set is removed from the item code.
					// Letters, digits and characters outside the set are kept.
					string sWindowsChrs = "!@#$%^&*()_+=~`*-[{]}|\\;:'<,>.?/";
					int i;
					// VB string functions are 1-based, so the loop runs from 1 up to the length.
					// An empty code skips the loop.
					var loopTo = Strings.Len(unwantedcharater);
					// Each listed character is first overwritten in place with a space. This keeps
					// the string length and positions fixed while the loop walks it.
					for (i = 1; i <= loopTo; i++)
					{
						if (Strings.InStr(sWindowsChrs, Strings.Mid(unwantedcharater, i, 1), Microsoft.VisualBasic.CompareMethod.Binary) != 0)
							StringType.MidStmtStr(ref unwantedcharater, i, 1, " ");
					}

					// Worked example: "AB-12/X" becomes "AB 12 X" in the loop and then "AB12X"
					// after the next line removes spaces. Spaces the user typed are also dropped,
					// so in this mode the code can never begin or end with a space.
					ItemCodeTxt.Text = unwantedcharater;
					ItemCodeTxt.Text = ItemCodeTxt.Text.Replace(" ", "");
				}

				// The first and last character of the name, default-language name, item code and
				// barcode are collected for the space check. Left and Right return "" for an empty
				// field, so an empty field passes here and is caught later by the required-field
				// test.
				string space0;
				space0 = Strings.Left(ItemNameTxt.Text, 1);
				string space1;
				space1 = Strings.Right(ItemNameTxt.Text, 1);

				string space4;
				space4 = Strings.Left(ItemNameDefLangTxt.Text, 1);
				string space5;
				space5 = Strings.Right(ItemNameDefLangTxt.Text, 1);

				string space6;
				space6 = Strings.Left(ItemCodeTxt.Text, 1);
				string space7;
				space7 = Strings.Right(ItemCodeTxt.Text, 1);

				string space8;
				space8 = Strings.Left(BarCodeTxt.Text, 1);
				string space9;
				space9 = Strings.Right(BarCodeTxt.Text, 1);
				// A single leading or trailing space in any of the four fields opens the error
				// dialog, and the save stops. For example, " Flat 2" fails, while "Flat 2" passes
				// because the inner space is allowed.
				if (Operators.CompareString(space0, " ", false) == 0 | Operators.CompareString(space1, " ", false) == 0 | Operators.CompareString(space4, " ", false) == 0 | Operators.CompareString(space5, " ", false) == 0 | Operators.CompareString(space6, " ", false) == 0 | Operators.CompareString(space7, " ", false) == 0 | Operators.CompareString(space8, " ", false) == 0 | Operators.CompareString(space9, " ", false) == 0)
				{
					MyProject.Forms.ErrorUnwantedSpaces.ShowDialog();
				}
				else
				{
					// Blank numeric fields default to "0" and a blank expiry defaults to
					// "Disabled". Because of this, the required-field test below cannot fail on
					// these fields.
					if (Operators.CompareString(CostRateTxt.Text, "", false) == 0)
						CostRateTxt.Text = "0";
					if (Operators.CompareString(SalesRateTxt.Text, "", false) == 0)
						SalesRateTxt.Text = "0";
					if (Operators.CompareString(WholeSaleRateTxt.Text, "", false) == 0)
						WholeSaleRateTxt.Text = "0";
					if (Operators.CompareString(MRPTxt.Text, "", false) == 0)
						MRPTxt.Text = "0";
					if (Operators.CompareString(ReOrderLevelTxt.Text, "", false) == 0)
						ReOrderLevelTxt.Text = "0";
					if (Operators.CompareString(DiscountPerTxt.Text, "", false) == 0)
						DiscountPerTxt.Text = "0";
					if (Operators.CompareString(ExpiryCmb.Text, "", false) == 0)
						ExpiryCmb.Text = "Disabled";
					// A blank reminder-days field turns the reminder off and clears the checkbox,
					// so the next step also sets the reminder combo to "Disabled".
					if (Operators.CompareString(SrvReminderTxt.Text, "", false) == 0)
					{
						SrvReminderTxt.Text = "0";
						SrvRemindercmb.Text = "Disabled";
						ReminderChk.Checked = false;
					}

					// The reminder combo always follows the checkbox, whatever the combo held
					// before.
					if (ReminderChk.Checked)
						SrvRemindercmb.Text = "Enabled";
					else
					{
						SrvRemindercmb.Text = "Disabled";
					}

					// All listed fields must be non-empty. After the defaults above, this test can
					// in practice fail only on the name, default-language name, code, barcode,
					// unit, category, manufacturer, rack or tax class.
					if (Operators.CompareString(ItemNameTxt.Text, "", false) == 0 | Operators.CompareString(ItemNameDefLangTxt.Text, "", false) == 0 | Operators.CompareString(ItemCodeTxt.Text, "", false) == 0 | Operators.CompareString(BarCodeTxt.Text, "", false) == 0 | Operators.CompareString(ItemModeCmb.Text, "", false) == 0 | Operators.CompareString(UnitCmb.Text, "", false) == 0 | Operators.CompareString(CategoryCmb.Text, "", false) == 0 | Operators.CompareString(ManufactCmb.Text, "", false) == 0 | Operators.CompareString(RackCmb.Text, "", false) == 0 | Operators.CompareString(TaxClassCmb.Text, "", false) == 0 | Operators.CompareString(CostRateTxt.Text, "", false) == 0 | Operators.CompareString(SalesRateTxt.Text, "", false) == 0 | Operators.CompareString(WholeSaleRateTxt.Text, "", false) == 0 | Operators.CompareString(MRPTxt.Text, "", false) == 0 | Operators.CompareString(ReOrderLevelTxt.Text, "", false) == 0 | Operators.CompareString(DiscountPerTxt.Text, "", false) == 0 | Operators.CompareString(ExpiryCmb.Text, "", false) == 0)
					{
						Interaction.MsgBox("Please Fill Compleatly", MsgBoxStyle.OkOnly);
					}
					else
					{
						// SaveLastValue_Click runs before the duplicate lookups. So it still runs
						// when one of those lookups then rejects the item.
						SaveLastValue_Click(RuntimeHelpers.GetObjectValue(sender), e);

						// Lookups use the connection text from Form1, and any connection left open
						// from an earlier click is closed before reopening.
						con2.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
						if (con2.State == ConnectionState.Open) con2.Close();
						con2.Open();
						cmd2 = con2.CreateCommand();
						cmd2.CommandType = CommandType.Text;
						// A parameterised query returns the matching item code if one exists. The
						// same pattern is used for the barcode checks.
						cmd2.CommandText = "Select ItemCode FROM ItemHeadTbl WHERE ItemCode = @ItemCode";
						cmd2.Parameters.Add("@ItemCode", SqlDbType.VarChar).Value = ItemCodeTxt.Text;
						cmd2.ExecuteNonQuery();

						SqlDataReader dr3 = cmd2.ExecuteReader();
						// str4 stays "" when no row matches. The comparison below then differs,
						// because an empty item code cannot reach this point.
						string str4 = "";
						if (dr3.Read())
							str4 = dr3[0].ToString();
						con2.Close();
						// Equal text means an item already uses this code. The message shows and
						// nothing is inserted.
						if (Operators.CompareString(ItemCodeTxt.Text, str4, false) == 0)
						{
							Interaction.MsgBox("Item Code already exist", MsgBoxStyle.OkOnly);
						}
						else
						{
							con3.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
							if (con3.State == ConnectionState.Open) con3.Close();
							con3.Open();
							cmd3 = con3.CreateCommand();
							cmd3.CommandType = CommandType.Text;
							// The barcode must be unused in ItemHeadTbl and also, in the next
							// lookup, among the barcodes in UnitConvertionHead.
							cmd3.CommandText = "Select ItemBarcode FROM ItemHeadTbl WHERE ItemBarcode = @ItemBarcode";
							cmd3.Parameters.Add("@ItemBarcode", SqlDbType.VarChar).Value = BarCodeTxt.Text;
							cmd3.ExecuteNonQuery();

							SqlDataReader dr4 = cmd3.ExecuteReader();
							string str5 = "";
							if (dr4.Read())
								str5 = dr4[0].ToString();
							con3.Close();
							if (Operators.CompareString(BarCodeTxt.Text, str5, false) == 0)
							{
								Interaction.MsgBox("Barcode already exist", MsgBoxStyle.OkOnly);
							}
							else
							{
								con31.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
								if (con31.State == ConnectionState.Open) con31.Close();
								con31.Open();
								cmd31 = con31.CreateCommand();
								cmd31.CommandType = CommandType.Text;
								cmd31.CommandText = "Select ConvBarcode FROM UnitConvertionHead WHERE ConvBarcode = @ConvBarcode";
								cmd31.Parameters.Add("@ConvBarcode", SqlDbType.VarChar).Value = BarCodeTxt.Text;
								cmd31.ExecuteNonQuery();

								SqlDataReader dr5 = cmd31.ExecuteReader();
								string ss3 = "";
								if (dr5.Read())
									ss3 = dr5[0].ToString();
								con31.Close();
								// A barcode already used for a unit conversion also blocks the
								// save, so one barcode cannot point to both an item and a
								// conversion.
								if (Operators.CompareString(BarCodeTxt.Text, ss3, false) == 0)
								{
									Interaction.MsgBox("Barcode Already Exist in Unit Conversions.", MsgBoxStyle.OkOnly);
								}
								else
								{
									// A wait cursor shows and both save buttons are disabled while
									// the inserts run. They are restored after the ledger step.
									Cursor = Cursors.WaitCursor;
									SaveBtn2.Enabled = false;
									saveandnew.Enabled = false;

									// The insert connection is built from the connection text on
									// MdiMainFrm, with Persist Security Info added, unlike the
									// lookups, which read from Form1.
									SqlConnection objcon2 = new SqlConnection(MyProject.Forms.MdiMainFrm.DTConText.Text + ";Persist Security Info=True");
									SqlCommand objcmd2 = new SqlCommand("insert into ItemHeadTbl\r\n(ItemName,\r\nItemNameOthLang,\r\nItemCode,\r\nItemBarcode,\r\nItemMode,\r\nItemUnit,\r\nItemUnitConv,\r\nItemCategory,\r\nItemManufacturer,\r\nItemRack,\r\nItemTAXClass,\r\nItemPurchaseVatPer,\r\nItemSalesVatPer,\r\nItemSGSTPer,\r\nItemCGSTPer,\r\nItemIGSTPer,\r\nItemCESSPer,\r\nItemCostRate,\r\nItemSaleRate,\r\nItemWholesaleRate,\r\nItemMRPRate,\r\nItemReOrderLevel,\r\nItemDiscountPer,\r\nItemDescription,\r\nItemBatchStatus,\r\nItemMinRate,\r\nItemMaxRate,\r\nItemMinMaxStatus,\r\nItemSection,\r\nItemServiceReminder,\r\nItemServiceRemindDays,\r\nItemDueTittle,\r\nPropertyAvailability,\r\nPropertyPayScheme)" +
" \r\n\r\n\r\nvalues(\r\n\r\n\r\n\r\n@IItemName,\r\n@IItemNameOthLang,\r\n@IItemCode,\r\n@IItemBarcode," +
" \r\n@IItemMode,\r\n@IItemUnit,\r\n@IItemUnitConv,\r\n@IItemCategory,\r\n@IItemManufacturer,\r\n@IItemRack,\r\n@IItemTAXClass,\r\n@IItemPurchaseVatPer,\r\n@IItemSalesVatPer,\r\n@IItemSGSTPer,\r\n@IItemCGSTPer,\r\n@IItemIGSTPer,\r\n@IItemCESSPer,\r\n@IItemCostRate,\r\n@IItemSaleRate,\r\n@IItemWholesaleRate,\r\n@IItemMRPRate,\r\n@IItemReOrderLevel,\r\n@IItemDiscountPer,\r\n@IItemDescription,\r\n@IItemBatchStatus,\r\n@IItemMinRate,\r\n@IItemMaxRate,\r\n@IItemMinMaxStatus,\r\n@IItemSection,\r\n@IItemServiceReminder,\r\n@IItemServiceRemindDays,\r\n@IItemDueTittle,\r\n@IPropertyAvailability,\r\n@IPropertyPayScheme)", objcon2);
									objcmd2.Parameters.Add("@IItemName", SqlDbType.VarChar).Value = ItemNameTxt.Text;
									objcmd2.Parameters.Add("@IItemNameOthLang", SqlDbType.VarChar).Value = ItemNameDefLangTxt.Text;
									objcmd2.Parameters.Add("@IItemCode", SqlDbType.VarChar).Value = ItemCodeTxt.Text;
									objcmd2.Parameters.Add("@IItemBarcode", SqlDbType.VarChar).Value = BarCodeTxt.Text;
									objcmd2.Parameters.Add("@IItemMode", SqlDbType.VarChar).Value = ItemModeCmb.Text;
									objcmd2.Parameters.Add("@IItemUnit", SqlDbType.VarChar).Value = UnitCmb.Text;
									// Only the unit text "Unit Conversion" marks the item as
									// "Conversion Enabled". Every other unit is stored as
									// "Conversion Disabled".
									if (Operators.CompareString(UnitCmb.Text, "Unit Conversion", false) == 0)
										objcmd2.Parameters.Add("@IItemUnitConv", SqlDbType.VarChar).Value = "Conversion Enabled";
									else
									{
										objcmd2.Parameters.Add("@IItemUnitConv", SqlDbType.VarChar).Value = "Conversion Disabled";
									}

									objcmd2.Parameters.Add("@IItemCategory", SqlDbType.VarChar).Value = CategoryCmb.Text;
									objcmd2.Parameters.Add("@IItemManufacturer", SqlDbType.VarChar).Value = ManufactCmb.Text;
									objcmd2.Parameters.Add("@IItemRack", SqlDbType.VarChar).Value = RackCmb.Text;
									objcmd2.Parameters.Add("@IItemTAXClass", SqlDbType.VarChar).Value = TaxClassCmb.Text;
									// Rates and percentages are stored as Money through
									// Conversion.Val. For example, "12.5%" is stored as 12.5 and
									// "abc" as 0.
									objcmd2.Parameters.Add("@IItemPurchaseVatPer", SqlDbType.Money).Value = Conversion.Val(PurchaseVATPerTextBox.Text);
									objcmd2.Parameters.Add("@IItemSalesVatPer", SqlDbType.Money).Value = Conversion.Val(SalesVatPerTextBox.Text);
									objcmd2.Parameters.Add("@IItemSGSTPer", SqlDbType.Money).Value = Conversion.Val(SGSTPerTextBox.Text);
									objcmd2.Parameters.Add("@IItemCGSTPer", SqlDbType.Money).Value = Conversion.Val(CGSTPerTextBox.Text);
									objcmd2.Parameters.Add("@IItemIGSTPer", SqlDbType.Money).Value = Conversion.Val(IGSTPerTextBox.Text);
									objcmd2.Parameters.Add("@IItemCESSPer", SqlDbType.Money).Value = Conversion.Val(CessPerTextBox.Text);
									objcmd2.Parameters.Add("@IItemCostRate", SqlDbType.Money).Value = Conversion.Val(CostRateTxt.Text);
									objcmd2.Parameters.Add("@IItemSaleRate", SqlDbType.Money).Value = Conversion.Val(SalesRateTxt.Text);
									objcmd2.Parameters.Add("@IItemWholesaleRate", SqlDbType.Money).Value = Conversion.Val(WholeSaleRateTxt.Text);
									objcmd2.Parameters.Add("@IItemMRPRate", SqlDbType.Money).Value = Conversion.Val(MRPTxt.Text);
									objcmd2.Parameters.Add("@IItemReOrderLevel", SqlDbType.Money).Value = Conversion.Val(ReOrderLevelTxt.Text);
									objcmd2.Parameters.Add("@IItemDiscountPer", SqlDbType.Money).Value = Conversion.Val(DiscountPerTxt.Text);
									objcmd2.Parameters.Add("@IItemDescription", SqlDbType.VarChar).Value = DescriptionTxt.Text;
									objcmd2.Parameters.Add("@IItemBatchStatus", SqlDbType.VarChar).Value = ExpiryCmb.Text;
									objcmd2.Parameters.Add("@IItemMinRate", SqlDbType.Money).Value = Conversion.Val(MinRateTxt.Text);
									objcmd2.Parameters.Add("@IItemMaxRate", SqlDbType.Money).Value = Conversion.Val(MaxRateTxt.Text);
									objcmd2.Parameters.Add("@IItemMinMaxStatus", SqlDbType.VarChar).Value = MinMaxStatusCmb.Text;
									objcmd2.Parameters.Add("@IItemSection", SqlDbType.VarChar).Value = SectionCmb.Text;
									objcmd2.Parameters.Add("@IItemServiceReminder", SqlDbType.VarChar).Value = SrvRemindercmb.Text;
									// Reminder days are sent as text (VarChar), unlike the numeric
									// rate fields.
									objcmd2.Parameters.Add("@IItemServiceRemindDays", SqlDbType.VarChar).Value = SrvReminderTxt.Text;
									objcmd2.Parameters.Add("@IItemDueTittle", SqlDbType.VarChar).Value = DueTittleCmb.Text;

									// Each new property is stored as "Vacant", whatever is on the
									// form.
									objcmd2.Parameters.Add("@IPropertyAvailability", SqlDbType.VarChar).Value = "Vacant";
									objcmd2.Parameters.Add("@IPropertyPayScheme", SqlDbType.VarChar).Value = payschemecombo.Text;

									if (objcon2.State == ConnectionState.Open)
									{
										objcon2.Close();
									}

									objcon2.Open();
									// Exactly one affected row counts as success. Any other count
									// shows a plain "Error", but the ledger, serial and refresh
									// steps still run.
									if (objcmd2.ExecuteNonQuery() == 1)
									{
									}
									else
									{
										Interaction.MsgBox("Error", MsgBoxStyle.OkOnly);
									}

									objcon2.Close();

									// When the mode text is "FIXED ASSET", a ledger with the
									// item's name is created, but only if no ledger of that name
									// exists yet.
									if (Operators.CompareString(ItemModeCmb.Text, "FIXED ASSET", false) == 0)
									{
										con372.ConnectionString = MyProject.Forms.Form1.DTConText.Text + ";Persist Security Info=True";
										if (con372.State == ConnectionState.Open) con372.Close();
										con372.Open();
										cmd372 = con372.CreateCommand();
										cmd372.CommandType = CommandType.Text;
										cmd372.CommandText = "Select LedName FROM LedgerHeadTbl WHERE LedName = @LedName";
										cmd372.Parameters.Add("@LedName", SqlDbType.VarChar).Value = ItemNameTxt.Text;
										cmd372.ExecuteNonQuery();

										SqlDataReader dr10 = cmd372.ExecuteReader();
										string str11 = "";
										if (dr10.Read())
											str11 = dr10[0].ToString();
										con372.Close();
										// str11 is "" when no ledger has this name. The insert
										// then runs, unless the name itself is empty, which the
										// required-field test excludes.
										if (Operators.CompareString(str11, ItemNameTxt.Text, false) != 0)
										{
											SqlConnection objcon4 = new SqlConnection(MyProject.Forms.Form1.DTConText.Text + ";Persist Security Info=True");
											// The ledger takes its display name and name from the
											// item name and its ID from the item code. Unused text
											// fields get "Nill" and amounts get 0.
											SqlCommand objcmd4 = new SqlCommand("insert into LedgerHeadTbl\r\n(LedDisplayName,\r\nLedName,\r\nLedgID,\r\nLedTaxReg,\r\nLedMobNo,\r\nLedAddress,\r\nLedDescription,\r\nLedCreditLimitAmt,\r\nLedCreditLimitAmtPermission,\r\nLedCreditDaysLimit,\r\nLedCreditDaysPermission,\r\nLedLedgerType,\r\nLedgerUnder,\r\nLedDashboardDisplay,\r\nLedAct,\r\nLedState,\r\nLedStateID,\r\nLedAccountSpecific,\r\nLedArea,\r\nLedEmail,\r\nLedDefaultPricelist,\r\nLedDefaultMOP,\r\nLedDefaultDiscPer,\r\nDefTAXCatShortNo)" +
" \r\n\r\n\r\nvalues(\r\n\r\n\r\n\r\n@LLedDisplayName,\r\n@LLedName,\r\n@LLedgID,\r\n@LLedTaxReg,\r\n@LLedMobNo,\r\n@LLedAddress,\r\n@LLedDescription,\r\n@LLedCreditLimitAmt,\r\n@LLedCreditLimitAmtPermission,\r\n@LLedCreditDaysLimit,\r\n@LLedCreditDaysPermission,\r\n@LLedLedgerType,\r\n@LLedgerUnder,\r\n@LLedDashboardDisplay,\r\n@LLedAct,\r\n@LLedState,\r\n@LLedStateID,\r\n@LLedAccountSpecific,\r\n@LLedArea,\r\n@LLedEmail,\r\n@LLedDefaultPricelist,\r\n@LLedDefaultMOP,\r\n@LLedDefaultDiscPer,\r\n@LDefTAXCatShortNo)", objcon4);
											objcmd4.Parameters.Add("@LLedDisplayName", SqlDbType.VarChar).Value = ItemNameTxt.Text;
											objcmd4.Parameters.Add("@LLedName", SqlDbType.VarChar).Value = ItemNameTxt.Text;
											objcmd4.Parameters.Add("@LLedgID", SqlDbType.VarChar).Value = ItemCodeTxt.Text;
											objcmd4.Parameters.Add("@LLedTaxReg", SqlDbType.VarChar).Value = "Nill";
											objcmd4.Parameters.Add("@LLedMobNo", SqlDbType.VarChar).Value = "Nill";
											objcmd4.Parameters.Add("@LLedAddress", SqlDbType.VarChar).Value = "Nill";
											objcmd4.Parameters.Add("@LLedDescription", SqlDbType.VarChar).Value = "";
											objcmd4.Parameters.Add("@LLedCreditLimitAmt", SqlDbType.Money).Value = Conversion.Val(0);
											objcmd4.Parameters.Add("@LLedCreditLimitAmtPermission", SqlDbType.VarChar).Value = "Nill";
											objcmd4.Parameters.Add("@LLedCreditDaysLimit", SqlDbType.Int).Value = Conversion.Val(0);
											objcmd4.Parameters.Add("@LLedCreditDaysPermission", SqlDbType.VarChar).Value = "Nill";
											// Fixed-asset ledgers are typed "Fixed Assets" under
											// "Assets", shown on the dashboard as "FIXED ASSETS",
											// with Dr as the account side.
											objcmd4.Parameters.Add("@LLedLedgerType", SqlDbType.VarChar).Value = "Fixed Assets";
											objcmd4.Parameters.Add("@LLedgerUnder", SqlDbType.VarChar).Value = "Assets";
											objcmd4.Parameters.Add("@LLedDashboardDisplay", SqlDbType.VarChar).Value = "FIXED ASSETS";
											objcmd4.Parameters.Add("@LLedAct", SqlDbType.VarChar).Value = "Dr";
											objcmd4.Parameters.Add("@LLedState", SqlDbType.VarChar).Value = "Nill";
											objcmd4.Parameters.Add("@LLedStateID", SqlDbType.VarChar).Value = "Nill";
											objcmd4.Parameters.Add("@LLedAccountSpecific", SqlDbType.VarChar).Value = "Normal";
											objcmd4.Parameters.Add("@LLedArea", SqlDbType.VarChar).Value = "Nill";
											objcmd4.Parameters.Add("@LLedEmail", SqlDbType.VarChar).Value = "Nill";
											objcmd4.Parameters.Add("@LLedDefaultPricelist", SqlDbType.VarChar).Value = "Nill";
											objcmd4.Parameters.Add("@LLedDefaultMOP", SqlDbType.VarChar).Value = "Nill";
											objcmd4.Parameters.Add("@LLedDefaultDiscPer", SqlDbType.Money).Value = Conversion.Val(0);
											objcmd4.Parameters.Add("@LDefTAXCatShortNo", SqlDbType.VarChar).Value = "Nill";

											if (objcon4.State == ConnectionState.Open)
											{
												objcon4.Close();
											}

											objcon4.Open();
											if (objcmd4.ExecuteNonQuery() == 1)
											{
											}
											else
											{
												Interaction.MsgBox("Error", MsgBoxStyle.OkOnly);
											}

											objcon4.Close();
										}
									}

									// When the mode text is "CONSUMABLES", the same name check and
									// ledger insert run, but with expense settings instead of
									// asset settings.
									if (Operators.CompareString(ItemModeCmb.Text, "CONSUMABLES", false) == 0)
									{
										con372.ConnectionString = MyProject.Forms.Form1.DTConText.Text + ";Persist Security Info=True";
										if (con372.State == ConnectionState.Open) con372.Close();
										con372.Open();
										cmd372 = con372.CreateCommand();
										cmd372.CommandType = CommandType.Text;
										cmd372.CommandText = "Select LedName FROM LedgerHeadTbl WHERE LedName = @LedName";
										cmd372.Parameters.Add("@LedName", SqlDbType.VarChar).Value = ItemNameTxt.Text;
										cmd372.ExecuteNonQuery();

										SqlDataReader dr11 = cmd372.ExecuteReader();
										string str12 = "";
										if (dr11.Read())
											str12 = dr11[0].ToString();
										con372.Close();
										if (Operators.CompareString(str12, ItemNameTxt.Text, false) != 0)
										{
											SqlConnection objcon4 = new SqlConnection(MyProject.Forms.Form1.DTConText.Text + ";Persist Security Info=True");
											SqlCommand objcmd4 = new SqlCommand("insert into LedgerHeadTbl\r\n(LedDisplayName,\r\nLedName,\r\nLedgID,\r\nLedTaxReg,\r\nLedMobNo,\r\nLedAddress,\r\nLedDescription,\r\nLedCreditLimitAmt,\r\nLedCreditLimitAmtPermission,\r\nLedCreditDaysLimit,\r\nLedCreditDaysPermission,\r\nLedLedgerType,\r\nLedgerUnder,\r\nLedDashboardDisplay,\r\nLedAct,\r\nLedState,\r\nLedStateID,\r\nLedAccountSpecific,\r\nLedArea,\r\nLedEmail,\r\nLedDefaultPricelist,\r\nLedDefaultMOP,\r\nLedDefaultDiscPer,\r\nDefTAXCatShortNo)" +
" \r\n\r\n\r\nvalues(\r\n\r\n\r\n\r\n@LLedDisplayName,\r\n@LLedName,\r\n@LLedgID,\r\n@LLedTaxReg,\r\n@LLedMobNo,\r\n@LLedAddress,\r\n@LLedDescription,\r\n@LLedCreditLimitAmt,\r\n@LLedCreditLimitAmtPermission,\r\n@LLedCreditDaysLimit,\r\n@LLedCreditDaysPermission,\r\n@LLedLedgerType,\r\n@LLedgerUnder,\r\n@LLedDashboardDisplay,\r\n@LLedAct,\r\n@LLedState,\r\n@LLedStateID,\r\n@LLedAccountSpecific,\r\n@LLedArea,\r\n@LLedEmail,\r\n@LLedDefaultPricelist,\r\n@LLedDefaultMOP,\r\n@LLedDefaultDiscPer,\r\n@LDefTAXCatShortNo)", objcon4);
											objcmd4.Parameters.Add("@LLedDisplayName", SqlDbType.VarChar).Value = ItemNameTxt.Text;
											objcmd4.Parameters.Add("@LLedName", SqlDbType.VarChar).Value = ItemNameTxt.Text;
											objcmd4.Parameters.Add("@LLedgID", SqlDbType.VarChar).Value = ItemCodeTxt.Text;
											objcmd4.Parameters.Add("@LLedTaxReg", SqlDbType.VarChar).Value = "Nill";
											objcmd4.Parameters.Add("@LLedMobNo", SqlDbType.VarChar).Value = "Nill";
											objcmd4.Parameters.Add("@LLedAddress", SqlDbType.VarChar).Value = "Nill";
											objcmd4.Parameters.Add("@LLedDescription", SqlDbType.VarChar).Value = "";
											objcmd4.Parameters.Add("@LLedCreditLimitAmt", SqlDbType.Money).Value = Conversion.Val(0);
											objcmd4.Parameters.Add("@LLedCreditLimitAmtPermission", SqlDbType.VarChar).Value = "Nill";
											objcmd4.Parameters.Add("@LLedCreditDaysLimit", SqlDbType.Int).Value = Conversion.Val(0);
											objcmd4.Parameters.Add("@LLedCreditDaysPermission", SqlDbType.VarChar).Value = "Nill";
											// Consumable ledgers are typed "Expenses" under
											// "Indirect Expenses", with no dashboard display.
											objcmd4.Parameters.Add("@LLedLedgerType", SqlDbType.VarChar).Value = "Expenses";
											objcmd4.Parameters.Add("@LLedgerUnder", SqlDbType.VarChar).Value = "Indirect Expenses";
											objcmd4.Parameters.Add("@LLedDashboardDisplay", SqlDbType.VarChar).Value = "NONE";
											objcmd4.Parameters.Add("@LLedAct", SqlDbType.VarChar).Value = "Dr";
											objcmd4.Parameters.Add("@LLedState", SqlDbType.VarChar).Value = "Nill";
											objcmd4.Parameters.Add("@LLedStateID", SqlDbType.VarChar).Value = "Nill";
											objcmd4.Parameters.Add("@LLedAccountSpecific", SqlDbType.VarChar).Value = "Normal";
											objcmd4.Parameters.Add("@LLedArea", SqlDbType.VarChar).Value = "Nill";
											objcmd4.Parameters.Add("@LLedEmail", SqlDbType.VarChar).Value = "Nill";
											objcmd4.Parameters.Add("@LLedDefaultPricelist", SqlDbType.VarChar).Value = "Nill";
											objcmd4.Parameters.Add("@LLedDefaultMOP", SqlDbType.VarChar).Value = "Nill";
											objcmd4.Parameters.Add("@LLedDefaultDiscPer", SqlDbType.Money).Value = Conversion.Val(0);
											objcmd4.Parameters.Add("@LDefTAXCatShortNo", SqlDbType.VarChar).Value = "Nill";

											if (objcon4.State == ConnectionState.Open)
											{
												objcon4.Close();
											}

											objcon4.Open();
											if (objcmd4.ExecuteNonQuery() == 1)
											{
											}
											else
											{
												Interaction.MsgBox("Error", MsgBoxStyle.OkOnly);
											}

											objcon4.Close();
										}
									}

									Cursor = Cursors.Default;
									SaveBtn2.Enabled = true;
									saveandnew.Enabled = true;
									// When automatic item codes are enabled, the stored starting
									// number goes up by one after a save. For example, "1005"
									// becomes "1006", and non-numeric text becomes "1" because Val
									// gives 0.
									if (Operators.CompareString(ItemCodeStatusTextBox.Text, "Enable", false) == 0)
									{
										ItemCodeStartingTextBox.Text = Conversions.ToString(Conversion.Val(ItemCodeStartingTextBox.Text) + 1d);
										// The order matters here. Validate commits the focused
										// control's edit, EndEdit pushes the bound value into the
										// dataset row, and Update then writes SerialsTBL to the
										// database.
										Validate();
										SerialsTBLBindingSource.EndEdit();
										SerialsTBLTableAdapter.Update(DordaFenDBDataSet);
									}

									// The barcode counter is advanced the same way when barcode
									// numbering text is exactly "Enable".
									if (Operators.CompareString(BarcodeStatusTextBox.Text, "Enable", false) == 0)
									{
										BarcodeStaringTextBox.Text = Conversions.ToString(Conversion.Val(BarcodeStaringTextBox.Text) + 1d);
										Validate();
										SerialsTBLBindingSource.EndEdit();
										SerialsTBLTableAdapter.Update(DordaFenDBDataSet);
									}

									// If the product list is open, it is refilled so the new item
									// appears.
									if (MyProject.Forms.ProductListFrm.Visible)
									{
										MyProject.Forms.ProductListFrm.ItemHeadTblTableAdapter.Connection.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
										MyProject.Forms.ProductListFrm.ItemHeadTblTableAdapter.Fill(MyProject.Forms.ProductListFrm.DordaFenDBDataSet.ItemHeadTbl);
									}

									// If the transaction form is open, its item table is refilled.
									// Its search box is given the field that matches its search
									// mode: name, code, barcode or default-language name.
									if (MyProject.Forms.MainTransaction2.Visible)
									{
										MyProject.Forms.MainTransaction2.ItemHeadTblTableAdapter.Connection.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
										MyProject.Forms.MainTransaction2.ItemHeadTblTableAdapter.Fill(MyProject.Forms.MainTransaction2.DordaFenDBDataSet.ItemHeadTbl);
										if (Operators.CompareString(MyProject.Forms.MainTransaction2.ItemSearchModeComboBox.Text, "Item Name Search", false) == 0)
											MyProject.Forms.MainTransaction2.SearchText2.Text = ItemNameTxt.Text;
										if (Operators.CompareString(MyProject.Forms.MainTransaction2.ItemSearchModeComboBox.Text, "Item Code Search", false) == 0)
											MyProject.Forms.MainTransaction2.SearchText2.Text = ItemCodeTxt.Text;
										if (Operators.CompareString(MyProject.Forms.MainTransaction2.ItemSearchModeComboBox.Text, "Barcode Scan", false) == 0)
											MyProject.Forms.MainTransaction2.SearchText2.Text = BarCodeTxt.Text;
										if (Operators.CompareString(MyProject.Forms.MainTransaction2.ItemSearchModeComboBox.Text, "Def Language Search", false) == 0)
											MyProject.Forms.MainTransaction2.SearchText2.Text = ItemNameDefLangTxt.Text;
										// This form closes and focus goes to the transaction grid,
										// so the user can pick the new item there.
										Close();
										MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.Focus();
									}

									// The form closes once the save has gone through. Every failed
									// check above returns earlier with the form still open.
									Close();
								}
							}
						}
					}
				}
			}
		}
	}
}
