' Loads the stock report form. It stops both timers and checks that the current user may view the
' stock report. It then points each table adapter at the connection string from Form1 and fills
' the shared dataset tables. The filter combos are bound from those tables before the branch,
' class, date and template defaults are set and the general panel is shown. Any failure shows an
' error and closes the form.
Imports System.Threading
Partial Public Class StockRptFrm
    Inherits System.Windows.Forms.Form

#Region "Form Load Event"
    Private Sub StockRptFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Both timers are stopped before any check, so they stay stopped even when permission is
        ' denied or loading fails.
        Timer1.Stop()
        Timer2.Stop()
        Try
            ' The check uses the same connection text as the adapters below and cannot be
            ' cancelled; on denial, Return skips all loading after Close.
            If Not CanView(Form1.DTConText.Text, MdiMainFrm.UserLBL.Text, "Stock Report", CancellationToken.None) Then
                MessageBox.Show("User permission denied.", "Stock Report", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Me.Close()
                Return
            End If
            Dim connectionText = Form1.DTConText.Text
            ' Each adapter gets its connection string just before its Fill, so every query runs
            ' against the database the permission check used.
            BranchHeadTblTableAdapter.Connection.ConnectionString = connectionText
            BranchHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.BranchHeadTbl)
            CompanyTBLTableAdapter.Connection.ConnectionString = connectionText
            CompanyTBLTableAdapter.Fill(Me.DordaFenDBDataSet.CompanyTBL)
            StockLocationHeadTableAdapter.Connection.ConnectionString = connectionText
            StockLocationHeadTableAdapter.Fill(Me.DordaFenDBDataSet.StockLocationHead)
            ManufacturerTblTableAdapter.Connection.ConnectionString = connectionText
            ManufacturerTblTableAdapter.Fill(Me.DordaFenDBDataSet.ManufacturerTbl)
            CategoryHeadTableAdapter.Connection.ConnectionString = connectionText
            CategoryHeadTableAdapter.Fill(Me.DordaFenDBDataSet.CategoryHead)
            StkRptWidthRpTableAdapter.Connection.ConnectionString = connectionText
            StkRptWidthRpTableAdapter.Fill(Me.DordaFenDBDataSet.StkRptWidthRp)
            SectionsTBLTableAdapter.Connection.ConnectionString = connectionText
            SectionsTBLTableAdapter.Fill(Me.DordaFenDBDataSet.SectionsTBL)
            RackHeadTblTableAdapter.Connection.ConnectionString = connectionText
            RackHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.RackHeadTbl)
            ' Must follow the Fill calls, because the four filters bind to the CategoryHead,
            ' ManufacturerTbl, SectionsTBL and RackHeadTbl tables filled above.
            InitializeReportFilters()
            BranchCmb.Text = MdiMainFrm.branchlbl.Text
            BranchCmb.Enabled = MdiMainFrm.branchlbl.Enabled
            allbranchcheck.Enabled = MdiMainFrm.branchlbl.Enabled
            ' When the main form's branch label is disabled, the user is locked to that branch, so
            ' the all-branches option is also forced off.
            If Not allbranchcheck.Enabled Then allbranchcheck.Checked = False
            StockClassCmb.Text = "All"
            OldDate.CustomFormat = "dd/MM/yyyy"
            OldDate.Format = DateTimePickerFormat.Custom
            NewDate.CustomFormat = "dd/MM/yyyy"
            NewDate.Format = DateTimePickerFormat.Custom
            LoadTemplates()
            GeneralPanel.Dock = DockStyle.Fill
            GeneralPanel.Visible = True
        Catch ex As Exception
            ShowError("Unable to initialize the stock report", ex)
            Me.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Binds each filter combo to a dataset table and its display column, passing the "All ..."
    ''' text for that filter.
    ''' </summary>
    Private Sub InitializeReportFilters()
        BindReportFilter(CatergoryNm, DordaFenDBDataSet.CategoryHead, "CategoryName", "All Categories")
        BindReportFilter(Manufacturer, DordaFenDBDataSet.ManufacturerTbl, "ManufacturerName", "All Manufacturers")
        BindReportFilter(SectionCmb, DordaFenDBDataSet.SectionsTBL, "SectionName", "All Sections")
        BindReportFilter(RackCmb, DordaFenDBDataSet.RackHeadTbl, "RackName", "All Racks")
    End Sub
#End Region

End Class
