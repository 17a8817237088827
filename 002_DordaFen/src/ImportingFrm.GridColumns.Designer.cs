using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using System.Data.SqlClient;

namespace DordaFen
{
    public partial class ImportingFrm : System.Windows.Forms.Form
    {
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn127
        {
            get
            {
                return _DataGridViewTextBoxColumn127;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn127 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn128
        {
            get
            {
                return _DataGridViewTextBoxColumn128;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn128 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn129
        {
            get
            {
                return _DataGridViewTextBoxColumn129;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn129 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn130
        {
            get
            {
                return _DataGridViewTextBoxColumn130;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn130 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn131
        {
            get
            {
                return _DataGridViewTextBoxColumn131;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn131 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn132
        {
            get
            {
                return _DataGridViewTextBoxColumn132;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn132 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn133
        {
            get
            {
                return _DataGridViewTextBoxColumn133;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn133 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn134
        {
            get
            {
                return _DataGridViewTextBoxColumn134;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn134 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn135
        {
            get
            {
                return _DataGridViewTextBoxColumn135;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn135 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn136
        {
            get
            {
                return _DataGridViewTextBoxColumn136;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn136 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn137
        {
            get
            {
                return _DataGridViewTextBoxColumn137;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn137 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn138
        {
            get
            {
                return _DataGridViewTextBoxColumn138;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn138 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn139
        {
            get
            {
                return _DataGridViewTextBoxColumn139;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn139 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn140
        {
            get
            {
                return _DataGridViewTextBoxColumn140;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn140 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn141
        {
            get
            {
                return _DataGridViewTextBoxColumn141;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn141 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn142
        {
            get
            {
                return _DataGridViewTextBoxColumn142;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn142 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn143
        {
            get
            {
                return _DataGridViewTextBoxColumn143;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn143 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn144
        {
            get
            {
                return _DataGridViewTextBoxColumn144;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn144 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn145
        {
            get
            {
                return _DataGridViewTextBoxColumn145;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn145 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn146
        {
            get
            {
                return _DataGridViewTextBoxColumn146;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn146 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn147
        {
            get
            {
                return _DataGridViewTextBoxColumn147;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn147 = value;
            }
        }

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

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn167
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

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn169
        {
            get
            {
                return _DataGridViewTextBoxColumn169;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn169 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn170
        {
            get
            {
                return _DataGridViewTextBoxColumn170;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn170 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn171
        {
            get
            {
                return _DataGridViewTextBoxColumn171;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn171 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn172
        {
            get
            {
                return _DataGridViewTextBoxColumn172;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn172 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn173
        {
            get
            {
                return _DataGridViewTextBoxColumn173;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn173 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn174
        {
            get
            {
                return _DataGridViewTextBoxColumn174;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn174 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn176
        {
            get
            {
                return _DataGridViewTextBoxColumn176;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn176 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn177
        {
            get
            {
                return _DataGridViewTextBoxColumn177;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn177 = value;
            }
        }

        internal virtual DataGridViewCheckBoxColumn DataGridViewTextBoxColumn178
        {
            get
            {
                return _DataGridViewTextBoxColumn178;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn178 = value;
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
    }
}
