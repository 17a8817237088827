Namespace Global.DordaFen
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CustomRefTR
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim VRIDLabel As System.Windows.Forms.Label
        Dim HRef1Label As System.Windows.Forms.Label
        Dim HRef2Label As System.Windows.Forms.Label
        Dim HRef3Label As System.Windows.Forms.Label
        Dim HRef4Label As System.Windows.Forms.Label
        Dim HRef5Label As System.Windows.Forms.Label
        Dim HRef6Label As System.Windows.Forms.Label
        Dim HRef7Label As System.Windows.Forms.Label
        Dim HRef8Label As System.Windows.Forms.Label
        Dim HRef9Label As System.Windows.Forms.Label
        Dim HRef10Label As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CustomRefTR))
        Me.Label80 = New System.Windows.Forms.Label()
        Me.RefTxt10 = New System.Windows.Forms.TextBox()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.RefTxt9 = New System.Windows.Forms.TextBox()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.RefTxt8 = New System.Windows.Forms.TextBox()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.RefTxt7 = New System.Windows.Forms.TextBox()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.RefTxt6 = New System.Windows.Forms.TextBox()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.RefTxt5 = New System.Windows.Forms.TextBox()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.RefTxt4 = New System.Windows.Forms.TextBox()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.RefTxt3 = New System.Windows.Forms.TextBox()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.RefTxt2 = New System.Windows.Forms.TextBox()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.RefTxt1 = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.SaveBtn = New System.Windows.Forms.Button()
        Me.HRef1TextBox = New System.Windows.Forms.TextBox()
        Me.VCRefHeadBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DordaFenDBDataSet = New DordaFen.DordaFenDBDataSet()
        Me.HRef2TextBox = New System.Windows.Forms.TextBox()
        Me.HRef3TextBox = New System.Windows.Forms.TextBox()
        Me.HRef4TextBox = New System.Windows.Forms.TextBox()
        Me.HRef5TextBox = New System.Windows.Forms.TextBox()
        Me.HRef6TextBox = New System.Windows.Forms.TextBox()
        Me.HRef7TextBox = New System.Windows.Forms.TextBox()
        Me.HRef8TextBox = New System.Windows.Forms.TextBox()
        Me.HRef9TextBox = New System.Windows.Forms.TextBox()
        Me.HRef10TextBox = New System.Windows.Forms.TextBox()
        Me.VRIDTextBox = New System.Windows.Forms.TextBox()
        Me.VCRefHeadTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.VCRefHeadTableAdapter()
        Me.TableAdapterManager = New DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager()
        Me.VCRefHeadBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.VCRefHeadBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.okbtn = New System.Windows.Forms.Button()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.RefVoucherLabel1 = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.MoveLbl = New System.Windows.Forms.Label()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.ReferPicLink6 = New System.Windows.Forms.Label()
        Me.ReferPicLink5 = New System.Windows.Forms.Label()
        Me.ReferPicLink4 = New System.Windows.Forms.Label()
        Me.ReferPicLink3 = New System.Windows.Forms.Label()
        Me.ReferPicLink2 = New System.Windows.Forms.Label()
        Me.ReferPicLink1 = New System.Windows.Forms.Label()
        Me.ReferPic6 = New System.Windows.Forms.PictureBox()
        Me.ReferPic5 = New System.Windows.Forms.PictureBox()
        Me.ReferPic4 = New System.Windows.Forms.PictureBox()
        Me.ReferPic3 = New System.Windows.Forms.PictureBox()
        Me.ReferPic2 = New System.Windows.Forms.PictureBox()
        Me.ReferPic1 = New System.Windows.Forms.PictureBox()
        VRIDLabel = New System.Windows.Forms.Label()
        HRef1Label = New System.Windows.Forms.Label()
        HRef2Label = New System.Windows.Forms.Label()
        HRef3Label = New System.Windows.Forms.Label()
        HRef4Label = New System.Windows.Forms.Label()
        HRef5Label = New System.Windows.Forms.Label()
        HRef6Label = New System.Windows.Forms.Label()
        HRef7Label = New System.Windows.Forms.Label()
        HRef8Label = New System.Windows.Forms.Label()
        HRef9Label = New System.Windows.Forms.Label()
        HRef10Label = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        CType(Me.VCRefHeadBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VCRefHeadBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.VCRefHeadBindingNavigator.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.ReferPic6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReferPic5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReferPic4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReferPic3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReferPic2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReferPic1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'VRIDLabel
        '
        VRIDLabel.AutoSize = True
        VRIDLabel.Enabled = False
        VRIDLabel.Location = New System.Drawing.Point(1018, 240)
        VRIDLabel.Name = "VRIDLabel"
        VRIDLabel.Size = New System.Drawing.Size(18, 13)
        VRIDLabel.TabIndex = 0
        VRIDLabel.Text = "ID"
        '
        'HRef1Label
        '
        HRef1Label.AutoSize = True
        HRef1Label.Location = New System.Drawing.Point(268, 142)
        HRef1Label.Name = "HRef1Label"
        HRef1Label.Size = New System.Drawing.Size(33, 13)
        HRef1Label.TabIndex = 2
        HRef1Label.Text = "Ref 1"
        '
        'HRef2Label
        '
        HRef2Label.AutoSize = True
        HRef2Label.Location = New System.Drawing.Point(268, 168)
        HRef2Label.Name = "HRef2Label"
        HRef2Label.Size = New System.Drawing.Size(33, 13)
        HRef2Label.TabIndex = 4
        HRef2Label.Text = "Ref 2"
        '
        'HRef3Label
        '
        HRef3Label.AutoSize = True
        HRef3Label.Location = New System.Drawing.Point(268, 194)
        HRef3Label.Name = "HRef3Label"
        HRef3Label.Size = New System.Drawing.Size(33, 13)
        HRef3Label.TabIndex = 6
        HRef3Label.Text = "Ref 3"
        '
        'HRef4Label
        '
        HRef4Label.AutoSize = True
        HRef4Label.Location = New System.Drawing.Point(268, 220)
        HRef4Label.Name = "HRef4Label"
        HRef4Label.Size = New System.Drawing.Size(33, 13)
        HRef4Label.TabIndex = 8
        HRef4Label.Text = "Ref 4"
        '
        'HRef5Label
        '
        HRef5Label.AutoSize = True
        HRef5Label.Location = New System.Drawing.Point(268, 246)
        HRef5Label.Name = "HRef5Label"
        HRef5Label.Size = New System.Drawing.Size(33, 13)
        HRef5Label.TabIndex = 10
        HRef5Label.Text = "Ref 5"
        '
        'HRef6Label
        '
        HRef6Label.AutoSize = True
        HRef6Label.Location = New System.Drawing.Point(268, 272)
        HRef6Label.Name = "HRef6Label"
        HRef6Label.Size = New System.Drawing.Size(33, 13)
        HRef6Label.TabIndex = 12
        HRef6Label.Text = "Ref 6"
        '
        'HRef7Label
        '
        HRef7Label.AutoSize = True
        HRef7Label.Location = New System.Drawing.Point(268, 298)
        HRef7Label.Name = "HRef7Label"
        HRef7Label.Size = New System.Drawing.Size(33, 13)
        HRef7Label.TabIndex = 14
        HRef7Label.Text = "Ref 7"
        '
        'HRef8Label
        '
        HRef8Label.AutoSize = True
        HRef8Label.Location = New System.Drawing.Point(268, 324)
        HRef8Label.Name = "HRef8Label"
        HRef8Label.Size = New System.Drawing.Size(33, 13)
        HRef8Label.TabIndex = 16
        HRef8Label.Text = "Ref 8"
        '
        'HRef9Label
        '
        HRef9Label.AutoSize = True
        HRef9Label.Location = New System.Drawing.Point(268, 350)
        HRef9Label.Name = "HRef9Label"
        HRef9Label.Size = New System.Drawing.Size(33, 13)
        HRef9Label.TabIndex = 18
        HRef9Label.Text = "Ref 9"
        '
        'HRef10Label
        '
        HRef10Label.AutoSize = True
        HRef10Label.Location = New System.Drawing.Point(268, 376)
        HRef10Label.Name = "HRef10Label"
        HRef10Label.Size = New System.Drawing.Size(39, 13)
        HRef10Label.TabIndex = 20
        HRef10Label.Text = "Ref 10"
        '
        'Label80
        '
        Me.Label80.BackColor = System.Drawing.Color.Teal
        Me.Label80.ForeColor = System.Drawing.Color.White
        Me.Label80.Location = New System.Drawing.Point(428, 95)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(123, 20)
        Me.Label80.TabIndex = 19
        Me.Label80.Text = "Ref10"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RefTxt10
        '
        Me.RefTxt10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RefTxt10.Location = New System.Drawing.Point(551, 95)
        Me.RefTxt10.Name = "RefTxt10"
        Me.RefTxt10.Size = New System.Drawing.Size(274, 20)
        Me.RefTxt10.TabIndex = 18
        '
        'Label79
        '
        Me.Label79.BackColor = System.Drawing.Color.Teal
        Me.Label79.ForeColor = System.Drawing.Color.White
        Me.Label79.Location = New System.Drawing.Point(428, 69)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(123, 20)
        Me.Label79.TabIndex = 17
        Me.Label79.Text = "Ref9"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RefTxt9
        '
        Me.RefTxt9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RefTxt9.Location = New System.Drawing.Point(551, 69)
        Me.RefTxt9.Name = "RefTxt9"
        Me.RefTxt9.Size = New System.Drawing.Size(274, 20)
        Me.RefTxt9.TabIndex = 16
        '
        'Label78
        '
        Me.Label78.BackColor = System.Drawing.Color.Teal
        Me.Label78.ForeColor = System.Drawing.Color.White
        Me.Label78.Location = New System.Drawing.Point(428, 43)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(123, 20)
        Me.Label78.TabIndex = 15
        Me.Label78.Text = "Ref8"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RefTxt8
        '
        Me.RefTxt8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RefTxt8.Location = New System.Drawing.Point(551, 43)
        Me.RefTxt8.Name = "RefTxt8"
        Me.RefTxt8.Size = New System.Drawing.Size(274, 20)
        Me.RefTxt8.TabIndex = 14
        '
        'Label77
        '
        Me.Label77.BackColor = System.Drawing.Color.Teal
        Me.Label77.ForeColor = System.Drawing.Color.White
        Me.Label77.Location = New System.Drawing.Point(428, 17)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(123, 20)
        Me.Label77.TabIndex = 13
        Me.Label77.Text = "Ref7"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RefTxt7
        '
        Me.RefTxt7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RefTxt7.Location = New System.Drawing.Point(551, 17)
        Me.RefTxt7.Name = "RefTxt7"
        Me.RefTxt7.Size = New System.Drawing.Size(274, 20)
        Me.RefTxt7.TabIndex = 12
        '
        'Label76
        '
        Me.Label76.BackColor = System.Drawing.Color.Teal
        Me.Label76.ForeColor = System.Drawing.Color.White
        Me.Label76.Location = New System.Drawing.Point(15, 95)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(123, 20)
        Me.Label76.TabIndex = 11
        Me.Label76.Text = "Ref6"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RefTxt6
        '
        Me.RefTxt6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RefTxt6.Location = New System.Drawing.Point(138, 95)
        Me.RefTxt6.Name = "RefTxt6"
        Me.RefTxt6.Size = New System.Drawing.Size(274, 20)
        Me.RefTxt6.TabIndex = 10
        '
        'Label75
        '
        Me.Label75.BackColor = System.Drawing.Color.Teal
        Me.Label75.ForeColor = System.Drawing.Color.White
        Me.Label75.Location = New System.Drawing.Point(15, 69)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(123, 20)
        Me.Label75.TabIndex = 9
        Me.Label75.Text = "Ref5"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RefTxt5
        '
        Me.RefTxt5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RefTxt5.Location = New System.Drawing.Point(138, 69)
        Me.RefTxt5.Name = "RefTxt5"
        Me.RefTxt5.Size = New System.Drawing.Size(274, 20)
        Me.RefTxt5.TabIndex = 8
        '
        'Label74
        '
        Me.Label74.BackColor = System.Drawing.Color.Teal
        Me.Label74.ForeColor = System.Drawing.Color.White
        Me.Label74.Location = New System.Drawing.Point(15, 43)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(123, 20)
        Me.Label74.TabIndex = 7
        Me.Label74.Text = "Ref4"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RefTxt4
        '
        Me.RefTxt4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RefTxt4.Location = New System.Drawing.Point(138, 43)
        Me.RefTxt4.Name = "RefTxt4"
        Me.RefTxt4.Size = New System.Drawing.Size(274, 20)
        Me.RefTxt4.TabIndex = 6
        '
        'Label73
        '
        Me.Label73.BackColor = System.Drawing.Color.Teal
        Me.Label73.ForeColor = System.Drawing.Color.White
        Me.Label73.Location = New System.Drawing.Point(15, 17)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(123, 20)
        Me.Label73.TabIndex = 5
        Me.Label73.Text = "Ref3"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RefTxt3
        '
        Me.RefTxt3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RefTxt3.Location = New System.Drawing.Point(138, 17)
        Me.RefTxt3.Name = "RefTxt3"
        Me.RefTxt3.Size = New System.Drawing.Size(274, 20)
        Me.RefTxt3.TabIndex = 4
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.BackColor = System.Drawing.Color.Transparent
        Me.Label72.ForeColor = System.Drawing.Color.Black
        Me.Label72.Location = New System.Drawing.Point(427, 127)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(30, 13)
        Me.Label72.TabIndex = 3
        Me.Label72.Text = "Ref2"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RefTxt2
        '
        Me.RefTxt2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RefTxt2.Location = New System.Drawing.Point(428, 140)
        Me.RefTxt2.Multiline = True
        Me.RefTxt2.Name = "RefTxt2"
        Me.RefTxt2.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.RefTxt2.Size = New System.Drawing.Size(397, 369)
        Me.RefTxt2.TabIndex = 2
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.BackColor = System.Drawing.Color.Transparent
        Me.Label71.ForeColor = System.Drawing.Color.Black
        Me.Label71.Location = New System.Drawing.Point(14, 126)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(30, 13)
        Me.Label71.TabIndex = 1
        Me.Label71.Text = "Ref1"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RefTxt1
        '
        Me.RefTxt1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RefTxt1.Location = New System.Drawing.Point(15, 140)
        Me.RefTxt1.Multiline = True
        Me.RefTxt1.Name = "RefTxt1"
        Me.RefTxt1.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.RefTxt1.Size = New System.Drawing.Size(397, 369)
        Me.RefTxt1.TabIndex = 0
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.SaveBtn)
        Me.Panel1.Controls.Add(HRef1Label)
        Me.Panel1.Controls.Add(Me.HRef1TextBox)
        Me.Panel1.Controls.Add(HRef2Label)
        Me.Panel1.Controls.Add(Me.HRef2TextBox)
        Me.Panel1.Controls.Add(HRef3Label)
        Me.Panel1.Controls.Add(Me.HRef3TextBox)
        Me.Panel1.Controls.Add(HRef4Label)
        Me.Panel1.Controls.Add(Me.HRef4TextBox)
        Me.Panel1.Controls.Add(HRef5Label)
        Me.Panel1.Controls.Add(Me.HRef5TextBox)
        Me.Panel1.Controls.Add(HRef6Label)
        Me.Panel1.Controls.Add(Me.HRef6TextBox)
        Me.Panel1.Controls.Add(HRef7Label)
        Me.Panel1.Controls.Add(Me.HRef7TextBox)
        Me.Panel1.Controls.Add(HRef8Label)
        Me.Panel1.Controls.Add(Me.HRef8TextBox)
        Me.Panel1.Controls.Add(HRef9Label)
        Me.Panel1.Controls.Add(Me.HRef9TextBox)
        Me.Panel1.Controls.Add(HRef10Label)
        Me.Panel1.Controls.Add(Me.HRef10TextBox)
        Me.Panel1.Location = New System.Drawing.Point(4, 36)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(10, 21)
        Me.Panel1.TabIndex = 20
        '
        'SaveBtn
        '
        Me.SaveBtn.BackColor = System.Drawing.Color.Teal
        Me.SaveBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SaveBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.SaveBtn.FlatAppearance.BorderSize = 0
        Me.SaveBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.SaveBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.SaveBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SaveBtn.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveBtn.ForeColor = System.Drawing.Color.White
        Me.SaveBtn.Location = New System.Drawing.Point(444, 401)
        Me.SaveBtn.Name = "SaveBtn"
        Me.SaveBtn.Size = New System.Drawing.Size(115, 26)
        Me.SaveBtn.TabIndex = 492
        Me.SaveBtn.Text = "Save"
        Me.SaveBtn.UseVisualStyleBackColor = False
        '
        'HRef1TextBox
        '
        Me.HRef1TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HRef1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VCRefHeadBindingSource, "HRef1", True))
        Me.HRef1TextBox.Location = New System.Drawing.Point(321, 139)
        Me.HRef1TextBox.Name = "HRef1TextBox"
        Me.HRef1TextBox.Size = New System.Drawing.Size(238, 20)
        Me.HRef1TextBox.TabIndex = 3
        '
        'VCRefHeadBindingSource
        '
        Me.VCRefHeadBindingSource.DataMember = "VCRefHead"
        Me.VCRefHeadBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'DordaFenDBDataSet
        '
        Me.DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet"
        Me.DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'HRef2TextBox
        '
        Me.HRef2TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HRef2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VCRefHeadBindingSource, "HRef2", True))
        Me.HRef2TextBox.Location = New System.Drawing.Point(321, 165)
        Me.HRef2TextBox.Name = "HRef2TextBox"
        Me.HRef2TextBox.Size = New System.Drawing.Size(238, 20)
        Me.HRef2TextBox.TabIndex = 5
        '
        'HRef3TextBox
        '
        Me.HRef3TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HRef3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VCRefHeadBindingSource, "HRef3", True))
        Me.HRef3TextBox.Location = New System.Drawing.Point(321, 191)
        Me.HRef3TextBox.Name = "HRef3TextBox"
        Me.HRef3TextBox.Size = New System.Drawing.Size(238, 20)
        Me.HRef3TextBox.TabIndex = 7
        '
        'HRef4TextBox
        '
        Me.HRef4TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HRef4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VCRefHeadBindingSource, "HRef4", True))
        Me.HRef4TextBox.Location = New System.Drawing.Point(321, 217)
        Me.HRef4TextBox.Name = "HRef4TextBox"
        Me.HRef4TextBox.Size = New System.Drawing.Size(238, 20)
        Me.HRef4TextBox.TabIndex = 9
        '
        'HRef5TextBox
        '
        Me.HRef5TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HRef5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VCRefHeadBindingSource, "HRef5", True))
        Me.HRef5TextBox.Location = New System.Drawing.Point(321, 243)
        Me.HRef5TextBox.Name = "HRef5TextBox"
        Me.HRef5TextBox.Size = New System.Drawing.Size(238, 20)
        Me.HRef5TextBox.TabIndex = 11
        '
        'HRef6TextBox
        '
        Me.HRef6TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HRef6TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VCRefHeadBindingSource, "HRef6", True))
        Me.HRef6TextBox.Location = New System.Drawing.Point(321, 269)
        Me.HRef6TextBox.Name = "HRef6TextBox"
        Me.HRef6TextBox.Size = New System.Drawing.Size(238, 20)
        Me.HRef6TextBox.TabIndex = 13
        '
        'HRef7TextBox
        '
        Me.HRef7TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HRef7TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VCRefHeadBindingSource, "HRef7", True))
        Me.HRef7TextBox.Location = New System.Drawing.Point(321, 295)
        Me.HRef7TextBox.Name = "HRef7TextBox"
        Me.HRef7TextBox.Size = New System.Drawing.Size(238, 20)
        Me.HRef7TextBox.TabIndex = 15
        '
        'HRef8TextBox
        '
        Me.HRef8TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HRef8TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VCRefHeadBindingSource, "HRef8", True))
        Me.HRef8TextBox.Location = New System.Drawing.Point(321, 321)
        Me.HRef8TextBox.Name = "HRef8TextBox"
        Me.HRef8TextBox.Size = New System.Drawing.Size(238, 20)
        Me.HRef8TextBox.TabIndex = 17
        '
        'HRef9TextBox
        '
        Me.HRef9TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HRef9TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VCRefHeadBindingSource, "HRef9", True))
        Me.HRef9TextBox.Location = New System.Drawing.Point(321, 347)
        Me.HRef9TextBox.Name = "HRef9TextBox"
        Me.HRef9TextBox.Size = New System.Drawing.Size(238, 20)
        Me.HRef9TextBox.TabIndex = 19
        '
        'HRef10TextBox
        '
        Me.HRef10TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HRef10TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VCRefHeadBindingSource, "HRef10", True))
        Me.HRef10TextBox.Location = New System.Drawing.Point(321, 373)
        Me.HRef10TextBox.Name = "HRef10TextBox"
        Me.HRef10TextBox.Size = New System.Drawing.Size(238, 20)
        Me.HRef10TextBox.TabIndex = 21
        '
        'VRIDTextBox
        '
        Me.VRIDTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.VRIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VCRefHeadBindingSource, "VRID", True))
        Me.VRIDTextBox.Enabled = False
        Me.VRIDTextBox.Location = New System.Drawing.Point(1021, 256)
        Me.VRIDTextBox.Name = "VRIDTextBox"
        Me.VRIDTextBox.Size = New System.Drawing.Size(238, 20)
        Me.VRIDTextBox.TabIndex = 1
        '
        'VCRefHeadTableAdapter
        '
        Me.VCRefHeadTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AccountGroupHeadTableAdapter = Nothing
        Me.TableAdapterManager.AccountUndersTblTableAdapter = Nothing
        Me.TableAdapterManager.AccTBtblTableAdapter = Nothing
        Me.TableAdapterManager.ActivityMonitor2TableAdapter = Nothing
        Me.TableAdapterManager.AlternativeItemsTableAdapter = Nothing
        Me.TableAdapterManager.AMCTBLTableAdapter = Nothing
        Me.TableAdapterManager.AreaPartyTBLTableAdapter = Nothing
        Me.TableAdapterManager.AttachDocTblTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.BalanceSheetAssetsTableAdapter = Nothing
        Me.TableAdapterManager.BalanceSheetLiabilitiesTableAdapter = Nothing
        Me.TableAdapterManager.BalanceSheetVerticalTBLTableAdapter = Nothing
        Me.TableAdapterManager.BarcodeImageTblTableAdapter = Nothing
        Me.TableAdapterManager.BatchAutoGenTableAdapter = Nothing
        Me.TableAdapterManager.BatchHeadTableAdapter = Nothing
        Me.TableAdapterManager.BranchHeadTblTableAdapter = Nothing
        Me.TableAdapterManager.BudgetAssignTableAdapter = Nothing
        Me.TableAdapterManager.BudgetMainTableAdapter = Nothing
        Me.TableAdapterManager.BVSettleTableAdapter = Nothing
        Me.TableAdapterManager.CategoryHeadTableAdapter = Nothing
        Me.TableAdapterManager.ChartOfAccountsTableAdapter = Nothing
        Me.TableAdapterManager.CLTraItmRptTableAdapter = Nothing
        Me.TableAdapterManager.CLTraSingleRptTableAdapter = Nothing
        Me.TableAdapterManager.CompanyTBLTableAdapter = Nothing
        Me.TableAdapterManager.CounterClossingTableAdapter = Nothing
        Me.TableAdapterManager.CounterTrSummaryTableAdapter = Nothing
        Me.TableAdapterManager.CounterUserLoginTableAdapter = Nothing
        Me.TableAdapterManager.CountryListTBLTableAdapter = Nothing
        Me.TableAdapterManager.CurrencyHeadTableAdapter = Nothing
        Me.TableAdapterManager.CusTAndCTableAdapter = Nothing
        Me.TableAdapterManager.DataEntryUpdTableAdapter = Nothing
        Me.TableAdapterManager.DaySummaryCategoryTableAdapter = Nothing
        Me.TableAdapterManager.DaySummaryItemTableAdapter = Nothing
        Me.TableAdapterManager.DBverTBLTableAdapter = Nothing
        Me.TableAdapterManager.ERGTableAdapter = Nothing
        Me.TableAdapterManager.FinancialYearTBLTableAdapter = Nothing
        Me.TableAdapterManager.FTP_TblTableAdapter = Nothing
        Me.TableAdapterManager.InquiryListTblTableAdapter = Nothing
        Me.TableAdapterManager.InquiryStatusTblTableAdapter = Nothing
        Me.TableAdapterManager.ItemAddonsTableAdapter = Nothing
        Me.TableAdapterManager.ItemDescriptionTableAdapter = Nothing
        Me.TableAdapterManager.ItemGroupTblTableAdapter = Nothing
        Me.TableAdapterManager.ItemHeadSettingsTableAdapter = Nothing
        Me.TableAdapterManager.ItemHeadTblTableAdapter = Nothing
        Me.TableAdapterManager.ItemMasterEnableTableAdapter = Nothing
        Me.TableAdapterManager.KOT_ItemsTableAdapter = Nothing
        Me.TableAdapterManager.KOT_OrderSectionHeadTableAdapter = Nothing
        Me.TableAdapterManager.KOT_OrdersV2TableAdapter = Nothing
        Me.TableAdapterManager.KOTStatusTBLTableAdapter = Nothing
        Me.TableAdapterManager.LedgerAllMainTableAdapter = Nothing
        Me.TableAdapterManager.LedgerHeadTblTableAdapter = Nothing
        Me.TableAdapterManager.LedgerMainTBLTableAdapter = Nothing
        Me.TableAdapterManager.LedgerVoucherTBLTableAdapter = Nothing
        Me.TableAdapterManager.ManufacturerTblTableAdapter = Nothing
        Me.TableAdapterManager.MOPBankSummaryTableAdapter = Nothing
        Me.TableAdapterManager.MOPCreditSummaryTableAdapter = Nothing
        Me.TableAdapterManager.MOPEmployeeSummaryTableAdapter = Nothing
        Me.TableAdapterManager.MOPSummaryTableAdapter = Nothing
        Me.TableAdapterManager.MOPUserSummaryTableAdapter = Nothing
        Me.TableAdapterManager.NotesTBLTableAdapter = Nothing
        Me.TableAdapterManager.OrderMgmtTableAdapter = Nothing
        Me.TableAdapterManager.OrderTBLTableAdapter = Nothing
        Me.TableAdapterManager.PandLAccountTableAdapter = Nothing
        Me.TableAdapterManager.PandLVerticalTBLTableAdapter = Nothing
        Me.TableAdapterManager.PartyDataTableAdapter = Nothing
        Me.TableAdapterManager.PaymentFileTBLTableAdapter = Nothing
        Me.TableAdapterManager.PayRollTableAdapter = Nothing
        Me.TableAdapterManager.PhysicalInventoryRegisterTableAdapter = Nothing
        Me.TableAdapterManager.PRAttendanceTBLTableAdapter = Nothing
        Me.TableAdapterManager.PREmployeeTBLTableAdapter = Nothing
        Me.TableAdapterManager.ProfitMarginTBLTableAdapter = Nothing
        Me.TableAdapterManager.ProjectHeadTableAdapter = Nothing
        Me.TableAdapterManager.ProjectItemHeadTableAdapter = Nothing
        Me.TableAdapterManager.ProjectLabelsTBLTableAdapter = Nothing
        Me.TableAdapterManager.RackHeadTblTableAdapter = Nothing
        Me.TableAdapterManager.ReminderTableAdapter = Nothing
        Me.TableAdapterManager.ReportTittleTableAdapter = Nothing
        Me.TableAdapterManager.SectionsTBLTableAdapter = Nothing
        Me.TableAdapterManager.SerialsLedTBLTableAdapter = Nothing
        Me.TableAdapterManager.SerialsTBLTableAdapter = Nothing
        Me.TableAdapterManager.ShiftsTableAdapter = Nothing
        Me.TableAdapterManager.ShiftTenderTblTableAdapter = Nothing
        Me.TableAdapterManager.SMSSettingsTBLTableAdapter = Nothing
        Me.TableAdapterManager.SMSStoreTBLTableAdapter = Nothing
        Me.TableAdapterManager.SMSTemplateTBLTableAdapter = Nothing
        Me.TableAdapterManager.StateListTBLTableAdapter = Nothing
        Me.TableAdapterManager.StkRptWidthRpTableAdapter = Nothing
        Me.TableAdapterManager.StockLocationHeadTableAdapter = Nothing
        Me.TableAdapterManager.StockOrderRequestTableAdapter = Nothing
        Me.TableAdapterManager.SummarisedTraItmRptTableAdapter = Nothing
        Me.TableAdapterManager.SummariseSingleRptTableAdapter = Nothing
        Me.TableAdapterManager.TaxCategoryHeadTableAdapter = Nothing
        Me.TableAdapterManager.TaxHeadTblTableAdapter = Nothing
        Me.TableAdapterManager.TaxSummaryTBLTableAdapter = Nothing
        Me.TableAdapterManager.TradingAccountTableAdapter = Nothing
        Me.TableAdapterManager.TransactionSingleTBLTableAdapter = Nothing
        Me.TableAdapterManager.TransactionsTBLTableAdapter = Nothing
        Me.TableAdapterManager.TransactioRpdWidthTableAdapter = Nothing
        Me.TableAdapterManager.UnitConvertionHeadTableAdapter = Nothing
        Me.TableAdapterManager.UnitTblTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.UserAcc2TableAdapter = Nothing
        Me.TableAdapterManager.UsrPrmissTableAdapter = Nothing
        Me.TableAdapterManager.VCRefHeadTableAdapter = Me.VCRefHeadTableAdapter
        Me.TableAdapterManager.VoucherNamesTBLTableAdapter = Nothing
        Me.TableAdapterManager.VoucherSettingTBLTableAdapter = Nothing
        Me.TableAdapterManager.WIPCategoryHeadTableAdapter = Nothing
        Me.TableAdapterManager.WIPNotesTableAdapter = Nothing
        Me.TableAdapterManager.WIPStagesTableAdapter = Nothing
        Me.TableAdapterManager.YearEndBalanceTBLTableAdapter = Nothing
        Me.TableAdapterManager.ZPOSReportTableAdapter = Nothing
        '
        'VCRefHeadBindingNavigator
        '
        Me.VCRefHeadBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.VCRefHeadBindingNavigator.BindingSource = Me.VCRefHeadBindingSource
        Me.VCRefHeadBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.VCRefHeadBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.VCRefHeadBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.VCRefHeadBindingNavigatorSaveItem})
        Me.VCRefHeadBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.VCRefHeadBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.VCRefHeadBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.VCRefHeadBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.VCRefHeadBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.VCRefHeadBindingNavigator.Name = "VCRefHeadBindingNavigator"
        Me.VCRefHeadBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.VCRefHeadBindingNavigator.Size = New System.Drawing.Size(800, 25)
        Me.VCRefHeadBindingNavigator.TabIndex = 21
        Me.VCRefHeadBindingNavigator.Text = "BindingNavigator1"
        Me.VCRefHeadBindingNavigator.Visible = False
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'VCRefHeadBindingNavigatorSaveItem
        '
        Me.VCRefHeadBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.VCRefHeadBindingNavigatorSaveItem.Image = CType(resources.GetObject("VCRefHeadBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.VCRefHeadBindingNavigatorSaveItem.Name = "VCRefHeadBindingNavigatorSaveItem"
        Me.VCRefHeadBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.VCRefHeadBindingNavigatorSaveItem.Text = "Save Data"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.ForeColor = System.Drawing.Color.Gray
        Me.Label1.Location = New System.Drawing.Point(784, 101)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(36, 13)
        Me.Label1.TabIndex = 31
        Me.Label1.Text = "Ref10"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.ForeColor = System.Drawing.Color.Gray
        Me.Label2.Location = New System.Drawing.Point(790, 75)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(30, 13)
        Me.Label2.TabIndex = 30
        Me.Label2.Text = "Ref9"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(367, 126)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(30, 13)
        Me.Label3.TabIndex = 22
        Me.Label3.Text = "Ref1"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.ForeColor = System.Drawing.Color.Gray
        Me.Label4.Location = New System.Drawing.Point(790, 49)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(30, 13)
        Me.Label4.TabIndex = 29
        Me.Label4.Text = "Ref8"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(777, 126)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(30, 13)
        Me.Label5.TabIndex = 23
        Me.Label5.Text = "Ref2"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.White
        Me.Label6.ForeColor = System.Drawing.Color.Gray
        Me.Label6.Location = New System.Drawing.Point(790, 21)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(30, 13)
        Me.Label6.TabIndex = 28
        Me.Label6.Text = "Ref7"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.White
        Me.Label7.ForeColor = System.Drawing.Color.Gray
        Me.Label7.Location = New System.Drawing.Point(377, 20)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(30, 13)
        Me.Label7.TabIndex = 24
        Me.Label7.Text = "Ref3"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.White
        Me.Label8.ForeColor = System.Drawing.Color.Gray
        Me.Label8.Location = New System.Drawing.Point(377, 99)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(30, 13)
        Me.Label8.TabIndex = 27
        Me.Label8.Text = "Ref6"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.White
        Me.Label9.ForeColor = System.Drawing.Color.Gray
        Me.Label9.Location = New System.Drawing.Point(377, 47)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(30, 13)
        Me.Label9.TabIndex = 25
        Me.Label9.Text = "Ref4"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.White
        Me.Label10.ForeColor = System.Drawing.Color.Gray
        Me.Label10.Location = New System.Drawing.Point(377, 73)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(30, 13)
        Me.Label10.TabIndex = 26
        Me.Label10.Text = "Ref5"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'okbtn
        '
        Me.okbtn.BackColor = System.Drawing.Color.Teal
        Me.okbtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.okbtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.okbtn.FlatAppearance.BorderSize = 0
        Me.okbtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.okbtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.okbtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.okbtn.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.okbtn.ForeColor = System.Drawing.Color.White
        Me.okbtn.Location = New System.Drawing.Point(716, 625)
        Me.okbtn.Name = "okbtn"
        Me.okbtn.Size = New System.Drawing.Size(143, 26)
        Me.okbtn.TabIndex = 491
        Me.okbtn.Text = "OK (F6)"
        Me.okbtn.UseVisualStyleBackColor = False
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(13, 625)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(81, 13)
        Me.LinkLabel1.TabIndex = 492
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Customize Tittle"
        '
        'RefVoucherLabel1
        '
        Me.RefVoucherLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VCRefHeadBindingSource, "RefVoucher", True))
        Me.RefVoucherLabel1.Location = New System.Drawing.Point(20, 40)
        Me.RefVoucherLabel1.Name = "RefVoucherLabel1"
        Me.RefVoucherLabel1.Size = New System.Drawing.Size(810, 19)
        Me.RefVoucherLabel1.TabIndex = 493
        Me.RefVoucherLabel1.Text = "Label11"
        Me.RefVoucherLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Teal
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(796, 0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(79, 33)
        Me.Button4.TabIndex = 494
        Me.Button4.Text = "X"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'MoveLbl
        '
        Me.MoveLbl.BackColor = System.Drawing.Color.Teal
        Me.MoveLbl.Dock = System.Windows.Forms.DockStyle.Top
        Me.MoveLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MoveLbl.ForeColor = System.Drawing.Color.White
        Me.MoveLbl.Location = New System.Drawing.Point(0, 0)
        Me.MoveLbl.Name = "MoveLbl"
        Me.MoveLbl.Size = New System.Drawing.Size(873, 33)
        Me.MoveLbl.TabIndex = 495
        Me.MoveLbl.Text = "  Reference"
        Me.MoveLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape2.BorderColor = System.Drawing.Color.Teal
        Me.RectangleShape2.BorderWidth = 6
        Me.RectangleShape2.Location = New System.Drawing.Point(1038, 315)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(31, 17)
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(873, 665)
        Me.ShapeContainer1.TabIndex = 496
        Me.ShapeContainer1.TabStop = False
        '
        'TabControl1
        '
        Me.TabControl1.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(12, 66)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(851, 553)
        Me.TabControl1.TabIndex = 497
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Label73)
        Me.TabPage1.Controls.Add(Me.Label75)
        Me.TabPage1.Controls.Add(Me.RefTxt1)
        Me.TabPage1.Controls.Add(Me.Label74)
        Me.TabPage1.Controls.Add(Me.RefTxt2)
        Me.TabPage1.Controls.Add(Me.Label76)
        Me.TabPage1.Controls.Add(Me.Label77)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.Label72)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.Label78)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.Label71)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.Label79)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.Label80)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.Label10)
        Me.TabPage1.Controls.Add(Me.Label9)
        Me.TabPage1.Controls.Add(Me.RefTxt5)
        Me.TabPage1.Controls.Add(Me.RefTxt6)
        Me.TabPage1.Controls.Add(Me.RefTxt4)
        Me.TabPage1.Controls.Add(Me.RefTxt3)
        Me.TabPage1.Controls.Add(Me.RefTxt7)
        Me.TabPage1.Controls.Add(Me.RefTxt8)
        Me.TabPage1.Controls.Add(Me.RefTxt9)
        Me.TabPage1.Controls.Add(Me.RefTxt10)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(843, 524)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Text Reference"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.ReferPicLink6)
        Me.TabPage2.Controls.Add(Me.ReferPicLink5)
        Me.TabPage2.Controls.Add(Me.ReferPicLink4)
        Me.TabPage2.Controls.Add(Me.ReferPicLink3)
        Me.TabPage2.Controls.Add(Me.ReferPicLink2)
        Me.TabPage2.Controls.Add(Me.ReferPicLink1)
        Me.TabPage2.Controls.Add(Me.ReferPic6)
        Me.TabPage2.Controls.Add(Me.ReferPic5)
        Me.TabPage2.Controls.Add(Me.ReferPic4)
        Me.TabPage2.Controls.Add(Me.ReferPic3)
        Me.TabPage2.Controls.Add(Me.ReferPic2)
        Me.TabPage2.Controls.Add(Me.ReferPic1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(843, 524)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Picture Reference"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'ReferPicLink6
        '
        Me.ReferPicLink6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ReferPicLink6.Location = New System.Drawing.Point(572, 433)
        Me.ReferPicLink6.Name = "ReferPicLink6"
        Me.ReferPicLink6.Size = New System.Drawing.Size(242, 43)
        Me.ReferPicLink6.TabIndex = 11
        '
        'ReferPicLink5
        '
        Me.ReferPicLink5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ReferPicLink5.Location = New System.Drawing.Point(295, 433)
        Me.ReferPicLink5.Name = "ReferPicLink5"
        Me.ReferPicLink5.Size = New System.Drawing.Size(242, 43)
        Me.ReferPicLink5.TabIndex = 10
        '
        'ReferPicLink4
        '
        Me.ReferPicLink4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ReferPicLink4.Location = New System.Drawing.Point(24, 433)
        Me.ReferPicLink4.Name = "ReferPicLink4"
        Me.ReferPicLink4.Size = New System.Drawing.Size(242, 43)
        Me.ReferPicLink4.TabIndex = 9
        '
        'ReferPicLink3
        '
        Me.ReferPicLink3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ReferPicLink3.Location = New System.Drawing.Point(572, 185)
        Me.ReferPicLink3.Name = "ReferPicLink3"
        Me.ReferPicLink3.Size = New System.Drawing.Size(242, 43)
        Me.ReferPicLink3.TabIndex = 8
        '
        'ReferPicLink2
        '
        Me.ReferPicLink2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ReferPicLink2.Location = New System.Drawing.Point(295, 185)
        Me.ReferPicLink2.Name = "ReferPicLink2"
        Me.ReferPicLink2.Size = New System.Drawing.Size(242, 43)
        Me.ReferPicLink2.TabIndex = 7
        '
        'ReferPicLink1
        '
        Me.ReferPicLink1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ReferPicLink1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReferPicLink1.Location = New System.Drawing.Point(24, 185)
        Me.ReferPicLink1.Name = "ReferPicLink1"
        Me.ReferPicLink1.Size = New System.Drawing.Size(242, 43)
        Me.ReferPicLink1.TabIndex = 6
        '
        'ReferPic6
        '
        Me.ReferPic6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ReferPic6.Location = New System.Drawing.Point(572, 279)
        Me.ReferPic6.Name = "ReferPic6"
        Me.ReferPic6.Size = New System.Drawing.Size(242, 155)
        Me.ReferPic6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ReferPic6.TabIndex = 5
        Me.ReferPic6.TabStop = False
        '
        'ReferPic5
        '
        Me.ReferPic5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ReferPic5.Location = New System.Drawing.Point(295, 279)
        Me.ReferPic5.Name = "ReferPic5"
        Me.ReferPic5.Size = New System.Drawing.Size(242, 155)
        Me.ReferPic5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ReferPic5.TabIndex = 4
        Me.ReferPic5.TabStop = False
        '
        'ReferPic4
        '
        Me.ReferPic4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ReferPic4.Location = New System.Drawing.Point(24, 279)
        Me.ReferPic4.Name = "ReferPic4"
        Me.ReferPic4.Size = New System.Drawing.Size(242, 155)
        Me.ReferPic4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ReferPic4.TabIndex = 3
        Me.ReferPic4.TabStop = False
        '
        'ReferPic3
        '
        Me.ReferPic3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ReferPic3.Location = New System.Drawing.Point(572, 31)
        Me.ReferPic3.Name = "ReferPic3"
        Me.ReferPic3.Size = New System.Drawing.Size(242, 155)
        Me.ReferPic3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ReferPic3.TabIndex = 2
        Me.ReferPic3.TabStop = False
        '
        'ReferPic2
        '
        Me.ReferPic2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ReferPic2.Location = New System.Drawing.Point(295, 31)
        Me.ReferPic2.Name = "ReferPic2"
        Me.ReferPic2.Size = New System.Drawing.Size(242, 155)
        Me.ReferPic2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ReferPic2.TabIndex = 1
        Me.ReferPic2.TabStop = False
        '
        'ReferPic1
        '
        Me.ReferPic1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ReferPic1.Location = New System.Drawing.Point(24, 31)
        Me.ReferPic1.Name = "ReferPic1"
        Me.ReferPic1.Size = New System.Drawing.Size(242, 155)
        Me.ReferPic1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ReferPic1.TabIndex = 0
        Me.ReferPic1.TabStop = False
        '
        'CustomRefTR
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(873, 665)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.MoveLbl)
        Me.Controls.Add(Me.RefVoucherLabel1)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(VRIDLabel)
        Me.Controls.Add(Me.okbtn)
        Me.Controls.Add(Me.VRIDTextBox)
        Me.Controls.Add(Me.VCRefHeadBindingNavigator)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "CustomRefTR"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "References"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.VCRefHeadBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VCRefHeadBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.VCRefHeadBindingNavigator.ResumeLayout(False)
        Me.VCRefHeadBindingNavigator.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        CType(Me.ReferPic6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReferPic5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReferPic4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReferPic3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReferPic2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReferPic1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents RefTxt10 As System.Windows.Forms.TextBox
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents RefTxt9 As System.Windows.Forms.TextBox
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents RefTxt8 As System.Windows.Forms.TextBox
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents RefTxt7 As System.Windows.Forms.TextBox
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents RefTxt6 As System.Windows.Forms.TextBox
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents RefTxt5 As System.Windows.Forms.TextBox
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents RefTxt4 As System.Windows.Forms.TextBox
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents RefTxt3 As System.Windows.Forms.TextBox
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents RefTxt2 As System.Windows.Forms.TextBox
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents RefTxt1 As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents DordaFenDBDataSet As DordaFen.DordaFenDBDataSet
    Friend WithEvents VCRefHeadBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VCRefHeadTableAdapter As DordaFen.DordaFenDBDataSetTableAdapters.VCRefHeadTableAdapter
    Friend WithEvents TableAdapterManager As DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager
    Friend WithEvents VCRefHeadBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents VCRefHeadBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents VRIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents HRef1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents HRef2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents HRef3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents HRef4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents HRef5TextBox As System.Windows.Forms.TextBox
    Friend WithEvents HRef6TextBox As System.Windows.Forms.TextBox
    Friend WithEvents HRef7TextBox As System.Windows.Forms.TextBox
    Friend WithEvents HRef8TextBox As System.Windows.Forms.TextBox
    Friend WithEvents HRef9TextBox As System.Windows.Forms.TextBox
    Friend WithEvents HRef10TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents okbtn As System.Windows.Forms.Button
    Friend WithEvents SaveBtn As System.Windows.Forms.Button
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents RefVoucherLabel1 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents MoveLbl As System.Windows.Forms.Label
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents ReferPic3 As System.Windows.Forms.PictureBox
    Friend WithEvents ReferPic2 As System.Windows.Forms.PictureBox
    Friend WithEvents ReferPic1 As System.Windows.Forms.PictureBox
    Friend WithEvents ReferPic6 As System.Windows.Forms.PictureBox
    Friend WithEvents ReferPic5 As System.Windows.Forms.PictureBox
    Friend WithEvents ReferPic4 As System.Windows.Forms.PictureBox
    Friend WithEvents ReferPicLink3 As System.Windows.Forms.Label
    Friend WithEvents ReferPicLink2 As System.Windows.Forms.Label
    Friend WithEvents ReferPicLink1 As System.Windows.Forms.Label
    Friend WithEvents ReferPicLink6 As System.Windows.Forms.Label
    Friend WithEvents ReferPicLink5 As System.Windows.Forms.Label
    Friend WithEvents ReferPicLink4 As System.Windows.Forms.Label
End Class
End Namespace
