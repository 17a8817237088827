' Layout of ProjectDashboard: no file holds its designer code, so this one creates every control the class
' declares, binds the binding sources to their tables and puts the controls on the form plainly.
Partial Class ProjectDashboard

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.DordaFenDBDataSet = New DordaFen.DordaFenDBDataSet()
        Me.ProjectHeadBindingSource = New BindingSource(Me.components)
        Me.ProjectHeadTableAdapter = New DordaFenDBDataSetTableAdapters.ProjectHeadTableAdapter()
        Me.TableAdapterManager = New DordaFenDBDataSetTableAdapters.TableAdapterManager()
        Me.ProjectHeadBindingNavigator = New BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New ToolStripButton()
        Me.BindingNavigatorCountItem = New ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New ToolStripButton()
        Me.BindingNavigatorSeparator = New ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New ToolStripButton()
        Me.BindingNavigatorSeparator2 = New ToolStripSeparator()
        Me.ProjectHeadBindingNavigatorSaveItem = New ToolStripButton()
        Me.Button27 = New Button()
        Me.inprogresscount = New Button()
        Me.inProgressBtn = New Button()
        Me.Button2 = New Button()
        Me.pendingcound = New Button()
        Me.PendingBtn = New Button()
        Me.Button5 = New Button()
        Me.completedcount = New Button()
        Me.CompletedBtn = New Button()
        Me.Button10 = New Button()
        Me.onholdcount = New Button()
        Me.HoldBtn = New Button()
        Me.Button13 = New Button()
        Me.returnedcount = New Button()
        Me.ReturnedBtn = New Button()
        Me.FillByProjectStatusToolStrip = New ToolStrip()
        Me.ProjectStatusToolStripLabel = New ToolStripLabel()
        Me.ProjectStatusToolStripTextBox = New ToolStripTextBox()
        Me.FillByProjectStatusToolStripButton = New ToolStripButton()
        Me.CountBtn = New Button()
        Me.ProjectHeadDataGridView = New DataGridView()
        Me.FinishedPerLabel1 = New Label()
        Me.ProjectReferenceLabel1 = New Label()
        Me.ProjectSupervaisorLabel1 = New Label()
        Me.ProjectEstimatedAmountLabel1 = New Label()
        Me.ProjectActulDateLabel1 = New Label()
        Me.ProjectEndDateLabel1 = New Label()
        Me.ProjectStartDateLabel1 = New Label()
        Me.ProjectLocationLabel1 = New Label()
        Me.ProjectCustomerAddressLabel1 = New Label()
        Me.Button1 = New Button()
        Me.allcount = New Button()
        Me.allbtn = New Button()
        Me.FillByStatusBranchToolStrip = New ToolStrip()
        Me.ProjectStatusToolStripLabel1 = New ToolStripLabel()
        Me.ProjectStatusToolStripTextBox1 = New ToolStripTextBox()
        Me.ProjBranchToolStripLabel = New ToolStripLabel()
        Me.ProjBranchToolStripTextBox = New ToolStripTextBox()
        Me.FillByStatusBranchToolStripButton = New ToolStripButton()
        Me.FillByBranchToolStrip = New ToolStrip()
        Me.ProjBranchToolStripLabel1 = New ToolStripLabel()
        Me.ProjBranchToolStripTextBox1 = New ToolStripTextBox()
        Me.FillByBranchToolStripButton = New ToolStripButton()
        Me.ItemSearchModeComboBox = New ComboBox()
        Me.SearchText2 = New TextBox()
        Me.Button29 = New Button()
        Me.DeleteBtn = New System.Windows.Forms.Button()
        Me.EditBtn = New System.Windows.Forms.Button()
        Me.NewBtn = New System.Windows.Forms.Button()
        Me.ProjectDetailsLabel1 = New System.Windows.Forms.Label()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.close2 = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.inventoryvalue = New System.Windows.Forms.Button()
        Me.AddInventorybtn = New System.Windows.Forms.Button()
        Me.Viewinventorybtn = New System.Windows.Forms.Button()
        Me.ProjVcNoTextBox = New System.Windows.Forms.TextBox()
        Me.paymentviewbtn = New System.Windows.Forms.Button()
        Me.PaymentAdd = New System.Windows.Forms.Button()
        Me.paymentvalue = New System.Windows.Forms.Button()
        Me.invoiceviewbtn = New System.Windows.Forms.Button()
        Me.addinvbtn = New System.Windows.Forms.Button()
        Me.invvalue = New System.Windows.Forms.Button()
        Me.Receiptviebtn = New System.Windows.Forms.Button()
        Me.addreceipt = New System.Windows.Forms.Button()
        Me.receiptvalue = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.calcbtn = New System.Windows.Forms.Button()
        Me.SearchBtnn = New System.Windows.Forms.Button()
        Me.FillByProjVcNoToolStrip = New System.Windows.Forms.ToolStrip()
        Me.ProjVcNoToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.ProjVcNoToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByProjVcNoToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.FillByProjectDescriptionToolStrip = New System.Windows.Forms.ToolStrip()
        Me.ProjectDescriptionToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.ProjectDescriptionToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByProjectDescriptionToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.FillByProjectReferenceToolStrip = New System.Windows.Forms.ToolStrip()
        Me.ProjectReferenceToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.ProjectReferenceToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByProjectReferenceToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.FillByProjectCustomerToolStrip = New System.Windows.Forms.ToolStrip()
        Me.ProjectCustomerToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.ProjectCustomerToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByProjectCustomerToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.FillByProjectCustomerMobileToolStrip = New System.Windows.Forms.ToolStrip()
        Me.ProjectCustomerMobileToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.ProjectCustomerMobileToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByProjectCustomerMobileToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.FillByProjVcNoEquelToolStrip = New System.Windows.Forms.ToolStrip()
        Me.ProjVcNoToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ProjVcNoToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByProjVcNoEquelToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.FinPerLink = New System.Windows.Forms.LinkLabel()
        Me.ProjectStatusLabel1 = New System.Windows.Forms.Label()
        Me.statusupdlink = New System.Windows.Forms.LinkLabel()
        Me.estamtlink = New System.Windows.Forms.LinkLabel()
        Me.refreshBtn = New System.Windows.Forms.Button()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.ProjectAssignedPersonsLabel1 = New System.Windows.Forms.Label()
        Me.qotview = New System.Windows.Forms.Button()
        Me.qotadd = New System.Windows.Forms.Button()
        Me.qotcount = New System.Windows.Forms.Button()
        Me.FillByProjectSupervaisorToolStrip = New System.Windows.Forms.ToolStrip()
        Me.ProjectSupervaisorToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.ProjectSupervaisorToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByProjectSupervaisorToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.FillByProjectAssignedPersonsToolStrip = New System.Windows.Forms.ToolStrip()
        Me.ProjectAssignedPersonsToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.ProjectAssignedPersonsToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByProjectAssignedPersonsToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.NotesBtn = New System.Windows.Forms.Button()
        Me.newpermission = New System.Windows.Forms.TextBox()
        Me.updfinisheddt = New System.Windows.Forms.LinkLabel()
        Me.SMSBtn = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.delivercount = New System.Windows.Forms.Button()
        Me.deliverdbtn = New System.Windows.Forms.Button()
        Me.SaveBtn = New System.Windows.Forms.Button()
        Me.ProjectCost = New System.Windows.Forms.Label()
        Me.InvoicedAmtLbl = New System.Windows.Forms.Label()
        Me.ProjectProfitLBL = New System.Windows.Forms.Label()
        Me.CashInvAmt = New System.Windows.Forms.Label()
        Me.BankInvAmt = New System.Windows.Forms.Label()
        Me.ReceiptAmt = New System.Windows.Forms.Label()
        Me.CollectedTotal = New System.Windows.Forms.Label()
        Me.BalanceAmt = New System.Windows.Forms.Label()
        Me.ProjectCustom1Label1 = New System.Windows.Forms.Label()
        Me.ProjectCustom2Label1 = New System.Windows.Forms.Label()
        Me.ProjectCustom3Label1 = New System.Windows.Forms.Label()
        Me.ProjectCustom4Label1 = New System.Windows.Forms.Label()
        Me.ProjectCustom5Label1 = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.ProjectLabelsTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProjectLabelsTBLTableAdapter = New DordaFenDBDataSetTableAdapters.ProjectLabelsTBLTableAdapter()
        Me.PrCsIDTextBox = New System.Windows.Forms.TextBox()
        Me.PrSerialNumberTextBox = New System.Windows.Forms.TextBox()
        Me.PrDescriptionTextBox = New System.Windows.Forms.TextBox()
        Me.PrCustomerNameTextBox = New System.Windows.Forms.TextBox()
        Me.PrCustomerContactTextBox = New System.Windows.Forms.TextBox()
        Me.PrCustomerAddressTextBox = New System.Windows.Forms.TextBox()
        Me.PrJobLocationTextBox = New System.Windows.Forms.TextBox()
        Me.PrStartDateTextBox = New System.Windows.Forms.TextBox()
        Me.PrEndDateTextBox = New System.Windows.Forms.TextBox()
        Me.PrReferanceTextBox = New System.Windows.Forms.TextBox()
        Me.PrSupervisorTextBox = New System.Windows.Forms.TextBox()
        Me.PrAssignedPersonTextBox = New System.Windows.Forms.TextBox()
        Me.PrEstAmtTextBox = New System.Windows.Forms.TextBox()
        Me.PrNotesTextBox = New System.Windows.Forms.TextBox()
        Me.PrCustom1TextBox = New System.Windows.Forms.TextBox()
        Me.PrCustom2TextBox = New System.Windows.Forms.TextBox()
        Me.PrCustom3TextBox = New System.Windows.Forms.TextBox()
        Me.PrCustom4TextBox = New System.Windows.Forms.TextBox()
        Me.PrCustom5TextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.CustomerAddTxt = New System.Windows.Forms.Label()
        Me.joblocationlbl = New System.Windows.Forms.Label()
        Me.StartDtLBL = New System.Windows.Forms.Label()
        Me.EstEndDt = New System.Windows.Forms.Label()
        Me.EstimateAmountLBL = New System.Windows.Forms.Label()
        Me.Supervisorlbl = New System.Windows.Forms.Label()
        Me.AssignedPersonslbl = New System.Windows.Forms.Label()
        Me.Referencelbl = New System.Windows.Forms.Label()
        Me.Custom01lbl = New System.Windows.Forms.Label()
        Me.Custom02lbl = New System.Windows.Forms.Label()
        Me.Custom03lbl = New System.Windows.Forms.Label()
        Me.ProjectRefNoTextBox = New System.Windows.Forms.TextBox()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProjectRefNo = New DataGridViewTextBoxColumn()
        Me.ProjectDescription = New DataGridViewTextBoxColumn()
        Me.ProjectCustomer = New DataGridViewTextBoxColumn()
        Me.ProjectCustomerMobile = New DataGridViewTextBoxColumn()
        Me.ProjectReference = New DataGridViewTextBoxColumn()
        Me.ProjectSupervaisor = New DataGridViewTextBoxColumn()
        Me.ProjectAssignedPersons = New DataGridViewTextBoxColumn()
        Me.ProjectStatus = New DataGridViewTextBoxColumn()
        Me.FillByProjectRefNoToolStrip = New ToolStrip()
        Me.ProjectRefNoToolStripLabel = New ToolStripLabel()
        Me.ProjectRefNoToolStripTextBox = New ToolStripTextBox()
        Me.FillByProjectRefNoToolStripButton = New ToolStripButton()
        Me.SelectionLbl = New Label()
        Me.FillByProjVcNoProjBranchEquelToolStrip = New ToolStrip()
        Me.ProjVcNoToolStripLabel2 = New ToolStripLabel()
        Me.ProjVcNoToolStripTextBox2 = New ToolStripTextBox()
        Me.ProjBranchToolStripLabel2 = New ToolStripLabel()
        Me.ProjBranchToolStripTextBox2 = New ToolStripTextBox()
        Me.FillByProjVcNoProjBranchEquelToolStripButton = New ToolStripButton()
        Me.FillByProjVcNoProjBranchProjectStatusToolStrip = New ToolStrip()
        Me.ProjVcNoToolStripLabel3 = New ToolStripLabel()
        Me.ProjVcNoToolStripTextBox3 = New ToolStripTextBox()
        Me.ProjBranchToolStripLabel3 = New ToolStripLabel()
        Me.ProjBranchToolStripTextBox3 = New ToolStripTextBox()
        Me.ProjectStatusToolStripLabel2 = New ToolStripLabel()
        Me.ProjectStatusToolStripTextBox2 = New ToolStripTextBox()
        Me.FillByProjVcNoProjBranchProjectStatusToolStripButton = New ToolStripButton()
        Me.FillByProjectDescriptionProjBranchToolStrip = New ToolStrip()
        Me.ProjectDescriptionToolStripLabel1 = New ToolStripLabel()
        Me.ProjectDescriptionToolStripTextBox1 = New ToolStripTextBox()
        Me.ProjBranchToolStripLabel4 = New ToolStripLabel()
        Me.ProjBranchToolStripTextBox4 = New ToolStripTextBox()
        Me.FillByProjectDescriptionProjBranchToolStripButton = New ToolStripButton()
        Me.FillByProjectDescriptionProjBranchProjectStatusToolStrip = New ToolStrip()
        Me.ProjectDescriptionToolStripLabel2 = New ToolStripLabel()
        Me.ProjectDescriptionToolStripTextBox2 = New ToolStripTextBox()
        Me.ProjBranchToolStripLabel5 = New ToolStripLabel()
        Me.ProjBranchToolStripTextBox5 = New ToolStripTextBox()
        Me.ProjectStatusToolStripLabel3 = New ToolStripLabel()
        Me.ProjectStatusToolStripTextBox3 = New ToolStripTextBox()
        Me.FillByProjectDescriptionProjBranchProjectStatusToolStripButton = New ToolStripButton()
        Me.FillByProjectReferenceProjBranchToolStrip = New ToolStrip()
        Me.ProjectReferenceToolStripLabel1 = New ToolStripLabel()
        Me.ProjectReferenceToolStripTextBox1 = New ToolStripTextBox()
        Me.ProjBranchToolStripLabel6 = New ToolStripLabel()
        Me.ProjBranchToolStripTextBox6 = New ToolStripTextBox()
        Me.FillByProjectReferenceProjBranchToolStripButton = New ToolStripButton()
        Me.FillByProjectReferenceProjBranchProjectStatusToolStrip = New ToolStrip()
        Me.ProjectReferenceToolStripLabel2 = New ToolStripLabel()
        Me.ProjectReferenceToolStripTextBox2 = New ToolStripTextBox()
        Me.ProjBranchToolStripLabel7 = New ToolStripLabel()
        Me.ProjBranchToolStripTextBox7 = New ToolStripTextBox()
        Me.ProjectStatusToolStripLabel4 = New ToolStripLabel()
        Me.ProjectStatusToolStripTextBox4 = New ToolStripTextBox()
        Me.FillByProjectReferenceProjBranchProjectStatusToolStripButton = New ToolStripButton()
        Me.FillByProjectCustomerProjBranchToolStrip = New ToolStrip()
        Me.ProjectCustomerToolStripLabel1 = New ToolStripLabel()
        Me.ProjectCustomerToolStripTextBox1 = New ToolStripTextBox()
        Me.ProjBranchToolStripLabel8 = New ToolStripLabel()
        Me.ProjBranchToolStripTextBox8 = New ToolStripTextBox()
        Me.FillByProjectCustomerProjBranchToolStripButton = New ToolStripButton()
        Me.FillByProjectCustomerProjBranchProjectStatusToolStrip = New ToolStrip()
        Me.ProjectCustomerToolStripLabel2 = New ToolStripLabel()
        Me.ProjectCustomerToolStripTextBox2 = New ToolStripTextBox()
        Me.ProjBranchToolStripLabel9 = New ToolStripLabel()
        Me.ProjBranchToolStripTextBox9 = New ToolStripTextBox()
        Me.ProjectStatusToolStripLabel5 = New ToolStripLabel()
        Me.ProjectStatusToolStripTextBox5 = New ToolStripTextBox()
        Me.FillByProjectCustomerProjBranchProjectStatusToolStripButton = New ToolStripButton()
        Me.FillByProjectCustomerMobileProjBranchToolStrip = New ToolStrip()
        Me.ProjectCustomerMobileToolStripLabel1 = New ToolStripLabel()
        Me.ProjectCustomerMobileToolStripTextBox1 = New ToolStripTextBox()
        Me.ProjBranchToolStripLabel10 = New ToolStripLabel()
        Me.ProjBranchToolStripTextBox10 = New ToolStripTextBox()
        Me.FillByProjectCustomerMobileProjBranchToolStripButton = New ToolStripButton()
        Me.FillByProjectCustomerMobileProjBranchProjectStatusToolStrip = New ToolStrip()
        Me.ProjectCustomerMobileToolStripLabel2 = New ToolStripLabel()
        Me.ProjectCustomerMobileToolStripTextBox2 = New ToolStripTextBox()
        Me.ProjBranchToolStripLabel11 = New ToolStripLabel()
        Me.ProjBranchToolStripTextBox11 = New ToolStripTextBox()
        Me.ProjectStatusToolStripLabel6 = New ToolStripLabel()
        Me.ProjectStatusToolStripTextBox6 = New ToolStripTextBox()
        Me.FillByProjectCustomerMobileProjBranchProjectStatusToolStripButton = New ToolStripButton()
        Me.FillByProjectSupervaisorProjBranchToolStrip = New ToolStrip()
        Me.ProjectSupervaisorToolStripLabel1 = New ToolStripLabel()
        Me.ProjectSupervaisorToolStripTextBox1 = New ToolStripTextBox()
        Me.ProjBranchToolStripLabel12 = New ToolStripLabel()
        Me.ProjBranchToolStripTextBox12 = New ToolStripTextBox()
        Me.FillByProjectSupervaisorProjBranchToolStripButton = New ToolStripButton()
        Me.FillByProjectSupervaisorProjBranchProjectStatusToolStrip = New ToolStrip()
        Me.ProjectSupervaisorToolStripLabel2 = New ToolStripLabel()
        Me.ProjectSupervaisorToolStripTextBox2 = New ToolStripTextBox()
        Me.ProjBranchToolStripLabel13 = New ToolStripLabel()
        Me.ProjBranchToolStripTextBox13 = New ToolStripTextBox()
        Me.ProjectStatusToolStripLabel7 = New ToolStripLabel()
        Me.ProjectStatusToolStripTextBox7 = New ToolStripTextBox()
        Me.FillByProjectSupervaisorProjBranchProjectStatusToolStripButton = New ToolStripButton()
        Me.FillByProjectAssignedPersonsProjBranchToolStrip = New ToolStrip()
        Me.ProjectAssignedPersonsToolStripLabel1 = New ToolStripLabel()
        Me.ProjectAssignedPersonsToolStripTextBox1 = New ToolStripTextBox()
        Me.ProjBranchToolStripLabel14 = New ToolStripLabel()
        Me.ProjBranchToolStripTextBox14 = New ToolStripTextBox()
        Me.FillByProjectAssignedPersonsProjBranchToolStripButton = New ToolStripButton()
        Me.FillByProjectAssignedPersonsProjBranchProjectStatusToolStrip = New ToolStrip()
        Me.ProjectAssignedPersonsToolStripLabel2 = New ToolStripLabel()
        Me.ProjectAssignedPersonsToolStripTextBox2 = New ToolStripTextBox()
        Me.ProjBranchToolStripLabel15 = New ToolStripLabel()
        Me.ProjBranchToolStripTextBox15 = New ToolStripTextBox()
        Me.ProjectStatusToolStripLabel8 = New ToolStripLabel()
        Me.ProjectStatusToolStripTextBox8 = New ToolStripTextBox()
        Me.FillByProjectAssignedPersonsProjBranchProjectStatusToolStripButton = New ToolStripButton()
        Me.FillByProjectRefNoProjBranchToolStrip = New ToolStrip()
        Me.ProjectRefNoToolStripLabel1 = New ToolStripLabel()
        Me.ProjectRefNoToolStripTextBox1 = New ToolStripTextBox()
        Me.ProjBranchToolStripLabel16 = New ToolStripLabel()
        Me.ProjBranchToolStripTextBox16 = New ToolStripTextBox()
        Me.FillByProjectRefNoProjBranchToolStripButton = New ToolStripButton()
        Me.FillByProjectRefNoProjBranchProjectStatusToolStrip = New ToolStrip()
        Me.ProjectRefNoToolStripLabel2 = New ToolStripLabel()
        Me.ProjectRefNoToolStripTextBox2 = New ToolStripTextBox()
        Me.ProjBranchToolStripLabel17 = New ToolStripLabel()
        Me.ProjBranchToolStripTextBox17 = New ToolStripTextBox()
        Me.ProjectStatusToolStripLabel9 = New ToolStripLabel()
        Me.ProjectStatusToolStripTextBox9 = New ToolStripTextBox()
        Me.FillByProjectRefNoProjBranchProjectStatusToolStripButton = New ToolStripButton()
        Me.viewpurchasebtn = New Button()
        Me.addpurchasebtn = New Button()
        Me.purchasevalue = New Button()
        Me.SuspendLayout()
        Me.DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet"
        Me.ProjectHeadBindingSource.DataMember = "ProjectHead"
        Me.ProjectHeadBindingSource.DataSource = Me.DordaFenDBDataSet
        Me.ProjectHeadTableAdapter.ClearBeforeFill = True
        Me.ProjectHeadBindingNavigator.Name = "ProjectHeadBindingNavigator"
        Me.ProjectHeadBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.Controls.Add(Me.ProjectHeadBindingNavigator)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.Text = "BindingNavigatorAddNewItem"
        Me.ProjectHeadBindingNavigator.Items.Add(Me.BindingNavigatorAddNewItem)
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Text = "BindingNavigatorCountItem"
        Me.ProjectHeadBindingNavigator.Items.Add(Me.BindingNavigatorCountItem)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.Text = "BindingNavigatorDeleteItem"
        Me.ProjectHeadBindingNavigator.Items.Add(Me.BindingNavigatorDeleteItem)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.Text = "BindingNavigatorMoveFirstItem"
        Me.ProjectHeadBindingNavigator.Items.Add(Me.BindingNavigatorMoveFirstItem)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.Text = "BindingNavigatorMovePreviousItem"
        Me.ProjectHeadBindingNavigator.Items.Add(Me.BindingNavigatorMovePreviousItem)
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.ProjectHeadBindingNavigator.Items.Add(Me.BindingNavigatorSeparator)
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.ProjectHeadBindingNavigator.Items.Add(Me.BindingNavigatorPositionItem)
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.ProjectHeadBindingNavigator.Items.Add(Me.BindingNavigatorSeparator1)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.Text = "BindingNavigatorMoveNextItem"
        Me.ProjectHeadBindingNavigator.Items.Add(Me.BindingNavigatorMoveNextItem)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.Text = "BindingNavigatorMoveLastItem"
        Me.ProjectHeadBindingNavigator.Items.Add(Me.BindingNavigatorMoveLastItem)
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.ProjectHeadBindingNavigator.Items.Add(Me.BindingNavigatorSeparator2)
        Me.ProjectHeadBindingNavigatorSaveItem.Name = "ProjectHeadBindingNavigatorSaveItem"
        Me.ProjectHeadBindingNavigatorSaveItem.Text = "ProjectHeadBindingNavigatorSaveItem"
        Me.ProjectHeadBindingNavigator.Items.Add(Me.ProjectHeadBindingNavigatorSaveItem)
        Me.Button27.Name = "Button27"
        Me.Button27.Text = "Button27"
        Me.Button27.Location = New System.Drawing.Point(160, 0)
        Me.Controls.Add(Me.Button27)
        Me.inprogresscount.Name = "inprogresscount"
        Me.inprogresscount.Text = "inprogresscount"
        Me.inprogresscount.Location = New System.Drawing.Point(320, 0)
        Me.Controls.Add(Me.inprogresscount)
        Me.inProgressBtn.Name = "inProgressBtn"
        Me.inProgressBtn.Text = "inProgressBtn"
        Me.inProgressBtn.Location = New System.Drawing.Point(480, 0)
        Me.Controls.Add(Me.inProgressBtn)
        Me.Button2.Name = "Button2"
        Me.Button2.Text = "Button2"
        Me.Button2.Location = New System.Drawing.Point(640, 0)
        Me.Controls.Add(Me.Button2)
        Me.pendingcound.Name = "pendingcound"
        Me.pendingcound.Text = "pendingcound"
        Me.pendingcound.Location = New System.Drawing.Point(800, 0)
        Me.Controls.Add(Me.pendingcound)
        Me.PendingBtn.Name = "PendingBtn"
        Me.PendingBtn.Text = "PendingBtn"
        Me.PendingBtn.Location = New System.Drawing.Point(0, 30)
        Me.Controls.Add(Me.PendingBtn)
        Me.Button5.Name = "Button5"
        Me.Button5.Text = "Button5"
        Me.Button5.Location = New System.Drawing.Point(160, 30)
        Me.Controls.Add(Me.Button5)
        Me.completedcount.Name = "completedcount"
        Me.completedcount.Text = "completedcount"
        Me.completedcount.Location = New System.Drawing.Point(320, 30)
        Me.Controls.Add(Me.completedcount)
        Me.CompletedBtn.Name = "CompletedBtn"
        Me.CompletedBtn.Text = "CompletedBtn"
        Me.CompletedBtn.Location = New System.Drawing.Point(480, 30)
        Me.Controls.Add(Me.CompletedBtn)
        Me.Button10.Name = "Button10"
        Me.Button10.Text = "Button10"
        Me.Button10.Location = New System.Drawing.Point(640, 30)
        Me.Controls.Add(Me.Button10)
        Me.onholdcount.Name = "onholdcount"
        Me.onholdcount.Text = "onholdcount"
        Me.onholdcount.Location = New System.Drawing.Point(800, 30)
        Me.Controls.Add(Me.onholdcount)
        Me.HoldBtn.Name = "HoldBtn"
        Me.HoldBtn.Text = "HoldBtn"
        Me.HoldBtn.Location = New System.Drawing.Point(0, 60)
        Me.Controls.Add(Me.HoldBtn)
        Me.Button13.Name = "Button13"
        Me.Button13.Text = "Button13"
        Me.Button13.Location = New System.Drawing.Point(160, 60)
        Me.Controls.Add(Me.Button13)
        Me.returnedcount.Name = "returnedcount"
        Me.returnedcount.Text = "returnedcount"
        Me.returnedcount.Location = New System.Drawing.Point(320, 60)
        Me.Controls.Add(Me.returnedcount)
        Me.ReturnedBtn.Name = "ReturnedBtn"
        Me.ReturnedBtn.Text = "ReturnedBtn"
        Me.ReturnedBtn.Location = New System.Drawing.Point(480, 60)
        Me.Controls.Add(Me.ReturnedBtn)
        Me.FillByProjectStatusToolStrip.Name = "FillByProjectStatusToolStrip"
        Me.FillByProjectStatusToolStrip.Location = New System.Drawing.Point(640, 60)
        Me.Controls.Add(Me.FillByProjectStatusToolStrip)
        Me.ProjectStatusToolStripLabel.Name = "ProjectStatusToolStripLabel"
        Me.ProjectStatusToolStripLabel.Text = "ProjectStatusToolStripLabel"
        Me.FillByProjectStatusToolStrip.Items.Add(Me.ProjectStatusToolStripLabel)
        Me.ProjectStatusToolStripTextBox.Name = "ProjectStatusToolStripTextBox"
        Me.FillByProjectStatusToolStrip.Items.Add(Me.ProjectStatusToolStripTextBox)
        Me.FillByProjectStatusToolStripButton.Name = "FillByProjectStatusToolStripButton"
        Me.FillByProjectStatusToolStripButton.Text = "FillByProjectStatusToolStripButton"
        Me.FillByProjectStatusToolStrip.Items.Add(Me.FillByProjectStatusToolStripButton)
        Me.CountBtn.Name = "CountBtn"
        Me.CountBtn.Text = "CountBtn"
        Me.CountBtn.Location = New System.Drawing.Point(800, 60)
        Me.Controls.Add(Me.CountBtn)
        Me.ProjectHeadDataGridView.Name = "ProjectHeadDataGridView"
        Me.ProjectHeadDataGridView.Location = New System.Drawing.Point(0, 90)
        Me.ProjectHeadDataGridView.Size = New System.Drawing.Size(900, 300)
        Me.Controls.Add(Me.ProjectHeadDataGridView)
        Me.FinishedPerLabel1.Name = "FinishedPerLabel1"
        Me.FinishedPerLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectHeadBindingSource, "FinishedPer", True))
        Me.FinishedPerLabel1.Location = New System.Drawing.Point(0, 395)
        Me.Controls.Add(Me.FinishedPerLabel1)
        Me.ProjectReferenceLabel1.Name = "ProjectReferenceLabel1"
        Me.ProjectReferenceLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectHeadBindingSource, "ProjectReference", True))
        Me.ProjectReferenceLabel1.Location = New System.Drawing.Point(160, 395)
        Me.Controls.Add(Me.ProjectReferenceLabel1)
        Me.ProjectSupervaisorLabel1.Name = "ProjectSupervaisorLabel1"
        Me.ProjectSupervaisorLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectHeadBindingSource, "ProjectSupervaisor", True))
        Me.ProjectSupervaisorLabel1.Location = New System.Drawing.Point(320, 395)
        Me.Controls.Add(Me.ProjectSupervaisorLabel1)
        Me.ProjectEstimatedAmountLabel1.Name = "ProjectEstimatedAmountLabel1"
        Me.ProjectEstimatedAmountLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectHeadBindingSource, "ProjectEstimatedAmount", True))
        Me.ProjectEstimatedAmountLabel1.Location = New System.Drawing.Point(480, 395)
        Me.Controls.Add(Me.ProjectEstimatedAmountLabel1)
        Me.ProjectActulDateLabel1.Name = "ProjectActulDateLabel1"
        Me.ProjectActulDateLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectHeadBindingSource, "ProjectActulDate", True))
        Me.ProjectActulDateLabel1.Location = New System.Drawing.Point(640, 395)
        Me.Controls.Add(Me.ProjectActulDateLabel1)
        Me.ProjectEndDateLabel1.Name = "ProjectEndDateLabel1"
        Me.ProjectEndDateLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectHeadBindingSource, "ProjectEndDate", True))
        Me.ProjectEndDateLabel1.Location = New System.Drawing.Point(800, 395)
        Me.Controls.Add(Me.ProjectEndDateLabel1)
        Me.ProjectStartDateLabel1.Name = "ProjectStartDateLabel1"
        Me.ProjectStartDateLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectHeadBindingSource, "ProjectStartDate", True))
        Me.ProjectStartDateLabel1.Location = New System.Drawing.Point(0, 425)
        Me.Controls.Add(Me.ProjectStartDateLabel1)
        Me.ProjectLocationLabel1.Name = "ProjectLocationLabel1"
        Me.ProjectLocationLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectHeadBindingSource, "ProjectLocation", True))
        Me.ProjectLocationLabel1.Location = New System.Drawing.Point(160, 425)
        Me.Controls.Add(Me.ProjectLocationLabel1)
        Me.ProjectCustomerAddressLabel1.Name = "ProjectCustomerAddressLabel1"
        Me.ProjectCustomerAddressLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectHeadBindingSource, "ProjectCustomerAddress", True))
        Me.ProjectCustomerAddressLabel1.Location = New System.Drawing.Point(320, 425)
        Me.Controls.Add(Me.ProjectCustomerAddressLabel1)
        Me.Button1.Name = "Button1"
        Me.Button1.Text = "Button1"
        Me.Button1.Location = New System.Drawing.Point(480, 425)
        Me.Controls.Add(Me.Button1)
        Me.allcount.Name = "allcount"
        Me.allcount.Text = "allcount"
        Me.allcount.Location = New System.Drawing.Point(640, 425)
        Me.Controls.Add(Me.allcount)
        Me.allbtn.Name = "allbtn"
        Me.allbtn.Text = "allbtn"
        Me.allbtn.Location = New System.Drawing.Point(800, 425)
        Me.Controls.Add(Me.allbtn)
        Me.FillByStatusBranchToolStrip.Name = "FillByStatusBranchToolStrip"
        Me.FillByStatusBranchToolStrip.Location = New System.Drawing.Point(0, 455)
        Me.Controls.Add(Me.FillByStatusBranchToolStrip)
        Me.ProjectStatusToolStripLabel1.Name = "ProjectStatusToolStripLabel1"
        Me.ProjectStatusToolStripLabel1.Text = "ProjectStatusToolStripLabel1"
        Me.FillByStatusBranchToolStrip.Items.Add(Me.ProjectStatusToolStripLabel1)
        Me.ProjectStatusToolStripTextBox1.Name = "ProjectStatusToolStripTextBox1"
        Me.FillByStatusBranchToolStrip.Items.Add(Me.ProjectStatusToolStripTextBox1)
        Me.ProjBranchToolStripLabel.Name = "ProjBranchToolStripLabel"
        Me.ProjBranchToolStripLabel.Text = "ProjBranchToolStripLabel"
        Me.FillByStatusBranchToolStrip.Items.Add(Me.ProjBranchToolStripLabel)
        Me.ProjBranchToolStripTextBox.Name = "ProjBranchToolStripTextBox"
        Me.FillByStatusBranchToolStrip.Items.Add(Me.ProjBranchToolStripTextBox)
        Me.FillByStatusBranchToolStripButton.Name = "FillByStatusBranchToolStripButton"
        Me.FillByStatusBranchToolStripButton.Text = "FillByStatusBranchToolStripButton"
        Me.FillByStatusBranchToolStrip.Items.Add(Me.FillByStatusBranchToolStripButton)
        Me.FillByBranchToolStrip.Name = "FillByBranchToolStrip"
        Me.FillByBranchToolStrip.Location = New System.Drawing.Point(160, 455)
        Me.Controls.Add(Me.FillByBranchToolStrip)
        Me.ProjBranchToolStripLabel1.Name = "ProjBranchToolStripLabel1"
        Me.ProjBranchToolStripLabel1.Text = "ProjBranchToolStripLabel1"
        Me.FillByBranchToolStrip.Items.Add(Me.ProjBranchToolStripLabel1)
        Me.ProjBranchToolStripTextBox1.Name = "ProjBranchToolStripTextBox1"
        Me.FillByBranchToolStrip.Items.Add(Me.ProjBranchToolStripTextBox1)
        Me.FillByBranchToolStripButton.Name = "FillByBranchToolStripButton"
        Me.FillByBranchToolStripButton.Text = "FillByBranchToolStripButton"
        Me.FillByBranchToolStrip.Items.Add(Me.FillByBranchToolStripButton)
        Me.ItemSearchModeComboBox.Name = "ItemSearchModeComboBox"
        Me.ItemSearchModeComboBox.Location = New System.Drawing.Point(320, 455)
        Me.Controls.Add(Me.ItemSearchModeComboBox)
        Me.SearchText2.Name = "SearchText2"
        Me.SearchText2.Location = New System.Drawing.Point(480, 455)
        Me.Controls.Add(Me.SearchText2)
        Me.Button29.Name = "Button29"
        Me.Button29.Text = "Button29"
        Me.Button29.Location = New System.Drawing.Point(640, 455)
        Me.Controls.Add(Me.Button29)
        Me.DeleteBtn.Name = "DeleteBtn"
        Me.DeleteBtn.Text = "DeleteBtn"
        Me.DeleteBtn.Location = New System.Drawing.Point(800, 455)
        Me.Controls.Add(Me.DeleteBtn)
        Me.EditBtn.Name = "EditBtn"
        Me.EditBtn.Text = "EditBtn"
        Me.EditBtn.Location = New System.Drawing.Point(0, 485)
        Me.Controls.Add(Me.EditBtn)
        Me.NewBtn.Name = "NewBtn"
        Me.NewBtn.Text = "NewBtn"
        Me.NewBtn.Location = New System.Drawing.Point(160, 485)
        Me.Controls.Add(Me.NewBtn)
        Me.ProjectDetailsLabel1.Name = "ProjectDetailsLabel1"
        Me.ProjectDetailsLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectHeadBindingSource, "ProjectDetails", True))
        Me.ProjectDetailsLabel1.Location = New System.Drawing.Point(320, 485)
        Me.Controls.Add(Me.ProjectDetailsLabel1)
        Me.Button7.Name = "Button7"
        Me.Button7.Text = "Button7"
        Me.Button7.Location = New System.Drawing.Point(480, 485)
        Me.Controls.Add(Me.Button7)
        Me.close2.Name = "close2"
        Me.close2.Text = "close2"
        Me.close2.Location = New System.Drawing.Point(640, 485)
        Me.Controls.Add(Me.close2)
        Me.inventoryvalue.Name = "inventoryvalue"
        Me.inventoryvalue.Text = "inventoryvalue"
        Me.inventoryvalue.Location = New System.Drawing.Point(800, 485)
        Me.Controls.Add(Me.inventoryvalue)
        Me.AddInventorybtn.Name = "AddInventorybtn"
        Me.AddInventorybtn.Text = "AddInventorybtn"
        Me.AddInventorybtn.Location = New System.Drawing.Point(0, 515)
        Me.Controls.Add(Me.AddInventorybtn)
        Me.Viewinventorybtn.Name = "Viewinventorybtn"
        Me.Viewinventorybtn.Text = "Viewinventorybtn"
        Me.Viewinventorybtn.Location = New System.Drawing.Point(160, 515)
        Me.Controls.Add(Me.Viewinventorybtn)
        Me.ProjVcNoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectHeadBindingSource, "ProjVcNo", True))
        Me.ProjVcNoTextBox.Name = "ProjVcNoTextBox"
        Me.ProjVcNoTextBox.Location = New System.Drawing.Point(320, 515)
        Me.Controls.Add(Me.ProjVcNoTextBox)
        Me.paymentviewbtn.Name = "paymentviewbtn"
        Me.paymentviewbtn.Text = "paymentviewbtn"
        Me.paymentviewbtn.Location = New System.Drawing.Point(480, 515)
        Me.Controls.Add(Me.paymentviewbtn)
        Me.PaymentAdd.Name = "PaymentAdd"
        Me.PaymentAdd.Text = "PaymentAdd"
        Me.PaymentAdd.Location = New System.Drawing.Point(640, 515)
        Me.Controls.Add(Me.PaymentAdd)
        Me.paymentvalue.Name = "paymentvalue"
        Me.paymentvalue.Text = "paymentvalue"
        Me.paymentvalue.Location = New System.Drawing.Point(800, 515)
        Me.Controls.Add(Me.paymentvalue)
        Me.invoiceviewbtn.Name = "invoiceviewbtn"
        Me.invoiceviewbtn.Text = "invoiceviewbtn"
        Me.invoiceviewbtn.Location = New System.Drawing.Point(0, 545)
        Me.Controls.Add(Me.invoiceviewbtn)
        Me.addinvbtn.Name = "addinvbtn"
        Me.addinvbtn.Text = "addinvbtn"
        Me.addinvbtn.Location = New System.Drawing.Point(160, 545)
        Me.Controls.Add(Me.addinvbtn)
        Me.invvalue.Name = "invvalue"
        Me.invvalue.Text = "invvalue"
        Me.invvalue.Location = New System.Drawing.Point(320, 545)
        Me.Controls.Add(Me.invvalue)
        Me.Receiptviebtn.Name = "Receiptviebtn"
        Me.Receiptviebtn.Text = "Receiptviebtn"
        Me.Receiptviebtn.Location = New System.Drawing.Point(480, 545)
        Me.Controls.Add(Me.Receiptviebtn)
        Me.addreceipt.Name = "addreceipt"
        Me.addreceipt.Text = "addreceipt"
        Me.addreceipt.Location = New System.Drawing.Point(640, 545)
        Me.Controls.Add(Me.addreceipt)
        Me.receiptvalue.Name = "receiptvalue"
        Me.receiptvalue.Text = "receiptvalue"
        Me.receiptvalue.Location = New System.Drawing.Point(800, 545)
        Me.Controls.Add(Me.receiptvalue)
        Me.Button8.Name = "Button8"
        Me.Button8.Text = "Button8"
        Me.Button8.Location = New System.Drawing.Point(0, 575)
        Me.Controls.Add(Me.Button8)
        Me.calcbtn.Name = "calcbtn"
        Me.calcbtn.Text = "calcbtn"
        Me.calcbtn.Location = New System.Drawing.Point(160, 575)
        Me.Controls.Add(Me.calcbtn)
        Me.SearchBtnn.Name = "SearchBtnn"
        Me.SearchBtnn.Text = "SearchBtnn"
        Me.SearchBtnn.Location = New System.Drawing.Point(320, 575)
        Me.Controls.Add(Me.SearchBtnn)
        Me.FillByProjVcNoToolStrip.Name = "FillByProjVcNoToolStrip"
        Me.FillByProjVcNoToolStrip.Location = New System.Drawing.Point(480, 575)
        Me.Controls.Add(Me.FillByProjVcNoToolStrip)
        Me.ProjVcNoToolStripLabel.Name = "ProjVcNoToolStripLabel"
        Me.ProjVcNoToolStripLabel.Text = "ProjVcNoToolStripLabel"
        Me.FillByProjVcNoToolStrip.Items.Add(Me.ProjVcNoToolStripLabel)
        Me.ProjVcNoToolStripTextBox.Name = "ProjVcNoToolStripTextBox"
        Me.FillByProjVcNoToolStrip.Items.Add(Me.ProjVcNoToolStripTextBox)
        Me.FillByProjVcNoToolStripButton.Name = "FillByProjVcNoToolStripButton"
        Me.FillByProjVcNoToolStripButton.Text = "FillByProjVcNoToolStripButton"
        Me.FillByProjVcNoToolStrip.Items.Add(Me.FillByProjVcNoToolStripButton)
        Me.FillByProjectDescriptionToolStrip.Name = "FillByProjectDescriptionToolStrip"
        Me.FillByProjectDescriptionToolStrip.Location = New System.Drawing.Point(640, 575)
        Me.Controls.Add(Me.FillByProjectDescriptionToolStrip)
        Me.ProjectDescriptionToolStripLabel.Name = "ProjectDescriptionToolStripLabel"
        Me.ProjectDescriptionToolStripLabel.Text = "ProjectDescriptionToolStripLabel"
        Me.FillByProjectDescriptionToolStrip.Items.Add(Me.ProjectDescriptionToolStripLabel)
        Me.ProjectDescriptionToolStripTextBox.Name = "ProjectDescriptionToolStripTextBox"
        Me.FillByProjectDescriptionToolStrip.Items.Add(Me.ProjectDescriptionToolStripTextBox)
        Me.FillByProjectDescriptionToolStripButton.Name = "FillByProjectDescriptionToolStripButton"
        Me.FillByProjectDescriptionToolStripButton.Text = "FillByProjectDescriptionToolStripButton"
        Me.FillByProjectDescriptionToolStrip.Items.Add(Me.FillByProjectDescriptionToolStripButton)
        Me.FillByProjectReferenceToolStrip.Name = "FillByProjectReferenceToolStrip"
        Me.FillByProjectReferenceToolStrip.Location = New System.Drawing.Point(800, 575)
        Me.Controls.Add(Me.FillByProjectReferenceToolStrip)
        Me.ProjectReferenceToolStripLabel.Name = "ProjectReferenceToolStripLabel"
        Me.ProjectReferenceToolStripLabel.Text = "ProjectReferenceToolStripLabel"
        Me.FillByProjectReferenceToolStrip.Items.Add(Me.ProjectReferenceToolStripLabel)
        Me.ProjectReferenceToolStripTextBox.Name = "ProjectReferenceToolStripTextBox"
        Me.FillByProjectReferenceToolStrip.Items.Add(Me.ProjectReferenceToolStripTextBox)
        Me.FillByProjectReferenceToolStripButton.Name = "FillByProjectReferenceToolStripButton"
        Me.FillByProjectReferenceToolStripButton.Text = "FillByProjectReferenceToolStripButton"
        Me.FillByProjectReferenceToolStrip.Items.Add(Me.FillByProjectReferenceToolStripButton)
        Me.FillByProjectCustomerToolStrip.Name = "FillByProjectCustomerToolStrip"
        Me.FillByProjectCustomerToolStrip.Location = New System.Drawing.Point(0, 605)
        Me.Controls.Add(Me.FillByProjectCustomerToolStrip)
        Me.ProjectCustomerToolStripLabel.Name = "ProjectCustomerToolStripLabel"
        Me.ProjectCustomerToolStripLabel.Text = "ProjectCustomerToolStripLabel"
        Me.FillByProjectCustomerToolStrip.Items.Add(Me.ProjectCustomerToolStripLabel)
        Me.ProjectCustomerToolStripTextBox.Name = "ProjectCustomerToolStripTextBox"
        Me.FillByProjectCustomerToolStrip.Items.Add(Me.ProjectCustomerToolStripTextBox)
        Me.FillByProjectCustomerToolStripButton.Name = "FillByProjectCustomerToolStripButton"
        Me.FillByProjectCustomerToolStripButton.Text = "FillByProjectCustomerToolStripButton"
        Me.FillByProjectCustomerToolStrip.Items.Add(Me.FillByProjectCustomerToolStripButton)
        Me.FillByProjectCustomerMobileToolStrip.Name = "FillByProjectCustomerMobileToolStrip"
        Me.FillByProjectCustomerMobileToolStrip.Location = New System.Drawing.Point(160, 605)
        Me.Controls.Add(Me.FillByProjectCustomerMobileToolStrip)
        Me.ProjectCustomerMobileToolStripLabel.Name = "ProjectCustomerMobileToolStripLabel"
        Me.ProjectCustomerMobileToolStripLabel.Text = "ProjectCustomerMobileToolStripLabel"
        Me.FillByProjectCustomerMobileToolStrip.Items.Add(Me.ProjectCustomerMobileToolStripLabel)
        Me.ProjectCustomerMobileToolStripTextBox.Name = "ProjectCustomerMobileToolStripTextBox"
        Me.FillByProjectCustomerMobileToolStrip.Items.Add(Me.ProjectCustomerMobileToolStripTextBox)
        Me.FillByProjectCustomerMobileToolStripButton.Name = "FillByProjectCustomerMobileToolStripButton"
        Me.FillByProjectCustomerMobileToolStripButton.Text = "FillByProjectCustomerMobileToolStripButton"
        Me.FillByProjectCustomerMobileToolStrip.Items.Add(Me.FillByProjectCustomerMobileToolStripButton)
        Me.FillByProjVcNoEquelToolStrip.Name = "FillByProjVcNoEquelToolStrip"
        Me.FillByProjVcNoEquelToolStrip.Location = New System.Drawing.Point(320, 605)
        Me.Controls.Add(Me.FillByProjVcNoEquelToolStrip)
        Me.ProjVcNoToolStripLabel1.Name = "ProjVcNoToolStripLabel1"
        Me.ProjVcNoToolStripLabel1.Text = "ProjVcNoToolStripLabel1"
        Me.FillByProjVcNoEquelToolStrip.Items.Add(Me.ProjVcNoToolStripLabel1)
        Me.ProjVcNoToolStripTextBox1.Name = "ProjVcNoToolStripTextBox1"
        Me.FillByProjVcNoEquelToolStrip.Items.Add(Me.ProjVcNoToolStripTextBox1)
        Me.FillByProjVcNoEquelToolStripButton.Name = "FillByProjVcNoEquelToolStripButton"
        Me.FillByProjVcNoEquelToolStripButton.Text = "FillByProjVcNoEquelToolStripButton"
        Me.FillByProjVcNoEquelToolStrip.Items.Add(Me.FillByProjVcNoEquelToolStripButton)
        Me.FinPerLink.Name = "FinPerLink"
        Me.FinPerLink.Text = "FinPerLink"
        Me.FinPerLink.Location = New System.Drawing.Point(480, 605)
        Me.Controls.Add(Me.FinPerLink)
        Me.ProjectStatusLabel1.Name = "ProjectStatusLabel1"
        Me.ProjectStatusLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectHeadBindingSource, "ProjectStatus", True))
        Me.ProjectStatusLabel1.Location = New System.Drawing.Point(640, 605)
        Me.Controls.Add(Me.ProjectStatusLabel1)
        Me.statusupdlink.Name = "statusupdlink"
        Me.statusupdlink.Text = "statusupdlink"
        Me.statusupdlink.Location = New System.Drawing.Point(800, 605)
        Me.Controls.Add(Me.statusupdlink)
        Me.estamtlink.Name = "estamtlink"
        Me.estamtlink.Text = "estamtlink"
        Me.estamtlink.Location = New System.Drawing.Point(0, 635)
        Me.Controls.Add(Me.estamtlink)
        Me.refreshBtn.Name = "refreshBtn"
        Me.refreshBtn.Text = "refreshBtn"
        Me.refreshBtn.Location = New System.Drawing.Point(160, 635)
        Me.Controls.Add(Me.refreshBtn)
        Me.ProjectAssignedPersonsLabel1.Name = "ProjectAssignedPersonsLabel1"
        Me.ProjectAssignedPersonsLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectHeadBindingSource, "ProjectAssignedPersons", True))
        Me.ProjectAssignedPersonsLabel1.Location = New System.Drawing.Point(320, 635)
        Me.Controls.Add(Me.ProjectAssignedPersonsLabel1)
        Me.qotview.Name = "qotview"
        Me.qotview.Text = "qotview"
        Me.qotview.Location = New System.Drawing.Point(480, 635)
        Me.Controls.Add(Me.qotview)
        Me.qotadd.Name = "qotadd"
        Me.qotadd.Text = "qotadd"
        Me.qotadd.Location = New System.Drawing.Point(640, 635)
        Me.Controls.Add(Me.qotadd)
        Me.qotcount.Name = "qotcount"
        Me.qotcount.Text = "qotcount"
        Me.qotcount.Location = New System.Drawing.Point(800, 635)
        Me.Controls.Add(Me.qotcount)
        Me.FillByProjectSupervaisorToolStrip.Name = "FillByProjectSupervaisorToolStrip"
        Me.FillByProjectSupervaisorToolStrip.Location = New System.Drawing.Point(0, 665)
        Me.Controls.Add(Me.FillByProjectSupervaisorToolStrip)
        Me.ProjectSupervaisorToolStripLabel.Name = "ProjectSupervaisorToolStripLabel"
        Me.ProjectSupervaisorToolStripLabel.Text = "ProjectSupervaisorToolStripLabel"
        Me.FillByProjectSupervaisorToolStrip.Items.Add(Me.ProjectSupervaisorToolStripLabel)
        Me.ProjectSupervaisorToolStripTextBox.Name = "ProjectSupervaisorToolStripTextBox"
        Me.FillByProjectSupervaisorToolStrip.Items.Add(Me.ProjectSupervaisorToolStripTextBox)
        Me.FillByProjectSupervaisorToolStripButton.Name = "FillByProjectSupervaisorToolStripButton"
        Me.FillByProjectSupervaisorToolStripButton.Text = "FillByProjectSupervaisorToolStripButton"
        Me.FillByProjectSupervaisorToolStrip.Items.Add(Me.FillByProjectSupervaisorToolStripButton)
        Me.FillByProjectAssignedPersonsToolStrip.Name = "FillByProjectAssignedPersonsToolStrip"
        Me.FillByProjectAssignedPersonsToolStrip.Location = New System.Drawing.Point(160, 665)
        Me.Controls.Add(Me.FillByProjectAssignedPersonsToolStrip)
        Me.ProjectAssignedPersonsToolStripLabel.Name = "ProjectAssignedPersonsToolStripLabel"
        Me.ProjectAssignedPersonsToolStripLabel.Text = "ProjectAssignedPersonsToolStripLabel"
        Me.FillByProjectAssignedPersonsToolStrip.Items.Add(Me.ProjectAssignedPersonsToolStripLabel)
        Me.ProjectAssignedPersonsToolStripTextBox.Name = "ProjectAssignedPersonsToolStripTextBox"
        Me.FillByProjectAssignedPersonsToolStrip.Items.Add(Me.ProjectAssignedPersonsToolStripTextBox)
        Me.FillByProjectAssignedPersonsToolStripButton.Name = "FillByProjectAssignedPersonsToolStripButton"
        Me.FillByProjectAssignedPersonsToolStripButton.Text = "FillByProjectAssignedPersonsToolStripButton"
        Me.FillByProjectAssignedPersonsToolStrip.Items.Add(Me.FillByProjectAssignedPersonsToolStripButton)
        Me.NotesBtn.Name = "NotesBtn"
        Me.NotesBtn.Text = "NotesBtn"
        Me.NotesBtn.Location = New System.Drawing.Point(320, 665)
        Me.Controls.Add(Me.NotesBtn)
        Me.newpermission.Name = "newpermission"
        Me.newpermission.Location = New System.Drawing.Point(480, 665)
        Me.Controls.Add(Me.newpermission)
        Me.updfinisheddt.Name = "updfinisheddt"
        Me.updfinisheddt.Text = "updfinisheddt"
        Me.updfinisheddt.Location = New System.Drawing.Point(640, 665)
        Me.Controls.Add(Me.updfinisheddt)
        Me.SMSBtn.Name = "SMSBtn"
        Me.SMSBtn.Text = "SMSBtn"
        Me.SMSBtn.Location = New System.Drawing.Point(800, 665)
        Me.Controls.Add(Me.SMSBtn)
        Me.Button3.Name = "Button3"
        Me.Button3.Text = "Button3"
        Me.Button3.Location = New System.Drawing.Point(0, 695)
        Me.Controls.Add(Me.Button3)
        Me.delivercount.Name = "delivercount"
        Me.delivercount.Text = "delivercount"
        Me.delivercount.Location = New System.Drawing.Point(160, 695)
        Me.Controls.Add(Me.delivercount)
        Me.deliverdbtn.Name = "deliverdbtn"
        Me.deliverdbtn.Text = "deliverdbtn"
        Me.deliverdbtn.Location = New System.Drawing.Point(320, 695)
        Me.Controls.Add(Me.deliverdbtn)
        Me.SaveBtn.Name = "SaveBtn"
        Me.SaveBtn.Text = "SaveBtn"
        Me.SaveBtn.Location = New System.Drawing.Point(480, 695)
        Me.Controls.Add(Me.SaveBtn)
        Me.ProjectCost.Name = "ProjectCost"
        Me.ProjectCost.Text = "ProjectCost"
        Me.ProjectCost.Location = New System.Drawing.Point(640, 695)
        Me.Controls.Add(Me.ProjectCost)
        Me.InvoicedAmtLbl.Name = "InvoicedAmtLbl"
        Me.InvoicedAmtLbl.Text = "InvoicedAmtLbl"
        Me.InvoicedAmtLbl.Location = New System.Drawing.Point(800, 695)
        Me.Controls.Add(Me.InvoicedAmtLbl)
        Me.ProjectProfitLBL.Name = "ProjectProfitLBL"
        Me.ProjectProfitLBL.Text = "ProjectProfitLBL"
        Me.ProjectProfitLBL.Location = New System.Drawing.Point(0, 725)
        Me.Controls.Add(Me.ProjectProfitLBL)
        Me.CashInvAmt.Name = "CashInvAmt"
        Me.CashInvAmt.Text = "CashInvAmt"
        Me.CashInvAmt.Location = New System.Drawing.Point(160, 725)
        Me.Controls.Add(Me.CashInvAmt)
        Me.BankInvAmt.Name = "BankInvAmt"
        Me.BankInvAmt.Text = "BankInvAmt"
        Me.BankInvAmt.Location = New System.Drawing.Point(320, 725)
        Me.Controls.Add(Me.BankInvAmt)
        Me.ReceiptAmt.Name = "ReceiptAmt"
        Me.ReceiptAmt.Text = "ReceiptAmt"
        Me.ReceiptAmt.Location = New System.Drawing.Point(480, 725)
        Me.Controls.Add(Me.ReceiptAmt)
        Me.CollectedTotal.Name = "CollectedTotal"
        Me.CollectedTotal.Text = "CollectedTotal"
        Me.CollectedTotal.Location = New System.Drawing.Point(640, 725)
        Me.Controls.Add(Me.CollectedTotal)
        Me.BalanceAmt.Name = "BalanceAmt"
        Me.BalanceAmt.Text = "BalanceAmt"
        Me.BalanceAmt.Location = New System.Drawing.Point(800, 725)
        Me.Controls.Add(Me.BalanceAmt)
        Me.ProjectCustom1Label1.Name = "ProjectCustom1Label1"
        Me.ProjectCustom1Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectHeadBindingSource, "ProjectCustom1", True))
        Me.ProjectCustom1Label1.Location = New System.Drawing.Point(0, 755)
        Me.Controls.Add(Me.ProjectCustom1Label1)
        Me.ProjectCustom2Label1.Name = "ProjectCustom2Label1"
        Me.ProjectCustom2Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectHeadBindingSource, "ProjectCustom2", True))
        Me.ProjectCustom2Label1.Location = New System.Drawing.Point(160, 755)
        Me.Controls.Add(Me.ProjectCustom2Label1)
        Me.ProjectCustom3Label1.Name = "ProjectCustom3Label1"
        Me.ProjectCustom3Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectHeadBindingSource, "ProjectCustom3", True))
        Me.ProjectCustom3Label1.Location = New System.Drawing.Point(320, 755)
        Me.Controls.Add(Me.ProjectCustom3Label1)
        Me.ProjectCustom4Label1.Name = "ProjectCustom4Label1"
        Me.ProjectCustom4Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectHeadBindingSource, "ProjectCustom4", True))
        Me.ProjectCustom4Label1.Location = New System.Drawing.Point(480, 755)
        Me.Controls.Add(Me.ProjectCustom4Label1)
        Me.ProjectCustom5Label1.Name = "ProjectCustom5Label1"
        Me.ProjectCustom5Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectHeadBindingSource, "ProjectCustom5", True))
        Me.ProjectCustom5Label1.Location = New System.Drawing.Point(640, 755)
        Me.Controls.Add(Me.ProjectCustom5Label1)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Text = "LinkLabel1"
        Me.LinkLabel1.Location = New System.Drawing.Point(800, 755)
        Me.Controls.Add(Me.LinkLabel1)
        Me.ProjectLabelsTBLBindingSource.DataMember = "ProjectLabelsTBL"
        Me.ProjectLabelsTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        Me.ProjectLabelsTBLTableAdapter.ClearBeforeFill = True
        Me.PrCsIDTextBox.Name = "PrCsIDTextBox"
        Me.PrCsIDTextBox.Location = New System.Drawing.Point(0, 785)
        Me.Controls.Add(Me.PrCsIDTextBox)
        Me.PrSerialNumberTextBox.Name = "PrSerialNumberTextBox"
        Me.PrSerialNumberTextBox.Location = New System.Drawing.Point(160, 785)
        Me.Controls.Add(Me.PrSerialNumberTextBox)
        Me.PrDescriptionTextBox.Name = "PrDescriptionTextBox"
        Me.PrDescriptionTextBox.Location = New System.Drawing.Point(320, 785)
        Me.Controls.Add(Me.PrDescriptionTextBox)
        Me.PrCustomerNameTextBox.Name = "PrCustomerNameTextBox"
        Me.PrCustomerNameTextBox.Location = New System.Drawing.Point(480, 785)
        Me.Controls.Add(Me.PrCustomerNameTextBox)
        Me.PrCustomerContactTextBox.Name = "PrCustomerContactTextBox"
        Me.PrCustomerContactTextBox.Location = New System.Drawing.Point(640, 785)
        Me.Controls.Add(Me.PrCustomerContactTextBox)
        Me.PrCustomerAddressTextBox.Name = "PrCustomerAddressTextBox"
        Me.PrCustomerAddressTextBox.Location = New System.Drawing.Point(800, 785)
        Me.Controls.Add(Me.PrCustomerAddressTextBox)
        Me.PrJobLocationTextBox.Name = "PrJobLocationTextBox"
        Me.PrJobLocationTextBox.Location = New System.Drawing.Point(0, 815)
        Me.Controls.Add(Me.PrJobLocationTextBox)
        Me.PrStartDateTextBox.Name = "PrStartDateTextBox"
        Me.PrStartDateTextBox.Location = New System.Drawing.Point(160, 815)
        Me.Controls.Add(Me.PrStartDateTextBox)
        Me.PrEndDateTextBox.Name = "PrEndDateTextBox"
        Me.PrEndDateTextBox.Location = New System.Drawing.Point(320, 815)
        Me.Controls.Add(Me.PrEndDateTextBox)
        Me.PrReferanceTextBox.Name = "PrReferanceTextBox"
        Me.PrReferanceTextBox.Location = New System.Drawing.Point(480, 815)
        Me.Controls.Add(Me.PrReferanceTextBox)
        Me.PrSupervisorTextBox.Name = "PrSupervisorTextBox"
        Me.PrSupervisorTextBox.Location = New System.Drawing.Point(640, 815)
        Me.Controls.Add(Me.PrSupervisorTextBox)
        Me.PrAssignedPersonTextBox.Name = "PrAssignedPersonTextBox"
        Me.PrAssignedPersonTextBox.Location = New System.Drawing.Point(800, 815)
        Me.Controls.Add(Me.PrAssignedPersonTextBox)
        Me.PrEstAmtTextBox.Name = "PrEstAmtTextBox"
        Me.PrEstAmtTextBox.Location = New System.Drawing.Point(0, 845)
        Me.Controls.Add(Me.PrEstAmtTextBox)
        Me.PrNotesTextBox.Name = "PrNotesTextBox"
        Me.PrNotesTextBox.Location = New System.Drawing.Point(160, 845)
        Me.Controls.Add(Me.PrNotesTextBox)
        Me.PrCustom1TextBox.Name = "PrCustom1TextBox"
        Me.PrCustom1TextBox.Location = New System.Drawing.Point(320, 845)
        Me.Controls.Add(Me.PrCustom1TextBox)
        Me.PrCustom2TextBox.Name = "PrCustom2TextBox"
        Me.PrCustom2TextBox.Location = New System.Drawing.Point(480, 845)
        Me.Controls.Add(Me.PrCustom2TextBox)
        Me.PrCustom3TextBox.Name = "PrCustom3TextBox"
        Me.PrCustom3TextBox.Location = New System.Drawing.Point(640, 845)
        Me.Controls.Add(Me.PrCustom3TextBox)
        Me.PrCustom4TextBox.Name = "PrCustom4TextBox"
        Me.PrCustom4TextBox.Location = New System.Drawing.Point(800, 845)
        Me.Controls.Add(Me.PrCustom4TextBox)
        Me.PrCustom5TextBox.Name = "PrCustom5TextBox"
        Me.PrCustom5TextBox.Location = New System.Drawing.Point(0, 875)
        Me.Controls.Add(Me.PrCustom5TextBox)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Text = "GroupBox1"
        Me.GroupBox1.Location = New System.Drawing.Point(160, 875)
        Me.Controls.Add(Me.GroupBox1)
        Me.Label8.Name = "Label8"
        Me.Label8.Text = "Label8"
        Me.Label8.Location = New System.Drawing.Point(320, 875)
        Me.Controls.Add(Me.Label8)
        Me.CustomerAddTxt.Name = "CustomerAddTxt"
        Me.CustomerAddTxt.Text = "CustomerAddTxt"
        Me.CustomerAddTxt.Location = New System.Drawing.Point(480, 875)
        Me.Controls.Add(Me.CustomerAddTxt)
        Me.joblocationlbl.Name = "joblocationlbl"
        Me.joblocationlbl.Text = "joblocationlbl"
        Me.joblocationlbl.Location = New System.Drawing.Point(640, 875)
        Me.Controls.Add(Me.joblocationlbl)
        Me.StartDtLBL.Name = "StartDtLBL"
        Me.StartDtLBL.Text = "StartDtLBL"
        Me.StartDtLBL.Location = New System.Drawing.Point(800, 875)
        Me.Controls.Add(Me.StartDtLBL)
        Me.EstEndDt.Name = "EstEndDt"
        Me.EstEndDt.Text = "EstEndDt"
        Me.EstEndDt.Location = New System.Drawing.Point(0, 905)
        Me.Controls.Add(Me.EstEndDt)
        Me.EstimateAmountLBL.Name = "EstimateAmountLBL"
        Me.EstimateAmountLBL.Text = "EstimateAmountLBL"
        Me.EstimateAmountLBL.Location = New System.Drawing.Point(160, 905)
        Me.Controls.Add(Me.EstimateAmountLBL)
        Me.Supervisorlbl.Name = "Supervisorlbl"
        Me.Supervisorlbl.Text = "Supervisorlbl"
        Me.Supervisorlbl.Location = New System.Drawing.Point(320, 905)
        Me.Controls.Add(Me.Supervisorlbl)
        Me.AssignedPersonslbl.Name = "AssignedPersonslbl"
        Me.AssignedPersonslbl.Text = "AssignedPersonslbl"
        Me.AssignedPersonslbl.Location = New System.Drawing.Point(480, 905)
        Me.Controls.Add(Me.AssignedPersonslbl)
        Me.Referencelbl.Name = "Referencelbl"
        Me.Referencelbl.Text = "Referencelbl"
        Me.Referencelbl.Location = New System.Drawing.Point(640, 905)
        Me.Controls.Add(Me.Referencelbl)
        Me.Custom01lbl.Name = "Custom01lbl"
        Me.Custom01lbl.Text = "Custom01lbl"
        Me.Custom01lbl.Location = New System.Drawing.Point(800, 905)
        Me.Controls.Add(Me.Custom01lbl)
        Me.Custom02lbl.Name = "Custom02lbl"
        Me.Custom02lbl.Text = "Custom02lbl"
        Me.Custom02lbl.Location = New System.Drawing.Point(0, 935)
        Me.Controls.Add(Me.Custom02lbl)
        Me.Custom03lbl.Name = "Custom03lbl"
        Me.Custom03lbl.Text = "Custom03lbl"
        Me.Custom03lbl.Location = New System.Drawing.Point(160, 935)
        Me.Controls.Add(Me.Custom03lbl)
        Me.ProjectRefNoTextBox.Name = "ProjectRefNoTextBox"
        Me.ProjectRefNoTextBox.Location = New System.Drawing.Point(320, 935)
        Me.Controls.Add(Me.ProjectRefNoTextBox)
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "ProjVcNo"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.ProjectHeadDataGridView.Columns.Add(Me.DataGridViewTextBoxColumn26)
        Me.ProjectRefNo.DataPropertyName = "ProjectRefNo"
        Me.ProjectRefNo.Name = "ProjectRefNo"
        Me.ProjectHeadDataGridView.Columns.Add(Me.ProjectRefNo)
        Me.ProjectDescription.DataPropertyName = "ProjectDescription"
        Me.ProjectDescription.Name = "ProjectDescription"
        Me.ProjectHeadDataGridView.Columns.Add(Me.ProjectDescription)
        Me.ProjectCustomer.DataPropertyName = "ProjectCustomer"
        Me.ProjectCustomer.Name = "ProjectCustomer"
        Me.ProjectHeadDataGridView.Columns.Add(Me.ProjectCustomer)
        Me.ProjectCustomerMobile.DataPropertyName = "ProjectCustomerMobile"
        Me.ProjectCustomerMobile.Name = "ProjectCustomerMobile"
        Me.ProjectHeadDataGridView.Columns.Add(Me.ProjectCustomerMobile)
        Me.ProjectReference.DataPropertyName = "ProjectReference"
        Me.ProjectReference.Name = "ProjectReference"
        Me.ProjectHeadDataGridView.Columns.Add(Me.ProjectReference)
        Me.ProjectSupervaisor.DataPropertyName = "ProjectSupervaisor"
        Me.ProjectSupervaisor.Name = "ProjectSupervaisor"
        Me.ProjectHeadDataGridView.Columns.Add(Me.ProjectSupervaisor)
        Me.ProjectAssignedPersons.DataPropertyName = "ProjectAssignedPersons"
        Me.ProjectAssignedPersons.Name = "ProjectAssignedPersons"
        Me.ProjectHeadDataGridView.Columns.Add(Me.ProjectAssignedPersons)
        Me.ProjectStatus.DataPropertyName = "ProjectStatus"
        Me.ProjectStatus.Name = "ProjectStatus"
        Me.ProjectHeadDataGridView.Columns.Add(Me.ProjectStatus)
        Me.ProjectHeadDataGridView.AllowUserToAddRows = False
        Me.ProjectHeadDataGridView.AllowUserToDeleteRows = False
        Me.ProjectHeadDataGridView.ReadOnly = True
        Me.ProjectHeadDataGridView.AutoGenerateColumns = False
        Me.ProjectHeadDataGridView.DataSource = Me.ProjectHeadBindingSource
        Me.FillByProjectRefNoToolStrip.Name = "FillByProjectRefNoToolStrip"
        Me.FillByProjectRefNoToolStrip.Location = New System.Drawing.Point(480, 935)
        Me.Controls.Add(Me.FillByProjectRefNoToolStrip)
        Me.ProjectRefNoToolStripLabel.Name = "ProjectRefNoToolStripLabel"
        Me.ProjectRefNoToolStripLabel.Text = "ProjectRefNoToolStripLabel"
        Me.FillByProjectRefNoToolStrip.Items.Add(Me.ProjectRefNoToolStripLabel)
        Me.ProjectRefNoToolStripTextBox.Name = "ProjectRefNoToolStripTextBox"
        Me.FillByProjectRefNoToolStrip.Items.Add(Me.ProjectRefNoToolStripTextBox)
        Me.FillByProjectRefNoToolStripButton.Name = "FillByProjectRefNoToolStripButton"
        Me.FillByProjectRefNoToolStripButton.Text = "FillByProjectRefNoToolStripButton"
        Me.FillByProjectRefNoToolStrip.Items.Add(Me.FillByProjectRefNoToolStripButton)
        Me.SelectionLbl.Name = "SelectionLbl"
        Me.SelectionLbl.Text = "SelectionLbl"
        Me.SelectionLbl.Location = New System.Drawing.Point(640, 935)
        Me.Controls.Add(Me.SelectionLbl)
        Me.FillByProjVcNoProjBranchEquelToolStrip.Name = "FillByProjVcNoProjBranchEquelToolStrip"
        Me.FillByProjVcNoProjBranchEquelToolStrip.Location = New System.Drawing.Point(800, 935)
        Me.Controls.Add(Me.FillByProjVcNoProjBranchEquelToolStrip)
        Me.ProjVcNoToolStripLabel2.Name = "ProjVcNoToolStripLabel2"
        Me.ProjVcNoToolStripLabel2.Text = "ProjVcNoToolStripLabel2"
        Me.FillByProjVcNoProjBranchEquelToolStrip.Items.Add(Me.ProjVcNoToolStripLabel2)
        Me.ProjVcNoToolStripTextBox2.Name = "ProjVcNoToolStripTextBox2"
        Me.FillByProjVcNoProjBranchEquelToolStrip.Items.Add(Me.ProjVcNoToolStripTextBox2)
        Me.ProjBranchToolStripLabel2.Name = "ProjBranchToolStripLabel2"
        Me.ProjBranchToolStripLabel2.Text = "ProjBranchToolStripLabel2"
        Me.FillByProjVcNoProjBranchEquelToolStrip.Items.Add(Me.ProjBranchToolStripLabel2)
        Me.ProjBranchToolStripTextBox2.Name = "ProjBranchToolStripTextBox2"
        Me.FillByProjVcNoProjBranchEquelToolStrip.Items.Add(Me.ProjBranchToolStripTextBox2)
        Me.FillByProjVcNoProjBranchEquelToolStripButton.Name = "FillByProjVcNoProjBranchEquelToolStripButton"
        Me.FillByProjVcNoProjBranchEquelToolStripButton.Text = "FillByProjVcNoProjBranchEquelToolStripButton"
        Me.FillByProjVcNoProjBranchEquelToolStrip.Items.Add(Me.FillByProjVcNoProjBranchEquelToolStripButton)
        Me.FillByProjVcNoProjBranchProjectStatusToolStrip.Name = "FillByProjVcNoProjBranchProjectStatusToolStrip"
        Me.FillByProjVcNoProjBranchProjectStatusToolStrip.Location = New System.Drawing.Point(0, 965)
        Me.Controls.Add(Me.FillByProjVcNoProjBranchProjectStatusToolStrip)
        Me.ProjVcNoToolStripLabel3.Name = "ProjVcNoToolStripLabel3"
        Me.ProjVcNoToolStripLabel3.Text = "ProjVcNoToolStripLabel3"
        Me.FillByProjVcNoProjBranchProjectStatusToolStrip.Items.Add(Me.ProjVcNoToolStripLabel3)
        Me.ProjVcNoToolStripTextBox3.Name = "ProjVcNoToolStripTextBox3"
        Me.FillByProjVcNoProjBranchProjectStatusToolStrip.Items.Add(Me.ProjVcNoToolStripTextBox3)
        Me.ProjBranchToolStripLabel3.Name = "ProjBranchToolStripLabel3"
        Me.ProjBranchToolStripLabel3.Text = "ProjBranchToolStripLabel3"
        Me.FillByProjVcNoProjBranchProjectStatusToolStrip.Items.Add(Me.ProjBranchToolStripLabel3)
        Me.ProjBranchToolStripTextBox3.Name = "ProjBranchToolStripTextBox3"
        Me.FillByProjVcNoProjBranchProjectStatusToolStrip.Items.Add(Me.ProjBranchToolStripTextBox3)
        Me.ProjectStatusToolStripLabel2.Name = "ProjectStatusToolStripLabel2"
        Me.ProjectStatusToolStripLabel2.Text = "ProjectStatusToolStripLabel2"
        Me.FillByProjVcNoProjBranchProjectStatusToolStrip.Items.Add(Me.ProjectStatusToolStripLabel2)
        Me.ProjectStatusToolStripTextBox2.Name = "ProjectStatusToolStripTextBox2"
        Me.FillByProjVcNoProjBranchProjectStatusToolStrip.Items.Add(Me.ProjectStatusToolStripTextBox2)
        Me.FillByProjVcNoProjBranchProjectStatusToolStripButton.Name = "FillByProjVcNoProjBranchProjectStatusToolStripButton"
        Me.FillByProjVcNoProjBranchProjectStatusToolStripButton.Text = "FillByProjVcNoProjBranchProjectStatusToolStripButton"
        Me.FillByProjVcNoProjBranchProjectStatusToolStrip.Items.Add(Me.FillByProjVcNoProjBranchProjectStatusToolStripButton)
        Me.FillByProjectDescriptionProjBranchToolStrip.Name = "FillByProjectDescriptionProjBranchToolStrip"
        Me.FillByProjectDescriptionProjBranchToolStrip.Location = New System.Drawing.Point(160, 965)
        Me.Controls.Add(Me.FillByProjectDescriptionProjBranchToolStrip)
        Me.ProjectDescriptionToolStripLabel1.Name = "ProjectDescriptionToolStripLabel1"
        Me.ProjectDescriptionToolStripLabel1.Text = "ProjectDescriptionToolStripLabel1"
        Me.FillByProjectDescriptionProjBranchToolStrip.Items.Add(Me.ProjectDescriptionToolStripLabel1)
        Me.ProjectDescriptionToolStripTextBox1.Name = "ProjectDescriptionToolStripTextBox1"
        Me.FillByProjectDescriptionProjBranchToolStrip.Items.Add(Me.ProjectDescriptionToolStripTextBox1)
        Me.ProjBranchToolStripLabel4.Name = "ProjBranchToolStripLabel4"
        Me.ProjBranchToolStripLabel4.Text = "ProjBranchToolStripLabel4"
        Me.FillByProjectDescriptionProjBranchToolStrip.Items.Add(Me.ProjBranchToolStripLabel4)
        Me.ProjBranchToolStripTextBox4.Name = "ProjBranchToolStripTextBox4"
        Me.FillByProjectDescriptionProjBranchToolStrip.Items.Add(Me.ProjBranchToolStripTextBox4)
        Me.FillByProjectDescriptionProjBranchToolStripButton.Name = "FillByProjectDescriptionProjBranchToolStripButton"
        Me.FillByProjectDescriptionProjBranchToolStripButton.Text = "FillByProjectDescriptionProjBranchToolStripButton"
        Me.FillByProjectDescriptionProjBranchToolStrip.Items.Add(Me.FillByProjectDescriptionProjBranchToolStripButton)
        Me.FillByProjectDescriptionProjBranchProjectStatusToolStrip.Name = "FillByProjectDescriptionProjBranchProjectStatusToolStrip"
        Me.FillByProjectDescriptionProjBranchProjectStatusToolStrip.Location = New System.Drawing.Point(320, 965)
        Me.Controls.Add(Me.FillByProjectDescriptionProjBranchProjectStatusToolStrip)
        Me.ProjectDescriptionToolStripLabel2.Name = "ProjectDescriptionToolStripLabel2"
        Me.ProjectDescriptionToolStripLabel2.Text = "ProjectDescriptionToolStripLabel2"
        Me.FillByProjectDescriptionProjBranchProjectStatusToolStrip.Items.Add(Me.ProjectDescriptionToolStripLabel2)
        Me.ProjectDescriptionToolStripTextBox2.Name = "ProjectDescriptionToolStripTextBox2"
        Me.FillByProjectDescriptionProjBranchProjectStatusToolStrip.Items.Add(Me.ProjectDescriptionToolStripTextBox2)
        Me.ProjBranchToolStripLabel5.Name = "ProjBranchToolStripLabel5"
        Me.ProjBranchToolStripLabel5.Text = "ProjBranchToolStripLabel5"
        Me.FillByProjectDescriptionProjBranchProjectStatusToolStrip.Items.Add(Me.ProjBranchToolStripLabel5)
        Me.ProjBranchToolStripTextBox5.Name = "ProjBranchToolStripTextBox5"
        Me.FillByProjectDescriptionProjBranchProjectStatusToolStrip.Items.Add(Me.ProjBranchToolStripTextBox5)
        Me.ProjectStatusToolStripLabel3.Name = "ProjectStatusToolStripLabel3"
        Me.ProjectStatusToolStripLabel3.Text = "ProjectStatusToolStripLabel3"
        Me.FillByProjectDescriptionProjBranchProjectStatusToolStrip.Items.Add(Me.ProjectStatusToolStripLabel3)
        Me.ProjectStatusToolStripTextBox3.Name = "ProjectStatusToolStripTextBox3"
        Me.FillByProjectDescriptionProjBranchProjectStatusToolStrip.Items.Add(Me.ProjectStatusToolStripTextBox3)
        Me.FillByProjectDescriptionProjBranchProjectStatusToolStripButton.Name = "FillByProjectDescriptionProjBranchProjectStatusToolStripButton"
        Me.FillByProjectDescriptionProjBranchProjectStatusToolStripButton.Text = "FillByProjectDescriptionProjBranchProjectStatusToolStripButton"
        Me.FillByProjectDescriptionProjBranchProjectStatusToolStrip.Items.Add(Me.FillByProjectDescriptionProjBranchProjectStatusToolStripButton)
        Me.FillByProjectReferenceProjBranchToolStrip.Name = "FillByProjectReferenceProjBranchToolStrip"
        Me.FillByProjectReferenceProjBranchToolStrip.Location = New System.Drawing.Point(480, 965)
        Me.Controls.Add(Me.FillByProjectReferenceProjBranchToolStrip)
        Me.ProjectReferenceToolStripLabel1.Name = "ProjectReferenceToolStripLabel1"
        Me.ProjectReferenceToolStripLabel1.Text = "ProjectReferenceToolStripLabel1"
        Me.FillByProjectReferenceProjBranchToolStrip.Items.Add(Me.ProjectReferenceToolStripLabel1)
        Me.ProjectReferenceToolStripTextBox1.Name = "ProjectReferenceToolStripTextBox1"
        Me.FillByProjectReferenceProjBranchToolStrip.Items.Add(Me.ProjectReferenceToolStripTextBox1)
        Me.ProjBranchToolStripLabel6.Name = "ProjBranchToolStripLabel6"
        Me.ProjBranchToolStripLabel6.Text = "ProjBranchToolStripLabel6"
        Me.FillByProjectReferenceProjBranchToolStrip.Items.Add(Me.ProjBranchToolStripLabel6)
        Me.ProjBranchToolStripTextBox6.Name = "ProjBranchToolStripTextBox6"
        Me.FillByProjectReferenceProjBranchToolStrip.Items.Add(Me.ProjBranchToolStripTextBox6)
        Me.FillByProjectReferenceProjBranchToolStripButton.Name = "FillByProjectReferenceProjBranchToolStripButton"
        Me.FillByProjectReferenceProjBranchToolStripButton.Text = "FillByProjectReferenceProjBranchToolStripButton"
        Me.FillByProjectReferenceProjBranchToolStrip.Items.Add(Me.FillByProjectReferenceProjBranchToolStripButton)
        Me.FillByProjectReferenceProjBranchProjectStatusToolStrip.Name = "FillByProjectReferenceProjBranchProjectStatusToolStrip"
        Me.FillByProjectReferenceProjBranchProjectStatusToolStrip.Location = New System.Drawing.Point(640, 965)
        Me.Controls.Add(Me.FillByProjectReferenceProjBranchProjectStatusToolStrip)
        Me.ProjectReferenceToolStripLabel2.Name = "ProjectReferenceToolStripLabel2"
        Me.ProjectReferenceToolStripLabel2.Text = "ProjectReferenceToolStripLabel2"
        Me.FillByProjectReferenceProjBranchProjectStatusToolStrip.Items.Add(Me.ProjectReferenceToolStripLabel2)
        Me.ProjectReferenceToolStripTextBox2.Name = "ProjectReferenceToolStripTextBox2"
        Me.FillByProjectReferenceProjBranchProjectStatusToolStrip.Items.Add(Me.ProjectReferenceToolStripTextBox2)
        Me.ProjBranchToolStripLabel7.Name = "ProjBranchToolStripLabel7"
        Me.ProjBranchToolStripLabel7.Text = "ProjBranchToolStripLabel7"
        Me.FillByProjectReferenceProjBranchProjectStatusToolStrip.Items.Add(Me.ProjBranchToolStripLabel7)
        Me.ProjBranchToolStripTextBox7.Name = "ProjBranchToolStripTextBox7"
        Me.FillByProjectReferenceProjBranchProjectStatusToolStrip.Items.Add(Me.ProjBranchToolStripTextBox7)
        Me.ProjectStatusToolStripLabel4.Name = "ProjectStatusToolStripLabel4"
        Me.ProjectStatusToolStripLabel4.Text = "ProjectStatusToolStripLabel4"
        Me.FillByProjectReferenceProjBranchProjectStatusToolStrip.Items.Add(Me.ProjectStatusToolStripLabel4)
        Me.ProjectStatusToolStripTextBox4.Name = "ProjectStatusToolStripTextBox4"
        Me.FillByProjectReferenceProjBranchProjectStatusToolStrip.Items.Add(Me.ProjectStatusToolStripTextBox4)
        Me.FillByProjectReferenceProjBranchProjectStatusToolStripButton.Name = "FillByProjectReferenceProjBranchProjectStatusToolStripButton"
        Me.FillByProjectReferenceProjBranchProjectStatusToolStripButton.Text = "FillByProjectReferenceProjBranchProjectStatusToolStripButton"
        Me.FillByProjectReferenceProjBranchProjectStatusToolStrip.Items.Add(Me.FillByProjectReferenceProjBranchProjectStatusToolStripButton)
        Me.FillByProjectCustomerProjBranchToolStrip.Name = "FillByProjectCustomerProjBranchToolStrip"
        Me.FillByProjectCustomerProjBranchToolStrip.Location = New System.Drawing.Point(800, 965)
        Me.Controls.Add(Me.FillByProjectCustomerProjBranchToolStrip)
        Me.ProjectCustomerToolStripLabel1.Name = "ProjectCustomerToolStripLabel1"
        Me.ProjectCustomerToolStripLabel1.Text = "ProjectCustomerToolStripLabel1"
        Me.FillByProjectCustomerProjBranchToolStrip.Items.Add(Me.ProjectCustomerToolStripLabel1)
        Me.ProjectCustomerToolStripTextBox1.Name = "ProjectCustomerToolStripTextBox1"
        Me.FillByProjectCustomerProjBranchToolStrip.Items.Add(Me.ProjectCustomerToolStripTextBox1)
        Me.ProjBranchToolStripLabel8.Name = "ProjBranchToolStripLabel8"
        Me.ProjBranchToolStripLabel8.Text = "ProjBranchToolStripLabel8"
        Me.FillByProjectCustomerProjBranchToolStrip.Items.Add(Me.ProjBranchToolStripLabel8)
        Me.ProjBranchToolStripTextBox8.Name = "ProjBranchToolStripTextBox8"
        Me.FillByProjectCustomerProjBranchToolStrip.Items.Add(Me.ProjBranchToolStripTextBox8)
        Me.FillByProjectCustomerProjBranchToolStripButton.Name = "FillByProjectCustomerProjBranchToolStripButton"
        Me.FillByProjectCustomerProjBranchToolStripButton.Text = "FillByProjectCustomerProjBranchToolStripButton"
        Me.FillByProjectCustomerProjBranchToolStrip.Items.Add(Me.FillByProjectCustomerProjBranchToolStripButton)
        Me.FillByProjectCustomerProjBranchProjectStatusToolStrip.Name = "FillByProjectCustomerProjBranchProjectStatusToolStrip"
        Me.FillByProjectCustomerProjBranchProjectStatusToolStrip.Location = New System.Drawing.Point(0, 995)
        Me.Controls.Add(Me.FillByProjectCustomerProjBranchProjectStatusToolStrip)
        Me.ProjectCustomerToolStripLabel2.Name = "ProjectCustomerToolStripLabel2"
        Me.ProjectCustomerToolStripLabel2.Text = "ProjectCustomerToolStripLabel2"
        Me.FillByProjectCustomerProjBranchProjectStatusToolStrip.Items.Add(Me.ProjectCustomerToolStripLabel2)
        Me.ProjectCustomerToolStripTextBox2.Name = "ProjectCustomerToolStripTextBox2"
        Me.FillByProjectCustomerProjBranchProjectStatusToolStrip.Items.Add(Me.ProjectCustomerToolStripTextBox2)
        Me.ProjBranchToolStripLabel9.Name = "ProjBranchToolStripLabel9"
        Me.ProjBranchToolStripLabel9.Text = "ProjBranchToolStripLabel9"
        Me.FillByProjectCustomerProjBranchProjectStatusToolStrip.Items.Add(Me.ProjBranchToolStripLabel9)
        Me.ProjBranchToolStripTextBox9.Name = "ProjBranchToolStripTextBox9"
        Me.FillByProjectCustomerProjBranchProjectStatusToolStrip.Items.Add(Me.ProjBranchToolStripTextBox9)
        Me.ProjectStatusToolStripLabel5.Name = "ProjectStatusToolStripLabel5"
        Me.ProjectStatusToolStripLabel5.Text = "ProjectStatusToolStripLabel5"
        Me.FillByProjectCustomerProjBranchProjectStatusToolStrip.Items.Add(Me.ProjectStatusToolStripLabel5)
        Me.ProjectStatusToolStripTextBox5.Name = "ProjectStatusToolStripTextBox5"
        Me.FillByProjectCustomerProjBranchProjectStatusToolStrip.Items.Add(Me.ProjectStatusToolStripTextBox5)
        Me.FillByProjectCustomerProjBranchProjectStatusToolStripButton.Name = "FillByProjectCustomerProjBranchProjectStatusToolStripButton"
        Me.FillByProjectCustomerProjBranchProjectStatusToolStripButton.Text = "FillByProjectCustomerProjBranchProjectStatusToolStripButton"
        Me.FillByProjectCustomerProjBranchProjectStatusToolStrip.Items.Add(Me.FillByProjectCustomerProjBranchProjectStatusToolStripButton)
        Me.FillByProjectCustomerMobileProjBranchToolStrip.Name = "FillByProjectCustomerMobileProjBranchToolStrip"
        Me.FillByProjectCustomerMobileProjBranchToolStrip.Location = New System.Drawing.Point(160, 995)
        Me.Controls.Add(Me.FillByProjectCustomerMobileProjBranchToolStrip)
        Me.ProjectCustomerMobileToolStripLabel1.Name = "ProjectCustomerMobileToolStripLabel1"
        Me.ProjectCustomerMobileToolStripLabel1.Text = "ProjectCustomerMobileToolStripLabel1"
        Me.FillByProjectCustomerMobileProjBranchToolStrip.Items.Add(Me.ProjectCustomerMobileToolStripLabel1)
        Me.ProjectCustomerMobileToolStripTextBox1.Name = "ProjectCustomerMobileToolStripTextBox1"
        Me.FillByProjectCustomerMobileProjBranchToolStrip.Items.Add(Me.ProjectCustomerMobileToolStripTextBox1)
        Me.ProjBranchToolStripLabel10.Name = "ProjBranchToolStripLabel10"
        Me.ProjBranchToolStripLabel10.Text = "ProjBranchToolStripLabel10"
        Me.FillByProjectCustomerMobileProjBranchToolStrip.Items.Add(Me.ProjBranchToolStripLabel10)
        Me.ProjBranchToolStripTextBox10.Name = "ProjBranchToolStripTextBox10"
        Me.FillByProjectCustomerMobileProjBranchToolStrip.Items.Add(Me.ProjBranchToolStripTextBox10)
        Me.FillByProjectCustomerMobileProjBranchToolStripButton.Name = "FillByProjectCustomerMobileProjBranchToolStripButton"
        Me.FillByProjectCustomerMobileProjBranchToolStripButton.Text = "FillByProjectCustomerMobileProjBranchToolStripButton"
        Me.FillByProjectCustomerMobileProjBranchToolStrip.Items.Add(Me.FillByProjectCustomerMobileProjBranchToolStripButton)
        Me.FillByProjectCustomerMobileProjBranchProjectStatusToolStrip.Name = "FillByProjectCustomerMobileProjBranchProjectStatusToolStrip"
        Me.FillByProjectCustomerMobileProjBranchProjectStatusToolStrip.Location = New System.Drawing.Point(320, 995)
        Me.Controls.Add(Me.FillByProjectCustomerMobileProjBranchProjectStatusToolStrip)
        Me.ProjectCustomerMobileToolStripLabel2.Name = "ProjectCustomerMobileToolStripLabel2"
        Me.ProjectCustomerMobileToolStripLabel2.Text = "ProjectCustomerMobileToolStripLabel2"
        Me.FillByProjectCustomerMobileProjBranchProjectStatusToolStrip.Items.Add(Me.ProjectCustomerMobileToolStripLabel2)
        Me.ProjectCustomerMobileToolStripTextBox2.Name = "ProjectCustomerMobileToolStripTextBox2"
        Me.FillByProjectCustomerMobileProjBranchProjectStatusToolStrip.Items.Add(Me.ProjectCustomerMobileToolStripTextBox2)
        Me.ProjBranchToolStripLabel11.Name = "ProjBranchToolStripLabel11"
        Me.ProjBranchToolStripLabel11.Text = "ProjBranchToolStripLabel11"
        Me.FillByProjectCustomerMobileProjBranchProjectStatusToolStrip.Items.Add(Me.ProjBranchToolStripLabel11)
        Me.ProjBranchToolStripTextBox11.Name = "ProjBranchToolStripTextBox11"
        Me.FillByProjectCustomerMobileProjBranchProjectStatusToolStrip.Items.Add(Me.ProjBranchToolStripTextBox11)
        Me.ProjectStatusToolStripLabel6.Name = "ProjectStatusToolStripLabel6"
        Me.ProjectStatusToolStripLabel6.Text = "ProjectStatusToolStripLabel6"
        Me.FillByProjectCustomerMobileProjBranchProjectStatusToolStrip.Items.Add(Me.ProjectStatusToolStripLabel6)
        Me.ProjectStatusToolStripTextBox6.Name = "ProjectStatusToolStripTextBox6"
        Me.FillByProjectCustomerMobileProjBranchProjectStatusToolStrip.Items.Add(Me.ProjectStatusToolStripTextBox6)
        Me.FillByProjectCustomerMobileProjBranchProjectStatusToolStripButton.Name = "FillByProjectCustomerMobileProjBranchProjectStatusToolStripButton"
        Me.FillByProjectCustomerMobileProjBranchProjectStatusToolStripButton.Text = "FillByProjectCustomerMobileProjBranchProjectStatusToolStripButton"
        Me.FillByProjectCustomerMobileProjBranchProjectStatusToolStrip.Items.Add(Me.FillByProjectCustomerMobileProjBranchProjectStatusToolStripButton)
        Me.FillByProjectSupervaisorProjBranchToolStrip.Name = "FillByProjectSupervaisorProjBranchToolStrip"
        Me.FillByProjectSupervaisorProjBranchToolStrip.Location = New System.Drawing.Point(480, 995)
        Me.Controls.Add(Me.FillByProjectSupervaisorProjBranchToolStrip)
        Me.ProjectSupervaisorToolStripLabel1.Name = "ProjectSupervaisorToolStripLabel1"
        Me.ProjectSupervaisorToolStripLabel1.Text = "ProjectSupervaisorToolStripLabel1"
        Me.FillByProjectSupervaisorProjBranchToolStrip.Items.Add(Me.ProjectSupervaisorToolStripLabel1)
        Me.ProjectSupervaisorToolStripTextBox1.Name = "ProjectSupervaisorToolStripTextBox1"
        Me.FillByProjectSupervaisorProjBranchToolStrip.Items.Add(Me.ProjectSupervaisorToolStripTextBox1)
        Me.ProjBranchToolStripLabel12.Name = "ProjBranchToolStripLabel12"
        Me.ProjBranchToolStripLabel12.Text = "ProjBranchToolStripLabel12"
        Me.FillByProjectSupervaisorProjBranchToolStrip.Items.Add(Me.ProjBranchToolStripLabel12)
        Me.ProjBranchToolStripTextBox12.Name = "ProjBranchToolStripTextBox12"
        Me.FillByProjectSupervaisorProjBranchToolStrip.Items.Add(Me.ProjBranchToolStripTextBox12)
        Me.FillByProjectSupervaisorProjBranchToolStripButton.Name = "FillByProjectSupervaisorProjBranchToolStripButton"
        Me.FillByProjectSupervaisorProjBranchToolStripButton.Text = "FillByProjectSupervaisorProjBranchToolStripButton"
        Me.FillByProjectSupervaisorProjBranchToolStrip.Items.Add(Me.FillByProjectSupervaisorProjBranchToolStripButton)
        Me.FillByProjectSupervaisorProjBranchProjectStatusToolStrip.Name = "FillByProjectSupervaisorProjBranchProjectStatusToolStrip"
        Me.FillByProjectSupervaisorProjBranchProjectStatusToolStrip.Location = New System.Drawing.Point(640, 995)
        Me.Controls.Add(Me.FillByProjectSupervaisorProjBranchProjectStatusToolStrip)
        Me.ProjectSupervaisorToolStripLabel2.Name = "ProjectSupervaisorToolStripLabel2"
        Me.ProjectSupervaisorToolStripLabel2.Text = "ProjectSupervaisorToolStripLabel2"
        Me.FillByProjectSupervaisorProjBranchProjectStatusToolStrip.Items.Add(Me.ProjectSupervaisorToolStripLabel2)
        Me.ProjectSupervaisorToolStripTextBox2.Name = "ProjectSupervaisorToolStripTextBox2"
        Me.FillByProjectSupervaisorProjBranchProjectStatusToolStrip.Items.Add(Me.ProjectSupervaisorToolStripTextBox2)
        Me.ProjBranchToolStripLabel13.Name = "ProjBranchToolStripLabel13"
        Me.ProjBranchToolStripLabel13.Text = "ProjBranchToolStripLabel13"
        Me.FillByProjectSupervaisorProjBranchProjectStatusToolStrip.Items.Add(Me.ProjBranchToolStripLabel13)
        Me.ProjBranchToolStripTextBox13.Name = "ProjBranchToolStripTextBox13"
        Me.FillByProjectSupervaisorProjBranchProjectStatusToolStrip.Items.Add(Me.ProjBranchToolStripTextBox13)
        Me.ProjectStatusToolStripLabel7.Name = "ProjectStatusToolStripLabel7"
        Me.ProjectStatusToolStripLabel7.Text = "ProjectStatusToolStripLabel7"
        Me.FillByProjectSupervaisorProjBranchProjectStatusToolStrip.Items.Add(Me.ProjectStatusToolStripLabel7)
        Me.ProjectStatusToolStripTextBox7.Name = "ProjectStatusToolStripTextBox7"
        Me.FillByProjectSupervaisorProjBranchProjectStatusToolStrip.Items.Add(Me.ProjectStatusToolStripTextBox7)
        Me.FillByProjectSupervaisorProjBranchProjectStatusToolStripButton.Name = "FillByProjectSupervaisorProjBranchProjectStatusToolStripButton"
        Me.FillByProjectSupervaisorProjBranchProjectStatusToolStripButton.Text = "FillByProjectSupervaisorProjBranchProjectStatusToolStripButton"
        Me.FillByProjectSupervaisorProjBranchProjectStatusToolStrip.Items.Add(Me.FillByProjectSupervaisorProjBranchProjectStatusToolStripButton)
        Me.FillByProjectAssignedPersonsProjBranchToolStrip.Name = "FillByProjectAssignedPersonsProjBranchToolStrip"
        Me.FillByProjectAssignedPersonsProjBranchToolStrip.Location = New System.Drawing.Point(800, 995)
        Me.Controls.Add(Me.FillByProjectAssignedPersonsProjBranchToolStrip)
        Me.ProjectAssignedPersonsToolStripLabel1.Name = "ProjectAssignedPersonsToolStripLabel1"
        Me.ProjectAssignedPersonsToolStripLabel1.Text = "ProjectAssignedPersonsToolStripLabel1"
        Me.FillByProjectAssignedPersonsProjBranchToolStrip.Items.Add(Me.ProjectAssignedPersonsToolStripLabel1)
        Me.ProjectAssignedPersonsToolStripTextBox1.Name = "ProjectAssignedPersonsToolStripTextBox1"
        Me.FillByProjectAssignedPersonsProjBranchToolStrip.Items.Add(Me.ProjectAssignedPersonsToolStripTextBox1)
        Me.ProjBranchToolStripLabel14.Name = "ProjBranchToolStripLabel14"
        Me.ProjBranchToolStripLabel14.Text = "ProjBranchToolStripLabel14"
        Me.FillByProjectAssignedPersonsProjBranchToolStrip.Items.Add(Me.ProjBranchToolStripLabel14)
        Me.ProjBranchToolStripTextBox14.Name = "ProjBranchToolStripTextBox14"
        Me.FillByProjectAssignedPersonsProjBranchToolStrip.Items.Add(Me.ProjBranchToolStripTextBox14)
        Me.FillByProjectAssignedPersonsProjBranchToolStripButton.Name = "FillByProjectAssignedPersonsProjBranchToolStripButton"
        Me.FillByProjectAssignedPersonsProjBranchToolStripButton.Text = "FillByProjectAssignedPersonsProjBranchToolStripButton"
        Me.FillByProjectAssignedPersonsProjBranchToolStrip.Items.Add(Me.FillByProjectAssignedPersonsProjBranchToolStripButton)
        Me.FillByProjectAssignedPersonsProjBranchProjectStatusToolStrip.Name = "FillByProjectAssignedPersonsProjBranchProjectStatusToolStrip"
        Me.FillByProjectAssignedPersonsProjBranchProjectStatusToolStrip.Location = New System.Drawing.Point(0, 1025)
        Me.Controls.Add(Me.FillByProjectAssignedPersonsProjBranchProjectStatusToolStrip)
        Me.ProjectAssignedPersonsToolStripLabel2.Name = "ProjectAssignedPersonsToolStripLabel2"
        Me.ProjectAssignedPersonsToolStripLabel2.Text = "ProjectAssignedPersonsToolStripLabel2"
        Me.FillByProjectAssignedPersonsProjBranchProjectStatusToolStrip.Items.Add(Me.ProjectAssignedPersonsToolStripLabel2)
        Me.ProjectAssignedPersonsToolStripTextBox2.Name = "ProjectAssignedPersonsToolStripTextBox2"
        Me.FillByProjectAssignedPersonsProjBranchProjectStatusToolStrip.Items.Add(Me.ProjectAssignedPersonsToolStripTextBox2)
        Me.ProjBranchToolStripLabel15.Name = "ProjBranchToolStripLabel15"
        Me.ProjBranchToolStripLabel15.Text = "ProjBranchToolStripLabel15"
        Me.FillByProjectAssignedPersonsProjBranchProjectStatusToolStrip.Items.Add(Me.ProjBranchToolStripLabel15)
        Me.ProjBranchToolStripTextBox15.Name = "ProjBranchToolStripTextBox15"
        Me.FillByProjectAssignedPersonsProjBranchProjectStatusToolStrip.Items.Add(Me.ProjBranchToolStripTextBox15)
        Me.ProjectStatusToolStripLabel8.Name = "ProjectStatusToolStripLabel8"
        Me.ProjectStatusToolStripLabel8.Text = "ProjectStatusToolStripLabel8"
        Me.FillByProjectAssignedPersonsProjBranchProjectStatusToolStrip.Items.Add(Me.ProjectStatusToolStripLabel8)
        Me.ProjectStatusToolStripTextBox8.Name = "ProjectStatusToolStripTextBox8"
        Me.FillByProjectAssignedPersonsProjBranchProjectStatusToolStrip.Items.Add(Me.ProjectStatusToolStripTextBox8)
        Me.FillByProjectAssignedPersonsProjBranchProjectStatusToolStripButton.Name = "FillByProjectAssignedPersonsProjBranchProjectStatusToolStripButton"
        Me.FillByProjectAssignedPersonsProjBranchProjectStatusToolStripButton.Text = "FillByProjectAssignedPersonsProjBranchProjectStatusToolStripButton"
        Me.FillByProjectAssignedPersonsProjBranchProjectStatusToolStrip.Items.Add(Me.FillByProjectAssignedPersonsProjBranchProjectStatusToolStripButton)
        Me.FillByProjectRefNoProjBranchToolStrip.Name = "FillByProjectRefNoProjBranchToolStrip"
        Me.FillByProjectRefNoProjBranchToolStrip.Location = New System.Drawing.Point(160, 1025)
        Me.Controls.Add(Me.FillByProjectRefNoProjBranchToolStrip)
        Me.ProjectRefNoToolStripLabel1.Name = "ProjectRefNoToolStripLabel1"
        Me.ProjectRefNoToolStripLabel1.Text = "ProjectRefNoToolStripLabel1"
        Me.FillByProjectRefNoProjBranchToolStrip.Items.Add(Me.ProjectRefNoToolStripLabel1)
        Me.ProjectRefNoToolStripTextBox1.Name = "ProjectRefNoToolStripTextBox1"
        Me.FillByProjectRefNoProjBranchToolStrip.Items.Add(Me.ProjectRefNoToolStripTextBox1)
        Me.ProjBranchToolStripLabel16.Name = "ProjBranchToolStripLabel16"
        Me.ProjBranchToolStripLabel16.Text = "ProjBranchToolStripLabel16"
        Me.FillByProjectRefNoProjBranchToolStrip.Items.Add(Me.ProjBranchToolStripLabel16)
        Me.ProjBranchToolStripTextBox16.Name = "ProjBranchToolStripTextBox16"
        Me.FillByProjectRefNoProjBranchToolStrip.Items.Add(Me.ProjBranchToolStripTextBox16)
        Me.FillByProjectRefNoProjBranchToolStripButton.Name = "FillByProjectRefNoProjBranchToolStripButton"
        Me.FillByProjectRefNoProjBranchToolStripButton.Text = "FillByProjectRefNoProjBranchToolStripButton"
        Me.FillByProjectRefNoProjBranchToolStrip.Items.Add(Me.FillByProjectRefNoProjBranchToolStripButton)
        Me.FillByProjectRefNoProjBranchProjectStatusToolStrip.Name = "FillByProjectRefNoProjBranchProjectStatusToolStrip"
        Me.FillByProjectRefNoProjBranchProjectStatusToolStrip.Location = New System.Drawing.Point(320, 1025)
        Me.Controls.Add(Me.FillByProjectRefNoProjBranchProjectStatusToolStrip)
        Me.ProjectRefNoToolStripLabel2.Name = "ProjectRefNoToolStripLabel2"
        Me.ProjectRefNoToolStripLabel2.Text = "ProjectRefNoToolStripLabel2"
        Me.FillByProjectRefNoProjBranchProjectStatusToolStrip.Items.Add(Me.ProjectRefNoToolStripLabel2)
        Me.ProjectRefNoToolStripTextBox2.Name = "ProjectRefNoToolStripTextBox2"
        Me.FillByProjectRefNoProjBranchProjectStatusToolStrip.Items.Add(Me.ProjectRefNoToolStripTextBox2)
        Me.ProjBranchToolStripLabel17.Name = "ProjBranchToolStripLabel17"
        Me.ProjBranchToolStripLabel17.Text = "ProjBranchToolStripLabel17"
        Me.FillByProjectRefNoProjBranchProjectStatusToolStrip.Items.Add(Me.ProjBranchToolStripLabel17)
        Me.ProjBranchToolStripTextBox17.Name = "ProjBranchToolStripTextBox17"
        Me.FillByProjectRefNoProjBranchProjectStatusToolStrip.Items.Add(Me.ProjBranchToolStripTextBox17)
        Me.ProjectStatusToolStripLabel9.Name = "ProjectStatusToolStripLabel9"
        Me.ProjectStatusToolStripLabel9.Text = "ProjectStatusToolStripLabel9"
        Me.FillByProjectRefNoProjBranchProjectStatusToolStrip.Items.Add(Me.ProjectStatusToolStripLabel9)
        Me.ProjectStatusToolStripTextBox9.Name = "ProjectStatusToolStripTextBox9"
        Me.FillByProjectRefNoProjBranchProjectStatusToolStrip.Items.Add(Me.ProjectStatusToolStripTextBox9)
        Me.FillByProjectRefNoProjBranchProjectStatusToolStripButton.Name = "FillByProjectRefNoProjBranchProjectStatusToolStripButton"
        Me.FillByProjectRefNoProjBranchProjectStatusToolStripButton.Text = "FillByProjectRefNoProjBranchProjectStatusToolStripButton"
        Me.FillByProjectRefNoProjBranchProjectStatusToolStrip.Items.Add(Me.FillByProjectRefNoProjBranchProjectStatusToolStripButton)
        Me.viewpurchasebtn.Name = "viewpurchasebtn"
        Me.viewpurchasebtn.Text = "viewpurchasebtn"
        Me.viewpurchasebtn.Location = New System.Drawing.Point(480, 1025)
        Me.Controls.Add(Me.viewpurchasebtn)
        Me.addpurchasebtn.Name = "addpurchasebtn"
        Me.addpurchasebtn.Text = "addpurchasebtn"
        Me.addpurchasebtn.Location = New System.Drawing.Point(640, 1025)
        Me.Controls.Add(Me.addpurchasebtn)
        Me.purchasevalue.Name = "purchasevalue"
        Me.purchasevalue.Text = "purchasevalue"
        Me.purchasevalue.Location = New System.Drawing.Point(800, 1025)
        Me.Controls.Add(Me.purchasevalue)
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(980, 640)
        Me.Timer1.Enabled = True
        Me.Name = "ProjectDashboard"
        Me.Text = "ProjectDashboard"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

End Class
