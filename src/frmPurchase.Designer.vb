Partial Class frmPurchase
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PurchaseDetail1 = New ZenraLin.PurchaseDetail()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txtOrderNo = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.dtpOrderDate = New System.Windows.Forms.DateTimePicker()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtRefNo = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.cmbPartyName = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmbContact = New System.Windows.Forms.ComboBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.cmbMfg = New System.Windows.Forms.ComboBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.txtInvoiceNo = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.dtpInvDate = New System.Windows.Forms.DateTimePicker()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.cmbTaxGroup = New System.Windows.Forms.ComboBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.grdItem = New System.Windows.Forms.DataGridView()
        Me.cItDesc = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.nLocation = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.NRateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NQtyDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nFreeQty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.cTaxName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NTaxPerDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NTaxAmtDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nTaxTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.txtTotalQty = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.txtFreeTotal = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtGross = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.txtDisc = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.txtTaxTotal = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.txtNet = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.txtComment = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.cmbItemName = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtUnit = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtQuantity = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtRate = New System.Windows.Forms.TextBox()
        Me.lblItemDisc = New System.Windows.Forms.Label()
        Me.txtDiscount = New System.Windows.Forms.TextBox()
        Me.cmdAddItem = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtItemDesc = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtMfgInvNo = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtMfgQty = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtMfgRate = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtMfgBED = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtMfgSES = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtMFGHES = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtBED = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtSES = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtHES = New System.Windows.Forms.TextBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.cmdDelete = New System.Windows.Forms.Button()
        Me.cmdPrint = New System.Windows.Forms.Button()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.sqlConn = New System.Data.SqlClient.SqlConnection()
        Me.adpPurchaseItem = New System.Data.SqlClient.SqlDataAdapter()
        Me.SqlCommand1 = New System.Data.SqlClient.SqlCommand()
        Me.SqlCommand2 = New System.Data.SqlClient.SqlCommand()
        Me.SqlCommand3 = New System.Data.SqlClient.SqlCommand()
        Me.SqlCommand4 = New System.Data.SqlClient.SqlCommand()
        Me.adpPurchaseMaster = New System.Data.SqlClient.SqlDataAdapter()
        Me.SqlCommand5 = New System.Data.SqlClient.SqlCommand()
        Me.SqlCommand6 = New System.Data.SqlClient.SqlCommand()
        Me.SqlCommand7 = New System.Data.SqlClient.SqlCommand()
        Me.SqlCommand8 = New System.Data.SqlClient.SqlCommand()
        Me.adpCommon = New System.Data.SqlClient.SqlDataAdapter()
        Me.SqlSelectCommand1 = New System.Data.SqlClient.SqlCommand()
        Me.SqlInsertCommand1 = New System.Data.SqlClient.SqlCommand()
        Me.SqlUpdateCommand1 = New System.Data.SqlClient.SqlCommand()
        Me.SqlDeleteCommand1 = New System.Data.SqlClient.SqlCommand()
        Me.SqlDataAdapter1 = New System.Data.SqlClient.SqlDataAdapter()
        Me.SqlSelectCommand2 = New System.Data.SqlClient.SqlCommand()
        Me.SqlInsertCommand2 = New System.Data.SqlClient.SqlCommand()
        Me.SqlUpdateCommand2 = New System.Data.SqlClient.SqlCommand()
        Me.SqlDeleteCommand2 = New System.Data.SqlClient.SqlCommand()
        CType(Me.PurchaseDetail1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.grdItem, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.SuspendLayout()
        '
        'PurchaseDetail1
        '
        Me.PurchaseDetail1.DataSetName = "PurchaseDetail"
        Me.PurchaseDetail1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(4, 4)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(984, 596)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.txtHES)
        Me.TabPage1.Controls.Add(Me.Label16)
        Me.TabPage1.Controls.Add(Me.txtSES)
        Me.TabPage1.Controls.Add(Me.Label18)
        Me.TabPage1.Controls.Add(Me.txtBED)
        Me.TabPage1.Controls.Add(Me.Label17)
        Me.TabPage1.Controls.Add(Me.txtMFGHES)
        Me.TabPage1.Controls.Add(Me.Label14)
        Me.TabPage1.Controls.Add(Me.txtMfgSES)
        Me.TabPage1.Controls.Add(Me.Label13)
        Me.TabPage1.Controls.Add(Me.txtMfgBED)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.txtMfgRate)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.txtMfgQty)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.txtMfgInvNo)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.txtItemDesc)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.cmdAddItem)
        Me.TabPage1.Controls.Add(Me.txtDiscount)
        Me.TabPage1.Controls.Add(Me.lblItemDisc)
        Me.TabPage1.Controls.Add(Me.txtRate)
        Me.TabPage1.Controls.Add(Me.Label12)
        Me.TabPage1.Controls.Add(Me.txtQuantity)
        Me.TabPage1.Controls.Add(Me.Label9)
        Me.TabPage1.Controls.Add(Me.txtUnit)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.cmbItemName)
        Me.TabPage1.Controls.Add(Me.Label11)
        Me.TabPage1.Controls.Add(Me.txtComment)
        Me.TabPage1.Controls.Add(Me.Label32)
        Me.TabPage1.Controls.Add(Me.txtNet)
        Me.TabPage1.Controls.Add(Me.Label40)
        Me.TabPage1.Controls.Add(Me.txtTaxTotal)
        Me.TabPage1.Controls.Add(Me.Label39)
        Me.TabPage1.Controls.Add(Me.txtDisc)
        Me.TabPage1.Controls.Add(Me.Label38)
        Me.TabPage1.Controls.Add(Me.txtGross)
        Me.TabPage1.Controls.Add(Me.Label19)
        Me.TabPage1.Controls.Add(Me.txtFreeTotal)
        Me.TabPage1.Controls.Add(Me.Label41)
        Me.TabPage1.Controls.Add(Me.txtTotalQty)
        Me.TabPage1.Controls.Add(Me.Label37)
        Me.TabPage1.Controls.Add(Me.DataGridView1)
        Me.TabPage1.Controls.Add(Me.grdItem)
        Me.TabPage1.Controls.Add(Me.Label33)
        Me.TabPage1.Controls.Add(Me.cmbTaxGroup)
        Me.TabPage1.Controls.Add(Me.Label24)
        Me.TabPage1.Controls.Add(Me.dtpInvDate)
        Me.TabPage1.Controls.Add(Me.Label35)
        Me.TabPage1.Controls.Add(Me.txtInvoiceNo)
        Me.TabPage1.Controls.Add(Me.Label34)
        Me.TabPage1.Controls.Add(Me.cmbMfg)
        Me.TabPage1.Controls.Add(Me.Label36)
        Me.TabPage1.Controls.Add(Me.cmbContact)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.cmbPartyName)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.Label21)
        Me.TabPage1.Controls.Add(Me.txtRefNo)
        Me.TabPage1.Controls.Add(Me.Label10)
        Me.TabPage1.Controls.Add(Me.dtpOrderDate)
        Me.TabPage1.Controls.Add(Me.Label15)
        Me.TabPage1.Controls.Add(Me.txtOrderNo)
        Me.TabPage1.Controls.Add(Me.Label20)
        Me.TabPage1.Location = New System.Drawing.Point(4, 24)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(976, 568)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Purchase Inward"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(8, 13)
        Me.Label20.Name = "Label20"
        Me.Label20.TabIndex = 0
        Me.Label20.Text = "Order No. (F3)"
        '
        'txtOrderNo
        '
        Me.txtOrderNo.Location = New System.Drawing.Point(105, 10)
        Me.txtOrderNo.Name = "txtOrderNo"
        Me.txtOrderNo.Size = New System.Drawing.Size(100, 21)
        Me.txtOrderNo.TabIndex = 1
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(225, 13)
        Me.Label15.Name = "Label15"
        Me.Label15.TabIndex = 2
        Me.Label15.Text = "GRN Date"
        '
        'dtpOrderDate
        '
        Me.dtpOrderDate.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dtpOrderDate.Location = New System.Drawing.Point(300, 10)
        Me.dtpOrderDate.Name = "dtpOrderDate"
        Me.dtpOrderDate.Size = New System.Drawing.Size(110, 21)
        Me.dtpOrderDate.TabIndex = 3
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(430, 13)
        Me.Label10.Name = "Label10"
        Me.Label10.TabIndex = 4
        Me.Label10.Text = "Ref. No."
        '
        'txtRefNo
        '
        Me.txtRefNo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PurchaseDetail1, "Gen_PurchaseMast_Pur.cRef_no", True))
        Me.txtRefNo.Location = New System.Drawing.Point(495, 10)
        Me.txtRefNo.Name = "txtRefNo"
        Me.txtRefNo.Size = New System.Drawing.Size(130, 21)
        Me.txtRefNo.TabIndex = 5
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(645, 13)
        Me.Label21.Name = "Label21"
        Me.Label21.TabIndex = 6
        Me.Label21.Text = "F2 : Edit / Delete Purchase Inward"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(8, 41)
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "Party Name"
        '
        'cmbPartyName
        '
        Me.cmbPartyName.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.PurchaseDetail1, "Gen_PurchaseMast_Pur.nPartycode", True))
        Me.cmbPartyName.DataSource = Me.PurchaseDetail1.GenPartyInfo
        Me.cmbPartyName.DisplayMember = "cPartyName"
        Me.cmbPartyName.DropDownWidth = 300
        Me.cmbPartyName.FormattingEnabled = True
        Me.cmbPartyName.Location = New System.Drawing.Point(105, 38)
        Me.cmbPartyName.Name = "cmbPartyName"
        Me.cmbPartyName.Size = New System.Drawing.Size(280, 23)
        Me.cmbPartyName.TabIndex = 8
        Me.cmbPartyName.ValueMember = "nPartyCode"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(400, 41)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "Contact"
        '
        'cmbContact
        '
        Me.cmbContact.DataSource = Me.PurchaseDetail1.GenPartyContact
        Me.cmbContact.DisplayMember = "cContName"
        Me.cmbContact.FormattingEnabled = True
        Me.cmbContact.Location = New System.Drawing.Point(460, 38)
        Me.cmbContact.Name = "cmbContact"
        Me.cmbContact.Size = New System.Drawing.Size(165, 23)
        Me.cmbContact.TabIndex = 10
        Me.cmbContact.ValueMember = "nPContCode"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(645, 41)
        Me.Label36.Name = "Label36"
        Me.Label36.TabIndex = 11
        Me.Label36.Text = "Manufacturer"
        '
        'cmbMfg
        '
        Me.cmbMfg.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.PurchaseDetail1, "Gen_PurchaseMast_Pur.nMfg_Code", True))
        Me.cmbMfg.DataSource = Me.PurchaseDetail1.GenPartyInfo1
        Me.cmbMfg.DisplayMember = "cPartyName"
        Me.cmbMfg.DropDownWidth = 300
        Me.cmbMfg.FormattingEnabled = True
        Me.cmbMfg.Location = New System.Drawing.Point(740, 38)
        Me.cmbMfg.Name = "cmbMfg"
        Me.cmbMfg.Size = New System.Drawing.Size(220, 23)
        Me.cmbMfg.TabIndex = 12
        Me.cmbMfg.ValueMember = "nPartyCode"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(8, 69)
        Me.Label34.Name = "Label34"
        Me.Label34.TabIndex = 13
        Me.Label34.Text = "Invoice No."
        '
        'txtInvoiceNo
        '
        Me.txtInvoiceNo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PurchaseDetail1, "Gen_PurchaseMast_Pur.cPONO", True))
        Me.txtInvoiceNo.Location = New System.Drawing.Point(105, 66)
        Me.txtInvoiceNo.Name = "txtInvoiceNo"
        Me.txtInvoiceNo.Size = New System.Drawing.Size(120, 21)
        Me.txtInvoiceNo.TabIndex = 14
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(240, 69)
        Me.Label35.Name = "Label35"
        Me.Label35.TabIndex = 15
        Me.Label35.Text = "Invoice Date"
        '
        'dtpInvDate
        '
        Me.dtpInvDate.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dtpInvDate.Location = New System.Drawing.Point(330, 66)
        Me.dtpInvDate.Name = "dtpInvDate"
        Me.dtpInvDate.Size = New System.Drawing.Size(110, 21)
        Me.dtpInvDate.TabIndex = 16
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(460, 69)
        Me.Label24.Name = "Label24"
        Me.Label24.TabIndex = 17
        Me.Label24.Text = "Tax Group"
        '
        'cmbTaxGroup
        '
        Me.cmbTaxGroup.DataSource = Me.PurchaseDetail1.GenTaxGroupMaster
        Me.cmbTaxGroup.DisplayMember = "cGroupName"
        Me.cmbTaxGroup.FormattingEnabled = True
        Me.cmbTaxGroup.Location = New System.Drawing.Point(535, 66)
        Me.cmbTaxGroup.Name = "cmbTaxGroup"
        Me.cmbTaxGroup.Size = New System.Drawing.Size(180, 23)
        Me.cmbTaxGroup.TabIndex = 18
        Me.cmbTaxGroup.ValueMember = "nUCode"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label33.ForeColor = System.Drawing.Color.Blue
        Me.Label33.Location = New System.Drawing.Point(8, 96)
        Me.Label33.Name = "Label33"
        Me.Label33.TabIndex = 19
        Me.Label33.Text = "Add New Item"
        '
        'grdItem
        '
        Me.grdItem.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdItem.AutoGenerateColumns = False
        Me.grdItem.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdItem.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.cItDesc, Me.nLocation, Me.NRateDataGridViewTextBoxColumn, Me.NQtyDataGridViewTextBoxColumn, Me.nFreeQty})
        'Bound to the table itself: Mono's DataGridView keeps a pending AddNew row on the
        'CurrencyManager of (PurchaseDetail1, "Gen_PurchaseItem_Pur"), which Save's EndCurrentEdit
        'would otherwise commit as an empty item line.
        Me.grdItem.DataSource = Me.PurchaseDetail1.Gen_PurchaseItem_Pur
        Me.grdItem.Location = New System.Drawing.Point(8, 114)
        Me.grdItem.Name = "grdItem"
        Me.grdItem.Size = New System.Drawing.Size(600, 250)
        Me.grdItem.TabIndex = 20
        '
        'cItDesc
        '
        Me.cItDesc.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.cItDesc.DataPropertyName = "nItCode"
        Me.cItDesc.DataSource = Me.PurchaseDetail1.GenItemMaster
        Me.cItDesc.DisplayMember = "cItName"
        Me.cItDesc.HeaderText = "Item"
        Me.cItDesc.MinimumWidth = 200
        Me.cItDesc.Name = "cItDesc"
        Me.cItDesc.ValueMember = "nItCode"
        '
        'nLocation
        '
        Me.nLocation.DataPropertyName = "nLocation"
        Me.nLocation.DataSource = Me.PurchaseDetail1.GenSalesStore
        Me.nLocation.DisplayMember = "cSellStoreName"
        Me.nLocation.HeaderText = "Store"
        Me.nLocation.MinimumWidth = 120
        Me.nLocation.Name = "nLocation"
        Me.nLocation.ValueMember = "nSellStore"
        '
        'NRateDataGridViewTextBoxColumn
        '
        Me.NRateDataGridViewTextBoxColumn.DataPropertyName = "nRate"
        Me.NRateDataGridViewTextBoxColumn.HeaderText = "Rate"
        Me.NRateDataGridViewTextBoxColumn.Name = "NRateDataGridViewTextBoxColumn"
        Me.NRateDataGridViewTextBoxColumn.Width = 80
        '
        'NQtyDataGridViewTextBoxColumn
        '
        Me.NQtyDataGridViewTextBoxColumn.DataPropertyName = "nQty"
        Me.NQtyDataGridViewTextBoxColumn.HeaderText = "Qty"
        Me.NQtyDataGridViewTextBoxColumn.Name = "NQtyDataGridViewTextBoxColumn"
        Me.NQtyDataGridViewTextBoxColumn.Width = 80
        '
        'nFreeQty
        '
        Me.nFreeQty.DataPropertyName = "nFreeQty"
        Me.nFreeQty.HeaderText = "Free Qty"
        Me.nFreeQty.Name = "nFreeQty"
        Me.nFreeQty.Width = 80
        '
        'DataGridView1
        '
        Me.DataGridView1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.cTaxName, Me.NTaxPerDataGridViewTextBoxColumn, Me.NTaxAmtDataGridViewTextBoxColumn, Me.nTaxTotal})
        Me.DataGridView1.DataMember = "Gen_PurchaseTax_Pur"
        Me.DataGridView1.DataSource = Me.PurchaseDetail1
        Me.DataGridView1.Location = New System.Drawing.Point(615, 114)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(350, 250)
        Me.DataGridView1.TabIndex = 21
        '
        'cTaxName
        '
        Me.cTaxName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.cTaxName.DataPropertyName = "cTaxName"
        Me.cTaxName.HeaderText = "Tax"
        Me.cTaxName.Name = "cTaxName"
        Me.cTaxName.ReadOnly = True
        '
        'NTaxPerDataGridViewTextBoxColumn
        '
        Me.NTaxPerDataGridViewTextBoxColumn.DataPropertyName = "nTaxPer"
        Me.NTaxPerDataGridViewTextBoxColumn.HeaderText = "Tax %"
        Me.NTaxPerDataGridViewTextBoxColumn.Name = "NTaxPerDataGridViewTextBoxColumn"
        Me.NTaxPerDataGridViewTextBoxColumn.Width = 60
        '
        'NTaxAmtDataGridViewTextBoxColumn
        '
        Me.NTaxAmtDataGridViewTextBoxColumn.DataPropertyName = "nTaxAmt"
        Me.NTaxAmtDataGridViewTextBoxColumn.HeaderText = "Amount"
        Me.NTaxAmtDataGridViewTextBoxColumn.Name = "NTaxAmtDataGridViewTextBoxColumn"
        Me.NTaxAmtDataGridViewTextBoxColumn.Width = 70
        '
        'nTaxTotal
        '
        Me.nTaxTotal.DataPropertyName = "nTaxTotal"
        Me.nTaxTotal.HeaderText = "Tax Total"
        Me.nTaxTotal.Name = "nTaxTotal"
        Me.nTaxTotal.Width = 80
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(8, 375)
        Me.Label37.Name = "Label37"
        Me.Label37.TabIndex = 22
        Me.Label37.Text = "Total Qty"
        '
        'txtTotalQty
        '
        Me.txtTotalQty.Location = New System.Drawing.Point(70, 372)
        Me.txtTotalQty.Name = "txtTotalQty"
        Me.txtTotalQty.ReadOnly = True
        Me.txtTotalQty.Size = New System.Drawing.Size(80, 21)
        Me.txtTotalQty.TabIndex = 23
        Me.txtTotalQty.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(160, 375)
        Me.Label41.Name = "Label41"
        Me.Label41.TabIndex = 24
        Me.Label41.Text = "Free Qty"
        '
        'txtFreeTotal
        '
        Me.txtFreeTotal.Location = New System.Drawing.Point(220, 372)
        Me.txtFreeTotal.Name = "txtFreeTotal"
        Me.txtFreeTotal.ReadOnly = True
        Me.txtFreeTotal.Size = New System.Drawing.Size(80, 21)
        Me.txtFreeTotal.TabIndex = 25
        Me.txtFreeTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(310, 375)
        Me.Label19.Name = "Label19"
        Me.Label19.TabIndex = 26
        Me.Label19.Text = "Gross"
        '
        'txtGross
        '
        Me.txtGross.Location = New System.Drawing.Point(355, 372)
        Me.txtGross.Name = "txtGross"
        Me.txtGross.ReadOnly = True
        Me.txtGross.Size = New System.Drawing.Size(90, 21)
        Me.txtGross.TabIndex = 27
        Me.txtGross.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(455, 375)
        Me.Label38.Name = "Label38"
        Me.Label38.TabIndex = 28
        Me.Label38.Text = "Discount"
        '
        'txtDisc
        '
        Me.txtDisc.Location = New System.Drawing.Point(515, 372)
        Me.txtDisc.Name = "txtDisc"
        Me.txtDisc.ReadOnly = True
        Me.txtDisc.Size = New System.Drawing.Size(90, 21)
        Me.txtDisc.TabIndex = 29
        Me.txtDisc.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(615, 375)
        Me.Label39.Name = "Label39"
        Me.Label39.TabIndex = 30
        Me.Label39.Text = "Tax"
        '
        'txtTaxTotal
        '
        Me.txtTaxTotal.Location = New System.Drawing.Point(650, 372)
        Me.txtTaxTotal.Name = "txtTaxTotal"
        Me.txtTaxTotal.ReadOnly = True
        Me.txtTaxTotal.Size = New System.Drawing.Size(90, 21)
        Me.txtTaxTotal.TabIndex = 31
        Me.txtTaxTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(750, 375)
        Me.Label40.Name = "Label40"
        Me.Label40.TabIndex = 32
        Me.Label40.Text = "Net"
        '
        'txtNet
        '
        Me.txtNet.Location = New System.Drawing.Point(785, 372)
        Me.txtNet.Name = "txtNet"
        Me.txtNet.ReadOnly = True
        Me.txtNet.Size = New System.Drawing.Size(100, 21)
        Me.txtNet.TabIndex = 33
        Me.txtNet.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(8, 403)
        Me.Label32.Name = "Label32"
        Me.Label32.TabIndex = 34
        Me.Label32.Text = "Comment"
        '
        'txtComment
        '
        Me.txtComment.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PurchaseDetail1, "Gen_PurchaseMast_Pur.cComment", True))
        Me.txtComment.Location = New System.Drawing.Point(105, 400)
        Me.txtComment.Multiline = True
        Me.txtComment.Name = "txtComment"
        Me.txtComment.Size = New System.Drawing.Size(860, 40)
        Me.txtComment.TabIndex = 35
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(8, 451)
        Me.Label11.Name = "Label11"
        Me.Label11.TabIndex = 36
        Me.Label11.Text = "Item"
        '
        'cmbItemName
        '
        Me.cmbItemName.DataSource = Me.PurchaseDetail1.GenItemMaster
        Me.cmbItemName.DisplayMember = "cItName"
        Me.cmbItemName.DropDownWidth = 300
        Me.cmbItemName.FormattingEnabled = True
        Me.cmbItemName.Location = New System.Drawing.Point(105, 448)
        Me.cmbItemName.Name = "cmbItemName"
        Me.cmbItemName.Size = New System.Drawing.Size(250, 23)
        Me.cmbItemName.TabIndex = 37
        Me.cmbItemName.ValueMember = "nItCode"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(365, 451)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 38
        Me.Label2.Text = "Unit"
        '
        'txtUnit
        '
        Me.txtUnit.Location = New System.Drawing.Point(400, 448)
        Me.txtUnit.Name = "txtUnit"
        Me.txtUnit.Size = New System.Drawing.Size(60, 21)
        Me.txtUnit.TabIndex = 39
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(470, 451)
        Me.Label9.Name = "Label9"
        Me.Label9.TabIndex = 40
        Me.Label9.Text = "Qty"
        '
        'txtQuantity
        '
        Me.txtQuantity.Location = New System.Drawing.Point(500, 448)
        Me.txtQuantity.Name = "txtQuantity"
        Me.txtQuantity.Size = New System.Drawing.Size(70, 21)
        Me.txtQuantity.TabIndex = 41
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(580, 451)
        Me.Label12.Name = "Label12"
        Me.Label12.TabIndex = 42
        Me.Label12.Text = "Rate"
        '
        'txtRate
        '
        Me.txtRate.Location = New System.Drawing.Point(615, 448)
        Me.txtRate.Name = "txtRate"
        Me.txtRate.Size = New System.Drawing.Size(70, 21)
        Me.txtRate.TabIndex = 43
        '
        'lblItemDisc
        '
        Me.lblItemDisc.AutoSize = True
        Me.lblItemDisc.Location = New System.Drawing.Point(695, 451)
        Me.lblItemDisc.Name = "lblItemDisc"
        Me.lblItemDisc.TabIndex = 44
        Me.lblItemDisc.Text = "Disc. %"
        '
        'txtDiscount
        '
        Me.txtDiscount.Location = New System.Drawing.Point(745, 448)
        Me.txtDiscount.Name = "txtDiscount"
        Me.txtDiscount.Size = New System.Drawing.Size(60, 21)
        Me.txtDiscount.TabIndex = 45
        '
        'cmdAddItem
        '
        Me.cmdAddItem.Location = New System.Drawing.Point(815, 446)
        Me.cmdAddItem.Name = "cmdAddItem"
        Me.cmdAddItem.Size = New System.Drawing.Size(75, 25)
        Me.cmdAddItem.TabIndex = 46
        Me.cmdAddItem.Text = "&Add"
        Me.cmdAddItem.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(8, 479)
        Me.Label8.Name = "Label8"
        Me.Label8.TabIndex = 47
        Me.Label8.Text = "Description"
        '
        'txtItemDesc
        '
        Me.txtItemDesc.Location = New System.Drawing.Point(105, 476)
        Me.txtItemDesc.Name = "txtItemDesc"
        Me.txtItemDesc.Size = New System.Drawing.Size(455, 21)
        Me.txtItemDesc.TabIndex = 48
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(8, 507)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 49
        Me.Label4.Text = "Mfg Inv. No."
        '
        'txtMfgInvNo
        '
        Me.txtMfgInvNo.Location = New System.Drawing.Point(105, 504)
        Me.txtMfgInvNo.Name = "txtMfgInvNo"
        Me.txtMfgInvNo.Size = New System.Drawing.Size(90, 21)
        Me.txtMfgInvNo.TabIndex = 50
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(205, 507)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 51
        Me.Label3.Text = "Mfg Qty"
        '
        'txtMfgQty
        '
        Me.txtMfgQty.Location = New System.Drawing.Point(263, 504)
        Me.txtMfgQty.Name = "txtMfgQty"
        Me.txtMfgQty.Size = New System.Drawing.Size(60, 21)
        Me.txtMfgQty.TabIndex = 52
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(330, 507)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 53
        Me.Label5.Text = "Mfg Rate"
        '
        'txtMfgRate
        '
        Me.txtMfgRate.Location = New System.Drawing.Point(388, 504)
        Me.txtMfgRate.Name = "txtMfgRate"
        Me.txtMfgRate.Size = New System.Drawing.Size(60, 21)
        Me.txtMfgRate.TabIndex = 54
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(460, 507)
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 55
        Me.Label6.Text = "Mfg BED"
        '
        'txtMfgBED
        '
        Me.txtMfgBED.Location = New System.Drawing.Point(518, 504)
        Me.txtMfgBED.Name = "txtMfgBED"
        Me.txtMfgBED.Size = New System.Drawing.Size(50, 21)
        Me.txtMfgBED.TabIndex = 56
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(580, 507)
        Me.Label13.Name = "Label13"
        Me.Label13.TabIndex = 57
        Me.Label13.Text = "Mfg SES"
        '
        'txtMfgSES
        '
        Me.txtMfgSES.Location = New System.Drawing.Point(638, 504)
        Me.txtMfgSES.Name = "txtMfgSES"
        Me.txtMfgSES.Size = New System.Drawing.Size(50, 21)
        Me.txtMfgSES.TabIndex = 58
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(700, 507)
        Me.Label14.Name = "Label14"
        Me.Label14.TabIndex = 59
        Me.Label14.Text = "Mfg HES"
        '
        'txtMFGHES
        '
        Me.txtMFGHES.Location = New System.Drawing.Point(758, 504)
        Me.txtMFGHES.Name = "txtMFGHES"
        Me.txtMFGHES.Size = New System.Drawing.Size(50, 21)
        Me.txtMFGHES.TabIndex = 60
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(8, 535)
        Me.Label17.Name = "Label17"
        Me.Label17.TabIndex = 61
        Me.Label17.Text = "BED"
        '
        'txtBED
        '
        Me.txtBED.Location = New System.Drawing.Point(105, 532)
        Me.txtBED.Name = "txtBED"
        Me.txtBED.Size = New System.Drawing.Size(60, 21)
        Me.txtBED.TabIndex = 62
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(175, 535)
        Me.Label18.Name = "Label18"
        Me.Label18.TabIndex = 63
        Me.Label18.Text = "SES"
        '
        'txtSES
        '
        Me.txtSES.Location = New System.Drawing.Point(210, 532)
        Me.txtSES.Name = "txtSES"
        Me.txtSES.Size = New System.Drawing.Size(60, 21)
        Me.txtSES.TabIndex = 64
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(280, 535)
        Me.Label16.Name = "Label16"
        Me.Label16.TabIndex = 65
        Me.Label16.Text = "HES"
        '
        'txtHES
        '
        Me.txtHES.Location = New System.Drawing.Point(315, 532)
        Me.txtHES.Name = "txtHES"
        Me.txtHES.Size = New System.Drawing.Size(60, 21)
        Me.txtHES.TabIndex = 66
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox10)
        Me.TabPage2.Controls.Add(Me.GroupBox1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 24)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(976, 568)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Other Details"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TextBox8)
        Me.GroupBox1.Controls.Add(Me.Label30)
        Me.GroupBox1.Controls.Add(Me.TextBox7)
        Me.GroupBox1.Controls.Add(Me.Label29)
        Me.GroupBox1.Controls.Add(Me.TextBox6)
        Me.GroupBox1.Controls.Add(Me.Label28)
        Me.GroupBox1.Controls.Add(Me.TextBox5)
        Me.GroupBox1.Controls.Add(Me.Label27)
        Me.GroupBox1.Controls.Add(Me.TextBox4)
        Me.GroupBox1.Controls.Add(Me.Label26)
        Me.GroupBox1.Controls.Add(Me.TextBox3)
        Me.GroupBox1.Controls.Add(Me.Label25)
        Me.GroupBox1.Controls.Add(Me.TextBox2)
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Controls.Add(Me.Label22)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(480, 250)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Terms"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(10, 25)
        Me.Label22.Name = "Label22"
        Me.Label22.TabIndex = 0
        Me.Label22.Text = "Delivery Place"
        '
        'TextBox1
        '
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PurchaseDetail1, "Gen_PurchaseMast_Pur.cDel_Place", True))
        Me.TextBox1.Location = New System.Drawing.Point(140, 22)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(320, 21)
        Me.TextBox1.TabIndex = 1
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(10, 53)
        Me.Label23.Name = "Label23"
        Me.Label23.TabIndex = 2
        Me.Label23.Text = "Transport Through"
        '
        'TextBox2
        '
        Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PurchaseDetail1, "Gen_PurchaseMast_Pur.cTrnThrough", True))
        Me.TextBox2.Location = New System.Drawing.Point(140, 50)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(320, 21)
        Me.TextBox2.TabIndex = 3
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(10, 81)
        Me.Label25.Name = "Label25"
        Me.Label25.TabIndex = 4
        Me.Label25.Text = "Delivery Schedule"
        '
        'TextBox3
        '
        Me.TextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PurchaseDetail1, "Gen_PurchaseMast_Pur.cDeliverySchedule", True))
        Me.TextBox3.Location = New System.Drawing.Point(140, 78)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(320, 21)
        Me.TextBox3.TabIndex = 5
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(10, 109)
        Me.Label26.Name = "Label26"
        Me.Label26.TabIndex = 6
        Me.Label26.Text = "Packing Inst."
        '
        'TextBox4
        '
        Me.TextBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PurchaseDetail1, "Gen_PurchaseMast_Pur.cPkgInst", True))
        Me.TextBox4.Location = New System.Drawing.Point(140, 106)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(320, 21)
        Me.TextBox4.TabIndex = 7
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(10, 137)
        Me.Label27.Name = "Label27"
        Me.Label27.TabIndex = 8
        Me.Label27.Text = "Guarantee"
        '
        'TextBox5
        '
        Me.TextBox5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PurchaseDetail1, "Gen_PurchaseMast_Pur.cGuaranetee", True))
        Me.TextBox5.Location = New System.Drawing.Point(140, 134)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(320, 21)
        Me.TextBox5.TabIndex = 9
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(10, 165)
        Me.Label28.Name = "Label28"
        Me.Label28.TabIndex = 10
        Me.Label28.Text = "Inspection"
        '
        'TextBox6
        '
        Me.TextBox6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PurchaseDetail1, "Gen_PurchaseMast_Pur.cInspection", True))
        Me.TextBox6.Location = New System.Drawing.Point(140, 162)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(320, 21)
        Me.TextBox6.TabIndex = 11
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(10, 193)
        Me.Label29.Name = "Label29"
        Me.Label29.TabIndex = 12
        Me.Label29.Text = "Inspection Inst."
        '
        'TextBox7
        '
        Me.TextBox7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PurchaseDetail1, "Gen_PurchaseMast_Pur.cInspectionInst", True))
        Me.TextBox7.Location = New System.Drawing.Point(140, 190)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(320, 21)
        Me.TextBox7.TabIndex = 13
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(10, 221)
        Me.Label30.Name = "Label30"
        Me.Label30.TabIndex = 14
        Me.Label30.Text = "Enclosures"
        '
        'TextBox8
        '
        Me.TextBox8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PurchaseDetail1, "Gen_PurchaseMast_Pur.cEnclosures", True))
        Me.TextBox8.Location = New System.Drawing.Point(140, 218)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(320, 21)
        Me.TextBox8.TabIndex = 15
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.RadioButton2)
        Me.GroupBox10.Controls.Add(Me.TextBox9)
        Me.GroupBox10.Controls.Add(Me.RadioButton1)
        Me.GroupBox10.Controls.Add(Me.ComboBox1)
        Me.GroupBox10.Controls.Add(Me.Label31)
        Me.GroupBox10.Location = New System.Drawing.Point(500, 8)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(300, 110)
        Me.GroupBox10.TabIndex = 1
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Payment"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(10, 25)
        Me.Label31.Name = "Label31"
        Me.Label31.TabIndex = 0
        Me.Label31.Text = "Pay Mode"
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(90, 22)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(190, 23)
        Me.ComboBox1.TabIndex = 1
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Location = New System.Drawing.Point(10, 55)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.TabIndex = 2
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Days"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(90, 54)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(60, 21)
        Me.TextBox9.TabIndex = 3
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(10, 82)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.TabIndex = 4
        Me.RadioButton2.Text = "Other"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.btnExit)
        Me.GroupBox9.Controls.Add(Me.cmdPrint)
        Me.GroupBox9.Controls.Add(Me.cmdDelete)
        Me.GroupBox9.Controls.Add(Me.Button1)
        Me.GroupBox9.Controls.Add(Me.btnSave)
        Me.GroupBox9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox9.Location = New System.Drawing.Point(4, 602)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(984, 50)
        Me.GroupBox9.TabIndex = 1
        Me.GroupBox9.TabStop = False
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(10, 15)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(80, 28)
        Me.btnSave.TabIndex = 0
        Me.btnSave.Text = "&Save"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(100, 15)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(80, 28)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "&Cancel"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'cmdDelete
        '
        Me.cmdDelete.Location = New System.Drawing.Point(190, 15)
        Me.cmdDelete.Name = "cmdDelete"
        Me.cmdDelete.Size = New System.Drawing.Size(80, 28)
        Me.cmdDelete.TabIndex = 2
        Me.cmdDelete.Text = "&Delete"
        Me.cmdDelete.UseVisualStyleBackColor = True
        '
        'cmdPrint
        '
        Me.cmdPrint.Location = New System.Drawing.Point(280, 15)
        Me.cmdPrint.Name = "cmdPrint"
        Me.cmdPrint.Size = New System.Drawing.Size(80, 28)
        Me.cmdPrint.TabIndex = 3
        Me.cmdPrint.Text = "&Print"
        Me.cmdPrint.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(370, 15)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(80, 28)
        Me.btnExit.TabIndex = 4
        Me.btnExit.Text = "E&xit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'sqlConn
        '
        Me.sqlConn.FireInfoMessageEventOnUserErrors = False
        '
        'SqlCommand1
        '
        Me.SqlCommand1.CommandText = "SELECT nUcode, nItCode, nQty, nSendQty, nDiscParameter, nDiscAmt, nDiscPer, nRate, cItDesc" & _
            ", nPOrd_No, nCompCode, nComp_Srno, nRound, nRejqty, dDelDate, nExcise, nCESS, nSCVD, nHESS" & _
            ", nMfg_ASSValue, nMfg_InvoiceNo, nMfg_Qty, nMfg_Excise, nMfg_CESS, nMfg_HESS, cBatchNo, nF" & _
            "reeQty, nLocation" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM Gen_PurchaseItem_Pur"
        Me.SqlCommand1.Connection = Me.sqlConn
        '
        'SqlCommand2
        '
        Me.SqlCommand2.CommandText = "INSERT INTO Gen_PurchaseItem_Pur (nItCode, nQty, nSendQty, nDiscParameter, nDiscAmt, nDisc" & _
            "Per, nRate, cItDesc, nPOrd_No, nCompCode, nComp_Srno, nRound, nRejqty, dDelDate, nExcise, " & _
            "nCESS, nSCVD, nHESS, nMfg_ASSValue, nMfg_InvoiceNo, nMfg_Qty, nMfg_Excise, nMfg_CESS, nMfg" & _
            "_HESS, cBatchNo, nFreeQty, nLocation) VALUES (@nItCode, @nQty, @nSendQty, @nDiscParameter," & _
            " @nDiscAmt, @nDiscPer, @nRate, @cItDesc, @nPOrd_No, @nCompCode, @nComp_Srno, @nRound, @nRe" & _
            "jqty, @dDelDate, @nExcise, @nCESS, @nSCVD, @nHESS, @nMfg_ASSValue, @nMfg_InvoiceNo, @nMfg_" & _
            "Qty, @nMfg_Excise, @nMfg_CESS, @nMfg_HESS, @cBatchNo, @nFreeQty, @nLocation)"
        Me.SqlCommand2.Connection = Me.sqlConn
        Me.SqlCommand2.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@nItCode", System.Data.SqlDbType.BigInt, 0, "nItCode"), New System.Data.SqlClient.SqlParameter("@nQty", System.Data.SqlDbType.Float, 0, "nQty"), New System.Data.SqlClient.SqlParameter("@nSendQty", System.Data.SqlDbType.Float, 0, "nSendQty"), New System.Data.SqlClient.SqlParameter("@nDiscParameter", System.Data.SqlDbType.Int, 0, "nDiscParameter"), New System.Data.SqlClient.SqlParameter("@nDiscAmt", System.Data.SqlDbType.Float, 0, "nDiscAmt"), New System.Data.SqlClient.SqlParameter("@nDiscPer", System.Data.SqlDbType.Float, 0, "nDiscPer"), New System.Data.SqlClient.SqlParameter("@nRate", System.Data.SqlDbType.Float, 0, "nRate"), New System.Data.SqlClient.SqlParameter("@cItDesc", System.Data.SqlDbType.VarChar, 0, "cItDesc"), New System.Data.SqlClient.SqlParameter("@nPOrd_No", System.Data.SqlDbType.Float, 0, "nPOrd_No"), New System.Data.SqlClient.SqlParameter("@nCompCode", System.Data.SqlDbType.Int, 0, "nCompCode"), New System.Data.SqlClient.SqlParameter("@nComp_Srno", System.Data.SqlDbType.Float, 0, "nComp_Srno"), New System.Data.SqlClient.SqlParameter("@nRound", System.Data.SqlDbType.Int, 0, "nRound"), New System.Data.SqlClient.SqlParameter("@nRejqty", System.Data.SqlDbType.Float, 0, "nRejqty"), New System.Data.SqlClient.SqlParameter("@dDelDate", System.Data.SqlDbType.DateTime, 0, "dDelDate"), New System.Data.SqlClient.SqlParameter("@nExcise", System.Data.SqlDbType.Float, 0, "nExcise"), New System.Data.SqlClient.SqlParameter("@nCESS", System.Data.SqlDbType.Float, 0, "nCESS"), New System.Data.SqlClient.SqlParameter("@nSCVD", System.Data.SqlDbType.Float, 0, "nSCVD"), New System.Data.SqlClient.SqlParameter("@nHESS", System.Data.SqlDbType.Float, 0, "nHESS"), New System.Data.SqlClient.SqlParameter("@nMfg_ASSValue", System.Data.SqlDbType.Float, 0, "nMfg_ASSValue"), New System.Data.SqlClient.SqlParameter("@nMfg_InvoiceNo", System.Data.SqlDbType.VarChar, 0, "nMfg_InvoiceNo"), New System.Data.SqlClient.SqlParameter("@nMfg_Qty", System.Data.SqlDbType.Float, 0, "nMfg_Qty"), New System.Data.SqlClient.SqlParameter("@nMfg_Excise", System.Data.SqlDbType.Float, 0, "nMfg_Excise"), New System.Data.SqlClient.SqlParameter("@nMfg_CESS", System.Data.SqlDbType.Float, 0, "nMfg_CESS"), New System.Data.SqlClient.SqlParameter("@nMfg_HESS", System.Data.SqlDbType.Float, 0, "nMfg_HESS"), New System.Data.SqlClient.SqlParameter("@cBatchNo", System.Data.SqlDbType.VarChar, 0, "cBatchNo"), New System.Data.SqlClient.SqlParameter("@nFreeQty", System.Data.SqlDbType.Float, 0, "nFreeQty"), New System.Data.SqlClient.SqlParameter("@nLocation", System.Data.SqlDbType.BigInt, 0, "nLocation")})
        '
        'SqlCommand3
        '
        Me.SqlCommand3.CommandText = "UPDATE Gen_PurchaseItem_Pur SET nItCode = @nItCode, nQty = @nQty, nSendQty = @nSendQty, nD" & _
            "iscParameter = @nDiscParameter, nDiscAmt = @nDiscAmt, nDiscPer = @nDiscPer, nRate = @nRate" & _
            ", cItDesc = @cItDesc, nPOrd_No = @nPOrd_No, nCompCode = @nCompCode, nComp_Srno = @nComp_Sr" & _
            "no, nRound = @nRound, nRejqty = @nRejqty, dDelDate = @dDelDate, nExcise = @nExcise, nCESS " & _
            "= @nCESS, nSCVD = @nSCVD, nHESS = @nHESS, nMfg_ASSValue = @nMfg_ASSValue, nMfg_InvoiceNo =" & _
            " @nMfg_InvoiceNo, nMfg_Qty = @nMfg_Qty, nMfg_Excise = @nMfg_Excise, nMfg_CESS = @nMfg_CESS" & _
            ", nMfg_HESS = @nMfg_HESS, cBatchNo = @cBatchNo, nFreeQty = @nFreeQty, nLocation = @nLocati" & _
            "on WHERE (nUcode = @Original_nUcode)"
        Me.SqlCommand3.Connection = Me.sqlConn
        Me.SqlCommand3.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@nItCode", System.Data.SqlDbType.BigInt, 0, "nItCode"), New System.Data.SqlClient.SqlParameter("@nQty", System.Data.SqlDbType.Float, 0, "nQty"), New System.Data.SqlClient.SqlParameter("@nSendQty", System.Data.SqlDbType.Float, 0, "nSendQty"), New System.Data.SqlClient.SqlParameter("@nDiscParameter", System.Data.SqlDbType.Int, 0, "nDiscParameter"), New System.Data.SqlClient.SqlParameter("@nDiscAmt", System.Data.SqlDbType.Float, 0, "nDiscAmt"), New System.Data.SqlClient.SqlParameter("@nDiscPer", System.Data.SqlDbType.Float, 0, "nDiscPer"), New System.Data.SqlClient.SqlParameter("@nRate", System.Data.SqlDbType.Float, 0, "nRate"), New System.Data.SqlClient.SqlParameter("@cItDesc", System.Data.SqlDbType.VarChar, 0, "cItDesc"), New System.Data.SqlClient.SqlParameter("@nPOrd_No", System.Data.SqlDbType.Float, 0, "nPOrd_No"), New System.Data.SqlClient.SqlParameter("@nCompCode", System.Data.SqlDbType.Int, 0, "nCompCode"), New System.Data.SqlClient.SqlParameter("@nComp_Srno", System.Data.SqlDbType.Float, 0, "nComp_Srno"), New System.Data.SqlClient.SqlParameter("@nRound", System.Data.SqlDbType.Int, 0, "nRound"), New System.Data.SqlClient.SqlParameter("@nRejqty", System.Data.SqlDbType.Float, 0, "nRejqty"), New System.Data.SqlClient.SqlParameter("@dDelDate", System.Data.SqlDbType.DateTime, 0, "dDelDate"), New System.Data.SqlClient.SqlParameter("@nExcise", System.Data.SqlDbType.Float, 0, "nExcise"), New System.Data.SqlClient.SqlParameter("@nCESS", System.Data.SqlDbType.Float, 0, "nCESS"), New System.Data.SqlClient.SqlParameter("@nSCVD", System.Data.SqlDbType.Float, 0, "nSCVD"), New System.Data.SqlClient.SqlParameter("@nHESS", System.Data.SqlDbType.Float, 0, "nHESS"), New System.Data.SqlClient.SqlParameter("@nMfg_ASSValue", System.Data.SqlDbType.Float, 0, "nMfg_ASSValue"), New System.Data.SqlClient.SqlParameter("@nMfg_InvoiceNo", System.Data.SqlDbType.VarChar, 0, "nMfg_InvoiceNo"), New System.Data.SqlClient.SqlParameter("@nMfg_Qty", System.Data.SqlDbType.Float, 0, "nMfg_Qty"), New System.Data.SqlClient.SqlParameter("@nMfg_Excise", System.Data.SqlDbType.Float, 0, "nMfg_Excise"), New System.Data.SqlClient.SqlParameter("@nMfg_CESS", System.Data.SqlDbType.Float, 0, "nMfg_CESS"), New System.Data.SqlClient.SqlParameter("@nMfg_HESS", System.Data.SqlDbType.Float, 0, "nMfg_HESS"), New System.Data.SqlClient.SqlParameter("@cBatchNo", System.Data.SqlDbType.VarChar, 0, "cBatchNo"), New System.Data.SqlClient.SqlParameter("@nFreeQty", System.Data.SqlDbType.Float, 0, "nFreeQty"), New System.Data.SqlClient.SqlParameter("@nLocation", System.Data.SqlDbType.BigInt, 0, "nLocation"), New System.Data.SqlClient.SqlParameter("@Original_nUcode", System.Data.SqlDbType.BigInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nUcode", System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlCommand4
        '
        Me.SqlCommand4.CommandText = "DELETE FROM Gen_PurchaseItem_Pur WHERE (nUcode = @Original_nUcode)"
        Me.SqlCommand4.Connection = Me.sqlConn
        Me.SqlCommand4.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_nUcode", System.Data.SqlDbType.BigInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nUcode", System.Data.DataRowVersion.Original, Nothing)})
        '
        'adpPurchaseItem
        '
        Me.adpPurchaseItem.DeleteCommand = Me.SqlCommand4
        Me.adpPurchaseItem.InsertCommand = Me.SqlCommand2
        Me.adpPurchaseItem.SelectCommand = Me.SqlCommand1
        Me.adpPurchaseItem.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Gen_PurchaseItem_Pur", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("nUcode", "nUcode"), New System.Data.Common.DataColumnMapping("nItCode", "nItCode"), New System.Data.Common.DataColumnMapping("nQty", "nQty"), New System.Data.Common.DataColumnMapping("nSendQty", "nSendQty"), New System.Data.Common.DataColumnMapping("nDiscParameter", "nDiscParameter"), New System.Data.Common.DataColumnMapping("nDiscAmt", "nDiscAmt"), New System.Data.Common.DataColumnMapping("nDiscPer", "nDiscPer"), New System.Data.Common.DataColumnMapping("nRate", "nRate"), New System.Data.Common.DataColumnMapping("cItDesc", "cItDesc"), New System.Data.Common.DataColumnMapping("nPOrd_No", "nPOrd_No"), New System.Data.Common.DataColumnMapping("nCompCode", "nCompCode"), New System.Data.Common.DataColumnMapping("nComp_Srno", "nComp_Srno"), New System.Data.Common.DataColumnMapping("nRound", "nRound"), New System.Data.Common.DataColumnMapping("nRejqty", "nRejqty"), New System.Data.Common.DataColumnMapping("dDelDate", "dDelDate"), New System.Data.Common.DataColumnMapping("nExcise", "nExcise"), New System.Data.Common.DataColumnMapping("nCESS", "nCESS"), New System.Data.Common.DataColumnMapping("nSCVD", "nSCVD"), New System.Data.Common.DataColumnMapping("nHESS", "nHESS"), New System.Data.Common.DataColumnMapping("nMfg_ASSValue", "nMfg_ASSValue"), New System.Data.Common.DataColumnMapping("nMfg_InvoiceNo", "nMfg_InvoiceNo"), New System.Data.Common.DataColumnMapping("nMfg_Qty", "nMfg_Qty"), New System.Data.Common.DataColumnMapping("nMfg_Excise", "nMfg_Excise"), New System.Data.Common.DataColumnMapping("nMfg_CESS", "nMfg_CESS"), New System.Data.Common.DataColumnMapping("nMfg_HESS", "nMfg_HESS"), New System.Data.Common.DataColumnMapping("cBatchNo", "cBatchNo"), New System.Data.Common.DataColumnMapping("nFreeQty", "nFreeQty"), New System.Data.Common.DataColumnMapping("nLocation", "nLocation")})})
        Me.adpPurchaseItem.UpdateCommand = Me.SqlCommand3
        '
        'SqlCommand5
        '
        Me.SqlCommand5.CommandText = "SELECT nUcode, nPartycode, nContcode, nQuat_no, nInd_no, dDate, nSalesExec, cRef_no, nExci" & _
            "seParameter, nExciseAmt, nExciseper, nSalesTaxNo, nSalesTaxParameter, nSalesTaxPer, nSales" & _
            "TaxAmt, nDiscParameter, nDiscPer, nDiscAmt, nPackingParameter, nPackingAmt, nPackingPer, n" & _
            "SurchargeParameter, nSurcharge, nSurchargeAmt, nTransportParameter, nTransportAmt, nTransp" & _
            "ortPer, cDel_Place, nValidity, cComment, nCompCode, nComp_Srno, cComp_Srno, cTrnThrough, n" & _
            "PayDays, nPayMode, cPONO, dPODate, nAmendOrder, cDeliverySchedule, cPkgInst, cGuaranetee, " & _
            "cInspection, cEnclosures, cInspectionInst, nMfg_Code" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM Gen_PurchaseMast_Pur"
        Me.SqlCommand5.Connection = Me.sqlConn
        '
        'SqlCommand6
        '
        Me.SqlCommand6.CommandText = "INSERT INTO Gen_PurchaseMast_Pur (nPartycode, nContcode, nQuat_no, nInd_no, dDate, nSalesE" & _
            "xec, cRef_no, nExciseParameter, nExciseAmt, nExciseper, nSalesTaxNo, nSalesTaxParameter, n" & _
            "SalesTaxPer, nSalesTaxAmt, nDiscParameter, nDiscPer, nDiscAmt, nPackingParameter, nPacking" & _
            "Amt, nPackingPer, nSurchargeParameter, nSurcharge, nSurchargeAmt, nTransportParameter, nTr" & _
            "ansportAmt, nTransportPer, cDel_Place, nValidity, cComment, nCompCode, nComp_Srno, cComp_S" & _
            "rno, cTrnThrough, nPayDays, nPayMode, cPONO, dPODate, nAmendOrder, cDeliverySchedule, cPkg" & _
            "Inst, cGuaranetee, cInspection, cEnclosures, cInspectionInst, nMfg_Code) VALUES (@nPartyco" & _
            "de, @nContcode, @nQuat_no, @nInd_no, @dDate, @nSalesExec, @cRef_no, @nExciseParameter, @nE" & _
            "xciseAmt, @nExciseper, @nSalesTaxNo, @nSalesTaxParameter, @nSalesTaxPer, @nSalesTaxAmt, @n" & _
            "DiscParameter, @nDiscPer, @nDiscAmt, @nPackingParameter, @nPackingAmt, @nPackingPer, @nSur" & _
            "chargeParameter, @nSurcharge, @nSurchargeAmt, @nTransportParameter, @nTransportAmt, @nTran" & _
            "sportPer, @cDel_Place, @nValidity, @cComment, @nCompCode, @nComp_Srno, @cComp_Srno, @cTrnT" & _
            "hrough, @nPayDays, @nPayMode, @cPONO, @dPODate, @nAmendOrder, @cDeliverySchedule, @cPkgIns" & _
            "t, @cGuaranetee, @cInspection, @cEnclosures, @cInspectionInst, @nMfg_Code);" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SET @vnUC" & _
            "ode_Out = SCOPE_IDENTITY()"
        Me.SqlCommand6.Connection = Me.sqlConn
        Me.SqlCommand6.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@nPartycode", System.Data.SqlDbType.Float, 0, "nPartycode"), New System.Data.SqlClient.SqlParameter("@nContcode", System.Data.SqlDbType.Float, 0, "nContcode"), New System.Data.SqlClient.SqlParameter("@nQuat_no", System.Data.SqlDbType.Float, 0, "nQuat_no"), New System.Data.SqlClient.SqlParameter("@nInd_no", System.Data.SqlDbType.Float, 0, "nInd_no"), New System.Data.SqlClient.SqlParameter("@dDate", System.Data.SqlDbType.DateTime, 0, "dDate"), New System.Data.SqlClient.SqlParameter("@nSalesExec", System.Data.SqlDbType.Float, 0, "nSalesExec"), New System.Data.SqlClient.SqlParameter("@cRef_no", System.Data.SqlDbType.VarChar, 0, "cRef_no"), New System.Data.SqlClient.SqlParameter("@nExciseParameter", System.Data.SqlDbType.Int, 0, "nExciseParameter"), New System.Data.SqlClient.SqlParameter("@nExciseAmt", System.Data.SqlDbType.Float, 0, "nExciseAmt"), New System.Data.SqlClient.SqlParameter("@nExciseper", System.Data.SqlDbType.Float, 0, "nExciseper"), New System.Data.SqlClient.SqlParameter("@nSalesTaxNo", System.Data.SqlDbType.Float, 0, "nSalesTaxNo"), New System.Data.SqlClient.SqlParameter("@nSalesTaxParameter", System.Data.SqlDbType.Int, 0, "nSalesTaxParameter"), New System.Data.SqlClient.SqlParameter("@nSalesTaxPer", System.Data.SqlDbType.Float, 0, "nSalesTaxPer"), New System.Data.SqlClient.SqlParameter("@nSalesTaxAmt", System.Data.SqlDbType.Float, 0, "nSalesTaxAmt"), New System.Data.SqlClient.SqlParameter("@nDiscParameter", System.Data.SqlDbType.Int, 0, "nDiscParameter"), New System.Data.SqlClient.SqlParameter("@nDiscPer", System.Data.SqlDbType.Float, 0, "nDiscPer"), New System.Data.SqlClient.SqlParameter("@nDiscAmt", System.Data.SqlDbType.Float, 0, "nDiscAmt"), New System.Data.SqlClient.SqlParameter("@nPackingParameter", System.Data.SqlDbType.Int, 0, "nPackingParameter"), New System.Data.SqlClient.SqlParameter("@nPackingAmt", System.Data.SqlDbType.Float, 0, "nPackingAmt"), New System.Data.SqlClient.SqlParameter("@nPackingPer", System.Data.SqlDbType.Float, 0, "nPackingPer"), New System.Data.SqlClient.SqlParameter("@nSurchargeParameter", System.Data.SqlDbType.Int, 0, "nSurchargeParameter"), New System.Data.SqlClient.SqlParameter("@nSurcharge", System.Data.SqlDbType.Float, 0, "nSurcharge"), New System.Data.SqlClient.SqlParameter("@nSurchargeAmt", System.Data.SqlDbType.Float, 0, "nSurchargeAmt"), New System.Data.SqlClient.SqlParameter("@nTransportParameter", System.Data.SqlDbType.Int, 0, "nTransportParameter"), New System.Data.SqlClient.SqlParameter("@nTransportAmt", System.Data.SqlDbType.Float, 0, "nTransportAmt"), New System.Data.SqlClient.SqlParameter("@nTransportPer", System.Data.SqlDbType.Float, 0, "nTransportPer"), New System.Data.SqlClient.SqlParameter("@cDel_Place", System.Data.SqlDbType.VarChar, 0, "cDel_Place"), New System.Data.SqlClient.SqlParameter("@nValidity", System.Data.SqlDbType.Int, 0, "nValidity"), New System.Data.SqlClient.SqlParameter("@cComment", System.Data.SqlDbType.VarChar, 0, "cComment"), New System.Data.SqlClient.SqlParameter("@nCompCode", System.Data.SqlDbType.Float, 0, "nCompCode"), New System.Data.SqlClient.SqlParameter("@nComp_Srno", System.Data.SqlDbType.Float, 0, "nComp_Srno"), New System.Data.SqlClient.SqlParameter("@cComp_Srno", System.Data.SqlDbType.VarChar, 0, "cComp_Srno"), New System.Data.SqlClient.SqlParameter("@cTrnThrough", System.Data.SqlDbType.VarChar, 0, "cTrnThrough"), New System.Data.SqlClient.SqlParameter("@nPayDays", System.Data.SqlDbType.Int, 0, "nPayDays"), New System.Data.SqlClient.SqlParameter("@nPayMode", System.Data.SqlDbType.Int, 0, "nPayMode"), New System.Data.SqlClient.SqlParameter("@cPONO", System.Data.SqlDbType.VarChar, 0, "cPONO"), New System.Data.SqlClient.SqlParameter("@dPODate", System.Data.SqlDbType.DateTime, 0, "dPODate"), New System.Data.SqlClient.SqlParameter("@nAmendOrder", System.Data.SqlDbType.Float, 0, "nAmendOrder"), New System.Data.SqlClient.SqlParameter("@cDeliverySchedule", System.Data.SqlDbType.VarChar, 0, "cDeliverySchedule"), New System.Data.SqlClient.SqlParameter("@cPkgInst", System.Data.SqlDbType.VarChar, 0, "cPkgInst"), New System.Data.SqlClient.SqlParameter("@cGuaranetee", System.Data.SqlDbType.VarChar, 0, "cGuaranetee"), New System.Data.SqlClient.SqlParameter("@cInspection", System.Data.SqlDbType.VarChar, 0, "cInspection"), New System.Data.SqlClient.SqlParameter("@cEnclosures", System.Data.SqlDbType.VarChar, 0, "cEnclosures"), New System.Data.SqlClient.SqlParameter("@cInspectionInst", System.Data.SqlDbType.VarChar, 0, "cInspectionInst"), New System.Data.SqlClient.SqlParameter("@nMfg_Code", System.Data.SqlDbType.Float, 0, "nMfg_Code"), New System.Data.SqlClient.SqlParameter("@vnUCode_Out", System.Data.SqlDbType.BigInt, 0, System.Data.ParameterDirection.Output, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing)})
        '
        'SqlCommand7
        '
        Me.SqlCommand7.CommandText = "UPDATE Gen_PurchaseMast_Pur SET nPartycode = @nPartycode, nContcode = @nContcode, nQuat_no" & _
            " = @nQuat_no, nInd_no = @nInd_no, dDate = @dDate, nSalesExec = @nSalesExec, cRef_no = @cRe" & _
            "f_no, nExciseParameter = @nExciseParameter, nExciseAmt = @nExciseAmt, nExciseper = @nExcis" & _
            "eper, nSalesTaxNo = @nSalesTaxNo, nSalesTaxParameter = @nSalesTaxParameter, nSalesTaxPer =" & _
            " @nSalesTaxPer, nSalesTaxAmt = @nSalesTaxAmt, nDiscParameter = @nDiscParameter, nDiscPer =" & _
            " @nDiscPer, nDiscAmt = @nDiscAmt, nPackingParameter = @nPackingParameter, nPackingAmt = @n" & _
            "PackingAmt, nPackingPer = @nPackingPer, nSurchargeParameter = @nSurchargeParameter, nSurch" & _
            "arge = @nSurcharge, nSurchargeAmt = @nSurchargeAmt, nTransportParameter = @nTransportParam" & _
            "eter, nTransportAmt = @nTransportAmt, nTransportPer = @nTransportPer, cDel_Place = @cDel_P" & _
            "lace, nValidity = @nValidity, cComment = @cComment, nCompCode = @nCompCode, nComp_Srno = @" & _
            "nComp_Srno, cComp_Srno = @cComp_Srno, cTrnThrough = @cTrnThrough, nPayDays = @nPayDays, nP" & _
            "ayMode = @nPayMode, cPONO = @cPONO, dPODate = @dPODate, nAmendOrder = @nAmendOrder, cDeliv" & _
            "erySchedule = @cDeliverySchedule, cPkgInst = @cPkgInst, cGuaranetee = @cGuaranetee, cInspe" & _
            "ction = @cInspection, cEnclosures = @cEnclosures, cInspectionInst = @cInspectionInst, nMfg" & _
            "_Code = @nMfg_Code WHERE (nUcode = @Original_nUcode)"
        Me.SqlCommand7.Connection = Me.sqlConn
        Me.SqlCommand7.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@nPartycode", System.Data.SqlDbType.Float, 0, "nPartycode"), New System.Data.SqlClient.SqlParameter("@nContcode", System.Data.SqlDbType.Float, 0, "nContcode"), New System.Data.SqlClient.SqlParameter("@nQuat_no", System.Data.SqlDbType.Float, 0, "nQuat_no"), New System.Data.SqlClient.SqlParameter("@nInd_no", System.Data.SqlDbType.Float, 0, "nInd_no"), New System.Data.SqlClient.SqlParameter("@dDate", System.Data.SqlDbType.DateTime, 0, "dDate"), New System.Data.SqlClient.SqlParameter("@nSalesExec", System.Data.SqlDbType.Float, 0, "nSalesExec"), New System.Data.SqlClient.SqlParameter("@cRef_no", System.Data.SqlDbType.VarChar, 0, "cRef_no"), New System.Data.SqlClient.SqlParameter("@nExciseParameter", System.Data.SqlDbType.Int, 0, "nExciseParameter"), New System.Data.SqlClient.SqlParameter("@nExciseAmt", System.Data.SqlDbType.Float, 0, "nExciseAmt"), New System.Data.SqlClient.SqlParameter("@nExciseper", System.Data.SqlDbType.Float, 0, "nExciseper"), New System.Data.SqlClient.SqlParameter("@nSalesTaxNo", System.Data.SqlDbType.Float, 0, "nSalesTaxNo"), New System.Data.SqlClient.SqlParameter("@nSalesTaxParameter", System.Data.SqlDbType.Int, 0, "nSalesTaxParameter"), New System.Data.SqlClient.SqlParameter("@nSalesTaxPer", System.Data.SqlDbType.Float, 0, "nSalesTaxPer"), New System.Data.SqlClient.SqlParameter("@nSalesTaxAmt", System.Data.SqlDbType.Float, 0, "nSalesTaxAmt"), New System.Data.SqlClient.SqlParameter("@nDiscParameter", System.Data.SqlDbType.Int, 0, "nDiscParameter"), New System.Data.SqlClient.SqlParameter("@nDiscPer", System.Data.SqlDbType.Float, 0, "nDiscPer"), New System.Data.SqlClient.SqlParameter("@nDiscAmt", System.Data.SqlDbType.Float, 0, "nDiscAmt"), New System.Data.SqlClient.SqlParameter("@nPackingParameter", System.Data.SqlDbType.Int, 0, "nPackingParameter"), New System.Data.SqlClient.SqlParameter("@nPackingAmt", System.Data.SqlDbType.Float, 0, "nPackingAmt"), New System.Data.SqlClient.SqlParameter("@nPackingPer", System.Data.SqlDbType.Float, 0, "nPackingPer"), New System.Data.SqlClient.SqlParameter("@nSurchargeParameter", System.Data.SqlDbType.Int, 0, "nSurchargeParameter"), New System.Data.SqlClient.SqlParameter("@nSurcharge", System.Data.SqlDbType.Float, 0, "nSurcharge"), New System.Data.SqlClient.SqlParameter("@nSurchargeAmt", System.Data.SqlDbType.Float, 0, "nSurchargeAmt"), New System.Data.SqlClient.SqlParameter("@nTransportParameter", System.Data.SqlDbType.Int, 0, "nTransportParameter"), New System.Data.SqlClient.SqlParameter("@nTransportAmt", System.Data.SqlDbType.Float, 0, "nTransportAmt"), New System.Data.SqlClient.SqlParameter("@nTransportPer", System.Data.SqlDbType.Float, 0, "nTransportPer"), New System.Data.SqlClient.SqlParameter("@cDel_Place", System.Data.SqlDbType.VarChar, 0, "cDel_Place"), New System.Data.SqlClient.SqlParameter("@nValidity", System.Data.SqlDbType.Int, 0, "nValidity"), New System.Data.SqlClient.SqlParameter("@cComment", System.Data.SqlDbType.VarChar, 0, "cComment"), New System.Data.SqlClient.SqlParameter("@nCompCode", System.Data.SqlDbType.Float, 0, "nCompCode"), New System.Data.SqlClient.SqlParameter("@nComp_Srno", System.Data.SqlDbType.Float, 0, "nComp_Srno"), New System.Data.SqlClient.SqlParameter("@cComp_Srno", System.Data.SqlDbType.VarChar, 0, "cComp_Srno"), New System.Data.SqlClient.SqlParameter("@cTrnThrough", System.Data.SqlDbType.VarChar, 0, "cTrnThrough"), New System.Data.SqlClient.SqlParameter("@nPayDays", System.Data.SqlDbType.Int, 0, "nPayDays"), New System.Data.SqlClient.SqlParameter("@nPayMode", System.Data.SqlDbType.Int, 0, "nPayMode"), New System.Data.SqlClient.SqlParameter("@cPONO", System.Data.SqlDbType.VarChar, 0, "cPONO"), New System.Data.SqlClient.SqlParameter("@dPODate", System.Data.SqlDbType.DateTime, 0, "dPODate"), New System.Data.SqlClient.SqlParameter("@nAmendOrder", System.Data.SqlDbType.Float, 0, "nAmendOrder"), New System.Data.SqlClient.SqlParameter("@cDeliverySchedule", System.Data.SqlDbType.VarChar, 0, "cDeliverySchedule"), New System.Data.SqlClient.SqlParameter("@cPkgInst", System.Data.SqlDbType.VarChar, 0, "cPkgInst"), New System.Data.SqlClient.SqlParameter("@cGuaranetee", System.Data.SqlDbType.VarChar, 0, "cGuaranetee"), New System.Data.SqlClient.SqlParameter("@cInspection", System.Data.SqlDbType.VarChar, 0, "cInspection"), New System.Data.SqlClient.SqlParameter("@cEnclosures", System.Data.SqlDbType.VarChar, 0, "cEnclosures"), New System.Data.SqlClient.SqlParameter("@cInspectionInst", System.Data.SqlDbType.VarChar, 0, "cInspectionInst"), New System.Data.SqlClient.SqlParameter("@nMfg_Code", System.Data.SqlDbType.Float, 0, "nMfg_Code"), New System.Data.SqlClient.SqlParameter("@Original_nUcode", System.Data.SqlDbType.BigInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nUcode", System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlCommand8
        '
        Me.SqlCommand8.CommandText = "DELETE FROM Gen_PurchaseMast_Pur WHERE (nUcode = @Original_nUcode)"
        Me.SqlCommand8.Connection = Me.sqlConn
        Me.SqlCommand8.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_nUcode", System.Data.SqlDbType.BigInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nUcode", System.Data.DataRowVersion.Original, Nothing)})
        '
        'adpPurchaseMaster
        '
        Me.adpPurchaseMaster.DeleteCommand = Me.SqlCommand8
        Me.adpPurchaseMaster.InsertCommand = Me.SqlCommand6
        Me.adpPurchaseMaster.SelectCommand = Me.SqlCommand5
        Me.adpPurchaseMaster.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Gen_PurchaseMast_Pur", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("nUcode", "nUcode"), New System.Data.Common.DataColumnMapping("nPartycode", "nPartycode"), New System.Data.Common.DataColumnMapping("nContcode", "nContcode"), New System.Data.Common.DataColumnMapping("nQuat_no", "nQuat_no"), New System.Data.Common.DataColumnMapping("nInd_no", "nInd_no"), New System.Data.Common.DataColumnMapping("dDate", "dDate"), New System.Data.Common.DataColumnMapping("nSalesExec", "nSalesExec"), New System.Data.Common.DataColumnMapping("cRef_no", "cRef_no"), New System.Data.Common.DataColumnMapping("nExciseParameter", "nExciseParameter"), New System.Data.Common.DataColumnMapping("nExciseAmt", "nExciseAmt"), New System.Data.Common.DataColumnMapping("nExciseper", "nExciseper"), New System.Data.Common.DataColumnMapping("nSalesTaxNo", "nSalesTaxNo"), New System.Data.Common.DataColumnMapping("nSalesTaxParameter", "nSalesTaxParameter"), New System.Data.Common.DataColumnMapping("nSalesTaxPer", "nSalesTaxPer"), New System.Data.Common.DataColumnMapping("nSalesTaxAmt", "nSalesTaxAmt"), New System.Data.Common.DataColumnMapping("nDiscParameter", "nDiscParameter"), New System.Data.Common.DataColumnMapping("nDiscPer", "nDiscPer"), New System.Data.Common.DataColumnMapping("nDiscAmt", "nDiscAmt"), New System.Data.Common.DataColumnMapping("nPackingParameter", "nPackingParameter"), New System.Data.Common.DataColumnMapping("nPackingAmt", "nPackingAmt"), New System.Data.Common.DataColumnMapping("nPackingPer", "nPackingPer"), New System.Data.Common.DataColumnMapping("nSurchargeParameter", "nSurchargeParameter"), New System.Data.Common.DataColumnMapping("nSurcharge", "nSurcharge"), New System.Data.Common.DataColumnMapping("nSurchargeAmt", "nSurchargeAmt"), New System.Data.Common.DataColumnMapping("nTransportParameter", "nTransportParameter"), New System.Data.Common.DataColumnMapping("nTransportAmt", "nTransportAmt"), New System.Data.Common.DataColumnMapping("nTransportPer", "nTransportPer"), New System.Data.Common.DataColumnMapping("cDel_Place", "cDel_Place"), New System.Data.Common.DataColumnMapping("nValidity", "nValidity"), New System.Data.Common.DataColumnMapping("cComment", "cComment"), New System.Data.Common.DataColumnMapping("nCompCode", "nCompCode"), New System.Data.Common.DataColumnMapping("nComp_Srno", "nComp_Srno"), New System.Data.Common.DataColumnMapping("cComp_Srno", "cComp_Srno"), New System.Data.Common.DataColumnMapping("cTrnThrough", "cTrnThrough"), New System.Data.Common.DataColumnMapping("nPayDays", "nPayDays"), New System.Data.Common.DataColumnMapping("nPayMode", "nPayMode"), New System.Data.Common.DataColumnMapping("cPONO", "cPONO"), New System.Data.Common.DataColumnMapping("dPODate", "dPODate"), New System.Data.Common.DataColumnMapping("nAmendOrder", "nAmendOrder"), New System.Data.Common.DataColumnMapping("cDeliverySchedule", "cDeliverySchedule"), New System.Data.Common.DataColumnMapping("cPkgInst", "cPkgInst"), New System.Data.Common.DataColumnMapping("cGuaranetee", "cGuaranetee"), New System.Data.Common.DataColumnMapping("cInspection", "cInspection"), New System.Data.Common.DataColumnMapping("cEnclosures", "cEnclosures"), New System.Data.Common.DataColumnMapping("cInspectionInst", "cInspectionInst"), New System.Data.Common.DataColumnMapping("nMfg_Code", "nMfg_Code")})})
        Me.adpPurchaseMaster.UpdateCommand = Me.SqlCommand7
        '
        'SqlSelectCommand2
        '
        Me.SqlSelectCommand2.CommandText = "SELECT nUCode, nPurOrdNo, nTaxCode, nTaxPer, nTaxAmt, nNotConsider" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM Gen_PurchaseT" & _
            "ax_Pur"
        Me.SqlSelectCommand2.Connection = Me.sqlConn
        '
        'SqlInsertCommand2
        '
        Me.SqlInsertCommand2.CommandText = "INSERT INTO Gen_PurchaseTax_Pur (nPurOrdNo, nTaxCode, nTaxPer, nTaxAmt, nNotConsider) VALU" & _
            "ES (@nPurOrdNo, @nTaxCode, @nTaxPer, @nTaxAmt, @nNotConsider)"
        Me.SqlInsertCommand2.Connection = Me.sqlConn
        Me.SqlInsertCommand2.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@nPurOrdNo", System.Data.SqlDbType.Float, 0, "nPurOrdNo"), New System.Data.SqlClient.SqlParameter("@nTaxCode", System.Data.SqlDbType.Float, 0, "nTaxCode"), New System.Data.SqlClient.SqlParameter("@nTaxPer", System.Data.SqlDbType.Float, 0, "nTaxPer"), New System.Data.SqlClient.SqlParameter("@nTaxAmt", System.Data.SqlDbType.Float, 0, "nTaxAmt"), New System.Data.SqlClient.SqlParameter("@nNotConsider", System.Data.SqlDbType.Int, 0, "nNotConsider")})
        '
        'SqlUpdateCommand2
        '
        Me.SqlUpdateCommand2.CommandText = "UPDATE Gen_PurchaseTax_Pur SET nPurOrdNo = @nPurOrdNo, nTaxCode = @nTaxCode, nTaxPer = @nT" & _
            "axPer, nTaxAmt = @nTaxAmt, nNotConsider = @nNotConsider WHERE (nUCode = @Original_nUCode)"
        Me.SqlUpdateCommand2.Connection = Me.sqlConn
        Me.SqlUpdateCommand2.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@nPurOrdNo", System.Data.SqlDbType.Float, 0, "nPurOrdNo"), New System.Data.SqlClient.SqlParameter("@nTaxCode", System.Data.SqlDbType.Float, 0, "nTaxCode"), New System.Data.SqlClient.SqlParameter("@nTaxPer", System.Data.SqlDbType.Float, 0, "nTaxPer"), New System.Data.SqlClient.SqlParameter("@nTaxAmt", System.Data.SqlDbType.Float, 0, "nTaxAmt"), New System.Data.SqlClient.SqlParameter("@nNotConsider", System.Data.SqlDbType.Int, 0, "nNotConsider"), New System.Data.SqlClient.SqlParameter("@Original_nUCode", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nUCode", System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlDeleteCommand2
        '
        Me.SqlDeleteCommand2.CommandText = "DELETE FROM Gen_PurchaseTax_Pur WHERE (nUCode = @Original_nUCode)"
        Me.SqlDeleteCommand2.Connection = Me.sqlConn
        Me.SqlDeleteCommand2.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_nUCode", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nUCode", System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlDataAdapter1
        '
        Me.SqlDataAdapter1.DeleteCommand = Me.SqlDeleteCommand2
        Me.SqlDataAdapter1.InsertCommand = Me.SqlInsertCommand2
        Me.SqlDataAdapter1.SelectCommand = Me.SqlSelectCommand2
        Me.SqlDataAdapter1.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Gen_PurchaseTax_Pur", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("nUCode", "nUCode"), New System.Data.Common.DataColumnMapping("nPurOrdNo", "nPurOrdNo"), New System.Data.Common.DataColumnMapping("nTaxCode", "nTaxCode"), New System.Data.Common.DataColumnMapping("nTaxPer", "nTaxPer"), New System.Data.Common.DataColumnMapping("nTaxAmt", "nTaxTotal"), New System.Data.Common.DataColumnMapping("nNotConsider", "nNotConsider")})})
        Me.SqlDataAdapter1.UpdateCommand = Me.SqlUpdateCommand2
        '
        'SqlSelectCommand1
        '
        Me.SqlSelectCommand1.Connection = Me.sqlConn
        '
        'SqlInsertCommand1
        '
        Me.SqlInsertCommand1.Connection = Me.sqlConn
        '
        'SqlUpdateCommand1
        '
        Me.SqlUpdateCommand1.Connection = Me.sqlConn
        '
        'SqlDeleteCommand1
        '
        Me.SqlDeleteCommand1.Connection = Me.sqlConn
        '
        'adpCommon
        '
        Me.adpCommon.DeleteCommand = Me.SqlDeleteCommand1
        Me.adpCommon.InsertCommand = Me.SqlInsertCommand1
        Me.adpCommon.SelectCommand = Me.SqlSelectCommand1
        Me.adpCommon.UpdateCommand = Me.SqlUpdateCommand1
        '
        'frmPurchase
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(992, 656)
        Me.Controls.Add(Me.GroupBox9)
        Me.Controls.Add(Me.TabControl1)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.Name = "frmPurchase"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Purchase Inward"
        CType(Me.PurchaseDetail1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.grdItem, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PurchaseDetail1 As ZenraLin.PurchaseDetail
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents cmbMfg As System.Windows.Forms.ComboBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents dtpInvDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents txtInvoiceNo As System.Windows.Forms.TextBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents grdItem As System.Windows.Forms.DataGridView
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents txtComment As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents cmbTaxGroup As System.Windows.Forms.ComboBox
    Friend WithEvents txtHES As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtBED As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtSES As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtMFGHES As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtMfgBED As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtMfgSES As System.Windows.Forms.TextBox
    Friend WithEvents txtMfgRate As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtMfgInvNo As System.Windows.Forms.TextBox
    Friend WithEvents txtMfgQty As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cmdAddItem As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtItemDesc As System.Windows.Forms.TextBox
    Friend WithEvents txtDiscount As System.Windows.Forms.TextBox
    Friend WithEvents txtRate As System.Windows.Forms.TextBox
    Friend WithEvents txtQuantity As System.Windows.Forms.TextBox
    Friend WithEvents lblItemDisc As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents cmbItemName As System.Windows.Forms.ComboBox
    Friend WithEvents txtUnit As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents dtpOrderDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtRefNo As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmbContact As System.Windows.Forms.ComboBox
    Friend WithEvents cmbPartyName As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents cmdPrint As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents adpPurchaseItem As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents sqlConn As System.Data.SqlClient.SqlConnection
    Friend WithEvents SqlCommand2 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlCommand3 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlCommand4 As System.Data.SqlClient.SqlCommand
    Friend WithEvents adpPurchaseMaster As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlCommand5 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlCommand6 As System.Data.SqlClient.SqlCommand
End Class
