namespace DordaFen
{
    public partial class BarcodeConversion : global::System.Windows.Forms.Form
    {
        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn51 { get; set; }
        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn52 { get; set; }
        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn53 { get; set; }
        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn54 { get; set; }
        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn55 { get; set; }
        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn56 { get; set; }
        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn57 { get; set; }
        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn58 { get; set; }
        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn59 { get; set; }
        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn60 { get; set; }
        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn61 { get; set; }
        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn62 { get; set; }
        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn63 { get; set; }
        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn64 { get; set; }
        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn65 { get; set; }
        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn66 { get; set; }
        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn67 { get; set; }
        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn68 { get; set; }
        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn69 { get; set; }
        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn70 { get; set; }
        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn ItemRetailPlusTax { get; set; }
    
        internal virtual global::System.Windows.Forms.TextBox ItemSaleRateTextBox { get; set; }
        internal virtual global::System.Windows.Forms.TextBox ItemSalesVatPerTextBox { get; set; }
        internal virtual global::System.Windows.Forms.TextBox ItemSGSTPerTextBox { get; set; }
        internal virtual global::System.Windows.Forms.TextBox ItemCGSTPerTextBox { get; set; }
        internal virtual global::System.Windows.Forms.TextBox ItemRetailPlusTaxTextBox { get; set; }
        internal virtual global::System.Windows.Forms.BindingSource UnitConvertionHeadBindingSource { get; set; }
        
        internal virtual global::DordaFen.DordaFenDBDataSetTableAdapters.UnitConvertionHeadTableAdapter UnitConvertionHeadTableAdapter { get; set; }
       

        internal virtual global::System.Windows.Forms.DataGridView UnitConvertionHeadDataGridView {get; set;}
       
        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn87 { get; set; }
        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn88 { get; set; }
        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn89 { get; set; }
        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn90 { get; set; }
        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn91 { get; set; }
        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn92 { get; set; }
        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn93 { get; set; }
        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn94 { get; set; }
        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn95 { get; set; }
        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn96 { get; set; }
        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn97 { get; set; }
        internal virtual global::System.Windows.Forms.TextBox ConversionBarcodeTXT { get; set; }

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

        private void BarcodeFrm4_Load(object sender, global::System.EventArgs e)
        {
            BatchHeadTableAdapter.Connection.ConnectionString = global::DordaFen.My.MyProject.Forms.MdiMainFrm.DTConText.Text;
            BatchHeadTableAdapter.Fill(DordaFenDBDataSet.BatchHead);

            BarcodeImageTblTableAdapter.Connection.ConnectionString = global::DordaFen.My.MyProject.Forms.MdiMainFrm.DTConText.Text;
            BarcodeImageTblTableAdapter.Fill(DordaFenDBDataSet.BarcodeImageTbl);

            ItemHeadTblTableAdapter.Connection.ConnectionString = global::DordaFen.My.MyProject.Forms.MdiMainFrm.DTConText.Text;
            ItemHeadTblTableAdapter.Fill(DordaFenDBDataSet.ItemHeadTbl);

            CompanyTBLTableAdapter.Connection.ConnectionString = global::DordaFen.My.MyProject.Forms.MdiMainFrm.DTConText.Text;
            CompanyTBLTableAdapter.Fill(DordaFenDBDataSet.CompanyTBL);

            UnitConvertionHeadTableAdapter.Connection.ConnectionString = global::DordaFen.My.MyProject.Forms.MdiMainFrm.DTConText.Text;
            UnitConvertionHeadTableAdapter.Fill(DordaFenDBDataSet.UnitConvertionHead);

          

            ItemHeadTblBindingSource.Filter = "ItemCode = '" + this.ItemCodeTxt.Text + "'";
            CompanyTBLBindingSource.Filter = "ComBranch = '" + global::DordaFen.My.MyProject.Forms.MdiMainFrm.branchlbl.Text + "'";
            UnitConvertionHeadBindingSource.Filter = "ConvBarcode = '" + this.ConversionBarcodeTXT.Text + "'";
            
            global::Microsoft.VisualBasic.CompilerServices.ProjectData.ClearProjectError();
            try
            {
                ComboBox2.Items.Clear();
                string Mpath = "" + global::System.Environment.CurrentDirectory + "\\Templates\\ConversionBarcodes";
                string[] Mydirectory = global::System.IO.Directory.GetFiles(Mpath);
                int MyIndex = 0;

                int MyCounter = Mydirectory.Length - 1;
                for (MyIndex = 0; MyIndex <= MyCounter; MyIndex = checked(MyIndex + 1))
                {
                    string mydrs = Mydirectory[MyIndex];
                    ComboBox2.Items.Add(global::System.IO.Path.GetFileNameWithoutExtension(mydrs));
                }

                LoadDLL_KOT();
            }
            catch (global::System.Exception er)
            {
                global::Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(er);
                LoadDLL_KOT();
                global::Microsoft.VisualBasic.CompilerServices.ProjectData.ClearProjectError();
            }

        }

        private string LoadDLL_KOT()
        {
            string MyFolderPath = default;
            try
            {
                string MyDLL_File_Path = global::System.IO.Path.Combine(global::DordaFen.My.MyProject.Application.Info.DirectoryPath, "CBarcode.dll");
                if (global::System.IO.File.Exists(MyDLL_File_Path))
                {
                    using (var objReader = new global::System.IO.StreamReader(MyDLL_File_Path))
                        ComboBox2.Text = objReader.ReadLine();
                }
            }
            catch (global::System.Exception ex)
            {
                global::Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
                global::Microsoft.VisualBasic.CompilerServices.ProjectData.ClearProjectError();
            }
            try
            {
                string MyDLL_File_Path_PageSize = global::System.IO.Path.Combine(global::DordaFen.My.MyProject.Application.Info.DirectoryPath, "CBarcodePageSize.dll");
                if (global::System.IO.File.Exists(MyDLL_File_Path_PageSize))
                {
                    using (var objReader = new global::System.IO.StreamReader(MyDLL_File_Path_PageSize))
                        PageSizeTemplateComboBox.Text = objReader.ReadLine();
                }
            }
            catch (global::System.Exception ex)
            {
                global::Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
                global::Microsoft.VisualBasic.CompilerServices.ProjectData.ClearProjectError();
            }
            if (PageSizeTemplateComboBox.Text == "Custom")
            {
                try
                {
                    string MyDLL_File_Path_PageSizeWidth = global::System.IO.Path.Combine(global::DordaFen.My.MyProject.Application.Info.DirectoryPath, "CBarcodeWidth.dll");
                    if (global::System.IO.File.Exists(MyDLL_File_Path_PageSizeWidth))
                    {
                        using (var objReader = new global::System.IO.StreamReader(MyDLL_File_Path_PageSizeWidth))
                            PrintWidthTextBox.Text = objReader.ReadLine();
                    }
                }
                catch (global::System.Exception ex)
                {
                    global::Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
                    global::Microsoft.VisualBasic.CompilerServices.ProjectData.ClearProjectError();
                }
                try
                {
                    string MyDLL_File_Path_PageSizeHeight = global::System.IO.Path.Combine(global::DordaFen.My.MyProject.Application.Info.DirectoryPath, "CBarcodeHeight.dll");
                    if (global::System.IO.File.Exists(MyDLL_File_Path_PageSizeHeight))
                    {
                        using (var objReader = new global::System.IO.StreamReader(MyDLL_File_Path_PageSizeHeight))
                            PrintHeightTextBox.Text = objReader.ReadLine();
                    }
                }
                catch (global::System.Exception ex)
                {
                    global::Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
                    global::Microsoft.VisualBasic.CompilerServices.ProjectData.ClearProjectError();
                }
            }
            return MyFolderPath;
        }

        private void CompanyTBLBindingNavigatorSaveItem_Click(object sender, global::System.EventArgs e)
        {
            Validate();
            CompanyTBLBindingSource.EndEdit();
            TableAdapterManager.UpdateAll(DordaFenDBDataSet);

        }

        private void MoreTemplate_LinkClicked(object sender, global::System.Windows.Forms.LinkLabelLinkClickedEventArgs e)
        {
            ContextMenuStrip1.Show(global::System.Windows.Forms.Control.MousePosition.X, global::System.Windows.Forms.Control.MousePosition.Y);
        }

        private void CopyTemplateToolStripMenuItem_Click(object sender, global::System.EventArgs e)
        {
            global::DordaFen.My.MyProject.Forms.TemplateCopyFrm.TittleHead.Text = "Copy CBarcode Templates";
            global::DordaFen.My.MyProject.Forms.TemplateCopyFrm.PrecentName.Text = ComboBox2.Text;
            global::DordaFen.My.MyProject.Forms.TemplateCopyFrm.ShowDialog();
            Close();
        }

        private void ImportTemplateToolStripMenuItem_Click(object sender, global::System.EventArgs e)
        {
            global::DordaFen.My.MyProject.Forms.TemplateImportFrm.MdiParent = global::DordaFen.My.MyProject.Forms.MdiMainFrm;
            global::DordaFen.My.MyProject.Forms.TemplateImportFrm.Show();
            global::DordaFen.My.MyProject.Forms.TemplateImportFrm.linkhead.Text = "CBarcode";
            Close();
        }

        private void PageSizeTemplateComboBox_SelectedIndexChanged(object sender, global::System.EventArgs e)
        {
            if (PageSizeTemplateComboBox.Text == "A4")
            {
                PrintWidthTextBox.Text = "8.27";
                PrintHeightTextBox.Text = "11.69";
                PrintWidthTextBox.Enabled = false;
                PrintHeightTextBox.Enabled = false;
            }
            if (PageSizeTemplateComboBox.Text == "Letter")
            {
                PrintWidthTextBox.Text = "8.5";
                PrintHeightTextBox.Text = "11";
                PrintWidthTextBox.Enabled = false;
                PrintHeightTextBox.Enabled = false;
            }
            if (PageSizeTemplateComboBox.Text == "A5")
            {
                PrintWidthTextBox.Text = "8.27";
                PrintHeightTextBox.Text = "5.83";
                PrintWidthTextBox.Enabled = false;
                PrintHeightTextBox.Enabled = false;
            }
            if (PageSizeTemplateComboBox.Text == "Barcode 1.5 x 1")
            {
                PrintWidthTextBox.Text = "1.5";
                PrintHeightTextBox.Text = "1";
                PrintWidthTextBox.Enabled = false;
                PrintHeightTextBox.Enabled = false;
            }
            if (PageSizeTemplateComboBox.Text == "Custom")
            {
                PrintWidthTextBox.Enabled = true;
                PrintHeightTextBox.Enabled = true;
            }
        }

        private void savebttn_Click(object sender, global::System.EventArgs e)
        {
        }

        private void Button4_Click(object sender, global::System.EventArgs e)
        {
            this.Close();
        }

        private void BarcodeFrm4_Activated(object sender, global::System.EventArgs e)
        {
            RectangleShape2.Width = this.Width;
            RectangleShape2.Height = this.Height;
            RectangleShape2.Left = 0;
            RectangleShape2.Top = 0;
        }

        private void PrintTools_CheckedChanged(object sender, global::System.EventArgs e)
        {
            if (PrintTools.Checked)
                ReportViewer3.ShowToolBar = true;
            else
            {
                ReportViewer3.ShowToolBar = false;
            }
        }

        private void Timer1_Tick(object sender, global::System.EventArgs e)
        {
            Button3_Click(global::System.Runtime.CompilerServices.RuntimeHelpers.GetObjectValue(sender), e);
            Timer1.Enabled = false;
        }

        private void DownloadTemplatesToolStripMenuItem_Click(object sender, global::System.EventArgs e)
        {
            global::System.Diagnostics.Process.Start("https://vendor.example/barcode-templates/");
        }
    }
}
