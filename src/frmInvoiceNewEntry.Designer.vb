Partial Class frmInvoiceNewEntry
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.DssoDetail1 = New ZenraLin.DSSODetail()
        Me.Gen_AGInvItemTableAdapter1 = New ZenraLin.DSSODetailTableAdapters.Gen_AGInvItemTableAdapter()
        Me.Gen_AGInvMastTableAdapter1 = New ZenraLin.DSSODetailTableAdapters.Gen_AGInvMastTableAdapter()
        Me.DsMaterialManagement1 = New ZenraLin.DSMaterialManagement()
        Me.Gen_TortaLioConsumtionItemTableAdapter1 = New ZenraLin.DSMaterialManagementTableAdapters.Gen_TortaLioConsumtionItemTableAdapter()
        Me.Gen_TortaLioConsumtionMastTableAdapter1 = New ZenraLin.DSMaterialManagementTableAdapters.Gen_TortaLioConsumtionMastTableAdapter()
        Me.cmbType = New System.Windows.Forms.ComboBox()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.cmdExit = New System.Windows.Forms.Button()
        Me.cmdSave = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblavat = New System.Windows.Forms.Label()
        Me.lblvat = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtNetAmount = New System.Windows.Forms.TextBox()
        Me.txtAVatPer = New System.Windows.Forms.TextBox()
        Me.txtDiscPer = New System.Windows.Forms.TextBox()
        Me.txtVatPer = New System.Windows.Forms.TextBox()
        Me.txtavatAmount = New System.Windows.Forms.TextBox()
        Me.txtVatAmt = New System.Windows.Forms.TextBox()
        Me.txtDisc = New System.Windows.Forms.TextBox()
        Me.cmbDisc = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtAftDisc = New System.Windows.Forms.TextBox()
        Me.txtGrossTotal = New System.Windows.Forms.TextBox()
        Me.txtTable = New System.Windows.Forms.TextBox()
        Me.grdItem = New System.Windows.Forms.DataGridView()
        Me.nQty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nItCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nStock = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cItName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nRate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NTotalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nACSGST = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nACCGST = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nACCess = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtBalance = New System.Windows.Forms.TextBox()
        Me.txtReserved = New System.Windows.Forms.TextBox()
        Me.txtOther = New System.Windows.Forms.TextBox()
        Me.txtCard = New System.Windows.Forms.TextBox()
        Me.txtCash = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.chkPrintKOT = New System.Windows.Forms.CheckBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtEmail = New System.Windows.Forms.TextBox()
        Me.txtMobile = New System.Windows.Forms.TextBox()
        Me.txtPartyName = New System.Windows.Forms.TextBox()
        Me.cmdOrderBaseKOT = New System.Windows.Forms.Button()
        Me.cmdDelete = New System.Windows.Forms.Button()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtCreditNote = New System.Windows.Forms.TextBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.nSel = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cHSNCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nSGST = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nCGST = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nIGST = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nCess = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nDisc1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nDeposit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.chkDeli = New System.Windows.Forms.CheckBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.dtpOrderDate = New System.Windows.Forms.DateTimePicker()
        Me.grdOtherStore = New System.Windows.Forms.DataGridView()
        Me.cSellStoreName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nStk1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NSellStoreDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CSellStoreNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NActiveDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NCompCodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NStk1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.chkPrintBill = New System.Windows.Forms.CheckBox()
        Me.PnlItemGroup = New System.Windows.Forms.FlowLayoutPanel()
        Me.cmdGrp1 = New System.Windows.Forms.Button()
        Me.cmdGrp2 = New System.Windows.Forms.Button()
        Me.cmdGrp3 = New System.Windows.Forms.Button()
        Me.cmdGrp4 = New System.Windows.Forms.Button()
        Me.cmdgrp5 = New System.Windows.Forms.Button()
        Me.cmdGrp6 = New System.Windows.Forms.Button()
        Me.cmdGrp7 = New System.Windows.Forms.Button()
        Me.cmdGrp8 = New System.Windows.Forms.Button()
        Me.cmdGrp9 = New System.Windows.Forms.Button()
        Me.cmdGrp10 = New System.Windows.Forms.Button()
        Me.cmdGrp11 = New System.Windows.Forms.Button()
        Me.cmdGrp12 = New System.Windows.Forms.Button()
        Me.cmdGrp13 = New System.Windows.Forms.Button()
        Me.cmdGrp14 = New System.Windows.Forms.Button()
        Me.cmdGrp15 = New System.Windows.Forms.Button()
        Me.cmdGrp16 = New System.Windows.Forms.Button()
        Me.cmdGrp17 = New System.Windows.Forms.Button()
        Me.cmdGrp18 = New System.Windows.Forms.Button()
        Me.cmdGrp19 = New System.Windows.Forms.Button()
        Me.cmdGrp20 = New System.Windows.Forms.Button()
        Me.cmdGrp21 = New System.Windows.Forms.Button()
        Me.cmdGrp22 = New System.Windows.Forms.Button()
        Me.cmdGrp23 = New System.Windows.Forms.Button()
        Me.cmdGrp24 = New System.Windows.Forms.Button()
        Me.cmdGrp25 = New System.Windows.Forms.Button()
        Me.cmdGrp26 = New System.Windows.Forms.Button()
        Me.cmdGrp27 = New System.Windows.Forms.Button()
        Me.cmdGrp28 = New System.Windows.Forms.Button()
        Me.cmdGrp29 = New System.Windows.Forms.Button()
        Me.cmdgrp30 = New System.Windows.Forms.Button()
        Me.cmdGrp31 = New System.Windows.Forms.Button()
        Me.cmdGrp32 = New System.Windows.Forms.Button()
        Me.cmdGrp33 = New System.Windows.Forms.Button()
        Me.cmdGrp34 = New System.Windows.Forms.Button()
        Me.cmdGrp35 = New System.Windows.Forms.Button()
        Me.cmdGrp36 = New System.Windows.Forms.Button()
        Me.cmd1 = New System.Windows.Forms.Button()
        Me.cmd2 = New System.Windows.Forms.Button()
        Me.cmd3 = New System.Windows.Forms.Button()
        Me.cmd4 = New System.Windows.Forms.Button()
        Me.cmd5 = New System.Windows.Forms.Button()
        Me.cmd6 = New System.Windows.Forms.Button()
        Me.cmd7 = New System.Windows.Forms.Button()
        Me.cmd8 = New System.Windows.Forms.Button()
        Me.cmd9 = New System.Windows.Forms.Button()
        Me.cmd0 = New System.Windows.Forms.Button()
        Me.cmdOK = New System.Windows.Forms.Button()
        Me.cmdBack = New System.Windows.Forms.Button()
        Me.txtITemName = New System.Windows.Forms.TextBox()
        Me.txtBarCode = New System.Windows.Forms.TextBox()
        Me.txtQty = New System.Windows.Forms.TextBox()
        Me.cmdClear = New System.Windows.Forms.Button()
        Me.grpQty = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        CType(Me.DssoDetail1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsMaterialManagement1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.grdItem, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdOtherStore, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlItemGroup.SuspendLayout()
        Me.grpQty.SuspendLayout()
        Me.SuspendLayout()
        '
        'DssoDetail1
        '
        Me.DssoDetail1.DataSetName = "DSSODetail"
        Me.DssoDetail1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Gen_AGInvItemTableAdapter1
        '
        Me.Gen_AGInvItemTableAdapter1.ClearBeforeFill = True
        '
        'Gen_AGInvMastTableAdapter1
        '
        Me.Gen_AGInvMastTableAdapter1.ClearBeforeFill = True
        '
        'DsMaterialManagement1
        '
        Me.DsMaterialManagement1.DataSetName = "DSMaterialManagement"
        Me.DsMaterialManagement1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Gen_TortaLioConsumtionItemTableAdapter1
        '
        Me.Gen_TortaLioConsumtionItemTableAdapter1.ClearBeforeFill = True
        '
        'Gen_TortaLioConsumtionMastTableAdapter1
        '
        Me.Gen_TortaLioConsumtionMastTableAdapter1.ClearBeforeFill = True
        '
        'cmbType
        '
        Me.cmbType.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbType.FormattingEnabled = True
        Me.cmbType.Location = New System.Drawing.Point(277, 397)
        Me.cmbType.Name = "cmbType"
        Me.cmbType.Size = New System.Drawing.Size(121, 25)
        Me.cmbType.TabIndex = 17
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.CustomFormat = "dd-MMM-yyyy HH:mm"
        Me.DateTimePicker1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DssoDetail1, "Gen_AGInvMast.dDate", True))
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker1.Location = New System.Drawing.Point(410, 16)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(130, 25)
        Me.DateTimePicker1.TabIndex = 32
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.cmdExit)
        Me.GroupBox1.Controls.Add(Me.cmdSave)
        Me.GroupBox1.Location = New System.Drawing.Point(0, 439)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(265, 84)
        Me.GroupBox1.TabIndex = 28
        Me.GroupBox1.TabStop = False
        '
        'Label15
        '
        Me.Label15.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label15.Location = New System.Drawing.Point(87, 17)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(65, 68)
        Me.Label15.TabIndex = 37
        Me.Label15.Text = "(CTRL+R Previous Invoice Print)"
        '
        'cmdExit
        '
        Me.cmdExit.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.cmdExit.BackColor = System.Drawing.Color.Red
        Me.cmdExit.Location = New System.Drawing.Point(150, 13)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(93, 69)
        Me.cmdExit.TabIndex = 2
        Me.cmdExit.Text = "E&xit"
        Me.cmdExit.UseVisualStyleBackColor = False
        '
        'cmdSave
        '
        Me.cmdSave.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdSave.Location = New System.Drawing.Point(6, 13)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(73, 69)
        Me.cmdSave.TabIndex = 0
        Me.cmdSave.Text = "&Save && Print"
        Me.cmdSave.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label4.Location = New System.Drawing.Point(5, 394)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(248, 30)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "(Click on this Button or press ALT+S key to Save Record)"
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(383, 378)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(64, 17)
        Me.Label6.TabIndex = 15
        Me.Label6.Text = "Net Total"
        '
        'lblavat
        '
        Me.lblavat.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblavat.AutoSize = True
        Me.lblavat.Location = New System.Drawing.Point(365, 355)
        Me.lblavat.Name = "lblavat"
        Me.lblavat.Size = New System.Drawing.Size(45, 17)
        Me.lblavat.TabIndex = 12
        Me.lblavat.Text = "A. Vat"
        Me.lblavat.Visible = False
        '
        'lblvat
        '
        Me.lblvat.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblvat.AutoSize = True
        Me.lblvat.Location = New System.Drawing.Point(378, 333)
        Me.lblvat.Name = "lblvat"
        Me.lblvat.Size = New System.Drawing.Size(28, 17)
        Me.lblvat.TabIndex = 9
        Me.lblvat.Text = "Vat"
        Me.lblvat.Visible = False
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(249, 290)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(66, 17)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Discount"
        '
        'txtNetAmount
        '
        Me.txtNetAmount.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNetAmount.Enabled = False
        Me.txtNetAmount.Location = New System.Drawing.Point(447, 374)
        Me.txtNetAmount.Name = "txtNetAmount"
        Me.txtNetAmount.Size = New System.Drawing.Size(95, 25)
        Me.txtNetAmount.TabIndex = 16
        '
        'txtAVatPer
        '
        Me.txtAVatPer.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAVatPer.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DssoDetail1, "Gen_AGInvMast.nAVat", True))
        Me.txtAVatPer.Enabled = False
        Me.txtAVatPer.Location = New System.Drawing.Point(408, 352)
        Me.txtAVatPer.Name = "txtAVatPer"
        Me.txtAVatPer.Size = New System.Drawing.Size(31, 25)
        Me.txtAVatPer.TabIndex = 13
        Me.txtAVatPer.Text = "0"
        Me.txtAVatPer.Visible = False
        '
        'txtDiscPer
        '
        Me.txtDiscPer.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDiscPer.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DssoDetail1, "Gen_AGInvMast.nDisc", True))
        Me.txtDiscPer.Enabled = False
        Me.txtDiscPer.Location = New System.Drawing.Point(410, 287)
        Me.txtDiscPer.Name = "txtDiscPer"
        Me.txtDiscPer.Size = New System.Drawing.Size(31, 25)
        Me.txtDiscPer.TabIndex = 5
        '
        'txtVatPer
        '
        Me.txtVatPer.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtVatPer.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DssoDetail1, "Gen_AGInvMast.nVat", True))
        Me.txtVatPer.Enabled = False
        Me.txtVatPer.Location = New System.Drawing.Point(408, 330)
        Me.txtVatPer.Name = "txtVatPer"
        Me.txtVatPer.Size = New System.Drawing.Size(31, 25)
        Me.txtVatPer.TabIndex = 10
        Me.txtVatPer.Text = "0"
        Me.txtVatPer.Visible = False
        '
        'txtavatAmount
        '
        Me.txtavatAmount.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtavatAmount.Enabled = False
        Me.txtavatAmount.Location = New System.Drawing.Point(447, 352)
        Me.txtavatAmount.Name = "txtavatAmount"
        Me.txtavatAmount.Size = New System.Drawing.Size(95, 25)
        Me.txtavatAmount.TabIndex = 14
        Me.txtavatAmount.Visible = False
        '
        'txtVatAmt
        '
        Me.txtVatAmt.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtVatAmt.Enabled = False
        Me.txtVatAmt.Location = New System.Drawing.Point(447, 330)
        Me.txtVatAmt.Name = "txtVatAmt"
        Me.txtVatAmt.Size = New System.Drawing.Size(95, 25)
        Me.txtVatAmt.TabIndex = 11
        Me.txtVatAmt.Visible = False
        '
        'txtDisc
        '
        Me.txtDisc.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDisc.Enabled = False
        Me.txtDisc.Location = New System.Drawing.Point(447, 287)
        Me.txtDisc.Name = "txtDisc"
        Me.txtDisc.Size = New System.Drawing.Size(95, 25)
        Me.txtDisc.TabIndex = 6
        '
        'cmbDisc
        '
        Me.cmbDisc.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbDisc.DataSource = Me.DssoDetail1
        Me.cmbDisc.DisplayMember = "GenAGDisc.cDiscName"
        Me.cmbDisc.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDisc.Enabled = False
        Me.cmbDisc.FormattingEnabled = True
        Me.cmbDisc.Location = New System.Drawing.Point(308, 286)
        Me.cmbDisc.Name = "cmbDisc"
        Me.cmbDisc.Size = New System.Drawing.Size(95, 25)
        Me.cmbDisc.TabIndex = 4
        Me.cmbDisc.ValueMember = "GenAGDisc.nDiscCode"
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(356, 311)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(100, 17)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = "After Discount"
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(405, 268)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(38, 17)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "Total"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(368, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 17)
        Me.Label1.TabIndex = 31
        Me.Label1.Text = "Date"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(216, 19)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 17)
        Me.Label2.TabIndex = 29
        Me.Label2.Text = "Table No.:"
        '
        'txtAftDisc
        '
        Me.txtAftDisc.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAftDisc.Enabled = False
        Me.txtAftDisc.Location = New System.Drawing.Point(447, 308)
        Me.txtAftDisc.Name = "txtAftDisc"
        Me.txtAftDisc.Size = New System.Drawing.Size(95, 25)
        Me.txtAftDisc.TabIndex = 8
        '
        'txtGrossTotal
        '
        Me.txtGrossTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtGrossTotal.Enabled = False
        Me.txtGrossTotal.Location = New System.Drawing.Point(447, 265)
        Me.txtGrossTotal.Name = "txtGrossTotal"
        Me.txtGrossTotal.Size = New System.Drawing.Size(95, 25)
        Me.txtGrossTotal.TabIndex = 2
        '
        'txtTable
        '
        Me.txtTable.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DssoDetail1, "Gen_AGInvMast.nTableCode", True))
        Me.txtTable.Location = New System.Drawing.Point(277, 16)
        Me.txtTable.Name = "txtTable"
        Me.txtTable.Size = New System.Drawing.Size(85, 25)
        Me.txtTable.TabIndex = 30
        '
        'grdItem
        '
        Me.grdItem.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grdItem.AutoGenerateColumns = False
        Me.grdItem.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdItem.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.nQty, Me.nItCode, Me.nStock, Me.cItName, Me.nRate, Me.NTotalDataGridViewTextBoxColumn, Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.nACSGST, Me.nACCGST, Me.nACCess, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11})
        Me.grdItem.DataMember = "Gen_AGInvItem"
        Me.grdItem.DataSource = Me.DssoDetail1
        Me.grdItem.Location = New System.Drawing.Point(3, 88)
        Me.grdItem.Name = "grdItem"
        Me.grdItem.Size = New System.Drawing.Size(164, 128)
        Me.grdItem.TabIndex = 0
        '
        'nQty
        '
        Me.nQty.DataPropertyName = "nQty"
        Me.nQty.HeaderText = "Qty"
        Me.nQty.Name = "nQty"
        Me.nQty.Width = 50
        '
        'nItCode
        '
        Me.nItCode.DataPropertyName = "nItCode"
        Me.nItCode.HeaderText = "Code"
        Me.nItCode.MinimumWidth = 50
        Me.nItCode.Name = "nItCode"
        Me.nItCode.Width = 50
        '
        'nStock
        '
        Me.nStock.DataPropertyName = "nStock"
        Me.nStock.HeaderText = "Stock"
        Me.nStock.Name = "nStock"
        Me.nStock.ReadOnly = True
        Me.nStock.Visible = False
        Me.nStock.Width = 60
        '
        'cItName
        '
        Me.cItName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.cItName.DataPropertyName = "cItName"
        Me.cItName.HeaderText = "Item"
        Me.cItName.MinimumWidth = 200
        Me.cItName.Name = "cItName"
        Me.cItName.ReadOnly = True
        Me.cItName.Visible = False
        '
        'nRate
        '
        Me.nRate.DataPropertyName = "nRate"
        Me.nRate.HeaderText = "Rate"
        Me.nRate.Name = "nRate"
        Me.nRate.ReadOnly = True
        Me.nRate.Visible = False
        Me.nRate.Width = 60
        '
        'NTotalDataGridViewTextBoxColumn
        '
        Me.NTotalDataGridViewTextBoxColumn.DataPropertyName = "nTotal"
        Me.NTotalDataGridViewTextBoxColumn.HeaderText = "Total"
        Me.NTotalDataGridViewTextBoxColumn.Name = "NTotalDataGridViewTextBoxColumn"
        Me.NTotalDataGridViewTextBoxColumn.ReadOnly = True
        Me.NTotalDataGridViewTextBoxColumn.Visible = False
        Me.NTotalDataGridViewTextBoxColumn.Width = 60
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "cHSNCode"
        Me.DataGridViewTextBoxColumn1.HeaderText = "cHSNCode"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "nSGST"
        Me.DataGridViewTextBoxColumn2.HeaderText = "nSGST"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Visible = False
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "nCGST"
        Me.DataGridViewTextBoxColumn7.HeaderText = "nCGST"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Visible = False
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "nIGST"
        Me.DataGridViewTextBoxColumn8.HeaderText = "nIGST"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Visible = False
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "nCess"
        Me.DataGridViewTextBoxColumn9.HeaderText = "nCess"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Visible = False
        '
        'nACSGST
        '
        Me.nACSGST.DataPropertyName = "nACSGST"
        Me.nACSGST.HeaderText = "ACSGST"
        Me.nACSGST.Name = "nACSGST"
        Me.nACSGST.ReadOnly = True
        Me.nACSGST.Visible = False
        '
        'nACCGST
        '
        Me.nACCGST.DataPropertyName = "nACCGST"
        Me.nACCGST.HeaderText = "ACCGST"
        Me.nACCGST.Name = "nACCGST"
        Me.nACCGST.ReadOnly = True
        Me.nACCGST.Visible = False
        '
        'nACCess
        '
        Me.nACCess.DataPropertyName = "nACCess"
        Me.nACCess.HeaderText = "ACCess"
        Me.nACCess.Name = "nACCess"
        Me.nACCess.ReadOnly = True
        Me.nACCess.Visible = False
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "nDisc1"
        Me.DataGridViewTextBoxColumn10.HeaderText = "Disc"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Visible = False
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "nDeposit"
        Me.DataGridViewTextBoxColumn11.HeaderText = "Deposit"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.Visible = False
        '
        'txtBalance
        '
        Me.txtBalance.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtBalance.Location = New System.Drawing.Point(447, 463)
        Me.txtBalance.Name = "txtBalance"
        Me.txtBalance.Size = New System.Drawing.Size(95, 25)
        Me.txtBalance.TabIndex = 27
        '
        'txtReserved
        '
        Me.txtReserved.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtReserved.Location = New System.Drawing.Point(447, 441)
        Me.txtReserved.Name = "txtReserved"
        Me.txtReserved.Size = New System.Drawing.Size(95, 25)
        Me.txtReserved.TabIndex = 25
        '
        'txtOther
        '
        Me.txtOther.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtOther.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DssoDetail1, "Gen_AGInvMast.nOther", True))
        Me.txtOther.Location = New System.Drawing.Point(330, 422)
        Me.txtOther.Name = "txtOther"
        Me.txtOther.Size = New System.Drawing.Size(67, 25)
        Me.txtOther.TabIndex = 21
        '
        'txtCard
        '
        Me.txtCard.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCard.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DssoDetail1, "Gen_AGInvMast.nCredit", True))
        Me.txtCard.Location = New System.Drawing.Point(447, 419)
        Me.txtCard.Name = "txtCard"
        Me.txtCard.Size = New System.Drawing.Size(95, 25)
        Me.txtCard.TabIndex = 23
        '
        'txtCash
        '
        Me.txtCash.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCash.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DssoDetail1, "Gen_AGInvMast.nCash", True))
        Me.txtCash.Location = New System.Drawing.Point(447, 397)
        Me.txtCash.Name = "txtCash"
        Me.txtCash.Size = New System.Drawing.Size(95, 25)
        Me.txtCash.TabIndex = 19
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(387, 466)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(61, 17)
        Me.Label12.TabIndex = 26
        Me.Label12.Text = "Balance"
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(348, 443)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(108, 17)
        Me.Label11.TabIndex = 24
        Me.Label11.Text = "Cash Received"
        '
        'Label13
        '
        Me.Label13.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(291, 423)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(45, 17)
        Me.Label13.TabIndex = 20
        Me.Label13.Text = "Other"
        '
        'Label10
        '
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(405, 421)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(40, 17)
        Me.Label10.TabIndex = 22
        Me.Label10.Text = "Card"
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(404, 400)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(43, 17)
        Me.Label9.TabIndex = 18
        Me.Label9.Text = "Cash"
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.chkPrintKOT)
        Me.GroupBox2.Controls.Add(Me.Label20)
        Me.GroupBox2.Controls.Add(Me.Label19)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.txtEmail)
        Me.GroupBox2.Controls.Add(Me.txtMobile)
        Me.GroupBox2.Controls.Add(Me.txtPartyName)
        Me.GroupBox2.Controls.Add(Me.cmdOrderBaseKOT)
        Me.GroupBox2.Controls.Add(Me.cmdDelete)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.txtCreditNote)
        Me.GroupBox2.Controls.Add(Me.grdItem)
        Me.GroupBox2.Controls.Add(Me.DataGridView1)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.chkDeli)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.dtpOrderDate)
        Me.GroupBox2.Controls.Add(Me.grdOtherStore)
        Me.GroupBox2.Controls.Add(Me.chkPrintBill)
        Me.GroupBox2.Controls.Add(Me.txtBalance)
        Me.GroupBox2.Controls.Add(Me.txtTable)
        Me.GroupBox2.Controls.Add(Me.txtReserved)
        Me.GroupBox2.Controls.Add(Me.txtGrossTotal)
        Me.GroupBox2.Controls.Add(Me.txtOther)
        Me.GroupBox2.Controls.Add(Me.txtAftDisc)
        Me.GroupBox2.Controls.Add(Me.txtCard)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.txtCash)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.cmbDisc)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.txtDisc)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.txtVatAmt)
        Me.GroupBox2.Controls.Add(Me.txtavatAmount)
        Me.GroupBox2.Controls.Add(Me.cmbType)
        Me.GroupBox2.Controls.Add(Me.txtVatPer)
        Me.GroupBox2.Controls.Add(Me.DateTimePicker1)
        Me.GroupBox2.Controls.Add(Me.txtDiscPer)
        Me.GroupBox2.Controls.Add(Me.GroupBox1)
        Me.GroupBox2.Controls.Add(Me.txtAVatPer)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.txtNetAmount)
        Me.GroupBox2.Controls.Add(Me.lblavat)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.lblvat)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Location = New System.Drawing.Point(476, -1)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(546, 527)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Order Detail"
        '
        'chkPrintKOT
        '
        Me.chkPrintKOT.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkPrintKOT.AutoSize = True
        Me.chkPrintKOT.Checked = True
        Me.chkPrintKOT.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkPrintKOT.Location = New System.Drawing.Point(96, 420)
        Me.chkPrintKOT.Name = "chkPrintKOT"
        Me.chkPrintKOT.Size = New System.Drawing.Size(95, 21)
        Me.chkPrintKOT.TabIndex = 44
        Me.chkPrintKOT.Text = "Print KOT"
        Me.chkPrintKOT.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(9, 269)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(45, 17)
        Me.Label20.TabIndex = 33
        Me.Label20.Text = "Email"
        '
        'Label19
        '
        Me.Label19.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(9, 225)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(47, 17)
        Me.Label19.TabIndex = 29
        Me.Label19.Text = "Name"
        '
        'Label18
        '
        Me.Label18.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(9, 247)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(49, 17)
        Me.Label18.TabIndex = 31
        Me.Label18.Text = "Mobile"
        '
        'txtEmail
        '
        Me.txtEmail.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtEmail.Location = New System.Drawing.Point(80, 266)
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(135, 25)
        Me.txtEmail.TabIndex = 34
        '
        'txtMobile
        '
        Me.txtMobile.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtMobile.Location = New System.Drawing.Point(80, 244)
        Me.txtMobile.Name = "txtMobile"
        Me.txtMobile.Size = New System.Drawing.Size(135, 25)
        Me.txtMobile.TabIndex = 32
        '
        'txtPartyName
        '
        Me.txtPartyName.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtPartyName.Location = New System.Drawing.Point(80, 222)
        Me.txtPartyName.Name = "txtPartyName"
        Me.txtPartyName.Size = New System.Drawing.Size(237, 25)
        Me.txtPartyName.TabIndex = 30
        '
        'cmdOrderBaseKOT
        '
        Me.cmdOrderBaseKOT.Location = New System.Drawing.Point(425, 46)
        Me.cmdOrderBaseKOT.Name = "cmdOrderBaseKOT"
        Me.cmdOrderBaseKOT.Size = New System.Drawing.Size(86, 38)
        Me.cmdOrderBaseKOT.TabIndex = 43
        Me.cmdOrderBaseKOT.Text = "Order Base KOT"
        Me.cmdOrderBaseKOT.UseVisualStyleBackColor = True
        '
        'cmdDelete
        '
        Me.cmdDelete.Location = New System.Drawing.Point(354, 46)
        Me.cmdDelete.Name = "cmdDelete"
        Me.cmdDelete.Size = New System.Drawing.Size(67, 39)
        Me.cmdDelete.TabIndex = 42
        Me.cmdDelete.Text = "Delete Selected"
        Me.cmdDelete.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(266, 444)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(81, 17)
        Me.Label17.TabIndex = 41
        Me.Label17.Text = "Credit Note"
        '
        'txtCreditNote
        '
        Me.txtCreditNote.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCreditNote.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DssoDetail1, "Gen_AGInvMast.cCreditNote", True))
        Me.txtCreditNote.Location = New System.Drawing.Point(271, 466)
        Me.txtCreditNote.Multiline = True
        Me.txtCreditNote.Name = "txtCreditNote"
        Me.txtCreditNote.Size = New System.Drawing.Size(110, 49)
        Me.txtCreditNote.TabIndex = 40
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.nSel, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.cHSNCode, Me.nSGST, Me.nCGST, Me.nIGST, Me.nCess, Me.nDisc1, Me.nDeposit})
        Me.DataGridView1.DataMember = "Gen_AGInvItem"
        Me.DataGridView1.DataSource = Me.DssoDetail1
        Me.DataGridView1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.DataGridView1.Location = New System.Drawing.Point(168, 88)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.Size = New System.Drawing.Size(374, 128)
        Me.DataGridView1.TabIndex = 39
        '
        'nSel
        '
        Me.nSel.DataPropertyName = "nSel"
        Me.nSel.HeaderText = "Select"
        Me.nSel.Name = "nSel"
        Me.nSel.Width = 25
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "nStock"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Stock"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 60
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "cItName"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Item"
        Me.DataGridViewTextBoxColumn4.MinimumWidth = 150
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "nRate"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Rate"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 60
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "nTotal"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Total"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 60
        '
        'cHSNCode
        '
        Me.cHSNCode.DataPropertyName = "cHSNCode"
        Me.cHSNCode.HeaderText = "HSN"
        Me.cHSNCode.Name = "cHSNCode"
        Me.cHSNCode.ReadOnly = True
        '
        'nSGST
        '
        Me.nSGST.DataPropertyName = "nSGST"
        Me.nSGST.HeaderText = "SGST"
        Me.nSGST.Name = "nSGST"
        Me.nSGST.ReadOnly = True
        '
        'nCGST
        '
        Me.nCGST.DataPropertyName = "nCGST"
        Me.nCGST.HeaderText = "CGST"
        Me.nCGST.Name = "nCGST"
        Me.nCGST.ReadOnly = True
        '
        'nIGST
        '
        Me.nIGST.DataPropertyName = "nIGST"
        Me.nIGST.HeaderText = "IGST"
        Me.nIGST.Name = "nIGST"
        Me.nIGST.ReadOnly = True
        '
        'nCess
        '
        Me.nCess.DataPropertyName = "nCess"
        Me.nCess.HeaderText = "Cess"
        Me.nCess.Name = "nCess"
        Me.nCess.ReadOnly = True
        '
        'nDisc1
        '
        Me.nDisc1.DataPropertyName = "nDisc1"
        Me.nDisc1.HeaderText = "Disc"
        Me.nDisc1.Name = "nDisc1"
        Me.nDisc1.ReadOnly = True
        '
        'nDeposit
        '
        Me.nDeposit.DataPropertyName = "nDeposit"
        Me.nDeposit.HeaderText = "Deposit"
        Me.nDeposit.Name = "nDeposit"
        Me.nDeposit.ReadOnly = True
        '
        'Label16
        '
        Me.Label16.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label16.Location = New System.Drawing.Point(244, 317)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(92, 41)
        Me.Label16.TabIndex = 36
        Me.Label16.Text = "(CTRL+D To Apply Discount)"
        '
        'chkDeli
        '
        Me.chkDeli.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkDeli.AutoSize = True
        Me.chkDeli.Enabled = False
        Me.chkDeli.Location = New System.Drawing.Point(415, 507)
        Me.chkDeli.Name = "chkDeli"
        Me.chkDeli.Size = New System.Drawing.Size(139, 21)
        Me.chkDeli.TabIndex = 37
        Me.chkDeli.Text = "Delivery Pending"
        Me.chkDeli.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(7, 19)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(81, 17)
        Me.Label14.TabIndex = 35
        Me.Label14.Text = "Order Date"
        '
        'dtpOrderDate
        '
        Me.dtpOrderDate.CustomFormat = "dd-MMM-yyyy HH:mm"
        Me.dtpOrderDate.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DssoDetail1, "Gen_AGInvMast.dDate", True))
        Me.dtpOrderDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpOrderDate.Location = New System.Drawing.Point(80, 16)
        Me.dtpOrderDate.Name = "dtpOrderDate"
        Me.dtpOrderDate.Size = New System.Drawing.Size(135, 25)
        Me.dtpOrderDate.TabIndex = 36
        '
        'grdOtherStore
        '
        Me.grdOtherStore.AllowUserToAddRows = False
        Me.grdOtherStore.AllowUserToDeleteRows = False
        Me.grdOtherStore.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grdOtherStore.AutoGenerateColumns = False
        Me.grdOtherStore.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdOtherStore.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.cSellStoreName, Me.nStk1, Me.NSellStoreDataGridViewTextBoxColumn, Me.CSellStoreNameDataGridViewTextBoxColumn, Me.NActiveDataGridViewTextBoxColumn, Me.NCompCodeDataGridViewTextBoxColumn, Me.NStk1DataGridViewTextBoxColumn})
        Me.grdOtherStore.DataMember = "GenSalesStore1"
        Me.grdOtherStore.DataSource = Me.DssoDetail1
        Me.grdOtherStore.Location = New System.Drawing.Point(9, 293)
        Me.grdOtherStore.Name = "grdOtherStore"
        Me.grdOtherStore.ReadOnly = True
        Me.grdOtherStore.Size = New System.Drawing.Size(229, 100)
        Me.grdOtherStore.TabIndex = 35
        '
        'cSellStoreName
        '
        Me.cSellStoreName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.cSellStoreName.DataPropertyName = "cSellStoreName"
        Me.cSellStoreName.HeaderText = "Store"
        Me.cSellStoreName.MinimumWidth = 100
        Me.cSellStoreName.Name = "cSellStoreName"
        Me.cSellStoreName.ReadOnly = True
        '
        'nStk1
        '
        Me.nStk1.DataPropertyName = "nStk1"
        Me.nStk1.HeaderText = "Stock"
        Me.nStk1.MinimumWidth = 75
        Me.nStk1.Name = "nStk1"
        Me.nStk1.ReadOnly = True
        Me.nStk1.Width = 75
        '
        'NSellStoreDataGridViewTextBoxColumn
        '
        Me.NSellStoreDataGridViewTextBoxColumn.DataPropertyName = "nSellStore"
        Me.NSellStoreDataGridViewTextBoxColumn.HeaderText = "nSellStore"
        Me.NSellStoreDataGridViewTextBoxColumn.Name = "NSellStoreDataGridViewTextBoxColumn"
        Me.NSellStoreDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CSellStoreNameDataGridViewTextBoxColumn
        '
        Me.CSellStoreNameDataGridViewTextBoxColumn.DataPropertyName = "cSellStoreName"
        Me.CSellStoreNameDataGridViewTextBoxColumn.HeaderText = "cSellStoreName"
        Me.CSellStoreNameDataGridViewTextBoxColumn.Name = "CSellStoreNameDataGridViewTextBoxColumn"
        Me.CSellStoreNameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'NActiveDataGridViewTextBoxColumn
        '
        Me.NActiveDataGridViewTextBoxColumn.DataPropertyName = "nActive"
        Me.NActiveDataGridViewTextBoxColumn.HeaderText = "nActive"
        Me.NActiveDataGridViewTextBoxColumn.Name = "NActiveDataGridViewTextBoxColumn"
        Me.NActiveDataGridViewTextBoxColumn.ReadOnly = True
        '
        'NCompCodeDataGridViewTextBoxColumn
        '
        Me.NCompCodeDataGridViewTextBoxColumn.DataPropertyName = "nCompCode"
        Me.NCompCodeDataGridViewTextBoxColumn.HeaderText = "nCompCode"
        Me.NCompCodeDataGridViewTextBoxColumn.Name = "NCompCodeDataGridViewTextBoxColumn"
        Me.NCompCodeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'NStk1DataGridViewTextBoxColumn
        '
        Me.NStk1DataGridViewTextBoxColumn.DataPropertyName = "nStk1"
        Me.NStk1DataGridViewTextBoxColumn.HeaderText = "nStk1"
        Me.NStk1DataGridViewTextBoxColumn.Name = "NStk1DataGridViewTextBoxColumn"
        Me.NStk1DataGridViewTextBoxColumn.ReadOnly = True
        '
        'chkPrintBill
        '
        Me.chkPrintBill.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkPrintBill.AutoSize = True
        Me.chkPrintBill.Checked = True
        Me.chkPrintBill.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkPrintBill.Location = New System.Drawing.Point(177, 421)
        Me.chkPrintBill.Name = "chkPrintBill"
        Me.chkPrintBill.Size = New System.Drawing.Size(83, 21)
        Me.chkPrintBill.TabIndex = 33
        Me.chkPrintBill.Text = "Print Bill"
        Me.chkPrintBill.UseVisualStyleBackColor = True
        '
        'PnlItemGroup
        '
        Me.PnlItemGroup.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PnlItemGroup.BackColor = System.Drawing.Color.Snow
        Me.PnlItemGroup.Controls.Add(Me.cmdGrp1)
        Me.PnlItemGroup.Controls.Add(Me.cmdGrp2)
        Me.PnlItemGroup.Controls.Add(Me.cmdGrp3)
        Me.PnlItemGroup.Controls.Add(Me.cmdGrp4)
        Me.PnlItemGroup.Controls.Add(Me.cmdgrp5)
        Me.PnlItemGroup.Controls.Add(Me.cmdGrp6)
        Me.PnlItemGroup.Controls.Add(Me.cmdGrp7)
        Me.PnlItemGroup.Controls.Add(Me.cmdGrp8)
        Me.PnlItemGroup.Controls.Add(Me.cmdGrp9)
        Me.PnlItemGroup.Controls.Add(Me.cmdGrp10)
        Me.PnlItemGroup.Controls.Add(Me.cmdGrp11)
        Me.PnlItemGroup.Controls.Add(Me.cmdGrp12)
        Me.PnlItemGroup.Controls.Add(Me.cmdGrp13)
        Me.PnlItemGroup.Controls.Add(Me.cmdGrp14)
        Me.PnlItemGroup.Controls.Add(Me.cmdGrp15)
        Me.PnlItemGroup.Controls.Add(Me.cmdGrp16)
        Me.PnlItemGroup.Controls.Add(Me.cmdGrp17)
        Me.PnlItemGroup.Controls.Add(Me.cmdGrp18)
        Me.PnlItemGroup.Controls.Add(Me.cmdGrp19)
        Me.PnlItemGroup.Controls.Add(Me.cmdGrp20)
        Me.PnlItemGroup.Controls.Add(Me.cmdGrp21)
        Me.PnlItemGroup.Controls.Add(Me.cmdGrp22)
        Me.PnlItemGroup.Controls.Add(Me.cmdGrp23)
        Me.PnlItemGroup.Controls.Add(Me.cmdGrp24)
        Me.PnlItemGroup.Controls.Add(Me.cmdGrp25)
        Me.PnlItemGroup.Controls.Add(Me.cmdGrp26)
        Me.PnlItemGroup.Controls.Add(Me.cmdGrp27)
        Me.PnlItemGroup.Controls.Add(Me.cmdGrp28)
        Me.PnlItemGroup.Controls.Add(Me.cmdGrp29)
        Me.PnlItemGroup.Controls.Add(Me.cmdgrp30)
        Me.PnlItemGroup.Controls.Add(Me.cmdGrp31)
        Me.PnlItemGroup.Controls.Add(Me.cmdGrp32)
        Me.PnlItemGroup.Controls.Add(Me.cmdGrp33)
        Me.PnlItemGroup.Controls.Add(Me.cmdGrp34)
        Me.PnlItemGroup.Controls.Add(Me.cmdGrp35)
        Me.PnlItemGroup.Controls.Add(Me.cmdGrp36)
        Me.PnlItemGroup.Location = New System.Drawing.Point(1, 6)
        Me.PnlItemGroup.Name = "PnlItemGroup"
        Me.PnlItemGroup.Size = New System.Drawing.Size(280, 522)
        Me.PnlItemGroup.TabIndex = 34
        '
        'cmdGrp1
        '
        Me.cmdGrp1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGrp1.ForeColor = System.Drawing.Color.Black
        Me.cmdGrp1.Location = New System.Drawing.Point(3, 3)
        Me.cmdGrp1.Name = "cmdGrp1"
        Me.cmdGrp1.Size = New System.Drawing.Size(85, 85)
        Me.cmdGrp1.TabIndex = 3
        Me.cmdGrp1.Text = "Button1"
        Me.cmdGrp1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdGrp1.UseVisualStyleBackColor = True
        '
        'cmdGrp2
        '
        Me.cmdGrp2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGrp2.ForeColor = System.Drawing.Color.Black
        Me.cmdGrp2.Location = New System.Drawing.Point(94, 3)
        Me.cmdGrp2.Name = "cmdGrp2"
        Me.cmdGrp2.Size = New System.Drawing.Size(85, 85)
        Me.cmdGrp2.TabIndex = 2
        Me.cmdGrp2.Text = "Button1"
        Me.cmdGrp2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdGrp2.UseVisualStyleBackColor = True
        '
        'cmdGrp3
        '
        Me.cmdGrp3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGrp3.ForeColor = System.Drawing.Color.Black
        Me.cmdGrp3.Location = New System.Drawing.Point(185, 3)
        Me.cmdGrp3.Name = "cmdGrp3"
        Me.cmdGrp3.Size = New System.Drawing.Size(85, 85)
        Me.cmdGrp3.TabIndex = 1
        Me.cmdGrp3.Text = "Button1"
        Me.cmdGrp3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdGrp3.UseVisualStyleBackColor = True
        '
        'cmdGrp4
        '
        Me.cmdGrp4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGrp4.ForeColor = System.Drawing.Color.Black
        Me.cmdGrp4.Location = New System.Drawing.Point(3, 94)
        Me.cmdGrp4.Name = "cmdGrp4"
        Me.cmdGrp4.Size = New System.Drawing.Size(85, 85)
        Me.cmdGrp4.TabIndex = 6
        Me.cmdGrp4.Text = "Button1"
        Me.cmdGrp4.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdGrp4.UseVisualStyleBackColor = True
        '
        'cmdgrp5
        '
        Me.cmdgrp5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdgrp5.ForeColor = System.Drawing.Color.Black
        Me.cmdgrp5.Location = New System.Drawing.Point(94, 94)
        Me.cmdgrp5.Name = "cmdgrp5"
        Me.cmdgrp5.Size = New System.Drawing.Size(85, 85)
        Me.cmdgrp5.TabIndex = 5
        Me.cmdgrp5.Text = "Button1"
        Me.cmdgrp5.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdgrp5.UseVisualStyleBackColor = True
        '
        'cmdGrp6
        '
        Me.cmdGrp6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGrp6.ForeColor = System.Drawing.Color.Black
        Me.cmdGrp6.Location = New System.Drawing.Point(185, 94)
        Me.cmdGrp6.Name = "cmdGrp6"
        Me.cmdGrp6.Size = New System.Drawing.Size(85, 85)
        Me.cmdGrp6.TabIndex = 4
        Me.cmdGrp6.Text = "Button1"
        Me.cmdGrp6.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdGrp6.UseVisualStyleBackColor = True
        '
        'cmdGrp7
        '
        Me.cmdGrp7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGrp7.ForeColor = System.Drawing.Color.Black
        Me.cmdGrp7.Location = New System.Drawing.Point(3, 185)
        Me.cmdGrp7.Name = "cmdGrp7"
        Me.cmdGrp7.Size = New System.Drawing.Size(85, 85)
        Me.cmdGrp7.TabIndex = 7
        Me.cmdGrp7.Text = "Button1"
        Me.cmdGrp7.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdGrp7.UseVisualStyleBackColor = True
        '
        'cmdGrp8
        '
        Me.cmdGrp8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGrp8.ForeColor = System.Drawing.Color.Black
        Me.cmdGrp8.Location = New System.Drawing.Point(94, 185)
        Me.cmdGrp8.Name = "cmdGrp8"
        Me.cmdGrp8.Size = New System.Drawing.Size(85, 85)
        Me.cmdGrp8.TabIndex = 8
        Me.cmdGrp8.Text = "Button1"
        Me.cmdGrp8.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdGrp8.UseVisualStyleBackColor = True
        '
        'cmdGrp9
        '
        Me.cmdGrp9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGrp9.ForeColor = System.Drawing.Color.Black
        Me.cmdGrp9.Location = New System.Drawing.Point(185, 185)
        Me.cmdGrp9.Name = "cmdGrp9"
        Me.cmdGrp9.Size = New System.Drawing.Size(85, 85)
        Me.cmdGrp9.TabIndex = 9
        Me.cmdGrp9.Text = "Button1"
        Me.cmdGrp9.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdGrp9.UseVisualStyleBackColor = True
        '
        'cmdGrp10
        '
        Me.cmdGrp10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGrp10.ForeColor = System.Drawing.Color.Black
        Me.cmdGrp10.Location = New System.Drawing.Point(3, 276)
        Me.cmdGrp10.Name = "cmdGrp10"
        Me.cmdGrp10.Size = New System.Drawing.Size(85, 85)
        Me.cmdGrp10.TabIndex = 10
        Me.cmdGrp10.Text = "Button1"
        Me.cmdGrp10.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdGrp10.UseVisualStyleBackColor = True
        '
        'cmdGrp11
        '
        Me.cmdGrp11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGrp11.ForeColor = System.Drawing.Color.Black
        Me.cmdGrp11.Location = New System.Drawing.Point(94, 276)
        Me.cmdGrp11.Name = "cmdGrp11"
        Me.cmdGrp11.Size = New System.Drawing.Size(85, 85)
        Me.cmdGrp11.TabIndex = 11
        Me.cmdGrp11.Text = "Button1"
        Me.cmdGrp11.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdGrp11.UseVisualStyleBackColor = True
        '
        'cmdGrp12
        '
        Me.cmdGrp12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGrp12.ForeColor = System.Drawing.Color.Black
        Me.cmdGrp12.Location = New System.Drawing.Point(185, 276)
        Me.cmdGrp12.Name = "cmdGrp12"
        Me.cmdGrp12.Size = New System.Drawing.Size(85, 85)
        Me.cmdGrp12.TabIndex = 12
        Me.cmdGrp12.Text = "Button1"
        Me.cmdGrp12.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdGrp12.UseVisualStyleBackColor = True
        '
        'cmdGrp13
        '
        Me.cmdGrp13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGrp13.ForeColor = System.Drawing.Color.Black
        Me.cmdGrp13.Location = New System.Drawing.Point(3, 367)
        Me.cmdGrp13.Name = "cmdGrp13"
        Me.cmdGrp13.Size = New System.Drawing.Size(85, 85)
        Me.cmdGrp13.TabIndex = 13
        Me.cmdGrp13.Text = "Button1"
        Me.cmdGrp13.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdGrp13.UseVisualStyleBackColor = True
        '
        'cmdGrp14
        '
        Me.cmdGrp14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGrp14.ForeColor = System.Drawing.Color.Black
        Me.cmdGrp14.Location = New System.Drawing.Point(94, 367)
        Me.cmdGrp14.Name = "cmdGrp14"
        Me.cmdGrp14.Size = New System.Drawing.Size(85, 85)
        Me.cmdGrp14.TabIndex = 14
        Me.cmdGrp14.Text = "Button1"
        Me.cmdGrp14.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdGrp14.UseVisualStyleBackColor = True
        '
        'cmdGrp15
        '
        Me.cmdGrp15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGrp15.ForeColor = System.Drawing.Color.Black
        Me.cmdGrp15.Location = New System.Drawing.Point(185, 367)
        Me.cmdGrp15.Name = "cmdGrp15"
        Me.cmdGrp15.Size = New System.Drawing.Size(85, 85)
        Me.cmdGrp15.TabIndex = 15
        Me.cmdGrp15.Text = "Button1"
        Me.cmdGrp15.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdGrp15.UseVisualStyleBackColor = True
        '
        'cmdGrp16
        '
        Me.cmdGrp16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGrp16.ForeColor = System.Drawing.Color.White
        Me.cmdGrp16.Location = New System.Drawing.Point(3, 458)
        Me.cmdGrp16.Name = "cmdGrp16"
        Me.cmdGrp16.Size = New System.Drawing.Size(85, 85)
        Me.cmdGrp16.TabIndex = 16
        Me.cmdGrp16.Text = "Button1"
        Me.cmdGrp16.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdGrp16.UseVisualStyleBackColor = True
        '
        'cmdGrp17
        '
        Me.cmdGrp17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGrp17.ForeColor = System.Drawing.Color.White
        Me.cmdGrp17.Location = New System.Drawing.Point(94, 458)
        Me.cmdGrp17.Name = "cmdGrp17"
        Me.cmdGrp17.Size = New System.Drawing.Size(85, 85)
        Me.cmdGrp17.TabIndex = 17
        Me.cmdGrp17.Text = "Button1"
        Me.cmdGrp17.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdGrp17.UseVisualStyleBackColor = True
        '
        'cmdGrp18
        '
        Me.cmdGrp18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGrp18.ForeColor = System.Drawing.Color.White
        Me.cmdGrp18.Location = New System.Drawing.Point(185, 458)
        Me.cmdGrp18.Name = "cmdGrp18"
        Me.cmdGrp18.Size = New System.Drawing.Size(85, 85)
        Me.cmdGrp18.TabIndex = 18
        Me.cmdGrp18.Text = "Button1"
        Me.cmdGrp18.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdGrp18.UseVisualStyleBackColor = True
        '
        'cmdGrp19
        '
        Me.cmdGrp19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGrp19.ForeColor = System.Drawing.Color.White
        Me.cmdGrp19.Location = New System.Drawing.Point(3, 549)
        Me.cmdGrp19.Name = "cmdGrp19"
        Me.cmdGrp19.Size = New System.Drawing.Size(85, 85)
        Me.cmdGrp19.TabIndex = 19
        Me.cmdGrp19.Text = "Button1"
        Me.cmdGrp19.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdGrp19.UseVisualStyleBackColor = True
        '
        'cmdGrp20
        '
        Me.cmdGrp20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGrp20.ForeColor = System.Drawing.Color.White
        Me.cmdGrp20.Location = New System.Drawing.Point(94, 549)
        Me.cmdGrp20.Name = "cmdGrp20"
        Me.cmdGrp20.Size = New System.Drawing.Size(85, 85)
        Me.cmdGrp20.TabIndex = 20
        Me.cmdGrp20.Text = "Button1"
        Me.cmdGrp20.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdGrp20.UseVisualStyleBackColor = True
        '
        'cmdGrp21
        '
        Me.cmdGrp21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGrp21.ForeColor = System.Drawing.Color.White
        Me.cmdGrp21.Location = New System.Drawing.Point(185, 549)
        Me.cmdGrp21.Name = "cmdGrp21"
        Me.cmdGrp21.Size = New System.Drawing.Size(85, 85)
        Me.cmdGrp21.TabIndex = 22
        Me.cmdGrp21.Text = "Button1"
        Me.cmdGrp21.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdGrp21.UseVisualStyleBackColor = True
        '
        'cmdGrp22
        '
        Me.cmdGrp22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGrp22.ForeColor = System.Drawing.Color.White
        Me.cmdGrp22.Location = New System.Drawing.Point(3, 640)
        Me.cmdGrp22.Name = "cmdGrp22"
        Me.cmdGrp22.Size = New System.Drawing.Size(85, 85)
        Me.cmdGrp22.TabIndex = 21
        Me.cmdGrp22.Text = "Button1"
        Me.cmdGrp22.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdGrp22.UseVisualStyleBackColor = True
        '
        'cmdGrp23
        '
        Me.cmdGrp23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGrp23.ForeColor = System.Drawing.Color.White
        Me.cmdGrp23.Location = New System.Drawing.Point(94, 640)
        Me.cmdGrp23.Name = "cmdGrp23"
        Me.cmdGrp23.Size = New System.Drawing.Size(85, 85)
        Me.cmdGrp23.TabIndex = 24
        Me.cmdGrp23.Text = "Button1"
        Me.cmdGrp23.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdGrp23.UseVisualStyleBackColor = True
        '
        'cmdGrp24
        '
        Me.cmdGrp24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGrp24.ForeColor = System.Drawing.Color.White
        Me.cmdGrp24.Location = New System.Drawing.Point(185, 640)
        Me.cmdGrp24.Name = "cmdGrp24"
        Me.cmdGrp24.Size = New System.Drawing.Size(85, 85)
        Me.cmdGrp24.TabIndex = 23
        Me.cmdGrp24.Text = "Button1"
        Me.cmdGrp24.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdGrp24.UseVisualStyleBackColor = True
        '
        'cmdGrp25
        '
        Me.cmdGrp25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGrp25.ForeColor = System.Drawing.Color.White
        Me.cmdGrp25.Location = New System.Drawing.Point(3, 731)
        Me.cmdGrp25.Name = "cmdGrp25"
        Me.cmdGrp25.Size = New System.Drawing.Size(85, 85)
        Me.cmdGrp25.TabIndex = 25
        Me.cmdGrp25.Text = "Button1"
        Me.cmdGrp25.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdGrp25.UseVisualStyleBackColor = True
        '
        'cmdGrp26
        '
        Me.cmdGrp26.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGrp26.ForeColor = System.Drawing.Color.White
        Me.cmdGrp26.Location = New System.Drawing.Point(94, 731)
        Me.cmdGrp26.Name = "cmdGrp26"
        Me.cmdGrp26.Size = New System.Drawing.Size(85, 85)
        Me.cmdGrp26.TabIndex = 26
        Me.cmdGrp26.Text = "Button1"
        Me.cmdGrp26.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdGrp26.UseVisualStyleBackColor = True
        '
        'cmdGrp27
        '
        Me.cmdGrp27.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGrp27.ForeColor = System.Drawing.Color.White
        Me.cmdGrp27.Location = New System.Drawing.Point(185, 731)
        Me.cmdGrp27.Name = "cmdGrp27"
        Me.cmdGrp27.Size = New System.Drawing.Size(85, 85)
        Me.cmdGrp27.TabIndex = 27
        Me.cmdGrp27.Text = "Button1"
        Me.cmdGrp27.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdGrp27.UseVisualStyleBackColor = True
        '
        'cmdGrp28
        '
        Me.cmdGrp28.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGrp28.ForeColor = System.Drawing.Color.White
        Me.cmdGrp28.Location = New System.Drawing.Point(3, 822)
        Me.cmdGrp28.Name = "cmdGrp28"
        Me.cmdGrp28.Size = New System.Drawing.Size(85, 85)
        Me.cmdGrp28.TabIndex = 28
        Me.cmdGrp28.Text = "Button1"
        Me.cmdGrp28.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdGrp28.UseVisualStyleBackColor = True
        '
        'cmdGrp29
        '
        Me.cmdGrp29.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGrp29.ForeColor = System.Drawing.Color.White
        Me.cmdGrp29.Location = New System.Drawing.Point(94, 822)
        Me.cmdGrp29.Name = "cmdGrp29"
        Me.cmdGrp29.Size = New System.Drawing.Size(85, 85)
        Me.cmdGrp29.TabIndex = 29
        Me.cmdGrp29.Text = "Button1"
        Me.cmdGrp29.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdGrp29.UseVisualStyleBackColor = True
        '
        'cmdgrp30
        '
        Me.cmdgrp30.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdgrp30.ForeColor = System.Drawing.Color.White
        Me.cmdgrp30.Location = New System.Drawing.Point(185, 822)
        Me.cmdgrp30.Name = "cmdgrp30"
        Me.cmdgrp30.Size = New System.Drawing.Size(85, 85)
        Me.cmdgrp30.TabIndex = 30
        Me.cmdgrp30.Text = "Button1"
        Me.cmdgrp30.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdgrp30.UseVisualStyleBackColor = True
        '
        'cmdGrp31
        '
        Me.cmdGrp31.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGrp31.ForeColor = System.Drawing.Color.White
        Me.cmdGrp31.Location = New System.Drawing.Point(3, 913)
        Me.cmdGrp31.Name = "cmdGrp31"
        Me.cmdGrp31.Size = New System.Drawing.Size(85, 85)
        Me.cmdGrp31.TabIndex = 33
        Me.cmdGrp31.Text = "Button1"
        Me.cmdGrp31.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdGrp31.UseVisualStyleBackColor = True
        '
        'cmdGrp32
        '
        Me.cmdGrp32.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGrp32.ForeColor = System.Drawing.Color.White
        Me.cmdGrp32.Location = New System.Drawing.Point(94, 913)
        Me.cmdGrp32.Name = "cmdGrp32"
        Me.cmdGrp32.Size = New System.Drawing.Size(85, 85)
        Me.cmdGrp32.TabIndex = 32
        Me.cmdGrp32.Text = "Button1"
        Me.cmdGrp32.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdGrp32.UseVisualStyleBackColor = True
        '
        'cmdGrp33
        '
        Me.cmdGrp33.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGrp33.ForeColor = System.Drawing.Color.White
        Me.cmdGrp33.Location = New System.Drawing.Point(185, 913)
        Me.cmdGrp33.Name = "cmdGrp33"
        Me.cmdGrp33.Size = New System.Drawing.Size(85, 85)
        Me.cmdGrp33.TabIndex = 31
        Me.cmdGrp33.Text = "Button1"
        Me.cmdGrp33.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdGrp33.UseVisualStyleBackColor = True
        '
        'cmdGrp34
        '
        Me.cmdGrp34.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGrp34.ForeColor = System.Drawing.Color.White
        Me.cmdGrp34.Location = New System.Drawing.Point(3, 1004)
        Me.cmdGrp34.Name = "cmdGrp34"
        Me.cmdGrp34.Size = New System.Drawing.Size(85, 85)
        Me.cmdGrp34.TabIndex = 36
        Me.cmdGrp34.Text = "Button1"
        Me.cmdGrp34.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdGrp34.UseVisualStyleBackColor = True
        '
        'cmdGrp35
        '
        Me.cmdGrp35.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGrp35.ForeColor = System.Drawing.Color.White
        Me.cmdGrp35.Location = New System.Drawing.Point(94, 1004)
        Me.cmdGrp35.Name = "cmdGrp35"
        Me.cmdGrp35.Size = New System.Drawing.Size(85, 85)
        Me.cmdGrp35.TabIndex = 35
        Me.cmdGrp35.Text = "Button1"
        Me.cmdGrp35.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdGrp35.UseVisualStyleBackColor = True
        '
        'cmdGrp36
        '
        Me.cmdGrp36.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGrp36.ForeColor = System.Drawing.Color.White
        Me.cmdGrp36.Location = New System.Drawing.Point(185, 1004)
        Me.cmdGrp36.Name = "cmdGrp36"
        Me.cmdGrp36.Size = New System.Drawing.Size(85, 85)
        Me.cmdGrp36.TabIndex = 34
        Me.cmdGrp36.Text = "Button1"
        Me.cmdGrp36.UseVisualStyleBackColor = True
        '
        'cmd1
        '
        Me.cmd1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.cmd1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd1.ForeColor = System.Drawing.Color.White
        Me.cmd1.Location = New System.Drawing.Point(10, 74)
        Me.cmd1.Name = "cmd1"
        Me.cmd1.Size = New System.Drawing.Size(50, 50)
        Me.cmd1.TabIndex = 35
        Me.cmd1.Text = "1"
        Me.cmd1.UseVisualStyleBackColor = False
        '
        'cmd2
        '
        Me.cmd2.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.cmd2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd2.ForeColor = System.Drawing.Color.White
        Me.cmd2.Location = New System.Drawing.Point(66, 74)
        Me.cmd2.Name = "cmd2"
        Me.cmd2.Size = New System.Drawing.Size(50, 50)
        Me.cmd2.TabIndex = 35
        Me.cmd2.Text = "2"
        Me.cmd2.UseVisualStyleBackColor = False
        '
        'cmd3
        '
        Me.cmd3.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.cmd3.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd3.ForeColor = System.Drawing.Color.White
        Me.cmd3.Location = New System.Drawing.Point(122, 75)
        Me.cmd3.Name = "cmd3"
        Me.cmd3.Size = New System.Drawing.Size(50, 50)
        Me.cmd3.TabIndex = 35
        Me.cmd3.Text = "3"
        Me.cmd3.UseVisualStyleBackColor = False
        '
        'cmd4
        '
        Me.cmd4.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.cmd4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd4.ForeColor = System.Drawing.Color.White
        Me.cmd4.Location = New System.Drawing.Point(10, 130)
        Me.cmd4.Name = "cmd4"
        Me.cmd4.Size = New System.Drawing.Size(50, 50)
        Me.cmd4.TabIndex = 35
        Me.cmd4.Text = "4"
        Me.cmd4.UseVisualStyleBackColor = False
        '
        'cmd5
        '
        Me.cmd5.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.cmd5.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd5.ForeColor = System.Drawing.Color.White
        Me.cmd5.Location = New System.Drawing.Point(66, 130)
        Me.cmd5.Name = "cmd5"
        Me.cmd5.Size = New System.Drawing.Size(50, 50)
        Me.cmd5.TabIndex = 35
        Me.cmd5.Text = "5"
        Me.cmd5.UseVisualStyleBackColor = False
        '
        'cmd6
        '
        Me.cmd6.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.cmd6.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd6.ForeColor = System.Drawing.Color.White
        Me.cmd6.Location = New System.Drawing.Point(122, 131)
        Me.cmd6.Name = "cmd6"
        Me.cmd6.Size = New System.Drawing.Size(50, 50)
        Me.cmd6.TabIndex = 35
        Me.cmd6.Text = "6"
        Me.cmd6.UseVisualStyleBackColor = False
        '
        'cmd7
        '
        Me.cmd7.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.cmd7.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd7.ForeColor = System.Drawing.Color.White
        Me.cmd7.Location = New System.Drawing.Point(10, 186)
        Me.cmd7.Name = "cmd7"
        Me.cmd7.Size = New System.Drawing.Size(50, 50)
        Me.cmd7.TabIndex = 35
        Me.cmd7.Text = "7"
        Me.cmd7.UseVisualStyleBackColor = False
        '
        'cmd8
        '
        Me.cmd8.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.cmd8.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd8.ForeColor = System.Drawing.Color.White
        Me.cmd8.Location = New System.Drawing.Point(66, 186)
        Me.cmd8.Name = "cmd8"
        Me.cmd8.Size = New System.Drawing.Size(50, 50)
        Me.cmd8.TabIndex = 35
        Me.cmd8.Text = "8"
        Me.cmd8.UseVisualStyleBackColor = False
        '
        'cmd9
        '
        Me.cmd9.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.cmd9.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd9.ForeColor = System.Drawing.Color.White
        Me.cmd9.Location = New System.Drawing.Point(122, 187)
        Me.cmd9.Name = "cmd9"
        Me.cmd9.Size = New System.Drawing.Size(50, 50)
        Me.cmd9.TabIndex = 35
        Me.cmd9.Text = "9"
        Me.cmd9.UseVisualStyleBackColor = False
        '
        'cmd0
        '
        Me.cmd0.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.cmd0.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd0.ForeColor = System.Drawing.Color.White
        Me.cmd0.Location = New System.Drawing.Point(10, 242)
        Me.cmd0.Name = "cmd0"
        Me.cmd0.Size = New System.Drawing.Size(50, 50)
        Me.cmd0.TabIndex = 35
        Me.cmd0.Text = "0"
        Me.cmd0.UseVisualStyleBackColor = False
        '
        'cmdOK
        '
        Me.cmdOK.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.cmdOK.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOK.ForeColor = System.Drawing.Color.White
        Me.cmdOK.Location = New System.Drawing.Point(33, 302)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(114, 80)
        Me.cmdOK.TabIndex = 35
        Me.cmdOK.Text = "OK (Add to Order)"
        Me.cmdOK.UseVisualStyleBackColor = False
        '
        'cmdBack
        '
        Me.cmdBack.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.cmdBack.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdBack.ForeColor = System.Drawing.Color.White
        Me.cmdBack.Location = New System.Drawing.Point(33, 384)
        Me.cmdBack.Name = "cmdBack"
        Me.cmdBack.Size = New System.Drawing.Size(114, 80)
        Me.cmdBack.TabIndex = 35
        Me.cmdBack.Text = "BACK"
        Me.cmdBack.UseVisualStyleBackColor = False
        '
        'txtITemName
        '
        Me.txtITemName.Enabled = False
        Me.txtITemName.Location = New System.Drawing.Point(11, 47)
        Me.txtITemName.Name = "txtITemName"
        Me.txtITemName.Size = New System.Drawing.Size(161, 25)
        Me.txtITemName.TabIndex = 37
        '
        'txtBarCode
        '
        Me.txtBarCode.Location = New System.Drawing.Point(11, 20)
        Me.txtBarCode.Name = "txtBarCode"
        Me.txtBarCode.Size = New System.Drawing.Size(161, 25)
        Me.txtBarCode.TabIndex = 37
        '
        'txtQty
        '
        Me.txtQty.BackColor = System.Drawing.Color.Gainsboro
        Me.txtQty.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQty.ForeColor = System.Drawing.Color.DarkRed
        Me.txtQty.Location = New System.Drawing.Point(69, 254)
        Me.txtQty.Name = "txtQty"
        Me.txtQty.Size = New System.Drawing.Size(48, 35)
        Me.txtQty.TabIndex = 36
        '
        'cmdClear
        '
        Me.cmdClear.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.cmdClear.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClear.ForeColor = System.Drawing.Color.White
        Me.cmdClear.Location = New System.Drawing.Point(122, 242)
        Me.cmdClear.Name = "cmdClear"
        Me.cmdClear.Size = New System.Drawing.Size(50, 50)
        Me.cmdClear.TabIndex = 35
        Me.cmdClear.Text = "<--"
        Me.cmdClear.UseVisualStyleBackColor = False
        '
        'grpQty
        '
        Me.grpQty.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpQty.BackColor = System.Drawing.Color.MistyRose
        Me.grpQty.Controls.Add(Me.txtITemName)
        Me.grpQty.Controls.Add(Me.txtBarCode)
        Me.grpQty.Controls.Add(Me.cmd1)
        Me.grpQty.Controls.Add(Me.txtQty)
        Me.grpQty.Controls.Add(Me.cmd2)
        Me.grpQty.Controls.Add(Me.cmdBack)
        Me.grpQty.Controls.Add(Me.cmd4)
        Me.grpQty.Controls.Add(Me.cmdOK)
        Me.grpQty.Controls.Add(Me.cmd3)
        Me.grpQty.Controls.Add(Me.cmd9)
        Me.grpQty.Controls.Add(Me.cmd7)
        Me.grpQty.Controls.Add(Me.cmd8)
        Me.grpQty.Controls.Add(Me.cmd5)
        Me.grpQty.Controls.Add(Me.cmd6)
        Me.grpQty.Controls.Add(Me.cmd0)
        Me.grpQty.Controls.Add(Me.cmdClear)
        Me.grpQty.Location = New System.Drawing.Point(287, 6)
        Me.grpQty.Name = "grpQty"
        Me.grpQty.Size = New System.Drawing.Size(186, 520)
        Me.grpQty.TabIndex = 37
        Me.grpQty.TabStop = False
        Me.grpQty.Text = "Quantity"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(3, -2)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(81, 17)
        Me.Label5.TabIndex = 37
        Me.Label5.Text = "Select Item"
        '
        'frmInvoiceNewEntry
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1023, 534)
        Me.Controls.Add(Me.PnlItemGroup)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.grpQty)
        Me.Controls.Add(Me.GroupBox2)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.Name = "frmInvoiceNewEntry"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Invoice "
        CType(Me.DssoDetail1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsMaterialManagement1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.grdItem, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdOtherStore, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlItemGroup.ResumeLayout(False)
        Me.grpQty.ResumeLayout(False)
        Me.grpQty.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
