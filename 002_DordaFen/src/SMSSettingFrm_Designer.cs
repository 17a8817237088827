/*
 * Creates the form's controls and binds text boxes to dataset tables.
 */
using Microsoft.VisualBasic.CompilerServices;

namespace DordaFen
{
    public partial class SMSSettingFrm : System.Windows.Forms.Form
    {
        [System.Diagnostics.DebuggerStepThrough()]
        private void InitializeComponent()
        {
            components = new System.ComponentModel.Container();
            System.Windows.Forms.Label SMSSetAPI1Label;
            System.Windows.Forms.Label SMSSetUserNameLabel;
            System.Windows.Forms.Label SMSSetAPI2Label;
            System.Windows.Forms.Label SMSSetPasswordLabel;
            System.Windows.Forms.Label SMSSetAPI3Label;
            System.Windows.Forms.Label SMSSetAPI4Label;
            System.Windows.Forms.Label SMSSetAPI5Label;
            System.Windows.Forms.Label SMSSetWebsiteLabel;
            System.Windows.Forms.Label SMSSettCountryCodeLabel;
            System.Windows.Forms.Label SMSSettCountryCodeLabel1;
            System.Windows.Forms.Label SMSSenderLabel;
            System.Windows.Forms.Label SMSSenderCodeLabel;
            System.Windows.Forms.Label SMSTemplateLabel;
            System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(SMSSettingFrm));
            var DataGridViewCellStyle1 = new System.Windows.Forms.DataGridViewCellStyle();
            var DataGridViewCellStyle2 = new System.Windows.Forms.DataGridViewCellStyle();
            var DataGridViewCellStyle3 = new System.Windows.Forms.DataGridViewCellStyle();
            SMSSettingsTBLBindingNavigator = new System.Windows.Forms.BindingNavigator(components);
            BindingNavigatorAddNewItem = new System.Windows.Forms.ToolStripButton();
            SMSSettingsTBLBindingSource = new System.Windows.Forms.BindingSource(components);
            DordaFenDBDataSet = new DordaFenDBDataSet();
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
            SMSSettingsTBLBindingNavigatorSaveItem = new System.Windows.Forms.ToolStripButton();
            SMSSetAPI1Label = new System.Windows.Forms.Label();
            SMSSetUserNameLabel = new System.Windows.Forms.Label();
            SMSSetAPI2Label = new System.Windows.Forms.Label();
            SMSSetPasswordLabel = new System.Windows.Forms.Label();
            SMSSetAPI3Label = new System.Windows.Forms.Label();
            SMSSetAPI4Label = new System.Windows.Forms.Label();
            SMSSetAPI5Label = new System.Windows.Forms.Label();
            SMSSetWebsiteLabel = new System.Windows.Forms.Label();
            SMSSetAPI1TextBox = new System.Windows.Forms.TextBox();
            SMSSetUserNameTextBox = new System.Windows.Forms.TextBox();
            SMSSetAPI2TextBox = new System.Windows.Forms.TextBox();
            SMSSetPasswordTextBox = new System.Windows.Forms.TextBox();
            SMSSetAPI3TextBox = new System.Windows.Forms.TextBox();
            SMSSetAPI4TextBox = new System.Windows.Forms.TextBox();
            SMSSetAPI5TextBox = new System.Windows.Forms.TextBox();
            SMSSetWebsiteTextBox = new System.Windows.Forms.TextBox();
            SettingsBtn = new System.Windows.Forms.Button();
            SMSBtn = new System.Windows.Forms.Button();
            Panel2 = new System.Windows.Forms.Panel();
            Button5 = new System.Windows.Forms.Button();
            TittleHead = new System.Windows.Forms.Label();
            Button4 = new System.Windows.Forms.Button();
            RectangleShape2 = new Microsoft.VisualBasic.PowerPacks.RectangleShape();
            ShapeContainer1 = new Microsoft.VisualBasic.PowerPacks.ShapeContainer();
            GroupBox1 = new System.Windows.Forms.GroupBox();
            SMSSettCountryCodeTextBox = new System.Windows.Forms.TextBox();
            SMSSettCountryCodeLabel = new System.Windows.Forms.Label();
            SMSSenderCodeLabel = new System.Windows.Forms.Label();
            SMSSenderCodeTextBox = new System.Windows.Forms.TextBox();
            SMSSenderLabel = new System.Windows.Forms.Label();
            SMSSenderTextBox = new System.Windows.Forms.TextBox();
            Panel1 = new System.Windows.Forms.Panel();
            OutBoxBtn = new System.Windows.Forms.Button();
            BulkSmsBtn = new System.Windows.Forms.Button();
            TabControl1 = new System.Windows.Forms.TabControl();
            TabPage1 = new System.Windows.Forms.TabPage();
            LoadNumberBtn = new System.Windows.Forms.Button();
            SendSingleBtn = new System.Windows.Forms.Button();
            MobnoTxt = new System.Windows.Forms.TextBox();
            SMSSettCountryCodeTextBox1 = new System.Windows.Forms.TextBox();
            SMSSettCountryCodeLabel1 = new System.Windows.Forms.Label();
            TabPage2 = new System.Windows.Forms.TabPage();
            CenterTxt = new System.Windows.Forms.TextBox();
            Button11 = new System.Windows.Forms.Button();
            Button8 = new System.Windows.Forms.Button();
            CountryCode = new System.Windows.Forms.TextBox();
            Button9 = new System.Windows.Forms.Button();
            Button2 = new System.Windows.Forms.Button();
            PasswordTxt = new System.Windows.Forms.TextBox();
            UserTxt = new System.Windows.Forms.TextBox();
            Button7 = new System.Windows.Forms.Button();
            Button1 = new System.Windows.Forms.Button();
            SaveBtn = new System.Windows.Forms.Button();
            ComboBox1 = new System.Windows.Forms.ComboBox();
            TabPage3 = new System.Windows.Forms.TabPage();
            TextBox1 = new System.Windows.Forms.TextBox();
            Button10 = new System.Windows.Forms.Button();
            Button6 = new System.Windows.Forms.Button();
            PlayBtn = new System.Windows.Forms.Button();
            LineCountLBL = new System.Windows.Forms.Label();
            Label2 = new System.Windows.Forms.Label();
            Button3 = new System.Windows.Forms.Button();
            TotalCountLBL = new System.Windows.Forms.Label();
            LoadBtn = new System.Windows.Forms.Button();
            ComboBox2 = new System.Windows.Forms.ComboBox();
            LedgerHeadTblDataGridView = new System.Windows.Forms.DataGridView();
            DataGridViewTextBoxColumn2 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn5 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            LedgerHeadTblBindingSource = new System.Windows.Forms.BindingSource(components);
            TabPage4 = new System.Windows.Forms.TabPage();
            SMSStoreTBLDataGridView = new System.Windows.Forms.DataGridView();
            DataGridViewTextBoxColumn3 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn10 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn9 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn11 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            SMSStoreTBLBindingSource = new System.Windows.Forms.BindingSource(components);
            LinkLabel2 = new System.Windows.Forms.LinkLabel();
            LinkLabel1 = new System.Windows.Forms.LinkLabel();
            SMSTempl = new System.Windows.Forms.ComboBox();
            SMSTemplateTBLBindingSource = new System.Windows.Forms.BindingSource(components);
            SMStxt = new System.Windows.Forms.TextBox();
            WebBrowser1 = new System.Windows.Forms.WebBrowser();
            PictureBox1 = new System.Windows.Forms.PictureBox();
            ApiLindSentTxt = new System.Windows.Forms.TextBox();
            DateTimePicker1 = new System.Windows.Forms.DateTimePicker();
            PartyName = new System.Windows.Forms.TextBox();
            Label1 = new System.Windows.Forms.Label();
            AutoSMSsendTimer = new System.Windows.Forms.Timer(components);
            SMSSettingsTBLTableAdapter = new DordaFenDBDataSetTableAdapters.SMSSettingsTBLTableAdapter();
            TableAdapterManager = new DordaFenDBDataSetTableAdapters.TableAdapterManager();
            SMSMobNo = new System.Windows.Forms.TextBox();
            SMSConCode = new System.Windows.Forms.TextBox();
            LedgerHeadTblTableAdapter = new DordaFenDBDataSetTableAdapters.LedgerHeadTblTableAdapter();
            BulkSMSTimer = new System.Windows.Forms.Timer(components);
            SMSSettCountryCodeTextBox2 = new System.Windows.Forms.TextBox();
            AutoCloseTimer = new System.Windows.Forms.Timer(components);
            AutoCloseLbl = new System.Windows.Forms.Label();
            SMSStoreTBLTableAdapter = new DordaFenDBDataSetTableAdapters.SMSStoreTBLTableAdapter();
            SMSTemplateTBLTableAdapter = new DordaFenDBDataSetTableAdapters.SMSTemplateTBLTableAdapter();
            SMSTemplateLabel = new System.Windows.Forms.Label();
            SMSTemplateTextBox = new System.Windows.Forms.TextBox();
            Timer1 = new System.Windows.Forms.Timer(components);
            ((System.ComponentModel.ISupportInitialize)SMSSettingsTBLBindingNavigator).BeginInit();
            SMSSettingsTBLBindingNavigator.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)SMSSettingsTBLBindingSource).BeginInit();
            ((System.ComponentModel.ISupportInitialize)DordaFenDBDataSet).BeginInit();
            Panel2.SuspendLayout();
            GroupBox1.SuspendLayout();
            Panel1.SuspendLayout();
            TabControl1.SuspendLayout();
            TabPage1.SuspendLayout();
            TabPage2.SuspendLayout();
            TabPage3.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)LedgerHeadTblDataGridView).BeginInit();
            ((System.ComponentModel.ISupportInitialize)LedgerHeadTblBindingSource).BeginInit();
            TabPage4.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)SMSStoreTBLDataGridView).BeginInit();
            ((System.ComponentModel.ISupportInitialize)SMSStoreTBLBindingSource).BeginInit();
            ((System.ComponentModel.ISupportInitialize)SMSTemplateTBLBindingSource).BeginInit();
            ((System.ComponentModel.ISupportInitialize)PictureBox1).BeginInit();
            SuspendLayout();
            // 
            // SMSSetAPI1Label
            // 
            SMSSetAPI1Label.AutoSize = true;
            SMSSetAPI1Label.Location = new System.Drawing.Point(41, 48);
            SMSSetAPI1Label.Name = "SMSSetAPI1Label";
            SMSSetAPI1Label.Size = new System.Drawing.Size(75, 13);
            SMSSetAPI1Label.TabIndex = 2;
            SMSSetAPI1Label.Text = "SMSSet API1:";
            // 
            // SMSSetUserNameLabel
            // 
            SMSSetUserNameLabel.AutoSize = true;
            SMSSetUserNameLabel.Location = new System.Drawing.Point(11, 74);
            SMSSetUserNameLabel.Name = "SMSSetUserNameLabel";
            SMSSetUserNameLabel.Size = new System.Drawing.Size(105, 13);
            SMSSetUserNameLabel.TabIndex = 4;
            SMSSetUserNameLabel.Text = "SMSSet User Name:";
            // 
            // SMSSetAPI2Label
            // 
            SMSSetAPI2Label.AutoSize = true;
            SMSSetAPI2Label.Location = new System.Drawing.Point(41, 100);
            SMSSetAPI2Label.Name = "SMSSetAPI2Label";
            SMSSetAPI2Label.Size = new System.Drawing.Size(75, 13);
            SMSSetAPI2Label.TabIndex = 6;
            SMSSetAPI2Label.Text = "SMSSet API2:";
            // 
            // SMSSetPasswordLabel
            // 
            SMSSetPasswordLabel.AutoSize = true;
            SMSSetPasswordLabel.Location = new System.Drawing.Point(18, 126);
            SMSSetPasswordLabel.Name = "SMSSetPasswordLabel";
            SMSSetPasswordLabel.Size = new System.Drawing.Size(98, 13);
            SMSSetPasswordLabel.TabIndex = 8;
            SMSSetPasswordLabel.Text = "SMSSet Password:";
            // 
            // SMSSetAPI3Label
            // 
            SMSSetAPI3Label.AutoSize = true;
            SMSSetAPI3Label.Location = new System.Drawing.Point(41, 152);
            SMSSetAPI3Label.Name = "SMSSetAPI3Label";
            SMSSetAPI3Label.Size = new System.Drawing.Size(75, 13);
            SMSSetAPI3Label.TabIndex = 10;
            SMSSetAPI3Label.Text = "SMSSet API3:";
            // 
            // SMSSetAPI4Label
            // 
            SMSSetAPI4Label.AutoSize = true;
            SMSSetAPI4Label.Location = new System.Drawing.Point(41, 178);
            SMSSetAPI4Label.Name = "SMSSetAPI4Label";
            SMSSetAPI4Label.Size = new System.Drawing.Size(75, 13);
            SMSSetAPI4Label.TabIndex = 12;
            SMSSetAPI4Label.Text = "SMSSet API4:";
            // 
            // SMSSetAPI5Label
            // 
            SMSSetAPI5Label.AutoSize = true;
            SMSSetAPI5Label.Location = new System.Drawing.Point(41, 204);
            SMSSetAPI5Label.Name = "SMSSetAPI5Label";
            SMSSetAPI5Label.Size = new System.Drawing.Size(75, 13);
            SMSSetAPI5Label.TabIndex = 14;
            SMSSetAPI5Label.Text = "SMSSet API5:";
            // 
            // SMSSetWebsiteLabel
            // 
            SMSSetWebsiteLabel.AutoSize = true;
            SMSSetWebsiteLabel.Location = new System.Drawing.Point(25, 22);
            SMSSetWebsiteLabel.Name = "SMSSetWebsiteLabel";
            SMSSetWebsiteLabel.Size = new System.Drawing.Size(91, 13);
            SMSSetWebsiteLabel.TabIndex = 16;
            SMSSetWebsiteLabel.Text = "SMSSet Website:";
            // 
            // SMSSettingsTBLBindingNavigator
            // 
            SMSSettingsTBLBindingNavigator.AddNewItem = BindingNavigatorAddNewItem;
            SMSSettingsTBLBindingNavigator.BindingSource = SMSSettingsTBLBindingSource;
            SMSSettingsTBLBindingNavigator.CountItem = BindingNavigatorCountItem;
            SMSSettingsTBLBindingNavigator.DeleteItem = BindingNavigatorDeleteItem;
            SMSSettingsTBLBindingNavigator.ImageScalingSize = new System.Drawing.Size(20, 20);
            SMSSettingsTBLBindingNavigator.Items.AddRange(new System.Windows.Forms.ToolStripItem[] { BindingNavigatorMoveFirstItem, BindingNavigatorMovePreviousItem, BindingNavigatorSeparator, BindingNavigatorPositionItem, BindingNavigatorCountItem, BindingNavigatorSeparator1, BindingNavigatorMoveNextItem, BindingNavigatorMoveLastItem, BindingNavigatorSeparator2, BindingNavigatorAddNewItem, BindingNavigatorDeleteItem, SMSSettingsTBLBindingNavigatorSaveItem });
            SMSSettingsTBLBindingNavigator.Location = new System.Drawing.Point(0, 0);
            SMSSettingsTBLBindingNavigator.MoveFirstItem = BindingNavigatorMoveFirstItem;
            SMSSettingsTBLBindingNavigator.MoveLastItem = BindingNavigatorMoveLastItem;
            SMSSettingsTBLBindingNavigator.MoveNextItem = BindingNavigatorMoveNextItem;
            SMSSettingsTBLBindingNavigator.MovePreviousItem = BindingNavigatorMovePreviousItem;
            SMSSettingsTBLBindingNavigator.Name = "SMSSettingsTBLBindingNavigator";
            SMSSettingsTBLBindingNavigator.PositionItem = BindingNavigatorPositionItem;
            SMSSettingsTBLBindingNavigator.Size = new System.Drawing.Size(800, 25);
            SMSSettingsTBLBindingNavigator.TabIndex = 1;
            SMSSettingsTBLBindingNavigator.Text = "BindingNavigator1";
            SMSSettingsTBLBindingNavigator.Visible = false;
            // 
            // BindingNavigatorAddNewItem
            // 
            BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            BindingNavigatorAddNewItem.Image = (System.Drawing.Image)resources.GetObject("BindingNavigatorAddNewItem.Image");
            BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem";
            BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = true;
            BindingNavigatorAddNewItem.Size = new System.Drawing.Size(24, 22);
            BindingNavigatorAddNewItem.Text = "Add new";
            // 
            // SMSSettingsTBLBindingSource
            // 
            SMSSettingsTBLBindingSource.DataMember = "SMSSettingsTBL";
            SMSSettingsTBLBindingSource.DataSource = DordaFenDBDataSet;
            // 
            // DordaFenDBDataSet
            // 
            DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet";
            DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema;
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
            BindingNavigatorDeleteItem.Size = new System.Drawing.Size(24, 22);
            BindingNavigatorDeleteItem.Text = "Delete";
            // 
            // BindingNavigatorMoveFirstItem
            // 
            BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            BindingNavigatorMoveFirstItem.Image = (System.Drawing.Image)resources.GetObject("BindingNavigatorMoveFirstItem.Image");
            BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem";
            BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = true;
            BindingNavigatorMoveFirstItem.Size = new System.Drawing.Size(24, 22);
            BindingNavigatorMoveFirstItem.Text = "Move first";
            // 
            // BindingNavigatorMovePreviousItem
            // 
            BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            BindingNavigatorMovePreviousItem.Image = (System.Drawing.Image)resources.GetObject("BindingNavigatorMovePreviousItem.Image");
            BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem";
            BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = true;
            BindingNavigatorMovePreviousItem.Size = new System.Drawing.Size(24, 22);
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
            BindingNavigatorPositionItem.Font = new System.Drawing.Font("Segoe UI", 9F);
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
            BindingNavigatorMoveNextItem.Size = new System.Drawing.Size(24, 22);
            BindingNavigatorMoveNextItem.Text = "Move next";
            // 
            // BindingNavigatorMoveLastItem
            // 
            BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            BindingNavigatorMoveLastItem.Image = (System.Drawing.Image)resources.GetObject("BindingNavigatorMoveLastItem.Image");
            BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem";
            BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = true;
            BindingNavigatorMoveLastItem.Size = new System.Drawing.Size(24, 22);
            BindingNavigatorMoveLastItem.Text = "Move last";
            // 
            // BindingNavigatorSeparator2
            // 
            BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2";
            BindingNavigatorSeparator2.Size = new System.Drawing.Size(6, 25);
            // 
            // SMSSettingsTBLBindingNavigatorSaveItem
            // 
            SMSSettingsTBLBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            SMSSettingsTBLBindingNavigatorSaveItem.Image = (System.Drawing.Image)resources.GetObject("SMSSettingsTBLBindingNavigatorSaveItem.Image");
            SMSSettingsTBLBindingNavigatorSaveItem.Name = "SMSSettingsTBLBindingNavigatorSaveItem";
            SMSSettingsTBLBindingNavigatorSaveItem.Size = new System.Drawing.Size(24, 22);
            SMSSettingsTBLBindingNavigatorSaveItem.Text = "Save Data";
            // 
            // SMSSetAPI1TextBox
            // 
            SMSSetAPI1TextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", SMSSettingsTBLBindingSource, "SMSSetAPI1", true));
            SMSSetAPI1TextBox.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F);
            SMSSetAPI1TextBox.Location = new System.Drawing.Point(122, 45);
            SMSSetAPI1TextBox.Name = "SMSSetAPI1TextBox";
            SMSSetAPI1TextBox.Size = new System.Drawing.Size(206, 22);
            SMSSetAPI1TextBox.TabIndex = 3;
            // 
            // SMSSetUserNameTextBox
            // 
            SMSSetUserNameTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", SMSSettingsTBLBindingSource, "SMSSetUserName", true));
            SMSSetUserNameTextBox.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F);
            SMSSetUserNameTextBox.Location = new System.Drawing.Point(122, 71);
            SMSSetUserNameTextBox.Name = "SMSSetUserNameTextBox";
            SMSSetUserNameTextBox.Size = new System.Drawing.Size(206, 22);
            SMSSetUserNameTextBox.TabIndex = 5;
            // 
            // SMSSetAPI2TextBox
            // 
            SMSSetAPI2TextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", SMSSettingsTBLBindingSource, "SMSSetAPI2", true));
            SMSSetAPI2TextBox.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F);
            SMSSetAPI2TextBox.Location = new System.Drawing.Point(122, 97);
            SMSSetAPI2TextBox.Name = "SMSSetAPI2TextBox";
            SMSSetAPI2TextBox.Size = new System.Drawing.Size(206, 22);
            SMSSetAPI2TextBox.TabIndex = 7;
            // 
            // SMSSetPasswordTextBox
            // 
            SMSSetPasswordTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", SMSSettingsTBLBindingSource, "SMSSetPassword", true));
            SMSSetPasswordTextBox.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F);
            SMSSetPasswordTextBox.Location = new System.Drawing.Point(122, 123);
            SMSSetPasswordTextBox.Name = "SMSSetPasswordTextBox";
            SMSSetPasswordTextBox.Size = new System.Drawing.Size(206, 22);
            SMSSetPasswordTextBox.TabIndex = 9;
            // 
            // SMSSetAPI3TextBox
            // 
            SMSSetAPI3TextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", SMSSettingsTBLBindingSource, "SMSSetAPI3", true));
            SMSSetAPI3TextBox.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F);
            SMSSetAPI3TextBox.Location = new System.Drawing.Point(122, 149);
            SMSSetAPI3TextBox.Name = "SMSSetAPI3TextBox";
            SMSSetAPI3TextBox.Size = new System.Drawing.Size(206, 22);
            SMSSetAPI3TextBox.TabIndex = 11;
            // 
            // SMSSetAPI4TextBox
            // 
            SMSSetAPI4TextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", SMSSettingsTBLBindingSource, "SMSSetAPI4", true));
            SMSSetAPI4TextBox.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F);
            SMSSetAPI4TextBox.Location = new System.Drawing.Point(122, 175);
            SMSSetAPI4TextBox.Name = "SMSSetAPI4TextBox";
            SMSSetAPI4TextBox.Size = new System.Drawing.Size(206, 22);
            SMSSetAPI4TextBox.TabIndex = 13;
            // 
            // SMSSetAPI5TextBox
            // 
            SMSSetAPI5TextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", SMSSettingsTBLBindingSource, "SMSSetAPI5", true));
            SMSSetAPI5TextBox.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F);
            SMSSetAPI5TextBox.Location = new System.Drawing.Point(122, 201);
            SMSSetAPI5TextBox.Name = "SMSSetAPI5TextBox";
            SMSSetAPI5TextBox.Size = new System.Drawing.Size(206, 22);
            SMSSetAPI5TextBox.TabIndex = 15;
            // 
            // SMSSetWebsiteTextBox
            // 
            SMSSetWebsiteTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", SMSSettingsTBLBindingSource, "SMSSetWebsite", true));
            SMSSetWebsiteTextBox.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F);
            SMSSetWebsiteTextBox.Location = new System.Drawing.Point(122, 19);
            SMSSetWebsiteTextBox.Name = "SMSSetWebsiteTextBox";
            SMSSetWebsiteTextBox.Size = new System.Drawing.Size(206, 22);
            SMSSetWebsiteTextBox.TabIndex = 17;
            // 
            // SettingsBtn
            // 
            SettingsBtn.BackColor = System.Drawing.Color.Teal;
            SettingsBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            SettingsBtn.FlatAppearance.BorderColor = System.Drawing.Color.White;
            SettingsBtn.FlatAppearance.BorderSize = 0;
            SettingsBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod;
            SettingsBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            SettingsBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            SettingsBtn.Font = new System.Drawing.Font("Arial", 8.25F);
            SettingsBtn.ForeColor = System.Drawing.Color.White;
            SettingsBtn.Image = (System.Drawing.Image)resources.GetObject("SettingsBtn.Image");
            SettingsBtn.ImageAlign = System.Drawing.ContentAlignment.TopCenter;
            SettingsBtn.Location = new System.Drawing.Point(1, 181);
            SettingsBtn.Name = "SettingsBtn";
            SettingsBtn.Size = new System.Drawing.Size(69, 60);
            SettingsBtn.TabIndex = 395;
            SettingsBtn.Text = "Settings";
            SettingsBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter;
            SettingsBtn.UseVisualStyleBackColor = false;
            // 
            // SMSBtn
            // 
            SMSBtn.BackColor = System.Drawing.Color.Teal;
            SMSBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            SMSBtn.FlatAppearance.BorderColor = System.Drawing.Color.White;
            SMSBtn.FlatAppearance.BorderSize = 0;
            SMSBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod;
            SMSBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            SMSBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            SMSBtn.Font = new System.Drawing.Font("Arial", 8.25F);
            SMSBtn.ForeColor = System.Drawing.Color.White;
            SMSBtn.Image = (System.Drawing.Image)resources.GetObject("SMSBtn.Image");
            SMSBtn.ImageAlign = System.Drawing.ContentAlignment.TopCenter;
            SMSBtn.Location = new System.Drawing.Point(1, 1);
            SMSBtn.Name = "SMSBtn";
            SMSBtn.Size = new System.Drawing.Size(69, 60);
            SMSBtn.TabIndex = 394;
            SMSBtn.Text = "Single SMS";
            SMSBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter;
            SMSBtn.UseVisualStyleBackColor = false;
            // 
            // Panel2
            // 
            Panel2.BackColor = System.Drawing.Color.Teal;
            Panel2.Controls.Add(Button5);
            Panel2.Controls.Add(TittleHead);
            Panel2.Controls.Add(Button4);
            Panel2.Dock = System.Windows.Forms.DockStyle.Top;
            Panel2.Location = new System.Drawing.Point(0, 0);
            Panel2.Name = "Panel2";
            Panel2.Size = new System.Drawing.Size(828, 45);
            Panel2.TabIndex = 396;
            // 
            // Button5
            // 
            Button5.BackColor = System.Drawing.Color.Teal;
            Button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            Button5.FlatAppearance.BorderColor = System.Drawing.Color.White;
            Button5.FlatAppearance.BorderSize = 0;
            Button5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod;
            Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button5.Font = new System.Drawing.Font("Arial", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Conversions.ToByte(0));
            Button5.ForeColor = System.Drawing.Color.White;
            Button5.Image = (System.Drawing.Image)resources.GetObject("Button5.Image");
            Button5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button5.Location = new System.Drawing.Point(11, 4);
            Button5.Name = "Button5";
            Button5.Size = new System.Drawing.Size(42, 36);
            Button5.TabIndex = 190;
            Button5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button5.UseVisualStyleBackColor = false;
            // 
            // TittleHead
            // 
            TittleHead.AutoSize = true;
            TittleHead.BackColor = System.Drawing.Color.Transparent;
            TittleHead.Font = new System.Drawing.Font("Arial", 15.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Conversions.ToByte(0));
            TittleHead.ForeColor = System.Drawing.Color.White;
            TittleHead.Location = new System.Drawing.Point(60, 12);
            TittleHead.Name = "TittleHead";
            TittleHead.Size = new System.Drawing.Size(55, 24);
            TittleHead.TabIndex = 45;
            TittleHead.Text = "SMS";
            TittleHead.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            // 
            // Button4
            // 
            Button4.BackColor = System.Drawing.Color.Teal;
            Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            Button4.Dock = System.Windows.Forms.DockStyle.Right;
            Button4.FlatAppearance.BorderColor = System.Drawing.Color.White;
            Button4.FlatAppearance.BorderSize = 0;
            Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
            Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button4.Font = new System.Drawing.Font("Arial", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Conversions.ToByte(0));
            Button4.ForeColor = System.Drawing.Color.White;
            Button4.Location = new System.Drawing.Point(724, 0);
            Button4.Name = "Button4";
            Button4.Size = new System.Drawing.Size(104, 45);
            Button4.TabIndex = 41;
            Button4.Text = "X";
            Button4.UseVisualStyleBackColor = false;
            // 
            // RectangleShape2
            // 
            RectangleShape2.BackColor = System.Drawing.Color.Transparent;
            RectangleShape2.BorderColor = System.Drawing.Color.Teal;
            RectangleShape2.BorderWidth = 6;
            RectangleShape2.Location = new System.Drawing.Point(1222, 404);
            RectangleShape2.Name = "RectangleShape2";
            RectangleShape2.Size = new System.Drawing.Size(310, 18);
            // 
            // ShapeContainer1
            // 
            ShapeContainer1.Location = new System.Drawing.Point(0, 0);
            ShapeContainer1.Margin = new System.Windows.Forms.Padding(0);
            ShapeContainer1.Name = "ShapeContainer1";
            ShapeContainer1.Shapes.AddRange(new Microsoft.VisualBasic.PowerPacks.Shape[] { RectangleShape2 });
            ShapeContainer1.Size = new System.Drawing.Size(828, 555);
            ShapeContainer1.TabIndex = 397;
            ShapeContainer1.TabStop = false;
            // 
            // GroupBox1
            // 
            GroupBox1.Controls.Add(SMSSenderCodeLabel);
            GroupBox1.Controls.Add(SMSSenderCodeTextBox);
            GroupBox1.Controls.Add(SMSSenderLabel);
            GroupBox1.Controls.Add(SMSSenderTextBox);
            GroupBox1.Controls.Add(SMSSettCountryCodeLabel);
            GroupBox1.Controls.Add(SMSSettCountryCodeTextBox);
            GroupBox1.Controls.Add(SMSSetWebsiteLabel);
            GroupBox1.Controls.Add(SMSSetWebsiteTextBox);
            GroupBox1.Controls.Add(SMSSetAPI5Label);
            GroupBox1.Controls.Add(SMSSetAPI5TextBox);
            GroupBox1.Controls.Add(SMSSetAPI4Label);
            GroupBox1.Controls.Add(SMSSetAPI4TextBox);
            GroupBox1.Controls.Add(SMSSetAPI3Label);
            GroupBox1.Controls.Add(SMSSetAPI3TextBox);
            GroupBox1.Controls.Add(SMSSetPasswordLabel);
            GroupBox1.Controls.Add(SMSSetPasswordTextBox);
            GroupBox1.Controls.Add(SMSSetAPI2Label);
            GroupBox1.Controls.Add(SMSSetAPI2TextBox);
            GroupBox1.Controls.Add(SMSSetUserNameLabel);
            GroupBox1.Controls.Add(SMSSetUserNameTextBox);
            GroupBox1.Controls.Add(SMSSetAPI1Label);
            GroupBox1.Controls.Add(SMSSetAPI1TextBox);
            GroupBox1.Location = new System.Drawing.Point(1104, 107);
            GroupBox1.Name = "GroupBox1";
            GroupBox1.Size = new System.Drawing.Size(124, 19);
            GroupBox1.TabIndex = 398;
            GroupBox1.TabStop = false;
            GroupBox1.Text = "GroupBox1";
            // 
            // SMSSettCountryCodeTextBox
            // 
            SMSSettCountryCodeTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", SMSSettingsTBLBindingSource, "SMSSettCountryCode", true));
            SMSSettCountryCodeTextBox.Location = new System.Drawing.Point(122, 241);
            SMSSettCountryCodeTextBox.Name = "SMSSettCountryCodeTextBox";
            SMSSettCountryCodeTextBox.Size = new System.Drawing.Size(206, 20);
            SMSSettCountryCodeTextBox.TabIndex = 18;
            // 
            // SMSSettCountryCodeLabel
            // 
            SMSSettCountryCodeLabel.AutoSize = true;
            SMSSettCountryCodeLabel.Location = new System.Drawing.Point(-3, 244);
            SMSSettCountryCodeLabel.Name = "SMSSettCountryCodeLabel";
            SMSSettCountryCodeLabel.Size = new System.Drawing.Size(119, 13);
            SMSSettCountryCodeLabel.TabIndex = 17;
            SMSSettCountryCodeLabel.Text = "SMSSett Country Code:";
            // 
            // SMSSenderCodeLabel
            // 
            SMSSenderCodeLabel.AutoSize = true;
            SMSSenderCodeLabel.Location = new System.Drawing.Point(21, 311);
            SMSSenderCodeLabel.Name = "SMSSenderCodeLabel";
            SMSSenderCodeLabel.Size = new System.Drawing.Size(95, 13);
            SMSSenderCodeLabel.TabIndex = 20;
            SMSSenderCodeLabel.Text = "SMSSender Code:";
            // 
            // SMSSenderCodeTextBox
            // 
            SMSSenderCodeTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", SMSSettingsTBLBindingSource, "SMSSenderCode", true));
            SMSSenderCodeTextBox.Location = new System.Drawing.Point(122, 308);
            SMSSenderCodeTextBox.Name = "SMSSenderCodeTextBox";
            SMSSenderCodeTextBox.Size = new System.Drawing.Size(206, 20);
            SMSSenderCodeTextBox.TabIndex = 21;
            // 
            // SMSSenderLabel
            // 
            SMSSenderLabel.AutoSize = true;
            SMSSenderLabel.Location = new System.Drawing.Point(49, 279);
            SMSSenderLabel.Name = "SMSSenderLabel";
            SMSSenderLabel.Size = new System.Drawing.Size(67, 13);
            SMSSenderLabel.TabIndex = 18;
            SMSSenderLabel.Text = "SMSSender:";
            // 
            // SMSSenderTextBox
            // 
            SMSSenderTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", SMSSettingsTBLBindingSource, "SMSSender", true));
            SMSSenderTextBox.Location = new System.Drawing.Point(122, 276);
            SMSSenderTextBox.Name = "SMSSenderTextBox";
            SMSSenderTextBox.Size = new System.Drawing.Size(206, 20);
            SMSSenderTextBox.TabIndex = 19;
            // 
            // Panel1
            // 
            Panel1.BackColor = System.Drawing.Color.Teal;
            Panel1.Controls.Add(OutBoxBtn);
            Panel1.Controls.Add(BulkSmsBtn);
            Panel1.Controls.Add(SettingsBtn);
            Panel1.Controls.Add(SMSBtn);
            Panel1.Location = new System.Drawing.Point(-1, 43);
            Panel1.Name = "Panel1";
            Panel1.Size = new System.Drawing.Size(70, 534);
            Panel1.TabIndex = 399;
            // 
            // OutBoxBtn
            // 
            OutBoxBtn.BackColor = System.Drawing.Color.Teal;
            OutBoxBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            OutBoxBtn.FlatAppearance.BorderColor = System.Drawing.Color.White;
            OutBoxBtn.FlatAppearance.BorderSize = 0;
            OutBoxBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod;
            OutBoxBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            OutBoxBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            OutBoxBtn.Font = new System.Drawing.Font("Arial", 8.25F);
            OutBoxBtn.ForeColor = System.Drawing.Color.White;
            OutBoxBtn.Image = (System.Drawing.Image)resources.GetObject("OutBoxBtn.Image");
            OutBoxBtn.ImageAlign = System.Drawing.ContentAlignment.TopCenter;
            OutBoxBtn.Location = new System.Drawing.Point(1, 121);
            OutBoxBtn.Name = "OutBoxBtn";
            OutBoxBtn.Size = new System.Drawing.Size(69, 60);
            OutBoxBtn.TabIndex = 397;
            OutBoxBtn.Text = "Out Box";
            OutBoxBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter;
            OutBoxBtn.UseVisualStyleBackColor = false;
            // 
            // BulkSmsBtn
            // 
            BulkSmsBtn.BackColor = System.Drawing.Color.Teal;
            BulkSmsBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            BulkSmsBtn.FlatAppearance.BorderColor = System.Drawing.Color.White;
            BulkSmsBtn.FlatAppearance.BorderSize = 0;
            BulkSmsBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod;
            BulkSmsBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            BulkSmsBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            BulkSmsBtn.Font = new System.Drawing.Font("Arial", 8.25F);
            BulkSmsBtn.ForeColor = System.Drawing.Color.White;
            BulkSmsBtn.Image = (System.Drawing.Image)resources.GetObject("BulkSmsBtn.Image");
            BulkSmsBtn.ImageAlign = System.Drawing.ContentAlignment.TopCenter;
            BulkSmsBtn.Location = new System.Drawing.Point(1, 61);
            BulkSmsBtn.Name = "BulkSmsBtn";
            BulkSmsBtn.Size = new System.Drawing.Size(69, 60);
            BulkSmsBtn.TabIndex = 396;
            BulkSmsBtn.Text = "Bulk SMS";
            BulkSmsBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter;
            BulkSmsBtn.UseVisualStyleBackColor = false;
            // 
            // TabControl1
            // 
            TabControl1.Appearance = System.Windows.Forms.TabAppearance.FlatButtons;
            TabControl1.Controls.Add(TabPage1);
            TabControl1.Controls.Add(TabPage2);
            TabControl1.Controls.Add(TabPage3);
            TabControl1.Controls.Add(TabPage4);
            TabControl1.Location = new System.Drawing.Point(73, 22);
            TabControl1.Name = "TabControl1";
            TabControl1.SelectedIndex = 0;
            TabControl1.Size = new System.Drawing.Size(323, 527);
            TabControl1.TabIndex = 400;
            // 
            // TabPage1
            // 
            TabPage1.AutoScroll = true;
            TabPage1.Controls.Add(LoadNumberBtn);
            TabPage1.Controls.Add(SendSingleBtn);
            TabPage1.Controls.Add(MobnoTxt);
            TabPage1.Controls.Add(SMSSettCountryCodeTextBox1);
            TabPage1.Location = new System.Drawing.Point(4, 25);
            TabPage1.Name = "TabPage1";
            TabPage1.Padding = new System.Windows.Forms.Padding(3);
            TabPage1.Size = new System.Drawing.Size(315, 498);
            TabPage1.TabIndex = 0;
            TabPage1.Text = "TabPage1";
            TabPage1.UseVisualStyleBackColor = true;
            // 
            // LoadNumberBtn
            // 
            LoadNumberBtn.BackColor = System.Drawing.Color.Teal;
            LoadNumberBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            LoadNumberBtn.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            LoadNumberBtn.FlatAppearance.BorderSize = 0;
            LoadNumberBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
            LoadNumberBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            LoadNumberBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            LoadNumberBtn.Font = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Conversions.ToByte(0));
            LoadNumberBtn.ForeColor = System.Drawing.Color.White;
            LoadNumberBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft;
            LoadNumberBtn.Location = new System.Drawing.Point(243, 211);
            LoadNumberBtn.Name = "LoadNumberBtn";
            LoadNumberBtn.Size = new System.Drawing.Size(60, 22);
            LoadNumberBtn.TabIndex = 404;
            LoadNumberBtn.Text = "Load";
            LoadNumberBtn.TextAlign = System.Drawing.ContentAlignment.TopCenter;
            LoadNumberBtn.UseVisualStyleBackColor = false;
            // 
            // SendSingleBtn
            // 
            SendSingleBtn.BackColor = System.Drawing.Color.Teal;
            SendSingleBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            SendSingleBtn.FlatAppearance.BorderColor = System.Drawing.Color.White;
            SendSingleBtn.FlatAppearance.BorderSize = 0;
            SendSingleBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod;
            SendSingleBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            SendSingleBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            SendSingleBtn.Font = new System.Drawing.Font("Microsoft Sans Serif", 12F);
            SendSingleBtn.ForeColor = System.Drawing.Color.White;
            SendSingleBtn.Image = (System.Drawing.Image)resources.GetObject("SendSingleBtn.Image");
            SendSingleBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft;
            SendSingleBtn.Location = new System.Drawing.Point(79, 252);
            SendSingleBtn.Name = "SendSingleBtn";
            SendSingleBtn.Size = new System.Drawing.Size(150, 31);
            SendSingleBtn.TabIndex = 403;
            SendSingleBtn.Text = "         Send SMS";
            SendSingleBtn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            SendSingleBtn.UseVisualStyleBackColor = false;
            // 
            // MobnoTxt
            // 
            MobnoTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            MobnoTxt.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F);
            MobnoTxt.Location = new System.Drawing.Point(64, 211);
            MobnoTxt.Name = "MobnoTxt";
            MobnoTxt.Size = new System.Drawing.Size(180, 22);
            MobnoTxt.TabIndex = 395;
            // 
            // SMSSettCountryCodeTextBox1
            // 
            SMSSettCountryCodeTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            SMSSettCountryCodeTextBox1.DataBindings.Add(new System.Windows.Forms.Binding("Text", SMSSettingsTBLBindingSource, "SMSSettCountryCode", true));
            SMSSettCountryCodeTextBox1.Enabled = false;
            SMSSettCountryCodeTextBox1.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Conversions.ToByte(0));
            SMSSettCountryCodeTextBox1.Location = new System.Drawing.Point(10, 211);
            SMSSettCountryCodeTextBox1.Name = "SMSSettCountryCodeTextBox1";
            SMSSettCountryCodeTextBox1.Size = new System.Drawing.Size(55, 22);
            SMSSettCountryCodeTextBox1.TabIndex = 402;
            // 
            // SMSSettCountryCodeLabel1
            // 
            SMSSettCountryCodeLabel1.AutoSize = true;
            SMSSettCountryCodeLabel1.Location = new System.Drawing.Point(1054, 447);
            SMSSettCountryCodeLabel1.Name = "SMSSettCountryCodeLabel1";
            SMSSettCountryCodeLabel1.Size = new System.Drawing.Size(119, 13);
            SMSSettCountryCodeLabel1.TabIndex = 0;
            SMSSettCountryCodeLabel1.Text = "SMSSett Country Code:";
            // 
            // TabPage2
            // 
            TabPage2.Controls.Add(CenterTxt);
            TabPage2.Controls.Add(Button11);
            TabPage2.Controls.Add(Button8);
            TabPage2.Controls.Add(CountryCode);
            TabPage2.Controls.Add(Button9);
            TabPage2.Controls.Add(Button2);
            TabPage2.Controls.Add(PasswordTxt);
            TabPage2.Controls.Add(UserTxt);
            TabPage2.Controls.Add(Button7);
            TabPage2.Controls.Add(Button1);
            TabPage2.Controls.Add(SaveBtn);
            TabPage2.Controls.Add(ComboBox1);
            TabPage2.Location = new System.Drawing.Point(4, 25);
            TabPage2.Name = "TabPage2";
            TabPage2.Padding = new System.Windows.Forms.Padding(3);
            TabPage2.Size = new System.Drawing.Size(315, 498);
            TabPage2.TabIndex = 1;
            TabPage2.Text = "TabPage2";
            TabPage2.UseVisualStyleBackColor = true;
            // 
            // CenterTxt
            // 
            CenterTxt.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F);
            CenterTxt.Location = new System.Drawing.Point(105, 216);
            CenterTxt.Name = "CenterTxt";
            CenterTxt.Size = new System.Drawing.Size(195, 22);
            CenterTxt.TabIndex = 404;
            // 
            // Button11
            // 
            Button11.BackColor = System.Drawing.Color.Teal;
            Button11.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button11.FlatAppearance.BorderSize = 0;
            Button11.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            Button11.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button11.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Conversions.ToByte(0));
            Button11.ForeColor = System.Drawing.Color.White;
            Button11.Location = new System.Drawing.Point(13, 216);
            Button11.Name = "Button11";
            Button11.Size = new System.Drawing.Size(92, 22);
            Button11.TabIndex = 403;
            Button11.Text = "Center";
            Button11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button11.UseVisualStyleBackColor = false;
            // 
            // Button8
            // 
            Button8.BackColor = System.Drawing.Color.Teal;
            Button8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            Button8.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button8.FlatAppearance.BorderSize = 0;
            Button8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
            Button8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button8.Font = new System.Drawing.Font("Microsoft Sans Serif", 12F);
            Button8.ForeColor = System.Drawing.Color.White;
            Button8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button8.Location = new System.Drawing.Point(13, 308);
            Button8.Name = "Button8";
            Button8.Size = new System.Drawing.Size(100, 29);
            Button8.TabIndex = 402;
            Button8.Text = "Buy Credit";
            Button8.UseVisualStyleBackColor = false;
            // 
            // CountryCode
            // 
            CountryCode.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F);
            CountryCode.Location = new System.Drawing.Point(105, 187);
            CountryCode.Name = "CountryCode";
            CountryCode.Size = new System.Drawing.Size(195, 22);
            CountryCode.TabIndex = 401;
            // 
            // Button9
            // 
            Button9.BackColor = System.Drawing.Color.Teal;
            Button9.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button9.FlatAppearance.BorderSize = 0;
            Button9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            Button9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button9.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Conversions.ToByte(0));
            Button9.ForeColor = System.Drawing.Color.White;
            Button9.Location = new System.Drawing.Point(13, 187);
            Button9.Name = "Button9";
            Button9.Size = new System.Drawing.Size(92, 22);
            Button9.TabIndex = 400;
            Button9.Text = "Country Code";
            Button9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button9.UseVisualStyleBackColor = false;
            // 
            // Button2
            // 
            Button2.BackColor = System.Drawing.Color.Teal;
            Button2.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button2.FlatAppearance.BorderSize = 0;
            Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button2.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Conversions.ToByte(0));
            Button2.ForeColor = System.Drawing.Color.White;
            Button2.Location = new System.Drawing.Point(13, 276);
            Button2.Name = "Button2";
            Button2.Size = new System.Drawing.Size(92, 22);
            Button2.TabIndex = 399;
            Button2.Text = "Password";
            Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button2.UseVisualStyleBackColor = false;
            // 
            // PasswordTxt
            // 
            PasswordTxt.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F);
            PasswordTxt.Location = new System.Drawing.Point(105, 276);
            PasswordTxt.Name = "PasswordTxt";
            PasswordTxt.Size = new System.Drawing.Size(195, 22);
            PasswordTxt.TabIndex = 398;
            // 
            // UserTxt
            // 
            UserTxt.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F);
            UserTxt.Location = new System.Drawing.Point(105, 246);
            UserTxt.Name = "UserTxt";
            UserTxt.Size = new System.Drawing.Size(195, 22);
            UserTxt.TabIndex = 397;
            // 
            // Button7
            // 
            Button7.BackColor = System.Drawing.Color.Teal;
            Button7.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button7.FlatAppearance.BorderSize = 0;
            Button7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            Button7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button7.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Conversions.ToByte(0));
            Button7.ForeColor = System.Drawing.Color.White;
            Button7.Location = new System.Drawing.Point(13, 156);
            Button7.Name = "Button7";
            Button7.Size = new System.Drawing.Size(92, 24);
            Button7.TabIndex = 396;
            Button7.Text = "SMS Provider";
            Button7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button7.UseVisualStyleBackColor = false;
            // 
            // Button1
            // 
            Button1.BackColor = System.Drawing.Color.Teal;
            Button1.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button1.FlatAppearance.BorderSize = 0;
            Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button1.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Conversions.ToByte(0));
            Button1.ForeColor = System.Drawing.Color.White;
            Button1.Location = new System.Drawing.Point(13, 246);
            Button1.Name = "Button1";
            Button1.Size = new System.Drawing.Size(92, 22);
            Button1.TabIndex = 395;
            Button1.Text = "User Name";
            Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button1.UseVisualStyleBackColor = false;
            // 
            // SaveBtn
            // 
            SaveBtn.BackColor = System.Drawing.Color.Teal;
            SaveBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            SaveBtn.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            SaveBtn.FlatAppearance.BorderSize = 0;
            SaveBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
            SaveBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            SaveBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            SaveBtn.Font = new System.Drawing.Font("Microsoft Sans Serif", 12F);
            SaveBtn.ForeColor = System.Drawing.Color.White;
            SaveBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft;
            SaveBtn.Location = new System.Drawing.Point(114, 308);
            SaveBtn.Name = "SaveBtn";
            SaveBtn.Size = new System.Drawing.Size(186, 29);
            SaveBtn.TabIndex = 394;
            SaveBtn.Text = "Save";
            SaveBtn.UseVisualStyleBackColor = false;
            // 
            // ComboBox1
            // 
            ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            ComboBox1.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F);
            ComboBox1.FormattingEnabled = true;
            ComboBox1.Items.AddRange(new object[] { "Bahrain SMS", "BH-SMS", "BHASHSMS" });
            ComboBox1.Location = new System.Drawing.Point(105, 156);
            ComboBox1.Name = "ComboBox1";
            ComboBox1.Size = new System.Drawing.Size(195, 24);
            ComboBox1.TabIndex = 393;
            // 
            // TabPage3
            // 
            TabPage3.Controls.Add(TextBox1);
            TabPage3.Controls.Add(Button10);
            TabPage3.Controls.Add(Button6);
            TabPage3.Controls.Add(PlayBtn);
            TabPage3.Controls.Add(LineCountLBL);
            TabPage3.Controls.Add(Label2);
            TabPage3.Controls.Add(Button3);
            TabPage3.Controls.Add(TotalCountLBL);
            TabPage3.Controls.Add(LoadBtn);
            TabPage3.Controls.Add(ComboBox2);
            TabPage3.Controls.Add(LedgerHeadTblDataGridView);
            TabPage3.Location = new System.Drawing.Point(4, 25);
            TabPage3.Name = "TabPage3";
            TabPage3.Padding = new System.Windows.Forms.Padding(3);
            TabPage3.Size = new System.Drawing.Size(315, 498);
            TabPage3.TabIndex = 2;
            TabPage3.Text = "BulkSMS";
            TabPage3.UseVisualStyleBackColor = true;
            // 
            // TextBox1
            // 
            TextBox1.Font = new System.Drawing.Font("Microsoft Sans Serif", 11.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Conversions.ToByte(0));
            TextBox1.Location = new System.Drawing.Point(174, 418);
            TextBox1.Name = "TextBox1";
            TextBox1.Size = new System.Drawing.Size(138, 24);
            TextBox1.TabIndex = 414;
            TextBox1.Text = "3000";
            // 
            // Button10
            // 
            Button10.BackColor = System.Drawing.Color.Teal;
            Button10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            Button10.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button10.FlatAppearance.BorderSize = 0;
            Button10.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            Button10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button10.Font = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Conversions.ToByte(0));
            Button10.ForeColor = System.Drawing.Color.White;
            Button10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button10.Location = new System.Drawing.Point(6, 418);
            Button10.Name = "Button10";
            Button10.Size = new System.Drawing.Size(168, 24);
            Button10.TabIndex = 413;
            Button10.Text = "Speed (1000 = 1 Second)";
            Button10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button10.UseVisualStyleBackColor = false;
            // 
            // Button6
            // 
            Button6.BackColor = System.Drawing.Color.Teal;
            Button6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            Button6.Enabled = false;
            Button6.FlatAppearance.BorderColor = System.Drawing.Color.White;
            Button6.FlatAppearance.BorderSize = 0;
            Button6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod;
            Button6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button6.Font = new System.Drawing.Font("Microsoft Sans Serif", 12F);
            Button6.ForeColor = System.Drawing.Color.White;
            Button6.Image = (System.Drawing.Image)resources.GetObject("Button6.Image");
            Button6.Location = new System.Drawing.Point(252, 443);
            Button6.Name = "Button6";
            Button6.Size = new System.Drawing.Size(59, 48);
            Button6.TabIndex = 412;
            Button6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button6.UseVisualStyleBackColor = false;
            // 
            // PlayBtn
            // 
            PlayBtn.BackColor = System.Drawing.Color.Teal;
            PlayBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            PlayBtn.Enabled = false;
            PlayBtn.FlatAppearance.BorderColor = System.Drawing.Color.White;
            PlayBtn.FlatAppearance.BorderSize = 0;
            PlayBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod;
            PlayBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            PlayBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            PlayBtn.Font = new System.Drawing.Font("Microsoft Sans Serif", 12F);
            PlayBtn.ForeColor = System.Drawing.Color.White;
            PlayBtn.Image = (System.Drawing.Image)resources.GetObject("PlayBtn.Image");
            PlayBtn.Location = new System.Drawing.Point(192, 443);
            PlayBtn.Name = "PlayBtn";
            PlayBtn.Size = new System.Drawing.Size(59, 48);
            PlayBtn.TabIndex = 411;
            PlayBtn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            PlayBtn.UseVisualStyleBackColor = false;
            // 
            // LineCountLBL
            // 
            LineCountLBL.BackColor = System.Drawing.Color.Teal;
            LineCountLBL.ForeColor = System.Drawing.Color.White;
            LineCountLBL.Location = new System.Drawing.Point(108, 475);
            LineCountLBL.Name = "LineCountLBL";
            LineCountLBL.Size = new System.Drawing.Size(83, 16);
            LineCountLBL.TabIndex = 410;
            LineCountLBL.Text = "0";
            LineCountLBL.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
            // 
            // Label2
            // 
            Label2.BackColor = System.Drawing.Color.Teal;
            Label2.ForeColor = System.Drawing.Color.White;
            Label2.Location = new System.Drawing.Point(82, 475);
            Label2.Name = "Label2";
            Label2.Size = new System.Drawing.Size(27, 16);
            Label2.TabIndex = 410;
            Label2.Text = "Of";
            Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            // 
            // Button3
            // 
            Button3.BackColor = System.Drawing.Color.Teal;
            Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            Button3.FlatAppearance.BorderColor = System.Drawing.Color.White;
            Button3.FlatAppearance.BorderSize = 0;
            Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod;
            Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button3.Font = new System.Drawing.Font("Microsoft Sans Serif", 12F);
            Button3.ForeColor = System.Drawing.Color.White;
            Button3.Image = (System.Drawing.Image)resources.GetObject("Button3.Image");
            Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button3.Location = new System.Drawing.Point(6, 443);
            Button3.Name = "Button3";
            Button3.Size = new System.Drawing.Size(185, 31);
            Button3.TabIndex = 404;
            Button3.Text = "         Send Bulk SMS";
            Button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button3.UseVisualStyleBackColor = false;
            // 
            // TotalCountLBL
            // 
            TotalCountLBL.BackColor = System.Drawing.Color.Teal;
            TotalCountLBL.ForeColor = System.Drawing.Color.White;
            TotalCountLBL.Location = new System.Drawing.Point(6, 475);
            TotalCountLBL.Name = "TotalCountLBL";
            TotalCountLBL.Size = new System.Drawing.Size(76, 16);
            TotalCountLBL.TabIndex = 409;
            TotalCountLBL.Text = "0";
            TotalCountLBL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // LoadBtn
            // 
            LoadBtn.BackColor = System.Drawing.Color.Teal;
            LoadBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            LoadBtn.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            LoadBtn.FlatAppearance.BorderSize = 0;
            LoadBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
            LoadBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            LoadBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            LoadBtn.Font = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Conversions.ToByte(0));
            LoadBtn.ForeColor = System.Drawing.Color.White;
            LoadBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft;
            LoadBtn.Location = new System.Drawing.Point(243, 8);
            LoadBtn.Name = "LoadBtn";
            LoadBtn.Size = new System.Drawing.Size(66, 24);
            LoadBtn.TabIndex = 396;
            LoadBtn.Text = "Load";
            LoadBtn.TextAlign = System.Drawing.ContentAlignment.TopCenter;
            LoadBtn.UseVisualStyleBackColor = false;
            // 
            // ComboBox2
            // 
            ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            ComboBox2.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F);
            ComboBox2.FormattingEnabled = true;
            ComboBox2.Items.AddRange(new object[] { "Customers", "Suppliers" });
            ComboBox2.Location = new System.Drawing.Point(9, 8);
            ComboBox2.Name = "ComboBox2";
            ComboBox2.Size = new System.Drawing.Size(234, 24);
            ComboBox2.TabIndex = 395;
            // 
            // LedgerHeadTblDataGridView
            // 
            LedgerHeadTblDataGridView.AllowUserToAddRows = false;
            LedgerHeadTblDataGridView.AllowUserToDeleteRows = false;
            LedgerHeadTblDataGridView.AutoGenerateColumns = false;
            LedgerHeadTblDataGridView.BackgroundColor = System.Drawing.SystemColors.Control;
            LedgerHeadTblDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None;
            LedgerHeadTblDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None;
            LedgerHeadTblDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            LedgerHeadTblDataGridView.ColumnHeadersVisible = false;
            LedgerHeadTblDataGridView.Columns.AddRange(new System.Windows.Forms.DataGridViewColumn[] { DataGridViewTextBoxColumn2, DataGridViewTextBoxColumn5 });
            LedgerHeadTblDataGridView.DataSource = LedgerHeadTblBindingSource;
            DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft;
            DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control;
            DataGridViewCellStyle1.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Conversions.ToByte(0));
            DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText;
            DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.Turquoise;
            DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black;
            DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.False;
            LedgerHeadTblDataGridView.DefaultCellStyle = DataGridViewCellStyle1;
            LedgerHeadTblDataGridView.Location = new System.Drawing.Point(9, 37);
            LedgerHeadTblDataGridView.Name = "LedgerHeadTblDataGridView";
            LedgerHeadTblDataGridView.ReadOnly = true;
            LedgerHeadTblDataGridView.RowHeadersVisible = false;
            LedgerHeadTblDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect;
            LedgerHeadTblDataGridView.Size = new System.Drawing.Size(300, 375);
            LedgerHeadTblDataGridView.TabIndex = 0;
            // 
            // DataGridViewTextBoxColumn2
            // 
            DataGridViewTextBoxColumn2.DataPropertyName = "LedName";
            DataGridViewTextBoxColumn2.HeaderText = "LedName";
            DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2";
            DataGridViewTextBoxColumn2.ReadOnly = true;
            DataGridViewTextBoxColumn2.Width = 150;
            // 
            // DataGridViewTextBoxColumn5
            // 
            DataGridViewTextBoxColumn5.DataPropertyName = "LedMobNo";
            DataGridViewTextBoxColumn5.HeaderText = "LedMobNo";
            DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5";
            DataGridViewTextBoxColumn5.ReadOnly = true;
            DataGridViewTextBoxColumn5.Width = 120;
            // 
            // LedgerHeadTblBindingSource
            // 
            LedgerHeadTblBindingSource.DataMember = "LedgerHeadTbl";
            LedgerHeadTblBindingSource.DataSource = DordaFenDBDataSet;
            // 
            // TabPage4
            // 
            TabPage4.AutoScroll = true;
            TabPage4.Controls.Add(SMSStoreTBLDataGridView);
            TabPage4.Location = new System.Drawing.Point(4, 25);
            TabPage4.Name = "TabPage4";
            TabPage4.Padding = new System.Windows.Forms.Padding(3);
            TabPage4.Size = new System.Drawing.Size(315, 498);
            TabPage4.TabIndex = 3;
            TabPage4.Text = "OutBox";
            TabPage4.UseVisualStyleBackColor = true;
            // 
            // SMSStoreTBLDataGridView
            // 
            SMSStoreTBLDataGridView.AllowUserToAddRows = false;
            SMSStoreTBLDataGridView.AllowUserToDeleteRows = false;
            SMSStoreTBLDataGridView.AutoGenerateColumns = false;
            SMSStoreTBLDataGridView.BackgroundColor = System.Drawing.SystemColors.Control;
            SMSStoreTBLDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None;
            SMSStoreTBLDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None;
            SMSStoreTBLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            SMSStoreTBLDataGridView.Columns.AddRange(new System.Windows.Forms.DataGridViewColumn[] { DataGridViewTextBoxColumn3, DataGridViewTextBoxColumn10, DataGridViewTextBoxColumn9, DataGridViewTextBoxColumn11 });
            SMSStoreTBLDataGridView.DataSource = SMSStoreTBLBindingSource;
            DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft;
            DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control;
            DataGridViewCellStyle2.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Conversions.ToByte(0));
            DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText;
            DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Turquoise;
            DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black;
            DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.False;
            SMSStoreTBLDataGridView.DefaultCellStyle = DataGridViewCellStyle2;
            SMSStoreTBLDataGridView.Dock = System.Windows.Forms.DockStyle.Fill;
            SMSStoreTBLDataGridView.Location = new System.Drawing.Point(3, 3);
            SMSStoreTBLDataGridView.Name = "SMSStoreTBLDataGridView";
            SMSStoreTBLDataGridView.ReadOnly = true;
            SMSStoreTBLDataGridView.RowHeadersVisible = false;
            SMSStoreTBLDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect;
            SMSStoreTBLDataGridView.Size = new System.Drawing.Size(309, 492);
            SMSStoreTBLDataGridView.TabIndex = 0;
            // 
            // DataGridViewTextBoxColumn3
            // 
            DataGridViewTextBoxColumn3.DataPropertyName = "SMSStrDate";
            DataGridViewCellStyle3.Format = "d";
            DataGridViewCellStyle3.NullValue = null;
            DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle3;
            DataGridViewTextBoxColumn3.HeaderText = "Date";
            DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3";
            DataGridViewTextBoxColumn3.ReadOnly = true;
            DataGridViewTextBoxColumn3.Width = 80;
            // 
            // DataGridViewTextBoxColumn10
            // 
            DataGridViewTextBoxColumn10.DataPropertyName = "SMSStrToName";
            DataGridViewTextBoxColumn10.HeaderText = "To";
            DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10";
            DataGridViewTextBoxColumn10.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn9
            // 
            DataGridViewTextBoxColumn9.DataPropertyName = "SMSStrMobno";
            DataGridViewTextBoxColumn9.HeaderText = "MobNo";
            DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9";
            DataGridViewTextBoxColumn9.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn11
            // 
            DataGridViewTextBoxColumn11.DataPropertyName = "SMSStrSMSTxt";
            DataGridViewTextBoxColumn11.HeaderText = "SMSStrSMSTxt";
            DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11";
            DataGridViewTextBoxColumn11.ReadOnly = true;
            DataGridViewTextBoxColumn11.Visible = false;
            // 
            // SMSStoreTBLBindingSource
            // 
            SMSStoreTBLBindingSource.DataMember = "SMSStoreTBL";
            SMSStoreTBLBindingSource.DataSource = DordaFenDBDataSet;
            // 
            // LinkLabel2
            // 
            LinkLabel2.AutoSize = true;
            LinkLabel2.BackColor = System.Drawing.SystemColors.Control;
            LinkLabel2.Location = new System.Drawing.Point(705, 532);
            LinkLabel2.Name = "LinkLabel2";
            LinkLabel2.Size = new System.Drawing.Size(111, 13);
            LinkLabel2.TabIndex = 454;
            LinkLabel2.TabStop = true;
            LinkLabel2.Text = "Delete SMS Template";
            // 
            // LinkLabel1
            // 
            LinkLabel1.AutoSize = true;
            LinkLabel1.BackColor = System.Drawing.SystemColors.ControlLight;
            LinkLabel1.Location = new System.Drawing.Point(678, 108);
            LinkLabel1.Name = "LinkLabel1";
            LinkLabel1.Size = new System.Drawing.Size(29, 13);
            LinkLabel1.TabIndex = 453;
            LinkLabel1.TabStop = true;
            LinkLabel1.Text = "New";
            // 
            // SMSTempl
            // 
            SMSTempl.DataSource = SMSTemplateTBLBindingSource;
            SMSTempl.DisplayMember = "SMSTemplateID";
            SMSTempl.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            SMSTempl.FormattingEnabled = true;
            SMSTempl.Location = new System.Drawing.Point(533, 104);
            SMSTempl.Name = "SMSTempl";
            SMSTempl.Size = new System.Drawing.Size(191, 21);
            SMSTempl.TabIndex = 405;
            // 
            // SMSTemplateTBLBindingSource
            // 
            SMSTemplateTBLBindingSource.DataMember = "SMSTemplateTBL";
            SMSTemplateTBLBindingSource.DataSource = DordaFenDBDataSet;
            // 
            // SMStxt
            // 
            SMStxt.BackColor = System.Drawing.Color.White;
            SMStxt.BorderStyle = System.Windows.Forms.BorderStyle.None;
            SMStxt.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F);
            SMStxt.Location = new System.Drawing.Point(533, 172);
            SMStxt.Multiline = true;
            SMStxt.Name = "SMStxt";
            SMStxt.Size = new System.Drawing.Size(192, 227);
            SMStxt.TabIndex = 401;
            SMStxt.Text = "DordaFen Test SMS";
            // 
            // WebBrowser1
            // 
            WebBrowser1.Location = new System.Drawing.Point(533, 130);
            WebBrowser1.MinimumSize = new System.Drawing.Size(20, 20);
            WebBrowser1.Name = "WebBrowser1";
            WebBrowser1.ScrollBarsEnabled = false;
            WebBrowser1.Size = new System.Drawing.Size(191, 36);
            WebBrowser1.TabIndex = 403;
            // 
            // PictureBox1
            // 
            PictureBox1.Image = (System.Drawing.Image)resources.GetObject("PictureBox1.Image");
            PictureBox1.Location = new System.Drawing.Point(397, 44);
            PictureBox1.Name = "PictureBox1";
            PictureBox1.Size = new System.Drawing.Size(424, 505);
            PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage;
            PictureBox1.TabIndex = 394;
            PictureBox1.TabStop = false;
            // 
            // ApiLindSentTxt
            // 
            ApiLindSentTxt.Location = new System.Drawing.Point(873, 297);
            ApiLindSentTxt.Multiline = true;
            ApiLindSentTxt.Name = "ApiLindSentTxt";
            ApiLindSentTxt.Size = new System.Drawing.Size(300, 122);
            ApiLindSentTxt.TabIndex = 402;
            // 
            // DateTimePicker1
            // 
            DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Short;
            DateTimePicker1.Location = new System.Drawing.Point(1046, 223);
            DateTimePicker1.Name = "DateTimePicker1";
            DateTimePicker1.Size = new System.Drawing.Size(200, 20);
            DateTimePicker1.TabIndex = 404;
            // 
            // PartyName
            // 
            PartyName.Location = new System.Drawing.Point(1046, 269);
            PartyName.Name = "PartyName";
            PartyName.Size = new System.Drawing.Size(200, 20);
            PartyName.TabIndex = 405;
            // 
            // Label1
            // 
            Label1.AutoSize = true;
            Label1.Location = new System.Drawing.Point(1043, 253);
            Label1.Name = "Label1";
            Label1.Size = new System.Drawing.Size(62, 13);
            Label1.TabIndex = 406;
            Label1.Text = "Party Name";
            // 
            // AutoSMSsendTimer
            // 
            AutoSMSsendTimer.Interval = 500;
            // 
            // SMSSettingsTBLTableAdapter
            // 
            SMSSettingsTBLTableAdapter.ClearBeforeFill = true;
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
            TableAdapterManager.BranchHeadTblTableAdapter = null;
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
            TableAdapterManager.SMSSettingsTBLTableAdapter = SMSSettingsTBLTableAdapter;
            TableAdapterManager.SMSStoreTBLTableAdapter = null;
            TableAdapterManager.SMSTemplateTBLTableAdapter = null;
            TableAdapterManager.StateListTBLTableAdapter = null;
            TableAdapterManager.StockLocationHeadTableAdapter = null;
            TableAdapterManager.TaxCategoryHeadTableAdapter = null;
            TableAdapterManager.TaxHeadTblTableAdapter = null;
            TableAdapterManager.TaxSummaryTBLTableAdapter = null;
            TableAdapterManager.TransactionSingleTBLTableAdapter = null;
            TableAdapterManager.TransactionsTBLTableAdapter = null;
            TableAdapterManager.TransactioRpdWidthTableAdapter = null;
            TableAdapterManager.UnitConvertionHeadTableAdapter = null;
            TableAdapterManager.UnitTblTableAdapter = null;
            TableAdapterManager.UpdateOrder = DordaFenDBDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete;
            TableAdapterManager.UserAcc2TableAdapter = null;
            TableAdapterManager.UsrPrmissTableAdapter = null;
            TableAdapterManager.VoucherNamesTBLTableAdapter = null;
            TableAdapterManager.VoucherSettingTBLTableAdapter = null;
            // 
            // SMSMobNo
            // 
            SMSMobNo.BorderStyle = System.Windows.Forms.BorderStyle.None;
            SMSMobNo.Enabled = false;
            SMSMobNo.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Conversions.ToByte(0));
            SMSMobNo.Location = new System.Drawing.Point(581, 405);
            SMSMobNo.Name = "SMSMobNo";
            SMSMobNo.Size = new System.Drawing.Size(144, 14);
            SMSMobNo.TabIndex = 405;
            // 
            // SMSConCode
            // 
            SMSConCode.BorderStyle = System.Windows.Forms.BorderStyle.None;
            SMSConCode.DataBindings.Add(new System.Windows.Forms.Binding("Text", SMSSettingsTBLBindingSource, "SMSSettCountryCode", true));
            SMSConCode.Enabled = false;
            SMSConCode.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Conversions.ToByte(0));
            SMSConCode.Location = new System.Drawing.Point(533, 405);
            SMSConCode.Name = "SMSConCode";
            SMSConCode.Size = new System.Drawing.Size(49, 14);
            SMSConCode.TabIndex = 406;
            // 
            // LedgerHeadTblTableAdapter
            // 
            LedgerHeadTblTableAdapter.ClearBeforeFill = true;
            // 
            // SMSSettCountryCodeTextBox2
            // 
            SMSSettCountryCodeTextBox2.DataBindings.Add(new System.Windows.Forms.Binding("Text", SMSSettingsTBLBindingSource, "SMSSettCountryCode", true));
            SMSSettCountryCodeTextBox2.Location = new System.Drawing.Point(1179, 444);
            SMSSettCountryCodeTextBox2.Name = "SMSSettCountryCodeTextBox2";
            SMSSettCountryCodeTextBox2.Size = new System.Drawing.Size(100, 20);
            SMSSettCountryCodeTextBox2.TabIndex = 1;
            // 
            // AutoCloseLbl
            // 
            AutoCloseLbl.AutoSize = true;
            AutoCloseLbl.Location = new System.Drawing.Point(1062, 495);
            AutoCloseLbl.Name = "AutoCloseLbl";
            AutoCloseLbl.Size = new System.Drawing.Size(13, 13);
            AutoCloseLbl.TabIndex = 405;
            AutoCloseLbl.Text = "0";
            // 
            // SMSStoreTBLTableAdapter
            // 
            SMSStoreTBLTableAdapter.ClearBeforeFill = true;
            // 
            // SMSTemplateTBLTableAdapter
            // 
            SMSTemplateTBLTableAdapter.ClearBeforeFill = true;
            // 
            // SMSTemplateLabel
            // 
            SMSTemplateLabel.AutoSize = true;
            SMSTemplateLabel.Location = new System.Drawing.Point(880, 87);
            SMSTemplateLabel.Name = "SMSTemplateLabel";
            SMSTemplateLabel.Size = new System.Drawing.Size(77, 13);
            SMSTemplateLabel.TabIndex = 453;
            SMSTemplateLabel.Text = "SMSTemplate:";
            // 
            // SMSTemplateTextBox
            // 
            SMSTemplateTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", SMSTemplateTBLBindingSource, "SMSTemplate", true));
            SMSTemplateTextBox.Location = new System.Drawing.Point(963, 84);
            SMSTemplateTextBox.Multiline = true;
            SMSTemplateTextBox.Name = "SMSTemplateTextBox";
            SMSTemplateTextBox.Size = new System.Drawing.Size(100, 20);
            SMSTemplateTextBox.TabIndex = 454;
            // 
            // Timer1
            // 
            Timer1.Interval = 50;
            // 
            // SMSSettingFrm
            // 
            AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
            AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            ClientSize = new System.Drawing.Size(828, 555);
            Controls.Add(Panel2);
            Controls.Add(LinkLabel2);
            Controls.Add(LinkLabel1);
            Controls.Add(SMSTempl);
            Controls.Add(SMSTemplateLabel);
            Controls.Add(SMSTemplateTextBox);
            Controls.Add(GroupBox1);
            Controls.Add(AutoCloseLbl);
            Controls.Add(SMSSettCountryCodeLabel1);
            Controls.Add(SMSSettCountryCodeTextBox2);
            Controls.Add(SMSConCode);
            Controls.Add(SMSMobNo);
            Controls.Add(SMStxt);
            Controls.Add(WebBrowser1);
            Controls.Add(Label1);
            Controls.Add(PartyName);
            Controls.Add(DateTimePicker1);
            Controls.Add(ApiLindSentTxt);
            Controls.Add(Panel1);
            Controls.Add(PictureBox1);
            Controls.Add(TabControl1);
            Controls.Add(SMSSettingsTBLBindingNavigator);
            Controls.Add(ShapeContainer1);
            FormBorderStyle = System.Windows.Forms.FormBorderStyle.None;
            Name = "SMSSettingFrm";
            StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen;
            Text = "SMSSettingFrm";
            ((System.ComponentModel.ISupportInitialize)SMSSettingsTBLBindingNavigator).EndInit();
            SMSSettingsTBLBindingNavigator.ResumeLayout(false);
            SMSSettingsTBLBindingNavigator.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)SMSSettingsTBLBindingSource).EndInit();
            ((System.ComponentModel.ISupportInitialize)DordaFenDBDataSet).EndInit();
            Panel2.ResumeLayout(false);
            Panel2.PerformLayout();
            GroupBox1.ResumeLayout(false);
            GroupBox1.PerformLayout();
            Panel1.ResumeLayout(false);
            TabControl1.ResumeLayout(false);
            TabPage1.ResumeLayout(false);
            TabPage1.PerformLayout();
            TabPage2.ResumeLayout(false);
            TabPage2.PerformLayout();
            TabPage3.ResumeLayout(false);
            TabPage3.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)LedgerHeadTblDataGridView).EndInit();
            ((System.ComponentModel.ISupportInitialize)LedgerHeadTblBindingSource).EndInit();
            TabPage4.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)SMSStoreTBLDataGridView).EndInit();
            ((System.ComponentModel.ISupportInitialize)SMSStoreTBLBindingSource).EndInit();
            ((System.ComponentModel.ISupportInitialize)SMSTemplateTBLBindingSource).EndInit();
            ((System.ComponentModel.ISupportInitialize)PictureBox1).EndInit();
            ResumeLayout(false);
            PerformLayout();
        }
    }
}
