<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmItemMaster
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.cmdExit = New System.Windows.Forms.Button()
        Me.cmdCancel = New System.Windows.Forms.Button()
        Me.cmdNew = New System.Windows.Forms.Button()
        Me.cmdSave = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lstItem = New System.Windows.Forms.ListBox()
        Me.DsMaterialManagement1 = New ZenraLin.DSMaterialManagement()
        Me.txtItName = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtDesc = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtUnit = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtPrice = New System.Windows.Forms.TextBox()
        Me.txtLanding = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cmbGroup = New System.Windows.Forms.ComboBox()
        Me.OpFileImg = New System.Windows.Forms.OpenFileDialog()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.GenAGItemMasterTableAdapter1 = New ZenraLin.DSMaterialManagementTableAdapters.GenAGItemMasterTableAdapter()
        Me.txtCode = New System.Windows.Forms.TextBox()
        Me.cmbItemGroup = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtMinQty = New System.Windows.Forms.TextBox()
        Me.txtMinOrd = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtHSN = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtCGST = New System.Windows.Forms.TextBox()
        Me.txtSGST = New System.Windows.Forms.TextBox()
        Me.lblSGST = New System.Windows.Forms.Label()
        Me.txtCEss = New System.Windows.Forms.TextBox()
        Me.lblCess = New System.Windows.Forms.Label()
        Me.txtIGST = New System.Windows.Forms.TextBox()
        Me.lblIGST = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.cmbMainType = New System.Windows.Forms.ComboBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.cmb = New System.Windows.Forms.ComboBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.cmdImport = New System.Windows.Forms.Button()
        Me.cmdExport = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.fld1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.txtDeposit = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.cmdChangeImage = New System.Windows.Forms.Button()
        Me.pct1 = New System.Windows.Forms.PictureBox()
        Me.OpImage = New System.Windows.Forms.OpenFileDialog()
        Me.GroupBox1.SuspendLayout()
        CType(Me.DsMaterialManagement1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.pct1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.cmdExit)
        Me.GroupBox1.Controls.Add(Me.cmdCancel)
        Me.GroupBox1.Controls.Add(Me.cmdNew)
        Me.GroupBox1.Controls.Add(Me.cmdSave)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Location = New System.Drawing.Point(1, 404)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(803, 57)
        Me.GroupBox1.TabIndex = 33
        Me.GroupBox1.TabStop = False
        '
        'cmdExit
        '
        Me.cmdExit.Location = New System.Drawing.Point(579, 26)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(87, 26)
        Me.cmdExit.TabIndex = 5
        Me.cmdExit.Text = "E&xit"
        Me.cmdExit.UseVisualStyleBackColor = True
        '
        'cmdCancel
        '
        Me.cmdCancel.Location = New System.Drawing.Point(335, 26)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(87, 26)
        Me.cmdCancel.TabIndex = 3
        Me.cmdCancel.Text = "Cancle"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'cmdNew
        '
        Me.cmdNew.Location = New System.Drawing.Point(5, 26)
        Me.cmdNew.Name = "cmdNew"
        Me.cmdNew.Size = New System.Drawing.Size(87, 26)
        Me.cmdNew.TabIndex = 1
        Me.cmdNew.Text = "&New"
        Me.cmdNew.UseVisualStyleBackColor = True
        '
        'cmdSave
        '
        Me.cmdSave.Location = New System.Drawing.Point(247, 26)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(87, 26)
        Me.cmdSave.TabIndex = 2
        Me.cmdSave.Text = "&Save"
        Me.cmdSave.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.Color.Red
        Me.Label9.Location = New System.Drawing.Point(4, 8)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(246, 17)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "Click on New Button to add new Item"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.Color.Red
        Me.Label8.Location = New System.Drawing.Point(437, 8)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(279, 17)
        Me.Label8.TabIndex = 4
        Me.Label8.Text = "Double Click on Item List to Edit That Item"
        '
        'lstItem
        '
        Me.lstItem.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lstItem.DataSource = Me.DsMaterialManagement1.GenAGItemMaster
        Me.lstItem.DisplayMember = "cItName"
        Me.lstItem.FormattingEnabled = True
        Me.lstItem.ItemHeight = 17
        Me.lstItem.Location = New System.Drawing.Point(517, 33)
        Me.lstItem.Name = "lstItem"
        Me.lstItem.Size = New System.Drawing.Size(287, 310)
        Me.lstItem.TabIndex = 0
        Me.lstItem.ValueMember = "nItCode"
        '
        'DsMaterialManagement1
        '
        Me.DsMaterialManagement1.DataSetName = "DSMaterialManagement"
        Me.DsMaterialManagement1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'txtItName
        '
        Me.txtItName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DsMaterialManagement1, "GenAGItemMaster.cItName", True))
        Me.txtItName.Location = New System.Drawing.Point(141, 3)
        Me.txtItName.Name = "txtItName"
        Me.txtItName.Size = New System.Drawing.Size(361, 25)
        Me.txtItName.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(79, 17)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Item Name"
        '
        'txtDesc
        '
        Me.txtDesc.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DsMaterialManagement1, "GenAGItemMaster.cItDesc", True))
        Me.txtDesc.Location = New System.Drawing.Point(90, 11)
        Me.txtDesc.Multiline = True
        Me.txtDesc.Name = "txtDesc"
        Me.txtDesc.Size = New System.Drawing.Size(410, 91)
        Me.txtDesc.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 13)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(82, 17)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Description"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(55, 140)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(33, 17)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Unit"
        '
        'txtUnit
        '
        Me.txtUnit.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DsMaterialManagement1, "GenAGItemMaster.cItUnit", True))
        Me.txtUnit.Location = New System.Drawing.Point(90, 137)
        Me.txtUnit.Name = "txtUnit"
        Me.txtUnit.Size = New System.Drawing.Size(85, 25)
        Me.txtUnit.TabIndex = 8
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(46, 166)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(42, 17)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "Price"
        '
        'txtPrice
        '
        Me.txtPrice.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DsMaterialManagement1, "GenAGItemMaster.nPrice", True))
        Me.txtPrice.Location = New System.Drawing.Point(90, 164)
        Me.txtPrice.Name = "txtPrice"
        Me.txtPrice.Size = New System.Drawing.Size(85, 25)
        Me.txtPrice.TabIndex = 13
        '
        'txtLanding
        '
        Me.txtLanding.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DsMaterialManagement1, "GenAGItemMaster.nLanding", True))
        Me.txtLanding.Location = New System.Drawing.Point(249, 164)
        Me.txtLanding.Name = "txtLanding"
        Me.txtLanding.Size = New System.Drawing.Size(85, 25)
        Me.txtLanding.TabIndex = 15
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(187, 167)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(59, 17)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "Landing"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(273, 111)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(43, 17)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "Store"
        '
        'cmbGroup
        '
        Me.cmbGroup.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.DsMaterialManagement1, "GenAGItemMaster.nItPrimaryCode", True))
        Me.cmbGroup.DataSource = Me.DsMaterialManagement1.GenSalesStore
        Me.cmbGroup.DisplayMember = "cSellStoreName"
        Me.cmbGroup.FormattingEnabled = True
        Me.cmbGroup.Location = New System.Drawing.Point(317, 108)
        Me.cmbGroup.Name = "cmbGroup"
        Me.cmbGroup.Size = New System.Drawing.Size(159, 25)
        Me.cmbGroup.TabIndex = 5
        Me.cmbGroup.ValueMember = "nSellStore"
        '
        'OpFileImg
        '
        Me.OpFileImg.FileName = "OpenFileDialog1"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(478, 106)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(27, 29)
        Me.Label12.TabIndex = 6
        Me.Label12.Text = "+"
        '
        'GenAGItemMasterTableAdapter1
        '
        Me.GenAGItemMasterTableAdapter1.ClearBeforeFill = True
        '
        'txtCode
        '
        Me.txtCode.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DsMaterialManagement1, "GenAGItemMaster.nItCode", True))
        Me.txtCode.Enabled = False
        Me.txtCode.Location = New System.Drawing.Point(80, 3)
        Me.txtCode.Name = "txtCode"
        Me.txtCode.Size = New System.Drawing.Size(57, 25)
        Me.txtCode.TabIndex = 1
        '
        'cmbItemGroup
        '
        Me.cmbItemGroup.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.DsMaterialManagement1, "GenAGItemMaster.nItGrp1", True))
        Me.cmbItemGroup.DataSource = Me.DsMaterialManagement1.GenAGItemPrimary1
        Me.cmbItemGroup.DisplayMember = "cItPrimary"
        Me.cmbItemGroup.FormattingEnabled = True
        Me.cmbItemGroup.Location = New System.Drawing.Point(90, 108)
        Me.cmbItemGroup.Name = "cmbItemGroup"
        Me.cmbItemGroup.Size = New System.Drawing.Size(174, 25)
        Me.cmbItemGroup.TabIndex = 3
        Me.cmbItemGroup.ValueMember = "nItPrimaryCode"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(40, 111)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(48, 17)
        Me.Label7.TabIndex = 2
        Me.Label7.Text = "Group"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(185, 194)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(61, 17)
        Me.Label11.TabIndex = 18
        Me.Label11.Text = "Min. Qty"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(8, 194)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(80, 17)
        Me.Label13.TabIndex = 16
        Me.Label13.Text = "Min. Order "
        '
        'txtMinQty
        '
        Me.txtMinQty.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DsMaterialManagement1, "GenAGItemMaster.nMinQty", True))
        Me.txtMinQty.Location = New System.Drawing.Point(249, 191)
        Me.txtMinQty.Name = "txtMinQty"
        Me.txtMinQty.Size = New System.Drawing.Size(85, 25)
        Me.txtMinQty.TabIndex = 19
        '
        'txtMinOrd
        '
        Me.txtMinOrd.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DsMaterialManagement1, "GenAGItemMaster.nMOQ", True))
        Me.txtMinOrd.Location = New System.Drawing.Point(90, 191)
        Me.txtMinOrd.Name = "txtMinOrd"
        Me.txtMinOrd.Size = New System.Drawing.Size(85, 25)
        Me.txtMinOrd.TabIndex = 17
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(11, 268)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(77, 17)
        Me.Label14.TabIndex = 21
        Me.Label14.Text = "HSN Code"
        '
        'txtHSN
        '
        Me.txtHSN.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DsMaterialManagement1, "GenAGItemMaster.cHSNCode", True))
        Me.txtHSN.Location = New System.Drawing.Point(90, 265)
        Me.txtHSN.Name = "txtHSN"
        Me.txtHSN.Size = New System.Drawing.Size(239, 25)
        Me.txtHSN.TabIndex = 22
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(39, 289)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(49, 17)
        Me.Label15.TabIndex = 23
        Me.Label15.Text = "CGST"
        '
        'txtCGST
        '
        Me.txtCGST.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DsMaterialManagement1, "GenAGItemMaster.nCGST", True))
        Me.txtCGST.Location = New System.Drawing.Point(90, 289)
        Me.txtCGST.Name = "txtCGST"
        Me.txtCGST.Size = New System.Drawing.Size(85, 25)
        Me.txtCGST.TabIndex = 24
        '
        'txtSGST
        '
        Me.txtSGST.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DsMaterialManagement1, "GenAGItemMaster.nSGST", True))
        Me.txtSGST.Location = New System.Drawing.Point(248, 289)
        Me.txtSGST.Name = "txtSGST"
        Me.txtSGST.Size = New System.Drawing.Size(85, 25)
        Me.txtSGST.TabIndex = 26
        '
        'lblSGST
        '
        Me.lblSGST.AutoSize = True
        Me.lblSGST.Location = New System.Drawing.Point(198, 292)
        Me.lblSGST.Name = "lblSGST"
        Me.lblSGST.Size = New System.Drawing.Size(48, 17)
        Me.lblSGST.TabIndex = 25
        Me.lblSGST.Text = "SGST"
        '
        'txtCEss
        '
        Me.txtCEss.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DsMaterialManagement1, "GenAGItemMaster.nCess", True))
        Me.txtCEss.Location = New System.Drawing.Point(248, 315)
        Me.txtCEss.Name = "txtCEss"
        Me.txtCEss.Size = New System.Drawing.Size(85, 25)
        Me.txtCEss.TabIndex = 31
        '
        'lblCess
        '
        Me.lblCess.AutoSize = True
        Me.lblCess.Location = New System.Drawing.Point(203, 318)
        Me.lblCess.Name = "lblCess"
        Me.lblCess.Size = New System.Drawing.Size(43, 17)
        Me.lblCess.TabIndex = 30
        Me.lblCess.Text = "Cess"
        '
        'txtIGST
        '
        Me.txtIGST.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DsMaterialManagement1, "GenAGItemMaster.nIGST", True))
        Me.txtIGST.Location = New System.Drawing.Point(90, 315)
        Me.txtIGST.Name = "txtIGST"
        Me.txtIGST.Size = New System.Drawing.Size(85, 25)
        Me.txtIGST.TabIndex = 29
        '
        'lblIGST
        '
        Me.lblIGST.AutoSize = True
        Me.lblIGST.Location = New System.Drawing.Point(47, 315)
        Me.lblIGST.Name = "lblIGST"
        Me.lblIGST.Size = New System.Drawing.Size(41, 17)
        Me.lblIGST.TabIndex = 28
        Me.lblIGST.Text = "IGST"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.cmbMainType)
        Me.GroupBox2.Location = New System.Drawing.Point(342, 140)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(160, 45)
        Me.GroupBox2.TabIndex = 11
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Finish Product / Material"
        '
        'cmbMainType
        '
        Me.cmbMainType.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.DsMaterialManagement1, "GenAGItemMaster.nRaw", True))
        Me.cmbMainType.DataSource = Me.DsMaterialManagement1.GenMainType
        Me.cmbMainType.DisplayMember = "cType"
        Me.cmbMainType.FormattingEnabled = True
        Me.cmbMainType.Location = New System.Drawing.Point(6, 19)
        Me.cmbMainType.Name = "cmbMainType"
        Me.cmbMainType.Size = New System.Drawing.Size(148, 25)
        Me.cmbMainType.TabIndex = 0
        Me.cmbMainType.ValueMember = "nType"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.cmb)
        Me.GroupBox3.Location = New System.Drawing.Point(342, 188)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(160, 45)
        Me.GroupBox3.TabIndex = 20
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Discount"
        '
        'cmb
        '
        Me.cmb.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.DsMaterialManagement1, "GenAGItemMaster.nDisc1", True))
        Me.cmb.DataSource = Me.DsMaterialManagement1.GenDiscType
        Me.cmb.DisplayMember = "cDisc"
        Me.cmb.FormattingEnabled = True
        Me.cmb.Location = New System.Drawing.Point(6, 19)
        Me.cmb.Name = "cmb"
        Me.cmb.Size = New System.Drawing.Size(87, 25)
        Me.cmb.TabIndex = 0
        Me.cmb.ValueMember = "nDiscType"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.NumericUpDown1)
        Me.GroupBox4.Location = New System.Drawing.Point(342, 238)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(160, 45)
        Me.GroupBox4.TabIndex = 27
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Used In Days from MFG."
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DsMaterialManagement1, "GenAGItemMaster.nDay1", True))
        Me.NumericUpDown1.Location = New System.Drawing.Point(8, 20)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {365, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(91, 25)
        Me.NumericUpDown1.TabIndex = 0
        '
        'cmdImport
        '
        Me.cmdImport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdImport.Location = New System.Drawing.Point(517, 371)
        Me.cmdImport.Name = "cmdImport"
        Me.cmdImport.Size = New System.Drawing.Size(133, 38)
        Me.cmdImport.TabIndex = 6
        Me.cmdImport.Text = "Import Item"
        Me.cmdImport.UseVisualStyleBackColor = True
        '
        'cmdExport
        '
        Me.cmdExport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdExport.Location = New System.Drawing.Point(662, 371)
        Me.cmdExport.Name = "cmdExport"
        Me.cmdExport.Size = New System.Drawing.Size(142, 38)
        Me.cmdExport.TabIndex = 34
        Me.cmdExport.Text = "Export Item"
        Me.cmdExport.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(558, 3)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(246, 25)
        Me.TextBox1.TabIndex = 35
        Me.TextBox1.Visible = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(508, 6)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(55, 17)
        Me.Label10.TabIndex = 36
        Me.Label10.Text = "Search"
        Me.Label10.Visible = False
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(1, 33)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(514, 376)
        Me.TabControl1.TabIndex = 37
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.txtDeposit)
        Me.TabPage1.Controls.Add(Me.Label16)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.txtUnit)
        Me.TabPage1.Controls.Add(Me.txtPrice)
        Me.TabPage1.Controls.Add(Me.txtLanding)
        Me.TabPage1.Controls.Add(Me.txtDesc)
        Me.TabPage1.Controls.Add(Me.GroupBox4)
        Me.TabPage1.Controls.Add(Me.Label12)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.GroupBox3)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.txtCEss)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.lblCess)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.txtIGST)
        Me.TabPage1.Controls.Add(Me.cmbGroup)
        Me.TabPage1.Controls.Add(Me.lblIGST)
        Me.TabPage1.Controls.Add(Me.cmbItemGroup)
        Me.TabPage1.Controls.Add(Me.txtSGST)
        Me.TabPage1.Controls.Add(Me.txtMinOrd)
        Me.TabPage1.Controls.Add(Me.lblSGST)
        Me.TabPage1.Controls.Add(Me.txtHSN)
        Me.TabPage1.Controls.Add(Me.txtCGST)
        Me.TabPage1.Controls.Add(Me.txtMinQty)
        Me.TabPage1.Controls.Add(Me.Label15)
        Me.TabPage1.Controls.Add(Me.Label13)
        Me.TabPage1.Controls.Add(Me.Label11)
        Me.TabPage1.Controls.Add(Me.Label14)
        Me.TabPage1.Location = New System.Drawing.Point(4, 26)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(506, 346)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "General Information"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'txtDeposit
        '
        Me.txtDeposit.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DsMaterialManagement1, "GenAGItemMaster.nDeposit", True))
        Me.txtDeposit.Location = New System.Drawing.Point(249, 137)
        Me.txtDeposit.Name = "txtDeposit"
        Me.txtDeposit.Size = New System.Drawing.Size(85, 25)
        Me.txtDeposit.TabIndex = 10
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(188, 140)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(58, 17)
        Me.Label16.TabIndex = 9
        Me.Label16.Text = "Deposit"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.cmdChangeImage)
        Me.TabPage2.Controls.Add(Me.pct1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(506, 307)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Other"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'cmdChangeImage
        '
        Me.cmdChangeImage.Location = New System.Drawing.Point(53, 248)
        Me.cmdChangeImage.Name = "cmdChangeImage"
        Me.cmdChangeImage.Size = New System.Drawing.Size(106, 23)
        Me.cmdChangeImage.TabIndex = 5
        Me.cmdChangeImage.Text = "Change Image"
        Me.cmdChangeImage.UseVisualStyleBackColor = True
        '
        'pct1
        '
        Me.pct1.Location = New System.Drawing.Point(7, 42)
        Me.pct1.Name = "pct1"
        Me.pct1.Size = New System.Drawing.Size(200, 200)
        Me.pct1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pct1.TabIndex = 4
        Me.pct1.TabStop = False
        '
        'frmItemMaster
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(807, 465)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.cmdExport)
        Me.Controls.Add(Me.cmdImport)
        Me.Controls.Add(Me.txtCode)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtItName)
        Me.Controls.Add(Me.lstItem)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "frmItemMaster"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Material and Item Master"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.DsMaterialManagement1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        CType(Me.pct1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdExit As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents lstItem As System.Windows.Forms.ListBox
    Friend WithEvents txtItName As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtDesc As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtUnit As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtPrice As System.Windows.Forms.TextBox
    Friend WithEvents txtLanding As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cmbGroup As System.Windows.Forms.ComboBox
    Friend WithEvents OpFileImg As System.Windows.Forms.OpenFileDialog
    Friend WithEvents cmdNew As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents DsMaterialManagement1 As ZenraLin.DSMaterialManagement
    Friend WithEvents GenAGItemMasterTableAdapter1 As ZenraLin.DSMaterialManagementTableAdapters.GenAGItemMasterTableAdapter
    Friend WithEvents txtCode As System.Windows.Forms.TextBox
    Friend WithEvents cmbItemGroup As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtMinQty As System.Windows.Forms.TextBox
    Friend WithEvents txtMinOrd As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtHSN As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtCGST As System.Windows.Forms.TextBox
    Friend WithEvents txtSGST As System.Windows.Forms.TextBox
    Friend WithEvents lblSGST As System.Windows.Forms.Label
    Friend WithEvents txtCEss As System.Windows.Forms.TextBox
    Friend WithEvents lblCess As System.Windows.Forms.Label
    Friend WithEvents txtIGST As System.Windows.Forms.TextBox
    Friend WithEvents lblIGST As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbMainType As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents cmb As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmdImport As System.Windows.Forms.Button
    Friend WithEvents cmdExport As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents fld1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents cmdChangeImage As System.Windows.Forms.Button
    Friend WithEvents pct1 As System.Windows.Forms.PictureBox
    Friend WithEvents OpImage As System.Windows.Forms.OpenFileDialog
    Friend WithEvents txtDeposit As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
End Class
