using System;
using Microsoft.VisualBasic.CompilerServices;
namespace DordaFen
{
    [Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
    public partial class Update2Frm : System.Windows.Forms.Form
    {
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn101
        {
            get
            {
                return _DataGridViewTextBoxColumn101;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn101 = value;
            }
        }
        internal virtual System.Windows.Forms.TextBox CurrencyTextBox
        {
            get
            {
                return _CurrencyTextBox;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _CurrencyTextBox = value;
            }
        }
        internal virtual System.Windows.Forms.GroupBox GroupBox11
        {
            get
            {
                return _GroupBox11;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _GroupBox11 = value;
            }
        }
        internal virtual System.Windows.Forms.BindingSource AccountGroupHeadBindingSource
        {
            get
            {
                return _AccountGroupHeadBindingSource;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _AccountGroupHeadBindingSource = value;
            }
        }
        internal virtual DordaFen.DordaFenDBDataSetTableAdapters.AccountGroupHeadTableAdapter AccountGroupHeadTableAdapter
        {
            get
            {
                return _AccountGroupHeadTableAdapter;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _AccountGroupHeadTableAdapter = value;
            }
        }
        internal virtual System.Windows.Forms.DataGridView AccountGroupHeadDataGridView
        {
            get
            {
                return _AccountGroupHeadDataGridView;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _AccountGroupHeadDataGridView = value;
            }
        }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn102
        {
            get
            {
                return _DataGridViewTextBoxColumn102;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn102 = value;
            }
        }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn103
        {
            get
            {
                return _DataGridViewTextBoxColumn103;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn103 = value;
            }
        }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn104
        {
            get
            {
                return _DataGridViewTextBoxColumn104;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn104 = value;
            }
        }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn105
        {
            get
            {
                return _DataGridViewTextBoxColumn105;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn105 = value;
            }
        }

        internal virtual System.Windows.Forms.Button AccGroupBtn
        {
            get
            {
                return _AccGroupBtn;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                EventHandler handler_Click = new EventHandler(AccGroupBtn_Click);
                if (_AccGroupBtn != null)
                {
                    _AccGroupBtn.Click -= handler_Click;
                }

                _AccGroupBtn = value;
                if (_AccGroupBtn != null)
                {
                    _AccGroupBtn.Click += handler_Click;
                }
            }
        }

        internal virtual System.Windows.Forms.TextBox GroupNameTextBox
        {
            get
            {
                return _GroupNameTextBox;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _GroupNameTextBox = value;
            }
        }

        internal virtual System.Windows.Forms.GroupBox GroupBox12
        {
            get
            {
                return _GroupBox12;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _GroupBox12 = value;
            }
        }
        internal virtual System.Windows.Forms.BindingSource TaxHeadTblBindingSource
        {
            get
            {
                return _TaxHeadTblBindingSource;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _TaxHeadTblBindingSource = value;
            }
        }
        internal virtual DordaFen.DordaFenDBDataSetTableAdapters.TaxHeadTblTableAdapter TaxHeadTblTableAdapter
        {
            get
            {
                return _TaxHeadTblTableAdapter;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _TaxHeadTblTableAdapter = value;
            }
        }
        internal virtual System.Windows.Forms.DataGridView TaxHeadTblDataGridView
        {
            get
            {
                return _TaxHeadTblDataGridView;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _TaxHeadTblDataGridView = value;
            }
        }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn106
        {
            get
            {
                return _DataGridViewTextBoxColumn106;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn106 = value;
            }
        }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn107
        {
            get
            {
                return _DataGridViewTextBoxColumn107;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn107 = value;
            }
        }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn108
        {
            get
            {
                return _DataGridViewTextBoxColumn108;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn108 = value;
            }
        }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn109
        {
            get
            {
                return _DataGridViewTextBoxColumn109;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn109 = value;
            }
        }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn110
        {
            get
            {
                return _DataGridViewTextBoxColumn110;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn110 = value;
            }
        }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn111
        {
            get
            {
                return _DataGridViewTextBoxColumn111;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn111 = value;
            }
        }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn112
        {
            get
            {
                return _DataGridViewTextBoxColumn112;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn112 = value;
            }
        }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn113
        {
            get
            {
                return _DataGridViewTextBoxColumn113;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn113 = value;
            }
        }

        internal virtual System.Windows.Forms.GroupBox GroupBox13
        {
            get
            {
                return _GroupBox13;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _GroupBox13 = value;
            }
        }

        internal virtual System.Windows.Forms.TextBox TaxSpecifcIDTextBox
        {
            get
            {
                return _TaxSpecifcIDTextBox;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _TaxSpecifcIDTextBox = value;
            }
        }

        internal virtual System.Windows.Forms.Button TaxClassBtn
        {
            get
            {
                return _TaxClassBtn;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                EventHandler handler_Click = new EventHandler(TaxClassBtn_Click);
                if (_TaxClassBtn != null)
                {
                    _TaxClassBtn.Click -= handler_Click;
                }

                _TaxClassBtn = value;
                if (_TaxClassBtn != null)
                {
                    _TaxClassBtn.Click += handler_Click;
                }
            }
        }

        internal virtual System.Windows.Forms.Button LedDisplayName
        {
            get
            {
                return _LedDisplayName;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                EventHandler handler_Click = new EventHandler(LedDisplayName_Click);
                if (_LedDisplayName != null)
                {
                    _LedDisplayName.Click -= handler_Click;
                }

                _LedDisplayName = value;
                if (_LedDisplayName != null)
                {
                    _LedDisplayName.Click += handler_Click;
                }
            }
        }

        internal virtual System.Windows.Forms.GroupBox LedgerHeadDisplayName
        {
            get
            {
                return _LedgerHeadDisplayName;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _LedgerHeadDisplayName = value;
            }
        }
        internal virtual System.Windows.Forms.BindingSource LedgerHeadTblBindingSource
        {
            get
            {
                return _LedgerHeadTblBindingSource;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _LedgerHeadTblBindingSource = value;
            }
        }
        internal virtual DordaFen.DordaFenDBDataSetTableAdapters.LedgerHeadTblTableAdapter LedgerHeadTblTableAdapter
        {
            get
            {
                return _LedgerHeadTblTableAdapter;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _LedgerHeadTblTableAdapter = value;
            }
        }
        internal virtual System.Windows.Forms.DataGridView LedgerHeadTblDataGridView
        {
            get
            {
                return _LedgerHeadTblDataGridView;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _LedgerHeadTblDataGridView = value;
            }
        }

        internal virtual System.Windows.Forms.TextBox LedDisplayNameTextBox
        {
            get
            {
                return _LedDisplayNameTextBox;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _LedDisplayNameTextBox = value;
            }
        }
        internal virtual System.Windows.Forms.BindingSource SerialsTBLBindingSource
        {
            get
            {
                return _SerialsTBLBindingSource;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _SerialsTBLBindingSource = value;
            }
        }
        internal virtual DordaFen.DordaFenDBDataSetTableAdapters.SerialsTBLTableAdapter SerialsTBLTableAdapter
        {
            get
            {
                return _SerialsTBLTableAdapter;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _SerialsTBLTableAdapter = value;
            }
        }
        internal virtual System.Windows.Forms.DataGridView SerialsTBLDataGridView
        {
            get
            {
                return _SerialsTBLDataGridView;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _SerialsTBLDataGridView = value;
            }
        }

        internal virtual System.Windows.Forms.Button SerialsBTN
        {
            get
            {
                return _SerialsBTN;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                EventHandler handler_Click = new EventHandler(SerialsBTN_Click);
                if (_SerialsBTN != null)
                {
                    _SerialsBTN.Click -= handler_Click;
                }

                _SerialsBTN = value;
                if (_SerialsBTN != null)
                {
                    _SerialsBTN.Click += handler_Click;
                }
            }
        }

        internal virtual System.Windows.Forms.GroupBox GroupBox14
        {
            get
            {
                return _GroupBox14;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _GroupBox14 = value;
            }
        }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn116
        {
            get
            {
                return _DataGridViewTextBoxColumn116;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn116 = value;
            }
        }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn117
        {
            get
            {
                return _DataGridViewTextBoxColumn117;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn117 = value;
            }
        }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn118
        {
            get
            {
                return _DataGridViewTextBoxColumn118;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn118 = value;
            }
        }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn119
        {
            get
            {
                return _DataGridViewTextBoxColumn119;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn119 = value;
            }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn ItemCodeAvoidSpecialChar
        {
            get
            {
                return _ItemCodeAvoidSpecialChar;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _ItemCodeAvoidSpecialChar = value;
            }
        }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn120
        {
            get
            {
                return _DataGridViewTextBoxColumn120;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn120 = value;
            }
        }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn121
        {
            get
            {
                return _DataGridViewTextBoxColumn121;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn121 = value;
            }
        }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn122
        {
            get
            {
                return _DataGridViewTextBoxColumn122;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn122 = value;
            }
        }

        internal virtual System.Windows.Forms.Button PricePercent
        {
            get
            {
                return _PricePercent;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                EventHandler handler_Click = new EventHandler(PricePercent_Click);
                if (_PricePercent != null)
                {
                    _PricePercent.Click -= handler_Click;
                }

                _PricePercent = value;
                if (_PricePercent != null)
                {
                    _PricePercent.Click += handler_Click;
                }
            }
        }
        internal virtual System.Windows.Forms.BindingSource ItemHeadSettingsBindingSource
        {
            get
            {
                return _ItemHeadSettingsBindingSource;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _ItemHeadSettingsBindingSource = value;
            }
        }
        internal virtual DordaFen.DordaFenDBDataSetTableAdapters.ItemHeadSettingsTableAdapter ItemHeadSettingsTableAdapter
        {
            get
            {
                return _ItemHeadSettingsTableAdapter;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _ItemHeadSettingsTableAdapter = value;
            }
        }
        internal virtual System.Windows.Forms.DataGridView ItemHeadSettingsDataGridView
        {
            get
            {
                return _ItemHeadSettingsDataGridView;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _ItemHeadSettingsDataGridView = value;
            }
        }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn123
        {
            get
            {
                return _DataGridViewTextBoxColumn123;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn123 = value;
            }
        }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn124
        {
            get
            {
                return _DataGridViewTextBoxColumn124;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn124 = value;
            }
        }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn125
        {
            get
            {
                return _DataGridViewTextBoxColumn125;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn125 = value;
            }
        }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn126
        {
            get
            {
                return _DataGridViewTextBoxColumn126;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn126 = value;
            }
        }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn127
        {
            get
            {
                return _DataGridViewTextBoxColumn127;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn127 = value;
            }
        }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn128
        {
            get
            {
                return _DataGridViewTextBoxColumn128;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn128 = value;
            }
        }

        internal virtual System.Windows.Forms.GroupBox GroupBox15
        {
            get
            {
                return _GroupBox15;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _GroupBox15 = value;
            }
        }
        internal virtual System.Windows.Forms.BindingSource SerialsLedTBLBindingSource
        {
            get
            {
                return _SerialsLedTBLBindingSource;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _SerialsLedTBLBindingSource = value;
            }
        }
        internal virtual DordaFen.DordaFenDBDataSetTableAdapters.SerialsLedTBLTableAdapter SerialsLedTBLTableAdapter
        {
            get
            {
                return _SerialsLedTBLTableAdapter;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _SerialsLedTBLTableAdapter = value;
            }
        }
        internal virtual System.Windows.Forms.DataGridView SerialsLedTBLDataGridView
        {
            get
            {
                return _SerialsLedTBLDataGridView;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _SerialsLedTBLDataGridView = value;
            }
        }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn129
        {
            get
            {
                return _DataGridViewTextBoxColumn129;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn129 = value;
            }
        }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn130
        {
            get
            {
                return _DataGridViewTextBoxColumn130;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn130 = value;
            }
        }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn131
        {
            get
            {
                return _DataGridViewTextBoxColumn131;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn131 = value;
            }
        }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn132
        {
            get
            {
                return _DataGridViewTextBoxColumn132;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn132 = value;
            }
        }

        internal virtual System.Windows.Forms.Button SerialLedBtn
        {
            get
            {
                return _SerialLedBtn;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                EventHandler handler_Click = new EventHandler(SerialLedBtn_Click);
                if (_SerialLedBtn != null)
                {
                    _SerialLedBtn.Click -= handler_Click;
                }

                _SerialLedBtn = value;
                if (_SerialLedBtn != null)
                {
                    _SerialLedBtn.Click += handler_Click;
                }
            }
        }
    }
}
