using Microsoft.VisualBasic.CompilerServices;

namespace DordaFen
{
    [global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
    public partial class Update2Frm : global::System.Windows.Forms.Form
    {
        internal virtual global::System.Windows.Forms.Button TRSingleShow { get => _TRSingleShow; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set { global::System.EventHandler value2 = TRSingleShow_Click; global::System.Windows.Forms.Button buttonTRSingleShow = _TRSingleShow; if (buttonTRSingleShow != null) buttonTRSingleShow.Click -= value2; _TRSingleShow = value; buttonTRSingleShow = _TRSingleShow; if (buttonTRSingleShow != null) buttonTRSingleShow.Click += value2; } }

        internal virtual global::System.Windows.Forms.GroupBox GroupBox21 { get => _GroupBox21; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set => _GroupBox21 = value; }

        internal virtual global::System.Windows.Forms.BindingSource CLTraItmRptBindingSource { get => _CLTraItmRptBindingSource; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set => _CLTraItmRptBindingSource = value; }

        internal virtual global::DordaFen.DordaFenDBDataSetTableAdapters.CLTraItmRptTableAdapter CLTraItmRptTableAdapter { get => _CLTraItmRptTableAdapter; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set => _CLTraItmRptTableAdapter = value; }

        internal virtual global::System.Windows.Forms.DataGridView CLTraItmRptDataGridView { get => _CLTraItmRptDataGridView; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set => _CLTraItmRptDataGridView = value; }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn211 { get => _DataGridViewTextBoxColumn211; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set => _DataGridViewTextBoxColumn211 = value; }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn212 { get => _DataGridViewTextBoxColumn212; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set => _DataGridViewTextBoxColumn212 = value; }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn213 { get => _DataGridViewTextBoxColumn213; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set => _DataGridViewTextBoxColumn213 = value; }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn214 { get => _DataGridViewTextBoxColumn214; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set => _DataGridViewTextBoxColumn214 = value; }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn215 { get => _DataGridViewTextBoxColumn215; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set => _DataGridViewTextBoxColumn215 = value; }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn216 { get => _DataGridViewTextBoxColumn216; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set => _DataGridViewTextBoxColumn216 = value; }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn217 { get => _DataGridViewTextBoxColumn217; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set => _DataGridViewTextBoxColumn217 = value; }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn218 { get => _DataGridViewTextBoxColumn218; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set => _DataGridViewTextBoxColumn218 = value; }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn219 { get => _DataGridViewTextBoxColumn219; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set => _DataGridViewTextBoxColumn219 = value; }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn220 { get => _DataGridViewTextBoxColumn220; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set => _DataGridViewTextBoxColumn220 = value; }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn221 { get => _DataGridViewTextBoxColumn221; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set => _DataGridViewTextBoxColumn221 = value; }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn222 { get => _DataGridViewTextBoxColumn222; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set => _DataGridViewTextBoxColumn222 = value; }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn223 { get => _DataGridViewTextBoxColumn223; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set => _DataGridViewTextBoxColumn223 = value; }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn224 { get => _DataGridViewTextBoxColumn224; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set => _DataGridViewTextBoxColumn224 = value; }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn225 { get => _DataGridViewTextBoxColumn225; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set => _DataGridViewTextBoxColumn225 = value; }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn226 { get => _DataGridViewTextBoxColumn226; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set => _DataGridViewTextBoxColumn226 = value; }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn227 { get => _DataGridViewTextBoxColumn227; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set => _DataGridViewTextBoxColumn227 = value; }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn228 { get => _DataGridViewTextBoxColumn228; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set => _DataGridViewTextBoxColumn228 = value; }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn229 { get => _DataGridViewTextBoxColumn229; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set => _DataGridViewTextBoxColumn229 = value; }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn230 { get => _DataGridViewTextBoxColumn230; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set => _DataGridViewTextBoxColumn230 = value; }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn231 { get => _DataGridViewTextBoxColumn231; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set => _DataGridViewTextBoxColumn231 = value; }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn232 { get => _DataGridViewTextBoxColumn232; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set => _DataGridViewTextBoxColumn232 = value; }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn233 { get => _DataGridViewTextBoxColumn233; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set => _DataGridViewTextBoxColumn233 = value; }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn234 { get => _DataGridViewTextBoxColumn234; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set => _DataGridViewTextBoxColumn234 = value; }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn235 { get => _DataGridViewTextBoxColumn235; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set => _DataGridViewTextBoxColumn235 = value; }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn236 { get => _DataGridViewTextBoxColumn236; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set => _DataGridViewTextBoxColumn236 = value; }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn237 { get => _DataGridViewTextBoxColumn237; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set => _DataGridViewTextBoxColumn237 = value; }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn238 { get => _DataGridViewTextBoxColumn238; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set => _DataGridViewTextBoxColumn238 = value; }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn239 { get => _DataGridViewTextBoxColumn239; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set => _DataGridViewTextBoxColumn239 = value; }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn240 { get => _DataGridViewTextBoxColumn240; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set => _DataGridViewTextBoxColumn240 = value; }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn241 { get => _DataGridViewTextBoxColumn241; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set => _DataGridViewTextBoxColumn241 = value; }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn242 { get => _DataGridViewTextBoxColumn242; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set => _DataGridViewTextBoxColumn242 = value; }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn243 { get => _DataGridViewTextBoxColumn243; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set => _DataGridViewTextBoxColumn243 = value; }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn244 { get => _DataGridViewTextBoxColumn244; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set => _DataGridViewTextBoxColumn244 = value; }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn245 { get => _DataGridViewTextBoxColumn245; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set => _DataGridViewTextBoxColumn245 = value; }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn246 { get => _DataGridViewTextBoxColumn246; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set => _DataGridViewTextBoxColumn246 = value; }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn247 { get => _DataGridViewTextBoxColumn247; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set => _DataGridViewTextBoxColumn247 = value; }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn248 { get => _DataGridViewTextBoxColumn248; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set => _DataGridViewTextBoxColumn248 = value; }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn249 { get => _DataGridViewTextBoxColumn249; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set => _DataGridViewTextBoxColumn249 = value; }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn250 { get => _DataGridViewTextBoxColumn250; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set => _DataGridViewTextBoxColumn250 = value; }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn251 { get => _DataGridViewTextBoxColumn251; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set => _DataGridViewTextBoxColumn251 = value; }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn252 { get => _DataGridViewTextBoxColumn252; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set => _DataGridViewTextBoxColumn252 = value; }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn253 { get => _DataGridViewTextBoxColumn253; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set => _DataGridViewTextBoxColumn253 = value; }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn254 { get => _DataGridViewTextBoxColumn254; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set => _DataGridViewTextBoxColumn254 = value; }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn255 { get => _DataGridViewTextBoxColumn255; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set => _DataGridViewTextBoxColumn255 = value; }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn256 { get => _DataGridViewTextBoxColumn256; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set => _DataGridViewTextBoxColumn256 = value; }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn257 { get => _DataGridViewTextBoxColumn257; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set => _DataGridViewTextBoxColumn257 = value; }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn258 { get => _DataGridViewTextBoxColumn258; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set => _DataGridViewTextBoxColumn258 = value; }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn259 { get => _DataGridViewTextBoxColumn259; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set => _DataGridViewTextBoxColumn259 = value; }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn260 { get => _DataGridViewTextBoxColumn260; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set => _DataGridViewTextBoxColumn260 = value; }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn261 { get => _DataGridViewTextBoxColumn261; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set => _DataGridViewTextBoxColumn261 = value; }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn262 { get => _DataGridViewTextBoxColumn262; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set => _DataGridViewTextBoxColumn262 = value; }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn263 { get => _DataGridViewTextBoxColumn263; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set => _DataGridViewTextBoxColumn263 = value; }

        internal virtual global::System.Windows.Forms.Button TransactionShowBtn { get => _TransactionShowBtn; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set { global::System.EventHandler value2 = TransactionShowBtn_Click; global::System.Windows.Forms.Button buttonTransactionShowBtn = _TransactionShowBtn; if (buttonTransactionShowBtn != null) buttonTransactionShowBtn.Click -= value2; _TransactionShowBtn = value; buttonTransactionShowBtn = _TransactionShowBtn; if (buttonTransactionShowBtn != null) buttonTransactionShowBtn.Click += value2; } }

        internal virtual global::System.Windows.Forms.GroupBox GroupBox22 { get => _GroupBox22; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set => _GroupBox22 = value; }

        internal virtual global::System.Windows.Forms.BindingSource StkRptWidthRpBindingSource { get => _StkRptWidthRpBindingSource; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set => _StkRptWidthRpBindingSource = value; }

        internal virtual global::DordaFen.DordaFenDBDataSetTableAdapters.StkRptWidthRpTableAdapter StkRptWidthRpTableAdapter { get => _StkRptWidthRpTableAdapter; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set => _StkRptWidthRpTableAdapter = value; }

        internal virtual global::System.Windows.Forms.DataGridView StkRptWidthRpDataGridView { get => _StkRptWidthRpDataGridView; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set => _StkRptWidthRpDataGridView = value; }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn264 { get => _DataGridViewTextBoxColumn264; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set => _DataGridViewTextBoxColumn264 = value; }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn265 { get => _DataGridViewTextBoxColumn265; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set => _DataGridViewTextBoxColumn265 = value; }
    }
}
