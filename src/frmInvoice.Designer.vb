<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInvoice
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
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.DssoDetail1 = New ZenraLin.DSSODetail
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.cmdExit = New System.Windows.Forms.Button
        Me.cmdSave = New System.Windows.Forms.Button
        Me.Label6 = New System.Windows.Forms.Label
        Me.lblavat = New System.Windows.Forms.Label
        Me.lblvat = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtNetAmount = New System.Windows.Forms.TextBox
        Me.txtAVatPer = New System.Windows.Forms.TextBox
        Me.txtDiscPer = New System.Windows.Forms.TextBox
        Me.txtVatPer = New System.Windows.Forms.TextBox
        Me.txtavatAmount = New System.Windows.Forms.TextBox
        Me.txtVatAmt = New System.Windows.Forms.TextBox
        Me.txtDisc = New System.Windows.Forms.TextBox
        Me.cmbDisc = New System.Windows.Forms.ComboBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtAftDisc = New System.Windows.Forms.TextBox
        Me.txtGrossTotal = New System.Windows.Forms.TextBox
        Me.txtTable = New System.Windows.Forms.TextBox
        Me.grdItem = New System.Windows.Forms.DataGridView
        Me.nItCode = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.nRate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.nQty = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NTotalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Gen_AGInvItemTableAdapter1 = New ZenraLin.DSSODetailTableAdapters.Gen_AGInvItemTableAdapter
        Me.Gen_AGInvMastTableAdapter1 = New ZenraLin.DSSODetailTableAdapters.Gen_AGInvMastTableAdapter
        Me.DsMaterialManagement1 = New ZenraLin.DSMaterialManagement
        Me.Gen_TortaLioConsumtionItemTableAdapter1 = New ZenraLin.DSMaterialManagementTableAdapters.Gen_TortaLioConsumtionItemTableAdapter
        Me.Gen_TortaLioConsumtionMastTableAdapter1 = New ZenraLin.DSMaterialManagementTableAdapters.Gen_TortaLioConsumtionMastTableAdapter
        Me.cmbType = New System.Windows.Forms.ComboBox
        Me.txtBalance = New System.Windows.Forms.TextBox
        Me.txtReserved = New System.Windows.Forms.TextBox
        Me.txtOther = New System.Windows.Forms.TextBox
        Me.txtCard = New System.Windows.Forms.TextBox
        Me.txtCash = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtSTax = New System.Windows.Forms.TextBox
        Me.txtSTotal = New System.Windows.Forms.TextBox
        Me.cmdClear = New System.Windows.Forms.Button
        CType(Me.DssoDetail1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.grdItem, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsMaterialManagement1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.CustomFormat = "dddd dd-MMM-yyyy"
        Me.DateTimePicker1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DssoDetail1, "Gen_AGInvMast.dDate", True))
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker1.Location = New System.Drawing.Point(361, 8)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(200, 21)
        Me.DateTimePicker1.TabIndex = 35
        '
        'DssoDetail1
        '
        Me.DssoDetail1.DataSetName = "DSSODetail"
        Me.DssoDetail1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.cmdExit)
        Me.GroupBox1.Controls.Add(Me.cmdSave)
        Me.GroupBox1.Location = New System.Drawing.Point(4, 448)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(574, 39)
        Me.GroupBox1.TabIndex = 31
        Me.GroupBox1.TabStop = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(119, 17)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(313, 15)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "(Click on this Button or press ALT+S key to Save Record)"
        '
        'cmdExit
        '
        Me.cmdExit.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.cmdExit.Location = New System.Drawing.Point(489, 9)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(75, 31)
        Me.cmdExit.TabIndex = 2
        Me.cmdExit.Text = "E&xit"
        Me.cmdExit.UseVisualStyleBackColor = True
        '
        'cmdSave
        '
        Me.cmdSave.Location = New System.Drawing.Point(6, 9)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(107, 31)
        Me.cmdSave.TabIndex = 0
        Me.cmdSave.Text = "&Save && Print"
        Me.cmdSave.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(419, 348)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(55, 15)
        Me.Label6.TabIndex = 18
        Me.Label6.Text = "Net Total"
        '
        'lblavat
        '
        Me.lblavat.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblavat.AutoSize = True
        Me.lblavat.Location = New System.Drawing.Point(401, 325)
        Me.lblavat.Name = "lblavat"
        Me.lblavat.Size = New System.Drawing.Size(36, 15)
        Me.lblavat.TabIndex = 15
        Me.lblavat.Text = "A. Vat"
        '
        'lblvat
        '
        Me.lblvat.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblvat.AutoSize = True
        Me.lblvat.Location = New System.Drawing.Point(414, 302)
        Me.lblvat.Name = "lblvat"
        Me.lblvat.Size = New System.Drawing.Size(23, 15)
        Me.lblvat.TabIndex = 12
        Me.lblvat.Text = "Vat"
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(291, 236)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(56, 15)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Discount"
        '
        'txtNetAmount
        '
        Me.txtNetAmount.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNetAmount.Enabled = False
        Me.txtNetAmount.Location = New System.Drawing.Point(483, 344)
        Me.txtNetAmount.Name = "txtNetAmount"
        Me.txtNetAmount.Size = New System.Drawing.Size(95, 21)
        Me.txtNetAmount.TabIndex = 19
        '
        'txtAVatPer
        '
        Me.txtAVatPer.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAVatPer.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DssoDetail1, "Gen_AGInvMast.nAVat", True))
        Me.txtAVatPer.Location = New System.Drawing.Point(444, 322)
        Me.txtAVatPer.Name = "txtAVatPer"
        Me.txtAVatPer.Size = New System.Drawing.Size(31, 21)
        Me.txtAVatPer.TabIndex = 16
        Me.txtAVatPer.Text = "0"
        '
        'txtDiscPer
        '
        Me.txtDiscPer.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDiscPer.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DssoDetail1, "Gen_AGInvMast.nDisc", True))
        Me.txtDiscPer.Enabled = False
        Me.txtDiscPer.Location = New System.Drawing.Point(446, 233)
        Me.txtDiscPer.Name = "txtDiscPer"
        Me.txtDiscPer.Size = New System.Drawing.Size(31, 21)
        Me.txtDiscPer.TabIndex = 5
        '
        'txtVatPer
        '
        Me.txtVatPer.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtVatPer.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DssoDetail1, "Gen_AGInvMast.nVat", True))
        Me.txtVatPer.Location = New System.Drawing.Point(444, 299)
        Me.txtVatPer.Name = "txtVatPer"
        Me.txtVatPer.Size = New System.Drawing.Size(31, 21)
        Me.txtVatPer.TabIndex = 13
        Me.txtVatPer.Text = "0"
        '
        'txtavatAmount
        '
        Me.txtavatAmount.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtavatAmount.Enabled = False
        Me.txtavatAmount.Location = New System.Drawing.Point(483, 322)
        Me.txtavatAmount.Name = "txtavatAmount"
        Me.txtavatAmount.Size = New System.Drawing.Size(95, 21)
        Me.txtavatAmount.TabIndex = 17
        '
        'txtVatAmt
        '
        Me.txtVatAmt.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtVatAmt.Enabled = False
        Me.txtVatAmt.Location = New System.Drawing.Point(483, 299)
        Me.txtVatAmt.Name = "txtVatAmt"
        Me.txtVatAmt.Size = New System.Drawing.Size(95, 21)
        Me.txtVatAmt.TabIndex = 14
        '
        'txtDisc
        '
        Me.txtDisc.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDisc.Enabled = False
        Me.txtDisc.Location = New System.Drawing.Point(483, 233)
        Me.txtDisc.Name = "txtDisc"
        Me.txtDisc.Size = New System.Drawing.Size(95, 21)
        Me.txtDisc.TabIndex = 6
        '
        'cmbDisc
        '
        Me.cmbDisc.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbDisc.DataSource = Me.DssoDetail1
        Me.cmbDisc.DisplayMember = "GenAGDisc.cDiscName"
        Me.cmbDisc.FormattingEnabled = True
        Me.cmbDisc.Location = New System.Drawing.Point(348, 232)
        Me.cmbDisc.Name = "cmbDisc"
        Me.cmbDisc.Size = New System.Drawing.Size(95, 23)
        Me.cmbDisc.TabIndex = 4
        Me.cmbDisc.ValueMember = "GenAGDisc.nDiscCode"
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(392, 258)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(83, 15)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = "After Discount"
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(441, 214)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(33, 15)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "Total"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(322, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(33, 15)
        Me.Label1.TabIndex = 34
        Me.Label1.Text = "Date"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(148, 11)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(62, 15)
        Me.Label2.TabIndex = 32
        Me.Label2.Text = "Table No.:"
        '
        'txtAftDisc
        '
        Me.txtAftDisc.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAftDisc.Enabled = False
        Me.txtAftDisc.Location = New System.Drawing.Point(483, 255)
        Me.txtAftDisc.Name = "txtAftDisc"
        Me.txtAftDisc.Size = New System.Drawing.Size(95, 21)
        Me.txtAftDisc.TabIndex = 8
        '
        'txtGrossTotal
        '
        Me.txtGrossTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtGrossTotal.Enabled = False
        Me.txtGrossTotal.Location = New System.Drawing.Point(483, 211)
        Me.txtGrossTotal.Name = "txtGrossTotal"
        Me.txtGrossTotal.Size = New System.Drawing.Size(95, 21)
        Me.txtGrossTotal.TabIndex = 2
        '
        'txtTable
        '
        Me.txtTable.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DssoDetail1, "Gen_AGInvMast.nTableCode", True))
        Me.txtTable.Location = New System.Drawing.Point(215, 8)
        Me.txtTable.Name = "txtTable"
        Me.txtTable.Size = New System.Drawing.Size(100, 21)
        Me.txtTable.TabIndex = 33
        '
        'grdItem
        '
        Me.grdItem.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdItem.AutoGenerateColumns = False
        Me.grdItem.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdItem.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.nItCode, Me.nRate, Me.nQty, Me.NTotalDataGridViewTextBoxColumn})
        Me.grdItem.DataMember = "Gen_AGInvItem"
        Me.grdItem.DataSource = Me.DssoDetail1
        Me.grdItem.Location = New System.Drawing.Point(3, 45)
        Me.grdItem.Name = "grdItem"
        Me.grdItem.Size = New System.Drawing.Size(575, 160)
        Me.grdItem.TabIndex = 0
        '
        'nItCode
        '
        Me.nItCode.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.nItCode.DataPropertyName = "nItCode"
        Me.nItCode.DataSource = Me.DssoDetail1
        Me.nItCode.DisplayMember = "GenAGItemMaster.cItName"
        Me.nItCode.HeaderText = "Item Name"
        Me.nItCode.MinimumWidth = 200
        Me.nItCode.Name = "nItCode"
        Me.nItCode.ValueMember = "GenAGItemMaster.nItCode"
        '
        'nRate
        '
        Me.nRate.DataPropertyName = "nRate"
        Me.nRate.HeaderText = "Rate"
        Me.nRate.Name = "nRate"
        '
        'nQty
        '
        Me.nQty.DataPropertyName = "nQty"
        Me.nQty.HeaderText = "Qty"
        Me.nQty.Name = "nQty"
        '
        'NTotalDataGridViewTextBoxColumn
        '
        Me.NTotalDataGridViewTextBoxColumn.DataPropertyName = "nTotal"
        Me.NTotalDataGridViewTextBoxColumn.HeaderText = "nTotal"
        Me.NTotalDataGridViewTextBoxColumn.Name = "NTotalDataGridViewTextBoxColumn"
        Me.NTotalDataGridViewTextBoxColumn.ReadOnly = True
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
        Me.cmbType.Location = New System.Drawing.Point(317, 364)
        Me.cmbType.Name = "cmbType"
        Me.cmbType.Size = New System.Drawing.Size(121, 23)
        Me.cmbType.TabIndex = 20
        '
        'txtBalance
        '
        Me.txtBalance.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtBalance.Location = New System.Drawing.Point(483, 432)
        Me.txtBalance.Name = "txtBalance"
        Me.txtBalance.Size = New System.Drawing.Size(95, 21)
        Me.txtBalance.TabIndex = 30
        '
        'txtReserved
        '
        Me.txtReserved.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtReserved.Location = New System.Drawing.Point(483, 410)
        Me.txtReserved.Name = "txtReserved"
        Me.txtReserved.Size = New System.Drawing.Size(95, 21)
        Me.txtReserved.TabIndex = 28
        '
        'txtOther
        '
        Me.txtOther.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtOther.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DssoDetail1, "Gen_AGInvMast.nOther", True))
        Me.txtOther.Location = New System.Drawing.Point(372, 389)
        Me.txtOther.Name = "txtOther"
        Me.txtOther.Size = New System.Drawing.Size(67, 21)
        Me.txtOther.TabIndex = 24
        '
        'txtCard
        '
        Me.txtCard.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCard.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DssoDetail1, "Gen_AGInvMast.nCredit", True))
        Me.txtCard.Location = New System.Drawing.Point(483, 388)
        Me.txtCard.Name = "txtCard"
        Me.txtCard.Size = New System.Drawing.Size(95, 21)
        Me.txtCard.TabIndex = 26
        '
        'txtCash
        '
        Me.txtCash.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCash.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DssoDetail1, "Gen_AGInvMast.nCash", True))
        Me.txtCash.Location = New System.Drawing.Point(483, 366)
        Me.txtCash.Name = "txtCash"
        Me.txtCash.Size = New System.Drawing.Size(95, 21)
        Me.txtCash.TabIndex = 22
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(423, 436)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(52, 15)
        Me.Label12.TabIndex = 29
        Me.Label12.Text = "Balance"
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(384, 413)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(91, 15)
        Me.Label11.TabIndex = 27
        Me.Label11.Text = "Cash Received"
        '
        'Label13
        '
        Me.Label13.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(333, 391)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(37, 15)
        Me.Label13.TabIndex = 23
        Me.Label13.Text = "Other"
        '
        'Label10
        '
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(441, 391)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(34, 15)
        Me.Label10.TabIndex = 25
        Me.Label10.Text = "Card"
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(440, 370)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(37, 15)
        Me.Label9.TabIndex = 21
        Me.Label9.Text = "Cash"
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(397, 280)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(39, 15)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "S. Tax"
        '
        'txtSTax
        '
        Me.txtSTax.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSTax.Location = New System.Drawing.Point(444, 277)
        Me.txtSTax.Name = "txtSTax"
        Me.txtSTax.Size = New System.Drawing.Size(31, 21)
        Me.txtSTax.TabIndex = 10
        Me.txtSTax.Text = "0"
        '
        'txtSTotal
        '
        Me.txtSTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSTotal.Enabled = False
        Me.txtSTotal.Location = New System.Drawing.Point(483, 277)
        Me.txtSTotal.Name = "txtSTotal"
        Me.txtSTotal.Size = New System.Drawing.Size(95, 21)
        Me.txtSTotal.TabIndex = 11
        '
        'cmdClear
        '
        Me.cmdClear.Location = New System.Drawing.Point(12, 388)
        Me.cmdClear.Name = "cmdClear"
        Me.cmdClear.Size = New System.Drawing.Size(123, 40)
        Me.cmdClear.TabIndex = 36
        Me.cmdClear.Text = "Clear Bill"
        Me.cmdClear.UseVisualStyleBackColor = True
        '
        'frmInvoice
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(583, 491)
        Me.Controls.Add(Me.cmdClear)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtSTax)
        Me.Controls.Add(Me.txtSTotal)
        Me.Controls.Add(Me.txtBalance)
        Me.Controls.Add(Me.txtReserved)
        Me.Controls.Add(Me.txtOther)
        Me.Controls.Add(Me.txtCard)
        Me.Controls.Add(Me.txtCash)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.cmbType)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.lblavat)
        Me.Controls.Add(Me.lblvat)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtNetAmount)
        Me.Controls.Add(Me.txtAVatPer)
        Me.Controls.Add(Me.txtDiscPer)
        Me.Controls.Add(Me.txtVatPer)
        Me.Controls.Add(Me.txtavatAmount)
        Me.Controls.Add(Me.txtVatAmt)
        Me.Controls.Add(Me.txtDisc)
        Me.Controls.Add(Me.cmbDisc)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtAftDisc)
        Me.Controls.Add(Me.txtGrossTotal)
        Me.Controls.Add(Me.txtTable)
        Me.Controls.Add(Me.grdItem)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "frmInvoice"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "INVOICE"
        CType(Me.DssoDetail1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.grdItem, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsMaterialManagement1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdExit As System.Windows.Forms.Button
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblavat As System.Windows.Forms.Label
    Friend WithEvents lblvat As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtNetAmount As System.Windows.Forms.TextBox
    Friend WithEvents txtAVatPer As System.Windows.Forms.TextBox
    Friend WithEvents txtDiscPer As System.Windows.Forms.TextBox
    Friend WithEvents txtVatPer As System.Windows.Forms.TextBox
    Friend WithEvents txtavatAmount As System.Windows.Forms.TextBox
    Friend WithEvents txtVatAmt As System.Windows.Forms.TextBox
    Friend WithEvents txtDisc As System.Windows.Forms.TextBox
    Friend WithEvents cmbDisc As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtAftDisc As System.Windows.Forms.TextBox
    Friend WithEvents txtGrossTotal As System.Windows.Forms.TextBox
    Friend WithEvents txtTable As System.Windows.Forms.TextBox
    Friend WithEvents grdItem As System.Windows.Forms.DataGridView
    Friend WithEvents DssoDetail1 As ZenraLin.DSSODetail
    Friend WithEvents Gen_AGInvItemTableAdapter1 As ZenraLin.DSSODetailTableAdapters.Gen_AGInvItemTableAdapter
    Friend WithEvents Gen_AGInvMastTableAdapter1 As ZenraLin.DSSODetailTableAdapters.Gen_AGInvMastTableAdapter
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents DsMaterialManagement1 As ZenraLin.DSMaterialManagement
    Friend WithEvents Gen_TortaLioConsumtionItemTableAdapter1 As ZenraLin.DSMaterialManagementTableAdapters.Gen_TortaLioConsumtionItemTableAdapter
    Friend WithEvents Gen_TortaLioConsumtionMastTableAdapter1 As ZenraLin.DSMaterialManagementTableAdapters.Gen_TortaLioConsumtionMastTableAdapter
    Friend WithEvents nItCode As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents nRate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents nQty As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NTotalDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cmbType As System.Windows.Forms.ComboBox
    Friend WithEvents txtBalance As System.Windows.Forms.TextBox
    Friend WithEvents txtReserved As System.Windows.Forms.TextBox
    Friend WithEvents txtOther As System.Windows.Forms.TextBox
    Friend WithEvents txtCard As System.Windows.Forms.TextBox
    Friend WithEvents txtCash As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtSTax As System.Windows.Forms.TextBox
    Friend WithEvents txtSTotal As System.Windows.Forms.TextBox
    Friend WithEvents cmdClear As System.Windows.Forms.Button
End Class
