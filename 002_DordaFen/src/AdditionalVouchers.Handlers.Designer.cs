using System.Runtime.CompilerServices;
using Microsoft.VisualBasic.CompilerServices;

namespace DordaFen
{
	public partial class AdditionalVouchers : global::System.Windows.Forms.Form
	{
		internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn92
		{
			get
			{
				return this._DataGridViewTextBoxColumn92;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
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
			[MethodImpl(MethodImplOptions.Synchronized)]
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
			[MethodImpl(MethodImplOptions.Synchronized)]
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
			[MethodImpl(MethodImplOptions.Synchronized)]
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
			[MethodImpl(MethodImplOptions.Synchronized)]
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
			[MethodImpl(MethodImplOptions.Synchronized)]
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
			[MethodImpl(MethodImplOptions.Synchronized)]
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
			[MethodImpl(MethodImplOptions.Synchronized)]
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
			[MethodImpl(MethodImplOptions.Synchronized)]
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
			[MethodImpl(MethodImplOptions.Synchronized)]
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
			[MethodImpl(MethodImplOptions.Synchronized)]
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
			[MethodImpl(MethodImplOptions.Synchronized)]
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
			[MethodImpl(MethodImplOptions.Synchronized)]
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
			[MethodImpl(MethodImplOptions.Synchronized)]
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
			[MethodImpl(MethodImplOptions.Synchronized)]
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
			[MethodImpl(MethodImplOptions.Synchronized)]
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
			[MethodImpl(MethodImplOptions.Synchronized)]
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
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._VoucherNamesTBLBindingSource = value;
			}
		}
		internal virtual global::DordaFen.DordaFenDBDataSetTableAdapters.VoucherNamesTBLTableAdapter VoucherNamesTBLTableAdapter
		{
			get
			{
				return this._VoucherNamesTBLTableAdapter;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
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
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._VoucherNameTextBox1 = value;
			}
		}
		internal virtual global::System.Windows.Forms.TextBox VcTypeTextBox
		{
			get
			{
				return this._VcTypeTextBox;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._VcTypeTextBox = value;
			}
		}
		internal virtual global::System.Windows.Forms.TextBox pernewtxt
		{
			get
			{
				return this._pernewtxt;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._pernewtxt = value;
			}
		}
		internal virtual global::System.Windows.Forms.TextBox VoucherTypeVCTextBox
		{
			get
			{
				return this._VoucherTypeVCTextBox;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._VoucherTypeVCTextBox = value;
			}
		}

		private void MoveLbl_MouseMove(object sender, global::System.Windows.Forms.MouseEventArgs e)
		{
			if (drag)
			{
				Top = checked(global::System.Windows.Forms.Cursor.Position.Y - mousey);
				Left = checked(global::System.Windows.Forms.Cursor.Position.X - mousex);
			}
		}

		private void MoveLbl_MouseDown(object sender, global::System.Windows.Forms.MouseEventArgs e)
		{
			drag = true;
			mousex = checked(global::System.Windows.Forms.Cursor.Position.X - Left);
			mousey = checked(global::System.Windows.Forms.Cursor.Position.Y - Top);
		}

		private void MoveLbl_MouseUp(object sender, global::System.Windows.Forms.MouseEventArgs e)
		{
			drag = false;
			Refresh();
		}

		private void AdditionalVouchers_Load(object sender, global::System.EventArgs e)
		{
			VoucherNamesTBLTableAdapter.Connection.ConnectionString = global::DordaFen.My.MyProject.Forms.Form1.DTConText.Text;
			VoucherNamesTBLTableAdapter.Fill(DordaFenDBDataSet.VoucherNamesTBL);
			UserAcc2TableAdapter.Connection.ConnectionString = global::DordaFen.My.MyProject.Forms.Form1.DTConText.Text;
			UserAcc2TableAdapter.Fill(DordaFenDBDataSet.UserAcc2);
			UsrPrmissTableAdapter.Connection.ConnectionString = global::DordaFen.My.MyProject.Forms.Form1.DTConText.Text;
			UsrPrmissTableAdapter.Fill(DordaFenDBDataSet.UsrPrmiss);
			BranchHeadTblTableAdapter.Connection.ConnectionString = global::DordaFen.My.MyProject.Forms.Form1.DTConText.Text;
			BranchHeadTblTableAdapter.Fill(DordaFenDBDataSet.BranchHeadTbl);
			VoucherSettingTBLTableAdapter.Connection.ConnectionString = global::DordaFen.My.MyProject.Forms.Form1.DTConText.Text;
			VoucherSettingTBLTableAdapter.Fill(DordaFenDBDataSet.VoucherSettingTBL);
			con21.ConnectionString = global::DordaFen.My.MyProject.Forms.Form1.DTConText.Text;
			if (con21.State == global::System.Data.ConnectionState.Open)
			{
				con21.Close();
			}
			con21.Open();
			cmd21 = con21.CreateCommand();
			cmd21.CommandType = global::System.Data.CommandType.Text;
			cmd21.CommandText = "SELECT PNew FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Additional Vouchers'";
			cmd21.Parameters.AddWithValue("@PerUserName", global::DordaFen.My.MyProject.Forms.MdiMainFrm.UserLBL.Text);
			cmd21.ExecuteNonQuery();
			global::System.Data.SqlClient.SqlDataReader sqlDataReader = cmd21.ExecuteReader();
			if (sqlDataReader.Read())
			{
				pernewtxt.Text = sqlDataReader[0].ToString();
			}
			con21.Close();
		}

		private void VoucherSettingTBLBindingNavigatorSaveItem_Click(object sender, global::System.EventArgs e)
		{
			Validate();
			VoucherSettingTBLBindingSource.EndEdit();
			TableAdapterManager.UpdateAll(DordaFenDBDataSet);
		}

		private void SaveBtn2_Click(object sender, global::System.EventArgs e)
		{
			string left = global::Microsoft.VisualBasic.Strings.Left(VoucherName.Text, 1);
			string right = global::Microsoft.VisualBasic.Strings.Right(VoucherName.Text, 1);
			if (string.Compare(left, " ", false) == 0 | string.Compare(right, " ", false) == 0)
			{
				global::DordaFen.My.MyProject.Forms.ErrorUnwantedSpaces.ShowDialog();
			}
			else if (Operators.CompareString(VoucherName.Text, "", false) == 0 | Operators.CompareString(VoucherTypeCombo.Text, "", false) == 0)
			{
				global::Microsoft.VisualBasic.Interaction.MsgBox("Please Fill Compleatly");
			}
			else if (Operators.CompareString(pernewtxt.Text, "Block", false) == 0)
			{
				global::Microsoft.VisualBasic.Interaction.MsgBox("User permission denied.");
			}
			else
			{
				VoucherSettingTBLBindingSource.Filter = "VoucherName = '" + VoucherName.Text + "'";
				if (Operators.CompareString(VoucherNameTextBox.Text, VoucherName.Text, false) == 0)
				{
					global::Microsoft.VisualBasic.Interaction.MsgBox("This Voucher Already Exist");
				}
				else
				{
					int num = checked(BranchHeadTblDataGridView.RowCount + 1);
					BranchHeadTblBindingSource.MoveFirst();
					int num2 = 1;
					while (num2 < global::Microsoft.VisualBasic.Conversion.Val(num))
					{
						VoucherSettingTBLBindingSource.AddNew();
						VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value = VoucherTypeCombo.Text;
						VoucherSettingTBLDataGridView.CurrentRow.Cells[2].Value = VoucherName.Text;
						VoucherSettingTBLDataGridView.CurrentRow.Cells[3].Value = RuntimeHelpers.GetObjectValue(BranchHeadTblDataGridView.CurrentRow.Cells[0].Value);
						Validate();
						VoucherSettingTBLBindingSource.EndEdit();
						TableAdapterManager.UpdateAll(DordaFenDBDataSet);
						BranchHeadTblBindingSource.MoveNext();
						num2 = checked(num2 + 1);
					}
					BranchHeadTblBindingSource.MoveFirst();
					int num3 = checked(UserAcc2DataGridView.RowCount + 1);
					UserAcc2BindingSource.MoveFirst();
					for (int num4 = 1; num4 < global::Microsoft.VisualBasic.Conversion.Val(num3); num4 = checked(num4 + 1))
					{
						UsrPrmissBindingSource.AddNew();
						UsrPrmissDataGridView.CurrentRow.Cells[0].Value = VoucherName.Text;
						if (Operators.CompareString(VoucherTypeCombo.Text, "Receipt", false) == 0 | Operators.CompareString(VoucherTypeCombo.Text, "Payment", false) == 0 | Operators.CompareString(VoucherTypeCombo.Text, "Contra", false) == 0 | Operators.CompareString(VoucherTypeCombo.Text, "Opening", false) == 0 | Operators.CompareString(VoucherTypeCombo.Text, "Journal", false) == 0)
						{
							UsrPrmissDataGridView.CurrentRow.Cells[1].Value = "Journal";
						}
						else
						{
							UsrPrmissDataGridView.CurrentRow.Cells[1].Value = "Vouchers";
						}
						UsrPrmissDataGridView.CurrentRow.Cells[2].Value = RuntimeHelpers.GetObjectValue(UserAcc2DataGridView.CurrentRow.Cells[0].Value);
						UsrPrmissDataGridView.CurrentRow.Cells[3].Value = "Allow";
						UsrPrmissDataGridView.CurrentRow.Cells[4].Value = "Allow";
						UsrPrmissDataGridView.CurrentRow.Cells[5].Value = "Allow";
						UsrPrmissDataGridView.CurrentRow.Cells[6].Value = "Allow";
						UsrPrmissDataGridView.CurrentRow.Cells[7].Value = "Allow";
						UsrPrmissDataGridView.CurrentRow.Cells[8].Value = "Allow";
						UsrPrmissDataGridView.CurrentRow.Cells[9].Value = "Allow";
						UsrPrmissDataGridView.CurrentRow.Cells[10].Value = "Allow";
						UsrPrmissDataGridView.CurrentRow.Cells[11].Value = "Allow";
						UsrPrmissDataGridView.CurrentRow.Cells[12].Value = "Allow";
						UsrPrmissDataGridView.CurrentRow.Cells[13].Value = "Allow";
						UsrPrmissDataGridView.CurrentRow.Cells[14].Value = "Allow";
						UsrPrmissDataGridView.CurrentRow.Cells[15].Value = "Allow";
						UsrPrmissDataGridView.CurrentRow.Cells[16].Value = "Allow";
						UsrPrmissDataGridView.CurrentRow.Cells[17].Value = "Allow";
						UsrPrmissDataGridView.CurrentRow.Cells[18].Value = "Allow";
						UsrPrmissDataGridView.CurrentRow.Cells[19].Value = "Allow";
						Validate();
						UsrPrmissBindingSource.EndEdit();
						UsrPrmissTableAdapter.Update(DordaFenDBDataSet);
						UserAcc2BindingSource.MoveNext();
					}
					UserAcc2BindingSource.MoveFirst();
					VoucherNamesTBLBindingSource.AddNew();
					VoucherNameTextBox1.Text = VoucherName.Text;
					VoucherTypeVCTextBox.Text = VoucherTypeCombo.Text;
					if (Operators.CompareString(VoucherTypeCombo.Text, "Receipt", false) == 0 | Operators.CompareString(VoucherTypeCombo.Text, "Payment", false) == 0 | Operators.CompareString(VoucherTypeCombo.Text, "Contra", false) == 0 | Operators.CompareString(VoucherTypeCombo.Text, "Opening", false) == 0 | Operators.CompareString(VoucherTypeCombo.Text, "Journal", false) == 0)
					{
						VcTypeTextBox.Text = "Journal";
					}
					else
					{
						VcTypeTextBox.Text = "Vouchers";
					}
					Validate();
					VoucherNamesTBLBindingSource.EndEdit();
					VoucherNamesTBLTableAdapter.Update(DordaFenDBDataSet);
					global::DordaFen.My.MyProject.Forms.VoucherDefault.ActionTypeTXT.Text = "Voucher";
					global::DordaFen.My.MyProject.Forms.VoucherDefault.Voucher22.Text = VoucherName.Text;
					global::DordaFen.My.MyProject.Forms.VoucherDefault.VCtype22.Text = VoucherTypeCombo.Text;
					if (Operators.CompareString(VoucherTypeCombo.Text, "Receipt", false) == 0 | Operators.CompareString(VoucherTypeCombo.Text, "Payment", false) == 0 | Operators.CompareString(VoucherTypeCombo.Text, "Contra", false) == 0 | Operators.CompareString(VoucherTypeCombo.Text, "Journal", false) == 0 | Operators.CompareString(VoucherTypeCombo.Text, "Opening", false) == 0 | Operators.CompareString(VoucherTypeCombo.Text, "JournalAdv", false) == 0)
					{
						global::DordaFen.My.MyProject.Forms.VoucherDefault.VCorJO.Text = "Journals";
					}
					else
					{
						global::DordaFen.My.MyProject.Forms.VoucherDefault.VCorJO.Text = "Vouchers";
					}
					Close();
					global::DordaFen.My.MyProject.Forms.VoucherDefault.ShowDialog();
				}
			}
		}

		private void Button4_Click(object sender, global::System.EventArgs e)
		{
			Close();
		}

		private void AdditionalVouchers_Activated(object sender, global::System.EventArgs e)
		{
			global::Microsoft.VisualBasic.PowerPacks.SimpleShape rectangleShape = RectangleShape2;
			rectangleShape.Width = Width;
			rectangleShape.Height = Height;
			rectangleShape.Left = 0;
			rectangleShape.Top = 0;
		}

		private void permissiontimer_Tick(object sender, global::System.EventArgs e)
		{
		}

		private void VoucherName_TextChanged(object sender, global::System.EventArgs e)
		{
			VoucherName.Text = VoucherName.Text.Replace("\"", "");
			VoucherName.Text = VoucherName.Text.Replace("'", "");
			VoucherName.Text = VoucherName.Text.Replace("!", "");
			VoucherName.Text = VoucherName.Text.Replace("%", "");
			VoucherName.Text = VoucherName.Text.Replace("*", "");
			VoucherName.Text = VoucherName.Text.Replace("`", "");
		}
	}
}
