namespace DordaFen
{
    public partial class AdditionalVouchers : global::System.Windows.Forms.Form
    {
        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn37
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn37;
            }
            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn37 = value;
            }
        }
        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn38
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn38;
            }
            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn38 = value;
            }
        }
        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn39
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn39;
            }
            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn39 = value;
            }
        }
        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn40
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn40;
            }
            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn40 = value;
            }
        }
        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn41
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn41;
            }
            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn41 = value;
            }
        }
        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn42
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn42;
            }
            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn42 = value;
            }
        }
        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn43
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn43;
            }
            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn43 = value;
            }
        }
        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn44
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn44;
            }
            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn44 = value;
            }
        }
        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn45
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn45;
            }
            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn45 = value;
            }
        }
        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn46
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn46;
            }
            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn46 = value;
            }
        }
        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn47
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn47;
            }
            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn47 = value;
            }
        }
        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn48
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn48;
            }
            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn48 = value;
            }
        }
        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn49
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn49;
            }
            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn49 = value;
            }
        }
        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn50
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn50;
            }
            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn50 = value;
            }
        }
        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn51
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn51;
            }
            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn51 = value;
            }
        }
        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn52
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn52;
            }
            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn52 = value;
            }
        }
        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn53
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn53;
            }
            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn53 = value;
            }
        }
        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn54
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn54;
            }
            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn54 = value;
            }
        }
        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn55
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn55;
            }
            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn55 = value;
            }
        }
        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn56
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn56;
            }
            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn56 = value;
            }
        }
        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn57
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn57;
            }
            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn57 = value;
            }
        }
        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn58
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn58;
            }
            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn58 = value;
            }
        }
        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn59
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn59;
            }
            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn59 = value;
            }
        }
        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn60
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn60;
            }
            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn60 = value;
            }
        }
        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn61
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn61;
            }
            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn61 = value;
            }
        }
        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn62
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn62;
            }
            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn62 = value;
            }
        }
        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn63
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn63;
            }
            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn63 = value;
            }
        }
        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn64
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn64;
            }
            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn64 = value;
            }
        }
        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn65
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn65;
            }
            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn65 = value;
            }
        }
        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn66
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn66;
            }
            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn66 = value;
            }
        }
        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn67
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn67;
            }
            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn67 = value;
            }
        }
        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn68
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn68;
            }
            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn68 = value;
            }
        }
        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn69
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn69;
            }
            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn69 = value;
            }
        }
        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn70
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn70;
            }
            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn70 = value;
            }
        }
        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn71
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn71;
            }
            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn71 = value;
            }
        }
        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn72
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn72;
            }
            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn72 = value;
            }
        }
        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn73
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn73;
            }
            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn73 = value;
            }
        }
        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn74
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn74;
            }
            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn74 = value;
            }
        }
        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn75
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn75;
            }
            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn75 = value;
            }
        }
        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn76
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn76;
            }
            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn76 = value;
            }
        }
        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn77
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn77;
            }
            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn77 = value;
            }
        }
        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn78
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn78;
            }
            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn78 = value;
            }
        }
        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn79
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn79;
            }
            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn79 = value;
            }
        }
        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn80
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn80;
            }
            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn80 = value;
            }
        }
        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn81
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn81;
            }
            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn81 = value;
            }
        }
        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn82
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn82;
            }
            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn82 = value;
            }
        }
        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn83
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn83;
            }
            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn83 = value;
            }
        }
        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn84
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn84;
            }
            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn84 = value;
            }
        }
        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn85
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn85;
            }
            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn85 = value;
            }
        }
        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn86
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn86;
            }
            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn86 = value;
            }
        }
        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn87
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn87;
            }
            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn87 = value;
            }
        }
        internal virtual global::DordaFen.DordaFenDBDataSetTableAdapters.BranchHeadTblTableAdapter BranchHeadTblTableAdapter
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _BranchHeadTblTableAdapter;
            }
            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _BranchHeadTblTableAdapter = value;
            }
        }
        internal virtual global::System.Windows.Forms.BindingSource BranchHeadTblBindingSource
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _BranchHeadTblBindingSource;
            }
            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _BranchHeadTblBindingSource = value;
            }
        }
        internal virtual global::System.Windows.Forms.DataGridView BranchHeadTblDataGridView
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _BranchHeadTblDataGridView;
            }
            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _BranchHeadTblDataGridView = value;
            }
        }
        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn89
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn89;
            }
            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn89 = value;
            }
        }
        internal virtual global::System.Windows.Forms.TextBox VoucherNameTextBox
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _VoucherNameTextBox;
            }
            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _VoucherNameTextBox = value;
            }
        }
        internal virtual global::DordaFen.DordaFenDBDataSetTableAdapters.UsrPrmissTableAdapter UsrPrmissTableAdapter
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _UsrPrmissTableAdapter;
            }
            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _UsrPrmissTableAdapter = value;
            }
        }
        internal virtual global::System.Windows.Forms.BindingSource UsrPrmissBindingSource
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _UsrPrmissBindingSource;
            }
            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _UsrPrmissBindingSource = value;
            }
        }
        internal virtual global::DordaFen.DordaFenDBDataSetTableAdapters.UserAcc2TableAdapter UserAcc2TableAdapter
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _UserAcc2TableAdapter;
            }
            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _UserAcc2TableAdapter = value;
            }
        }
        internal virtual global::System.Windows.Forms.DataGridView UsrPrmissDataGridView
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _UsrPrmissDataGridView;
            }
            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _UsrPrmissDataGridView = value;
            }
        }
        internal virtual global::System.Windows.Forms.BindingSource UserAcc2BindingSource
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _UserAcc2BindingSource;
            }
            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _UserAcc2BindingSource = value;
            }
        }
        internal virtual global::System.Windows.Forms.DataGridView UserAcc2DataGridView
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _UserAcc2DataGridView;
            }
            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _UserAcc2DataGridView = value;
            }
        }
        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn111
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn111;
            }
            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn111 = value;
            }
        }
        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn91
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn91;
            }
            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn91 = value;
            }
        }
        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn109
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn109;
            }
            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn109 = value;
            }
        }
        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn90
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn90;
            }
            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn90 = value;
            }
        }
    }
}
