using System.Runtime.CompilerServices;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
namespace DordaFen
{
	public partial class PasteFrm : System.Windows.Forms.Form
	{
		#region DataGridView column objects
		internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn148
		{
			get
			{
				return _DataGridViewTextBoxColumn148;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn148 = value;
			}
		}
		internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn149
		{
			get
			{
				return _DataGridViewTextBoxColumn149;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn149 = value;
			}
		}
		internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn150
		{
			get
			{
				return _DataGridViewTextBoxColumn150;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn150 = value;
			}
		}
		internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn151
		{
			get
			{
				return _DataGridViewTextBoxColumn151;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn151 = value;
			}
		}
		internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn152
		{
			get
			{
				return _DataGridViewTextBoxColumn152;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn152 = value;
			}
		}
		internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn153
		{
			get
			{
				return _DataGridViewTextBoxColumn153;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn153 = value;
			}
		}
		internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn154
		{
			get
			{
				return _DataGridViewTextBoxColumn154;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn154 = value;
			}
		}
		internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn155
		{
			get
			{
				return _DataGridViewTextBoxColumn155;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn155 = value;
			}
		}
		internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn156
		{
			get
			{
				return _DataGridViewTextBoxColumn156;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn156 = value;
			}
		}
		internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn157
		{
			get
			{
				return _DataGridViewTextBoxColumn157;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn157 = value;
			}
		}
		internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn158
		{
			get
			{
				return _DataGridViewTextBoxColumn158;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn158 = value;
			}
		}
		internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn159
		{
			get
			{
				return _DataGridViewTextBoxColumn159;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn159 = value;
			}
		}
		internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn160
		{
			get
			{
				return _DataGridViewTextBoxColumn160;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn160 = value;
			}
		}
		internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn161
		{
			get
			{
				return _DataGridViewTextBoxColumn161;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn161 = value;
			}
		}
		internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn162
		{
			get
			{
				return _DataGridViewTextBoxColumn162;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn162 = value;
			}
		}
		internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn163
		{
			get
			{
				return _DataGridViewTextBoxColumn163;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn163 = value;
			}
		}
		internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn164
		{
			get
			{
				return _DataGridViewTextBoxColumn164;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn164 = value;
			}
		}
		internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn165
		{
			get
			{
				return _DataGridViewTextBoxColumn165;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn165 = value;
			}
		}
		internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn166
		{
			get
			{
				return _DataGridViewTextBoxColumn166;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn166 = value;
			}
		}
		internal virtual DataGridViewButtonColumn DataGridViewTextBoxColumn167
		{
			get
			{
				return _DataGridViewTextBoxColumn167;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn167 = value;
			}
		}
		internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn168
		{
			get
			{
				return _DataGridViewTextBoxColumn168;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn168 = value;
			}
		}
		
		internal virtual DataGridViewTextBoxColumn MBatchStatus
		{
			get
			{
				return _MBatchStatus;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_MBatchStatus = value;
			}
		}
		internal virtual DataGridViewTextBoxColumn MUnitConvStatus
		{
			get
			{
				return _MUnitConvStatus;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_MUnitConvStatus = value;
			}
		}
		internal virtual DataGridViewTextBoxColumn MDestinationBranch
		{
			get
			{
				return _MDestinationBranch;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_MDestinationBranch = value;
			}
		}
		internal virtual DataGridViewTextBoxColumn MTransactionBranch
		{
			get
			{
				return _MTransactionBranch;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_MTransactionBranch = value;
			}
		}
		internal virtual DataGridViewTextBoxColumn MProcessStatus
		{
			get
			{
				return _MProcessStatus;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_MProcessStatus = value;
			}
		}
		internal virtual DataGridViewTextBoxColumn MBatchPackingDt
		{
			get
			{
				return _MBatchPackingDt;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_MBatchPackingDt = value;
			}
		}
		internal virtual DataGridViewTextBoxColumn MItemDescription
		{
			get
			{
				return _MItemDescription;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_MItemDescription = value;
			}
		}
		internal virtual DataGridViewTextBoxColumn MImportingReference
		{
			get
			{
				return _MImportingReference;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_MImportingReference = value;
			}
		}
		internal virtual DataGridViewTextBoxColumn MPartyItemReference
		{
			get
			{
				return _MPartyItemReference;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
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
		internal virtual DataGridViewButtonColumn MStkLocation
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
		#endregion //Objects defined and declared here
	}
}
