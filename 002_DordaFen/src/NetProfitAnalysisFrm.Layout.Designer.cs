using System;
using System.Collections.Generic;
using System.Data;
using System.Drawing;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using DordaFen;

namespace DordaFen
{
    public partial class NetProfitAnalysisFrm : System.Windows.Forms.Form
    {
        [System.Diagnostics.DebuggerStepThrough()]
        private void InitializeComponent()
        {
            components = new System.ComponentModel.Container();
            System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(NetProfitAnalysisFrm));
            System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle1 = new System.Windows.Forms.DataGridViewCellStyle();
            System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle2 = new System.Windows.Forms.DataGridViewCellStyle();
            System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle3 = new System.Windows.Forms.DataGridViewCellStyle();
            System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle4 = new System.Windows.Forms.DataGridViewCellStyle();
            System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle5 = new System.Windows.Forms.DataGridViewCellStyle();
            System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle6 = new System.Windows.Forms.DataGridViewCellStyle();
            System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle7 = new System.Windows.Forms.DataGridViewCellStyle();
            System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle8 = new System.Windows.Forms.DataGridViewCellStyle();
            System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle9 = new System.Windows.Forms.DataGridViewCellStyle();
            System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle10 = new System.Windows.Forms.DataGridViewCellStyle();
            System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle11 = new System.Windows.Forms.DataGridViewCellStyle();
            System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle12 = new System.Windows.Forms.DataGridViewCellStyle();
            System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle13 = new System.Windows.Forms.DataGridViewCellStyle();
            System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle14 = new System.Windows.Forms.DataGridViewCellStyle();
            System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle15 = new System.Windows.Forms.DataGridViewCellStyle();
            DateTimePicker1 = new System.Windows.Forms.DateTimePicker();
            DateTimePicker2 = new System.Windows.Forms.DateTimePicker();
            TabControl1 = new System.Windows.Forms.TabControl();
            TabPage1 = new System.Windows.Forms.TabPage();
            PictureBox1 = new System.Windows.Forms.PictureBox();
            NetProTot = new System.Windows.Forms.Button();
            Button27 = new System.Windows.Forms.Button();
            Button28 = new System.Windows.Forms.Button();
            Button22 = new System.Windows.Forms.Button();
            Exptotalgr = new System.Windows.Forms.Button();
            Button25 = new System.Windows.Forms.Button();
            Button19 = new System.Windows.Forms.Button();
            EmployeeTotal = new System.Windows.Forms.Button();
            Button23 = new System.Windows.Forms.Button();
            Button16 = new System.Windows.Forms.Button();
            ExpTotal = new System.Windows.Forms.Button();
            Button20 = new System.Windows.Forms.Button();
            Button21 = new System.Windows.Forms.Button();
            Button15 = new System.Windows.Forms.Button();
            IncomeTotal = new System.Windows.Forms.Button();
            Button17 = new System.Windows.Forms.Button();
            Button18 = new System.Windows.Forms.Button();
            Button14 = new System.Windows.Forms.Button();
            Button13 = new System.Windows.Forms.Button();
            Button12 = new System.Windows.Forms.Button();
            Button10 = new System.Windows.Forms.Button();
            Button9 = new System.Windows.Forms.Button();
            Button7 = new System.Windows.Forms.Button();
            SalesRtnPro = new System.Windows.Forms.Button();
            Button8 = new System.Windows.Forms.Button();
            Button6 = new System.Windows.Forms.Button();
            TotalProfit = new System.Windows.Forms.Button();
            Button11 = new System.Windows.Forms.Button();
            ServiceTotal = new System.Windows.Forms.Button();
            POStotal = new System.Windows.Forms.Button();
            CashmemoTotal = new System.Windows.Forms.Button();
            Salestotal = new System.Windows.Forms.Button();
            Button4 = new System.Windows.Forms.Button();
            Button5 = new System.Windows.Forms.Button();
            Button3 = new System.Windows.Forms.Button();
            Button2 = new System.Windows.Forms.Button();
            Button1 = new System.Windows.Forms.Button();
            TabPage2 = new System.Windows.Forms.TabPage();
            TransactionsTBLDataGridView = new System.Windows.Forms.DataGridView();
            DataGridViewTextBoxColumn8 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn14 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn2 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn4 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn5 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn16 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn18 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn29 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn21 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn51 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn32 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn34 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn46 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn47 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            MTaxTotal = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn50 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn56 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            TransactionsTBLBindingSource = new System.Windows.Forms.BindingSource(components);
            this.DordaFenDBDataSet = new DordaFen.DordaFenDBDataSet();
            TabPage7 = new System.Windows.Forms.TabPage();
            LedgerMainTBLDataGridView = new System.Windows.Forms.DataGridView();
            DataGridViewTextBoxColumn89 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn88 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn86 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn90 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn97 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn91 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn95 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn92 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn93 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            LedgerMainTBLBindingSource = new System.Windows.Forms.BindingSource(components);
            TransactionsTBLTableAdapter = new DordaFen.DordaFenDBDataSetTableAdapters.TransactionsTBLTableAdapter();
            TableAdapterManager = new DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager();
            BranchHeadTblTableAdapter = new DordaFen.DordaFenDBDataSetTableAdapters.BranchHeadTblTableAdapter();
            TransactionsTBLBindingNavigator = new System.Windows.Forms.BindingNavigator(components);
            BindingNavigatorAddNewItem = new System.Windows.Forms.ToolStripButton();
            BindingNavigatorCountItem = new System.Windows.Forms.ToolStripLabel();
            BindingNavigatorDeleteItem = new System.Windows.Forms.ToolStripButton();
            BindingNavigatorMoveFirstItem = new System.Windows.Forms.ToolStripButton();
            BindingNavigatorMovePreviousItem = new System.Windows.Forms.ToolStripButton();
            BindingNavigatorSeparator = new System.Windows.Forms.ToolStripSeparator();
            BindingNavigatorPositionItem = new System.Windows.Forms.ToolStripTextBox();
            BindingNavigatorSeparator1 = new System.Windows.Forms.ToolStripSeparator();
            BindingNavigatorMoveNextItem = new System.Windows.Forms.ToolStripButton();
            BindingNavigatorMoveLastItem = new System.Windows.Forms.ToolStripButton();
            BindingNavigatorSeparator2 = new System.Windows.Forms.ToolStripSeparator();
            TransactionsTBLBindingNavigatorSaveItem = new System.Windows.Forms.ToolStripButton();
            BranchCmb = new System.Windows.Forms.ComboBox();
            BranchHeadTblBindingSource = new System.Windows.Forms.BindingSource(components);
            LedgerMainTBLTableAdapter = new DordaFen.DordaFenDBDataSetTableAdapters.LedgerMainTBLTableAdapter();
            Panel1 = new System.Windows.Forms.Panel();
            Button29 = new System.Windows.Forms.Button();
            Button24 = new System.Windows.Forms.Button();
            Button26 = new System.Windows.Forms.Button();
            Button30 = new System.Windows.Forms.Button();
            ViewReport = new System.Windows.Forms.Button();
            Panel3 = new System.Windows.Forms.Panel();
            Button31 = new System.Windows.Forms.Button();
            Button32 = new System.Windows.Forms.Button();
            HedderLabel = new System.Windows.Forms.Label();
            RectangleShape2 = new Microsoft.VisualBasic.PowerPacks.RectangleShape();
            ShapeContainer1 = new Microsoft.VisualBasic.PowerPacks.ShapeContainer();
            Timer1 = new System.Windows.Forms.Timer(components);
            FillByDateRangeToolStrip = new System.Windows.Forms.ToolStrip();
            MDateToolStripLabel = new System.Windows.Forms.ToolStripLabel();
            MDateToolStripTextBox = new System.Windows.Forms.ToolStripTextBox();
            MDate2ToolStripLabel = new System.Windows.Forms.ToolStripLabel();
            MDate2ToolStripTextBox = new System.Windows.Forms.ToolStripTextBox();
            FillByDateRangeToolStripButton = new System.Windows.Forms.ToolStripButton();
            FillByDateRangeToolStrip1 = new System.Windows.Forms.ToolStrip();
            LedDateToolStripLabel = new System.Windows.Forms.ToolStripLabel();
            LedDateToolStripTextBox = new System.Windows.Forms.ToolStripTextBox();
            LedDate2ToolStripLabel = new System.Windows.Forms.ToolStripLabel();
            LedDate2ToolStripTextBox = new System.Windows.Forms.ToolStripTextBox();
            FillByDateRangeToolStripButton1 = new System.Windows.Forms.ToolStripButton();
            profitpnl = new System.Windows.Forms.Panel();
            rtnpnl = new System.Windows.Forms.Panel();
            incomepnl = new System.Windows.Forms.Panel();
            exppnl = new System.Windows.Forms.Panel();
            netprofitpnl = new System.Windows.Forms.Panel();
            TabControl1.SuspendLayout();
            TabPage1.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)PictureBox1).BeginInit();
            TabPage2.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)TransactionsTBLDataGridView).BeginInit();
            ((System.ComponentModel.ISupportInitialize)TransactionsTBLBindingSource).BeginInit();
            ((System.ComponentModel.ISupportInitialize)this.DordaFenDBDataSet).BeginInit();
            TabPage7.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)LedgerMainTBLDataGridView).BeginInit();
            ((System.ComponentModel.ISupportInitialize)LedgerMainTBLBindingSource).BeginInit();
            ((System.ComponentModel.ISupportInitialize)TransactionsTBLBindingNavigator).BeginInit();
            TransactionsTBLBindingNavigator.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)BranchHeadTblBindingSource).BeginInit();
            Panel1.SuspendLayout();
            Panel3.SuspendLayout();
            FillByDateRangeToolStrip.SuspendLayout();
            FillByDateRangeToolStrip1.SuspendLayout();
            profitpnl.SuspendLayout();
            rtnpnl.SuspendLayout();
            incomepnl.SuspendLayout();
            exppnl.SuspendLayout();
            netprofitpnl.SuspendLayout();
            this.SuspendLayout();
            //
            // DateTimePicker1
            //
            DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Short;
            DateTimePicker1.Location = new System.Drawing.Point(86, 447);
            DateTimePicker1.Name = "DateTimePicker1";
            DateTimePicker1.Size = new System.Drawing.Size(173, 20);
            DateTimePicker1.TabIndex = 313;
            //
            // DateTimePicker2
            //
            DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.Short;
            DateTimePicker2.Location = new System.Drawing.Point(86, 470);
            DateTimePicker2.Name = "DateTimePicker2";
            DateTimePicker2.Size = new System.Drawing.Size(173, 20);
            DateTimePicker2.TabIndex = 314;
            //
            // TabControl1
            //
            TabControl1.Appearance = System.Windows.Forms.TabAppearance.FlatButtons;
            TabControl1.Controls.Add(TabPage1);
            TabControl1.Controls.Add(TabPage2);
            TabControl1.Controls.Add(TabPage7);
            TabControl1.Location = new System.Drawing.Point(274, 23);
            TabControl1.Name = "TabControl1";
            TabControl1.SelectedIndex = 0;
            TabControl1.Size = new System.Drawing.Size(979, 548);
            TabControl1.TabIndex = 318;
            //
            // TabPage1
            //
            TabPage1.Controls.Add(netprofitpnl);
            TabPage1.Controls.Add(exppnl);
            TabPage1.Controls.Add(incomepnl);
            TabPage1.Controls.Add(rtnpnl);
            TabPage1.Controls.Add(profitpnl);
            TabPage1.Controls.Add(PictureBox1);
            TabPage1.Location = new System.Drawing.Point(4, 25);
            TabPage1.Name = "TabPage1";
            TabPage1.Padding = new System.Windows.Forms.Padding(3);
            TabPage1.Size = new System.Drawing.Size(971, 519);
            TabPage1.TabIndex = 0;
            TabPage1.Text = "TabPage1";
            TabPage1.UseVisualStyleBackColor = true;
            //
            // PictureBox1
            //
            PictureBox1.Image = (System.Drawing.Image)resources.GetObject("PictureBox1.Image");
            PictureBox1.Location = new System.Drawing.Point(280, 24);
            PictureBox1.Name = "PictureBox1";
            PictureBox1.Size = new System.Drawing.Size(685, 462);
            PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage;
            PictureBox1.TabIndex = 399;
            PictureBox1.TabStop = false;
            //
            // NetProTot
            //
            NetProTot.BackColor = System.Drawing.Color.Teal;
            NetProTot.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            NetProTot.FlatAppearance.BorderColor = System.Drawing.Color.White;
            NetProTot.FlatAppearance.BorderSize = 0;
            NetProTot.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            NetProTot.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            NetProTot.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            NetProTot.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, (byte)0);
            NetProTot.ForeColor = System.Drawing.Color.White;
            NetProTot.Location = new System.Drawing.Point(108, 34);
            NetProTot.Name = "NetProTot";
            NetProTot.Size = new System.Drawing.Size(142, 20);
            NetProTot.TabIndex = 354;
            NetProTot.Text = "0";
            NetProTot.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
            NetProTot.UseVisualStyleBackColor = false;
            //
            // Button27
            //
            Button27.BackColor = System.Drawing.Color.Teal;
            Button27.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            Button27.FlatAppearance.BorderColor = System.Drawing.Color.White;
            Button27.FlatAppearance.BorderSize = 0;
            Button27.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            Button27.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            Button27.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button27.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, (byte)0);
            Button27.ForeColor = System.Drawing.Color.White;
            Button27.Location = new System.Drawing.Point(8, 34);
            Button27.Name = "Button27";
            Button27.Size = new System.Drawing.Size(100, 20);
            Button27.TabIndex = 353;
            Button27.Text = "Net Profit";
            Button27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button27.UseVisualStyleBackColor = false;
            //
            // Button28
            //
            Button28.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button28.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            Button28.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button28.FlatAppearance.BorderSize = 0;
            Button28.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button28.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button28.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button28.Font = new System.Drawing.Font("Arial", 11.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (byte)0);
            Button28.ForeColor = System.Drawing.Color.White;
            Button28.Location = new System.Drawing.Point(8, 3);
            Button28.Name = "Button28";
            Button28.Size = new System.Drawing.Size(242, 31);
            Button28.TabIndex = 352;
            Button28.Text = "Net Profit";
            Button28.UseVisualStyleBackColor = false;
            //
            // Button22
            //
            Button22.BackColor = System.Drawing.Color.Teal;
            Button22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            Button22.FlatAppearance.BorderColor = System.Drawing.Color.White;
            Button22.FlatAppearance.BorderSize = 0;
            Button22.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button22.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button22.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button22.ForeColor = System.Drawing.Color.White;
            Button22.Location = new System.Drawing.Point(215, 76);
            Button22.Name = "Button22";
            Button22.Size = new System.Drawing.Size(34, 20);
            Button22.TabIndex = 351;
            Button22.Text = ">>";
            Button22.UseVisualStyleBackColor = false;
            //
            // Exptotalgr
            //
            Exptotalgr.BackColor = System.Drawing.Color.Teal;
            Exptotalgr.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            Exptotalgr.FlatAppearance.BorderColor = System.Drawing.Color.White;
            Exptotalgr.FlatAppearance.BorderSize = 0;
            Exptotalgr.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            Exptotalgr.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            Exptotalgr.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Exptotalgr.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, (byte)0);
            Exptotalgr.ForeColor = System.Drawing.Color.White;
            Exptotalgr.Location = new System.Drawing.Point(107, 76);
            Exptotalgr.Name = "Exptotalgr";
            Exptotalgr.Size = new System.Drawing.Size(108, 20);
            Exptotalgr.TabIndex = 350;
            Exptotalgr.Text = "0";
            Exptotalgr.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
            Exptotalgr.UseVisualStyleBackColor = false;
            //
            // Button25
            //
            Button25.BackColor = System.Drawing.Color.Teal;
            Button25.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            Button25.FlatAppearance.BorderColor = System.Drawing.Color.White;
            Button25.FlatAppearance.BorderSize = 0;
            Button25.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            Button25.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            Button25.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button25.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, (byte)0);
            Button25.ForeColor = System.Drawing.Color.White;
            Button25.Location = new System.Drawing.Point(7, 76);
            Button25.Name = "Button25";
            Button25.Size = new System.Drawing.Size(100, 20);
            Button25.TabIndex = 349;
            Button25.Text = "Total";
            Button25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button25.UseVisualStyleBackColor = false;
            //
            // Button19
            //
            Button19.BackColor = System.Drawing.Color.Teal;
            Button19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            Button19.FlatAppearance.BorderColor = System.Drawing.Color.White;
            Button19.FlatAppearance.BorderSize = 0;
            Button19.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button19.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button19.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button19.ForeColor = System.Drawing.Color.White;
            Button19.Location = new System.Drawing.Point(215, 56);
            Button19.Name = "Button19";
            Button19.Size = new System.Drawing.Size(34, 20);
            Button19.TabIndex = 348;
            Button19.Text = ">>";
            Button19.UseVisualStyleBackColor = false;
            //
            // EmployeeTotal
            //
            EmployeeTotal.BackColor = System.Drawing.Color.Teal;
            EmployeeTotal.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            EmployeeTotal.FlatAppearance.BorderColor = System.Drawing.Color.White;
            EmployeeTotal.FlatAppearance.BorderSize = 0;
            EmployeeTotal.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            EmployeeTotal.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            EmployeeTotal.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            EmployeeTotal.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f);
            EmployeeTotal.ForeColor = System.Drawing.Color.White;
            EmployeeTotal.Location = new System.Drawing.Point(107, 56);
            EmployeeTotal.Name = "EmployeeTotal";
            EmployeeTotal.Size = new System.Drawing.Size(108, 20);
            EmployeeTotal.TabIndex = 347;
            EmployeeTotal.Text = "0";
            EmployeeTotal.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
            EmployeeTotal.UseVisualStyleBackColor = false;
            //
            // Button23
            //
            Button23.BackColor = System.Drawing.Color.Teal;
            Button23.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            Button23.FlatAppearance.BorderColor = System.Drawing.Color.White;
            Button23.FlatAppearance.BorderSize = 0;
            Button23.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            Button23.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            Button23.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button23.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f);
            Button23.ForeColor = System.Drawing.Color.White;
            Button23.Location = new System.Drawing.Point(7, 56);
            Button23.Name = "Button23";
            Button23.Size = new System.Drawing.Size(100, 20);
            Button23.TabIndex = 346;
            Button23.Text = "Employee";
            Button23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button23.UseVisualStyleBackColor = false;
            //
            // Button16
            //
            Button16.BackColor = System.Drawing.Color.Teal;
            Button16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            Button16.FlatAppearance.BorderColor = System.Drawing.Color.White;
            Button16.FlatAppearance.BorderSize = 0;
            Button16.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button16.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button16.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button16.ForeColor = System.Drawing.Color.White;
            Button16.Location = new System.Drawing.Point(215, 36);
            Button16.Name = "Button16";
            Button16.Size = new System.Drawing.Size(34, 20);
            Button16.TabIndex = 345;
            Button16.Text = ">>";
            Button16.UseVisualStyleBackColor = false;
            //
            // ExpTotal
            //
            ExpTotal.BackColor = System.Drawing.Color.Teal;
            ExpTotal.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            ExpTotal.FlatAppearance.BorderColor = System.Drawing.Color.White;
            ExpTotal.FlatAppearance.BorderSize = 0;
            ExpTotal.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            ExpTotal.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            ExpTotal.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            ExpTotal.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f);
            ExpTotal.ForeColor = System.Drawing.Color.White;
            ExpTotal.Location = new System.Drawing.Point(107, 36);
            ExpTotal.Name = "ExpTotal";
            ExpTotal.Size = new System.Drawing.Size(108, 20);
            ExpTotal.TabIndex = 344;
            ExpTotal.Text = "0";
            ExpTotal.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
            ExpTotal.UseVisualStyleBackColor = false;
            //
            // Button20
            //
            Button20.BackColor = System.Drawing.Color.Teal;
            Button20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            Button20.FlatAppearance.BorderColor = System.Drawing.Color.White;
            Button20.FlatAppearance.BorderSize = 0;
            Button20.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            Button20.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            Button20.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button20.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f);
            Button20.ForeColor = System.Drawing.Color.White;
            Button20.Location = new System.Drawing.Point(7, 36);
            Button20.Name = "Button20";
            Button20.Size = new System.Drawing.Size(100, 20);
            Button20.TabIndex = 343;
            Button20.Text = "Expenses";
            Button20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button20.UseVisualStyleBackColor = false;
            //
            // Button21
            //
            Button21.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            Button21.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button21.FlatAppearance.BorderSize = 0;
            Button21.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button21.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button21.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button21.Font = new System.Drawing.Font("Arial", 11.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (byte)0);
            Button21.ForeColor = System.Drawing.Color.White;
            Button21.Location = new System.Drawing.Point(7, 5);
            Button21.Name = "Button21";
            Button21.Size = new System.Drawing.Size(242, 31);
            Button21.TabIndex = 342;
            Button21.Text = "Expenses";
            Button21.UseVisualStyleBackColor = false;
            //
            // Button15
            //
            Button15.BackColor = System.Drawing.Color.Teal;
            Button15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            Button15.FlatAppearance.BorderColor = System.Drawing.Color.White;
            Button15.FlatAppearance.BorderSize = 0;
            Button15.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button15.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button15.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button15.ForeColor = System.Drawing.Color.White;
            Button15.Location = new System.Drawing.Point(216, 37);
            Button15.Name = "Button15";
            Button15.Size = new System.Drawing.Size(34, 20);
            Button15.TabIndex = 341;
            Button15.Text = ">>";
            Button15.UseVisualStyleBackColor = false;
            //
            // IncomeTotal
            //
            IncomeTotal.BackColor = System.Drawing.Color.Teal;
            IncomeTotal.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            IncomeTotal.FlatAppearance.BorderColor = System.Drawing.Color.White;
            IncomeTotal.FlatAppearance.BorderSize = 0;
            IncomeTotal.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            IncomeTotal.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            IncomeTotal.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            IncomeTotal.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, (byte)0);
            IncomeTotal.ForeColor = System.Drawing.Color.White;
            IncomeTotal.Location = new System.Drawing.Point(108, 37);
            IncomeTotal.Name = "IncomeTotal";
            IncomeTotal.Size = new System.Drawing.Size(108, 20);
            IncomeTotal.TabIndex = 340;
            IncomeTotal.Text = "0";
            IncomeTotal.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
            IncomeTotal.UseVisualStyleBackColor = false;
            //
            // Button17
            //
            Button17.BackColor = System.Drawing.Color.Teal;
            Button17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            Button17.FlatAppearance.BorderColor = System.Drawing.Color.White;
            Button17.FlatAppearance.BorderSize = 0;
            Button17.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            Button17.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            Button17.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button17.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, (byte)0);
            Button17.ForeColor = System.Drawing.Color.White;
            Button17.Location = new System.Drawing.Point(8, 37);
            Button17.Name = "Button17";
            Button17.Size = new System.Drawing.Size(100, 20);
            Button17.TabIndex = 339;
            Button17.Text = "Total";
            Button17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button17.UseVisualStyleBackColor = false;
            //
            // Button18
            //
            Button18.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            Button18.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button18.FlatAppearance.BorderSize = 0;
            Button18.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button18.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button18.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button18.Font = new System.Drawing.Font("Arial", 11.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (byte)0);
            Button18.ForeColor = System.Drawing.Color.White;
            Button18.Location = new System.Drawing.Point(8, 6);
            Button18.Name = "Button18";
            Button18.Size = new System.Drawing.Size(242, 31);
            Button18.TabIndex = 338;
            Button18.Text = "Incomes";
            Button18.UseVisualStyleBackColor = false;
            //
            // Button14
            //
            Button14.BackColor = System.Drawing.Color.Teal;
            Button14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            Button14.FlatAppearance.BorderColor = System.Drawing.Color.White;
            Button14.FlatAppearance.BorderSize = 0;
            Button14.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button14.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button14.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button14.ForeColor = System.Drawing.Color.White;
            Button14.Location = new System.Drawing.Point(218, 35);
            Button14.Name = "Button14";
            Button14.Size = new System.Drawing.Size(34, 20);
            Button14.TabIndex = 337;
            Button14.Text = ">>";
            Button14.UseVisualStyleBackColor = false;
            //
            // Button13
            //
            Button13.BackColor = System.Drawing.Color.Teal;
            Button13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            Button13.FlatAppearance.BorderColor = System.Drawing.Color.White;
            Button13.FlatAppearance.BorderSize = 0;
            Button13.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button13.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button13.ForeColor = System.Drawing.Color.White;
            Button13.Location = new System.Drawing.Point(217, 120);
            Button13.Name = "Button13";
            Button13.Size = new System.Drawing.Size(34, 20);
            Button13.TabIndex = 336;
            Button13.Text = ">>";
            Button13.UseVisualStyleBackColor = false;
            //
            // Button12
            //
            Button12.BackColor = System.Drawing.Color.Teal;
            Button12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            Button12.FlatAppearance.BorderColor = System.Drawing.Color.White;
            Button12.FlatAppearance.BorderSize = 0;
            Button12.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button12.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button12.ForeColor = System.Drawing.Color.White;
            Button12.Location = new System.Drawing.Point(217, 100);
            Button12.Name = "Button12";
            Button12.Size = new System.Drawing.Size(34, 20);
            Button12.TabIndex = 335;
            Button12.Text = ">>";
            Button12.UseVisualStyleBackColor = false;
            //
            // Button10
            //
            Button10.BackColor = System.Drawing.Color.Teal;
            Button10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            Button10.FlatAppearance.BorderColor = System.Drawing.Color.White;
            Button10.FlatAppearance.BorderSize = 0;
            Button10.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button10.ForeColor = System.Drawing.Color.White;
            Button10.Location = new System.Drawing.Point(217, 80);
            Button10.Name = "Button10";
            Button10.Size = new System.Drawing.Size(34, 20);
            Button10.TabIndex = 334;
            Button10.Text = ">>";
            Button10.UseVisualStyleBackColor = false;
            //
            // Button9
            //
            Button9.BackColor = System.Drawing.Color.Teal;
            Button9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            Button9.FlatAppearance.BorderColor = System.Drawing.Color.White;
            Button9.FlatAppearance.BorderSize = 0;
            Button9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button9.ForeColor = System.Drawing.Color.White;
            Button9.Location = new System.Drawing.Point(217, 60);
            Button9.Name = "Button9";
            Button9.Size = new System.Drawing.Size(34, 20);
            Button9.TabIndex = 333;
            Button9.Text = ">>";
            Button9.UseVisualStyleBackColor = false;
            //
            // Button7
            //
            Button7.BackColor = System.Drawing.Color.Teal;
            Button7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            Button7.FlatAppearance.BorderColor = System.Drawing.Color.White;
            Button7.FlatAppearance.BorderSize = 0;
            Button7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button7.ForeColor = System.Drawing.Color.White;
            Button7.Location = new System.Drawing.Point(217, 40);
            Button7.Name = "Button7";
            Button7.Size = new System.Drawing.Size(34, 20);
            Button7.TabIndex = 332;
            Button7.Text = ">>";
            Button7.UseVisualStyleBackColor = false;
            //
            // SalesRtnPro
            //
            SalesRtnPro.BackColor = System.Drawing.Color.Teal;
            SalesRtnPro.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            SalesRtnPro.FlatAppearance.BorderColor = System.Drawing.Color.White;
            SalesRtnPro.FlatAppearance.BorderSize = 0;
            SalesRtnPro.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            SalesRtnPro.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            SalesRtnPro.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            SalesRtnPro.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, (byte)0);
            SalesRtnPro.ForeColor = System.Drawing.Color.White;
            SalesRtnPro.Location = new System.Drawing.Point(110, 35);
            SalesRtnPro.Name = "SalesRtnPro";
            SalesRtnPro.Size = new System.Drawing.Size(108, 20);
            SalesRtnPro.TabIndex = 331;
            SalesRtnPro.Text = "0";
            SalesRtnPro.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
            SalesRtnPro.UseVisualStyleBackColor = false;
            //
            // Button8
            //
            Button8.BackColor = System.Drawing.Color.Teal;
            Button8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            Button8.FlatAppearance.BorderColor = System.Drawing.Color.White;
            Button8.FlatAppearance.BorderSize = 0;
            Button8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            Button8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button8.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, (byte)0);
            Button8.ForeColor = System.Drawing.Color.White;
            Button8.Location = new System.Drawing.Point(10, 35);
            Button8.Name = "Button8";
            Button8.Size = new System.Drawing.Size(100, 20);
            Button8.TabIndex = 330;
            Button8.Text = "Total";
            Button8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button8.UseVisualStyleBackColor = false;
            //
            // Button6
            //
            Button6.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            Button6.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button6.FlatAppearance.BorderSize = 0;
            Button6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button6.Font = new System.Drawing.Font("Arial", 11.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (byte)0);
            Button6.ForeColor = System.Drawing.Color.White;
            Button6.Location = new System.Drawing.Point(10, 4);
            Button6.Name = "Button6";
            Button6.Size = new System.Drawing.Size(242, 31);
            Button6.TabIndex = 329;
            Button6.Text = "Sales Return Profit Def";
            Button6.UseVisualStyleBackColor = false;
            //
            // TotalProfit
            //
            TotalProfit.BackColor = System.Drawing.Color.Teal;
            TotalProfit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            TotalProfit.FlatAppearance.BorderColor = System.Drawing.Color.White;
            TotalProfit.FlatAppearance.BorderSize = 0;
            TotalProfit.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            TotalProfit.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            TotalProfit.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            TotalProfit.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, (byte)0);
            TotalProfit.ForeColor = System.Drawing.Color.White;
            TotalProfit.Location = new System.Drawing.Point(109, 120);
            TotalProfit.Name = "TotalProfit";
            TotalProfit.Size = new System.Drawing.Size(108, 20);
            TotalProfit.TabIndex = 328;
            TotalProfit.Text = "0";
            TotalProfit.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
            TotalProfit.UseVisualStyleBackColor = false;
            //
            // Button11
            //
            Button11.BackColor = System.Drawing.Color.Teal;
            Button11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            Button11.FlatAppearance.BorderColor = System.Drawing.Color.White;
            Button11.FlatAppearance.BorderSize = 0;
            Button11.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            Button11.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button11.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, (byte)0);
            Button11.ForeColor = System.Drawing.Color.White;
            Button11.Location = new System.Drawing.Point(9, 120);
            Button11.Name = "Button11";
            Button11.Size = new System.Drawing.Size(100, 20);
            Button11.TabIndex = 327;
            Button11.Text = "Total";
            Button11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button11.UseVisualStyleBackColor = false;
            //
            // ServiceTotal
            //
            ServiceTotal.BackColor = System.Drawing.Color.Teal;
            ServiceTotal.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            ServiceTotal.FlatAppearance.BorderColor = System.Drawing.Color.White;
            ServiceTotal.FlatAppearance.BorderSize = 0;
            ServiceTotal.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            ServiceTotal.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            ServiceTotal.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            ServiceTotal.ForeColor = System.Drawing.Color.White;
            ServiceTotal.Location = new System.Drawing.Point(109, 100);
            ServiceTotal.Name = "ServiceTotal";
            ServiceTotal.Size = new System.Drawing.Size(108, 20);
            ServiceTotal.TabIndex = 326;
            ServiceTotal.Text = "0";
            ServiceTotal.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
            ServiceTotal.UseVisualStyleBackColor = false;
            //
            // POStotal
            //
            POStotal.BackColor = System.Drawing.Color.Teal;
            POStotal.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            POStotal.FlatAppearance.BorderColor = System.Drawing.Color.White;
            POStotal.FlatAppearance.BorderSize = 0;
            POStotal.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            POStotal.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            POStotal.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            POStotal.ForeColor = System.Drawing.Color.White;
            POStotal.Location = new System.Drawing.Point(109, 80);
            POStotal.Name = "POStotal";
            POStotal.Size = new System.Drawing.Size(108, 20);
            POStotal.TabIndex = 325;
            POStotal.Text = "0";
            POStotal.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
            POStotal.UseVisualStyleBackColor = false;
            //
            // CashmemoTotal
            //
            CashmemoTotal.BackColor = System.Drawing.Color.Teal;
            CashmemoTotal.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            CashmemoTotal.FlatAppearance.BorderColor = System.Drawing.Color.White;
            CashmemoTotal.FlatAppearance.BorderSize = 0;
            CashmemoTotal.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            CashmemoTotal.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            CashmemoTotal.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            CashmemoTotal.ForeColor = System.Drawing.Color.White;
            CashmemoTotal.Location = new System.Drawing.Point(109, 60);
            CashmemoTotal.Name = "CashmemoTotal";
            CashmemoTotal.Size = new System.Drawing.Size(108, 20);
            CashmemoTotal.TabIndex = 324;
            CashmemoTotal.Text = "0";
            CashmemoTotal.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
            CashmemoTotal.UseVisualStyleBackColor = false;
            //
            // Salestotal
            //
            Salestotal.BackColor = System.Drawing.Color.Teal;
            Salestotal.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            Salestotal.FlatAppearance.BorderColor = System.Drawing.Color.White;
            Salestotal.FlatAppearance.BorderSize = 0;
            Salestotal.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            Salestotal.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            Salestotal.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Salestotal.ForeColor = System.Drawing.Color.White;
            Salestotal.Location = new System.Drawing.Point(109, 40);
            Salestotal.Name = "Salestotal";
            Salestotal.Size = new System.Drawing.Size(108, 20);
            Salestotal.TabIndex = 323;
            Salestotal.Text = "0";
            Salestotal.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
            Salestotal.UseVisualStyleBackColor = false;
            //
            // Button4
            //
            Button4.BackColor = System.Drawing.Color.Teal;
            Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            Button4.FlatAppearance.BorderColor = System.Drawing.Color.White;
            Button4.FlatAppearance.BorderSize = 0;
            Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button4.ForeColor = System.Drawing.Color.White;
            Button4.Location = new System.Drawing.Point(9, 100);
            Button4.Name = "Button4";
            Button4.Size = new System.Drawing.Size(100, 20);
            Button4.TabIndex = 322;
            Button4.Text = "Service";
            Button4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button4.UseVisualStyleBackColor = false;
            //
            // Button5
            //
            Button5.BackColor = System.Drawing.Color.Teal;
            Button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            Button5.FlatAppearance.BorderColor = System.Drawing.Color.White;
            Button5.FlatAppearance.BorderSize = 0;
            Button5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button5.ForeColor = System.Drawing.Color.White;
            Button5.Location = new System.Drawing.Point(9, 80);
            Button5.Name = "Button5";
            Button5.Size = new System.Drawing.Size(100, 20);
            Button5.TabIndex = 321;
            Button5.Text = "POS";
            Button5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button5.UseVisualStyleBackColor = false;
            //
            // Button3
            //
            Button3.BackColor = System.Drawing.Color.Teal;
            Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            Button3.FlatAppearance.BorderColor = System.Drawing.Color.White;
            Button3.FlatAppearance.BorderSize = 0;
            Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button3.ForeColor = System.Drawing.Color.White;
            Button3.Location = new System.Drawing.Point(9, 60);
            Button3.Name = "Button3";
            Button3.Size = new System.Drawing.Size(100, 20);
            Button3.TabIndex = 320;
            Button3.Text = "Cash Memo";
            Button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button3.UseVisualStyleBackColor = false;
            //
            // Button2
            //
            Button2.BackColor = System.Drawing.Color.Teal;
            Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            Button2.FlatAppearance.BorderColor = System.Drawing.Color.White;
            Button2.FlatAppearance.BorderSize = 0;
            Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button2.ForeColor = System.Drawing.Color.White;
            Button2.Location = new System.Drawing.Point(9, 40);
            Button2.Name = "Button2";
            Button2.Size = new System.Drawing.Size(100, 20);
            Button2.TabIndex = 319;
            Button2.Text = "Sales";
            Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button2.UseVisualStyleBackColor = false;
            //
            // Button1
            //
            Button1.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            Button1.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button1.FlatAppearance.BorderSize = 0;
            Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button1.Font = new System.Drawing.Font("Arial", 11.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (byte)0);
            Button1.ForeColor = System.Drawing.Color.White;
            Button1.Location = new System.Drawing.Point(9, 9);
            Button1.Name = "Button1";
            Button1.Size = new System.Drawing.Size(242, 31);
            Button1.TabIndex = 318;
            Button1.Text = "Sales Profit";
            Button1.UseVisualStyleBackColor = false;
            //
            // TabPage2
            //
            TabPage2.Controls.Add(TransactionsTBLDataGridView);
            TabPage2.Location = new System.Drawing.Point(4, 25);
            TabPage2.Name = "TabPage2";
            TabPage2.Padding = new System.Windows.Forms.Padding(3);
            TabPage2.Size = new System.Drawing.Size(971, 519);
            TabPage2.TabIndex = 1;
            TabPage2.Text = "Sales";
            TabPage2.UseVisualStyleBackColor = true;
            //
            // TransactionsTBLDataGridView
            //
            TransactionsTBLDataGridView.AllowUserToAddRows = false;
            TransactionsTBLDataGridView.AllowUserToDeleteRows = false;
            TransactionsTBLDataGridView.AutoGenerateColumns = false;
            TransactionsTBLDataGridView.BackgroundColor = System.Drawing.SystemColors.Control;
            TransactionsTBLDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None;
            TransactionsTBLDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None;
            TransactionsTBLDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Single;
            TransactionsTBLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            TransactionsTBLDataGridView.Columns.AddRange(new System.Windows.Forms.DataGridViewColumn[] { DataGridViewTextBoxColumn8, DataGridViewTextBoxColumn14, DataGridViewTextBoxColumn2, DataGridViewTextBoxColumn4, DataGridViewTextBoxColumn5, DataGridViewTextBoxColumn16, DataGridViewTextBoxColumn18, DataGridViewTextBoxColumn29, DataGridViewTextBoxColumn21, DataGridViewTextBoxColumn51, DataGridViewTextBoxColumn32, DataGridViewTextBoxColumn34, DataGridViewTextBoxColumn46, DataGridViewTextBoxColumn47, MTaxTotal, DataGridViewTextBoxColumn50, DataGridViewTextBoxColumn56 });
            TransactionsTBLDataGridView.DataSource = TransactionsTBLBindingSource;
            dataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft;
            dataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control;
            dataGridViewCellStyle1.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (byte)0);
            dataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText;
            dataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.Turquoise;
            dataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black;
            dataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.False;
            TransactionsTBLDataGridView.DefaultCellStyle = dataGridViewCellStyle1;
            TransactionsTBLDataGridView.Dock = System.Windows.Forms.DockStyle.Fill;
            TransactionsTBLDataGridView.Location = new System.Drawing.Point(3, 3);
            TransactionsTBLDataGridView.Name = "TransactionsTBLDataGridView";
            TransactionsTBLDataGridView.ReadOnly = true;
            TransactionsTBLDataGridView.RowHeadersVisible = false;
            TransactionsTBLDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect;
            TransactionsTBLDataGridView.Size = new System.Drawing.Size(965, 513);
            TransactionsTBLDataGridView.TabIndex = 1;
            //
            // DataGridViewTextBoxColumn8
            //
            DataGridViewTextBoxColumn8.DataPropertyName = "MDate";
            DataGridViewTextBoxColumn8.HeaderText = "Date";
            DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8";
            DataGridViewTextBoxColumn8.ReadOnly = true;
            DataGridViewTextBoxColumn8.Width = 80;
            //
            // DataGridViewTextBoxColumn14
            //
            DataGridViewTextBoxColumn14.DataPropertyName = "MBranch";
            DataGridViewTextBoxColumn14.HeaderText = "Branch";
            DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14";
            DataGridViewTextBoxColumn14.ReadOnly = true;
            DataGridViewTextBoxColumn14.Width = 80;
            //
            // DataGridViewTextBoxColumn2
            //
            DataGridViewTextBoxColumn2.DataPropertyName = "MVoucherName";
            DataGridViewTextBoxColumn2.HeaderText = "Voucher";
            DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2";
            DataGridViewTextBoxColumn2.ReadOnly = true;
            DataGridViewTextBoxColumn2.Width = 80;
            //
            // DataGridViewTextBoxColumn4
            //
            DataGridViewTextBoxColumn4.DataPropertyName = "MInvNo";
            dataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter;
            DataGridViewTextBoxColumn4.DefaultCellStyle = dataGridViewCellStyle2;
            DataGridViewTextBoxColumn4.HeaderText = "Inv No";
            DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4";
            DataGridViewTextBoxColumn4.ReadOnly = true;
            DataGridViewTextBoxColumn4.Width = 70;
            //
            // DataGridViewTextBoxColumn5
            //
            DataGridViewTextBoxColumn5.DataPropertyName = "MParty";
            DataGridViewTextBoxColumn5.HeaderText = "Party";
            DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5";
            DataGridViewTextBoxColumn5.ReadOnly = true;
            //
            // DataGridViewTextBoxColumn16
            //
            DataGridViewTextBoxColumn16.DataPropertyName = "MItemName";
            DataGridViewTextBoxColumn16.HeaderText = "Item Name";
            DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16";
            DataGridViewTextBoxColumn16.ReadOnly = true;
            //
            // DataGridViewTextBoxColumn18
            //
            DataGridViewTextBoxColumn18.DataPropertyName = "MItemCode";
            DataGridViewTextBoxColumn18.HeaderText = "Item Code";
            DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18";
            DataGridViewTextBoxColumn18.ReadOnly = true;
            //
            // DataGridViewTextBoxColumn29
            //
            DataGridViewTextBoxColumn29.DataPropertyName = "MQty";
            dataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter;
            DataGridViewTextBoxColumn29.DefaultCellStyle = dataGridViewCellStyle3;
            DataGridViewTextBoxColumn29.HeaderText = "Qty";
            DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29";
            DataGridViewTextBoxColumn29.ReadOnly = true;
            DataGridViewTextBoxColumn29.Width = 70;
            //
            // DataGridViewTextBoxColumn21
            //
            DataGridViewTextBoxColumn21.DataPropertyName = "MUnit";
            DataGridViewTextBoxColumn21.HeaderText = "Unit";
            DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21";
            DataGridViewTextBoxColumn21.ReadOnly = true;
            DataGridViewTextBoxColumn21.Width = 80;
            //
            // DataGridViewTextBoxColumn51
            //
            DataGridViewTextBoxColumn51.DataPropertyName = "MCostRate";
            dataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            dataGridViewCellStyle4.Format = "N2";
            DataGridViewTextBoxColumn51.DefaultCellStyle = dataGridViewCellStyle4;
            DataGridViewTextBoxColumn51.HeaderText = "Cost";
            DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51";
            DataGridViewTextBoxColumn51.ReadOnly = true;
            DataGridViewTextBoxColumn51.Width = 80;
            //
            // DataGridViewTextBoxColumn32
            //
            DataGridViewTextBoxColumn32.DataPropertyName = "MRate";
            dataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            dataGridViewCellStyle5.Format = "N2";
            DataGridViewTextBoxColumn32.DefaultCellStyle = dataGridViewCellStyle5;
            DataGridViewTextBoxColumn32.HeaderText = "S Rate";
            DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32";
            DataGridViewTextBoxColumn32.ReadOnly = true;
            DataGridViewTextBoxColumn32.Width = 80;
            //
            // DataGridViewTextBoxColumn34
            //
            DataGridViewTextBoxColumn34.DataPropertyName = "MDiscAmtPerItem";
            dataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            dataGridViewCellStyle6.Format = "N2";
            DataGridViewTextBoxColumn34.DefaultCellStyle = dataGridViewCellStyle6;
            DataGridViewTextBoxColumn34.HeaderText = "Disc Amt";
            DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34";
            DataGridViewTextBoxColumn34.ReadOnly = true;
            DataGridViewTextBoxColumn34.Width = 80;
            //
            // DataGridViewTextBoxColumn46
            //
            DataGridViewTextBoxColumn46.DataPropertyName = "MGrandTotal";
            dataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            dataGridViewCellStyle7.Format = "N2";
            DataGridViewTextBoxColumn46.DefaultCellStyle = dataGridViewCellStyle7;
            DataGridViewTextBoxColumn46.HeaderText = "Grand Total";
            DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46";
            DataGridViewTextBoxColumn46.ReadOnly = true;
            DataGridViewTextBoxColumn46.Width = 80;
            //
            // DataGridViewTextBoxColumn47
            //
            DataGridViewTextBoxColumn47.DataPropertyName = "MDiscountTotal";
            dataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            dataGridViewCellStyle8.Format = "N2";
            DataGridViewTextBoxColumn47.DefaultCellStyle = dataGridViewCellStyle8;
            DataGridViewTextBoxColumn47.HeaderText = "Disc Total";
            DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47";
            DataGridViewTextBoxColumn47.ReadOnly = true;
            DataGridViewTextBoxColumn47.Width = 80;
            //
            // MTaxTotal
            //
            MTaxTotal.DataPropertyName = "MTaxTotal";
            dataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            dataGridViewCellStyle9.Format = "N2";
            MTaxTotal.DefaultCellStyle = dataGridViewCellStyle9;
            MTaxTotal.HeaderText = "Tax";
            MTaxTotal.Name = "MTaxTotal";
            MTaxTotal.ReadOnly = true;
            MTaxTotal.Width = 80;
            //
            // DataGridViewTextBoxColumn50
            //
            DataGridViewTextBoxColumn50.DataPropertyName = "MNetTotal";
            dataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            dataGridViewCellStyle10.Format = "N2";
            DataGridViewTextBoxColumn50.DefaultCellStyle = dataGridViewCellStyle10;
            DataGridViewTextBoxColumn50.HeaderText = "Net Total";
            DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50";
            DataGridViewTextBoxColumn50.ReadOnly = true;
            DataGridViewTextBoxColumn50.Width = 80;
            //
            // DataGridViewTextBoxColumn56
            //
            DataGridViewTextBoxColumn56.DataPropertyName = "MProfitTotal";
            dataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            dataGridViewCellStyle11.Format = "N2";
            DataGridViewTextBoxColumn56.DefaultCellStyle = dataGridViewCellStyle11;
            DataGridViewTextBoxColumn56.HeaderText = "Profit";
            DataGridViewTextBoxColumn56.Name = "DataGridViewTextBoxColumn56";
            DataGridViewTextBoxColumn56.ReadOnly = true;
            DataGridViewTextBoxColumn56.Width = 80;
            //
            // TransactionsTBLBindingSource
            //
            TransactionsTBLBindingSource.DataMember = "TransactionsTBL";
            TransactionsTBLBindingSource.DataSource = this.DordaFenDBDataSet;
            //
            // DordaFenDBDataSet
            //
            this.DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet";
            this.DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema;
            //
            // TabPage7
            //
            TabPage7.Controls.Add(LedgerMainTBLDataGridView);
            TabPage7.Location = new System.Drawing.Point(4, 25);
            TabPage7.Name = "TabPage7";
            TabPage7.Padding = new System.Windows.Forms.Padding(3);
            TabPage7.Size = new System.Drawing.Size(971, 519);
            TabPage7.TabIndex = 6;
            TabPage7.Text = "income";
            TabPage7.UseVisualStyleBackColor = true;
            //
            // LedgerMainTBLDataGridView
            //
            LedgerMainTBLDataGridView.AllowUserToAddRows = false;
            LedgerMainTBLDataGridView.AllowUserToDeleteRows = false;
            LedgerMainTBLDataGridView.AutoGenerateColumns = false;
            LedgerMainTBLDataGridView.BackgroundColor = System.Drawing.SystemColors.Control;
            LedgerMainTBLDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None;
            LedgerMainTBLDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None;
            LedgerMainTBLDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Single;
            LedgerMainTBLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            LedgerMainTBLDataGridView.Columns.AddRange(new System.Windows.Forms.DataGridViewColumn[] { DataGridViewTextBoxColumn89, DataGridViewTextBoxColumn88, DataGridViewTextBoxColumn86, DataGridViewTextBoxColumn90, DataGridViewTextBoxColumn97, DataGridViewTextBoxColumn91, DataGridViewTextBoxColumn95, DataGridViewTextBoxColumn92, DataGridViewTextBoxColumn93 });
            LedgerMainTBLDataGridView.DataSource = LedgerMainTBLBindingSource;
            dataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft;
            dataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Control;
            dataGridViewCellStyle12.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (byte)0);
            dataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.ControlText;
            dataGridViewCellStyle12.SelectionBackColor = System.Drawing.Color.Turquoise;
            dataGridViewCellStyle12.SelectionForeColor = System.Drawing.Color.Black;
            dataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.False;
            LedgerMainTBLDataGridView.DefaultCellStyle = dataGridViewCellStyle12;
            LedgerMainTBLDataGridView.Dock = System.Windows.Forms.DockStyle.Fill;
            LedgerMainTBLDataGridView.Location = new System.Drawing.Point(3, 3);
            LedgerMainTBLDataGridView.Name = "LedgerMainTBLDataGridView";
            LedgerMainTBLDataGridView.ReadOnly = true;
            LedgerMainTBLDataGridView.RowHeadersVisible = false;
            LedgerMainTBLDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect;
            LedgerMainTBLDataGridView.Size = new System.Drawing.Size(965, 513);
            LedgerMainTBLDataGridView.TabIndex = 0;
            //
            // DataGridViewTextBoxColumn89
            //
            DataGridViewTextBoxColumn89.DataPropertyName = "LedDate";
            DataGridViewTextBoxColumn89.HeaderText = "Date";
            DataGridViewTextBoxColumn89.Name = "DataGridViewTextBoxColumn89";
            DataGridViewTextBoxColumn89.ReadOnly = true;
            DataGridViewTextBoxColumn89.Width = 80;
            //
            // DataGridViewTextBoxColumn88
            //
            DataGridViewTextBoxColumn88.DataPropertyName = "LedBranch";
            DataGridViewTextBoxColumn88.HeaderText = "Branch";
            DataGridViewTextBoxColumn88.Name = "DataGridViewTextBoxColumn88";
            DataGridViewTextBoxColumn88.ReadOnly = true;
            DataGridViewTextBoxColumn88.Width = 80;
            //
            // DataGridViewTextBoxColumn86
            //
            DataGridViewTextBoxColumn86.DataPropertyName = "LedVoucherName";
            DataGridViewTextBoxColumn86.HeaderText = "Voucher";
            DataGridViewTextBoxColumn86.Name = "DataGridViewTextBoxColumn86";
            DataGridViewTextBoxColumn86.ReadOnly = true;
            //
            // DataGridViewTextBoxColumn90
            //
            DataGridViewTextBoxColumn90.DataPropertyName = "LedVoucherNumber";
            dataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter;
            DataGridViewTextBoxColumn90.DefaultCellStyle = dataGridViewCellStyle13;
            DataGridViewTextBoxColumn90.HeaderText = "VCNo.";
            DataGridViewTextBoxColumn90.Name = "DataGridViewTextBoxColumn90";
            DataGridViewTextBoxColumn90.ReadOnly = true;
            DataGridViewTextBoxColumn90.Width = 70;
            //
            // DataGridViewTextBoxColumn97
            //
            DataGridViewTextBoxColumn97.DataPropertyName = "LedGroup";
            DataGridViewTextBoxColumn97.HeaderText = "Group";
            DataGridViewTextBoxColumn97.Name = "DataGridViewTextBoxColumn97";
            DataGridViewTextBoxColumn97.ReadOnly = true;
            DataGridViewTextBoxColumn97.Width = 80;
            //
            // DataGridViewTextBoxColumn91
            //
            DataGridViewTextBoxColumn91.DataPropertyName = "LedLedgerName";
            DataGridViewTextBoxColumn91.HeaderText = "Ledger";
            DataGridViewTextBoxColumn91.Name = "DataGridViewTextBoxColumn91";
            DataGridViewTextBoxColumn91.ReadOnly = true;
            DataGridViewTextBoxColumn91.Width = 150;
            //
            // DataGridViewTextBoxColumn95
            //
            DataGridViewTextBoxColumn95.DataPropertyName = "LedNarration";
            DataGridViewTextBoxColumn95.HeaderText = "Narration";
            DataGridViewTextBoxColumn95.Name = "DataGridViewTextBoxColumn95";
            DataGridViewTextBoxColumn95.ReadOnly = true;
            DataGridViewTextBoxColumn95.Width = 180;
            //
            // DataGridViewTextBoxColumn92
            //
            DataGridViewTextBoxColumn92.DataPropertyName = "LedDr";
            dataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            dataGridViewCellStyle14.Format = "N2";
            DataGridViewTextBoxColumn92.DefaultCellStyle = dataGridViewCellStyle14;
            DataGridViewTextBoxColumn92.HeaderText = "Dr";
            DataGridViewTextBoxColumn92.Name = "DataGridViewTextBoxColumn92";
            DataGridViewTextBoxColumn92.ReadOnly = true;
            DataGridViewTextBoxColumn92.Width = 80;
            //
            // DataGridViewTextBoxColumn93
            //
            DataGridViewTextBoxColumn93.DataPropertyName = "LedCr";
            dataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            dataGridViewCellStyle15.Format = "N2";
            DataGridViewTextBoxColumn93.DefaultCellStyle = dataGridViewCellStyle15;
            DataGridViewTextBoxColumn93.HeaderText = "Cr";
            DataGridViewTextBoxColumn93.Name = "DataGridViewTextBoxColumn93";
            DataGridViewTextBoxColumn93.ReadOnly = true;
            DataGridViewTextBoxColumn93.Width = 80;
            //
            // LedgerMainTBLBindingSource
            //
            LedgerMainTBLBindingSource.DataMember = "LedgerMainTBL";
            LedgerMainTBLBindingSource.DataSource = this.DordaFenDBDataSet;
            //
            // TransactionsTBLTableAdapter
            //
            TransactionsTBLTableAdapter.ClearBeforeFill = true;
            //
            // TableAdapterManager
            //
            TableAdapterManager.AccountGroupHeadTableAdapter = null;
            TableAdapterManager.AccountUndersTblTableAdapter = null;
            TableAdapterManager.AccTBtblTableAdapter = null;
            TableAdapterManager.ActivityMonitor2TableAdapter = null;
            TableAdapterManager.AreaPartyTBLTableAdapter = null;
            TableAdapterManager.AttachDocTblTableAdapter = null;
            TableAdapterManager.BackupDataSetBeforeUpdate = false;
            TableAdapterManager.BarcodeImageTblTableAdapter = null;
            TableAdapterManager.BatchHeadTableAdapter = null;
            TableAdapterManager.BranchHeadTblTableAdapter = BranchHeadTblTableAdapter;
            TableAdapterManager.BudgetAssignTableAdapter = null;
            TableAdapterManager.BudgetMainTableAdapter = null;
            TableAdapterManager.BVSettleTableAdapter = null;
            TableAdapterManager.CategoryHeadTableAdapter = null;
            TableAdapterManager.CompanyTBLTableAdapter = null;
            TableAdapterManager.CounterClossingTableAdapter = null;
            TableAdapterManager.CounterTrSummaryTableAdapter = null;
            TableAdapterManager.CounterUserLoginTableAdapter = null;
            TableAdapterManager.CountryListTBLTableAdapter = null;
            TableAdapterManager.CurrencyHeadTableAdapter = null;
            TableAdapterManager.CusTAndCTableAdapter = null;
            TableAdapterManager.DataEntryUpdTableAdapter = null;
            TableAdapterManager.DBverTBLTableAdapter = null;
            TableAdapterManager.ERGTableAdapter = null;
            TableAdapterManager.ItemDescriptionTableAdapter = null;
            TableAdapterManager.ItemGroupTblTableAdapter = null;
            TableAdapterManager.ItemHeadSettingsTableAdapter = null;
            TableAdapterManager.ItemHeadTblTableAdapter = null;
            TableAdapterManager.LedgerAllMainTableAdapter = null;
            TableAdapterManager.LedgerHeadTblTableAdapter = null;
            TableAdapterManager.LedgerMainTBLTableAdapter = null;
            TableAdapterManager.LedgerVoucherTBLTableAdapter = null;
            TableAdapterManager.ManufacturerTblTableAdapter = null;
            TableAdapterManager.NotesTBLTableAdapter = null;
            TableAdapterManager.PayRollTableAdapter = null;
            TableAdapterManager.ProfitMarginTBLTableAdapter = null;
            TableAdapterManager.ProjectHeadTableAdapter = null;
            TableAdapterManager.ProjectItemHeadTableAdapter = null;
            TableAdapterManager.ProjectLabelsTBLTableAdapter = null;
            TableAdapterManager.RackHeadTblTableAdapter = null;
            TableAdapterManager.ReminderTableAdapter = null;
            TableAdapterManager.ReportTittleTableAdapter = null;
            TableAdapterManager.SectionsTBLTableAdapter = null;
            TableAdapterManager.SerialsLedTBLTableAdapter = null;
            TableAdapterManager.SerialsTBLTableAdapter = null;
            TableAdapterManager.SMSSettingsTBLTableAdapter = null;
            TableAdapterManager.SMSStoreTBLTableAdapter = null;
            TableAdapterManager.SMSTemplateTBLTableAdapter = null;
            TableAdapterManager.StateListTBLTableAdapter = null;
            TableAdapterManager.StockLocationHeadTableAdapter = null;
            TableAdapterManager.TaxCategoryHeadTableAdapter = null;
            TableAdapterManager.TaxHeadTblTableAdapter = null;
            TableAdapterManager.TaxSummaryTBLTableAdapter = null;
            TableAdapterManager.TransactionSingleTBLTableAdapter = null;
            TableAdapterManager.TransactionsTBLTableAdapter = TransactionsTBLTableAdapter;
            TableAdapterManager.TransactioRpdWidthTableAdapter = null;
            TableAdapterManager.UnitConvertionHeadTableAdapter = null;
            TableAdapterManager.UnitTblTableAdapter = null;
            TableAdapterManager.UpdateOrder = DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete;
            TableAdapterManager.UserAcc2TableAdapter = null;
            TableAdapterManager.UsrPrmissTableAdapter = null;
            TableAdapterManager.VCRefHeadTableAdapter = null;
            TableAdapterManager.VoucherNamesTBLTableAdapter = null;
            TableAdapterManager.VoucherSettingTBLTableAdapter = null;
            //
            // BranchHeadTblTableAdapter
            //
            BranchHeadTblTableAdapter.ClearBeforeFill = true;
            //
            // TransactionsTBLBindingNavigator
            //
            TransactionsTBLBindingNavigator.AddNewItem = BindingNavigatorAddNewItem;
            TransactionsTBLBindingNavigator.BindingSource = TransactionsTBLBindingSource;
            TransactionsTBLBindingNavigator.CountItem = BindingNavigatorCountItem;
            TransactionsTBLBindingNavigator.DeleteItem = BindingNavigatorDeleteItem;
            TransactionsTBLBindingNavigator.Items.AddRange(new System.Windows.Forms.ToolStripItem[] { BindingNavigatorMoveFirstItem, BindingNavigatorMovePreviousItem, BindingNavigatorSeparator, BindingNavigatorPositionItem, BindingNavigatorCountItem, BindingNavigatorSeparator1, BindingNavigatorMoveNextItem, BindingNavigatorMoveLastItem, BindingNavigatorSeparator2, BindingNavigatorAddNewItem, BindingNavigatorDeleteItem, TransactionsTBLBindingNavigatorSaveItem });
            TransactionsTBLBindingNavigator.Location = new System.Drawing.Point(0, 0);
            TransactionsTBLBindingNavigator.MoveFirstItem = BindingNavigatorMoveFirstItem;
            TransactionsTBLBindingNavigator.MoveLastItem = BindingNavigatorMoveLastItem;
            TransactionsTBLBindingNavigator.MoveNextItem = BindingNavigatorMoveNextItem;
            TransactionsTBLBindingNavigator.MovePreviousItem = BindingNavigatorMovePreviousItem;
            TransactionsTBLBindingNavigator.Name = "TransactionsTBLBindingNavigator";
            TransactionsTBLBindingNavigator.PositionItem = BindingNavigatorPositionItem;
            TransactionsTBLBindingNavigator.Size = new System.Drawing.Size(1287, 25);
            TransactionsTBLBindingNavigator.TabIndex = 319;
            TransactionsTBLBindingNavigator.Text = "BindingNavigator1";
            TransactionsTBLBindingNavigator.Visible = false;
            //
            // BindingNavigatorAddNewItem
            //
            BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            BindingNavigatorAddNewItem.Image = (System.Drawing.Image)resources.GetObject("BindingNavigatorAddNewItem.Image");
            BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem";
            BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = true;
            BindingNavigatorAddNewItem.Size = new System.Drawing.Size(23, 22);
            BindingNavigatorAddNewItem.Text = "Add new";
            //
            // BindingNavigatorCountItem
            //
            BindingNavigatorCountItem.Name = "BindingNavigatorCountItem";
            BindingNavigatorCountItem.Size = new System.Drawing.Size(35, 22);
            BindingNavigatorCountItem.Text = "of {0}";
            BindingNavigatorCountItem.ToolTipText = "Total number of items";
            //
            // BindingNavigatorDeleteItem
            //
            BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            BindingNavigatorDeleteItem.Image = (System.Drawing.Image)resources.GetObject("BindingNavigatorDeleteItem.Image");
            BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem";
            BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = true;
            BindingNavigatorDeleteItem.Size = new System.Drawing.Size(23, 22);
            BindingNavigatorDeleteItem.Text = "Delete";
            //
            // BindingNavigatorMoveFirstItem
            //
            BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            BindingNavigatorMoveFirstItem.Image = (System.Drawing.Image)resources.GetObject("BindingNavigatorMoveFirstItem.Image");
            BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem";
            BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = true;
            BindingNavigatorMoveFirstItem.Size = new System.Drawing.Size(23, 22);
            BindingNavigatorMoveFirstItem.Text = "Move first";
            //
            // BindingNavigatorMovePreviousItem
            //
            BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            BindingNavigatorMovePreviousItem.Image = (System.Drawing.Image)resources.GetObject("BindingNavigatorMovePreviousItem.Image");
            BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem";
            BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = true;
            BindingNavigatorMovePreviousItem.Size = new System.Drawing.Size(23, 22);
            BindingNavigatorMovePreviousItem.Text = "Move previous";
            //
            // BindingNavigatorSeparator
            //
            BindingNavigatorSeparator.Name = "BindingNavigatorSeparator";
            BindingNavigatorSeparator.Size = new System.Drawing.Size(6, 25);
            //
            // BindingNavigatorPositionItem
            //
            BindingNavigatorPositionItem.AccessibleName = "Position";
            BindingNavigatorPositionItem.AutoSize = false;
            BindingNavigatorPositionItem.Font = new System.Drawing.Font("Segoe UI", 9f);
            BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem";
            BindingNavigatorPositionItem.Size = new System.Drawing.Size(50, 23);
            BindingNavigatorPositionItem.Text = "0";
            BindingNavigatorPositionItem.ToolTipText = "Current position";
            //
            // BindingNavigatorSeparator1
            //
            BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1";
            BindingNavigatorSeparator1.Size = new System.Drawing.Size(6, 25);
            //
            // BindingNavigatorMoveNextItem
            //
            BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            BindingNavigatorMoveNextItem.Image = (System.Drawing.Image)resources.GetObject("BindingNavigatorMoveNextItem.Image");
            BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem";
            BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = true;
            BindingNavigatorMoveNextItem.Size = new System.Drawing.Size(23, 22);
            BindingNavigatorMoveNextItem.Text = "Move next";
            //
            // BindingNavigatorMoveLastItem
            //
            BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            BindingNavigatorMoveLastItem.Image = (System.Drawing.Image)resources.GetObject("BindingNavigatorMoveLastItem.Image");
            BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem";
            BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = true;
            BindingNavigatorMoveLastItem.Size = new System.Drawing.Size(23, 22);
            BindingNavigatorMoveLastItem.Text = "Move last";
            //
            // BindingNavigatorSeparator2
            //
            BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2";
            BindingNavigatorSeparator2.Size = new System.Drawing.Size(6, 25);
            //
            // TransactionsTBLBindingNavigatorSaveItem
            //
            TransactionsTBLBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            TransactionsTBLBindingNavigatorSaveItem.Image = (System.Drawing.Image)resources.GetObject("TransactionsTBLBindingNavigatorSaveItem.Image");
            TransactionsTBLBindingNavigatorSaveItem.Name = "TransactionsTBLBindingNavigatorSaveItem";
            TransactionsTBLBindingNavigatorSaveItem.Size = new System.Drawing.Size(23, 22);
            TransactionsTBLBindingNavigatorSaveItem.Text = "Save Data";
            //
            // BranchCmb
            //
            BranchCmb.DataSource = BranchHeadTblBindingSource;
            BranchCmb.DisplayMember = "BranchName";
            BranchCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            BranchCmb.FormattingEnabled = true;
            BranchCmb.Location = new System.Drawing.Point(86, 421);
            BranchCmb.Name = "BranchCmb";
            BranchCmb.Size = new System.Drawing.Size(173, 21);
            BranchCmb.TabIndex = 320;
            //
            // BranchHeadTblBindingSource
            //
            BranchHeadTblBindingSource.DataMember = "BranchHeadTbl";
            BranchHeadTblBindingSource.DataSource = this.DordaFenDBDataSet;
            //
            // LedgerMainTBLTableAdapter
            //
            LedgerMainTBLTableAdapter.ClearBeforeFill = true;
            //
            // Panel1
            //
            Panel1.BackColor = System.Drawing.Color.Teal;
            Panel1.Controls.Add(Button29);
            Panel1.Controls.Add(BranchCmb);
            Panel1.Controls.Add(Button24);
            Panel1.Controls.Add(Button26);
            Panel1.Controls.Add(Button30);
            Panel1.Controls.Add(ViewReport);
            Panel1.Controls.Add(DateTimePicker1);
            Panel1.Controls.Add(DateTimePicker2);
            Panel1.Location = new System.Drawing.Point(-1, 44);
            Panel1.Name = "Panel1";
            Panel1.Size = new System.Drawing.Size(271, 549);
            Panel1.TabIndex = 320;
            //
            // Button29
            //
            Button29.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button29.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            Button29.FlatAppearance.BorderColor = System.Drawing.Color.White;
            Button29.FlatAppearance.BorderSize = 0;
            Button29.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
            Button29.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            Button29.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button29.Font = new System.Drawing.Font("Arial", 12f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (byte)0);
            Button29.ForeColor = System.Drawing.Color.White;
            Button29.Location = new System.Drawing.Point(191, 495);
            Button29.Name = "Button29";
            Button29.Size = new System.Drawing.Size(65, 35);
            Button29.TabIndex = 381;
            Button29.Text = "Home";
            Button29.UseVisualStyleBackColor = false;
            //
            // Button24
            //
            Button24.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button24.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button24.FlatAppearance.BorderSize = 0;
            Button24.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button24.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button24.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button24.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (byte)0);
            Button24.ForeColor = System.Drawing.Color.White;
            Button24.Location = new System.Drawing.Point(11, 471);
            Button24.Name = "Button24";
            Button24.Size = new System.Drawing.Size(75, 19);
            Button24.TabIndex = 380;
            Button24.Text = "To Date";
            Button24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button24.UseVisualStyleBackColor = false;
            //
            // Button26
            //
            Button26.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button26.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button26.FlatAppearance.BorderSize = 0;
            Button26.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button26.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button26.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button26.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (byte)0);
            Button26.ForeColor = System.Drawing.Color.White;
            Button26.Location = new System.Drawing.Point(11, 447);
            Button26.Name = "Button26";
            Button26.Size = new System.Drawing.Size(75, 19);
            Button26.TabIndex = 223;
            Button26.Text = "From Date";
            Button26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button26.UseVisualStyleBackColor = false;
            //
            // Button30
            //
            Button30.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button30.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button30.FlatAppearance.BorderSize = 0;
            Button30.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button30.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button30.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button30.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (byte)0);
            Button30.ForeColor = System.Drawing.Color.White;
            Button30.Location = new System.Drawing.Point(11, 421);
            Button30.Name = "Button30";
            Button30.Size = new System.Drawing.Size(75, 21);
            Button30.TabIndex = 211;
            Button30.Text = "Branch";
            Button30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button30.UseVisualStyleBackColor = false;
            //
            // ViewReport
            //
            ViewReport.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            ViewReport.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            ViewReport.FlatAppearance.BorderColor = System.Drawing.Color.White;
            ViewReport.FlatAppearance.BorderSize = 0;
            ViewReport.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
            ViewReport.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            ViewReport.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            ViewReport.Font = new System.Drawing.Font("Arial", 12f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (byte)0);
            ViewReport.ForeColor = System.Drawing.Color.White;
            ViewReport.Location = new System.Drawing.Point(11, 495);
            ViewReport.Name = "ViewReport";
            ViewReport.Size = new System.Drawing.Size(178, 35);
            ViewReport.TabIndex = 208;
            ViewReport.Text = "Load Report";
            ViewReport.UseVisualStyleBackColor = false;
            //
            // Panel3
            //
            Panel3.BackColor = System.Drawing.Color.Teal;
            Panel3.Controls.Add(Button31);
            Panel3.Controls.Add(Button32);
            Panel3.Controls.Add(HedderLabel);
            Panel3.Location = new System.Drawing.Point(-1, -5);
            Panel3.Name = "Panel3";
            Panel3.Size = new System.Drawing.Size(1268, 50);
            Panel3.TabIndex = 378;
            //
            // Button31
            //
            Button31.BackColor = System.Drawing.Color.Teal;
            Button31.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            Button31.Dock = System.Windows.Forms.DockStyle.Right;
            Button31.FlatAppearance.BorderColor = System.Drawing.Color.White;
            Button31.FlatAppearance.BorderSize = 0;
            Button31.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod;
            Button31.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            Button31.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button31.Font = new System.Drawing.Font("Arial", 15.75f);
            Button31.ForeColor = System.Drawing.Color.White;
            Button31.Location = new System.Drawing.Point(1170, 0);
            Button31.Name = "Button31";
            Button31.Size = new System.Drawing.Size(98, 50);
            Button31.TabIndex = 375;
            Button31.Text = "X";
            Button31.UseVisualStyleBackColor = false;
            //
            // Button32
            //
            Button32.BackColor = System.Drawing.Color.Teal;
            Button32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            Button32.FlatAppearance.BorderColor = System.Drawing.Color.White;
            Button32.FlatAppearance.BorderSize = 0;
            Button32.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod;
            Button32.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            Button32.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button32.Font = new System.Drawing.Font("Arial", 14.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (byte)0);
            Button32.ForeColor = System.Drawing.Color.White;
            Button32.Image = (System.Drawing.Image)resources.GetObject("Button32.Image");
            Button32.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button32.Location = new System.Drawing.Point(11, 7);
            Button32.Name = "Button32";
            Button32.Size = new System.Drawing.Size(42, 36);
            Button32.TabIndex = 192;
            Button32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button32.UseVisualStyleBackColor = false;
            //
            // HedderLabel
            //
            HedderLabel.Font = new System.Drawing.Font("Arial", 15.75f);
            HedderLabel.ForeColor = System.Drawing.Color.White;
            HedderLabel.Location = new System.Drawing.Point(59, 15);
            HedderLabel.Name = "HedderLabel";
            HedderLabel.Size = new System.Drawing.Size(243, 25);
            HedderLabel.TabIndex = 44;
            HedderLabel.Text = "Profit Analysis";
            HedderLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            //
            // RectangleShape2
            //
            RectangleShape2.BackColor = System.Drawing.Color.Transparent;
            RectangleShape2.BorderColor = System.Drawing.Color.Teal;
            RectangleShape2.BorderWidth = 5;
            RectangleShape2.Location = new System.Drawing.Point(509, 578);
            RectangleShape2.Name = "RectangleShape2";
            RectangleShape2.Size = new System.Drawing.Size(247, 20);
            //
            // ShapeContainer1
            //
            ShapeContainer1.Location = new System.Drawing.Point(0, 0);
            ShapeContainer1.Margin = new System.Windows.Forms.Padding(0);
            ShapeContainer1.Name = "ShapeContainer1";
            ShapeContainer1.Shapes.AddRange(new Microsoft.VisualBasic.PowerPacks.Shape[] { RectangleShape2 });
            ShapeContainer1.Size = new System.Drawing.Size(1260, 583);
            ShapeContainer1.TabIndex = 379;
            ShapeContainer1.TabStop = false;
            //
            // Timer1
            //
            Timer1.Enabled = true;
            Timer1.Interval = 1000;
            //
            // FillByDateRangeToolStrip
            //
            FillByDateRangeToolStrip.Items.AddRange(new System.Windows.Forms.ToolStripItem[] { MDateToolStripLabel, MDateToolStripTextBox, MDate2ToolStripLabel, MDate2ToolStripTextBox, FillByDateRangeToolStripButton });
            FillByDateRangeToolStrip.Location = new System.Drawing.Point(0, 0);
            FillByDateRangeToolStrip.Name = "FillByDateRangeToolStrip";
            FillByDateRangeToolStrip.Size = new System.Drawing.Size(1287, 25);
            FillByDateRangeToolStrip.TabIndex = 380;
            FillByDateRangeToolStrip.Text = "FillByDateRangeToolStrip";
            FillByDateRangeToolStrip.Visible = false;
            //
            // MDateToolStripLabel
            //
            MDateToolStripLabel.Name = "MDateToolStripLabel";
            MDateToolStripLabel.Size = new System.Drawing.Size(45, 22);
            MDateToolStripLabel.Text = "MDate:";
            //
            // MDateToolStripTextBox
            //
            MDateToolStripTextBox.Font = new System.Drawing.Font("Segoe UI", 9f);
            MDateToolStripTextBox.Name = "MDateToolStripTextBox";
            MDateToolStripTextBox.Size = new System.Drawing.Size(100, 25);
            //
            // MDate2ToolStripLabel
            //
            MDate2ToolStripLabel.Name = "MDate2ToolStripLabel";
            MDate2ToolStripLabel.Size = new System.Drawing.Size(51, 22);
            MDate2ToolStripLabel.Text = "MDate2:";
            //
            // MDate2ToolStripTextBox
            //
            MDate2ToolStripTextBox.Font = new System.Drawing.Font("Segoe UI", 9f);
            MDate2ToolStripTextBox.Name = "MDate2ToolStripTextBox";
            MDate2ToolStripTextBox.Size = new System.Drawing.Size(100, 25);
            //
            // FillByDateRangeToolStripButton
            //
            FillByDateRangeToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text;
            FillByDateRangeToolStripButton.Name = "FillByDateRangeToolStripButton";
            FillByDateRangeToolStripButton.Size = new System.Drawing.Size(96, 22);
            FillByDateRangeToolStripButton.Text = "FillByDateRange";
            //
            // FillByDateRangeToolStrip1
            //
            FillByDateRangeToolStrip1.Items.AddRange(new System.Windows.Forms.ToolStripItem[] { LedDateToolStripLabel, LedDateToolStripTextBox, LedDate2ToolStripLabel, LedDate2ToolStripTextBox, FillByDateRangeToolStripButton1 });
            FillByDateRangeToolStrip1.Location = new System.Drawing.Point(0, 0);
            FillByDateRangeToolStrip1.Name = "FillByDateRangeToolStrip1";
            FillByDateRangeToolStrip1.Size = new System.Drawing.Size(1287, 25);
            FillByDateRangeToolStrip1.TabIndex = 381;
            FillByDateRangeToolStrip1.Text = "FillByDateRangeToolStrip1";
            FillByDateRangeToolStrip1.Visible = false;
            //
            // LedDateToolStripLabel
            //
            LedDateToolStripLabel.Name = "LedDateToolStripLabel";
            LedDateToolStripLabel.Size = new System.Drawing.Size(53, 22);
            LedDateToolStripLabel.Text = "LedDate:";
            //
            // LedDateToolStripTextBox
            //
            LedDateToolStripTextBox.Font = new System.Drawing.Font("Segoe UI", 9f);
            LedDateToolStripTextBox.Name = "LedDateToolStripTextBox";
            LedDateToolStripTextBox.Size = new System.Drawing.Size(100, 25);
            //
            // LedDate2ToolStripLabel
            //
            LedDate2ToolStripLabel.Name = "LedDate2ToolStripLabel";
            LedDate2ToolStripLabel.Size = new System.Drawing.Size(59, 22);
            LedDate2ToolStripLabel.Text = "LedDate2:";
            //
            // LedDate2ToolStripTextBox
            //
            LedDate2ToolStripTextBox.Font = new System.Drawing.Font("Segoe UI", 9f);
            LedDate2ToolStripTextBox.Name = "LedDate2ToolStripTextBox";
            LedDate2ToolStripTextBox.Size = new System.Drawing.Size(100, 25);
            //
            // FillByDateRangeToolStripButton1
            //
            FillByDateRangeToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text;
            FillByDateRangeToolStripButton1.Name = "FillByDateRangeToolStripButton1";
            FillByDateRangeToolStripButton1.Size = new System.Drawing.Size(96, 22);
            FillByDateRangeToolStripButton1.Text = "FillByDateRange";
            //
            // profitpnl
            //
            profitpnl.Controls.Add(Button13);
            profitpnl.Controls.Add(Button12);
            profitpnl.Controls.Add(Button10);
            profitpnl.Controls.Add(Button9);
            profitpnl.Controls.Add(Button7);
            profitpnl.Controls.Add(TotalProfit);
            profitpnl.Controls.Add(Button11);
            profitpnl.Controls.Add(ServiceTotal);
            profitpnl.Controls.Add(POStotal);
            profitpnl.Controls.Add(CashmemoTotal);
            profitpnl.Controls.Add(Salestotal);
            profitpnl.Controls.Add(Button4);
            profitpnl.Controls.Add(Button5);
            profitpnl.Controls.Add(Button3);
            profitpnl.Controls.Add(Button2);
            profitpnl.Controls.Add(Button1);
            profitpnl.Location = new System.Drawing.Point(15, 15);
            profitpnl.Name = "profitpnl";
            profitpnl.Size = new System.Drawing.Size(259, 150);
            profitpnl.TabIndex = 400;
            //
            // rtnpnl
            //
            rtnpnl.Controls.Add(Button14);
            rtnpnl.Controls.Add(SalesRtnPro);
            rtnpnl.Controls.Add(Button8);
            rtnpnl.Controls.Add(Button6);
            rtnpnl.Location = new System.Drawing.Point(15, 172);
            rtnpnl.Name = "rtnpnl";
            rtnpnl.Size = new System.Drawing.Size(258, 63);
            rtnpnl.TabIndex = 401;
            //
            // incomepnl
            //
            incomepnl.Controls.Add(Button15);
            incomepnl.Controls.Add(IncomeTotal);
            incomepnl.Controls.Add(Button17);
            incomepnl.Controls.Add(Button18);
            incomepnl.Location = new System.Drawing.Point(16, 239);
            incomepnl.Name = "incomepnl";
            incomepnl.Size = new System.Drawing.Size(256, 68);
            incomepnl.TabIndex = 402;
            //
            // exppnl
            //
            exppnl.Controls.Add(Button22);
            exppnl.Controls.Add(Exptotalgr);
            exppnl.Controls.Add(Button25);
            exppnl.Controls.Add(Button19);
            exppnl.Controls.Add(EmployeeTotal);
            exppnl.Controls.Add(Button23);
            exppnl.Controls.Add(Button16);
            exppnl.Controls.Add(ExpTotal);
            exppnl.Controls.Add(Button20);
            exppnl.Controls.Add(Button21);
            exppnl.Location = new System.Drawing.Point(17, 313);
            exppnl.Name = "exppnl";
            exppnl.Size = new System.Drawing.Size(254, 104);
            exppnl.TabIndex = 403;
            //
            // netprofitpnl
            //
            netprofitpnl.Controls.Add(NetProTot);
            netprofitpnl.Controls.Add(Button27);
            netprofitpnl.Controls.Add(Button28);
            netprofitpnl.Location = new System.Drawing.Point(16, 428);
            netprofitpnl.Name = "netprofitpnl";
            netprofitpnl.Size = new System.Drawing.Size(254, 63);
            netprofitpnl.TabIndex = 404;
            //
            // NetProfitAnalysisFrm
            //
            this.AutoScaleDimensions = new System.Drawing.SizeF(6f, 13f);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.ClientSize = new System.Drawing.Size(1260, 583);
            this.Controls.Add(FillByDateRangeToolStrip1);
            this.Controls.Add(FillByDateRangeToolStrip);
            this.Controls.Add(Panel3);
            this.Controls.Add(Panel1);
            this.Controls.Add(TransactionsTBLBindingNavigator);
            this.Controls.Add(TabControl1);
            this.Controls.Add(ShapeContainer1);
            this.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None;
            this.Icon = (System.Drawing.Icon)resources.GetObject("$this.Icon");
            this.Name = "NetProfitAnalysisFrm";
            this.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen;
            this.Text = "NetProfitAnalysisFrm";
            TabControl1.ResumeLayout(false);
            TabPage1.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)PictureBox1).EndInit();
            TabPage2.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)TransactionsTBLDataGridView).EndInit();
            ((System.ComponentModel.ISupportInitialize)TransactionsTBLBindingSource).EndInit();
            ((System.ComponentModel.ISupportInitialize)this.DordaFenDBDataSet).EndInit();
            TabPage7.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)LedgerMainTBLDataGridView).EndInit();
            ((System.ComponentModel.ISupportInitialize)LedgerMainTBLBindingSource).EndInit();
            ((System.ComponentModel.ISupportInitialize)TransactionsTBLBindingNavigator).EndInit();
            TransactionsTBLBindingNavigator.ResumeLayout(false);
            TransactionsTBLBindingNavigator.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)BranchHeadTblBindingSource).EndInit();
            Panel1.ResumeLayout(false);
            Panel3.ResumeLayout(false);
            FillByDateRangeToolStrip.ResumeLayout(false);
            FillByDateRangeToolStrip.PerformLayout();
            FillByDateRangeToolStrip1.ResumeLayout(false);
            FillByDateRangeToolStrip1.PerformLayout();
            profitpnl.ResumeLayout(false);
            rtnpnl.ResumeLayout(false);
            incomepnl.ResumeLayout(false);
            exppnl.ResumeLayout(false);
            netprofitpnl.ResumeLayout(false);
            this.ResumeLayout(false);
            this.PerformLayout();
        }
    }
}
