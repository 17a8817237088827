/*
 * Code-behind for the application settings window. It wires a few controls to their click handlers
 * through property setters, lets the borderless window be dragged by a panel, and loads and saves
 * company rows through table adapters whose connection strings are copied from Form1's DTConText.
 * Other settings are plain one-line text files beside the executable: DocumentsLink.dll,
 * PORTNAME.dll, BAUNDRATE.dll and the other serial-port files, plus AutoBackup.dll and its
 * siblings. They are read when the form loads or a tab is entered and rewritten by the save
 * buttons. After saving, the user is told to reopen the program, and RestartBtn_Click launches
 * MisaLia.exe and ends this process.
 */
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using Microsoft.VisualBasic.PowerPacks;
using System;
using System.Diagnostics;
using System.Drawing;
using System.IO;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using DordaFen;
using DordaFen.My;
using DordaFen.My.Resources;

namespace DordaFen
{
    public partial class ApplicationSettingsFrm : Form
    {
        private LinkLabel _QRLink;
        private Button _Button53;
        private Button _FTP_Btn;

        internal virtual TextBox WScaleQtyIdendificationTextBox { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual TextBox WScaleWeightIdendificationTextBox { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual TextBox WScaleWeightFractionTextBox { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual TextBox WScaleRateDigitsTextBox { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual TextBox WScaleWeightDigitsTextBox { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual TextBox WScaleBarcodeDigitsTextBox { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Button Button43 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Button Button42 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Button Button40 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Button Button47 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Button Button46 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Button Button45 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Button Button44 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual TabPage TabPage6 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual PictureBox BankPaymetnQRPictureBox { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        /// <summary>
        /// The setter moves the LinkClicked subscription from the old control to the new one. A new
        /// delegate to the same instance method compares equal, so the -= removes the handler added
        /// earlier. The Synchronized attribute locks on the form instance while the swap happens.
        /// </summary>
        internal virtual LinkLabel QRLink
        {
            get { return this._QRLink; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                LinkLabelLinkClickedEventHandler handler = new LinkLabelLinkClickedEventHandler(this.QRLink_LinkClicked);
                if (this._QRLink != null)
                    this._QRLink.LinkClicked -= handler;
                this._QRLink = value;
                if (this._QRLink != null)
                    this._QRLink.LinkClicked += handler;
            }
        }

        internal virtual Button Button48 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Button Button49 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Button Button50 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Button Button51 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual Button Button52 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        /// <summary>
        /// Same pattern as QRLink. Replacing the button detaches Click from the previous instance,
        /// so Button53_Click never runs twice per click.
        /// </summary>
        internal virtual Button Button53
        {
            get { return this._Button53; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler handler = new EventHandler(this.Button53_Click);
                if (this._Button53 != null)
                    this._Button53.Click -= handler;
                this._Button53 = value;
                if (this._Button53 != null)
                    this._Button53.Click += handler;
            }
        }

        internal virtual TextBox BankSWIFTTextBox { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual TextBox BankTranferIDorIBANTextBox { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual TextBox BankAccountNumberTextBox { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual TextBox BankAccountNameTextBox { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual TextBox BankNameTextBox { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        /// <summary>
        /// Same pattern again. Only FTP_Btn_Click is attached, and only to whichever button the
        /// property currently holds.
        /// </summary>
        internal virtual Button FTP_Btn
        {
            get { return this._FTP_Btn; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler handler = new EventHandler(this.FTP_Btn_Click);
                if (this._FTP_Btn != null)
                    this._FTP_Btn.Click -= handler;
                this._FTP_Btn = value;
                if (this._FTP_Btn != null)
                    this._FTP_Btn.Click += handler;
            }
        }

        // Methods
        private void Panel2_MouseMove(object sender, MouseEventArgs e)
        {
            // mousex and mousey hold the cursor's offset from the form's top-left corner, captured
            // in Panel2_MouseDown. For example, Left 100 and cursor X 130 give mousex 30; when the
            // cursor reaches 180, Left becomes 150. The corner keeps its place under the pointer.
            if (this.drag)
            {
                // checked arithmetic throws OverflowException instead of wrapping, which could
                // only happen with extreme coordinates.
                base.Top = checked(Cursor.Position.Y - this.mousey);
                base.Left = checked(Cursor.Position.X - this.mousex);
            }
        }

        private void Panel2_MouseDown(object sender, MouseEventArgs e)
        {
            // Dragging starts on any mouse button. The offset must be taken here, before the first
            // MouseMove, or the form would jump.
            this.drag = true;
            this.mousex = checked(Cursor.Position.X - base.Left);
            this.mousey = checked(Cursor.Position.Y - base.Top);
        }

        private void Panel2_MouseUp(object sender, MouseEventArgs e)
        {
            // Clearing drag stops MouseMove from repositioning the form. Refresh repaints it at
            // its final place.
            this.drag = false;
            base.Refresh();
        }

        private void CompanyTBLBindingNavigatorSaveItem_Click(object sender, EventArgs e)
        {
            // Validate commits the focused control's value to its binding, and EndEdit pushes the
            // pending row edit into the DataSet. Both must happen before UpdateAll, which writes
            // only changes already in the DataSet.
            this.Validate();
            this.CompanyTBLBindingSource.EndEdit();
            this.TableAdapterManager.UpdateAll(this.DordaFenDBDataSet);
        }

        private void ApplicationSettingsFrm_Load(object sender, EventArgs e)
        {
            // Each adapter's connection string is set before its Fill, because Fill opens that
            // connection. State and country lists are filled before CompanyTBL, so the lookup
            // lists are present when the company row binds.
            this.StateListTBLTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
            this.CountryListTBLTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
            this.StateListTBLTableAdapter.Fill(this.DordaFenDBDataSet.StateListTBL);
            this.CountryListTBLTableAdapter.Fill(this.DordaFenDBDataSet.CountryListTBL);
            this.CompanyTBLTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
            this.CompanyTBLTableAdapter.Fill(this.DordaFenDBDataSet.CompanyTBL);
            // The branch shown here is copied from the main window's label rather than read from
            // the database.
            this.BranchCmb.Text = My.MyProject.Forms.MdiMainFrm.branchlbl.Text;
            // The main window's own company and voucher-setting tables are refilled, so it sees
            // the current rows.
            My.MyProject.Forms.MdiMainFrm.VoucherSettingTBLTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
            My.MyProject.Forms.MdiMainFrm.CompanyTBLTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
            My.MyProject.Forms.MdiMainFrm.CompanyTBLTableAdapter.Fill(My.MyProject.Forms.MdiMainFrm.DordaFenDBDataSet.CompanyTBL);
            My.MyProject.Forms.MdiMainFrm.VoucherSettingTBLTableAdapter.Fill(My.MyProject.Forms.MdiMainFrm.DordaFenDBDataSet.VoucherSettingTBL);
            try
            {
                ProjectData.ClearProjectError();
                string directoryPath = My.MyProject.Application.Info.DirectoryPath;
                string Path = directoryPath + "\\DocumentsLink.dll";
                // Reads only the first line of DocumentsLink.dll, the documents folder written by
                // ViewReport_Click. A missing file throws here, which skips the decimal mapping
                // below, so the catch block repeats it.
                StreamReader reader = My.MyProject.Computer.FileSystem.OpenTextFileReader(Path);
                this.PathTxt.Text = reader.ReadLine();
                reader.Close();
                // Maps the stored code to the combo text, for example "n3" to "000". Any other
                // code leaves CmbDesimal unchanged.
                if (Operators.CompareString(this.ComDesimalPlsTextBox.Text, "n2", false) == 0)
                    this.CmbDesimal.Text = "00";
                if (Operators.CompareString(this.ComDesimalPlsTextBox.Text, "n3", false) == 0)
                    this.CmbDesimal.Text = "000";
                if (Operators.CompareString(this.ComDesimalPlsTextBox.Text, "n4", false) == 0)
                    this.CmbDesimal.Text = "0000";
                if (Operators.CompareString(this.ComDesimalPlsTextBox.Text, "n5", false) == 0)
                    this.CmbDesimal.Text = "00000";
            }
            catch (Exception exception)
            {
                // Same mapping as in the try block, so the decimal combo is still set when
                // DocumentsLink.dll cannot be read. The error is then discarded.
                ProjectData.SetProjectError(exception);
                if (Operators.CompareString(this.ComDesimalPlsTextBox.Text, "n2", false) == 0)
                    this.CmbDesimal.Text = "00";
                if (Operators.CompareString(this.ComDesimalPlsTextBox.Text, "n3", false) == 0)
                    this.CmbDesimal.Text = "000";
                if (Operators.CompareString(this.ComDesimalPlsTextBox.Text, "n4", false) == 0)
                    this.CmbDesimal.Text = "0000";
                if (Operators.CompareString(this.ComDesimalPlsTextBox.Text, "n5", false) == 0)
                    this.CmbDesimal.Text = "00000";
                ProjectData.ClearProjectError();
            }
        }

        /// <summary>
        /// Inverse of the mapping in ApplicationSettingsFrm_Load. The count of zeros picks the
        /// code, for example "0000" gives "n4". Unlisted text leaves ComDesimalPlsTextBox as it
        /// was.
        /// </summary>
        private void CmbDesimal_SelectedIndexChanged(object sender, EventArgs e)
        {
            if (Operators.CompareString(this.CmbDesimal.Text, "00", false) == 0)
                this.ComDesimalPlsTextBox.Text = "n2";
            if (Operators.CompareString(this.CmbDesimal.Text, "000", false) == 0)
                this.ComDesimalPlsTextBox.Text = "n3";
            if (Operators.CompareString(this.CmbDesimal.Text, "0000", false) == 0)
                this.ComDesimalPlsTextBox.Text = "n4";
            if (Operators.CompareString(this.CmbDesimal.Text, "00000", false) == 0)
                this.ComDesimalPlsTextBox.Text = "n5";
        }

        private void LinkLabel1_LinkClicked(object sender, LinkLabelLinkClickedEventArgs e)
        {
            try
            {
                FileDialog dialog = new OpenFileDialog
                {
                    Filter = "Image File (*.jpg;*.bmp;*.gif)|*.jpg;*.bmp;*.gif"
                };
                if (dialog.ShowDialog() == DialogResult.OK)
                {
                    // imgName is assigned before the Bitmap is built. If the file is not a valid
                    // image, the ArgumentException handler resets it to a single space. Any other
                    // exception keeps the chosen file name.
                    this.imgName = dialog.FileName;
                    Bitmap image = new Bitmap(this.imgName);
                    this.ComLogoPictureBox.Image = image;
                }
            }
            catch (ArgumentException exception)
            {
                ProjectData.SetProjectError(exception);
                ArgumentException ex = exception;
                this.imgName = " ";
                MessageBox.Show(ex.Message.ToString());
                ProjectData.ClearProjectError();
            }
            catch (Exception exception2)
            {
                ProjectData.SetProjectError(exception2);
                Exception exception3 = exception2;
                MessageBox.Show(exception3.Message.ToString());
                ProjectData.ClearProjectError();
            }
        }

        /// <summary>
        /// Saves the company record and the documents path, then restarts. The currency mode box is
        /// set back to the text it held on entry before Validate, so the bound value saved is the
        /// user's selection.
        /// </summary>
        private void ViewReport_Click(object sender, EventArgs e)
        {
            string text = this.ComCurrencyModeComboBox.Text;
            if (Operators.CompareString(this.ComCurrencyModeComboBox.Text, "International", false) == 0)
                this.ComCurrencyModeComboBox.Text = "Asian";
            if (Operators.CompareString(this.ComCurrencyModeComboBox.Text, "Asian", false) == 0)
                this.ComCurrencyModeComboBox.Text = "International";
            this.ComCurrencyModeComboBox.Text = text;
            this.Validate();
            this.CompanyTBLBindingSource.EndEdit();
            this.TableAdapterManager.UpdateAll(this.DordaFenDBDataSet);
            string directoryPath = My.MyProject.Application.Info.DirectoryPath;
            string Path = directoryPath + "\\DocumentsLink.dll";
            // The file is deleted and then opened in append mode, so it ends up holding only the
            // current PathTxt line. That line is what ApplicationSettingsFrm_Load reads back.
            string path = Path;
            if (File.Exists(path))
                File.Delete(path);
            StreamWriter writer = My.MyProject.Computer.FileSystem.OpenTextFileWriter(Path, true);
            writer.WriteLine(this.PathTxt.Text);
            writer.Close();
            Interaction.MsgBox("Saved, Please Re-Open DordaFen", MsgBoxStyle.OkOnly, null);
            // Restart ends the application, so nothing after this call would run.
            this.RestartBtn_Click(RuntimeHelpers.GetObjectValue(sender), e);
        }

        private void ApplicationSettingsFrm_Activated(object sender, EventArgs e)
        {
            // Stretches the rectangle shape to cover the whole form from its top-left corner. It
            // is redone on every activation, so the current size is used.
            this.RectangleShape2.Width = this.Width;
            this.RectangleShape2.Height = this.Height;
            this.RectangleShape2.Left = 0;
            this.RectangleShape2.Top = 0;
        }

        private void Button15_Click(object sender, EventArgs e)
        {
            this.Close();
        }

        private void BranchCmb_SelectedIndexChanged(object sender, EventArgs e)
        {
        }

        private void PathBTN_Click(object sender, EventArgs e)
        {
            // PathTxt changes only on OK. It is written to disk only when ViewReport_Click runs.
            if (this.FolderBrowserDialog1.ShowDialog() == DialogResult.OK)
                this.PathTxt.Text = this.FolderBrowserDialog1.SelectedPath;
        }

        /// <summary>
        /// Writes each serial-port setting to its own one-line file: port, baud rate, data bits,
        /// parity, stop bits and lines. Each file is deleted first and reopened for append, so it
        /// holds just the current combo text. TabPage2_Enter reads these same file names back.
        /// </summary>
        private void Button17_Click(object sender, EventArgs e)
        {
            string directoryPath = My.MyProject.Application.Info.DirectoryPath;
            string Path = directoryPath + "\\PORTNAME.dll";
            string path = Path;
            if (File.Exists(path))
                File.Delete(path);
            StreamWriter writer = My.MyProject.Computer.FileSystem.OpenTextFileWriter(Path, true);
            writer.WriteLine(this.PortCombo.Text);
            writer.Close();
            string str2 = My.MyProject.Application.Info.DirectoryPath;
            string str3 = str2 + "\\BAUNDRATE.dll";
            string str4 = str3;
            if (File.Exists(str4))
                File.Delete(str4);
            StreamWriter writer2 = My.MyProject.Computer.FileSystem.OpenTextFileWriter(str3, true);
            writer2.WriteLine(this.BndrateCombo.Text);
            writer2.Close();
            string str5 = My.MyProject.Application.Info.DirectoryPath;
            string str6 = str5 + "\\DATABITS.dll";
            string str7 = str6;
            if (File.Exists(str7))
                File.Delete(str7);
            StreamWriter writer3 = My.MyProject.Computer.FileSystem.OpenTextFileWriter(str6, true);
            writer3.WriteLine(this.DataBitsCombo.Text);
            writer3.Close();
            string str8 = My.MyProject.Application.Info.DirectoryPath;
            string str9 = str8 + "\\PARITY.dll";
            string str10 = str9;
            if (File.Exists(str10))
                File.Delete(str10);
            StreamWriter writer4 = My.MyProject.Computer.FileSystem.OpenTextFileWriter(str9, true);
            writer4.WriteLine(this.PartyCombo.Text);
            writer4.Close();
            string str11 = My.MyProject.Application.Info.DirectoryPath;
            string str12 = str11 + "\\STOPBITS.dll";
            string str13 = str12;
            if (File.Exists(str13))
                File.Delete(str13);
            StreamWriter writer5 = My.MyProject.Computer.FileSystem.OpenTextFileWriter(str12, true);
            writer5.WriteLine(this.StopBitsCmbo.Text);
            writer5.Close();
            string str14 = My.MyProject.Application.Info.DirectoryPath;
            string str15 = str14 + "\\Lines.dll";
            string str16 = str15;
            if (File.Exists(str16))
                File.Delete(str16);
            StreamWriter writer6 = My.MyProject.Computer.FileSystem.OpenTextFileWriter(str15, true);
            writer6.WriteLine(this.LineCombo.Text);
            writer6.Close();
            // The new settings take effect only after the restart that follows.
            Interaction.MsgBox("Saved, Please Re-Open DordaFen", MsgBoxStyle.OkOnly, null);
            this.RestartBtn_Click(RuntimeHelpers.GetObjectValue(sender), e);
        }

        private void TabPage2_Click(object sender, EventArgs e)
        {
        }

        /// <summary>
        /// Reloads the serial-port combos from their files each time the tab is entered. The first
        /// four files are opened without a File.Exists check. If PORTNAME.dll is missing, the
        /// exception lands in the catch and none of the later combos are filled. STOPBITS.dll and
        /// Lines.dll are read only if present, so their absence skips just that combo.
        /// </summary>
        private void TabPage2_Enter(object sender, EventArgs e)
        {
            try
            {
                ProjectData.ClearProjectError();
                string directoryPath = My.MyProject.Application.Info.DirectoryPath;
                string Path = directoryPath + "\\PORTNAME.dll";
                StreamReader reader = My.MyProject.Computer.FileSystem.OpenTextFileReader(Path);
                this.PortCombo.Text = reader.ReadLine();
                reader.Close();
                string str2 = My.MyProject.Application.Info.DirectoryPath;
                Path = str2 + "\\BAUNDRATE.dll";
                StreamReader reader2 = My.MyProject.Computer.FileSystem.OpenTextFileReader(Path);
                this.BndrateCombo.Text = reader2.ReadLine();
                reader2.Close();
                string str3 = My.MyProject.Application.Info.DirectoryPath;
                Path = str3 + "\\DATABITS.dll";
                StreamReader reader3 = My.MyProject.Computer.FileSystem.OpenTextFileReader(Path);
                this.DataBitsCombo.Text = reader3.ReadLine();
                reader3.Close();
                string str4 = My.MyProject.Application.Info.DirectoryPath;
                Path = str4 + "\\PARITY.dll";
                StreamReader reader4 = My.MyProject.Computer.FileSystem.OpenTextFileReader(Path);
                this.PartyCombo.Text = reader4.ReadLine();
                reader4.Close();
                string str5 = My.MyProject.Application.Info.DirectoryPath;
                Path = str5 + "\\STOPBITS.dll";
                string str6 = Path;
                if (File.Exists(str6))
                {
                    StreamReader reader5 = My.MyProject.Computer.FileSystem.OpenTextFileReader(Path);
                    this.StopBitsCmbo.Text = reader5.ReadLine();
                    reader5.Close();
                }
                string str7 = My.MyProject.Application.Info.DirectoryPath;
                Path = str7 + "\\Lines.dll";
                string str8 = Path;
                if (File.Exists(str8))
                {
                    StreamReader reader6 = My.MyProject.Computer.FileSystem.OpenTextFileReader(Path);
                    this.LineCombo.Text = reader6.ReadLine();
                    reader6.Close();
                }
            }
            catch (Exception exception)
            {
                // Any read error is swallowed. Combos not yet reached keep their current text.
                ProjectData.SetProjectError(exception);
                ProjectData.ClearProjectError();
            }
        }

        private void TabPage3_Click(object sender, EventArgs e)
        {
        }

        /// <summary>
        /// Fills four general-option combos from AutoBackup.dll, ManageItemList.dll,
        /// TransactionsDateSelection.dll and AppInterface.dll, in that order. None is checked for
        /// existence, so a missing file stops the sequence at that point. Earlier combos keep their
        /// new values and later ones keep their old text.
        /// </summary>
        private void TabPage3_Enter(object sender, EventArgs e)
        {
            try
            {
                ProjectData.ClearProjectError();
                string directoryPath = My.MyProject.Application.Info.DirectoryPath;
                string Path = directoryPath + "\\AutoBackup.dll";
                StreamReader reader = My.MyProject.Computer.FileSystem.OpenTextFileReader(Path);
                this.AutBackupCMB.Text = reader.ReadLine();
                reader.Close();
                string str2 = My.MyProject.Application.Info.DirectoryPath;
                Path = str2 + "\\ManageItemList.dll";
                StreamReader reader2 = My.MyProject.Computer.FileSystem.OpenTextFileReader(Path);
                this.ItemListManageCmb.Text = reader2.ReadLine();
                reader2.Close();
                string str3 = My.MyProject.Application.Info.DirectoryPath;
                Path = str3 + "\\TransactionsDateSelection.dll";
                StreamReader reader3 = My.MyProject.Computer.FileSystem.OpenTextFileReader(Path);
                this.dateselectcmb.Text = reader3.ReadLine();
                reader3.Close();
                string str4 = My.MyProject.Application.Info.DirectoryPath;
                Path = str4 + "\\AppInterface.dll";
                StreamReader reader4 = My.MyProject.Computer.FileSystem.OpenTextFileReader(Path);
                this.interfacecombo.Text = reader4.ReadLine();
                reader4.Close();
            }
            catch (Exception exception)
            {
                ProjectData.SetProjectError(exception);
                ProjectData.ClearProjectError();
            }
        }

        [MethodImpl(MethodImplOptions.NoOptimization | MethodImplOptions.NoInlining)]
        private void RestartBtn_Click(object sender, EventArgs e)
        {
            // MisaLia.exe is expected in the application's own directory.
            string directoryPath = My.MyProject.Application.Info.DirectoryPath;
            string fileName = directoryPath + "\\MisaLia.exe";
            ProcessStartInfo startInfo = new ProcessStartInfo();
            Process process = new Process();
            ProcessStartInfo info2 = startInfo;
            info2.UseShellExecute = true;
            info2.WindowStyle = ProcessWindowStyle.Normal;
            info2.Verb = "runas";
            info2 = null;
            // Starts the executable by file name alone. ProjectData.EndApp then terminates this
            // application, so the new process is what remains running.
            process = Process.Start(fileName);
            ProjectData.EndApp();
        }

        private void LinkLabel2_LinkClicked(object sender, LinkLabelLinkClickedEventArgs e)
        {
            // The country-list editor opens as a child of the main MDI window and this form
            // closes. The state and country lists are refilled on the next
            // ApplicationSettingsFrm_Load.
            My.MyProject.Forms.UpdateCountryListFrm.MdiParent = My.MyProject.Forms.MdiMainFrm;
            My.MyProject.Forms.UpdateCountryListFrm.Show();
            this.Close();
        }

        private void ComCountryComboBox_SelectedIndexChanged(object sender, EventArgs e)
        {
            // Narrows the state list to the chosen country. Single quotes are doubled for the
            // DataView filter syntax, so "Cote d'Ivoire" becomes StateCountry ='Cote d''Ivoire'
            // rather than breaking the expression.
            this.StateListTBLBindingSource.Filter = "StateCountry ='" + this.ComCountryComboBox.Text.Replace("'", "''") + "'";
        }
    }
}
