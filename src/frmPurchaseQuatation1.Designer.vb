Partial Class frmPurchaseQuatation1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.cmdPrint = New System.Windows.Forms.Button
        Me.cmdCancle = New System.Windows.Forms.Button
        Me.cmdExit = New System.Windows.Forms.Button
        Me.cmdSave = New System.Windows.Forms.Button
        Me.txtComment = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.TxtQty = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.TxtRate = New System.Windows.Forms.TextBox
        Me.txtUnit = New System.Windows.Forms.TextBox
        Me.txtItemDesc = New System.Windows.Forms.TextBox
        Me.lblItemDisc = New System.Windows.Forms.Label
        Me.TxtDiscItem = New System.Windows.Forms.TextBox
        Me.cmbItemName = New System.Windows.Forms.ComboBox
        Me.cmdUpdate = New System.Windows.Forms.Button
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.grdItemDetail = New System.Windows.Forms.DataGrid
        Me.ContextMenu1 = New System.Windows.Forms.ContextMenu
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.frmGeneral = New System.Windows.Forms.GroupBox
        Me.cmdHeader = New System.Windows.Forms.Button
        Me.Label38 = New System.Windows.Forms.Label
        Me.txtState = New System.Windows.Forms.TextBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.txtCity = New System.Windows.Forms.TextBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.LstSalesExe = New System.Windows.Forms.ComboBox
        Me.lstContName = New System.Windows.Forms.ComboBox
        Me.txtAdd3 = New System.Windows.Forms.TextBox
        Me.txtAdd2 = New System.Windows.Forms.TextBox
        Me.txtAdd1 = New System.Windows.Forms.TextBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.lstPrtName = New System.Windows.Forms.ComboBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.cmbCurrency = New System.Windows.Forms.ComboBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtQuatDate = New System.Windows.Forms.DateTimePicker
        Me.TxtInqNo = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtRefNo = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.LblPkg = New System.Windows.Forms.Label
        Me.txtpacking = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.lblSurcharge = New System.Windows.Forms.Label
        Me.LblExcise = New System.Windows.Forms.Label
        Me.TxtSurcharge = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.txtTaxper = New System.Windows.Forms.TextBox
        Me.LblTax = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.txtExcise = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.cmbTax = New System.Windows.Forms.ComboBox
        Me.LblTransportion = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.txtTransport = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.Txtvalidity = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.txtLoadingPlace = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.TxtTransportThrough = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.LblDisc = New System.Windows.Forms.Label
        Me.txtDisc = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.cmbPayMode = New System.Windows.Forms.ComboBox
        Me.RdOther = New System.Windows.Forms.RadioButton
        Me.TxtDays = New System.Windows.Forms.TextBox
        Me.RdDays = New System.Windows.Forms.RadioButton
        Me.TBTaxandCharges = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Button10 = New System.Windows.Forms.Button
        Me.cmdRateofTax = New System.Windows.Forms.Button
        Me.cmdChgGrp = New System.Windows.Forms.Button
        Me.Label24 = New System.Windows.Forms.Label
        Me.cmbTaxGroup = New System.Windows.Forms.ComboBox
        Me.txtDiscAmt = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.txtCharges = New System.Windows.Forms.TextBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.txtNetAmt = New System.Windows.Forms.TextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.txtGrossAmt = New System.Windows.Forms.TextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.grdTax = New System.Windows.Forms.DataGrid
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button11 = New System.Windows.Forms.Button
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.txtItemDiscAmt = New System.Windows.Forms.TextBox
        Me.TabQuatCtrl = New System.Windows.Forms.TabControl
        Me.TabHead = New System.Windows.Forms.TabPage
        Me.TabItem = New System.Windows.Forms.TabPage
        Me.txtSearchItem = New System.Windows.Forms.TextBox
        Me.Label49 = New System.Windows.Forms.Label
        Me.txtCess = New System.Windows.Forms.TextBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.txtIGST = New System.Windows.Forms.TextBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.txtSGST = New System.Windows.Forms.TextBox
        Me.Label45 = New System.Windows.Forms.Label
        Me.txtCGST = New System.Windows.Forms.TextBox
        Me.Label44 = New System.Windows.Forms.Label
        Me.txtHSN = New System.Windows.Forms.TextBox
        Me.chkALL = New System.Windows.Forms.CheckBox
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.TabFooter = New System.Windows.Forms.TabPage
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.txtDis1 = New System.Windows.Forms.TextBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.txtAmt1 = New System.Windows.Forms.TextBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.txtNet = New System.Windows.Forms.TextBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.txtGross1 = New System.Windows.Forms.TextBox
        Me.Label42 = New System.Windows.Forms.Label
        Me.txtStock1 = New System.Windows.Forms.TextBox
        Me.Label50 = New System.Windows.Forms.Label
        Me.GroupBox4.SuspendLayout()
        CType(Me.grdItemDetail, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.frmGeneral.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TBTaxandCharges.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.grdTax, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabQuatCtrl.SuspendLayout()
        Me.TabHead.SuspendLayout()
        Me.TabItem.SuspendLayout()
        Me.TabFooter.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox4
        '
        Me.GroupBox4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox4.Controls.Add(Me.cmdPrint)
        Me.GroupBox4.Controls.Add(Me.cmdCancle)
        Me.GroupBox4.Controls.Add(Me.cmdExit)
        Me.GroupBox4.Controls.Add(Me.cmdSave)
        Me.GroupBox4.Location = New System.Drawing.Point(2, 371)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(911, 52)
        Me.GroupBox4.TabIndex = 2
        Me.GroupBox4.TabStop = False
        '
        'cmdPrint
        '
        Me.cmdPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdPrint.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPrint.Location = New System.Drawing.Point(392, 14)
        Me.cmdPrint.Name = "cmdPrint"
        Me.cmdPrint.Size = New System.Drawing.Size(75, 35)
        Me.cmdPrint.TabIndex = 2
        Me.cmdPrint.Text = "&Print"
        Me.ToolTip1.SetToolTip(Me.cmdPrint, "Print the Quotation ")
        '
        'cmdCancle
        '
        Me.cmdCancle.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdCancle.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancle.Location = New System.Drawing.Point(317, 14)
        Me.cmdCancle.Name = "cmdCancle"
        Me.cmdCancle.Size = New System.Drawing.Size(75, 35)
        Me.cmdCancle.TabIndex = 1
        Me.cmdCancle.Text = "&Cancle"
        Me.ToolTip1.SetToolTip(Me.cmdCancle, "Cancle the new or changes made in old Quotation ")
        '
        'cmdExit
        '
        Me.cmdExit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdExit.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExit.Location = New System.Drawing.Point(810, 14)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(74, 35)
        Me.cmdExit.TabIndex = 3
        Me.cmdExit.Text = "E&xit"
        Me.ToolTip1.SetToolTip(Me.cmdExit, "Exit from this Screen")
        '
        'cmdSave
        '
        Me.cmdSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdSave.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSave.Location = New System.Drawing.Point(7, 14)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(75, 35)
        Me.cmdSave.TabIndex = 0
        Me.cmdSave.Text = "&Save"
        Me.ToolTip1.SetToolTip(Me.cmdSave, "Save the New Quotation  or Updated information of old Quotation ")
        '
        'txtComment
        '
        Me.txtComment.Location = New System.Drawing.Point(6, 9)
        Me.txtComment.Multiline = True
        Me.txtComment.Name = "txtComment"
        Me.txtComment.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtComment.Size = New System.Drawing.Size(758, 271)
        Me.txtComment.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.txtComment, "Comment or Narration ")
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(100, 41)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(48, 18)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "Name"
        '
        'TxtQty
        '
        Me.TxtQty.Location = New System.Drawing.Point(682, 68)
        Me.TxtQty.Name = "TxtQty"
        Me.TxtQty.Size = New System.Drawing.Size(55, 25)
        Me.TxtQty.TabIndex = 9
        Me.ToolTip1.SetToolTip(Me.TxtQty, "Qty. of Item")
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(674, 40)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(67, 18)
        Me.Label10.TabIndex = 8
        Me.Label10.Text = "Qunatity"
        '
        'TxtRate
        '
        Me.TxtRate.Location = New System.Drawing.Point(592, 68)
        Me.TxtRate.Name = "TxtRate"
        Me.TxtRate.Size = New System.Drawing.Size(84, 25)
        Me.TxtRate.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.TxtRate, "Rate of Item")
        '
        'txtUnit
        '
        Me.txtUnit.Location = New System.Drawing.Point(453, 68)
        Me.txtUnit.Name = "txtUnit"
        Me.txtUnit.ReadOnly = True
        Me.txtUnit.Size = New System.Drawing.Size(63, 25)
        Me.txtUnit.TabIndex = 5
        '
        'txtItemDesc
        '
        Me.txtItemDesc.Location = New System.Drawing.Point(100, 104)
        Me.txtItemDesc.Multiline = True
        Me.txtItemDesc.Name = "txtItemDesc"
        Me.txtItemDesc.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtItemDesc.Size = New System.Drawing.Size(350, 55)
        Me.txtItemDesc.TabIndex = 15
        Me.ToolTip1.SetToolTip(Me.txtItemDesc, "Item Description")
        '
        'lblItemDisc
        '
        Me.lblItemDisc.AutoSize = True
        Me.lblItemDisc.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblItemDisc.Location = New System.Drawing.Point(738, 37)
        Me.lblItemDisc.Name = "lblItemDisc"
        Me.lblItemDisc.Size = New System.Drawing.Size(88, 18)
        Me.lblItemDisc.TabIndex = 10
        Me.lblItemDisc.Text = "Discount %"
        '
        'TxtDiscItem
        '
        Me.TxtDiscItem.Location = New System.Drawing.Point(743, 68)
        Me.TxtDiscItem.Name = "TxtDiscItem"
        Me.TxtDiscItem.Size = New System.Drawing.Size(65, 25)
        Me.TxtDiscItem.TabIndex = 11
        Me.ToolTip1.SetToolTip(Me.TxtDiscItem, "Item wise Discount if Any")
        '
        'cmbItemName
        '
        Me.cmbItemName.Location = New System.Drawing.Point(100, 67)
        Me.cmbItemName.Name = "cmbItemName"
        Me.cmbItemName.Size = New System.Drawing.Size(350, 25)
        Me.cmbItemName.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.cmbItemName, "Item Name")
        '
        'cmdUpdate
        '
        Me.cmdUpdate.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdUpdate.Location = New System.Drawing.Point(817, 118)
        Me.cmdUpdate.Name = "cmdUpdate"
        Me.cmdUpdate.Size = New System.Drawing.Size(68, 36)
        Me.cmdUpdate.TabIndex = 26
        Me.cmdUpdate.Text = "Update"
        Me.ToolTip1.SetToolTip(Me.cmdUpdate, "Update or Add item information in Item Detail")
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(611, 40)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(41, 18)
        Me.Label15.TabIndex = 6
        Me.Label15.Text = "Rate"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(461, 41)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(37, 18)
        Me.Label9.TabIndex = 4
        Me.Label9.Text = "Unit"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(9, 104)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(90, 18)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "Description"
        '
        'grdItemDetail
        '
        Me.grdItemDetail.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdItemDetail.ContextMenu = Me.ContextMenu1
        Me.grdItemDetail.DataMember = ""
        Me.grdItemDetail.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.grdItemDetail.Location = New System.Drawing.Point(9, 165)
        Me.grdItemDetail.Name = "grdItemDetail"
        Me.grdItemDetail.Size = New System.Drawing.Size(895, 60)
        Me.grdItemDetail.TabIndex = 27
        Me.ToolTip1.SetToolTip(Me.grdItemDetail, "Selected Item")
        '
        'ContextMenu1
        '
        Me.ContextMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem1})
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 0
        Me.MenuItem1.Text = "Delete"
        '
        'frmGeneral
        '
        Me.frmGeneral.Controls.Add(Me.cmdHeader)
        Me.frmGeneral.Controls.Add(Me.Label38)
        Me.frmGeneral.Controls.Add(Me.txtState)
        Me.frmGeneral.Controls.Add(Me.Label37)
        Me.frmGeneral.Controls.Add(Me.txtCity)
        Me.frmGeneral.Controls.Add(Me.Label32)
        Me.frmGeneral.Controls.Add(Me.Label34)
        Me.frmGeneral.Controls.Add(Me.LstSalesExe)
        Me.frmGeneral.Controls.Add(Me.lstContName)
        Me.frmGeneral.Controls.Add(Me.txtAdd3)
        Me.frmGeneral.Controls.Add(Me.txtAdd2)
        Me.frmGeneral.Controls.Add(Me.txtAdd1)
        Me.frmGeneral.Controls.Add(Me.Label36)
        Me.frmGeneral.Controls.Add(Me.lstPrtName)
        Me.frmGeneral.Controls.Add(Me.Label35)
        Me.frmGeneral.Controls.Add(Me.Label33)
        Me.frmGeneral.Controls.Add(Me.Label31)
        Me.frmGeneral.Controls.Add(Me.Label30)
        Me.frmGeneral.Controls.Add(Me.cmbCurrency)
        Me.frmGeneral.Controls.Add(Me.Label29)
        Me.frmGeneral.Controls.Add(Me.Label1)
        Me.frmGeneral.Controls.Add(Me.txtQuatDate)
        Me.frmGeneral.Controls.Add(Me.TxtInqNo)
        Me.frmGeneral.Controls.Add(Me.Label6)
        Me.frmGeneral.Controls.Add(Me.Label5)
        Me.frmGeneral.Controls.Add(Me.Label4)
        Me.frmGeneral.Controls.Add(Me.txtRefNo)
        Me.frmGeneral.Controls.Add(Me.Label3)
        Me.frmGeneral.Controls.Add(Me.Label2)
        Me.frmGeneral.Location = New System.Drawing.Point(1, 3)
        Me.frmGeneral.Name = "frmGeneral"
        Me.frmGeneral.Size = New System.Drawing.Size(810, 398)
        Me.frmGeneral.TabIndex = 0
        Me.frmGeneral.TabStop = False
        Me.frmGeneral.Text = "General Information"
        '
        'cmdHeader
        '
        Me.cmdHeader.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdHeader.Location = New System.Drawing.Point(771, 342)
        Me.cmdHeader.Name = "cmdHeader"
        Me.cmdHeader.Size = New System.Drawing.Size(35, 27)
        Me.cmdHeader.TabIndex = 35
        Me.cmdHeader.Text = ">>"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(222, 310)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(42, 17)
        Me.Label38.TabIndex = 34
        Me.Label38.Text = "State"
        '
        'txtState
        '
        Me.txtState.Enabled = False
        Me.txtState.Location = New System.Drawing.Point(268, 310)
        Me.txtState.Name = "txtState"
        Me.txtState.Size = New System.Drawing.Size(116, 25)
        Me.txtState.TabIndex = 33
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(56, 310)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(33, 17)
        Me.Label37.TabIndex = 32
        Me.Label37.Text = "City"
        '
        'txtCity
        '
        Me.txtCity.Enabled = False
        Me.txtCity.Location = New System.Drawing.Point(94, 310)
        Me.txtCity.Name = "txtCity"
        Me.txtCity.Size = New System.Drawing.Size(126, 25)
        Me.txtCity.TabIndex = 31
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(84, 150)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(151, 15)
        Me.Label32.TabIndex = 19
        Me.Label32.Text = "Press CTRL+N to Add new"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(518, 96)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(151, 15)
        Me.Label34.TabIndex = 21
        Me.Label34.Text = "Press CTRL+N to Add new"
        '
        'LstSalesExe
        '
        Me.LstSalesExe.Location = New System.Drawing.Point(520, 63)
        Me.LstSalesExe.Name = "LstSalesExe"
        Me.LstSalesExe.Size = New System.Drawing.Size(249, 25)
        Me.LstSalesExe.TabIndex = 30
        '
        'lstContName
        '
        Me.lstContName.Location = New System.Drawing.Point(93, 172)
        Me.lstContName.Name = "lstContName"
        Me.lstContName.Size = New System.Drawing.Size(280, 25)
        Me.lstContName.TabIndex = 29
        '
        'txtAdd3
        '
        Me.txtAdd3.Enabled = False
        Me.txtAdd3.Location = New System.Drawing.Point(94, 279)
        Me.txtAdd3.Name = "txtAdd3"
        Me.txtAdd3.Size = New System.Drawing.Size(289, 25)
        Me.txtAdd3.TabIndex = 28
        '
        'txtAdd2
        '
        Me.txtAdd2.Enabled = False
        Me.txtAdd2.Location = New System.Drawing.Point(94, 248)
        Me.txtAdd2.Name = "txtAdd2"
        Me.txtAdd2.Size = New System.Drawing.Size(289, 25)
        Me.txtAdd2.TabIndex = 27
        '
        'txtAdd1
        '
        Me.txtAdd1.Enabled = False
        Me.txtAdd1.Location = New System.Drawing.Point(94, 217)
        Me.txtAdd1.Name = "txtAdd1"
        Me.txtAdd1.Size = New System.Drawing.Size(289, 25)
        Me.txtAdd1.TabIndex = 26
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(35, 217)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(62, 17)
        Me.Label36.TabIndex = 25
        Me.Label36.Text = "Address"
        '
        'lstPrtName
        '
        Me.lstPrtName.Location = New System.Drawing.Point(93, 117)
        Me.lstPrtName.Name = "lstPrtName"
        Me.lstPrtName.Size = New System.Drawing.Size(285, 25)
        Me.lstPrtName.TabIndex = 24
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(85, 93)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(126, 15)
        Me.Label35.TabIndex = 22
        Me.Label35.Text = "Press F3 to select Inq."
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label33.ForeColor = System.Drawing.Color.RosyBrown
        Me.Label33.Location = New System.Drawing.Point(770, 62)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(37, 17)
        Me.Label33.TabIndex = 20
        Me.Label33.Text = "New"
        Me.ToolTip1.SetToolTip(Me.Label33, "Click on it to Add new Sale's Executive")
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label31.ForeColor = System.Drawing.Color.RosyBrown
        Me.Label31.Location = New System.Drawing.Point(380, 63)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(37, 17)
        Me.Label31.TabIndex = 18
        Me.Label31.Text = "New"
        Me.ToolTip1.SetToolTip(Me.Label31, "Click on it for add new Currency")
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label30.ForeColor = System.Drawing.Color.RosyBrown
        Me.Label30.Location = New System.Drawing.Point(380, 120)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(37, 17)
        Me.Label30.TabIndex = 17
        Me.Label30.Text = "New"
        Me.ToolTip1.SetToolTip(Me.Label30, "Click on it to Add new Party")
        '
        'cmbCurrency
        '
        Me.cmbCurrency.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCurrency.Location = New System.Drawing.Point(243, 60)
        Me.cmbCurrency.Name = "cmbCurrency"
        Me.cmbCurrency.Size = New System.Drawing.Size(130, 25)
        Me.cmbCurrency.TabIndex = 8
        Me.ToolTip1.SetToolTip(Me.cmbCurrency, "Currency of the Quotation ")
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(180, 63)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(68, 17)
        Me.Label29.TabIndex = 7
        Me.Label29.Text = "Currency"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(427, 66)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(87, 17)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "Prepared by"
        '
        'txtQuatDate
        '
        Me.txtQuatDate.Location = New System.Drawing.Point(93, 23)
        Me.txtQuatDate.Name = "txtQuatDate"
        Me.txtQuatDate.Size = New System.Drawing.Size(284, 25)
        Me.txtQuatDate.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.txtQuatDate, "Date of Quotation")
        '
        'TxtInqNo
        '
        Me.TxtInqNo.Location = New System.Drawing.Point(93, 60)
        Me.TxtInqNo.Name = "TxtInqNo"
        Me.TxtInqNo.Size = New System.Drawing.Size(82, 25)
        Me.TxtInqNo.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.TxtInqNo, "Inquiry no. press F3 to select Inquiry")
        Me.TxtInqNo.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(9, 63)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(77, 17)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "Inquery No"
        Me.Label6.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(3, 177)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(94, 17)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "Cont. Person"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(3, 117)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(85, 17)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "Party Name"
        '
        'txtRefNo
        '
        Me.txtRefNo.Location = New System.Drawing.Point(520, 21)
        Me.txtRefNo.Name = "txtRefNo"
        Me.txtRefNo.Size = New System.Drawing.Size(280, 25)
        Me.txtRefNo.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.txtRefNo, "Refrence i.e. verbal , telephonic etc.")
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(427, 26)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(90, 17)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Refrence No"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(50, 28)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(39, 17)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Date"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.LblPkg)
        Me.GroupBox1.Controls.Add(Me.txtpacking)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.lblSurcharge)
        Me.GroupBox1.Controls.Add(Me.LblExcise)
        Me.GroupBox1.Controls.Add(Me.TxtSurcharge)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.txtTaxper)
        Me.GroupBox1.Controls.Add(Me.LblTax)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.txtExcise)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.cmbTax)
        Me.GroupBox1.Controls.Add(Me.LblTransportion)
        Me.GroupBox1.Controls.Add(Me.Label22)
        Me.GroupBox1.Controls.Add(Me.txtTransport)
        Me.GroupBox1.Location = New System.Drawing.Point(765, 288)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(28, 91)
        Me.GroupBox1.TabIndex = 28
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Tax && Transportation Detail"
        Me.GroupBox1.Visible = False
        '
        'LblPkg
        '
        Me.LblPkg.AutoSize = True
        Me.LblPkg.Location = New System.Drawing.Point(138, 23)
        Me.LblPkg.Name = "LblPkg"
        Me.LblPkg.Size = New System.Drawing.Size(21, 17)
        Me.LblPkg.TabIndex = 31
        Me.LblPkg.Text = "%"
        '
        'txtpacking
        '
        Me.txtpacking.Location = New System.Drawing.Point(91, 18)
        Me.txtpacking.Name = "txtpacking"
        Me.txtpacking.Size = New System.Drawing.Size(48, 25)
        Me.txtpacking.TabIndex = 30
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(5, 23)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(60, 17)
        Me.Label17.TabIndex = 29
        Me.Label17.Text = "Packing"
        '
        'lblSurcharge
        '
        Me.lblSurcharge.AutoSize = True
        Me.lblSurcharge.Location = New System.Drawing.Point(762, 23)
        Me.lblSurcharge.Name = "lblSurcharge"
        Me.lblSurcharge.Size = New System.Drawing.Size(21, 17)
        Me.lblSurcharge.TabIndex = 44
        Me.lblSurcharge.Text = "%"
        '
        'LblExcise
        '
        Me.LblExcise.AutoSize = True
        Me.LblExcise.Location = New System.Drawing.Point(390, 23)
        Me.LblExcise.Name = "LblExcise"
        Me.LblExcise.Size = New System.Drawing.Size(21, 17)
        Me.LblExcise.TabIndex = 37
        Me.LblExcise.Text = "%"
        '
        'TxtSurcharge
        '
        Me.TxtSurcharge.Location = New System.Drawing.Point(712, 18)
        Me.TxtSurcharge.Name = "TxtSurcharge"
        Me.TxtSurcharge.Size = New System.Drawing.Size(46, 25)
        Me.TxtSurcharge.TabIndex = 43
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(646, 23)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(76, 17)
        Me.Label14.TabIndex = 42
        Me.Label14.Text = "Surcharge"
        '
        'txtTaxper
        '
        Me.txtTaxper.Location = New System.Drawing.Point(574, 18)
        Me.txtTaxper.Name = "txtTaxper"
        Me.txtTaxper.Size = New System.Drawing.Size(47, 25)
        Me.txtTaxper.TabIndex = 40
        '
        'LblTax
        '
        Me.LblTax.AutoSize = True
        Me.LblTax.Location = New System.Drawing.Point(618, 23)
        Me.LblTax.Name = "LblTax"
        Me.LblTax.Size = New System.Drawing.Size(21, 17)
        Me.LblTax.TabIndex = 41
        Me.LblTax.Text = "%"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(419, 23)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(30, 17)
        Me.Label12.TabIndex = 38
        Me.Label12.Text = "Tax"
        '
        'txtExcise
        '
        Me.txtExcise.Location = New System.Drawing.Point(342, 18)
        Me.txtExcise.Name = "txtExcise"
        Me.txtExcise.Size = New System.Drawing.Size(48, 25)
        Me.txtExcise.TabIndex = 36
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(300, 23)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(52, 17)
        Me.Label11.TabIndex = 35
        Me.Label11.Text = "Excise"
        '
        'cmbTax
        '
        Me.cmbTax.Location = New System.Drawing.Point(449, 18)
        Me.cmbTax.Name = "cmbTax"
        Me.cmbTax.Size = New System.Drawing.Size(125, 25)
        Me.cmbTax.TabIndex = 39
        '
        'LblTransportion
        '
        Me.LblTransportion.AutoSize = True
        Me.LblTransportion.Location = New System.Drawing.Point(93, 41)
        Me.LblTransportion.Name = "LblTransportion"
        Me.LblTransportion.Size = New System.Drawing.Size(21, 17)
        Me.LblTransportion.TabIndex = 47
        Me.LblTransportion.Text = "%"
        Me.LblTransportion.Visible = False
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(-47, 41)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(101, 17)
        Me.Label22.TabIndex = 45
        Me.Label22.Text = "Transportation"
        Me.Label22.Visible = False
        '
        'txtTransport
        '
        Me.txtTransport.Location = New System.Drawing.Point(47, 41)
        Me.txtTransport.Name = "txtTransport"
        Me.txtTransport.Size = New System.Drawing.Size(47, 25)
        Me.txtTransport.TabIndex = 46
        Me.txtTransport.Visible = False
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(719, 19)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(42, 18)
        Me.Label20.TabIndex = 9
        Me.Label20.Text = "Days"
        '
        'Txtvalidity
        '
        Me.Txtvalidity.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txtvalidity.Location = New System.Drawing.Point(663, 15)
        Me.Txtvalidity.Name = "Txtvalidity"
        Me.Txtvalidity.Size = New System.Drawing.Size(47, 25)
        Me.Txtvalidity.TabIndex = 8
        Me.ToolTip1.SetToolTip(Me.Txtvalidity, "Validity")
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(605, 19)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(57, 18)
        Me.Label13.TabIndex = 7
        Me.Label13.Text = "Validity"
        '
        'txtLoadingPlace
        '
        Me.txtLoadingPlace.Location = New System.Drawing.Point(131, 168)
        Me.txtLoadingPlace.Multiline = True
        Me.txtLoadingPlace.Name = "txtLoadingPlace"
        Me.txtLoadingPlace.Size = New System.Drawing.Size(376, 90)
        Me.txtLoadingPlace.TabIndex = 10
        Me.ToolTip1.SetToolTip(Me.txtLoadingPlace, "Delevery Place")
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(19, 168)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(114, 18)
        Me.Label18.TabIndex = 9
        Me.Label18.Text = "Delevery place"
        '
        'TxtTransportThrough
        '
        Me.TxtTransportThrough.Location = New System.Drawing.Point(131, 62)
        Me.TxtTransportThrough.Multiline = True
        Me.TxtTransportThrough.Name = "TxtTransportThrough"
        Me.TxtTransportThrough.Size = New System.Drawing.Size(376, 99)
        Me.TxtTransportThrough.TabIndex = 8
        Me.ToolTip1.SetToolTip(Me.TxtTransportThrough, "Transpoter Name or Transportation Method")
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(9, 64)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(132, 18)
        Me.Label16.TabIndex = 7
        Me.Label16.Text = "Transport Trough"
        '
        'LblDisc
        '
        Me.LblDisc.AutoSize = True
        Me.LblDisc.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDisc.Location = New System.Drawing.Point(126, 19)
        Me.LblDisc.Name = "LblDisc"
        Me.LblDisc.Size = New System.Drawing.Size(21, 18)
        Me.LblDisc.TabIndex = 2
        Me.LblDisc.Text = "%"
        '
        'txtDisc
        '
        Me.txtDisc.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDisc.Location = New System.Drawing.Point(75, 13)
        Me.txtDisc.Name = "txtDisc"
        Me.txtDisc.Size = New System.Drawing.Size(47, 29)
        Me.txtDisc.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.txtDisc, "Discount in Quatation ")
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(3, 19)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(71, 18)
        Me.Label19.TabIndex = 0
        Me.Label19.Text = "Discount"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label21)
        Me.GroupBox2.Controls.Add(Me.cmbPayMode)
        Me.GroupBox2.Controls.Add(Me.RdOther)
        Me.GroupBox2.Controls.Add(Me.TxtDays)
        Me.GroupBox2.Controls.Add(Me.RdDays)
        Me.GroupBox2.Controls.Add(Me.txtLoadingPlace)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.TxtTransportThrough)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Location = New System.Drawing.Point(0, 8)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(777, 271)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(14, 26)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(68, 18)
        Me.Label21.TabIndex = 2
        Me.Label21.Text = "Payment"
        '
        'cmbPayMode
        '
        Me.cmbPayMode.Location = New System.Drawing.Point(297, 21)
        Me.cmbPayMode.Name = "cmbPayMode"
        Me.cmbPayMode.Size = New System.Drawing.Size(210, 25)
        Me.cmbPayMode.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.cmbPayMode, "Payment Condition")
        '
        'RdOther
        '
        Me.RdOther.AutoSize = True
        Me.RdOther.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RdOther.Location = New System.Drawing.Point(224, 23)
        Me.RdOther.Name = "RdOther"
        Me.RdOther.Size = New System.Drawing.Size(70, 22)
        Me.RdOther.TabIndex = 5
        Me.RdOther.Text = "Other"
        Me.ToolTip1.SetToolTip(Me.RdOther, "Other Payment Condition")
        '
        'TxtDays
        '
        Me.TxtDays.Location = New System.Drawing.Point(168, 22)
        Me.TxtDays.Name = "TxtDays"
        Me.TxtDays.Size = New System.Drawing.Size(45, 25)
        Me.TxtDays.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.TxtDays, "Payment Days")
        '
        'RdDays
        '
        Me.RdDays.AutoSize = True
        Me.RdDays.Checked = True
        Me.RdDays.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RdDays.Location = New System.Drawing.Point(97, 23)
        Me.RdDays.Name = "RdDays"
        Me.RdDays.Size = New System.Drawing.Size(63, 22)
        Me.RdDays.TabIndex = 3
        Me.RdDays.TabStop = True
        Me.RdDays.Text = "Days"
        Me.ToolTip1.SetToolTip(Me.RdDays, "Payment condition")
        '
        'TBTaxandCharges
        '
        Me.TBTaxandCharges.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TBTaxandCharges.Controls.Add(Me.TabPage1)
        Me.TBTaxandCharges.Controls.Add(Me.TabPage2)
        Me.TBTaxandCharges.Controls.Add(Me.TabPage3)
        Me.TBTaxandCharges.Location = New System.Drawing.Point(2, 5)
        Me.TBTaxandCharges.Multiline = True
        Me.TBTaxandCharges.Name = "TBTaxandCharges"
        Me.TBTaxandCharges.SelectedIndex = 0
        Me.TBTaxandCharges.Size = New System.Drawing.Size(893, 358)
        Me.TBTaxandCharges.TabIndex = 3
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Button10)
        Me.TabPage1.Controls.Add(Me.cmdRateofTax)
        Me.TabPage1.Controls.Add(Me.cmdChgGrp)
        Me.TabPage1.Controls.Add(Me.Label24)
        Me.TabPage1.Controls.Add(Me.cmbTaxGroup)
        Me.TabPage1.Controls.Add(Me.LblDisc)
        Me.TabPage1.Controls.Add(Me.txtDisc)
        Me.TabPage1.Controls.Add(Me.Label19)
        Me.TabPage1.Controls.Add(Me.Txtvalidity)
        Me.TabPage1.Controls.Add(Me.Label13)
        Me.TabPage1.Controls.Add(Me.Label20)
        Me.TabPage1.Controls.Add(Me.txtDiscAmt)
        Me.TabPage1.Controls.Add(Me.Label28)
        Me.TabPage1.Controls.Add(Me.txtCharges)
        Me.TabPage1.Controls.Add(Me.Label27)
        Me.TabPage1.Controls.Add(Me.txtNetAmt)
        Me.TabPage1.Controls.Add(Me.Label26)
        Me.TabPage1.Controls.Add(Me.txtGrossAmt)
        Me.TabPage1.Controls.Add(Me.Label25)
        Me.TabPage1.Controls.Add(Me.grdTax)
        Me.TabPage1.Location = New System.Drawing.Point(4, 26)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(885, 328)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Charges"
        '
        'Button10
        '
        Me.Button10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.Location = New System.Drawing.Point(738, 319)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(35, 27)
        Me.Button10.TabIndex = 84
        Me.Button10.Text = ">>"
        '
        'cmdRateofTax
        '
        Me.cmdRateofTax.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRateofTax.Location = New System.Drawing.Point(447, 10)
        Me.cmdRateofTax.Name = "cmdRateofTax"
        Me.cmdRateofTax.Size = New System.Drawing.Size(149, 36)
        Me.cmdRateofTax.TabIndex = 6
        Me.cmdRateofTax.Text = "Change Rate of Tax"
        Me.ToolTip1.SetToolTip(Me.cmdRateofTax, "Change the Rate of Tax for any Tax Selected")
        '
        'cmdChgGrp
        '
        Me.cmdChgGrp.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdChgGrp.Location = New System.Drawing.Point(327, 10)
        Me.cmdChgGrp.Name = "cmdChgGrp"
        Me.cmdChgGrp.Size = New System.Drawing.Size(121, 38)
        Me.cmdChgGrp.TabIndex = 5
        Me.cmdChgGrp.Text = "Change Grp"
        Me.ToolTip1.SetToolTip(Me.cmdChgGrp, "Change the Group ")
        Me.cmdChgGrp.Visible = False
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(149, 19)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(75, 18)
        Me.Label24.TabIndex = 3
        Me.Label24.Text = "Taxgroup"
        '
        'cmbTaxGroup
        '
        Me.cmbTaxGroup.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTaxGroup.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTaxGroup.Location = New System.Drawing.Point(224, 14)
        Me.cmbTaxGroup.Name = "cmbTaxGroup"
        Me.cmbTaxGroup.Size = New System.Drawing.Size(124, 25)
        Me.cmbTaxGroup.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.cmbTaxGroup, "Tax Group for Tax of Quotation ")
        '
        'txtDiscAmt
        '
        Me.txtDiscAmt.Enabled = False
        Me.txtDiscAmt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDiscAmt.Location = New System.Drawing.Point(266, 278)
        Me.txtDiscAmt.Name = "txtDiscAmt"
        Me.txtDiscAmt.ReadOnly = True
        Me.txtDiscAmt.Size = New System.Drawing.Size(89, 25)
        Me.txtDiscAmt.TabIndex = 83
        Me.txtDiscAmt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(203, 278)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(71, 18)
        Me.Label28.TabIndex = 82
        Me.Label28.Text = "Discount"
        '
        'txtCharges
        '
        Me.txtCharges.Enabled = False
        Me.txtCharges.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCharges.Location = New System.Drawing.Point(495, 278)
        Me.txtCharges.Name = "txtCharges"
        Me.txtCharges.ReadOnly = True
        Me.txtCharges.Size = New System.Drawing.Size(91, 25)
        Me.txtCharges.TabIndex = 80
        Me.txtCharges.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(355, 278)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(153, 18)
        Me.Label27.TabIndex = 79
        Me.Label27.Text = "Tax/Charges Amount"
        '
        'txtNetAmt
        '
        Me.txtNetAmt.Enabled = False
        Me.txtNetAmt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNetAmt.Location = New System.Drawing.Point(663, 278)
        Me.txtNetAmt.Name = "txtNetAmt"
        Me.txtNetAmt.ReadOnly = True
        Me.txtNetAmt.Size = New System.Drawing.Size(101, 25)
        Me.txtNetAmt.TabIndex = 78
        Me.txtNetAmt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(588, 278)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(89, 18)
        Me.Label26.TabIndex = 77
        Me.Label26.Text = "Net Amount"
        '
        'txtGrossAmt
        '
        Me.txtGrossAmt.Enabled = False
        Me.txtGrossAmt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGrossAmt.Location = New System.Drawing.Point(96, 278)
        Me.txtGrossAmt.Name = "txtGrossAmt"
        Me.txtGrossAmt.ReadOnly = True
        Me.txtGrossAmt.Size = New System.Drawing.Size(101, 25)
        Me.txtGrossAmt.TabIndex = 76
        Me.txtGrossAmt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(0, 278)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(107, 18)
        Me.Label25.TabIndex = 75
        Me.Label25.Text = "Gross Amount"
        '
        'grdTax
        '
        Me.grdTax.DataMember = ""
        Me.grdTax.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdTax.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.grdTax.Location = New System.Drawing.Point(9, 62)
        Me.grdTax.Name = "grdTax"
        Me.grdTax.Size = New System.Drawing.Size(859, 205)
        Me.grdTax.TabIndex = 10
        Me.ToolTip1.SetToolTip(Me.grdTax, "Tax apply for the Quotation ")
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Button7)
        Me.TabPage2.Controls.Add(Me.Button8)
        Me.TabPage2.Controls.Add(Me.GroupBox2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 26)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(885, 328)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Payment-Transportation"
        '
        'Button7
        '
        Me.Button7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.Location = New System.Drawing.Point(728, 287)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(35, 27)
        Me.Button7.TabIndex = 46
        Me.Button7.Text = "<<"
        '
        'Button8
        '
        Me.Button8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.Location = New System.Drawing.Point(691, 287)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(35, 27)
        Me.Button8.TabIndex = 45
        Me.Button8.Text = ">>"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Button9)
        Me.TabPage3.Controls.Add(Me.Button11)
        Me.TabPage3.Controls.Add(Me.Label23)
        Me.TabPage3.Controls.Add(Me.txtComment)
        Me.TabPage3.Controls.Add(Me.Label43)
        Me.TabPage3.Location = New System.Drawing.Point(4, 26)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(885, 328)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Comment"
        '
        'Button9
        '
        Me.Button9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.Location = New System.Drawing.Point(740, 289)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(35, 27)
        Me.Button9.TabIndex = 74
        Me.Button9.Text = "<<"
        '
        'Button11
        '
        Me.Button11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.Location = New System.Drawing.Point(703, 289)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(35, 27)
        Me.Button11.TabIndex = 73
        Me.Button11.Text = ">>"
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(8, 292)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(683, 23)
        Me.Label23.TabIndex = 72
        Me.Label23.Text = "Press F3 to Select Narration from Naration file"
        Me.Label23.Visible = False
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(9, 288)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(683, 23)
        Me.Label43.TabIndex = 72
        Me.Label43.Text = "Press F3 to Select Narration from Naration file"
        '
        'txtItemDiscAmt
        '
        Me.txtItemDiscAmt.Location = New System.Drawing.Point(823, 68)
        Me.txtItemDiscAmt.Name = "txtItemDiscAmt"
        Me.txtItemDiscAmt.Size = New System.Drawing.Size(74, 25)
        Me.txtItemDiscAmt.TabIndex = 13
        Me.ToolTip1.SetToolTip(Me.txtItemDiscAmt, "Item wise Discount if Any")
        Me.txtItemDiscAmt.Visible = False
        '
        'TabQuatCtrl
        '
        Me.TabQuatCtrl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabQuatCtrl.Controls.Add(Me.TabHead)
        Me.TabQuatCtrl.Controls.Add(Me.TabItem)
        Me.TabQuatCtrl.Controls.Add(Me.TabFooter)
        Me.TabQuatCtrl.Location = New System.Drawing.Point(0, 0)
        Me.TabQuatCtrl.Name = "TabQuatCtrl"
        Me.TabQuatCtrl.SelectedIndex = 0
        Me.TabQuatCtrl.Size = New System.Drawing.Size(923, 324)
        Me.TabQuatCtrl.TabIndex = 0
        '
        'TabHead
        '
        Me.TabHead.Controls.Add(Me.frmGeneral)
        Me.TabHead.Location = New System.Drawing.Point(4, 26)
        Me.TabHead.Name = "TabHead"
        Me.TabHead.Size = New System.Drawing.Size(915, 294)
        Me.TabHead.TabIndex = 0
        Me.TabHead.Text = "Header"
        Me.TabHead.UseVisualStyleBackColor = True
        '
        'TabItem
        '
        Me.TabItem.Controls.Add(Me.txtStock1)
        Me.TabItem.Controls.Add(Me.Label50)
        Me.TabItem.Controls.Add(Me.txtSearchItem)
        Me.TabItem.Controls.Add(Me.Label49)
        Me.TabItem.Controls.Add(Me.txtCess)
        Me.TabItem.Controls.Add(Me.Label48)
        Me.TabItem.Controls.Add(Me.txtItemDiscAmt)
        Me.TabItem.Controls.Add(Me.Label47)
        Me.TabItem.Controls.Add(Me.txtIGST)
        Me.TabItem.Controls.Add(Me.Label46)
        Me.TabItem.Controls.Add(Me.txtSGST)
        Me.TabItem.Controls.Add(Me.Label45)
        Me.TabItem.Controls.Add(Me.txtCGST)
        Me.TabItem.Controls.Add(Me.Label44)
        Me.TabItem.Controls.Add(Me.txtHSN)
        Me.TabItem.Controls.Add(Me.chkALL)
        Me.TabItem.Controls.Add(Me.Button4)
        Me.TabItem.Controls.Add(Me.Button3)
        Me.TabItem.Controls.Add(Me.cmdUpdate)
        Me.TabItem.Controls.Add(Me.Label15)
        Me.TabItem.Controls.Add(Me.Label7)
        Me.TabItem.Controls.Add(Me.TxtQty)
        Me.TabItem.Controls.Add(Me.Label10)
        Me.TabItem.Controls.Add(Me.TxtRate)
        Me.TabItem.Controls.Add(Me.txtUnit)
        Me.TabItem.Controls.Add(Me.txtItemDesc)
        Me.TabItem.Controls.Add(Me.lblItemDisc)
        Me.TabItem.Controls.Add(Me.TxtDiscItem)
        Me.TabItem.Controls.Add(Me.cmbItemName)
        Me.TabItem.Controls.Add(Me.Label9)
        Me.TabItem.Controls.Add(Me.Label8)
        Me.TabItem.Controls.Add(Me.grdItemDetail)
        Me.TabItem.Location = New System.Drawing.Point(4, 26)
        Me.TabItem.Name = "TabItem"
        Me.TabItem.Size = New System.Drawing.Size(915, 294)
        Me.TabItem.TabIndex = 1
        Me.TabItem.Text = "Item Detail"
        Me.TabItem.UseVisualStyleBackColor = True
        '
        'txtSearchItem
        '
        Me.txtSearchItem.Location = New System.Drawing.Point(150, 37)
        Me.txtSearchItem.Name = "txtSearchItem"
        Me.txtSearchItem.Size = New System.Drawing.Size(300, 25)
        Me.txtSearchItem.TabIndex = 1
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(743, 105)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(57, 18)
        Me.Label49.TabIndex = 24
        Me.Label49.Text = "Cess%"
        '
        'txtCess
        '
        Me.txtCess.Location = New System.Drawing.Point(741, 129)
        Me.txtCess.Name = "txtCess"
        Me.txtCess.Size = New System.Drawing.Size(53, 25)
        Me.txtCess.TabIndex = 25
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(812, 40)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(100, 18)
        Me.Label48.TabIndex = 12
        Me.Label48.Text = "Discount Amt"
        Me.Label48.Visible = False
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(685, 105)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(57, 18)
        Me.Label47.TabIndex = 22
        Me.Label47.Text = "IGST%"
        '
        'txtIGST
        '
        Me.txtIGST.Location = New System.Drawing.Point(682, 129)
        Me.txtIGST.Name = "txtIGST"
        Me.txtIGST.Size = New System.Drawing.Size(54, 25)
        Me.txtIGST.TabIndex = 23
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(624, 107)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(63, 18)
        Me.Label46.TabIndex = 20
        Me.Label46.Text = "SGST%"
        '
        'txtSGST
        '
        Me.txtSGST.Location = New System.Drawing.Point(628, 130)
        Me.txtSGST.Name = "txtSGST"
        Me.txtSGST.Size = New System.Drawing.Size(53, 25)
        Me.txtSGST.TabIndex = 21
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(570, 107)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(64, 18)
        Me.Label45.TabIndex = 18
        Me.Label45.Text = "CGST%"
        '
        'txtCGST
        '
        Me.txtCGST.Location = New System.Drawing.Point(572, 130)
        Me.txtCGST.Name = "txtCGST"
        Me.txtCGST.Size = New System.Drawing.Size(53, 25)
        Me.txtCGST.TabIndex = 19
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(482, 108)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(40, 18)
        Me.Label44.TabIndex = 16
        Me.Label44.Text = "HSN"
        '
        'txtHSN
        '
        Me.txtHSN.Location = New System.Drawing.Point(458, 130)
        Me.txtHSN.Name = "txtHSN"
        Me.txtHSN.Size = New System.Drawing.Size(107, 25)
        Me.txtHSN.TabIndex = 17
        '
        'chkALL
        '
        Me.chkALL.AutoSize = True
        Me.chkALL.Location = New System.Drawing.Point(9, 69)
        Me.chkALL.Name = "chkALL"
        Me.chkALL.Size = New System.Drawing.Size(77, 21)
        Me.chkALL.TabIndex = 2
        Me.chkALL.Text = "All Item"
        Me.chkALL.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Location = New System.Drawing.Point(859, 233)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(35, 27)
        Me.Button4.TabIndex = 28
        Me.Button4.Text = "<<"
        '
        'Button3
        '
        Me.Button3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(824, 233)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(35, 27)
        Me.Button3.TabIndex = 27
        Me.Button3.Text = ">>"
        '
        'TabFooter
        '
        Me.TabFooter.Controls.Add(Me.Button5)
        Me.TabFooter.Controls.Add(Me.Button6)
        Me.TabFooter.Controls.Add(Me.TBTaxandCharges)
        Me.TabFooter.Location = New System.Drawing.Point(4, 26)
        Me.TabFooter.Name = "TabFooter"
        Me.TabFooter.Size = New System.Drawing.Size(896, 417)
        Me.TabFooter.TabIndex = 2
        Me.TabFooter.Text = "Footer"
        Me.TabFooter.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.Location = New System.Drawing.Point(775, 377)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(35, 27)
        Me.Button5.TabIndex = 42
        Me.Button5.Text = "<<"
        '
        'Button6
        '
        Me.Button6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.Location = New System.Drawing.Point(740, 377)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(35, 27)
        Me.Button6.TabIndex = 41
        Me.Button6.Text = ">>"
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Controls.Add(Me.txtDis1)
        Me.GroupBox3.Controls.Add(Me.Label39)
        Me.GroupBox3.Controls.Add(Me.txtAmt1)
        Me.GroupBox3.Controls.Add(Me.Label40)
        Me.GroupBox3.Controls.Add(Me.txtNet)
        Me.GroupBox3.Controls.Add(Me.Label41)
        Me.GroupBox3.Controls.Add(Me.txtGross1)
        Me.GroupBox3.Controls.Add(Me.Label42)
        Me.GroupBox3.Location = New System.Drawing.Point(2, 321)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(916, 54)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        '
        'txtDis1
        '
        Me.txtDis1.Enabled = False
        Me.txtDis1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDis1.Location = New System.Drawing.Point(272, 15)
        Me.txtDis1.Name = "txtDis1"
        Me.txtDis1.ReadOnly = True
        Me.txtDis1.Size = New System.Drawing.Size(101, 25)
        Me.txtDis1.TabIndex = 3
        Me.txtDis1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(206, 18)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(71, 18)
        Me.Label39.TabIndex = 2
        Me.Label39.Text = "Discount"
        '
        'txtAmt1
        '
        Me.txtAmt1.Enabled = False
        Me.txtAmt1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAmt1.Location = New System.Drawing.Point(521, 15)
        Me.txtAmt1.Name = "txtAmt1"
        Me.txtAmt1.ReadOnly = True
        Me.txtAmt1.Size = New System.Drawing.Size(102, 25)
        Me.txtAmt1.TabIndex = 5
        Me.txtAmt1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(378, 18)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(153, 18)
        Me.Label40.TabIndex = 4
        Me.Label40.Text = "Tax/Charges Amount"
        '
        'txtNet
        '
        Me.txtNet.Enabled = False
        Me.txtNet.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNet.Location = New System.Drawing.Point(712, 15)
        Me.txtNet.Name = "txtNet"
        Me.txtNet.ReadOnly = True
        Me.txtNet.Size = New System.Drawing.Size(101, 25)
        Me.txtNet.TabIndex = 7
        Me.txtNet.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(625, 18)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(89, 18)
        Me.Label41.TabIndex = 6
        Me.Label41.Text = "Net Amount"
        '
        'txtGross1
        '
        Me.txtGross1.Enabled = False
        Me.txtGross1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGross1.Location = New System.Drawing.Point(103, 15)
        Me.txtGross1.Name = "txtGross1"
        Me.txtGross1.ReadOnly = True
        Me.txtGross1.Size = New System.Drawing.Size(101, 25)
        Me.txtGross1.TabIndex = 1
        Me.txtGross1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(5, 18)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(107, 18)
        Me.Label42.TabIndex = 0
        Me.Label42.Text = "Gross Amount"
        '
        'txtStock1
        '
        Me.txtStock1.Location = New System.Drawing.Point(522, 67)
        Me.txtStock1.Name = "txtStock1"
        Me.txtStock1.ReadOnly = True
        Me.txtStock1.Size = New System.Drawing.Size(63, 25)
        Me.txtStock1.TabIndex = 30
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(530, 40)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(48, 18)
        Me.Label50.TabIndex = 29
        Me.Label50.Text = "Stock"
        '
        'frmPurchaseQuatation1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(7, 18)
        Me.ClientSize = New System.Drawing.Size(923, 429)
        Me.Controls.Add(Me.TabQuatCtrl)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.Name = "frmPurchaseQuatation1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Purchase Order"
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.grdItemDetail, System.ComponentModel.ISupportInitialize).EndInit()
        Me.frmGeneral.ResumeLayout(False)
        Me.frmGeneral.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TBTaxandCharges.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.grdTax, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabQuatCtrl.ResumeLayout(False)
        Me.TabHead.ResumeLayout(False)
        Me.TabItem.ResumeLayout(False)
        Me.TabItem.PerformLayout()
        Me.TabFooter.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
