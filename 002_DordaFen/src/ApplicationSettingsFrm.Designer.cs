using System;
using System.Diagnostics;
using System.Drawing;
using System.IO;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using DordaFen.My;

namespace DordaFen
{
    public partial class ApplicationSettingsFrm : Form
    {
        private void ComCountryComboBox_LostFocus(object sender, EventArgs e)
        {
            ComCurrencyModeComboBox.Text = ConCurrencyModeTextBox.Text;
            ComMajorCurTextBox.Text = CurMajorCurrencyTextBox.Text;
            ComMinorCurTextBox.Text = CurMinorCurrTextBox.Text;
            CmbDesimal.Text = CurDecimalPlaceTextBox.Text;
            ComSymbolTextBox.Text = CurSymbolTextBox.Text;
            ComTaxTypeComboBox.Text = CurDefTaxTypeTextBox.Text;
        }

        private void ComCurrencyModeComboBox_SelectedIndexChanged(object sender, EventArgs e)
        {
        }

        private void TabPage4_Click(object sender, EventArgs e)
        {
        }

        private void Button39_Click(object sender, EventArgs e)
        {
            Interaction.MsgBox("Saved, Please Re-Open DordaFen", MsgBoxStyle.OkOnly, null);

            RestartBtn_Click(RuntimeHelpers.GetObjectValue(sender), e);
        }



        private void LinkLabel3_LinkClicked(object sender, LinkLabelLinkClickedEventArgs e)
        {

            MyProject.Forms.KOTPrint.MdiParent = MyProject.Forms.MdiMainFrm;
            MyProject.Forms.KOTPrint.Show();
        }

        private void Panel2_Paint(object sender, PaintEventArgs e)
        {
        }

        private void LineCombo_SelectedIndexChanged(object sender, EventArgs e)
        {
            if (Operators.CompareString(LineCombo.Text, "Screen 1", false) == 0 | Operators.CompareString(LineCombo.Text, "Screen 2", false) == 0)
            {
                PictureBox2.Visible = true;
                ScreenLink.Visible = true;
                DeleteLink.Visible = true;
                LinkLabel4.Visible = true;
                try
                {
                    string fileName = Path.Combine(Application.StartupPath, "SecondScreenLogo.jpg");
                    if (File.Exists(fileName))
                    {
                        PictureBox2.Image = Image.FromStream(new MemoryStream(File.ReadAllBytes(fileName)));
                        PictureBox2.SizeMode = PictureBoxSizeMode.Zoom;
                    }
                }
                catch (Exception ex)
                {
                    ProjectData.SetProjectError(ex);
                    ProjectData.ClearProjectError();
                }
            }
            else
            {
                PictureBox2.Visible = false;
                ScreenLink.Visible = false;
                DeleteLink.Visible = false;
                LinkLabel4.Visible = false;
            }
        }

        private void ScreenLink_LinkClicked(object sender, LinkLabelLinkClickedEventArgs e)
        {
            OpenFileDialog openFileDialog1 = new OpenFileDialog();
            openFileDialog1.Filter = "JPEG Image|*.jpg;*.jpeg";
            openFileDialog1.Title = "Select a JPEG Image";
            if (openFileDialog1.ShowDialog() == DialogResult.OK)
            {
                string sourceFilePath = openFileDialog1.FileName;
                string destDir = Application.StartupPath;
                string destFileName = "SecondScreenLogo.jpg";
                string destFilePath = Path.Combine(destDir, destFileName);
                try
                {
                    File.Copy(sourceFilePath, destFilePath, true);
                    if (File.Exists(destFilePath))
                    {
                        PictureBox2.Image = Image.FromStream(new MemoryStream(File.ReadAllBytes(destFilePath)));
                        PictureBox2.SizeMode = PictureBoxSizeMode.Zoom;
                    }
                }
                catch (Exception ex)
                {
                    ProjectData.SetProjectError(ex);
                    Exception ex2 = ex;
                    MessageBox.Show("Error copying image: " + ex2.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Hand);
                    ProjectData.ClearProjectError();
                }
            }
        }

        private void DeleteLink_LinkClicked(object sender, LinkLabelLinkClickedEventArgs e)
        {
            Interaction.MsgBox("Please Close DordaFen, open the DordaFen folder, And manually delete the file SecondScreenLogo.jpg", MsgBoxStyle.OkOnly, null);
        }

        private void LinkLabel4_LinkClicked(object sender, LinkLabelLinkClickedEventArgs e)
        {
            string startupPath = Application.StartupPath;
            string folderPath = Path.Combine(startupPath, "Second_Display_SlideShow");
            if (!Directory.Exists(folderPath))
                Directory.CreateDirectory(folderPath);
            System.Diagnostics.Process.Start("explorer.exe", folderPath);
        }
        private void SaveScale_Click(object sender, EventArgs e)
        {
            Validate();
            CompanyTBLBindingSource.EndEdit();
            TableAdapterManager.UpdateAll(DordaFenDBDataSet);

            Interaction.MsgBox("Saved, Please Re-Open DordaFen", MsgBoxStyle.OkOnly, null);

            RestartBtn_Click(RuntimeHelpers.GetObjectValue(sender), e);
        }

        private void QRLink_LinkClicked(object sender, LinkLabelLinkClickedEventArgs e)
        {

            try
            {
                FileDialog filedial = new OpenFileDialog();
                filedial.Filter = "Image File (*.jpg;*.bmp;*.gif)|*.jpg;*.bmp;*.gif";
                if (filedial.ShowDialog() == DialogResult.OK)
                {
                    imgName = filedial.FileName;
                    var bitmapacqu = new Bitmap(imgName);
                    BankPaymetnQRPictureBox.Image = bitmapacqu;
                }
                filedial = null;
            }
            catch (ArgumentException ex)
            {
                ProjectData.SetProjectError(ex);
                ArgumentException myerrACQImg = ex;
                imgName = " ";
                MessageBox.Show(myerrACQImg.Message.ToString());
                ProjectData.ClearProjectError();
            }
            catch (Exception ex)
            {
                ProjectData.SetProjectError(ex);
                Exception ex2 = ex;
                MessageBox.Show(ex2.Message.ToString());
                ProjectData.ClearProjectError();
            }
        }

        private void Button53_Click(object sender, EventArgs e)
        {
            Validate();
            CompanyTBLBindingSource.EndEdit();
            TableAdapterManager.UpdateAll(DordaFenDBDataSet);

            Interaction.MsgBox("Saved, Please Re-Open DordaFen", MsgBoxStyle.OkOnly, null);

            RestartBtn_Click(RuntimeHelpers.GetObjectValue(sender), e);
        }

        private void FTP_Btn_Click(object sender, EventArgs e)
        {
            MyProject.Forms.FtpConnectFrm.MdiParent = MyProject.Forms.MdiMainFrm;
            MyProject.Forms.FtpConnectFrm.Show();
        }
    }
}
