using System.Windows.Forms;
using Microsoft.VisualBasic.CompilerServices;
namespace DordaFen
{
	public partial class SearchVoucherFrm : System.Windows.Forms.Form
	{
		internal virtual System.Windows.Forms.ToolStripLabel MSVoucherNameToolStripLabel4 {
			get { return _MSVoucherNameToolStripLabel4; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set { _MSVoucherNameToolStripLabel4 = value; }
		}
		internal virtual System.Windows.Forms.ToolStripTextBox MSVoucherNameToolStripTextBox4 {
			get { return _MSVoucherNameToolStripTextBox4; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set { _MSVoucherNameToolStripTextBox4 = value; }
		}
		internal virtual System.Windows.Forms.ToolStripLabel MSRef3ToolStripLabel {
			get { return _MSRef3ToolStripLabel; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set { _MSRef3ToolStripLabel = value; }
		}
		internal virtual System.Windows.Forms.ToolStripTextBox MSRef3ToolStripTextBox {
			get { return _MSRef3ToolStripTextBox; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set { _MSRef3ToolStripTextBox = value; }
		}
		internal virtual System.Windows.Forms.ToolStripButton FillByMSRef3ToolStripButton {
			get { return _FillByMSRef3ToolStripButton; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set {
				System.EventHandler handler = FillByMSRef3ToolStripButton_Click;
				ToolStripButton temp = _FillByMSRef3ToolStripButton;
				if (temp != null)
					temp.Click -= handler;
				_FillByMSRef3ToolStripButton = value;
				temp = _FillByMSRef3ToolStripButton;
				if (temp != null)
					temp.Click += handler;
			}
		}
		internal virtual ToolStrip FillByMSRef4ToolStrip {
			get { return _FillByMSRef4ToolStrip; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set { _FillByMSRef4ToolStrip = value; }
		}
		internal virtual System.Windows.Forms.ToolStripLabel MSBranchToolStripLabel5 {
			get { return _MSBranchToolStripLabel5; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set { _MSBranchToolStripLabel5 = value; }
		}
		internal virtual System.Windows.Forms.ToolStripTextBox MSBranchToolStripTextBox5 {
			get { return _MSBranchToolStripTextBox5; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set { _MSBranchToolStripTextBox5 = value; }
		}
		internal virtual System.Windows.Forms.ToolStripLabel MSVoucherNameToolStripLabel5 {
			get { return _MSVoucherNameToolStripLabel5; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set { _MSVoucherNameToolStripLabel5 = value; }
		}
		internal virtual System.Windows.Forms.ToolStripTextBox MSVoucherNameToolStripTextBox5 {
			get { return _MSVoucherNameToolStripTextBox5; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set { _MSVoucherNameToolStripTextBox5 = value; }
		}
		internal virtual System.Windows.Forms.ToolStripLabel MSRef4ToolStripLabel {
			get { return _MSRef4ToolStripLabel; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set { _MSRef4ToolStripLabel = value; }
		}
		internal virtual System.Windows.Forms.ToolStripTextBox MSRef4ToolStripTextBox {
			get { return _MSRef4ToolStripTextBox; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set { _MSRef4ToolStripTextBox = value; }
		}
		internal virtual System.Windows.Forms.ToolStripButton FillByMSRef4ToolStripButton {
			get { return _FillByMSRef4ToolStripButton; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set {
				System.EventHandler handler = FillByMSRef4ToolStripButton_Click;
				ToolStripButton temp = _FillByMSRef4ToolStripButton;
				if (temp != null)
					temp.Click -= handler;
				_FillByMSRef4ToolStripButton = value;
				temp = _FillByMSRef4ToolStripButton;
				if (temp != null)
					temp.Click += handler;
			}
		}
		internal virtual ToolStrip FillByMSRef5ToolStrip {
			get { return _FillByMSRef5ToolStrip; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set { _FillByMSRef5ToolStrip = value; }
		}
		internal virtual System.Windows.Forms.ToolStripLabel MSBranchToolStripLabel6 {
			get { return _MSBranchToolStripLabel6; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set { _MSBranchToolStripLabel6 = value; }
		}
		internal virtual System.Windows.Forms.ToolStripTextBox MSBranchToolStripTextBox6 {
			get { return _MSBranchToolStripTextBox6; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set { _MSBranchToolStripTextBox6 = value; }
		}
		internal virtual System.Windows.Forms.ToolStripLabel MSVoucherNameToolStripLabel6 {
			get { return _MSVoucherNameToolStripLabel6; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set { _MSVoucherNameToolStripLabel6 = value; }
		}
		internal virtual System.Windows.Forms.ToolStripTextBox MSVoucherNameToolStripTextBox6 {
			get { return _MSVoucherNameToolStripTextBox6; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set { _MSVoucherNameToolStripTextBox6 = value; }
		}
		internal virtual System.Windows.Forms.ToolStripLabel MSRef5ToolStripLabel {
			get { return _MSRef5ToolStripLabel; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set { _MSRef5ToolStripLabel = value; }
		}
		internal virtual System.Windows.Forms.ToolStripTextBox MSRef5ToolStripTextBox {
			get { return _MSRef5ToolStripTextBox; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set { _MSRef5ToolStripTextBox = value; }
		}
		internal virtual System.Windows.Forms.ToolStripButton FillByMSRef5ToolStripButton {
			get { return _FillByMSRef5ToolStripButton; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set {
				System.EventHandler handler = FillByMSRef5ToolStripButton_Click;
				ToolStripButton temp = _FillByMSRef5ToolStripButton;
				if (temp != null)
					temp.Click -= handler;
				_FillByMSRef5ToolStripButton = value;
				temp = _FillByMSRef5ToolStripButton;
				if (temp != null)
					temp.Click += handler;
			}
		}
		internal virtual ToolStrip FillByMSRef6ToolStrip {
			get { return _FillByMSRef6ToolStrip; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set { _FillByMSRef6ToolStrip = value; }
		}
		internal virtual System.Windows.Forms.ToolStripLabel MSBranchToolStripLabel7 {
			get { return _MSBranchToolStripLabel7; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set { _MSBranchToolStripLabel7 = value; }
		}
		internal virtual System.Windows.Forms.ToolStripTextBox MSBranchToolStripTextBox7 {
			get { return _MSBranchToolStripTextBox7; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set { _MSBranchToolStripTextBox7 = value; }
		}
		internal virtual System.Windows.Forms.ToolStripLabel MSVoucherNameToolStripLabel7 {
			get { return _MSVoucherNameToolStripLabel7; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set { _MSVoucherNameToolStripLabel7 = value; }
		}
		internal virtual System.Windows.Forms.ToolStripTextBox MSVoucherNameToolStripTextBox7 {
			get { return _MSVoucherNameToolStripTextBox7; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set { _MSVoucherNameToolStripTextBox7 = value; }
		}
		internal virtual System.Windows.Forms.ToolStripLabel MSRef6ToolStripLabel {
			get { return _MSRef6ToolStripLabel; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set { _MSRef6ToolStripLabel = value; }
		}
		internal virtual System.Windows.Forms.ToolStripTextBox MSRef6ToolStripTextBox {
			get { return _MSRef6ToolStripTextBox; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set { _MSRef6ToolStripTextBox = value; }
		}
		internal virtual System.Windows.Forms.ToolStripButton FillByMSRef6ToolStripButton {
			get { return _FillByMSRef6ToolStripButton; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set {
				System.EventHandler handler = FillByMSRef6ToolStripButton_Click;
				ToolStripButton temp = _FillByMSRef6ToolStripButton;
				if (temp != null)
					temp.Click -= handler;
				_FillByMSRef6ToolStripButton = value;
				temp = _FillByMSRef6ToolStripButton;
				if (temp != null)
					temp.Click += handler;
			}
		}
		internal virtual ToolStrip FillByMSRef7ToolStrip {
			get { return _FillByMSRef7ToolStrip; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set { _FillByMSRef7ToolStrip = value; }
		}
		internal virtual System.Windows.Forms.ToolStripLabel MSBranchToolStripLabel8 {
			get { return _MSBranchToolStripLabel8; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set { _MSBranchToolStripLabel8 = value; }
		}
		internal virtual System.Windows.Forms.ToolStripTextBox MSBranchToolStripTextBox8 {
			get { return _MSBranchToolStripTextBox8; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set { _MSBranchToolStripTextBox8 = value; }
		}
		internal virtual System.Windows.Forms.ToolStripLabel MSVoucherNameToolStripLabel8 {
			get { return _MSVoucherNameToolStripLabel8; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set { _MSVoucherNameToolStripLabel8 = value; }
		}
		internal virtual System.Windows.Forms.ToolStripTextBox MSVoucherNameToolStripTextBox8 {
			get { return _MSVoucherNameToolStripTextBox8; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set { _MSVoucherNameToolStripTextBox8 = value; }
		}
		internal virtual System.Windows.Forms.ToolStripLabel MSRef7ToolStripLabel {
			get { return _MSRef7ToolStripLabel; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set { _MSRef7ToolStripLabel = value; }
		}
		internal virtual System.Windows.Forms.ToolStripTextBox MSRef7ToolStripTextBox {
			get { return _MSRef7ToolStripTextBox; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set { _MSRef7ToolStripTextBox = value; }
		}
		internal virtual System.Windows.Forms.ToolStripButton FillByMSRef7ToolStripButton {
			get { return _FillByMSRef7ToolStripButton; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set {
				System.EventHandler handler = FillByMSRef7ToolStripButton_Click;
				ToolStripButton temp = _FillByMSRef7ToolStripButton;
				if (temp != null)
					temp.Click -= handler;
				_FillByMSRef7ToolStripButton = value;
				temp = _FillByMSRef7ToolStripButton;
				if (temp != null)
					temp.Click += handler;
			}
		}
		internal virtual ToolStrip FillByMSRef8ToolStrip {
			get { return _FillByMSRef8ToolStrip; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set { _FillByMSRef8ToolStrip = value; }
		}
		internal virtual System.Windows.Forms.ToolStripLabel MSBranchToolStripLabel9 {
			get { return _MSBranchToolStripLabel9; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set { _MSBranchToolStripLabel9 = value; }
		}
		internal virtual System.Windows.Forms.ToolStripTextBox MSBranchToolStripTextBox9 {
			get { return _MSBranchToolStripTextBox9; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set { _MSBranchToolStripTextBox9 = value; }
		}
		internal virtual System.Windows.Forms.ToolStripLabel MSVoucherNameToolStripLabel9 {
			get { return _MSVoucherNameToolStripLabel9; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set { _MSVoucherNameToolStripLabel9 = value; }
		}
		internal virtual System.Windows.Forms.ToolStripTextBox MSVoucherNameToolStripTextBox9 {
			get { return _MSVoucherNameToolStripTextBox9; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set { _MSVoucherNameToolStripTextBox9 = value; }
		}
		internal virtual System.Windows.Forms.ToolStripLabel MSRef8ToolStripLabel {
			get { return _MSRef8ToolStripLabel; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set { _MSRef8ToolStripLabel = value; }
		}
		internal virtual System.Windows.Forms.ToolStripTextBox MSRef8ToolStripTextBox {
			get { return _MSRef8ToolStripTextBox; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set { _MSRef8ToolStripTextBox = value; }
		}
		internal virtual System.Windows.Forms.ToolStripButton FillByMSRef8ToolStripButton {
			get { return _FillByMSRef8ToolStripButton; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set {
				System.EventHandler handler = FillByMSRef8ToolStripButton_Click;
				ToolStripButton temp = _FillByMSRef8ToolStripButton;
				if (temp != null)
					temp.Click -= handler;
				_FillByMSRef8ToolStripButton = value;
				temp = _FillByMSRef8ToolStripButton;
				if (temp != null)
					temp.Click += handler;
			}
		}
		internal virtual ToolStrip FillByMSRef9ToolStrip {
			get { return _FillByMSRef9ToolStrip; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set { _FillByMSRef9ToolStrip = value; }
		}
		internal virtual System.Windows.Forms.ToolStripLabel MSBranchToolStripLabel10 {
			get { return _MSBranchToolStripLabel10; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set { _MSBranchToolStripLabel10 = value; }
		}
		internal virtual System.Windows.Forms.ToolStripTextBox MSBranchToolStripTextBox10 {
			get { return _MSBranchToolStripTextBox10; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set { _MSBranchToolStripTextBox10 = value; }
		}
		internal virtual System.Windows.Forms.ToolStripLabel MSVoucherNameToolStripLabel10 {
			get { return _MSVoucherNameToolStripLabel10; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set { _MSVoucherNameToolStripLabel10 = value; }
		}
		internal virtual System.Windows.Forms.ToolStripTextBox MSVoucherNameToolStripTextBox10 {
			get { return _MSVoucherNameToolStripTextBox10; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set { _MSVoucherNameToolStripTextBox10 = value; }
		}
		internal virtual System.Windows.Forms.ToolStripLabel MSRef9ToolStripLabel {
			get { return _MSRef9ToolStripLabel; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set { _MSRef9ToolStripLabel = value; }
		}
		internal virtual System.Windows.Forms.ToolStripTextBox MSRef9ToolStripTextBox {
			get { return _MSRef9ToolStripTextBox; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set { _MSRef9ToolStripTextBox = value; }
		}
		internal virtual System.Windows.Forms.ToolStripButton FillByMSRef9ToolStripButton {
			get { return _FillByMSRef9ToolStripButton; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set {
				System.EventHandler handler = FillByMSRef9ToolStripButton_Click;
				ToolStripButton temp = _FillByMSRef9ToolStripButton;
				if (temp != null)
					temp.Click -= handler;
				_FillByMSRef9ToolStripButton = value;
				temp = _FillByMSRef9ToolStripButton;
				if (temp != null)
					temp.Click += handler;
			}
		}
		internal virtual ToolStrip FillByMSRef10ToolStrip {
			get { return _FillByMSRef10ToolStrip; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set { _FillByMSRef10ToolStrip = value; }
		}
		internal virtual System.Windows.Forms.ToolStripLabel MSBranchToolStripLabel11 {
			get { return _MSBranchToolStripLabel11; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set { _MSBranchToolStripLabel11 = value; }
		}
		internal virtual System.Windows.Forms.ToolStripTextBox MSBranchToolStripTextBox11 {
			get { return _MSBranchToolStripTextBox11; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set { _MSBranchToolStripTextBox11 = value; }
		}
		internal virtual System.Windows.Forms.ToolStripLabel MSVoucherNameToolStripLabel11 {
			get { return _MSVoucherNameToolStripLabel11; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set { _MSVoucherNameToolStripLabel11 = value; }
		}
		internal virtual System.Windows.Forms.ToolStripTextBox MSVoucherNameToolStripTextBox11 {
			get { return _MSVoucherNameToolStripTextBox11; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set { _MSVoucherNameToolStripTextBox11 = value; }
		}
		internal virtual System.Windows.Forms.ToolStripLabel MSRef10ToolStripLabel {
			get { return _MSRef10ToolStripLabel; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set { _MSRef10ToolStripLabel = value; }
		}
		internal virtual System.Windows.Forms.ToolStripTextBox MSRef10ToolStripTextBox {
			get { return _MSRef10ToolStripTextBox; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set { _MSRef10ToolStripTextBox = value; }
		}
		internal virtual System.Windows.Forms.ToolStripButton FillByMSRef10ToolStripButton {
			get { return _FillByMSRef10ToolStripButton; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set {
				System.EventHandler handler = FillByMSRef10ToolStripButton_Click;
				ToolStripButton temp = _FillByMSRef10ToolStripButton;
				if (temp != null)
					temp.Click -= handler;
				_FillByMSRef10ToolStripButton = value;
				temp = _FillByMSRef10ToolStripButton;
				if (temp != null)
					temp.Click += handler;
			}
		}
		internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn118 {
			get { return _DataGridViewTextBoxColumn118; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set { _DataGridViewTextBoxColumn118 = value; }
		}
	}
}
