using System;
using System.ComponentModel;
using System.Diagnostics;
using System.Drawing;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using Microsoft.VisualBasic.PowerPacks;

namespace DordaFen
{
    [global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
    public partial class UnHoldFrm : Form
    {
        // Form overrides dispose to clean up the component list.
        [DebuggerNonUserCode]
        protected override void Dispose(bool disposing)
        {
            try
            {
                if (disposing && components is object)
                {
                    components.Dispose();
                }
            }
            finally
            {
                base.Dispose(disposing);
            }
        }

        // Required by the Windows Form Designer
        private IContainer components;

        // NOTE: The following procedure is required by the Windows Form Designer
        // It can be modified using the Windows Form Designer.  
        // Do not modify it using the code editor.
        [DebuggerStepThrough()]
        private void InitializeComponent()
        {
            components = new System.ComponentModel.Container();
            var resources = new System.Resources.ResourceManager(typeof(UnHoldFrm));
            _DordaFenDBDataSet = new DordaFenDBDataSet();
            _TransactionsTBLBindingSource = new BindingSource(components);
            _TransactionsTBLTableAdapter = new DordaFenDBDataSetTableAdapters.TransactionsTBLTableAdapter();
            _TableAdapterManager = new DordaFenDBDataSetTableAdapters.TableAdapterManager();
            _TransactionsTBLBindingNavigator = new BindingNavigator(components);
            _BindingNavigatorAddNewItem = new ToolStripButton();
            _BindingNavigatorCountItem = new ToolStripLabel();
            _BindingNavigatorDeleteItem = new ToolStripButton();
            _BindingNavigatorMoveFirstItem = new ToolStripButton();
            _BindingNavigatorMovePreviousItem = new ToolStripButton();
            _BindingNavigatorSeparator = new ToolStripSeparator();
            _BindingNavigatorPositionItem = new ToolStripTextBox();
            _BindingNavigatorSeparator1 = new ToolStripSeparator();
            _BindingNavigatorMoveNextItem = new ToolStripButton();
            _BindingNavigatorMoveLastItem = new ToolStripButton();
            _BindingNavigatorSeparator2 = new ToolStripSeparator();
            _TransactionsTBLBindingNavigatorSaveItem = new ToolStripButton();
            _TransactionSingleTBLTableAdapter = new DordaFenDBDataSetTableAdapters.TransactionSingleTBLTableAdapter();
            _TransactionsTBLDataGridView = new DataGridView();
            _TransactionSingleTBLBindingSource = new BindingSource(components);
            _TransactionSingleTBLDataGridView = new DataGridView();
            _UnHoldBtn = new Button();
            _UnHoldBtn.Click += new EventHandler(UnHoldBtn_Click);
            _Button1 = new Button();
            _Button1.Click += new EventHandler(Button1_Click);
            _Panel2 = new Panel();
            _Panel2.MouseDown += new MouseEventHandler(Panel2_MouseDown);
            _Button5 = new Button();
            _Button5.Click += new EventHandler(Button5_Click);
            _TittleHead = new Label();
            _Button4 = new Button();
            _Button4.Click += new EventHandler(Button4_Click);
            _RectangleShape2 = new RectangleShape();
            _ShapeContainer1 = new ShapeContainer();
            _DataGridViewTextBoxColumn1 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn2 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn3 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn4 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn5 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn6 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn7 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn8 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn9 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn10 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn11 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn12 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn13 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn14 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn15 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn16 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn17 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn18 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn19 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn20 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn21 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn22 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn23 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn24 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn25 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn26 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn27 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn28 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn29 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn30 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn31 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn32 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn33 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn34 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn35 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn36 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn37 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn38 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn39 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn40 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn41 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn42 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn43 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn44 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn45 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn46 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn47 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn48 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn49 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn50 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn51 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn52 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn53 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn54 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn55 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn56 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn57 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn58 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn59 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn60 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn61 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn62 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn63 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn64 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn65 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn66 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn67 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn68 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn69 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn70 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn71 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn72 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn73 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn74 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn75 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn76 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn77 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn78 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn79 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn80 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn81 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn82 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn83 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn84 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn85 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn86 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn87 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn88 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn89 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn90 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn91 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn92 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn93 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn94 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn95 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn96 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn97 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn98 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn99 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn100 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn101 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn102 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn103 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn104 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn105 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn106 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn107 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn108 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn109 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn110 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn111 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn112 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn113 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn114 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn115 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn116 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn117 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn118 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn119 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn120 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn121 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn122 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn123 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn124 = new DataGridViewTextBoxColumn();
            _DataGridViewTextBoxColumn125 = new DataGridViewTextBoxColumn();
            _MSOrderRef = new DataGridViewTextBoxColumn();
            con4 = new System.Data.SqlClient.SqlConnection();
            cmd4 = new System.Data.SqlClient.SqlCommand();
            con5 = new System.Data.SqlClient.SqlConnection();
            cmd5 = new System.Data.SqlClient.SqlCommand();
            ((System.ComponentModel.ISupportInitialize)_DordaFenDBDataSet).BeginInit();
            ((System.ComponentModel.ISupportInitialize)_TransactionsTBLBindingSource).BeginInit();
            ((System.ComponentModel.ISupportInitialize)_TransactionsTBLBindingNavigator).BeginInit();
            _TransactionsTBLBindingNavigator.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)_TransactionsTBLDataGridView).BeginInit();
            ((System.ComponentModel.ISupportInitialize)_TransactionSingleTBLBindingSource).BeginInit();
            ((System.ComponentModel.ISupportInitialize)_TransactionSingleTBLDataGridView).BeginInit();
            _Panel2.SuspendLayout();
            SuspendLayout();
            // DordaFenDBDataSet
            // 
            _DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet";
            _DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema;
            // 
            // TransactionsTBLBindingSource
            // 
            _TransactionsTBLBindingSource.DataMember = "TransactionsTBL";
            _TransactionsTBLBindingSource.DataSource = _DordaFenDBDataSet;
            // 
            // TransactionsTBLTableAdapter
            // 
            _TransactionsTBLTableAdapter.ClearBeforeFill = true;
            // 
            // TableAdapterManager
            // 
            _TableAdapterManager.BackupDataSetBeforeUpdate = false;
            _TableAdapterManager.ItemSettingsTableAdapter = null;
            _TableAdapterManager.PurchaseTableAdapter = null;
            _TableAdapterManager.TransactionsTBLTableAdapter = _TransactionsTBLTableAdapter;
            _TableAdapterManager.UpdateOrder = DordaFenDBDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete;
            // 
            // TransactionsTBLBindingNavigator
            // 
            _TransactionsTBLBindingNavigator.AddNewItem = _BindingNavigatorAddNewItem;
            _TransactionsTBLBindingNavigator.AutoSize = false;
            _TransactionsTBLBindingNavigator.BindingSource = _TransactionsTBLBindingSource;
            _TransactionsTBLBindingNavigator.CountItem = _BindingNavigatorCountItem;
            _TransactionsTBLBindingNavigator.DeleteItem = _BindingNavigatorDeleteItem;
            _TransactionsTBLBindingNavigator.Items.AddRange(new ToolStripItem[] { _BindingNavigatorMoveFirstItem, _BindingNavigatorMovePreviousItem, _BindingNavigatorSeparator, _BindingNavigatorPositionItem, _BindingNavigatorCountItem, _BindingNavigatorSeparator1, _BindingNavigatorMoveNextItem, _BindingNavigatorMoveLastItem, _BindingNavigatorSeparator2, _TransactionsTBLBindingNavigatorSaveItem });
            _TransactionsTBLBindingNavigator.Location = new Point(0, 622);
            _TransactionsTBLBindingNavigator.MoveFirstItem = _BindingNavigatorMoveFirstItem;
            _TransactionsTBLBindingNavigator.MoveLastItem = _BindingNavigatorMoveLastItem;
            _TransactionsTBLBindingNavigator.MoveNextItem = _BindingNavigatorMoveNextItem;
            _TransactionsTBLBindingNavigator.MovePreviousItem = _BindingNavigatorMovePreviousItem;
            _TransactionsTBLBindingNavigator.Name = "TransactionsTBLBindingNavigator";
            _TransactionsTBLBindingNavigator.PositionItem = _BindingNavigatorPositionItem;
            _TransactionsTBLBindingNavigator.Size = new Size(992, 30);
            _TransactionsTBLBindingNavigator.TabIndex = 0;
            _TransactionsTBLBindingNavigator.Text = "BindingNavigator1";
            // 
            // BindingNavigatorAddNewItem
            // 
            _BindingNavigatorAddNewItem.DisplayStyle = ToolStripItemDisplayStyle.Image;
            _BindingNavigatorAddNewItem.Image = (Image)resources.GetObject("BindingNavigatorAddNewItem.Image");
            _BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem";
            _BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = true;
            _BindingNavigatorAddNewItem.Size = new Size(23, 27);
            _BindingNavigatorAddNewItem.Text = "Add new";
            _BindingNavigatorAddNewItem.Visible = false;
            // 
            // BindingNavigatorCountItem
            // 
            _BindingNavigatorCountItem.Name = "BindingNavigatorCountItem";
            _BindingNavigatorCountItem.Size = new Size(35, 27);
            _BindingNavigatorCountItem.Text = "of {0}";
            _BindingNavigatorCountItem.ToolTipText = "Total number of \" & modName & \"s";
            // 
            // BindingNavigatorDeleteItem
            // 
            _BindingNavigatorDeleteItem.DisplayStyle = ToolStripItemDisplayStyle.Image;
            _BindingNavigatorDeleteItem.Image = (Image)resources.GetObject("BindingNavigatorDeleteItem.Image");
            _BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem";
            _BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = true;
            _BindingNavigatorDeleteItem.Size = new Size(23, 27);
            _BindingNavigatorDeleteItem.Text = "Delete";
            _BindingNavigatorDeleteItem.Visible = false;
            // 
            // BindingNavigatorMoveFirstItem
            // 
            _BindingNavigatorMoveFirstItem.DisplayStyle = ToolStripItemDisplayStyle.Image;
            _BindingNavigatorMoveFirstItem.Image = (Image)resources.GetObject("BindingNavigatorMoveFirstItem.Image");
            _BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem";
            _BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = true;
            _BindingNavigatorMoveFirstItem.Size = new Size(23, 27);
            _BindingNavigatorMoveFirstItem.Text = "Move first";
            _BindingNavigatorMoveFirstItem.Visible = false;
            // 
            // BindingNavigatorMovePreviousItem
            // 
            _BindingNavigatorMovePreviousItem.DisplayStyle = ToolStripItemDisplayStyle.Image;
            _BindingNavigatorMovePreviousItem.Image = (Image)resources.GetObject("BindingNavigatorMovePreviousItem.Image");
            _BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem";
            _BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = true;
            _BindingNavigatorMovePreviousItem.Size = new Size(23, 27);
            _BindingNavigatorMovePreviousItem.Text = "Move previous";
            _BindingNavigatorMovePreviousItem.Visible = false;
            // 
            // BindingNavigatorSeparator
            // 
            _BindingNavigatorSeparator.Name = "BindingNavigatorSeparator";
            _BindingNavigatorSeparator.Size = new Size(6, 27);
            _BindingNavigatorSeparator.Visible = false;
            // 
            // BindingNavigatorPositionItem
            // 
            _BindingNavigatorPositionItem.AccessibleName = "Position";
            _BindingNavigatorPositionItem.AutoSize = false;
            _BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem";
            _BindingNavigatorPositionItem.Size = new Size(50, 27);
            _BindingNavigatorPositionItem.Text = "0";
            _BindingNavigatorPositionItem.ToolTipText = "Current position";
            _BindingNavigatorPositionItem.Visible = false;
            // 
            // BindingNavigatorSeparator1
            // 
            _BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1";
            _BindingNavigatorSeparator1.Size = new Size(6, 27);
            _BindingNavigatorSeparator1.Visible = false;
            // 
            // BindingNavigatorMoveNextItem
            // 
            _BindingNavigatorMoveNextItem.DisplayStyle = ToolStripItemDisplayStyle.Image;
            _BindingNavigatorMoveNextItem.Image = (Image)resources.GetObject("BindingNavigatorMoveNextItem.Image");
            _BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem";
            _BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = true;
            _BindingNavigatorMoveNextItem.Size = new Size(23, 27);
            _BindingNavigatorMoveNextItem.Text = "Move next";
            _BindingNavigatorMoveNextItem.Visible = false;
            // 
            // BindingNavigatorMoveLastItem
            // 
            _BindingNavigatorMoveLastItem.DisplayStyle = ToolStripItemDisplayStyle.Image;
            _BindingNavigatorMoveLastItem.Image = (Image)resources.GetObject("BindingNavigatorMoveLastItem.Image");
            _BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem";
            _BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = true;
            _BindingNavigatorMoveLastItem.Size = new Size(23, 27);
            _BindingNavigatorMoveLastItem.Text = "Move last";
            _BindingNavigatorMoveLastItem.Visible = false;
            // 
            // BindingNavigatorSeparator2
            // 
            _BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2";
            _BindingNavigatorSeparator2.Size = new Size(6, 27);
            _BindingNavigatorSeparator2.Visible = false;
            // 
            // TransactionsTBLBindingNavigatorSaveItem
            // 
            _TransactionsTBLBindingNavigatorSaveItem.DisplayStyle = ToolStripItemDisplayStyle.Image;
            _TransactionsTBLBindingNavigatorSaveItem.Image = (Image)resources.GetObject("TransactionsTBLBindingNavigatorSaveItem.Image");
            _TransactionsTBLBindingNavigatorSaveItem.Name = "TransactionsTBLBindingNavigatorSaveItem";
            _TransactionsTBLBindingNavigatorSaveItem.Size = new Size(23, 27);
            _TransactionsTBLBindingNavigatorSaveItem.Text = "Save Data";
            // 
            // TransactionSingleTBLTableAdapter
            // 
            _TransactionSingleTBLTableAdapter.ClearBeforeFill = true;
            // 
            // TransactionsTBLDataGridView
            // 
            _TransactionsTBLDataGridView.AllowUserToAddRows = false;
            _TransactionsTBLDataGridView.AllowUserToDeleteRows = false;
            _TransactionsTBLDataGridView.AutoGenerateColumns = false;
            _TransactionsTBLDataGridView.ColumnHeadersHeight = 25;
            _TransactionsTBLDataGridView.Columns.AddRange(new DataGridViewColumn[] { _MSOrderRef, _DataGridViewTextBoxColumn1, _DataGridViewTextBoxColumn2, _DataGridViewTextBoxColumn3, _DataGridViewTextBoxColumn4, _DataGridViewTextBoxColumn5, _DataGridViewTextBoxColumn6, _DataGridViewTextBoxColumn7, _DataGridViewTextBoxColumn8, _DataGridViewTextBoxColumn9, _DataGridViewTextBoxColumn10, _DataGridViewTextBoxColumn11, _DataGridViewTextBoxColumn12, _DataGridViewTextBoxColumn13, _DataGridViewTextBoxColumn14, _DataGridViewTextBoxColumn15, _DataGridViewTextBoxColumn16, _DataGridViewTextBoxColumn17, _DataGridViewTextBoxColumn18, _DataGridViewTextBoxColumn19, _DataGridViewTextBoxColumn20, _DataGridViewTextBoxColumn21, _DataGridViewTextBoxColumn22, _DataGridViewTextBoxColumn23, _DataGridViewTextBoxColumn24, _DataGridViewTextBoxColumn25, _DataGridViewTextBoxColumn26, _DataGridViewTextBoxColumn27, _DataGridViewTextBoxColumn28, _DataGridViewTextBoxColumn29, _DataGridViewTextBoxColumn30, _DataGridViewTextBoxColumn31, _DataGridViewTextBoxColumn32, _DataGridViewTextBoxColumn33, _DataGridViewTextBoxColumn34, _DataGridViewTextBoxColumn35, _DataGridViewTextBoxColumn36, _DataGridViewTextBoxColumn37, _DataGridViewTextBoxColumn38, _DataGridViewTextBoxColumn39, _DataGridViewTextBoxColumn40, _DataGridViewTextBoxColumn41, _DataGridViewTextBoxColumn42, _DataGridViewTextBoxColumn43, _DataGridViewTextBoxColumn44, _DataGridViewTextBoxColumn45, _DataGridViewTextBoxColumn46, _DataGridViewTextBoxColumn47, _DataGridViewTextBoxColumn48, _DataGridViewTextBoxColumn49, _DataGridViewTextBoxColumn50, _DataGridViewTextBoxColumn51, _DataGridViewTextBoxColumn52, _DataGridViewTextBoxColumn53, _DataGridViewTextBoxColumn54, _DataGridViewTextBoxColumn55, _DataGridViewTextBoxColumn56, _DataGridViewTextBoxColumn57, _DataGridViewTextBoxColumn58, _DataGridViewTextBoxColumn59, _DataGridViewTextBoxColumn60, _DataGridViewTextBoxColumn61, _DataGridViewTextBoxColumn62, _DataGridViewTextBoxColumn63, _DataGridViewTextBoxColumn64, _DataGridViewTextBoxColumn65, _DataGridViewTextBoxColumn66, _DataGridViewTextBoxColumn67, _DataGridViewTextBoxColumn68, _DataGridViewTextBoxColumn69, _DataGridViewTextBoxColumn70, _DataGridViewTextBoxColumn71, _DataGridViewTextBoxColumn72, _DataGridViewTextBoxColumn73, _DataGridViewTextBoxColumn74, _DataGridViewTextBoxColumn75, _DataGridViewTextBoxColumn76, _DataGridViewTextBoxColumn77, _DataGridViewTextBoxColumn78, _DataGridViewTextBoxColumn79, _DataGridViewTextBoxColumn80, _DataGridViewTextBoxColumn81, _DataGridViewTextBoxColumn82, _DataGridViewTextBoxColumn83, _DataGridViewTextBoxColumn84, _DataGridViewTextBoxColumn85, _DataGridViewTextBoxColumn86, _DataGridViewTextBoxColumn87, _DataGridViewTextBoxColumn88, _DataGridViewTextBoxColumn89, _DataGridViewTextBoxColumn90, _DataGridViewTextBoxColumn91, _DataGridViewTextBoxColumn92, _DataGridViewTextBoxColumn93, _DataGridViewTextBoxColumn94, _DataGridViewTextBoxColumn95, _DataGridViewTextBoxColumn96, _DataGridViewTextBoxColumn97, _DataGridViewTextBoxColumn98, _DataGridViewTextBoxColumn99, _DataGridViewTextBoxColumn100, _DataGridViewTextBoxColumn101, _DataGridViewTextBoxColumn102, _DataGridViewTextBoxColumn103, _DataGridViewTextBoxColumn104, _DataGridViewTextBoxColumn105, _DataGridViewTextBoxColumn106, _DataGridViewTextBoxColumn107, _DataGridViewTextBoxColumn108, _DataGridViewTextBoxColumn109, _DataGridViewTextBoxColumn110, _DataGridViewTextBoxColumn111, _DataGridViewTextBoxColumn112, _DataGridViewTextBoxColumn113, _DataGridViewTextBoxColumn114, _DataGridViewTextBoxColumn115, _DataGridViewTextBoxColumn116, _DataGridViewTextBoxColumn117, _DataGridViewTextBoxColumn118, _DataGridViewTextBoxColumn119, _DataGridViewTextBoxColumn120, _DataGridViewTextBoxColumn121, _DataGridViewTextBoxColumn122, _DataGridViewTextBoxColumn123, _DataGridViewTextBoxColumn124, _DataGridViewTextBoxColumn125 });
            _TransactionsTBLDataGridView.DataSource = _TransactionsTBLBindingSource;
            _TransactionsTBLDataGridView.Location = new Point(230, 40);
            _TransactionsTBLDataGridView.MultiSelect = false;
            _TransactionsTBLDataGridView.Name = "TransactionsTBLDataGridView";
            _TransactionsTBLDataGridView.ReadOnly = true;
            _TransactionsTBLDataGridView.Size = new Size(0, 350);
            _TransactionsTBLDataGridView.TabIndex = 1;
            _TransactionsTBLDataGridView.Visible = false;
            // 
            // TransactionSingleTBLBindingSource
            // 
            _TransactionSingleTBLBindingSource.DataMember = "TransactionSingleTBL";
            _TransactionSingleTBLBindingSource.DataSource = _DordaFenDBDataSet;
            // 
            // TransactionSingleTBLDataGridView
            // 
            _TransactionSingleTBLDataGridView.AllowUserToAddRows = false;
            _TransactionSingleTBLDataGridView.AllowUserToDeleteRows = false;
            _TransactionSingleTBLDataGridView.AutoGenerateColumns = false;
            _TransactionSingleTBLDataGridView.ColumnHeadersHeight = 25;
            _TransactionSingleTBLDataGridView.DataSource = _TransactionSingleTBLBindingSource;
            _TransactionSingleTBLDataGridView.Location = new Point(320, 40);
            _TransactionSingleTBLDataGridView.Name = "TransactionSingleTBLDataGridView";
            _TransactionSingleTBLDataGridView.ReadOnly = true;
            _TransactionSingleTBLDataGridView.ScrollBars = ScrollBars.None;
            _TransactionSingleTBLDataGridView.Size = new Size(0, 350);
            _TransactionSingleTBLDataGridView.TabIndex = 2;
            _TransactionSingleTBLDataGridView.Visible = false;
            // 
            // UnHoldBtn
            // 
            _UnHoldBtn.BackColor = Color.Chocolate;
            _UnHoldBtn.FlatAppearance.MouseDownBackColor = Color.SaddleBrown;
            _UnHoldBtn.FlatAppearance.MouseOverBackColor = Color.ForestGreen;
            _UnHoldBtn.FlatStyle = FlatStyle.Flat;
            _UnHoldBtn.Font = new Font("Microsoft Sans Serif", 11.25f, FontStyle.Bold, GraphicsUnit.Point, 0);
            _UnHoldBtn.ForeColor = Color.SeaShell;
            _UnHoldBtn.Location = new Point(15, 575);
            _UnHoldBtn.Name = "UnHoldBtn";
            _UnHoldBtn.Size = new Size(80, 35);
            _UnHoldBtn.TabIndex = 20;
            _UnHoldBtn.Text = "Select";
            _UnHoldBtn.UseVisualStyleBackColor = false;
            // 
            // Button1
            // 
            _Button1.BackColor = Color.Chocolate;
            _Button1.FlatAppearance.MouseDownBackColor = Color.SaddleBrown;
            _Button1.FlatAppearance.MouseOverBackColor = Color.ForestGreen;
            _Button1.FlatStyle = FlatStyle.Flat;
            _Button1.Font = new Font("Microsoft Sans Serif", 11.25f, FontStyle.Bold, GraphicsUnit.Point, 0);
            _Button1.ForeColor = Color.SeaShell;
            _Button1.Location = new Point(626, 220);
            _Button1.Name = "Button1";
            _Button1.Size = new Size(0, 35);
            _Button1.TabIndex = 19;
            _Button1.Text = "Type Code";
            _Button1.UseVisualStyleBackColor = false;
            _Button1.Visible = false;
            // 
            // Panel2
            // 
            _Panel2.BackColor = Color.FromArgb(224, 224, 224);
            _Panel2.Controls.Add(_TittleHead);
            _Panel2.Controls.Add(_Button4);
            _Panel2.Dock = DockStyle.Top;
            _Panel2.Location = new Point(0, 0);
            _Panel2.Name = "Panel2";
            _Panel2.Size = new Size(992, 35);
            _Panel2.TabIndex = 1;
            // 
            // Button5
            // 
            _Button5.BackColor = Color.Chocolate;
            _Button5.FlatAppearance.MouseDownBackColor = Color.SaddleBrown;
            _Button5.FlatAppearance.MouseOverBackColor = Color.ForestGreen;
            _Button5.FlatStyle = FlatStyle.Flat;
            _Button5.Font = new Font("Microsoft Sans Serif", 11.25f, FontStyle.Bold, GraphicsUnit.Point, 0);
            _Button5.ForeColor = Color.SeaShell;
            _Button5.Location = new Point(120, 575);
            _Button5.Name = "Button5";
            _Button5.Size = new Size(90, 35);
            _Button5.TabIndex = 20;
            _Button5.Text = "Cancel";
            _Button5.UseVisualStyleBackColor = false;
            // 
            // TittleHead
            // 
            _TittleHead.AutoSize = true;
            _TittleHead.BackColor = Color.Transparent;
            _TittleHead.Font = new Font("Microsoft Sans Serif", 9.75f, FontStyle.Bold, GraphicsUnit.Point, 0);
            _TittleHead.Location = new Point(3, 9);
            _TittleHead.Name = "TittleHead";
            _TittleHead.Size = new Size(103, 17);
            _TittleHead.TabIndex = 11;
            _TittleHead.Text = "Select Invoice ";
            // 
            // Button4
            // 
            _Button4.BackColor = Color.White;
            _Button4.BackgroundImageLayout = ImageLayout.Center;
            _Button4.Dock = DockStyle.Right;
            _Button4.FlatAppearance.BorderSize = 0;
            _Button4.FlatStyle = FlatStyle.Flat;
            _Button4.Image = Properties.Resources.WhitePostsSmall;
            _Button4.Location = new Point(954, 0);
            _Button4.Name = "Button4";
            _Button4.Size = new Size(38, 35);
            _Button4.TabIndex = 2;
            _Button4.TextAlign = ContentAlignment.MiddleRight;
            _Button4.UseVisualStyleBackColor = false;
            // 
            // RectangleShape2
            // 
            _RectangleShape2.BackColor = SystemColors.Control;
            _RectangleShape2.BackStyle = BackStyle.Opaque;
            _RectangleShape2.BorderColor = Color.FromArgb(107, 134, 198);
            _RectangleShape2.Location = new Point(630, 264);
            _RectangleShape2.Name = "RectangleShape2";
            _RectangleShape2.Size = new Size(40, 30);
            // 
            // ShapeContainer1
            // 
            _ShapeContainer1.Location = new Point(0, 0);
            _ShapeContainer1.Margin = new Padding(0);
            _ShapeContainer1.Name = "ShapeContainer1";
            _ShapeContainer1.Shapes.AddRange(new Microsoft.VisualBasic.PowerPacks.Shape[] { _RectangleShape2 });
            _ShapeContainer1.Size = new Size(992, 622);
            _ShapeContainer1.TabIndex = 1;
            _ShapeContainer1.TabStop = false;
            // 
            // DataGridViewTextBoxColumn1
            // 
            _DataGridViewTextBoxColumn1.DataPropertyName = "Cash";
            _DataGridViewTextBoxColumn1.HeaderText = "Cash";
            _DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1";
            _DataGridViewTextBoxColumn1.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn2
            // 
            _DataGridViewTextBoxColumn2.DataPropertyName = "Card";
            _DataGridViewTextBoxColumn2.HeaderText = "Card";
            _DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2";
            _DataGridViewTextBoxColumn2.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn3
            // 
            _DataGridViewTextBoxColumn3.DataPropertyName = "Voucher";
            _DataGridViewTextBoxColumn3.HeaderText = "Voucher";
            _DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3";
            _DataGridViewTextBoxColumn3.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn4
            // 
            _DataGridViewTextBoxColumn4.DataPropertyName = "Credit";
            _DataGridViewTextBoxColumn4.HeaderText = "Credit";
            _DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4";
            _DataGridViewTextBoxColumn4.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn5
            // 
            _DataGridViewTextBoxColumn5.DataPropertyName = "Emp";
            _DataGridViewTextBoxColumn5.HeaderText = "Emp";
            _DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5";
            _DataGridViewTextBoxColumn5.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn6
            // 
            _DataGridViewTextBoxColumn6.DataPropertyName = "Door";
            _DataGridViewTextBoxColumn6.HeaderText = "Door no";
            _DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6";
            _DataGridViewTextBoxColumn6.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn7
            // 
            _DataGridViewTextBoxColumn7.DataPropertyName = "Discount";
            _DataGridViewTextBoxColumn7.HeaderText = "Discount";
            _DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7";
            _DataGridViewTextBoxColumn7.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn8
            // 
            _DataGridViewTextBoxColumn8.DataPropertyName = "DiscountPer";
            _DataGridViewTextBoxColumn8.HeaderText = "Discount %";
            _DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8";
            _DataGridViewTextBoxColumn8.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn9
            // 
            _DataGridViewTextBoxColumn9.DataPropertyName = "Message";
            _DataGridViewTextBoxColumn9.HeaderText = "Message";
            _DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9";
            _DataGridViewTextBoxColumn9.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn10
            // 
            _DataGridViewTextBoxColumn10.DataPropertyName = "customer";
            _DataGridViewTextBoxColumn10.HeaderText = "Cus code";
            _DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10";
            _DataGridViewTextBoxColumn10.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn11
            // 
            _DataGridViewTextBoxColumn11.DataPropertyName = "CusName";
            _DataGridViewTextBoxColumn11.HeaderText = "Cus Name";
            _DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11";
            _DataGridViewTextBoxColumn11.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn12
            // 
            _DataGridViewTextBoxColumn12.DataPropertyName = "Status";
            _DataGridViewTextBoxColumn12.HeaderText = "Status";
            _DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12";
            _DataGridViewTextBoxColumn12.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn13
            // 
            _DataGridViewTextBoxColumn13.DataPropertyName = "TableNo";
            _DataGridViewTextBoxColumn13.HeaderText = "Tbl No";
            _DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13";
            _DataGridViewTextBoxColumn13.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn14
            // 
            _DataGridViewTextBoxColumn14.DataPropertyName = "noOfPax";
            _DataGridViewTextBoxColumn14.HeaderText = "No Of Pax";
            _DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14";
            _DataGridViewTextBoxColumn14.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn15
            // 
            _DataGridViewTextBoxColumn15.DataPropertyName = "Other";
            _DataGridViewTextBoxColumn15.HeaderText = "Other";
            _DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15";
            _DataGridViewTextBoxColumn15.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn16
            // 
            _DataGridViewTextBoxColumn16.DataPropertyName = "Change";
            _DataGridViewTextBoxColumn16.HeaderText = "Change";
            _DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16";
            _DataGridViewTextBoxColumn16.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn17
            // 
            _DataGridViewTextBoxColumn17.DataPropertyName = "CashAmount";
            _DataGridViewTextBoxColumn17.HeaderText = "Cash Amount";
            _DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17";
            _DataGridViewTextBoxColumn17.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn18
            // 
            _DataGridViewTextBoxColumn18.DataPropertyName = "CardAmount";
            _DataGridViewTextBoxColumn18.HeaderText = "Card Amount";
            _DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18";
            _DataGridViewTextBoxColumn18.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn19
            // 
            _DataGridViewTextBoxColumn19.DataPropertyName = "VoucherAmount";
            _DataGridViewTextBoxColumn19.HeaderText = "Voucher Amount";
            _DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19";
            _DataGridViewTextBoxColumn19.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn20
            // 
            _DataGridViewTextBoxColumn20.DataPropertyName = "CreditAmount";
            _DataGridViewTextBoxColumn20.HeaderText = "Credit Amount";
            _DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20";
            _DataGridViewTextBoxColumn20.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn21
            // 
            _DataGridViewTextBoxColumn21.DataPropertyName = "OtherAmount";
            _DataGridViewTextBoxColumn21.HeaderText = "Other Amount";
            _DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21";
            _DataGridViewTextBoxColumn21.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn22
            // 
            _DataGridViewTextBoxColumn22.DataPropertyName = "GrandTotal";
            _DataGridViewTextBoxColumn22.HeaderText = "Total";
            _DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22";
            _DataGridViewTextBoxColumn22.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn23
            // 
            _DataGridViewTextBoxColumn23.DataPropertyName = "TopayKot";
            _DataGridViewTextBoxColumn23.HeaderText = "ToPayKot";
            _DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23";
            _DataGridViewTextBoxColumn23.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn24
            // 
            _DataGridViewTextBoxColumn24.DataPropertyName = "recivedKOT";
            _DataGridViewTextBoxColumn24.HeaderText = "recivedKOT";
            _DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24";
            _DataGridViewTextBoxColumn24.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn25
            // 
            _DataGridViewTextBoxColumn25.DataPropertyName = "pendingKOT";
            _DataGridViewTextBoxColumn25.HeaderText = "pendingKOT";
            _DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25";
            _DataGridViewTextBoxColumn25.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn26
            // 
            _DataGridViewTextBoxColumn26.DataPropertyName = "PendingKOT2";
            _DataGridViewTextBoxColumn26.HeaderText = "pendingKOT2";
            _DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26";
            _DataGridViewTextBoxColumn26.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn27
            // 
            _DataGridViewTextBoxColumn27.DataPropertyName = "managerNote";
            _DataGridViewTextBoxColumn27.HeaderText = "managerNote";
            _DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27";
            _DataGridViewTextBoxColumn27.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn28
            // 
            _DataGridViewTextBoxColumn28.DataPropertyName = "deliveryNote";
            _DataGridViewTextBoxColumn28.HeaderText = "deliveryNote";
            _DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28";
            _DataGridViewTextBoxColumn28.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn29
            // 
            _DataGridViewTextBoxColumn29.DataPropertyName = "kitchenNote";
            _DataGridViewTextBoxColumn29.HeaderText = "kitchenNote";
            _DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29";
            _DataGridViewTextBoxColumn29.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn30
            // 
            _DataGridViewTextBoxColumn30.DataPropertyName = "serailNoCodenos";
            _DataGridViewTextBoxColumn30.HeaderText = "serailNoCodenos";
            _DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30";
            _DataGridViewTextBoxColumn30.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn31
            // 
            _DataGridViewTextBoxColumn31.DataPropertyName = "serailNoLocationCode";
            _DataGridViewTextBoxColumn31.HeaderText = "serailNoLocationCode";
            _DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31";
            _DataGridViewTextBoxColumn31.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn32
            // 
            _DataGridViewTextBoxColumn32.DataPropertyName = "que";
            _DataGridViewTextBoxColumn32.HeaderText = "que";
            _DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32";
            _DataGridViewTextBoxColumn32.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn33
            // 
            _DataGridViewTextBoxColumn33.DataPropertyName = "bankIN";
            _DataGridViewTextBoxColumn33.HeaderText = "bankIN";
            _DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33";
            _DataGridViewTextBoxColumn33.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn34
            // 
            _DataGridViewTextBoxColumn34.DataPropertyName = "tableMove";
            _DataGridViewTextBoxColumn34.HeaderText = "tableMove";
            _DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34";
            _DataGridViewTextBoxColumn34.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn35
            // 
            _DataGridViewTextBoxColumn35.DataPropertyName = "balancepaid";
            _DataGridViewTextBoxColumn35.HeaderText = "balancepaid";
            _DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35";
            _DataGridViewTextBoxColumn35.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn36
            // 
            _DataGridViewTextBoxColumn36.DataPropertyName = "isitaDNandINV";
            _DataGridViewTextBoxColumn36.HeaderText = "isitaDNandINV";
            _DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36";
            _DataGridViewTextBoxColumn36.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn37
            // 
            _DataGridViewTextBoxColumn37.DataPropertyName = "IssuReturnAmt";
            _DataGridViewTextBoxColumn37.HeaderText = "IssuReturnAmt";
            _DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37";
            _DataGridViewTextBoxColumn37.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn38
            // 
            _DataGridViewTextBoxColumn38.DataPropertyName = "IssuReturnAmtStatus";
            _DataGridViewTextBoxColumn38.HeaderText = "IssuReturnAmtStatus";
            _DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38";
            _DataGridViewTextBoxColumn38.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn39
            // 
            _DataGridViewTextBoxColumn39.DataPropertyName = "isitaDN";
            _DataGridViewTextBoxColumn39.HeaderText = "isitaDN";
            _DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39";
            _DataGridViewTextBoxColumn39.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn40
            // 
            _DataGridViewTextBoxColumn40.DataPropertyName = "serial";
            _DataGridViewTextBoxColumn40.HeaderText = "serial";
            _DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40";
            _DataGridViewTextBoxColumn40.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn41
            // 
            _DataGridViewTextBoxColumn41.DataPropertyName = "MasterISNo";
            _DataGridViewTextBoxColumn41.HeaderText = "MasterISNo";
            _DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41";
            _DataGridViewTextBoxColumn41.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn42
            // 
            _DataGridViewTextBoxColumn42.DataPropertyName = "UsrByCount";
            _DataGridViewTextBoxColumn42.HeaderText = "UsrByCount";
            _DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42";
            _DataGridViewTextBoxColumn42.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn43
            // 
            _DataGridViewTextBoxColumn43.DataPropertyName = "fromStoreCode";
            _DataGridViewTextBoxColumn43.HeaderText = "fromStoreCode";
            _DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43";
            _DataGridViewTextBoxColumn43.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn44
            // 
            _DataGridViewTextBoxColumn44.DataPropertyName = "grnTxt";
            _DataGridViewTextBoxColumn44.HeaderText = "grnTxt";
            _DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44";
            _DataGridViewTextBoxColumn44.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn45
            // 
            _DataGridViewTextBoxColumn45.DataPropertyName = "[Receipt Balance]";
            _DataGridViewTextBoxColumn45.HeaderText = "[Receipt Balance]";
            _DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45";
            _DataGridViewTextBoxColumn45.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn46
            // 
            _DataGridViewTextBoxColumn46.DataPropertyName = "[Receipt Balance  USD]";
            _DataGridViewTextBoxColumn46.HeaderText = "[Receipt Balance  USD]";
            _DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46";
            _DataGridViewTextBoxColumn46.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn47
            // 
            _DataGridViewTextBoxColumn47.DataPropertyName = "rederm";
            _DataGridViewTextBoxColumn47.HeaderText = "rederm";
            _DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47";
            _DataGridViewTextBoxColumn47.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn48
            // 
            _DataGridViewTextBoxColumn48.DataPropertyName = "UserByName";
            _DataGridViewTextBoxColumn48.HeaderText = "UserByName";
            _DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48";
            _DataGridViewTextBoxColumn48.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn49
            // 
            _DataGridViewTextBoxColumn49.DataPropertyName = "SmallSlipPrinted";
            _DataGridViewTextBoxColumn49.HeaderText = "SmallSlipPrinted";
            _DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49";
            _DataGridViewTextBoxColumn49.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn50
            // 
            _DataGridViewTextBoxColumn50.DataPropertyName = "KotPendingCount";
            _DataGridViewTextBoxColumn50.HeaderText = "KotPendingCount";
            _DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50";
            _DataGridViewTextBoxColumn50.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn51
            // 
            _DataGridViewTextBoxColumn51.DataPropertyName = "customerCat";
            _DataGridViewTextBoxColumn51.HeaderText = "customerCat";
            _DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51";
            _DataGridViewTextBoxColumn51.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn52
            // 
            _DataGridViewTextBoxColumn52.DataPropertyName = "CashCusStatus";
            _DataGridViewTextBoxColumn52.HeaderText = "CashCusStatus";
            _DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52";
            _DataGridViewTextBoxColumn52.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn53
            // 
            _DataGridViewTextBoxColumn53.DataPropertyName = "PurRedMsg";
            _DataGridViewTextBoxColumn53.HeaderText = "PurRedMsg";
            _DataGridViewTextBoxColumn53.Name = "DataGridViewTextBoxColumn53";
            _DataGridViewTextBoxColumn53.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn54
            // 
            _DataGridViewTextBoxColumn54.DataPropertyName = "UpdatedOn";
            _DataGridViewTextBoxColumn54.HeaderText = "UpdatedOn";
            _DataGridViewTextBoxColumn54.Name = "DataGridViewTextBoxColumn54";
            _DataGridViewTextBoxColumn54.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn55
            // 
            _DataGridViewTextBoxColumn55.DataPropertyName = "ReserveCheck";
            _DataGridViewTextBoxColumn55.HeaderText = "ReserveCheck";
            _DataGridViewTextBoxColumn55.Name = "DataGridViewTextBoxColumn55";
            _DataGridViewTextBoxColumn55.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn56
            // 
            _DataGridViewTextBoxColumn56.DataPropertyName = "Split1update";
            _DataGridViewTextBoxColumn56.HeaderText = "Split1update";
            _DataGridViewTextBoxColumn56.Name = "DataGridViewTextBoxColumn56";
            _DataGridViewTextBoxColumn56.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn57
            // 
            _DataGridViewTextBoxColumn57.DataPropertyName = "ChangeCN";
            _DataGridViewTextBoxColumn57.HeaderText = "ChangeCN";
            _DataGridViewTextBoxColumn57.Name = "DataGridViewTextBoxColumn57";
            _DataGridViewTextBoxColumn57.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn58
            // 
            _DataGridViewTextBoxColumn58.DataPropertyName = "TransMargin";
            _DataGridViewTextBoxColumn58.HeaderText = "TransMargin";
            _DataGridViewTextBoxColumn58.Name = "DataGridViewTextBoxColumn58";
            _DataGridViewTextBoxColumn58.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn59
            // 
            _DataGridViewTextBoxColumn59.DataPropertyName = "edi";
            _DataGridViewTextBoxColumn59.HeaderText = "edi";
            _DataGridViewTextBoxColumn59.Name = "DataGridViewTextBoxColumn59";
            _DataGridViewTextBoxColumn59.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn60
            // 
            _DataGridViewTextBoxColumn60.DataPropertyName = "Drivercode";
            _DataGridViewTextBoxColumn60.HeaderText = "Drivercode";
            _DataGridViewTextBoxColumn60.Name = "DataGridViewTextBoxColumn60";
            _DataGridViewTextBoxColumn60.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn61
            // 
            _DataGridViewTextBoxColumn61.DataPropertyName = "ManualrefNo";
            _DataGridViewTextBoxColumn61.HeaderText = "ManualrefNo";
            _DataGridViewTextBoxColumn61.Name = "DataGridViewTextBoxColumn61";
            _DataGridViewTextBoxColumn61.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn62
            // 
            _DataGridViewTextBoxColumn62.DataPropertyName = "EditCN";
            _DataGridViewTextBoxColumn62.HeaderText = "EditCN";
            _DataGridViewTextBoxColumn62.Name = "DataGridViewTextBoxColumn62";
            _DataGridViewTextBoxColumn62.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn63
            // 
            _DataGridViewTextBoxColumn63.DataPropertyName = "staffDiscEmloyeeId";
            _DataGridViewTextBoxColumn63.HeaderText = "staffDiscEmloyeeId";
            _DataGridViewTextBoxColumn63.Name = "DataGridViewTextBoxColumn63";
            _DataGridViewTextBoxColumn63.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn64
            // 
            _DataGridViewTextBoxColumn64.DataPropertyName = "complimentaryStatus";
            _DataGridViewTextBoxColumn64.HeaderText = "complimentaryStatus";
            _DataGridViewTextBoxColumn64.Name = "DataGridViewTextBoxColumn64";
            _DataGridViewTextBoxColumn64.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn65
            // 
            _DataGridViewTextBoxColumn65.DataPropertyName = "prioRedStatus";
            _DataGridViewTextBoxColumn65.HeaderText = "prioRedStatus";
            _DataGridViewTextBoxColumn65.Name = "DataGridViewTextBoxColumn65";
            _DataGridViewTextBoxColumn65.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn66
            // 
            _DataGridViewTextBoxColumn66.DataPropertyName = "billingPersonAdd";
            _DataGridViewTextBoxColumn66.HeaderText = "billingPersonAdd";
            _DataGridViewTextBoxColumn66.Name = "DataGridViewTextBoxColumn66";
            _DataGridViewTextBoxColumn66.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn67
            // 
            _DataGridViewTextBoxColumn67.DataPropertyName = "GateEntry";
            _DataGridViewTextBoxColumn67.HeaderText = "GateEntry";
            _DataGridViewTextBoxColumn67.Name = "DataGridViewTextBoxColumn67";
            _DataGridViewTextBoxColumn67.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn68
            // 
            _DataGridViewTextBoxColumn68.DataPropertyName = "msPinvRefFlag";
            _DataGridViewTextBoxColumn68.HeaderText = "msPinvRefFlag";
            _DataGridViewTextBoxColumn68.Name = "DataGridViewTextBoxColumn68";
            _DataGridViewTextBoxColumn68.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn69
            // 
            _DataGridViewTextBoxColumn69.DataPropertyName = "cusOrder";
            _DataGridViewTextBoxColumn69.HeaderText = "cusOrder";
            _DataGridViewTextBoxColumn69.Name = "DataGridViewTextBoxColumn69";
            _DataGridViewTextBoxColumn69.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn70
            // 
            _DataGridViewTextBoxColumn70.DataPropertyName = "triptype";
            _DataGridViewTextBoxColumn70.HeaderText = "triptype";
            _DataGridViewTextBoxColumn70.Name = "DataGridViewTextBoxColumn70";
            _DataGridViewTextBoxColumn70.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn71
            // 
            _DataGridViewTextBoxColumn71.DataPropertyName = "trvno";
            _DataGridViewTextBoxColumn71.HeaderText = "trvno";
            _DataGridViewTextBoxColumn71.Name = "DataGridViewTextBoxColumn71";
            _DataGridViewTextBoxColumn71.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn72
            // 
            _DataGridViewTextBoxColumn72.DataPropertyName = "pkdby";
            _DataGridViewTextBoxColumn72.HeaderText = "pkdby";
            _DataGridViewTextBoxColumn72.Name = "DataGridViewTextBoxColumn72";
            _DataGridViewTextBoxColumn72.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn73
            // 
            _DataGridViewTextBoxColumn73.DataPropertyName = "chkby";
            _DataGridViewTextBoxColumn73.HeaderText = "chkby";
            _DataGridViewTextBoxColumn73.Name = "DataGridViewTextBoxColumn73";
            _DataGridViewTextBoxColumn73.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn74
            // 
            _DataGridViewTextBoxColumn74.DataPropertyName = "vehino";
            _DataGridViewTextBoxColumn74.HeaderText = "vehino";
            _DataGridViewTextBoxColumn74.Name = "DataGridViewTextBoxColumn74";
            _DataGridViewTextBoxColumn74.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn75
            // 
            _DataGridViewTextBoxColumn75.DataPropertyName = "createdfrom";
            _DataGridViewTextBoxColumn75.HeaderText = "createdfrom";
            _DataGridViewTextBoxColumn75.Name = "DataGridViewTextBoxColumn75";
            _DataGridViewTextBoxColumn75.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn76
            // 
            _DataGridViewTextBoxColumn76.DataPropertyName = "prtoffmark";
            _DataGridViewTextBoxColumn76.HeaderText = "prtoffmark";
            _DataGridViewTextBoxColumn76.Name = "DataGridViewTextBoxColumn76";
            _DataGridViewTextBoxColumn76.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn77
            // 
            _DataGridViewTextBoxColumn77.DataPropertyName = "ve";
            _DataGridViewTextBoxColumn77.HeaderText = "ve";
            _DataGridViewTextBoxColumn77.Name = "DataGridViewTextBoxColumn77";
            _DataGridViewTextBoxColumn77.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn78
            // 
            _DataGridViewTextBoxColumn78.DataPropertyName = "trackIMEINo";
            _DataGridViewTextBoxColumn78.HeaderText = "trackIMEINo";
            _DataGridViewTextBoxColumn78.Name = "DataGridViewTextBoxColumn78";
            _DataGridViewTextBoxColumn78.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn79
            // 
            _DataGridViewTextBoxColumn79.DataPropertyName = "sr";
            _DataGridViewTextBoxColumn79.HeaderText = "sr";
            _DataGridViewTextBoxColumn79.Name = "DataGridViewTextBoxColumn79";
            _DataGridViewTextBoxColumn79.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn80
            // 
            _DataGridViewTextBoxColumn80.DataPropertyName = "GEtransno";
            _DataGridViewTextBoxColumn80.HeaderText = "GEtransno";
            _DataGridViewTextBoxColumn80.Name = "DataGridViewTextBoxColumn80";
            _DataGridViewTextBoxColumn80.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn81
            // 
            _DataGridViewTextBoxColumn81.DataPropertyName = "IMEIFlagGE";
            _DataGridViewTextBoxColumn81.HeaderText = "IMEIFlagGE";
            _DataGridViewTextBoxColumn81.Name = "DataGridViewTextBoxColumn81";
            _DataGridViewTextBoxColumn81.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn82
            // 
            _DataGridViewTextBoxColumn82.DataPropertyName = "remotegepos";
            _DataGridViewTextBoxColumn82.HeaderText = "remotegepos";
            _DataGridViewTextBoxColumn82.Name = "DataGridViewTextBoxColumn82";
            _DataGridViewTextBoxColumn82.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn83
            // 
            _DataGridViewTextBoxColumn83.DataPropertyName = "godownCode";
            _DataGridViewTextBoxColumn83.HeaderText = "godownCode";
            _DataGridViewTextBoxColumn83.Name = "DataGridViewTextBoxColumn83";
            _DataGridViewTextBoxColumn83.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn84
            // 
            _DataGridViewTextBoxColumn84.DataPropertyName = "fifo";
            _DataGridViewTextBoxColumn84.HeaderText = "fifo";
            _DataGridViewTextBoxColumn84.Name = "DataGridViewTextBoxColumn84";
            _DataGridViewTextBoxColumn84.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn85
            // 
            _DataGridViewTextBoxColumn85.DataPropertyName = "frmBK";
            _DataGridViewTextBoxColumn85.HeaderText = "frmBK";
            _DataGridViewTextBoxColumn85.Name = "DataGridViewTextBoxColumn85";
            _DataGridViewTextBoxColumn85.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn86
            // 
            _DataGridViewTextBoxColumn86.DataPropertyName = "finish";
            _DataGridViewTextBoxColumn86.HeaderText = "finish";
            _DataGridViewTextBoxColumn86.Name = "DataGridViewTextBoxColumn86";
            _DataGridViewTextBoxColumn86.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn87
            // 
            _DataGridViewTextBoxColumn87.DataPropertyName = "lo";
            _DataGridViewTextBoxColumn87.HeaderText = "lo";
            _DataGridViewTextBoxColumn87.Name = "DataGridViewTextBoxColumn87";
            _DataGridViewTextBoxColumn87.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn88
            // 
            _DataGridViewTextBoxColumn88.DataPropertyName = "department";
            _DataGridViewTextBoxColumn88.HeaderText = "department";
            _DataGridViewTextBoxColumn88.Name = "DataGridViewTextBoxColumn88";
            _DataGridViewTextBoxColumn88.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn89
            // 
            _DataGridViewTextBoxColumn89.DataPropertyName = "bankes";
            _DataGridViewTextBoxColumn89.HeaderText = "bankes";
            _DataGridViewTextBoxColumn89.Name = "DataGridViewTextBoxColumn89";
            _DataGridViewTextBoxColumn89.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn90
            // 
            _DataGridViewTextBoxColumn90.DataPropertyName = "ywita";
            _DataGridViewTextBoxColumn90.HeaderText = "ywita";
            _DataGridViewTextBoxColumn90.Name = "DataGridViewTextBoxColumn90";
            _DataGridViewTextBoxColumn90.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn91
            // 
            _DataGridViewTextBoxColumn91.DataPropertyName = "bamkD";
            _DataGridViewTextBoxColumn91.HeaderText = "bamkD";
            _DataGridViewTextBoxColumn91.Name = "DataGridViewTextBoxColumn91";
            _DataGridViewTextBoxColumn91.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn92
            // 
            _DataGridViewTextBoxColumn92.DataPropertyName = "fromonline";
            _DataGridViewTextBoxColumn92.HeaderText = "fromonline";
            _DataGridViewTextBoxColumn92.Name = "DataGridViewTextBoxColumn92";
            _DataGridViewTextBoxColumn92.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn93
            // 
            _DataGridViewTextBoxColumn93.DataPropertyName = "shippingAddress";
            _DataGridViewTextBoxColumn93.HeaderText = "shippingAddress";
            _DataGridViewTextBoxColumn93.Name = "DataGridViewTextBoxColumn93";
            _DataGridViewTextBoxColumn93.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn94
            // 
            _DataGridViewTextBoxColumn94.DataPropertyName = "prono";
            _DataGridViewTextBoxColumn94.HeaderText = "prono";
            _DataGridViewTextBoxColumn94.Name = "DataGridViewTextBoxColumn94";
            _DataGridViewTextBoxColumn94.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn95
            // 
            _DataGridViewTextBoxColumn95.DataPropertyName = "SRCreatedTime";
            _DataGridViewTextBoxColumn95.HeaderText = "SRCreatedTime";
            _DataGridViewTextBoxColumn95.Name = "DataGridViewTextBoxColumn95";
            _DataGridViewTextBoxColumn95.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn96
            // 
            _DataGridViewTextBoxColumn96.DataPropertyName = "recalculate";
            _DataGridViewTextBoxColumn96.HeaderText = "recalculate";
            _DataGridViewTextBoxColumn96.Name = "DataGridViewTextBoxColumn96";
            _DataGridViewTextBoxColumn96.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn97
            // 
            _DataGridViewTextBoxColumn97.DataPropertyName = "empsalaryDetect";
            _DataGridViewTextBoxColumn97.HeaderText = "empsalaryDetect";
            _DataGridViewTextBoxColumn97.Name = "DataGridViewTextBoxColumn97";
            _DataGridViewTextBoxColumn97.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn98
            // 
            _DataGridViewTextBoxColumn98.DataPropertyName = "cashdiscautostatus";
            _DataGridViewTextBoxColumn98.HeaderText = "cashdiscautostatus";
            _DataGridViewTextBoxColumn98.Name = "DataGridViewTextBoxColumn98";
            _DataGridViewTextBoxColumn98.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn99
            // 
            _DataGridViewTextBoxColumn99.DataPropertyName = "routecode";
            _DataGridViewTextBoxColumn99.HeaderText = "routecode";
            _DataGridViewTextBoxColumn99.Name = "DataGridViewTextBoxColumn99";
            _DataGridViewTextBoxColumn99.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn100
            // 
            _DataGridViewTextBoxColumn100.DataPropertyName = "SchemeNo";
            _DataGridViewTextBoxColumn100.HeaderText = "SchemeNo";
            _DataGridViewTextBoxColumn100.Name = "DataGridViewTextBoxColumn100";
            _DataGridViewTextBoxColumn100.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn101
            // 
            _DataGridViewTextBoxColumn101.DataPropertyName = "insfines";
            _DataGridViewTextBoxColumn101.HeaderText = "insfines";
            _DataGridViewTextBoxColumn101.Name = "DataGridViewTextBoxColumn101";
            _DataGridViewTextBoxColumn101.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn102
            // 
            _DataGridViewTextBoxColumn102.DataPropertyName = "instid";
            _DataGridViewTextBoxColumn102.HeaderText = "instid";
            _DataGridViewTextBoxColumn102.Name = "DataGridViewTextBoxColumn102";
            _DataGridViewTextBoxColumn102.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn103
            // 
            _DataGridViewTextBoxColumn103.DataPropertyName = "instidfix";
            _DataGridViewTextBoxColumn103.HeaderText = "instidfix";
            _DataGridViewTextBoxColumn103.Name = "DataGridViewTextBoxColumn103";
            _DataGridViewTextBoxColumn103.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn104
            // 
            _DataGridViewTextBoxColumn104.DataPropertyName = "UpdateiNet";
            _DataGridViewTextBoxColumn104.HeaderText = "UpdateiNet";
            _DataGridViewTextBoxColumn104.Name = "DataGridViewTextBoxColumn104";
            _DataGridViewTextBoxColumn104.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn105
            // 
            _DataGridViewTextBoxColumn105.DataPropertyName = "KotMerging";
            _DataGridViewTextBoxColumn105.HeaderText = "KotMerging";
            _DataGridViewTextBoxColumn105.Name = "DataGridViewTextBoxColumn105";
            _DataGridViewTextBoxColumn105.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn106
            // 
            _DataGridViewTextBoxColumn106.DataPropertyName = "ssbit4";
            _DataGridViewTextBoxColumn106.HeaderText = "ssbit4";
            _DataGridViewTextBoxColumn106.Name = "DataGridViewTextBoxColumn106";
            _DataGridViewTextBoxColumn106.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn107
            // 
            _DataGridViewTextBoxColumn107.DataPropertyName = "ssbit5";
            _DataGridViewTextBoxColumn107.HeaderText = "ssbit5";
            _DataGridViewTextBoxColumn107.Name = "DataGridViewTextBoxColumn107";
            _DataGridViewTextBoxColumn107.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn108
            // 
            _DataGridViewTextBoxColumn108.DataPropertyName = "ssbit6";
            _DataGridViewTextBoxColumn108.HeaderText = "ssbit6";
            _DataGridViewTextBoxColumn108.Name = "DataGridViewTextBoxColumn108";
            _DataGridViewTextBoxColumn108.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn109
            // 
            _DataGridViewTextBoxColumn109.DataPropertyName = "ssbit7";
            _DataGridViewTextBoxColumn109.HeaderText = "ssbit7";
            _DataGridViewTextBoxColumn109.Name = "DataGridViewTextBoxColumn109";
            _DataGridViewTextBoxColumn109.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn110
            // 
            _DataGridViewTextBoxColumn110.DataPropertyName = "ss4";
            _DataGridViewTextBoxColumn110.HeaderText = "ss4";
            _DataGridViewTextBoxColumn110.Name = "DataGridViewTextBoxColumn110";
            _DataGridViewTextBoxColumn110.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn111
            // 
            _DataGridViewTextBoxColumn111.DataPropertyName = "ss5";
            _DataGridViewTextBoxColumn111.HeaderText = "ss5";
            _DataGridViewTextBoxColumn111.Name = "DataGridViewTextBoxColumn111";
            _DataGridViewTextBoxColumn111.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn112
            // 
            _DataGridViewTextBoxColumn112.DataPropertyName = "ss6";
            _DataGridViewTextBoxColumn112.HeaderText = "ss6";
            _DataGridViewTextBoxColumn112.Name = "DataGridViewTextBoxColumn112";
            _DataGridViewTextBoxColumn112.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn113
            // 
            _DataGridViewTextBoxColumn113.DataPropertyName = "ss7";
            _DataGridViewTextBoxColumn113.HeaderText = "ss7";
            _DataGridViewTextBoxColumn113.Name = "DataGridViewTextBoxColumn113";
            _DataGridViewTextBoxColumn113.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn114
            // 
            _DataGridViewTextBoxColumn114.DataPropertyName = "Renttotal";
            _DataGridViewTextBoxColumn114.HeaderText = "Renttotal";
            _DataGridViewTextBoxColumn114.Name = "DataGridViewTextBoxColumn114";
            _DataGridViewTextBoxColumn114.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn115
            // 
            _DataGridViewTextBoxColumn115.DataPropertyName = "Salestype";
            _DataGridViewTextBoxColumn115.HeaderText = "Salestype";
            _DataGridViewTextBoxColumn115.Name = "DataGridViewTextBoxColumn115";
            _DataGridViewTextBoxColumn115.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn116
            // 
            _DataGridViewTextBoxColumn116.DataPropertyName = "fromPORef";
            _DataGridViewTextBoxColumn116.HeaderText = "fromPORef";
            _DataGridViewTextBoxColumn116.Name = "DataGridViewTextBoxColumn116";
            _DataGridViewTextBoxColumn116.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn117
            // 
            _DataGridViewTextBoxColumn117.DataPropertyName = "compPrint";
            _DataGridViewTextBoxColumn117.HeaderText = "compPrint";
            _DataGridViewTextBoxColumn117.Name = "DataGridViewTextBoxColumn117";
            _DataGridViewTextBoxColumn117.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn118
            // 
            _DataGridViewTextBoxColumn118.DataPropertyName = "fakePrinter";
            _DataGridViewTextBoxColumn118.HeaderText = "fakePrinter";
            _DataGridViewTextBoxColumn118.Name = "DataGridViewTextBoxColumn118";
            _DataGridViewTextBoxColumn118.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn119
            // 
            _DataGridViewTextBoxColumn119.DataPropertyName = "RTrnCustomer";
            _DataGridViewTextBoxColumn119.HeaderText = "RTrnCustomer";
            _DataGridViewTextBoxColumn119.Name = "DataGridViewTextBoxColumn119";
            _DataGridViewTextBoxColumn119.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn120
            // 
            _DataGridViewTextBoxColumn120.DataPropertyName = "WaiterSlipAdded";
            _DataGridViewTextBoxColumn120.HeaderText = "WaiterSlipAdded";
            _DataGridViewTextBoxColumn120.Name = "DataGridViewTextBoxColumn120";
            _DataGridViewTextBoxColumn120.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn121
            // 
            _DataGridViewTextBoxColumn121.DataPropertyName = "UKTransactions";
            _DataGridViewTextBoxColumn121.HeaderText = "UKTransactions";
            _DataGridViewTextBoxColumn121.Name = "DataGridViewTextBoxColumn121";
            _DataGridViewTextBoxColumn121.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn122
            // 
            _DataGridViewTextBoxColumn122.DataPropertyName = "UkEcommerce";
            _DataGridViewTextBoxColumn122.HeaderText = "UkEcommerce";
            _DataGridViewTextBoxColumn122.Name = "DataGridViewTextBoxColumn122";
            _DataGridViewTextBoxColumn122.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn123
            // 
            _DataGridViewTextBoxColumn123.DataPropertyName = "UKDATA";
            _DataGridViewTextBoxColumn123.HeaderText = "UKDATA";
            _DataGridViewTextBoxColumn123.Name = "DataGridViewTextBoxColumn123";
            _DataGridViewTextBoxColumn123.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn124
            // 
            _DataGridViewTextBoxColumn124.DataPropertyName = "UKOpenPrice";
            _DataGridViewTextBoxColumn124.HeaderText = "UKOpenPrice";
            _DataGridViewTextBoxColumn124.Name = "DataGridViewTextBoxColumn124";
            _DataGridViewTextBoxColumn124.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn125
            // 
            _DataGridViewTextBoxColumn125.DataPropertyName = "SalesExpWaiter";
            _DataGridViewTextBoxColumn125.HeaderText = "SalesExpWaiter";
            _DataGridViewTextBoxColumn125.Name = "DataGridViewTextBoxColumn125";
            _DataGridViewTextBoxColumn125.ReadOnly = true;
            // 
            // MSOrderRef
            // 
            _MSOrderRef.DataPropertyName = "MSOrderRef";
            _MSOrderRef.HeaderText = "MSOrderRef";
            _MSOrderRef.Name = "MSOrderRef";
            _MSOrderRef.ReadOnly = true;
            // 
            // con4
            // 
            con4.ConnectionString = "Data Source=sqlhost.example\\SQLEXPRESS;Initial Catalog=DordaFenDB;Integrated Secu" + "rity=True;Connect Timeout=0";
            // 
            // cmd4
            // 
            cmd4.CommandText = "SELECT Refno, PoRef, InvoiceDate, customer, CustomerName, PaymentType, PayMethod, VATT" + "otal, Total1, TotalDiscount, AmtPaid, AmtRepaid, Cash, Card, Cheque, Staff, VATTyp" + "e, [From], duedate, cancelsale, isitaBillWise FROM TransactionsTBL";
            cmd4.Connection = con4;
            // 
            // con5
            // 
            con5.ConnectionString = "Data Source=sqlhost.example\\SQLEXPRESS;Initial Catalog=DordaFenDB;Integrated Secu" + "rity=True;";
            // 
            // cmd5
            // 
            cmd5.CommandText = "SELECT * from TransactionsTBL where onlineOrder=0 --and refno=1215\r\n";
            cmd5.Connection = con5;
            // 
            // UnHoldFrm
            // 
            BackColor = Color.AntiqueWhite;
            BackgroundImageLayout = ImageLayout.Zoom;
            ClientSize = new Size(992, 652);
            ControlBox = false;
            Controls.Add(_Panel2);
            Controls.Add(_UnHoldBtn);
            Controls.Add(_Button5);
            Controls.Add(_Button1);
            Controls.Add(_ShapeContainer1);
            Controls.Add(_TransactionSingleTBLDataGridView);
            Controls.Add(_TransactionsTBLDataGridView);
            Controls.Add(_TransactionsTBLBindingNavigator);
            FormBorderStyle = FormBorderStyle.None;
            IsMdiContainer = true;
            KeyPreview = true;
            Name = "UnHoldFrm";
            Opacity = 0.95d;
            StartPosition = FormStartPosition.CenterScreen;
            Text = "UnSaved Sales";
            TopMost = true;
            WindowState = FormWindowState.Maximized;
            ((System.ComponentModel.ISupportInitialize)_DordaFenDBDataSet).EndInit();
            ((System.ComponentModel.ISupportInitialize)_TransactionsTBLBindingSource).EndInit();
            ((System.ComponentModel.ISupportInitialize)_TransactionsTBLBindingNavigator).EndInit();
            _TransactionsTBLBindingNavigator.ResumeLayout(false);
            _TransactionsTBLBindingNavigator.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)_TransactionsTBLDataGridView).EndInit();
            ((System.ComponentModel.ISupportInitialize)_TransactionSingleTBLBindingSource).EndInit();
            ((System.ComponentModel.ISupportInitialize)_TransactionSingleTBLDataGridView).EndInit();
            _Panel2.ResumeLayout(false);
            _Panel2.PerformLayout();
            ResumeLayout(false);
            PerformLayout();
        }

        [AccessedThroughProperty("DordaFenDBDataSet")]
        private DordaFenDBDataSet _DordaFenDBDataSet;

        private DordaFenDBDataSet DordaFenDBDataSet
        {
            [MethodImpl(MethodImplOptions.Synchronized)]
            get
            {
                return _DordaFenDBDataSet;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DordaFenDBDataSet = value;
            }
        }

        [AccessedThroughProperty("TransactionsTBLBindingSource")]
        private BindingSource _TransactionsTBLBindingSource;

        private BindingSource TransactionsTBLBindingSource
        {
            [MethodImpl(MethodImplOptions.Synchronized)]
            get
            {
                return _TransactionsTBLBindingSource;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _TransactionsTBLBindingSource = value;
            }
        }

        [AccessedThroughProperty("TransactionsTBLTableAdapter")]
        private DordaFen.DordaFenDBDataSetTableAdapters.TransactionsTBLTableAdapter _TransactionsTBLTableAdapter;

        private DordaFen.DordaFenDBDataSetTableAdapters.TransactionsTBLTableAdapter TransactionsTBLTableAdapter
        {
            [MethodImpl(MethodImplOptions.Synchronized)]
            get
            {
                return _TransactionsTBLTableAdapter;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _TransactionsTBLTableAdapter = value;
            }
        }

        [AccessedThroughProperty("TableAdapterManager")]
        private DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager _TableAdapterManager;

        internal DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager TableAdapterManager
        {
            [MethodImpl(MethodImplOptions.Synchronized)]
            get
            {
                return _TableAdapterManager;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _TableAdapterManager = value;
            }
        }

        [AccessedThroughProperty("TransactionsTBLBindingNavigator")]
        private BindingNavigator _TransactionsTBLBindingNavigator;

        private BindingNavigator TransactionsTBLBindingNavigator
        {
            [MethodImpl(MethodImplOptions.Synchronized)]
            get
            {
                return _TransactionsTBLBindingNavigator;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _TransactionsTBLBindingNavigator = value;
            }
        }

        [AccessedThroughProperty("BindingNavigatorAddNewItem")]
        private ToolStripButton _BindingNavigatorAddNewItem;

        [AccessedThroughProperty("BindingNavigatorCountItem")]
        private ToolStripLabel _BindingNavigatorCountItem;

        [AccessedThroughProperty("BindingNavigatorDeleteItem")]
        private ToolStripButton _BindingNavigatorDeleteItem;

        [AccessedThroughProperty("BindingNavigatorMoveFirstItem")]
        private ToolStripButton _BindingNavigatorMoveFirstItem;

        [AccessedThroughProperty("BindingNavigatorMovePreviousItem")]
        private ToolStripButton _BindingNavigatorMovePreviousItem;

        [AccessedThroughProperty("BindingNavigatorSeparator")]
        private ToolStripSeparator _BindingNavigatorSeparator;

        [AccessedThroughProperty("BindingNavigatorPositionItem")]
        private ToolStripTextBox _BindingNavigatorPositionItem;

        [AccessedThroughProperty("BindingNavigatorSeparator1")]
        private ToolStripSeparator _BindingNavigatorSeparator1;

        [AccessedThroughProperty("BindingNavigatorMoveNextItem")]
        private ToolStripButton _BindingNavigatorMoveNextItem;

        [AccessedThroughProperty("BindingNavigatorMoveLastItem")]
        private ToolStripButton _BindingNavigatorMoveLastItem;

        [AccessedThroughProperty("BindingNavigatorSeparator2")]
        private ToolStripSeparator _BindingNavigatorSeparator2;

        [AccessedThroughProperty("TransactionsTBLBindingNavigatorSaveItem")]
        private ToolStripButton _TransactionsTBLBindingNavigatorSaveItem;

        [AccessedThroughProperty("TransactionSingleTBLTableAdapter")]
        private DordaFen.DordaFenDBDataSetTableAdapters.TransactionSingleTBLTableAdapter _TransactionSingleTBLTableAdapter;

        private DordaFen.DordaFenDBDataSetTableAdapters.TransactionSingleTBLTableAdapter TransactionSingleTBLTableAdapter
        {
            [MethodImpl(MethodImplOptions.Synchronized)]
            get
            {
                return _TransactionSingleTBLTableAdapter;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _TransactionSingleTBLTableAdapter = value;
            }
        }

        [AccessedThroughProperty("TransactionsTBLDataGridView")]
        private DataGridView _TransactionsTBLDataGridView;

        [AccessedThroughProperty("TransactionSingleTBLBindingSource")]
        private BindingSource _TransactionSingleTBLBindingSource;

        [AccessedThroughProperty("TransactionSingleTBLDataGridView")]
        private DataGridView _TransactionSingleTBLDataGridView;

        [AccessedThroughProperty("UnHoldBtn")]
        private Button _UnHoldBtn;

        private Button UnHoldBtn
        {
            [MethodImpl(MethodImplOptions.Synchronized)]
            get
            {
                return _UnHoldBtn;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                if (_UnHoldBtn is object)
                {
                    _UnHoldBtn.Click -= UnHoldBtn_Click;
                }

                _UnHoldBtn = value;
                if (_UnHoldBtn is object)
                {
                    _UnHoldBtn.Click += UnHoldBtn_Click;
                }
            }
        }

        [AccessedThroughProperty("Button1")]
        private Button _Button1;

        private Button Button1
        {
            [MethodImpl(MethodImplOptions.Synchronized)]
            get
            {
                return _Button1;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                if (_Button1 is object)
                {
                    _Button1.Click -= Button1_Click;
                }

                _Button1 = value;
                if (_Button1 is object)
                {
                    _Button1.Click += Button1_Click;
                }
            }
        }

        [AccessedThroughProperty("Panel2")]
        private Panel _Panel2;

        private Panel Panel2
        {
            [MethodImpl(MethodImplOptions.Synchronized)]
            get
            {
                return _Panel2;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                if (_Panel2 is object)
                {
                    _Panel2.MouseDown -= Panel2_MouseDown;
                }

                _Panel2 = value;
                if (_Panel2 is object)
                {
                    _Panel2.MouseDown += Panel2_MouseDown;
                }
            }
        }

        [AccessedThroughProperty("Button5")]
        private Button _Button5;

        private Button Button5
        {
            [MethodImpl(MethodImplOptions.Synchronized)]
            get
            {
                return _Button5;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                if (_Button5 is object)
                {
                    _Button5.Click -= Button5_Click;
                }

                _Button5 = value;
                if (_Button5 is object)
                {
                    _Button5.Click += Button5_Click;
                }
            }
        }

        [AccessedThroughProperty("TittleHead")]
        private Label _TittleHead;

        private Label TittleHead
        {
            [MethodImpl(MethodImplOptions.Synchronized)]
            get
            {
                return _TittleHead;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _TittleHead = value;
            }
        }

        [AccessedThroughProperty("Button4")]
        private Button _Button4;

        private Button Button4
        {
            [MethodImpl(MethodImplOptions.Synchronized)]
            get
            {
                return _Button4;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                if (_Button4 is object)
                {
                    _Button4.Click -= Button4_Click;
                }

                _Button4 = value;
                if (_Button4 is object)
                {
                    _Button4.Click += Button4_Click;
                }
            }
        }

        [AccessedThroughProperty("RectangleShape2")]
        private RectangleShape _RectangleShape2;

        private RectangleShape RectangleShape2
        {
            [MethodImpl(MethodImplOptions.Synchronized)]
            get
            {
                return _RectangleShape2;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _RectangleShape2 = value;
            }
        }

        [AccessedThroughProperty("ShapeContainer1")]
        private ShapeContainer _ShapeContainer1;

        [AccessedThroughProperty("DataGridViewTextBoxColumn1")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn1;

        [AccessedThroughProperty("DataGridViewTextBoxColumn2")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn2;

        [AccessedThroughProperty("DataGridViewTextBoxColumn3")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn3;

        [AccessedThroughProperty("DataGridViewTextBoxColumn4")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn4;

        [AccessedThroughProperty("DataGridViewTextBoxColumn5")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn5;

        [AccessedThroughProperty("DataGridViewTextBoxColumn6")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn6;

        [AccessedThroughProperty("DataGridViewTextBoxColumn7")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn7;

        [AccessedThroughProperty("DataGridViewTextBoxColumn8")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn8;

        [AccessedThroughProperty("DataGridViewTextBoxColumn9")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn9;

        [AccessedThroughProperty("DataGridViewTextBoxColumn10")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn10;

        [AccessedThroughProperty("DataGridViewTextBoxColumn11")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn11;

        [AccessedThroughProperty("DataGridViewTextBoxColumn12")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn12;

        [AccessedThroughProperty("DataGridViewTextBoxColumn13")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn13;

        [AccessedThroughProperty("DataGridViewTextBoxColumn14")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn14;

        [AccessedThroughProperty("DataGridViewTextBoxColumn15")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn15;

        [AccessedThroughProperty("DataGridViewTextBoxColumn16")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn16;

        [AccessedThroughProperty("DataGridViewTextBoxColumn17")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn17;

        [AccessedThroughProperty("DataGridViewTextBoxColumn18")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn18;

        [AccessedThroughProperty("DataGridViewTextBoxColumn19")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn19;

        [AccessedThroughProperty("DataGridViewTextBoxColumn20")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn20;

        [AccessedThroughProperty("DataGridViewTextBoxColumn21")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn21;

        [AccessedThroughProperty("DataGridViewTextBoxColumn22")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn22;

        [AccessedThroughProperty("DataGridViewTextBoxColumn23")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn23;

        [AccessedThroughProperty("DataGridViewTextBoxColumn24")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn24;

        [AccessedThroughProperty("DataGridViewTextBoxColumn25")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn25;

        [AccessedThroughProperty("DataGridViewTextBoxColumn26")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn26;

        [AccessedThroughProperty("DataGridViewTextBoxColumn27")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn27;

        [AccessedThroughProperty("DataGridViewTextBoxColumn28")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn28;

        [AccessedThroughProperty("DataGridViewTextBoxColumn29")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn29;

        [AccessedThroughProperty("DataGridViewTextBoxColumn30")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn30;

        [AccessedThroughProperty("DataGridViewTextBoxColumn31")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn31;

        [AccessedThroughProperty("DataGridViewTextBoxColumn32")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn32;

        [AccessedThroughProperty("DataGridViewTextBoxColumn33")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn33;

        [AccessedThroughProperty("DataGridViewTextBoxColumn34")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn34;

        [AccessedThroughProperty("DataGridViewTextBoxColumn35")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn35;

        [AccessedThroughProperty("DataGridViewTextBoxColumn36")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn36;

        [AccessedThroughProperty("DataGridViewTextBoxColumn37")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn37;

        [AccessedThroughProperty("DataGridViewTextBoxColumn38")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn38;

        [AccessedThroughProperty("DataGridViewTextBoxColumn39")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn39;

        [AccessedThroughProperty("DataGridViewTextBoxColumn40")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn40;

        [AccessedThroughProperty("DataGridViewTextBoxColumn41")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn41;

        [AccessedThroughProperty("DataGridViewTextBoxColumn42")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn42;

        [AccessedThroughProperty("DataGridViewTextBoxColumn43")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn43;

        [AccessedThroughProperty("DataGridViewTextBoxColumn44")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn44;

        [AccessedThroughProperty("DataGridViewTextBoxColumn45")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn45;

        [AccessedThroughProperty("DataGridViewTextBoxColumn46")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn46;

        [AccessedThroughProperty("DataGridViewTextBoxColumn47")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn47;

        [AccessedThroughProperty("DataGridViewTextBoxColumn48")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn48;

        [AccessedThroughProperty("DataGridViewTextBoxColumn49")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn49;

        [AccessedThroughProperty("DataGridViewTextBoxColumn50")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn50;

        [AccessedThroughProperty("DataGridViewTextBoxColumn51")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn51;

        [AccessedThroughProperty("DataGridViewTextBoxColumn52")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn52;

        [AccessedThroughProperty("DataGridViewTextBoxColumn53")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn53;

        [AccessedThroughProperty("DataGridViewTextBoxColumn54")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn54;

        [AccessedThroughProperty("DataGridViewTextBoxColumn55")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn55;

        [AccessedThroughProperty("DataGridViewTextBoxColumn56")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn56;

        [AccessedThroughProperty("DataGridViewTextBoxColumn57")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn57;

        [AccessedThroughProperty("DataGridViewTextBoxColumn58")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn58;

        [AccessedThroughProperty("DataGridViewTextBoxColumn59")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn59;

        [AccessedThroughProperty("DataGridViewTextBoxColumn60")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn60;

        [AccessedThroughProperty("DataGridViewTextBoxColumn61")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn61;

        [AccessedThroughProperty("DataGridViewTextBoxColumn62")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn62;

        [AccessedThroughProperty("DataGridViewTextBoxColumn63")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn63;

        [AccessedThroughProperty("DataGridViewTextBoxColumn64")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn64;

        [AccessedThroughProperty("DataGridViewTextBoxColumn65")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn65;

        [AccessedThroughProperty("DataGridViewTextBoxColumn66")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn66;

        [AccessedThroughProperty("DataGridViewTextBoxColumn67")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn67;

        [AccessedThroughProperty("DataGridViewTextBoxColumn68")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn68;

        [AccessedThroughProperty("DataGridViewTextBoxColumn69")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn69;

        [AccessedThroughProperty("DataGridViewTextBoxColumn70")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn70;

        [AccessedThroughProperty("DataGridViewTextBoxColumn71")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn71;

        [AccessedThroughProperty("DataGridViewTextBoxColumn72")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn72;

        [AccessedThroughProperty("DataGridViewTextBoxColumn73")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn73;

        [AccessedThroughProperty("DataGridViewTextBoxColumn74")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn74;

        [AccessedThroughProperty("DataGridViewTextBoxColumn75")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn75;

        [AccessedThroughProperty("DataGridViewTextBoxColumn76")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn76;

        [AccessedThroughProperty("DataGridViewTextBoxColumn77")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn77;

        [AccessedThroughProperty("DataGridViewTextBoxColumn78")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn78;

        [AccessedThroughProperty("DataGridViewTextBoxColumn79")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn79;

        [AccessedThroughProperty("DataGridViewTextBoxColumn80")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn80;

        [AccessedThroughProperty("DataGridViewTextBoxColumn81")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn81;

        [AccessedThroughProperty("DataGridViewTextBoxColumn82")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn82;

        [AccessedThroughProperty("DataGridViewTextBoxColumn83")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn83;

        [AccessedThroughProperty("DataGridViewTextBoxColumn84")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn84;

        [AccessedThroughProperty("DataGridViewTextBoxColumn85")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn85;

        [AccessedThroughProperty("DataGridViewTextBoxColumn86")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn86;

        [AccessedThroughProperty("DataGridViewTextBoxColumn87")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn87;

        [AccessedThroughProperty("DataGridViewTextBoxColumn88")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn88;

        [AccessedThroughProperty("DataGridViewTextBoxColumn89")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn89;

        [AccessedThroughProperty("DataGridViewTextBoxColumn90")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn90;

        [AccessedThroughProperty("DataGridViewTextBoxColumn91")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn91;

        [AccessedThroughProperty("DataGridViewTextBoxColumn92")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn92;

        [AccessedThroughProperty("DataGridViewTextBoxColumn93")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn93;

        [AccessedThroughProperty("DataGridViewTextBoxColumn94")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn94;

        [AccessedThroughProperty("DataGridViewTextBoxColumn95")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn95;

        [AccessedThroughProperty("DataGridViewTextBoxColumn96")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn96;

        [AccessedThroughProperty("DataGridViewTextBoxColumn97")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn97;

        [AccessedThroughProperty("DataGridViewTextBoxColumn98")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn98;

        [AccessedThroughProperty("DataGridViewTextBoxColumn99")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn99;

        [AccessedThroughProperty("DataGridViewTextBoxColumn100")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn100;

        [AccessedThroughProperty("DataGridViewTextBoxColumn101")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn101;

        [AccessedThroughProperty("DataGridViewTextBoxColumn102")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn102;

        [AccessedThroughProperty("DataGridViewTextBoxColumn103")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn103;

        [AccessedThroughProperty("DataGridViewTextBoxColumn104")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn104;

        [AccessedThroughProperty("DataGridViewTextBoxColumn105")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn105;

        [AccessedThroughProperty("DataGridViewTextBoxColumn106")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn106;

        [AccessedThroughProperty("DataGridViewTextBoxColumn107")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn107;

        [AccessedThroughProperty("DataGridViewTextBoxColumn108")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn108;

        [AccessedThroughProperty("DataGridViewTextBoxColumn109")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn109;

        [AccessedThroughProperty("DataGridViewTextBoxColumn110")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn110;

        [AccessedThroughProperty("DataGridViewTextBoxColumn111")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn111;

        [AccessedThroughProperty("DataGridViewTextBoxColumn112")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn112;

        [AccessedThroughProperty("DataGridViewTextBoxColumn113")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn113;

        [AccessedThroughProperty("DataGridViewTextBoxColumn114")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn114;

        [AccessedThroughProperty("DataGridViewTextBoxColumn115")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn115;

        [AccessedThroughProperty("DataGridViewTextBoxColumn116")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn116;

        [AccessedThroughProperty("DataGridViewTextBoxColumn117")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn117;

        [AccessedThroughProperty("DataGridViewTextBoxColumn118")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn118;

        [AccessedThroughProperty("DataGridViewTextBoxColumn119")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn119;

        [AccessedThroughProperty("DataGridViewTextBoxColumn120")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn120;

        [AccessedThroughProperty("DataGridViewTextBoxColumn121")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn121;

        [AccessedThroughProperty("DataGridViewTextBoxColumn122")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn122;

        [AccessedThroughProperty("DataGridViewTextBoxColumn123")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn123;

        [AccessedThroughProperty("DataGridViewTextBoxColumn124")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn124;

        [AccessedThroughProperty("DataGridViewTextBoxColumn125")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn125;

        [AccessedThroughProperty("MSOrderRef")]
        private DataGridViewTextBoxColumn _MSOrderRef;

        private System.Data.SqlClient.SqlConnection con4;
        private System.Data.SqlClient.SqlCommand cmd4;
        private System.Data.SqlClient.SqlConnection con5;
        private System.Data.SqlClient.SqlCommand cmd5;
        private bool drag;
        private int mousex;
        private int mousey;
    }
}
