using System;
using System.Collections.Generic;
using System.Reflection;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using Microsoft.VisualBasic.CompilerServices;
using Microsoft.Office.Interop.Excel;


namespace DordaFen
{
	public partial class BillWiseTransactionReport : System.Windows.Forms.Form
	{

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn MSCgstTotal
		{
			get
			{
				return _MSCgstTotal;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_MSCgstTotal = value;
			}
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn MSIgstTotal
		{
			get
			{
				return _MSIgstTotal;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_MSIgstTotal = value;
			}
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn MSCessTotal
		{
			get
			{
				return _MSCessTotal;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_MSCessTotal = value;
			}
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn MSPartyState
		{
			get
			{
				return _MSPartyState;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_MSPartyState = value;
			}
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn MSPartyStateCode
		{
			get
			{
				return _MSPartyStateCode;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_MSPartyStateCode = value;
			}
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn MSGSTTransactonType
		{
			get
			{
				return _MSGSTTransactonType;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_MSGSTTransactonType = value;
			}
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn MSGSTBusinessType
		{
			get
			{
				return _MSGSTBusinessType;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_MSGSTBusinessType = value;
			}
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn40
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

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn MSProfitPer
		{
			get
			{
				return _MSProfitPer;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_MSProfitPer = value;
			}
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn MSFreeQty
		{
			get
			{
				return _MSFreeQty;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_MSFreeQty = value;
			}
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn MSFreeAmt
		{
			get
			{
				return _MSFreeAmt;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_MSFreeAmt = value;
			}
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn46
		{
			get
			{
				return _DataGridViewTextBoxColumn46;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn46 = value;
			}
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn47
		{
			get
			{
				return _DataGridViewTextBoxColumn47;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn47 = value;
			}
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn48
		{
			get
			{
				return _DataGridViewTextBoxColumn48;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn48 = value;
			}
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn49
		{
			get
			{
				return _DataGridViewTextBoxColumn49;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn49 = value;
			}
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn50
		{
			get
			{
				return _DataGridViewTextBoxColumn50;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn50 = value;
			}
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn51
		{
			get
			{
				return _DataGridViewTextBoxColumn51;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn51 = value;
			}
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn53
		{
			get
			{
				return _DataGridViewTextBoxColumn53;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn53 = value;
			}
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn54
		{
			get
			{
				return _DataGridViewTextBoxColumn54;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn54 = value;
			}
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn55
		{
			get
			{
				return _DataGridViewTextBoxColumn55;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn55 = value;
			}
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn56
		{
			get
			{
				return _DataGridViewTextBoxColumn56;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn56 = value;
			}
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn57
		{
			get
			{
				return _DataGridViewTextBoxColumn57;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn57 = value;
			}
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn59
		{
			get
			{
				return _DataGridViewTextBoxColumn59;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn59 = value;
			}
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn60
		{
			get
			{
				return _DataGridViewTextBoxColumn60;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn60 = value;
			}
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn61
		{
			get
			{
				return _DataGridViewTextBoxColumn61;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn61 = value;
			}
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn62
		{
			get
			{
				return _DataGridViewTextBoxColumn62;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn62 = value;
			}
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn63
		{
			get
			{
				return _DataGridViewTextBoxColumn63;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn63 = value;
			}
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn64
		{
			get
			{
				return _DataGridViewTextBoxColumn64;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn64 = value;
			}
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn65
		{
			get
			{
				return _DataGridViewTextBoxColumn65;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn65 = value;
			}
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn66
		{
			get
			{
				return _DataGridViewTextBoxColumn66;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn66 = value;
			}
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn67
		{
			get
			{
				return _DataGridViewTextBoxColumn67;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn67 = value;
			}
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn68
		{
			get
			{
				return _DataGridViewTextBoxColumn68;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn68 = value;
			}
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn69
		{
			get
			{
				return _DataGridViewTextBoxColumn69;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn69 = value;
			}
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn70
		{
			get
			{
				return _DataGridViewTextBoxColumn70;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn70 = value;
			}
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn71
		{
			get
			{
				return _DataGridViewTextBoxColumn71;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn71 = value;
			}
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn72
		{
			get
			{
				return _DataGridViewTextBoxColumn72;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn72 = value;
			}
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn75
		{
			get
			{
				return _DataGridViewTextBoxColumn75;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn75 = value;
			}
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn76
		{
			get
			{
				return _DataGridViewTextBoxColumn76;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn76 = value;
			}
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn77
		{
			get
			{
				return _DataGridViewTextBoxColumn77;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn77 = value;
			}
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn78
		{
			get
			{
				return _DataGridViewTextBoxColumn78;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn78 = value;
			}
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn79
		{
			get
			{
				return _DataGridViewTextBoxColumn79;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn79 = value;
			}
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn80
		{
			get
			{
				return _DataGridViewTextBoxColumn80;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn80 = value;
			}
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn87
		{
			get
			{
				return _DataGridViewTextBoxColumn87;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn87 = value;
			}
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn88
		{
			get
			{
				return _DataGridViewTextBoxColumn88;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn88 = value;
			}
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn89
		{
			get
			{
				return _DataGridViewTextBoxColumn89;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn89 = value;
			}
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn90
		{
			get
			{
				return _DataGridViewTextBoxColumn90;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn90 = value;
			}
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn91
		{
			get
			{
				return _DataGridViewTextBoxColumn91;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn91 = value;
			}
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn92
		{
			get
			{
				return _DataGridViewTextBoxColumn92;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn92 = value;
			}
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn93
		{
			get
			{
				return _DataGridViewTextBoxColumn93;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn93 = value;
			}
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn94
		{
			get
			{
				return _DataGridViewTextBoxColumn94;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn94 = value;
			}
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn95
		{
			get
			{
				return _DataGridViewTextBoxColumn95;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn95 = value;
			}
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn96
		{
			get
			{
				return _DataGridViewTextBoxColumn96;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn96 = value;
			}
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn iSProfitPer
		{
			get
			{
				return _iSProfitPer;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_iSProfitPer = value;
			}
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn iSFreeQty
		{
			get
			{
				return _iSFreeQty;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_iSFreeQty = value;
			}
		}

		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn iSFreeAmt
		{
			get
			{
				return _iSFreeAmt;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_iSFreeAmt = value;
			}
		}

		internal virtual System.Windows.Forms.Button ToExcel
		{
			get
			{
				return _ToExcel;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EventHandler eventHandler = ToExcel_Click;
				if (_ToExcel is object)
				{
					_ToExcel.Click -= eventHandler;
				}

				_ToExcel = value;
				if (_ToExcel is object)
				{
					_ToExcel.Click += eventHandler;
				}
			}
		}

		public void ExportVisibleColumnsToExcel(DataGridView dgv)
		{
			Microsoft.Office.Interop.Excel.Application excelApp = new Microsoft.Office.Interop.Excel.Application();
			Microsoft.Office.Interop.Excel.Workbook workbook = excelApp.Workbooks.Add(Type.Missing);
			Microsoft.Office.Interop.Excel.Worksheet worksheet = (Microsoft.Office.Interop.Excel.Worksheet)workbook.Sheets[1];

			try
			{
				// Hide Excel window while writing
				excelApp.Visible = false;

				// Collect indices of visible columns
				List<int> visibleColumnIndices = new List<int>();
				for (int col = 0; col <= dgv.Columns.Count - 1; col++)
				{
					if (dgv.Columns[col].Visible)
					{
						visibleColumnIndices.Add(col);
					}
				}

				int rowCount = dgv.Rows.Count;
				int colCount = visibleColumnIndices.Count;

				// Create 2D array for headers + data
				object[,] dataArray = new object[rowCount + 1, colCount - 1 + 1];

				// Headers
				for (int colIndex = 0; colIndex <= visibleColumnIndices.Count - 1; colIndex++)
				{
					dataArray[0, colIndex] = dgv.Columns[visibleColumnIndices[colIndex]].HeaderText;
				}

				// Data rows
				for (int row = 0; row <= rowCount - 1; row++)
				{
					for (int colIndex = 0; colIndex <= visibleColumnIndices.Count - 1; colIndex++)
					{
						object cellValue = dgv.Rows[row].Cells[visibleColumnIndices[colIndex]].Value;
						dataArray[row + 1, colIndex] = cellValue is object ? cellValue.ToString() : "";
					}
				}

				// Write everything at once
				Microsoft.Office.Interop.Excel.Range startCell = (Microsoft.Office.Interop.Excel.Range)worksheet.Cells[1, 1];
				Microsoft.Office.Interop.Excel.Range endCell = (Microsoft.Office.Interop.Excel.Range)worksheet.Cells[rowCount + 1, colCount];
				Microsoft.Office.Interop.Excel.Range writeRange = worksheet.Range[startCell, endCell];
				writeRange.Value2 = dataArray;

				// Basic column auto-fit
				worksheet.Columns.AutoFit();

				// Save dialog
				using (SaveFileDialog sfd = new SaveFileDialog { Filter = "Excel Files (*.xlsx)|*.xlsx", FileName = "Report.xlsx" })
				{
					if (sfd.ShowDialog() == DialogResult.OK)
					{
						workbook.SaveAs(sfd.FileName,
						Type.Missing, Type.Missing, Type.Missing, Type.Missing,
						Type.Missing, XlSaveAsAccessMode.xlNoChange, Type.Missing,
						Type.Missing, Type.Missing, Type.Missing, Type.Missing);
						MessageBox.Show("Export Successful!", "Export", MessageBoxButtons.OK, MessageBoxIcon.Information);
					}
				}
			}
			catch (Exception ex)
			{
				MessageBox.Show($"Error: {ex.Message}", "Export Failed", MessageBoxButtons.OK, MessageBoxIcon.Error);
			}
			finally
			{
				// Cleanup
				workbook.Close(false);
				excelApp.Quit();
				ReleaseObject(worksheet);
				ReleaseObject(workbook);
				ReleaseObject(excelApp);
			}
		}
	}

}
