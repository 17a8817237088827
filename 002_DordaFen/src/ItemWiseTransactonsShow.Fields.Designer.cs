namespace DordaFen;

public partial class ItemWiseTransactonsShow : global::System.Windows.Forms.Form {
	internal virtual global::DordaFen.DordaFenDBDataSet DordaFenDBDataSet { get => _DordaFenDBDataSet; [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set => _DordaFenDBDataSet = value; }

	internal virtual global::System.Windows.Forms.BindingSource CLTraItmRptBindingSource { get => _CLTraItmRptBindingSource; [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set => _CLTraItmRptBindingSource = value; }

	internal virtual global::DordaFen.DordaFenDBDataSetTableAdapters.CLTraItmRptTableAdapter CLTraItmRptTableAdapter { get => _CLTraItmRptTableAdapter; [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set => _CLTraItmRptTableAdapter = value; }

	internal virtual global::DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager TableAdapterManager { get => _TableAdapterManager; [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set => _TableAdapterManager = value; }

	internal virtual global::System.Windows.Forms.BindingNavigator CLTraItmRptBindingNavigator { get => _CLTraItmRptBindingNavigator; [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set => _CLTraItmRptBindingNavigator = value; }

	internal virtual global::System.Windows.Forms.ToolStripButton BindingNavigatorAddNewItem { get => _BindingNavigatorAddNewItem; [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set => _BindingNavigatorAddNewItem = value; }

	internal virtual global::System.Windows.Forms.ToolStripLabel BindingNavigatorCountItem { get => _BindingNavigatorCountItem; [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set => _BindingNavigatorCountItem = value; }

	internal virtual global::System.Windows.Forms.ToolStripButton BindingNavigatorDeleteItem { get => _BindingNavigatorDeleteItem; [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set => _BindingNavigatorDeleteItem = value; }

	internal virtual global::System.Windows.Forms.ToolStripButton BindingNavigatorMoveFirstItem { get => _BindingNavigatorMoveFirstItem; [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set => _BindingNavigatorMoveFirstItem = value; }

	internal virtual global::System.Windows.Forms.ToolStripButton BindingNavigatorMovePreviousItem { get => _BindingNavigatorMovePreviousItem; [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set => _BindingNavigatorMovePreviousItem = value; }

	internal virtual global::System.Windows.Forms.ToolStripSeparator BindingNavigatorSeparator { get => _BindingNavigatorSeparator; [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set => _BindingNavigatorSeparator = value; }

	internal virtual global::System.Windows.Forms.ToolStripTextBox BindingNavigatorPositionItem { get => _BindingNavigatorPositionItem; [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set => _BindingNavigatorPositionItem = value; }

	internal virtual global::System.Windows.Forms.ToolStripSeparator BindingNavigatorSeparator1 { get => _BindingNavigatorSeparator1; [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set => _BindingNavigatorSeparator1 = value; }

	internal virtual global::System.Windows.Forms.ToolStripButton BindingNavigatorMoveNextItem { get => _BindingNavigatorMoveNextItem; [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set => _BindingNavigatorMoveNextItem = value; }

	internal virtual global::System.Windows.Forms.ToolStripButton BindingNavigatorMoveLastItem { get => _BindingNavigatorMoveLastItem; [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set => _BindingNavigatorMoveLastItem = value; }

	internal virtual global::System.Windows.Forms.ToolStripSeparator BindingNavigatorSeparator2 { get => _BindingNavigatorSeparator2; [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set => _BindingNavigatorSeparator2 = value; }

	internal virtual global::System.Windows.Forms.ToolStripButton CLTraItmRptBindingNavigatorSaveItem {
		get => _CLTraItmRptBindingNavigatorSaveItem;
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set {
			global::System.EventHandler val = (sender, e) => CLTraItmRptBindingNavigatorSaveItem_Click(sender, e);
			global::System.Windows.Forms.ToolStripButton clTraItmRptBindingNavigatorSaveItem = _CLTraItmRptBindingNavigatorSaveItem;
			if (clTraItmRptBindingNavigatorSaveItem != null) {
				clTraItmRptBindingNavigatorSaveItem.Click -= val;
			}
			_CLTraItmRptBindingNavigatorSaveItem = value;
			clTraItmRptBindingNavigatorSaveItem = _CLTraItmRptBindingNavigatorSaveItem;
			if (clTraItmRptBindingNavigatorSaveItem != null) {
				clTraItmRptBindingNavigatorSaveItem.Click += val;
			}
		}
	}

	internal virtual global::System.Windows.Forms.DataGridView CLTraItmRptDataGridView { get => _CLTraItmRptDataGridView; [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set => _CLTraItmRptDataGridView = value; }

	internal virtual global::System.Windows.Forms.CheckBox CheckBox1 {
		get => _CheckBox1;
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set {
			global::System.EventHandler val = (sender, e) => CheckBox1_CheckedChanged(sender, e);
			global::System.Windows.Forms.CheckBox checkBox = _CheckBox1;
			if (checkBox != null) {
				checkBox.CheckedChanged -= val;
			}
			_CheckBox1 = value;
			checkBox = _CheckBox1;
			if (checkBox != null) {
				checkBox.CheckedChanged += val;
			}
		}
	}

	internal virtual global::System.Windows.Forms.CheckBox CheckBox2 {
		get => _CheckBox2;
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set {
			global::System.EventHandler val = (sender, e) => CheckBox2_CheckedChanged(sender, e);
			global::System.Windows.Forms.CheckBox checkBox = _CheckBox2;
			if (checkBox != null) {
				checkBox.CheckedChanged -= val;
			}
			_CheckBox2 = value;
			checkBox = _CheckBox2;
			if (checkBox != null) {
				checkBox.CheckedChanged += val;
			}
		}
	}

	internal virtual global::System.Windows.Forms.CheckBox CheckBox3 {
		get => _CheckBox3;
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set {
			global::System.EventHandler val = (sender, e) => CheckBox3_CheckedChanged(sender, e);
			global::System.Windows.Forms.CheckBox checkBox = _CheckBox3;
			if (checkBox != null) {
				checkBox.CheckedChanged -= val;
			}
			_CheckBox3 = value;
			checkBox = _CheckBox3;
			if (checkBox != null) {
				checkBox.CheckedChanged += val;
			}
		}
	}

	internal virtual global::System.Windows.Forms.CheckBox CheckBox4 {
		get => _CheckBox4;
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set {
			global::System.EventHandler val = (sender, e) => CheckBox4_CheckedChanged(sender, e);
			global::System.Windows.Forms.CheckBox checkBox = _CheckBox4;
			if (checkBox != null) {
				checkBox.CheckedChanged -= val;
			}
			_CheckBox4 = value;
			checkBox = _CheckBox4;
			if (checkBox != null) {
				checkBox.CheckedChanged += val;
			}
		}
	}

	internal virtual global::System.Windows.Forms.CheckBox CheckBox5 {
		get => _CheckBox5;
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set {
			global::System.EventHandler val = (sender, e) => CheckBox5_CheckedChanged(sender, e);
			global::System.Windows.Forms.CheckBox checkBox = _CheckBox5;
			if (checkBox != null) {
				checkBox.CheckedChanged -= val;
			}
			_CheckBox5 = value;
			checkBox = _CheckBox5;
			if (checkBox != null) {
				checkBox.CheckedChanged += val;
			}
		}
	}

	internal virtual global::System.Windows.Forms.CheckBox CheckBox6 {
		get => _CheckBox6;
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set {
			global::System.EventHandler val = (sender, e) => CheckBox6_CheckedChanged(sender, e);
			global::System.Windows.Forms.CheckBox checkBox = _CheckBox6;
			if (checkBox != null) {
				checkBox.CheckedChanged -= val;
			}
			_CheckBox6 = value;
			checkBox = _CheckBox6;
			if (checkBox != null) {
				checkBox.CheckedChanged += val;
			}
		}
	}

	internal virtual global::System.Windows.Forms.CheckBox CheckBox7 {
		get => _CheckBox7;
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set {
			global::System.EventHandler val = (sender, e) => CheckBox7_CheckedChanged(sender, e);
			global::System.Windows.Forms.CheckBox checkBox = _CheckBox7;
			if (checkBox != null) {
				checkBox.CheckedChanged -= val;
			}
			_CheckBox7 = value;
			checkBox = _CheckBox7;
			if (checkBox != null) {
				checkBox.CheckedChanged += val;
			}
		}
	}

	internal virtual global::System.Windows.Forms.CheckBox CheckBox8 {
		get => _CheckBox8;
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set {
			global::System.EventHandler val = (sender, e) => CheckBox8_CheckedChanged(sender, e);
			global::System.Windows.Forms.CheckBox checkBox = _CheckBox8;
			if (checkBox != null) {
				checkBox.CheckedChanged -= val;
			}
			_CheckBox8 = value;
			checkBox = _CheckBox8;
			if (checkBox != null) {
				checkBox.CheckedChanged += val;
			}
		}
	}

	internal virtual global::System.Windows.Forms.CheckBox CheckBox9 {
		get => _CheckBox9;
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set {
			global::System.EventHandler val = (sender, e) => CheckBox9_CheckedChanged(sender, e);
			global::System.Windows.Forms.CheckBox checkBox = _CheckBox9;
			if (checkBox != null) {
				checkBox.CheckedChanged -= val;
			}
			_CheckBox9 = value;
			checkBox = _CheckBox9;
			if (checkBox != null) {
				checkBox.CheckedChanged += val;
			}
		}
	}

	internal virtual global::System.Windows.Forms.CheckBox CheckBox10 {
		get => _CheckBox10;
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set {
			global::System.EventHandler val = (sender, e) => CheckBox10_CheckedChanged(sender, e);
			global::System.Windows.Forms.CheckBox checkBox = _CheckBox10;
			if (checkBox != null) {
				checkBox.CheckedChanged -= val;
			}
			_CheckBox10 = value;
			checkBox = _CheckBox10;
			if (checkBox != null) {
				checkBox.CheckedChanged += val;
			}
		}
	}

	internal virtual global::System.Windows.Forms.CheckBox CheckBox11 {
		get => _CheckBox11;
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set {
			global::System.EventHandler val = (sender, e) => CheckBox11_CheckedChanged(sender, e);
			global::System.Windows.Forms.CheckBox checkBox = _CheckBox11;
			if (checkBox != null) {
				checkBox.CheckedChanged -= val;
			}
			_CheckBox11 = value;
			checkBox = _CheckBox11;
			if (checkBox != null) {
				checkBox.CheckedChanged += val;
			}
		}
	}

	internal virtual global::System.Windows.Forms.CheckBox CheckBox12 {
		get => _CheckBox12;
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set {
			global::System.EventHandler val = (sender, e) => CheckBox12_CheckedChanged(sender, e);
			global::System.Windows.Forms.CheckBox checkBox = _CheckBox12;
			if (checkBox != null) {
				checkBox.CheckedChanged -= val;
			}
			_CheckBox12 = value;
			checkBox = _CheckBox12;
			if (checkBox != null) {
				checkBox.CheckedChanged += val;
			}
		}
	}

	internal virtual global::System.Windows.Forms.CheckBox CheckBox13 {
		get => _CheckBox13;
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set {
			global::System.EventHandler val = (sender, e) => CheckBox13_CheckedChanged(sender, e);
			global::System.Windows.Forms.CheckBox checkBox = _CheckBox13;
			if (checkBox != null) {
				checkBox.CheckedChanged -= val;
			}
			_CheckBox13 = value;
			checkBox = _CheckBox13;
			if (checkBox != null) {
				checkBox.CheckedChanged += val;
			}
		}
	}

	internal virtual global::System.Windows.Forms.CheckBox CheckBox14 {
		get => _CheckBox14;
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set {
			global::System.EventHandler val = (sender, e) => CheckBox14_CheckedChanged(sender, e);
			global::System.Windows.Forms.CheckBox checkBox = _CheckBox14;
			if (checkBox != null) {
				checkBox.CheckedChanged -= val;
			}
			_CheckBox14 = value;
			checkBox = _CheckBox14;
			if (checkBox != null) {
				checkBox.CheckedChanged += val;
			}
		}
	}

	internal virtual global::System.Windows.Forms.CheckBox CheckBox15 {
		get => _CheckBox15;
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set {
			global::System.EventHandler val = (sender, e) => CheckBox15_CheckedChanged(sender, e);
			global::System.Windows.Forms.CheckBox checkBox = _CheckBox15;
			if (checkBox != null) {
				checkBox.CheckedChanged -= val;
			}
			_CheckBox15 = value;
			checkBox = _CheckBox15;
			if (checkBox != null) {
				checkBox.CheckedChanged += val;
			}
		}
	}

	internal virtual global::System.Windows.Forms.CheckBox CheckBox16 {
		get => _CheckBox16;
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set {
			global::System.EventHandler val = (sender, e) => CheckBox16_CheckedChanged(sender, e);
			global::System.Windows.Forms.CheckBox checkBox = _CheckBox16;
			if (checkBox != null) {
				checkBox.CheckedChanged -= val;
			}
			_CheckBox16 = value;
			checkBox = _CheckBox16;
			if (checkBox != null) {
				checkBox.CheckedChanged += val;
			}
		}
	}

	internal virtual global::System.Windows.Forms.CheckBox CheckBox17 {
		get => _CheckBox17;
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set {
			global::System.EventHandler val = (sender, e) => CheckBox17_CheckedChanged(sender, e);
			global::System.Windows.Forms.CheckBox checkBox = _CheckBox17;
			if (checkBox != null) {
				checkBox.CheckedChanged -= val;
			}
			_CheckBox17 = value;
			checkBox = _CheckBox17;
			if (checkBox != null) {
				checkBox.CheckedChanged += val;
			}
		}
	}

	internal virtual global::System.Windows.Forms.CheckBox CheckBox18 {
		get => _CheckBox18;
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set {
			global::System.EventHandler val = (sender, e) => CheckBox18_CheckedChanged(sender, e);
			global::System.Windows.Forms.CheckBox checkBox = _CheckBox18;
			if (checkBox != null) {
				checkBox.CheckedChanged -= val;
			}
			_CheckBox18 = value;
			checkBox = _CheckBox18;
			if (checkBox != null) {
				checkBox.CheckedChanged += val;
			}
		}
	}

	internal virtual global::System.Windows.Forms.CheckBox CheckBox19 {
		get => _CheckBox19;
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set {
			global::System.EventHandler val = (sender, e) => CheckBox19_CheckedChanged(sender, e);
			global::System.Windows.Forms.CheckBox checkBox = _CheckBox19;
			if (checkBox != null) {
				checkBox.CheckedChanged -= val;
			}
			_CheckBox19 = value;
			checkBox = _CheckBox19;
			if (checkBox != null) {
				checkBox.CheckedChanged += val;
			}
		}
	}

	internal virtual global::System.Windows.Forms.CheckBox CheckBox20 {
		get => _CheckBox20;
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set {
			global::System.EventHandler val = (sender, e) => CheckBox20_CheckedChanged(sender, e);
			global::System.Windows.Forms.CheckBox checkBox = _CheckBox20;
			if (checkBox != null) {
				checkBox.CheckedChanged -= val;
			}
			_CheckBox20 = value;
			checkBox = _CheckBox20;
			if (checkBox != null) {
				checkBox.CheckedChanged += val;
			}
		}
	}

	internal virtual global::System.Windows.Forms.CheckBox CheckBox21 {
		get => _CheckBox21;
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set {
			global::System.EventHandler val = (sender, e) => CheckBox21_CheckedChanged(sender, e);
			global::System.Windows.Forms.CheckBox checkBox = _CheckBox21;
			if (checkBox != null) {
				checkBox.CheckedChanged -= val;
			}
			_CheckBox21 = value;
			checkBox = _CheckBox21;
			if (checkBox != null) {
				checkBox.CheckedChanged += val;
			}
		}
	}

	internal virtual global::System.Windows.Forms.CheckBox CheckBox22 {
		get => _CheckBox22;
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set {
			global::System.EventHandler val = (sender, e) => CheckBox22_CheckedChanged(sender, e);
			global::System.Windows.Forms.CheckBox checkBox = _CheckBox22;
			if (checkBox != null) {
				checkBox.CheckedChanged -= val;
			}
			_CheckBox22 = value;
			checkBox = _CheckBox22;
			if (checkBox != null) {
				checkBox.CheckedChanged += val;
			}
		}
	}

	internal virtual global::System.Windows.Forms.CheckBox CheckBox23 {
		get => _CheckBox23;
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set {
			global::System.EventHandler val = (sender, e) => CheckBox23_CheckedChanged(sender, e);
			global::System.Windows.Forms.CheckBox checkBox = _CheckBox23;
			if (checkBox != null) {
				checkBox.CheckedChanged -= val;
			}
			_CheckBox23 = value;
			checkBox = _CheckBox23;
			if (checkBox != null) {
				checkBox.CheckedChanged += val;
			}
		}
	}

	internal virtual global::System.Windows.Forms.CheckBox CheckBox24 {
		get => _CheckBox24;
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set {
			global::System.EventHandler val = (sender, e) => CheckBox24_CheckedChanged(sender, e);
			global::System.Windows.Forms.CheckBox checkBox = _CheckBox24;
			if (checkBox != null) {
				checkBox.CheckedChanged -= val;
			}
			_CheckBox24 = value;
			checkBox = _CheckBox24;
			if (checkBox != null) {
				checkBox.CheckedChanged += val;
			}
		}
	}

	internal virtual global::System.Windows.Forms.CheckBox CheckBox25 {
		get => _CheckBox25;
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set {
			global::System.EventHandler val = (sender, e) => CheckBox25_CheckedChanged(sender, e);
			global::System.Windows.Forms.CheckBox checkBox = _CheckBox25;
			if (checkBox != null) {
				checkBox.CheckedChanged -= val;
			}
			_CheckBox25 = value;
			checkBox = _CheckBox25;
			if (checkBox != null) {
				checkBox.CheckedChanged += val;
			}
		}
	}

	internal virtual global::System.Windows.Forms.CheckBox CheckBox26 {
		get => _CheckBox26;
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set {
			global::System.EventHandler val = (sender, e) => CheckBox26_CheckedChanged(sender, e);
			global::System.Windows.Forms.CheckBox checkBox = _CheckBox26;
			if (checkBox != null) {
				checkBox.CheckedChanged -= val;
			}
			_CheckBox26 = value;
			checkBox = _CheckBox26;
			if (checkBox != null) {
				checkBox.CheckedChanged += val;
			}
		}
	}

	internal virtual global::System.Windows.Forms.CheckBox CheckBox27 {
		get => _CheckBox27;
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set {
			global::System.EventHandler val = (sender, e) => CheckBox27_CheckedChanged(sender, e);
			global::System.Windows.Forms.CheckBox checkBox = _CheckBox27;
			if (checkBox != null) {
				checkBox.CheckedChanged -= val;
			}
			_CheckBox27 = value;
			checkBox = _CheckBox27;
			if (checkBox != null) {
				checkBox.CheckedChanged += val;
			}
		}
	}

	internal virtual global::System.Windows.Forms.CheckBox CheckBox28 {
		get => _CheckBox28;
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set {
			global::System.EventHandler val = (sender, e) => CheckBox28_CheckedChanged(sender, e);
			global::System.Windows.Forms.CheckBox checkBox = _CheckBox28;
			if (checkBox != null) {
				checkBox.CheckedChanged -= val;
			}
			_CheckBox28 = value;
			checkBox = _CheckBox28;
			if (checkBox != null) {
				checkBox.CheckedChanged += val;
			}
		}
	}

	internal virtual global::System.Windows.Forms.CheckBox CheckBox29 {
		get => _CheckBox29;
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set {
			global::System.EventHandler val = (sender, e) => CheckBox29_CheckedChanged(sender, e);
			global::System.Windows.Forms.CheckBox checkBox = _CheckBox29;
			if (checkBox != null) {
				checkBox.CheckedChanged -= val;
			}
			_CheckBox29 = value;
			checkBox = _CheckBox29;
			if (checkBox != null) {
				checkBox.CheckedChanged += val;
			}
		}
	}

	internal virtual global::System.Windows.Forms.CheckBox CheckBox30 {
		get => _CheckBox30;
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set {
			global::System.EventHandler val = (sender, e) => CheckBox30_CheckedChanged(sender, e);
			global::System.Windows.Forms.CheckBox checkBox = _CheckBox30;
			if (checkBox != null) {
				checkBox.CheckedChanged -= val;
			}
			_CheckBox30 = value;
			checkBox = _CheckBox30;
			if (checkBox != null) {
				checkBox.CheckedChanged += val;
			}
		}
	}

	internal virtual global::System.Windows.Forms.CheckBox CheckBox31 {
		get => _CheckBox31;
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set {
			global::System.EventHandler val = (sender, e) => CheckBox31_CheckedChanged(sender, e);
			global::System.Windows.Forms.CheckBox checkBox = _CheckBox31;
			if (checkBox != null) {
				checkBox.CheckedChanged -= val;
			}
			_CheckBox31 = value;
			checkBox = _CheckBox31;
			if (checkBox != null) {
				checkBox.CheckedChanged += val;
			}
		}
	}

	internal virtual global::System.Windows.Forms.CheckBox CheckBox32 {
		get => _CheckBox32;
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set {
			global::System.EventHandler val = (sender, e) => CheckBox32_CheckedChanged(sender, e);
			global::System.Windows.Forms.CheckBox checkBox = _CheckBox32;
			if (checkBox != null) {
				checkBox.CheckedChanged -= val;
			}
			_CheckBox32 = value;
			checkBox = _CheckBox32;
			if (checkBox != null) {
				checkBox.CheckedChanged += val;
			}
		}
	}

	internal virtual global::System.Windows.Forms.CheckBox CheckBox33 {
		get => _CheckBox33;
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set {
			global::System.EventHandler val = (sender, e) => CheckBox33_CheckedChanged(sender, e);
			global::System.Windows.Forms.CheckBox checkBox = _CheckBox33;
			if (checkBox != null) {
				checkBox.CheckedChanged -= val;
			}
			_CheckBox33 = value;
			checkBox = _CheckBox33;
			if (checkBox != null) {
				checkBox.CheckedChanged += val;
			}
		}
	}
}
