/*
 * Handles the new-branch form: picking a logo, cleaning the branch ID and company name as they are
 * typed, and saving a branch. Saving checks that the required fields are filled and that the ID is
 * not already a branch. It then adds one row each to the company, branch head, stock location and
 * report title tables, plus one voucher setting row per voucher name, and writes each to the
 * database in that order. Each row is built through its grid's current row before its adapter
 * writes it. Afterwards the voucher default form gets the new branch ID and is shown modally.
 */
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using System;
using System.Drawing;
using System.Runtime.CompilerServices;
using System.Windows.Forms;

namespace DordaFen
{
    public partial class NewBranch : System.Windows.Forms.Form
    {
        private void LinkLabel1_LinkClicked(object sender, System.Windows.Forms.LinkLabelLinkClickedEventArgs e)
        {
            try
            {
                // The chosen path goes into imgName and the loaded bitmap into LogoIMG; the save
                // stores that image, not the path.
                FileDialog Diag;
                Diag = new OpenFileDialog();
                Diag.Filter = "Image File (*.jpg;*.bmp;*.gif)|*.jpg;*.bmp;*.gif";
                if (Diag.ShowDialog() == System.Windows.Forms.DialogResult.OK)
                {
                    imgName = Diag.FileName;
                    var img = new Bitmap(imgName);
                    LogoIMG.Image = (Image)img;
                }

                Diag = null;
            }
            catch (ArgumentException ex)
            {
                ProjectData.SetProjectError(ex);
                var IoEx = ex;
                // new Bitmap throws ArgumentException when the file is not a readable image, so
                // imgName is set to a single space and no longer holds that path.
                imgName = " ";
                MessageBox.Show(IoEx.Message.ToString());  
                ProjectData.ClearProjectError();
            }
            catch (Exception ex)
            {
                ProjectData.SetProjectError(ex);
                var ex1 = ex;
                MessageBox.Show(ex1.Message.ToString());
                ProjectData.ClearProjectError();
            }
        }

        private void SaveBtn2_Click(object sender, EventArgs e)
        {
            // The | operator evaluates every comparison, and any one empty field stops the save.
            // Tax number, dates, batch, QR, posting, contact, email and location are not checked
            // and may be saved empty.
            if ((Operators.CompareString(BranchIDTXT.Text, "", false) == 0 | Operators.CompareString(BackColorCmb.Text, "", false) == 0 | Operators.CompareString(CompanyNameTXT.Text, "", false) == 0 | Operators.CompareString(TextBox7.Text, "", false) == 0 | Operators.CompareString(CountryCMB.Text, "", false) == 0 | Operators.CompareString(StateCMB.Text, "", false) == 0 | Operators.CompareString(ConCurrencyModeComboBox.Text, "", false) == 0 | Operators.CompareString(CurDefTaxTypeComboBox.Text, "", false) == 0 | Operators.CompareString(CurMajorCurrencyTextBox.Text, "", false) == 0 | Operators.CompareString(CurMinorCurrTextBox.Text, "", false) == 0 | Operators.CompareString(CurSymbolTextBox.Text, "", false) == 0 | Operators.CompareString(CurDecimalPlaceComboBox.Text, "", false) == 0 | Operators.CompareString(StkCalcMode.Text, "", false) == 0))
                Interaction.MsgBox("Please Fill Completely", MsgBoxStyle.OkOnly);
            else
            {
                // The filter narrows branch head rows to an exact name match. A typed ID equal to
                // BranchNameTextBox then counts as an existing branch. This filter is still active
                // when a branch head row is added below.
                BranchHeadTblBindingSource.Filter = "BranchName = '" + BranchIDTXT.Text + "'";
                if (Operators.CompareString(BranchIDTXT.Text, BranchNameTextBox.Text, false) == 0)
                    Interaction.MsgBox("This Branch Already Exist", MsgBoxStyle.OkOnly);
                else
                {
                    // Company Table

                    CompanyTBLBindingSource.AddNew();
                    // Cells are written by column position, so the grid's column order must match
                    // these indexes. Reordering columns would put values in the wrong fields.
                    CompanyTBLDataGridView.CurrentRow.Cells[0].Value = BranchIDTXT.Text;
                    CompanyTBLDataGridView.CurrentRow.Cells[1].Value = CompanyNameTXT.Text;
                    CompanyTBLDataGridView.CurrentRow.Cells[2].Value = TAXNumberTXT.Text;
                    CompanyTBLDataGridView.CurrentRow.Cells[3].Value = TextBox7.Text;
                    CompanyTBLDataGridView.CurrentRow.Cells[4].Value = LogoIMG.Image;
                    CompanyTBLDataGridView.CurrentRow.Cells[5].Value = CountryCMB.Text;
                    CompanyTBLDataGridView.CurrentRow.Cells[6].Value = StateCMB.Text;
                    CompanyTBLDataGridView.CurrentRow.Cells[7].Value = ConCurrencyModeComboBox.Text;
                    CompanyTBLDataGridView.CurrentRow.Cells[8].Value = CurDefTaxTypeComboBox.Text;
                    CompanyTBLDataGridView.CurrentRow.Cells[9].Value = CurMajorCurrencyTextBox.Text;
                    CompanyTBLDataGridView.CurrentRow.Cells[10].Value = CurMinorCurrTextBox.Text;
                    CompanyTBLDataGridView.CurrentRow.Cells[11].Value = CurSymbolTextBox.Text;
                    // The number of zeros picks a number format, e.g. "000" gives "n3". Any text
                    // other than the four listed leaves cell 12 unset.
                    if (Operators.CompareString(CurDecimalPlaceComboBox.Text, "00", false) == 0)
                        CompanyTBLDataGridView.CurrentRow.Cells[12].Value = "n2";
                    if (Operators.CompareString(CurDecimalPlaceComboBox.Text, "000", false) == 0)
                        CompanyTBLDataGridView.CurrentRow.Cells[12].Value = "n3";
                    if (Operators.CompareString(CurDecimalPlaceComboBox.Text, "0000", false) == 0)
                        CompanyTBLDataGridView.CurrentRow.Cells[12].Value = "n4";
                    if (Operators.CompareString(CurDecimalPlaceComboBox.Text, "00000", false) == 0)
                        CompanyTBLDataGridView.CurrentRow.Cells[12].Value = "n5";
                    // Dates are stored as the pickers' display text, so they follow each picker's
                    // format setting.
                    CompanyTBLDataGridView.CurrentRow.Cells[13].Value = DateTimePicker1.Text;
                    CompanyTBLDataGridView.CurrentRow.Cells[14].Value = DateTimePicker2.Text;
                    CompanyTBLDataGridView.CurrentRow.Cells[15].Value = StkCalcMode.Text;
                    CompanyTBLDataGridView.CurrentRow.Cells[16].Value = ComBatchWiseCostingComboBox.Text;
                    CompanyTBLDataGridView.CurrentRow.Cells[17].Value = ComTransactionQRcodeComboBox.Text;
                    CompanyTBLDataGridView.CurrentRow.Cells[18].Value = DutyAndTaxesPostingComboBox.Text;
                    CompanyTBLDataGridView.CurrentRow.Cells[19].Value = contactnotxt.Text;
                    CompanyTBLDataGridView.CurrentRow.Cells[20].Value = emailtxt.Text;
                    CompanyTBLDataGridView.CurrentRow.Cells[21].Value = locationtxt.Text;
                    // Validate and EndEdit commit the pending row before the update writes it.
                    // UpdateAll writes every changed table in the dataset, while the later blocks
                    // use each table's own adapter.
                    Validate();
                    CompanyTBLBindingSource.EndEdit();
                    TableAdapterManager.UpdateAll(DordaFenDBDataSet);

                    // Branch Head Table

                    BranchHeadTblBindingSource.AddNew();
                    BranchHeadTblDataGridView.CurrentRow.Cells[0].Value = BranchIDTXT.Text;
                    BranchHeadTblDataGridView.CurrentRow.Cells[1].Value = BackColorCmb.Text;
                    // Every new branch starts with the status "Enable".
                    BranchHeadTblDataGridView.CurrentRow.Cells[2].Value = "Enable";
                    Validate();
                    BranchHeadTblBindingSource.EndEdit();
                    BranchHeadTblTableAdapter.Update(DordaFenDBDataSet);

                    // StockLocationHead Table

                    StockLocationHeadBindingSource.AddNew();
                    StockLocationHeadDataGridView.CurrentRow.Cells[0].Value = BranchIDTXT.Text;
                    // Each branch gets exactly one stock location, named "<Default>".
                    StockLocationHeadDataGridView.CurrentRow.Cells[1].Value = "<Default>";
                    Validate();
                    StockLocationHeadBindingSource.EndEdit();
                    StockLocationHeadTableAdapter.Update(DordaFenDBDataSet);

                    // ReportTittle Table

                    ReportTittleBindingSource.AddNew();
                    ReportTittleDataGridView.CurrentRow.Cells[0].Value = BranchIDTXT.Text;
                    Validate();
                    ReportTittleBindingSource.EndEdit();
                    ReportTittleTableAdapter.Update(DordaFenDBDataSet);

                    // VoucherSettingTBL

                    int i = (int)Math.Round(VoucherNamesTBLDataGridView.RowCount + 1d);
                    // Moving to the next voucher name after each copy pairs new setting n with
                    // voucher name n. The second MoveFirst puts that list back at its start.
                    VoucherNamesTBLBindingSource.MoveFirst();
                    for (int RepCount = 1; RepCount < (int)Math.Round(Conversion.Val(i)); RepCount++)
                    {
                        VoucherSettingTBLBindingSource.AddNew();
                        VoucherSettingTBLDataGridView.CurrentRow.Cells[0].Value = VoucherNamesTBLDataGridView.CurrentRow.Cells[0].Value;
                        VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value = VoucherNamesTBLDataGridView.CurrentRow.Cells[1].Value;
                        VoucherSettingTBLDataGridView.CurrentRow.Cells[2].Value = BranchIDTXT.Text;
                        VoucherNamesTBLBindingSource.MoveNext();
                    }

                    VoucherNamesTBLBindingSource.MoveFirst();
                    Validate();
                    VoucherSettingTBLBindingSource.EndEdit();
                    VoucherSettingTBLTableAdapter.Update(DordaFenDBDataSet);

                    // These fields are set before this form closes and the dialog opens, so the
                    // dialog starts with the new branch and the "Branch" action type.
                    My.MyProject.Forms.VoucherDefault.branchtxt.Text = BranchIDTXT.Text;
                    My.MyProject.Forms.VoucherDefault.ActionTypeTXT.Text = "Branch";
                    Close();
                    My.MyProject.Forms.VoucherDefault.ShowDialog();
                }
            }
        }

        private void BranchIDTXT_TextChanged(object sender, EventArgs e)
        {
            // Each Replace that changes Text raises this handler again, and the nested call finds
            // nothing left to strip. The stripped characters are those that would end the quoted
            // pattern or act as wildcards in the filter below.
            BranchIDTXT.Text = BranchIDTXT.Text.Replace("\"", "");
            BranchIDTXT.Text = BranchIDTXT.Text.Replace("'", "");
            BranchIDTXT.Text = BranchIDTXT.Text.Replace("!", "");
            BranchIDTXT.Text = BranchIDTXT.Text.Replace("%", "");
            BranchIDTXT.Text = BranchIDTXT.Text.Replace("*", "");
            BranchIDTXT.Text = BranchIDTXT.Text.Replace("`", "");
            BranchIDTXT.Text = BranchIDTXT.Text.Replace("[", "");
            BranchIDTXT.Text = BranchIDTXT.Text.Replace("]", "");
            // This contains-style match replaces the exact-match filter set by the save button.
            BranchHeadTblBindingSource.Filter = "BranchName Like '%" + BranchIDTXT.Text + "%'";

            // An ID equal to BranchNameTextBox turns pink and cannot be saved until it changes.
            if (Operators.CompareString(BranchIDTXT.Text, BranchNameTextBox.Text, false) == 0)
            {
                BranchIDTXT.BackColor = Color.LightPink;
                SaveBtn2.Enabled = false;
            }
            else
            {
                BranchIDTXT.BackColor = Color.White;
                SaveBtn2.Enabled = true;
            }

            int count = BranchIDTXT.Text.Length;
            // The warning appears from 10 characters upward. The text is not truncated.
            if (count > 9)
            {
                Interaction.MsgBox("Maximum Allowed 10 Letters.", MsgBoxStyle.OkOnly);
                BranchIDTXT.Focus();
            }
        }

        private void BackColorCmb_SelectedIndexChanged(object sender, EventArgs e)
        {
            // The color is looked up by name and previewed on the form's background. The same name
            // text is what the save stores in the branch head row.
            BackColor = Color.FromName(BackColorCmb.Text);
        }

        private void BranchIDTXT_LostFocus(object sender, EventArgs e)
        {
            // Every character found in srep becomes a space, then all spaces are removed,
            // including ones already typed. For example, "AB-1 2" becomes "AB 1 2" and then
            // "AB12". Mid and InStr are 1-based, so the loop runs from 1 to the length.
            string str = BranchIDTXT.Text;
            string srep = @"!@#$%^&*()_+=~`*-[{]}|\;:'<,>.?/";
            int strln = Strings.Len(str);
            int var;
            for (var = 1; var <= strln; var++)
            {
                if (Strings.InStr(srep, Strings.Mid(str, var, 1), CompareMethod.Binary) > 0)
                {
                    StringType.MidStmtStr(ref str, var, 1, " ");
                }
            }

            // Each of these assignments raises BranchIDTXT_TextChanged, which reruns the filter
            // and the duplicate check on the cleaned ID.
            BranchIDTXT.Text = str;
            BranchIDTXT.Text = BranchIDTXT.Text.Replace(" ", "");
        }

        private void LinkLabel2_LinkClicked(object sender, LinkLabelLinkClickedEventArgs e)
        {
            // The country list opens as an MDI child and this form closes, so any unsaved entry
            // here is lost.
            My.MyProject.Forms.UpdateCountryListFrm.MdiParent = My.MyProject.Forms.MdiMainFrm;
            My.MyProject.Forms.UpdateCountryListFrm.Show();
            this.Close();
        }

        private void LinkLabel3_LinkClicked(object sender, LinkLabelLinkClickedEventArgs e)
        {
            // The image from PictureBox1 becomes the logo, while imgName keeps its previous value.
            LogoIMG.Image = PictureBox1.Image;
        }

        private void CompanyNameTXT_TextChanged(object sender, EventArgs e)
        {
            // This strips a shorter set than the branch ID handler, so brackets stay. Each
            // changing Replace re-raises this handler, which then finds nothing to remove.
            CompanyNameTXT.Text = CompanyNameTXT.Text.Replace("\"", "");
            CompanyNameTXT.Text = CompanyNameTXT.Text.Replace("'", "");
            CompanyNameTXT.Text = CompanyNameTXT.Text.Replace("!", "");
            CompanyNameTXT.Text = CompanyNameTXT.Text.Replace("%", "");
            CompanyNameTXT.Text = CompanyNameTXT.Text.Replace("*", "");
            CompanyNameTXT.Text = CompanyNameTXT.Text.Replace("`", "");
        }
    }
}
