' Layout of the project print (ProjectPrint), written in Visual Basic from the controls its other
' pieces declare and use: the tables the Load handler fills with their binding sources (receipts and
' payments, job cards, sales and purchases split by the filters Load sets), the report title boxes
' bound to ReportTittle, the template list with its Show button and menu, and the report viewer
' bound to those sources.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ProjectPrint

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource3 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource4 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource5 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource6 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource7 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource8 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.DordaFenDBDataSet = New DordaFen.DordaFenDBDataSet()
        Me.ReportTittleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportTittleTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.ReportTittleTableAdapter()
        Me.ProjectHeadTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.ProjectHeadTableAdapter()
        Me.CompanyTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CompanyTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.CompanyTBLTableAdapter()
        Me.LedgerVoucherTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LedgerVoucherTBLBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.LedgerVoucherTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.LedgerVoucherTBLTableAdapter()
        Me.TransactionsTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TransactionsTBLBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.TransactionsTBLBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.TransactionsTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.TransactionsTBLTableAdapter()
        Me.TableAdapterManager = New DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.ProjectNoTxt = New System.Windows.Forms.TextBox()
        Me.RptTittleTextBox = New System.Windows.Forms.TextBox()
        Me.ReportGeneratedAtTextBox = New System.Windows.Forms.TextBox()
        Me.gendate = New System.Windows.Forms.DateTimePicker()
        Me.gentime = New System.Windows.Forms.DateTimePicker()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.closebtn = New System.Windows.Forms.Button()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ReDesignTemplateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImportNewTemplatesFromStoreToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImportTemplatesFromFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyTemplateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteTemplateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RefreshTemplateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportTittleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompanyTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerVoucherTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerVoucherTBLBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransactionsTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransactionsTBLBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransactionsTBLBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'DordaFenDBDataSet
        '
        Me.DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet"
        Me.DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'binding sources and adapters
        '
        Me.ReportTittleBindingSource.DataMember = "ReportTittle"
        Me.ReportTittleBindingSource.DataSource = Me.DordaFenDBDataSet
        Me.ReportTittleTableAdapter.ClearBeforeFill = True
        Me.ProjectHeadTableAdapter.ClearBeforeFill = True
        Me.CompanyTBLBindingSource.DataMember = "CompanyTBL"
        Me.CompanyTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        Me.CompanyTBLTableAdapter.ClearBeforeFill = True
        Me.LedgerVoucherTBLBindingSource.DataMember = "LedgerVoucherTBL"
        Me.LedgerVoucherTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        Me.LedgerVoucherTBLBindingSource1.DataMember = "LedgerVoucherTBL"
        Me.LedgerVoucherTBLBindingSource1.DataSource = Me.DordaFenDBDataSet
        Me.LedgerVoucherTBLTableAdapter.ClearBeforeFill = True
        Me.TransactionsTBLBindingSource.DataMember = "TransactionsTBL"
        Me.TransactionsTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        Me.TransactionsTBLBindingSource1.DataMember = "TransactionsTBL"
        Me.TransactionsTBLBindingSource1.DataSource = Me.DordaFenDBDataSet
        Me.TransactionsTBLBindingSource2.DataMember = "TransactionsTBL"
        Me.TransactionsTBLBindingSource2.DataSource = Me.DordaFenDBDataSet
        Me.TransactionsTBLTableAdapter.ClearBeforeFill = True
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CompanyTBLTableAdapter = Me.CompanyTBLTableAdapter
        Me.TableAdapterManager.UpdateOrder = DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'ReportViewer1
        '
        ReportDataSource1.Name = "ReportTittle"
        ReportDataSource1.Value = Me.ReportTittleBindingSource
        ReportDataSource2.Name = "CompanyTBL"
        ReportDataSource2.Value = Me.CompanyTBLBindingSource
        ReportDataSource3.Name = "ProjectHead"
        ReportDataSource3.Value = Me.DordaFenDBDataSet.ProjectHead
        ReportDataSource4.Name = "Receipts"
        ReportDataSource4.Value = Me.LedgerVoucherTBLBindingSource
        ReportDataSource5.Name = "Payments"
        ReportDataSource5.Value = Me.LedgerVoucherTBLBindingSource1
        ReportDataSource6.Name = "JobCards"
        ReportDataSource6.Value = Me.TransactionsTBLBindingSource
        ReportDataSource7.Name = "Sales"
        ReportDataSource7.Value = Me.TransactionsTBLBindingSource1
        ReportDataSource8.Name = "Purchases"
        ReportDataSource8.Value = Me.TransactionsTBLBindingSource2
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource5)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource6)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource7)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource8)
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 65)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(900, 560)
        '
        'ProjectNoTxt, RptTittleTextBox, ReportGeneratedAtTextBox, gendate, gentime
        '
        Me.ProjectNoTxt.Location = New System.Drawing.Point(0, 0)
        Me.ProjectNoTxt.Name = "ProjectNoTxt"
        Me.ProjectNoTxt.Visible = False
        Me.RptTittleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReportTittleBindingSource, "RptTittle", True))
        Me.RptTittleTextBox.Location = New System.Drawing.Point(420, 20)
        Me.RptTittleTextBox.Name = "RptTittleTextBox"
        Me.RptTittleTextBox.Size = New System.Drawing.Size(130, 20)
        Me.ReportGeneratedAtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReportTittleBindingSource, "ReportGeneratedAt", True))
        Me.ReportGeneratedAtTextBox.Location = New System.Drawing.Point(560, 20)
        Me.ReportGeneratedAtTextBox.Name = "ReportGeneratedAtTextBox"
        Me.ReportGeneratedAtTextBox.Size = New System.Drawing.Size(130, 20)
        Me.gendate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.gendate.Location = New System.Drawing.Point(700, 20)
        Me.gendate.Name = "gendate"
        Me.gendate.Size = New System.Drawing.Size(100, 20)
        Me.gentime.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.gentime.Location = New System.Drawing.Point(700, 40)
        Me.gentime.Name = "gentime"
        Me.gentime.Size = New System.Drawing.Size(100, 20)
        '
        'ComboBox2, Button3, LinkLabel2, closebtn
        '
        Me.ComboBox2.Location = New System.Drawing.Point(10, 20)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(200, 21)
        Me.Button3.Location = New System.Drawing.Point(220, 18)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 25)
        Me.Button3.Text = "Show"
        Me.LinkLabel2.Location = New System.Drawing.Point(305, 23)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(100, 15)
        Me.LinkLabel2.Text = "Template Settings"
        Me.closebtn.Location = New System.Drawing.Point(815, 18)
        Me.closebtn.Name = "closebtn"
        Me.closebtn.Size = New System.Drawing.Size(75, 25)
        Me.closebtn.Text = "Close"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReDesignTemplateToolStripMenuItem, Me.ImportNewTemplatesFromStoreToolStripMenuItem, Me.ImportTemplatesFromFileToolStripMenuItem, Me.CopyTemplateToolStripMenuItem, Me.DeleteTemplateToolStripMenuItem, Me.RefreshTemplateToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ReDesignTemplateToolStripMenuItem.Name = "ReDesignTemplateToolStripMenuItem"
        Me.ReDesignTemplateToolStripMenuItem.Text = "ReDesign Template"
        Me.ImportNewTemplatesFromStoreToolStripMenuItem.Name = "ImportNewTemplatesFromStoreToolStripMenuItem"
        Me.ImportNewTemplatesFromStoreToolStripMenuItem.Text = "Import New Templates From Store"
        Me.ImportTemplatesFromFileToolStripMenuItem.Name = "ImportTemplatesFromFileToolStripMenuItem"
        Me.ImportTemplatesFromFileToolStripMenuItem.Text = "Import Templates From File"
        Me.CopyTemplateToolStripMenuItem.Name = "CopyTemplateToolStripMenuItem"
        Me.CopyTemplateToolStripMenuItem.Text = "Copy Template"
        Me.DeleteTemplateToolStripMenuItem.Name = "DeleteTemplateToolStripMenuItem"
        Me.DeleteTemplateToolStripMenuItem.Text = "Delete Template"
        Me.RefreshTemplateToolStripMenuItem.Name = "RefreshTemplateToolStripMenuItem"
        Me.RefreshTemplateToolStripMenuItem.Text = "Refresh Template"
        '
        'ProjectPrint
        '
        Me.ClientSize = New System.Drawing.Size(900, 620)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Controls.Add(Me.closebtn)
        Me.Controls.Add(Me.LinkLabel2)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.gentime)
        Me.Controls.Add(Me.gendate)
        Me.Controls.Add(Me.ReportGeneratedAtTextBox)
        Me.Controls.Add(Me.RptTittleTextBox)
        Me.Controls.Add(Me.ProjectNoTxt)
        Me.Name = "ProjectPrint"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Project Print"
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportTittleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompanyTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerVoucherTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerVoucherTBLBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransactionsTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransactionsTBLBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransactionsTBLBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
