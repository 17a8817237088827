namespace DordaFen
{
    [global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
    public partial class AdditionalVouchers : global::System.Windows.Forms.Form
    {
        internal virtual global::System.Windows.Forms.Button Button4
        {
            get
            {
                return this._Button4;
            }

            set
            {
                if (this._Button4 != null)
                {
                    this._Button4.Click -= this.Button4_Click;
                }
                this._Button4 = value;
                if (this._Button4 != null)
                {
                    this._Button4.Click += this.Button4_Click;
                }
            }
        }

        internal virtual global::System.Windows.Forms.Label MoveLbl
        {
            get
            {
                return this._MoveLbl;
            }

            set
            {
                if (this._MoveLbl != null)
                {
                    this._MoveLbl.MouseUp -= this.MoveLbl_MouseUp;
                    this._MoveLbl.MouseMove -= this.MoveLbl_MouseMove;
                    this._MoveLbl.MouseDown -= this.MoveLbl_MouseDown;
                }
                this._MoveLbl = value;
                if (this._MoveLbl != null)
                {
                    this._MoveLbl.MouseUp += this.MoveLbl_MouseUp;
                    this._MoveLbl.MouseMove += this.MoveLbl_MouseMove;
                    this._MoveLbl.MouseDown += this.MoveLbl_MouseDown;
                }
            }
        }

        internal virtual global::Microsoft.VisualBasic.PowerPacks.RectangleShape RectangleShape2
        {
            get
            {
                return this._RectangleShape2;
            }

            set
            {
                this._RectangleShape2 = value;
            }
        }

        internal virtual global::Microsoft.VisualBasic.PowerPacks.ShapeContainer ShapeContainer1
        {
            get
            {
                return this._ShapeContainer1;
            }

            set
            {
                this._ShapeContainer1 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Button Button8
        {
            get
            {
                return this._Button8;
            }

            set
            {
                if (this._Button8 != null)
                {
                    this._Button8.Click -= this.Button8_Click;
                }
                this._Button8 = value;
                if (this._Button8 != null)
                {
                    this._Button8.Click += this.Button8_Click;
                }
            }
        }

        internal virtual global::System.Windows.Forms.Button Button7
        {
            get
            {
                return this._Button7;
            }

            set
            {
                if (this._Button7 != null)
                {
                    this._Button7.Click -= this.Button7_Click;
                }
                this._Button7 = value;
                if (this._Button7 != null)
                {
                    this._Button7.Click += this.Button7_Click;
                }
            }
        }

        internal virtual global::System.Windows.Forms.ComboBox VoucherTypeCombo
        {
            get
            {
                return this._VoucherTypeCombo;
            }

            set
            {
                if (this._VoucherTypeCombo != null)
                {
                    this._VoucherTypeCombo.Enter -= this.VoucherTypeCombo_Enter;
                }
                this._VoucherTypeCombo = value;
                if (this._VoucherTypeCombo != null)
                {
                    this._VoucherTypeCombo.Enter += this.VoucherTypeCombo_Enter;
                }
            }
        }

        internal virtual global::System.Windows.Forms.Button SaveBtn2
        {
            get
            {
                return this._SaveBtn2;
            }

            set
            {
                if (this._SaveBtn2 != null)
                {
                    this._SaveBtn2.Click -= this.SaveBtn2_Click;
                }
                this._SaveBtn2 = value;
                if (this._SaveBtn2 != null)
                {
                    this._SaveBtn2.Click += this.SaveBtn2_Click;
                }
            }
        }

        internal virtual global::System.Windows.Forms.TextBox VoucherName
        {
            get
            {
                return this._VoucherName;
            }

            set
            {
                if (this._VoucherName != null)
                {
                    this._VoucherName.TextChanged -= this.VoucherName_TextChanged;
                    this._VoucherName.Enter -= this.VoucherName_Enter;
                    this._VoucherName.KeyDown -= this.VoucherName_KeyDown;
                    this._VoucherName.MouseDoubleClick -= this.VoucherName_MouseDoubleClick;
                }
                this._VoucherName = value;
                if (this._VoucherName != null)
                {
                    this._VoucherName.TextChanged += this.VoucherName_TextChanged;
                    this._VoucherName.Enter += this.VoucherName_Enter;
                    this._VoucherName.KeyDown += this.VoucherName_KeyDown;
                    this._VoucherName.MouseDoubleClick += this.VoucherName_MouseDoubleClick;
                }
            }
        }

        internal virtual DordaFenDBDataSet DordaFenDBDataSet
        {
            get
            {
                return this._DordaFenDBDataSet;
            }

            set
            {
                this._DordaFenDBDataSet = value;
            }
        }

        internal virtual global::System.Windows.Forms.BindingSource VoucherSettingTBLBindingSource
        {
            get
            {
                return this._VoucherSettingTBLBindingSource;
            }

            set
            {
                if (this._VoucherSettingTBLBindingSource != null)
                {
                    this._VoucherSettingTBLBindingSource.PositionChanged -= this.BindingSource_CurrentChanged;
                }
                this._VoucherSettingTBLBindingSource = value;
                if (this._VoucherSettingTBLBindingSource != null)
                {
                    this._VoucherSettingTBLBindingSource.PositionChanged += this.BindingSource_CurrentChanged;
                }
            }
        }

        internal virtual DordaFen.DordaFenDBDataSetTableAdapters.VoucherSettingTBLTableAdapter VoucherSettingTBLTableAdapter
        {
            get
            {
                return this._VoucherSettingTBLTableAdapter;
            }

            set
            {
                this._VoucherSettingTBLTableAdapter = value;
            }
        }

        internal virtual DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager TableAdapterManager
        {
            get
            {
                return this._TableAdapterManager;
            }

            set
            {
                this._TableAdapterManager = value;
            }
        }

        internal virtual global::System.Windows.Forms.BindingNavigator VoucherSettingTBLBindingNavigator
        {
            get
            {
                return this._VoucherSettingTBLBindingNavigator;
            }

            set
            {
                this._VoucherSettingTBLBindingNavigator = value;
            }
        }

        internal virtual global::System.Windows.Forms.ToolStripButton BindingNavigatorAddNewItem
        {
            get
            {
                return this._BindingNavigatorAddNewItem;
            }

            set
            {
                if (this._BindingNavigatorAddNewItem != null)
                {
                    this._BindingNavigatorAddNewItem.Click -= this.BindingNavigatorAddNewItem_Click;
                }
                this._BindingNavigatorAddNewItem = value;
                if (this._BindingNavigatorAddNewItem != null)
                {
                    this._BindingNavigatorAddNewItem.Click += this.BindingNavigatorAddNewItem_Click;
                }
            }
        }

        internal virtual global::System.Windows.Forms.ToolStripLabel BindingNavigatorCountItem
        {
            get
            {
                return this._BindingNavigatorCountItem;
            }

            set
            {
                this._BindingNavigatorCountItem = value;
            }
        }

        internal virtual global::System.Windows.Forms.ToolStripButton BindingNavigatorDeleteItem
        {
            get
            {
                return this._BindingNavigatorDeleteItem;
            }

            set
            {
                if (this._BindingNavigatorDeleteItem != null)
                {
                    this._BindingNavigatorDeleteItem.Click -= this.BindingNavigatorDeleteItem_Click;
                }
                this._BindingNavigatorDeleteItem = value;
                if (this._BindingNavigatorDeleteItem != null)
                {
                    this._BindingNavigatorDeleteItem.Click += this.BindingNavigatorDeleteItem_Click;
                }
            }
        }

        internal virtual global::System.Windows.Forms.ToolStripButton BindingNavigatorMoveFirstItem
        {
            get
            {
                return this._BindingNavigatorMoveFirstItem;
            }

            set
            {
                this._BindingNavigatorMoveFirstItem = value;
            }
        }

        internal virtual global::System.Windows.Forms.ToolStripButton BindingNavigatorMovePreviousItem
        {
            get
            {
                return this._BindingNavigatorMovePreviousItem;
            }

            set
            {
                this._BindingNavigatorMovePreviousItem = value;
            }
        }

        internal virtual global::System.Windows.Forms.ToolStripSeparator BindingNavigatorSeparator
        {
            get
            {
                return this._BindingNavigatorSeparator;
            }

            set
            {
                this._BindingNavigatorSeparator = value;
            }
        }

        internal virtual global::System.Windows.Forms.ToolStripTextBox BindingNavigatorPositionItem
        {
            get
            {
                return this._BindingNavigatorPositionItem;
            }

            set
            {
                this._BindingNavigatorPositionItem = value;
            }
        }

        internal virtual global::System.Windows.Forms.ToolStripSeparator BindingNavigatorSeparator1
        {
            get
            {
                return this._BindingNavigatorSeparator1;
            }

            set
            {
                this._BindingNavigatorSeparator1 = value;
            }
        }

        internal virtual global::System.Windows.Forms.ToolStripButton BindingNavigatorMoveNextItem
        {
            get
            {
                return this._BindingNavigatorMoveNextItem;
            }

            set
            {
                this._BindingNavigatorMoveNextItem = value;
            }
        }

        internal virtual global::System.Windows.Forms.ToolStripButton BindingNavigatorMoveLastItem
        {
            get
            {
                return this._BindingNavigatorMoveLastItem;
            }

            set
            {
                this._BindingNavigatorMoveLastItem = value;
            }
        }

        internal virtual global::System.Windows.Forms.ToolStripSeparator BindingNavigatorSeparator2
        {
            get
            {
                return this._BindingNavigatorSeparator2;
            }

            set
            {
                this._BindingNavigatorSeparator2 = value;
            }
        }

        internal virtual global::System.Windows.Forms.ToolStripButton VoucherSettingTBLBindingNavigatorSaveItem
        {
            get
            {
                return this._VoucherSettingTBLBindingNavigatorSaveItem;
            }

            set
            {
                if (this._VoucherSettingTBLBindingNavigatorSaveItem != null)
                {
                    this._VoucherSettingTBLBindingNavigatorSaveItem.Click -= this.VoucherSettingTBLBindingNavigatorSaveItem_Click;
                }
                this._VoucherSettingTBLBindingNavigatorSaveItem = value;
                if (this._VoucherSettingTBLBindingNavigatorSaveItem != null)
                {
                    this._VoucherSettingTBLBindingNavigatorSaveItem.Click += this.VoucherSettingTBLBindingNavigatorSaveItem_Click;
                }
            }
        }

        internal virtual global::System.Windows.Forms.DataGridView VoucherSettingTBLDataGridView
        {
            get
            {
                return this._VoucherSettingTBLDataGridView;
            }

            set
            {
                if (this._VoucherSettingTBLDataGridView != null)
                {
                    this._VoucherSettingTBLDataGridView.CellEndEdit -= this.VoucherSettingTBLDataGridView_CellEndEdit;
                    this._VoucherSettingTBLDataGridView.CellEndEdit -= this.VoucherSettingTBLDataGridView_CellEndEdit;
                    this._VoucherSettingTBLDataGridView.CellValueChanged -= this.VoucherSettingTBLDataGridView_CellValueChanged;
                    this._VoucherSettingTBLDataGridView.BindingContextChanged -= this.VoucherSettingTBLDataGridView_BindingContextChanged;
                    this._VoucherSettingTBLDataGridView.DataError -= this.VoucherSettingTBLDataGridView_DataError;
                    this._VoucherSettingTBLDataGridView.SelectionChanged -= this.VoucherSettingTBLDataGridView_SelectionChanged;
                    this._VoucherSettingTBLDataGridView.CellDoubleClick -= this.VoucherSettingTBLDataGridView_CellDoubleClick;
                    this._VoucherSettingTBLDataGridView.MouseClick -= this.VoucherSettingTBLDataGridView_MouseClick;
                }
                this._VoucherSettingTBLDataGridView = value;
                if (this._VoucherSettingTBLDataGridView != null)
                {
                    this._VoucherSettingTBLDataGridView.CellEndEdit += this.VoucherSettingTBLDataGridView_CellEndEdit;
                    this._VoucherSettingTBLDataGridView.CellEndEdit += this.VoucherSettingTBLDataGridView_CellEndEdit;
                    this._VoucherSettingTBLDataGridView.CellValueChanged += this.VoucherSettingTBLDataGridView_CellValueChanged;
                    this._VoucherSettingTBLDataGridView.BindingContextChanged += this.VoucherSettingTBLDataGridView_BindingContextChanged;
                    this._VoucherSettingTBLDataGridView.DataError += this.VoucherSettingTBLDataGridView_DataError;
                    this._VoucherSettingTBLDataGridView.SelectionChanged += this.VoucherSettingTBLDataGridView_SelectionChanged;
                    this._VoucherSettingTBLDataGridView.CellDoubleClick += this.VoucherSettingTBLDataGridView_CellDoubleClick;
                    this._VoucherSettingTBLDataGridView.MouseClick += this.VoucherSettingTBLDataGridView_MouseClick;
                }
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn1
        {
            get
            {
                return this._DataGridViewTextBoxColumn1;
            }

            set
            {
                this._DataGridViewTextBoxColumn1 = value;
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn2
        {
            get
            {
                return this._DataGridViewTextBoxColumn2;
            }

            set
            {
                if (this._DataGridViewTextBoxColumn2 != null)
                {
                    this._DataGridViewTextBoxColumn2.HeaderTextChanged -= this.DataGridViewTextBoxColumn2_HeaderTextChanged;
                    this._DataGridViewTextBoxColumn2.TextChanged -= this.DataGridViewTextBoxColumn2_TextChanged;
                    this._DataGridViewTextBoxColumn2.ValueTypeChanged -= this.DataGridViewTextBoxColumn2_ValueTypeChanged;
                }
                this._DataGridViewTextBoxColumn2 = value;
                if (this._DataGridViewTextBoxColumn2 != null)
                {
                    this._DataGridViewTextBoxColumn2.HeaderTextChanged += this.DataGridViewTextBoxColumn2_HeaderTextChanged;
                    this._DataGridViewTextBoxColumn2.TextChanged += this.DataGridViewTextBoxColumn2_TextChanged;
                    this._DataGridViewTextBoxColumn2.ValueTypeChanged += this.DataGridViewTextBoxColumn2_ValueTypeChanged;
                }
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn3
        {
            get
            {
                return this._DataGridViewTextBoxColumn3;
            }

            set
            {
                if (this._DataGridViewTextBoxColumn3 != null)
                {
                    this._DataGridViewTextBoxColumn3.HeaderTextChanged -= this.DataGridViewTextBoxColumn3_HeaderTextChanged;
                    this._DataGridViewTextBoxColumn3.TextChanged -= this.DataGridViewTextBoxColumn3_TextChanged;
                    this._DataGridViewTextBoxColumn3.ValueTypeChanged -= this.DataGridViewTextBoxColumn3_ValueTypeChanged;
                }
                this._DataGridViewTextBoxColumn3 = value;
                if (this._DataGridViewTextBoxColumn3 != null)
                {
                    this._DataGridViewTextBoxColumn3.HeaderTextChanged += this.DataGridViewTextBoxColumn3_HeaderTextChanged;
                    this._DataGridViewTextBoxColumn3.TextChanged += this.DataGridViewTextBoxColumn3_TextChanged;
                    this._DataGridViewTextBoxColumn3.ValueTypeChanged += this.DataGridViewTextBoxColumn3_ValueTypeChanged;
                }
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn4
        {
            get
            {
                return this._DataGridViewTextBoxColumn4;
            }

            set
            {
                this._DataGridViewTextBoxColumn4 = value;
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn5
        {
            get
            {
                return this._DataGridViewTextBoxColumn5;
            }

            set
            {
                this._DataGridViewTextBoxColumn5 = value;
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn6
        {
            get
            {
                return this._DataGridViewTextBoxColumn6;
            }

            set
            {
                this._DataGridViewTextBoxColumn6 = value;
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn7
        {
            get
            {
                return this._DataGridViewTextBoxColumn7;
            }

            set
            {
                this._DataGridViewTextBoxColumn7 = value;
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn8
        {
            get
            {
                return this._DataGridViewTextBoxColumn8;
            }

            set
            {
                this._DataGridViewTextBoxColumn8 = value;
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn9
        {
            get
            {
                return this._DataGridViewTextBoxColumn9;
            }

            set
            {
                this._DataGridViewTextBoxColumn9 = value;
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn10
        {
            get
            {
                return this._DataGridViewTextBoxColumn10;
            }

            set
            {
                this._DataGridViewTextBoxColumn10 = value;
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn11
        {
            get
            {
                return this._DataGridViewTextBoxColumn11;
            }

            set
            {
                this._DataGridViewTextBoxColumn11 = value;
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn12
        {
            get
            {
                return this._DataGridViewTextBoxColumn12;
            }

            set
            {
                this._DataGridViewTextBoxColumn12 = value;
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn13
        {
            get
            {
                return this._DataGridViewTextBoxColumn13;
            }

            set
            {
                this._DataGridViewTextBoxColumn13 = value;
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn14
        {
            get
            {
                return this._DataGridViewTextBoxColumn14;
            }

            set
            {
                this._DataGridViewTextBoxColumn14 = value;
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn15
        {
            get
            {
                return this._DataGridViewTextBoxColumn15;
            }

            set
            {
                this._DataGridViewTextBoxColumn15 = value;
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn16
        {
            get
            {
                return this._DataGridViewTextBoxColumn16;
            }

            set
            {
                this._DataGridViewTextBoxColumn16 = value;
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn17
        {
            get
            {
                return this._DataGridViewTextBoxColumn17;
            }

            set
            {
                this._DataGridViewTextBoxColumn17 = value;
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn18
        {
            get
            {
                return this._DataGridViewTextBoxColumn18;
            }

            set
            {
                this._DataGridViewTextBoxColumn18 = value;
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn19
        {
            get
            {
                return this._DataGridViewTextBoxColumn19;
            }

            set
            {
                this._DataGridViewTextBoxColumn19 = value;
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn20
        {
            get
            {
                return this._DataGridViewTextBoxColumn20;
            }

            set
            {
                this._DataGridViewTextBoxColumn20 = value;
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn21
        {
            get
            {
                return this._DataGridViewTextBoxColumn21;
            }

            set
            {
                this._DataGridViewTextBoxColumn21 = value;
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn22
        {
            get
            {
                return this._DataGridViewTextBoxColumn22;
            }

            set
            {
                this._DataGridViewTextBoxColumn22 = value;
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn23
        {
            get
            {
                return this._DataGridViewTextBoxColumn23;
            }

            set
            {
                this._DataGridViewTextBoxColumn23 = value;
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn24
        {
            get
            {
                return this._DataGridViewTextBoxColumn24;
            }

            set
            {
                this._DataGridViewTextBoxColumn24 = value;
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn25
        {
            get
            {
                return this._DataGridViewTextBoxColumn25;
            }

            set
            {
                this._DataGridViewTextBoxColumn25 = value;
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn26
        {
            get
            {
                return this._DataGridViewTextBoxColumn26;
            }

            set
            {
                this._DataGridViewTextBoxColumn26 = value;
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn27
        {
            get
            {
                return this._DataGridViewTextBoxColumn27;
            }

            set
            {
                this._DataGridViewTextBoxColumn27 = value;
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn28
        {
            get
            {
                return this._DataGridViewTextBoxColumn28;
            }

            set
            {
                this._DataGridViewTextBoxColumn28 = value;
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn29
        {
            get
            {
                return this._DataGridViewTextBoxColumn29;
            }

            set
            {
                this._DataGridViewTextBoxColumn29 = value;
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn30
        {
            get
            {
                return this._DataGridViewTextBoxColumn30;
            }

            set
            {
                this._DataGridViewTextBoxColumn30 = value;
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn31
        {
            get
            {
                return this._DataGridViewTextBoxColumn31;
            }

            set
            {
                this._DataGridViewTextBoxColumn31 = value;
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn32
        {
            get
            {
                return this._DataGridViewTextBoxColumn32;
            }

            set
            {
                this._DataGridViewTextBoxColumn32 = value;
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn33
        {
            get
            {
                return this._DataGridViewTextBoxColumn33;
            }

            set
            {
                this._DataGridViewTextBoxColumn33 = value;
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn34
        {
            get
            {
                return this._DataGridViewTextBoxColumn34;
            }

            set
            {
                this._DataGridViewTextBoxColumn34 = value;
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn35
        {
            get
            {
                return this._DataGridViewTextBoxColumn35;
            }

            set
            {
                this._DataGridViewTextBoxColumn35 = value;
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn36
        {
            get
            {
                return this._DataGridViewTextBoxColumn36;
            }

            set
            {
                this._DataGridViewTextBoxColumn36 = value;
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn37
        {
            get
            {
                return this._DataGridViewTextBoxColumn37;
            }

            set
            {
                this._DataGridViewTextBoxColumn37 = value;
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn38
        {
            get
            {
                return this._DataGridViewTextBoxColumn38;
            }

            set
            {
                this._DataGridViewTextBoxColumn38 = value;
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn39
        {
            get
            {
                return this._DataGridViewTextBoxColumn39;
            }

            set
            {
                this._DataGridViewTextBoxColumn39 = value;
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn40
        {
            get
            {
                return this._DataGridViewTextBoxColumn40;
            }

            set
            {
                this._DataGridViewTextBoxColumn40 = value;
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn41
        {
            get
            {
                return this._DataGridViewTextBoxColumn41;
            }

            set
            {
                this._DataGridViewTextBoxColumn41 = value;
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn42
        {
            get
            {
                return this._DataGridViewTextBoxColumn42;
            }

            set
            {
                this._DataGridViewTextBoxColumn42 = value;
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn43
        {
            get
            {
                return this._DataGridViewTextBoxColumn43;
            }

            set
            {
                this._DataGridViewTextBoxColumn43 = value;
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn44
        {
            get
            {
                return this._DataGridViewTextBoxColumn44;
            }

            set
            {
                this._DataGridViewTextBoxColumn44 = value;
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn45
        {
            get
            {
                return this._DataGridViewTextBoxColumn45;
            }

            set
            {
                this._DataGridViewTextBoxColumn45 = value;
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn46
        {
            get
            {
                return this._DataGridViewTextBoxColumn46;
            }

            set
            {
                this._DataGridViewTextBoxColumn46 = value;
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn47
        {
            get
            {
                return this._DataGridViewTextBoxColumn47;
            }

            set
            {
                this._DataGridViewTextBoxColumn47 = value;
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn48
        {
            get
            {
                return this._DataGridViewTextBoxColumn48;
            }

            set
            {
                this._DataGridViewTextBoxColumn48 = value;
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn49
        {
            get
            {
                return this._DataGridViewTextBoxColumn49;
            }

            set
            {
                this._DataGridViewTextBoxColumn49 = value;
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn50
        {
            get
            {
                return this._DataGridViewTextBoxColumn50;
            }

            set
            {
                this._DataGridViewTextBoxColumn50 = value;
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn51
        {
            get
            {
                return this._DataGridViewTextBoxColumn51;
            }

            set
            {
                this._DataGridViewTextBoxColumn51 = value;
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn52
        {
            get
            {
                return this._DataGridViewTextBoxColumn52;
            }

            set
            {
                this._DataGridViewTextBoxColumn52 = value;
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn53
        {
            get
            {
                return this._DataGridViewTextBoxColumn53;
            }

            set
            {
                this._DataGridViewTextBoxColumn53 = value;
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn54
        {
            get
            {
                return this._DataGridViewTextBoxColumn54;
            }

            set
            {
                this._DataGridViewTextBoxColumn54 = value;
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn55
        {
            get
            {
                return this._DataGridViewTextBoxColumn55;
            }

            set
            {
                this._DataGridViewTextBoxColumn55 = value;
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn56
        {
            get
            {
                return this._DataGridViewTextBoxColumn56;
            }

            set
            {
                this._DataGridViewTextBoxColumn56 = value;
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn57
        {
            get
            {
                return this._DataGridViewTextBoxColumn57;
            }

            set
            {
                this._DataGridViewTextBoxColumn57 = value;
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn58
        {
            get
            {
                return this._DataGridViewTextBoxColumn58;
            }

            set
            {
                if (this._DataGridViewTextBoxColumn58 != null)
                {
                    this._DataGridViewTextBoxColumn58.HeaderTextChanged -= this.DataGridViewTextBoxColumn58_HeaderTextChanged;
                    this._DataGridViewTextBoxColumn58.TextChanged -= this.DataGridViewTextBoxColumn58_TextChanged;
                    this._DataGridViewTextBoxColumn58.ValueTypeChanged -= this.DataGridViewTextBoxColumn58_ValueTypeChanged;
                }
                this._DataGridViewTextBoxColumn58 = value;
                if (this._DataGridViewTextBoxColumn58 != null)
                {
                    this._DataGridViewTextBoxColumn58.HeaderTextChanged += this.DataGridViewTextBoxColumn58_HeaderTextChanged;
                    this._DataGridViewTextBoxColumn58.TextChanged += this.DataGridViewTextBoxColumn58_TextChanged;
                    this._DataGridViewTextBoxColumn58.ValueTypeChanged += this.DataGridViewTextBoxColumn58_ValueTypeChanged;
                }
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn59
        {
            get
            {
                return this._DataGridViewTextBoxColumn59;
            }

            set
            {
                if (this._DataGridViewTextBoxColumn59 != null)
                {
                    this._DataGridViewTextBoxColumn59.HeaderTextChanged -= this.DataGridViewTextBoxColumn59_HeaderTextChanged;
                    this._DataGridViewTextBoxColumn59.TextChanged -= this.DataGridViewTextBoxColumn59_TextChanged;
                    this._DataGridViewTextBoxColumn59.ValueTypeChanged -= this.DataGridViewTextBoxColumn59_ValueTypeChanged;
                }
                this._DataGridViewTextBoxColumn59 = value;
                if (this._DataGridViewTextBoxColumn59 != null)
                {
                    this._DataGridViewTextBoxColumn59.HeaderTextChanged += this.DataGridViewTextBoxColumn59_HeaderTextChanged;
                    this._DataGridViewTextBoxColumn59.TextChanged += this.DataGridViewTextBoxColumn59_TextChanged;
                    this._DataGridViewTextBoxColumn59.ValueTypeChanged += this.DataGridViewTextBoxColumn59_ValueTypeChanged;
                }
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn60
        {
            get
            {
                return this._DataGridViewTextBoxColumn60;
            }

            set
            {
                if (this._DataGridViewTextBoxColumn60 != null)
                {
                    this._DataGridViewTextBoxColumn60.HeaderTextChanged -= this.DataGridViewTextBoxColumn60_HeaderTextChanged;
                    this._DataGridViewTextBoxColumn60.TextChanged -= this.DataGridViewTextBoxColumn60_TextChanged;
                    this._DataGridViewTextBoxColumn60.ValueTypeChanged -= this.DataGridViewTextBoxColumn60_ValueTypeChanged;
                }
                this._DataGridViewTextBoxColumn60 = value;
                if (this._DataGridViewTextBoxColumn60 != null)
                {
                    this._DataGridViewTextBoxColumn60.HeaderTextChanged += this.DataGridViewTextBoxColumn60_HeaderTextChanged;
                    this._DataGridViewTextBoxColumn60.TextChanged += this.DataGridViewTextBoxColumn60_TextChanged;
                    this._DataGridViewTextBoxColumn60.ValueTypeChanged += this.DataGridViewTextBoxColumn60_ValueTypeChanged;
                }
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn61
        {
            get
            {
                return this._DataGridViewTextBoxColumn61;
            }

            set
            {
                if (this._DataGridViewTextBoxColumn61 != null)
                {
                    this._DataGridViewTextBoxColumn61.HeaderTextChanged -= this.DataGridViewTextBoxColumn61_HeaderTextChanged;
                    this._DataGridViewTextBoxColumn61.TextChanged -= this.DataGridViewTextBoxColumn61_TextChanged;
                    this._DataGridViewTextBoxColumn61.ValueTypeChanged -= this.DataGridViewTextBoxColumn61_ValueTypeChanged;
                }
                this._DataGridViewTextBoxColumn61 = value;
                if (this._DataGridViewTextBoxColumn61 != null)
                {
                    this._DataGridViewTextBoxColumn61.HeaderTextChanged += this.DataGridViewTextBoxColumn61_HeaderTextChanged;
                    this._DataGridViewTextBoxColumn61.TextChanged += this.DataGridViewTextBoxColumn61_TextChanged;
                    this._DataGridViewTextBoxColumn61.ValueTypeChanged += this.DataGridViewTextBoxColumn61_ValueTypeChanged;
                }
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn62
        {
            get
            {
                return this._DataGridViewTextBoxColumn62;
            }

            set
            {
                this._DataGridViewTextBoxColumn62 = value;
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn63
        {
            get
            {
                return this._DataGridViewTextBoxColumn63;
            }

            set
            {
                if (this._DataGridViewTextBoxColumn63 != null)
                {
                    this._DataGridViewTextBoxColumn63.HeaderTextChanged -= this.DataGridViewTextBoxColumn63_HeaderTextChanged;
                    this._DataGridViewTextBoxColumn63.TextChanged -= this.DataGridViewTextBoxColumn63_TextChanged;
                    this._DataGridViewTextBoxColumn63.ValueTypeChanged -= this.DataGridViewTextBoxColumn63_ValueTypeChanged;
                }
                this._DataGridViewTextBoxColumn63 = value;
                if (this._DataGridViewTextBoxColumn63 != null)
                {
                    this._DataGridViewTextBoxColumn63.HeaderTextChanged += this.DataGridViewTextBoxColumn63_HeaderTextChanged;
                    this._DataGridViewTextBoxColumn63.TextChanged += this.DataGridViewTextBoxColumn63_TextChanged;
                    this._DataGridViewTextBoxColumn63.ValueTypeChanged += this.DataGridViewTextBoxColumn63_ValueTypeChanged;
                }
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn64
        {
            get
            {
                return this._DataGridViewTextBoxColumn64;
            }

            set
            {
                this._DataGridViewTextBoxColumn64 = value;
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn65
        {
            get
            {
                return this._DataGridViewTextBoxColumn65;
            }

            set
            {
                this._DataGridViewTextBoxColumn65 = value;
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn66
        {
            get
            {
                return this._DataGridViewTextBoxColumn66;
            }

            set
            {
                this._DataGridViewTextBoxColumn66 = value;
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn67
        {
            get
            {
                return this._DataGridViewTextBoxColumn67;
            }

            set
            {
                this._DataGridViewTextBoxColumn67 = value;
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn68
        {
            get
            {
                return this._DataGridViewTextBoxColumn68;
            }

            set
            {
                this._DataGridViewTextBoxColumn68 = value;
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn69
        {
            get
            {
                return this._DataGridViewTextBoxColumn69;
            }

            set
            {
                this._DataGridViewTextBoxColumn69 = value;
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn70
        {
            get
            {
                return this._DataGridViewTextBoxColumn70;
            }

            set
            {
                this._DataGridViewTextBoxColumn70 = value;
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn71
        {
            get
            {
                return this._DataGridViewTextBoxColumn71;
            }

            set
            {
                this._DataGridViewTextBoxColumn71 = value;
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn72
        {
            get
            {
                return this._DataGridViewTextBoxColumn72;
            }

            set
            {
                this._DataGridViewTextBoxColumn72 = value;
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn73
        {
            get
            {
                return this._DataGridViewTextBoxColumn73;
            }

            set
            {
                this._DataGridViewTextBoxColumn73 = value;
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn74
        {
            get
            {
                return this._DataGridViewTextBoxColumn74;
            }

            set
            {
                this._DataGridViewTextBoxColumn74 = value;
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn75
        {
            get
            {
                return this._DataGridViewTextBoxColumn75;
            }

            set
            {
                this._DataGridViewTextBoxColumn75 = value;
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn76
        {
            get
            {
                return this._DataGridViewTextBoxColumn76;
            }

            set
            {
                this._DataGridViewTextBoxColumn76 = value;
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn77
        {
            get
            {
                return this._DataGridViewTextBoxColumn77;
            }

            set
            {
                this._DataGridViewTextBoxColumn77 = value;
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn78
        {
            get
            {
                return this._DataGridViewTextBoxColumn78;
            }

            set
            {
                this._DataGridViewTextBoxColumn78 = value;
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn79
        {
            get
            {
                return this._DataGridViewTextBoxColumn79;
            }

            set
            {
                this._DataGridViewTextBoxColumn79 = value;
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn80
        {
            get
            {
                return this._DataGridViewTextBoxColumn80;
            }

            set
            {
                this._DataGridViewTextBoxColumn80 = value;
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn81
        {
            get
            {
                return this._DataGridViewTextBoxColumn81;
            }

            set
            {
                this._DataGridViewTextBoxColumn81 = value;
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn82
        {
            get
            {
                return this._DataGridViewTextBoxColumn82;
            }

            set
            {
                this._DataGridViewTextBoxColumn82 = value;
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn83
        {
            get
            {
                return this._DataGridViewTextBoxColumn83;
            }

            set
            {
                this._DataGridViewTextBoxColumn83 = value;
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn84
        {
            get
            {
                return this._DataGridViewTextBoxColumn84;
            }

            set
            {
                this._DataGridViewTextBoxColumn84 = value;
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn85
        {
            get
            {
                return this._DataGridViewTextBoxColumn85;
            }

            set
            {
                this._DataGridViewTextBoxColumn85 = value;
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn86
        {
            get
            {
                return this._DataGridViewTextBoxColumn86;
            }

            set
            {
                this._DataGridViewTextBoxColumn86 = value;
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn87
        {
            get
            {
                return this._DataGridViewTextBoxColumn87;
            }

            set
            {
                this._DataGridViewTextBoxColumn87 = value;
            }
        }

        internal virtual DordaFen.DordaFenDBDataSetTableAdapters.BranchHeadTblTableAdapter BranchHeadTblTableAdapter
        {
            get
            {
                return this._BranchHeadTblTableAdapter;
            }

            set
            {
                this._BranchHeadTblTableAdapter = value;
            }
        }

        internal virtual global::System.Windows.Forms.BindingSource BranchHeadTblBindingSource
        {
            get
            {
                return this._BranchHeadTblBindingSource;
            }

            set
            {
                this._BranchHeadTblBindingSource = value;
            }
        }

        internal virtual global::System.Windows.Forms.DataGridView BranchHeadTblDataGridView
        {
            get
            {
                return this._BranchHeadTblDataGridView;
            }

            set
            {
                if (this._BranchHeadTblDataGridView != null)
                {
                    this._BranchHeadTblDataGridView.CellContentClick -= this.BranchHeadTblDataGridView_CellContentClick;
                    this._BranchHeadTblDataGridView.CellEndEdit -= this.BranchHeadTblDataGridView_CellEndEdit;
                    this._BranchHeadTblDataGridView.CellDoubleClick -= this.BranchHeadTblDataGridView_CellDoubleClick;
                }
                this._BranchHeadTblDataGridView = value;
                if (this._BranchHeadTblDataGridView != null)
                {
                    this._BranchHeadTblDataGridView.CellContentClick += this.BranchHeadTblDataGridView_CellContentClick;
                    this._BranchHeadTblDataGridView.CellEndEdit += this.BranchHeadTblDataGridView_CellEndEdit;
                    this._BranchHeadTblDataGridView.CellDoubleClick += this.BranchHeadTblDataGridView_CellDoubleClick;
                }
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn89
        {
            get
            {
                return this._DataGridViewTextBoxColumn89;
            }

            set
            {
                this._DataGridViewTextBoxColumn89 = value;
            }
        }

        internal virtual global::System.Windows.Forms.TextBox VoucherNameTextBox
        {
            get
            {
                return this._VoucherNameTextBox;
            }

            set
            {
                if (this._VoucherNameTextBox != null)
                {
                    this._VoucherNameTextBox.TextChanged -= this.VoucherNameTextBox_TextChanged;
                }
                this._VoucherNameTextBox = value;
                if (this._VoucherNameTextBox != null)
                {
                    this._VoucherNameTextBox.TextChanged += this.VoucherNameTextBox_TextChanged;
                }
            }
        }

        internal virtual DordaFen.DordaFenDBDataSetTableAdapters.UsrPrmissTableAdapter UsrPrmissTableAdapter
        {
            get
            {
                return this._UsrPrmissTableAdapter;
            }

            set
            {
                this._UsrPrmissTableAdapter = value;
            }
        }

        internal virtual global::System.Windows.Forms.BindingSource UsrPrmissBindingSource
        {
            get
            {
                return this._UsrPrmissBindingSource;
            }

            set
            {
                this._UsrPrmissBindingSource = value;
            }
        }

        internal virtual DordaFen.DordaFenDBDataSetTableAdapters.UserAcc2TableAdapter UserAcc2TableAdapter
        {
            get
            {
                return this._UserAcc2TableAdapter;
            }

            set
            {
                this._UserAcc2TableAdapter = value;
            }
        }

        internal virtual global::System.Windows.Forms.DataGridView UsrPrmissDataGridView
        {
            get
            {
                return this._UsrPrmissDataGridView;
            }

            set
            {
                if (this._UsrPrmissDataGridView != null)
                {
                    this._UsrPrmissDataGridView.CellValueChanged -= this.UsrPrmissDataGridView_CellValueChanged;
                }
                this._UsrPrmissDataGridView = value;
                if (this._UsrPrmissDataGridView != null)
                {
                    this._UsrPrmissDataGridView.CellValueChanged += this.UsrPrmissDataGridView_CellValueChanged;
                }
            }
        }

        internal virtual global::System.Windows.Forms.BindingSource UserAcc2BindingSource
        {
            get
            {
                return this._UserAcc2BindingSource;
            }

            set
            {
                this._UserAcc2BindingSource = value;
            }
        }

        internal virtual global::System.Windows.Forms.DataGridView UserAcc2DataGridView
        {
            get
            {
                return this._UserAcc2DataGridView;
            }

            set
            {
                if (this._UserAcc2DataGridView != null)
                {
                    this._UserAcc2DataGridView.CellValueChanged -= this.UserAcc2DataGridView_CellValueChanged;
                }
                this._UserAcc2DataGridView = value;
                if (this._UserAcc2DataGridView != null)
                {
                    this._UserAcc2DataGridView.CellValueChanged += this.UserAcc2DataGridView_CellValueChanged;
                }
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn111
        {
            get
            {
                return this._DataGridViewTextBoxColumn111;
            }

            set
            {
                this._DataGridViewTextBoxColumn111 = value;
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn91
        {
            get
            {
                return this._DataGridViewTextBoxColumn91;
            }

            set
            {
                this._DataGridViewTextBoxColumn91 = value;
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn109
        {
            get
            {
                return this._DataGridViewTextBoxColumn109;
            }

            set
            {
                this._DataGridViewTextBoxColumn109 = value;
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn90
        {
            get
            {
                return this._DataGridViewTextBoxColumn90;
            }

            set
            {
                this._DataGridViewTextBoxColumn90 = value;
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn92
        {
            get
            {
                return this._DataGridViewTextBoxColumn92;
            }

            set
            {
                this._DataGridViewTextBoxColumn92 = value;
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn93
        {
            get
            {
                return this._DataGridViewTextBoxColumn93;
            }

            set
            {
                this._DataGridViewTextBoxColumn93 = value;
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn94
        {
            get
            {
                return this._DataGridViewTextBoxColumn94;
            }

            set
            {
                this._DataGridViewTextBoxColumn94 = value;
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn95
        {
            get
            {
                return this._DataGridViewTextBoxColumn95;
            }

            set
            {
                this._DataGridViewTextBoxColumn95 = value;
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn96
        {
            get
            {
                return this._DataGridViewTextBoxColumn96;
            }

            set
            {
                this._DataGridViewTextBoxColumn96 = value;
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn97
        {
            get
            {
                return this._DataGridViewTextBoxColumn97;
            }

            set
            {
                this._DataGridViewTextBoxColumn97 = value;
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn98
        {
            get
            {
                return this._DataGridViewTextBoxColumn98;
            }

            set
            {
                this._DataGridViewTextBoxColumn98 = value;
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn99
        {
            get
            {
                return this._DataGridViewTextBoxColumn99;
            }

            set
            {
                this._DataGridViewTextBoxColumn99 = value;
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn100
        {
            get
            {
                return this._DataGridViewTextBoxColumn100;
            }

            set
            {
                this._DataGridViewTextBoxColumn100 = value;
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn101
        {
            get
            {
                return this._DataGridViewTextBoxColumn101;
            }

            set
            {
                this._DataGridViewTextBoxColumn101 = value;
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn102
        {
            get
            {
                return this._DataGridViewTextBoxColumn102;
            }

            set
            {
                this._DataGridViewTextBoxColumn102 = value;
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn103
        {
            get
            {
                return this._DataGridViewTextBoxColumn103;
            }

            set
            {
                this._DataGridViewTextBoxColumn103 = value;
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn104
        {
            get
            {
                return this._DataGridViewTextBoxColumn104;
            }

            set
            {
                this._DataGridViewTextBoxColumn104 = value;
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn105
        {
            get
            {
                return this._DataGridViewTextBoxColumn105;
            }

            set
            {
                this._DataGridViewTextBoxColumn105 = value;
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn106
        {
            get
            {
                return this._DataGridViewTextBoxColumn106;
            }

            set
            {
                this._DataGridViewTextBoxColumn106 = value;
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn107
        {
            get
            {
                return this._DataGridViewTextBoxColumn107;
            }

            set
            {
                this._DataGridViewTextBoxColumn107 = value;
            }
        }

        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn108
        {
            get
            {
                return this._DataGridViewTextBoxColumn108;
            }

            set
            {
                this._DataGridViewTextBoxColumn108 = value;
            }
        }

        internal virtual global::System.Windows.Forms.BindingSource VoucherNamesTBLBindingSource
        {
            get
            {
                return this._VoucherNamesTBLBindingSource;
            }

            set
            {
                this._VoucherNamesTBLBindingSource = value;
            }
        }

        internal virtual DordaFen.DordaFenDBDataSetTableAdapters.VoucherNamesTBLTableAdapter VoucherNamesTBLTableAdapter
        {
            get
            {
                return this._VoucherNamesTBLTableAdapter;
            }

            set
            {
                this._VoucherNamesTBLTableAdapter = value;
            }
        }

        internal virtual global::System.Windows.Forms.TextBox VoucherNameTextBox1
        {
            get
            {
                return this._VoucherNameTextBox1;
            }

            set
            {
                if (this._VoucherNameTextBox1 != null)
                {
                    this._VoucherNameTextBox1.TextChanged -= this.VoucherNameTextBox1_TextChanged;
                }
                this._VoucherNameTextBox1 = value;
                if (this._VoucherNameTextBox1 != null)
                {
                    this._VoucherNameTextBox1.TextChanged += this.VoucherNameTextBox1_TextChanged;
                }
            }
        }

        internal virtual global::System.Windows.Forms.TextBox VcTypeTextBox
        {
            get
            {
                return this._VcTypeTextBox;
            }

            set
            {
                if (this._VcTypeTextBox != null)
                {
                    this._VcTypeTextBox.TextChanged -= this.NameTextBox_TextChanged;
                }
                this._VcTypeTextBox = value;
                if (this._VcTypeTextBox != null)
                {
                    this._VcTypeTextBox.TextChanged += this.NameTextBox_TextChanged;
                }
            }
        }

        internal virtual global::System.Windows.Forms.TextBox pernewtxt
        {
            get
            {
                return this._pernewtxt;
            }

            set
            {
                if (this._pernewtxt != null)
                {
                    this._pernewtxt.TextChanged -= this.pernewtxt_TextChanged;
                }
                this._pernewtxt = value;
                if (this._pernewtxt != null)
                {
                    this._pernewtxt.TextChanged += this.pernewtxt_TextChanged;
                }
            }
        }

        internal virtual global::System.Windows.Forms.TextBox VoucherTypeVCTextBox
        {
            get
            {
                return this._VoucherTypeVCTextBox;
            }

            set
            {
                this._VoucherTypeVCTextBox = value;
            }
        }

        private global::System.ComponentModel.IContainer components;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("Button4")]
        private global::System.Windows.Forms.Button _Button4;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("MoveLbl")]
        private global::System.Windows.Forms.Label _MoveLbl;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("RectangleShape2")]
        private global::Microsoft.VisualBasic.PowerPacks.RectangleShape _RectangleShape2;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("ShapeContainer1")]
        private global::Microsoft.VisualBasic.PowerPacks.ShapeContainer _ShapeContainer1;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("Button8")]
        private global::System.Windows.Forms.Button _Button8;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("Button7")]
        private global::System.Windows.Forms.Button _Button7;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("VoucherTypeCombo")]
        private global::System.Windows.Forms.ComboBox _VoucherTypeCombo;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("SaveBtn2")]
        private global::System.Windows.Forms.Button _SaveBtn2;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("VoucherName")]
        private global::System.Windows.Forms.TextBox _VoucherName;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DordaFenDBDataSet")]
        private global::DordaFen.DordaFenDBDataSet _DordaFenDBDataSet;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("VoucherSettingTBLBindingSource")]
        private global::System.Windows.Forms.BindingSource _VoucherSettingTBLBindingSource;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("VoucherSettingTBLTableAdapter")]
        private global::DordaFen.DordaFenDBDataSetTableAdapters.VoucherSettingTBLTableAdapter _VoucherSettingTBLTableAdapter;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("TableAdapterManager")]
        private global::DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager _TableAdapterManager;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("VoucherSettingTBLBindingNavigator")]
        private global::System.Windows.Forms.BindingNavigator _VoucherSettingTBLBindingNavigator;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("BindingNavigatorAddNewItem")]
        private global::System.Windows.Forms.ToolStripButton _BindingNavigatorAddNewItem;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("BindingNavigatorCountItem")]
        private global::System.Windows.Forms.ToolStripLabel _BindingNavigatorCountItem;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("BindingNavigatorDeleteItem")]
        private global::System.Windows.Forms.ToolStripButton _BindingNavigatorDeleteItem;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("BindingNavigatorMoveFirstItem")]
        private global::System.Windows.Forms.ToolStripButton _BindingNavigatorMoveFirstItem;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("BindingNavigatorMovePreviousItem")]
        private global::System.Windows.Forms.ToolStripButton _BindingNavigatorMovePreviousItem;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("BindingNavigatorSeparator")]
        private global::System.Windows.Forms.ToolStripSeparator _BindingNavigatorSeparator;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("BindingNavigatorPositionItem")]
        private global::System.Windows.Forms.ToolStripTextBox _BindingNavigatorPositionItem;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("BindingNavigatorSeparator1")]
        private global::System.Windows.Forms.ToolStripSeparator _BindingNavigatorSeparator1;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("BindingNavigatorMoveNextItem")]
        private global::System.Windows.Forms.ToolStripButton _BindingNavigatorMoveNextItem;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("BindingNavigatorMoveLastItem")]
        private global::System.Windows.Forms.ToolStripButton _BindingNavigatorMoveLastItem;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("BindingNavigatorSeparator2")]
        private global::System.Windows.Forms.ToolStripSeparator _BindingNavigatorSeparator2;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("VoucherSettingTBLBindingNavigatorSaveItem")]
        private global::System.Windows.Forms.ToolStripButton _VoucherSettingTBLBindingNavigatorSaveItem;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("VoucherSettingTBLDataGridView")]
        private global::System.Windows.Forms.DataGridView _VoucherSettingTBLDataGridView;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn1")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn1;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn2")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn2;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn3")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn3;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn4")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn4;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn5")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn5;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn6")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn6;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn7")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn7;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn8")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn8;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn9")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn9;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn10")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn10;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn11")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn11;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn12")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn12;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn13")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn13;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn14")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn14;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn15")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn15;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn16")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn16;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn17")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn17;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn18")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn18;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn19")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn19;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn20")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn20;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn21")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn21;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn22")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn22;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn23")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn23;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn24")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn24;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn25")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn25;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn26")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn26;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn27")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn27;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn28")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn28;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn29")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn29;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn30")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn30;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn31")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn31;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn32")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn32;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn33")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn33;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn34")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn34;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn35")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn35;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn36")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn36;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn37")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn37;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn38")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn38;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn39")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn39;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn40")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn40;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn41")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn41;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn42")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn42;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn43")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn43;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn44")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn44;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn45")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn45;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn46")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn46;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn47")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn47;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn48")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn48;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn49")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn49;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn50")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn50;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn51")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn51;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn52")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn52;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn53")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn53;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn54")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn54;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn55")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn55;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn56")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn56;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn57")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn57;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn58")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn58;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn59")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn59;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn60")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn60;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn61")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn61;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn62")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn62;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn63")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn63;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn64")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn64;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn65")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn65;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn66")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn66;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn67")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn67;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn68")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn68;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn69")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn69;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn70")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn70;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn71")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn71;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn72")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn72;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn73")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn73;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn74")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn74;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn75")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn75;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn76")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn76;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn77")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn77;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn78")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn78;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn79")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn79;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn80")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn80;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn81")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn81;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn82")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn82;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn83")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn83;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn84")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn84;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn85")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn85;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn86")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn86;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn87")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn87;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("BranchHeadTblTableAdapter")]
        private global::DordaFen.DordaFenDBDataSetTableAdapters.BranchHeadTblTableAdapter _BranchHeadTblTableAdapter;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("BranchHeadTblBindingSource")]
        private global::System.Windows.Forms.BindingSource _BranchHeadTblBindingSource;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("BranchHeadTblDataGridView")]
        private global::System.Windows.Forms.DataGridView _BranchHeadTblDataGridView;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn89")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn89;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("VoucherNameTextBox")]
        private global::System.Windows.Forms.TextBox _VoucherNameTextBox;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("UsrPrmissTableAdapter")]
        private global::DordaFen.DordaFenDBDataSetTableAdapters.UsrPrmissTableAdapter _UsrPrmissTableAdapter;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("UsrPrmissBindingSource")]
        private global::System.Windows.Forms.BindingSource _UsrPrmissBindingSource;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("UserAcc2TableAdapter")]
        private global::DordaFen.DordaFenDBDataSetTableAdapters.UserAcc2TableAdapter _UserAcc2TableAdapter;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("UsrPrmissDataGridView")]
        private global::System.Windows.Forms.DataGridView _UsrPrmissDataGridView;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("UserAcc2BindingSource")]
        private global::System.Windows.Forms.BindingSource _UserAcc2BindingSource;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("UserAcc2DataGridView")]
        private global::System.Windows.Forms.DataGridView _UserAcc2DataGridView;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn111")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn111;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn91")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn91;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn109")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn109;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn90")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn90;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn92")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn92;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn93")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn93;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn94")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn94;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn95")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn95;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn96")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn96;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn97")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn97;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn98")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn98;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn99")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn99;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn100")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn100;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn101")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn101;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn102")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn102;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn103")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn103;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn104")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn104;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn105")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn105;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn106")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn106;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn107")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn107;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn108")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn108;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("VoucherNamesTBLBindingSource")]
        private global::System.Windows.Forms.BindingSource _VoucherNamesTBLBindingSource;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("VoucherNamesTBLTableAdapter")]
        private global::DordaFen.DordaFenDBDataSetTableAdapters.VoucherNamesTBLTableAdapter _VoucherNamesTBLTableAdapter;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("VoucherNameTextBox1")]
        private global::System.Windows.Forms.TextBox _VoucherNameTextBox1;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("VcTypeTextBox")]
        private global::System.Windows.Forms.TextBox _VcTypeTextBox;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("pernewtxt")]
        private global::System.Windows.Forms.TextBox _pernewtxt;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("VoucherTypeVCTextBox")]
        private global::System.Windows.Forms.TextBox _VoucherTypeVCTextBox;

        private global::System.Data.SqlClient.SqlConnection con21;

        private global::System.Data.SqlClient.SqlCommand cmd21;

        bool drag;

        int mousex;

        int mousey;
    }
}
