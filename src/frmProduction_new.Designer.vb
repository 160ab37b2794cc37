Partial Class frmProduction_new
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtAddTotalMatReq As System.Windows.Forms.TextBox
    Friend WithEvents txtAddItemUnit As System.Windows.Forms.TextBox
    Friend WithEvents cmbAddMaterialName As System.Windows.Forms.ComboBox
    Friend WithEvents txtAddPerUnit As System.Windows.Forms.TextBox
    Friend WithEvents ContextMenu1 As System.Windows.Forms.ContextMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents cmdIndent As System.Windows.Forms.Button
    Friend WithEvents txtJobNo As System.Windows.Forms.TextBox
    Friend WithEvents cmdJob As System.Windows.Forms.Button
    Friend WithEvents SqlSelectCommand3 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand3 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand3 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand3 As System.Data.SqlClient.SqlCommand
    Friend WithEvents adpPurConsum As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand4 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand4 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand4 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand4 As System.Data.SqlClient.SqlCommand
    Friend WithEvents adpProPackQty As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand5 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand5 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand5 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand5 As System.Data.SqlClient.SqlCommand
    Friend WithEvents adpMatinfo_pack As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents cmbInAlterMaterial As System.Windows.Forms.ComboBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtInAlterUnit As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents cmbAlterNameItem As System.Windows.Forms.ComboBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents txtAltUnit As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents txtAlterNateStock As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents cmdAlternateMaterial As System.Windows.Forms.Button
    Friend WithEvents txtInPerUnit As System.Windows.Forms.TextBox
    Friend WithEvents txtAlterIssue As System.Windows.Forms.TextBox
    Friend WithEvents txtAlterPerUnit As System.Windows.Forms.TextBox
    Friend WithEvents txtInTotalReq As System.Windows.Forms.TextBox
    Friend WithEvents txtAlterTotalRequired As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents txtInAlteShortage As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents txtInAltIssue As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents txtInAlterProcess As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtInAltShortageFor As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents txtAltShortageFor As System.Windows.Forms.TextBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents rdAllItem As System.Windows.Forms.RadioButton
    Friend WithEvents rdBaseOnident As System.Windows.Forms.RadioButton
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents ProductionOrder1 As ZenraLin.ProductionOrder
    Friend WithEvents txtComment As System.Windows.Forms.TextBox
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.rdBaseOnident = New System.Windows.Forms.RadioButton
        Me.rdAllItem = New System.Windows.Forms.RadioButton
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtIndent = New System.Windows.Forms.TextBox
        Me.cmdIndent = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.txtJobNo = New System.Windows.Forms.TextBox
        Me.cmdJob = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtOrderNo = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.dtpDate = New System.Windows.Forms.DateTimePicker
        Me.Label9 = New System.Windows.Forms.Label
        Me.cmbFactory = New System.Windows.Forms.ComboBox
        Me.lstFactory = New System.Windows.Forms.ListBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.txtComment = New System.Windows.Forms.TextBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.cmbItemCode = New System.Windows.Forms.ComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtDesc = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtUnit = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtQty = New System.Windows.Forms.TextBox
        Me.cmdUPD = New System.Windows.Forms.Button
        Me.grdItemDetail = New System.Windows.Forms.DataGrid
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.grdMaterialItem = New System.Windows.Forms.DataGrid
        Me.ContextMenu1 = New System.Windows.Forms.ContextMenu
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Label10 = New System.Windows.Forms.Label
        Me.cmbAddMaterialName = New System.Windows.Forms.ComboBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtAddItemUnit = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.txtAddPerUnit = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.txtAddTotalMatReq = New System.Windows.Forms.TextBox
        Me.cmdAddExtraMaterial = New System.Windows.Forms.Button
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.Label16 = New System.Windows.Forms.Label
        Me.cmbInAlterMaterial = New System.Windows.Forms.ComboBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.txtInAlterProcess = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.txtInAlterUnit = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.txtInPerUnit = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.txtInTotalReq = New System.Windows.Forms.TextBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.txtInAltIssue = New System.Windows.Forms.TextBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.txtInAlteShortage = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.txtInAltShortageFor = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.cmbAlterNameItem = New System.Windows.Forms.ComboBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.txtAltUnit = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.txtAlterNateStock = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.txtAlterIssue = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.txtAlterPerUnit = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.txtAlterTotalRequired = New System.Windows.Forms.TextBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.txtAltShortageFor = New System.Windows.Forms.TextBox
        Me.cmdAlternateMaterial = New System.Windows.Forms.Button
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.cmdSave = New System.Windows.Forms.Button
        Me.cmdPrint = New System.Windows.Forms.Button
        Me.cmdExit = New System.Windows.Forms.Button
        Me.ProductionOrder1 = New ZenraLin.ProductionOrder
        Me.SqlConn = New System.Data.SqlClient.SqlConnection
        Me.SqlSelectCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlDeleteCommand1 = New System.Data.SqlClient.SqlCommand
        Me.adpMatInfo = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlSelectCommand3 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand3 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand3 = New System.Data.SqlClient.SqlCommand
        Me.SqlDeleteCommand3 = New System.Data.SqlClient.SqlCommand
        Me.adpPurConsum = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlSelectCommand4 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand4 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand4 = New System.Data.SqlClient.SqlCommand
        Me.SqlDeleteCommand4 = New System.Data.SqlClient.SqlCommand
        Me.adpProPackQty = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlSelectCommand5 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand5 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand5 = New System.Data.SqlClient.SqlCommand
        Me.SqlDeleteCommand5 = New System.Data.SqlClient.SqlCommand
        Me.adpMatinfo_pack = New System.Data.SqlClient.SqlDataAdapter
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.grdItemDetail, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.grdMaterialItem, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.ProductionOrder1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.rdBaseOnident)
        Me.GroupBox1.Controls.Add(Me.rdAllItem)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.txtIndent)
        Me.GroupBox1.Controls.Add(Me.cmdIndent)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label33)
        Me.GroupBox1.Controls.Add(Me.txtJobNo)
        Me.GroupBox1.Controls.Add(Me.cmdJob)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.txtOrderNo)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.dtpDate)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.cmbFactory)
        Me.GroupBox1.Controls.Add(Me.lstFactory)
        Me.GroupBox1.Controls.Add(Me.Label34)
        Me.GroupBox1.Controls.Add(Me.txtComment)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(984, 108)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Production Order"
        '
        'rdBaseOnident
        '
        Me.rdBaseOnident.AutoSize = True
        Me.rdBaseOnident.Location = New System.Drawing.Point(12, 22)
        Me.rdBaseOnident.Name = "rdBaseOnident"
        Me.rdBaseOnident.Size = New System.Drawing.Size(118, 22)
        Me.rdBaseOnident.TabIndex = 0
        Me.rdBaseOnident.Text = "Based on Indent"
        '
        'rdAllItem
        '
        Me.rdAllItem.AutoSize = True
        Me.rdAllItem.Location = New System.Drawing.Point(140, 22)
        Me.rdAllItem.Name = "rdAllItem"
        Me.rdAllItem.Size = New System.Drawing.Size(70, 22)
        Me.rdAllItem.TabIndex = 1
        Me.rdAllItem.Text = "All Item"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(226, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(70, 18)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Indent No."
        '
        'txtIndent
        '
        Me.txtIndent.Location = New System.Drawing.Point(300, 21)
        Me.txtIndent.Name = "txtIndent"
        Me.txtIndent.Size = New System.Drawing.Size(90, 25)
        Me.txtIndent.TabIndex = 3
        '
        'cmdIndent
        '
        Me.cmdIndent.Location = New System.Drawing.Point(394, 20)
        Me.cmdIndent.Name = "cmdIndent"
        Me.cmdIndent.Size = New System.Drawing.Size(40, 27)
        Me.cmdIndent.TabIndex = 4
        Me.cmdIndent.Text = "F3"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(296, 48)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(170, 18)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "(F3 : Pending Indent)"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(456, 25)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(52, 18)
        Me.Label33.TabIndex = 6
        Me.Label33.Text = "Job No."
        '
        'txtJobNo
        '
        Me.txtJobNo.Location = New System.Drawing.Point(512, 21)
        Me.txtJobNo.Name = "txtJobNo"
        Me.txtJobNo.Size = New System.Drawing.Size(90, 25)
        Me.txtJobNo.TabIndex = 7
        '
        'cmdJob
        '
        Me.cmdJob.Location = New System.Drawing.Point(606, 20)
        Me.cmdJob.Name = "cmdJob"
        Me.cmdJob.Size = New System.Drawing.Size(50, 27)
        Me.cmdJob.TabIndex = 8
        Me.cmdJob.Text = "&Job"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(676, 25)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 18)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Ref. No."
        '
        'txtOrderNo
        '
        Me.txtOrderNo.Location = New System.Drawing.Point(740, 21)
        Me.txtOrderNo.Name = "txtOrderNo"
        Me.txtOrderNo.Size = New System.Drawing.Size(232, 25)
        Me.txtOrderNo.TabIndex = 10
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 75)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(36, 18)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "Date"
        '
        'dtpDate
        '
        Me.dtpDate.CustomFormat = "dd/MM/yyyy"
        Me.dtpDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDate.Location = New System.Drawing.Point(60, 71)
        Me.dtpDate.Name = "dtpDate"
        Me.dtpDate.Size = New System.Drawing.Size(120, 25)
        Me.dtpDate.TabIndex = 12
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(200, 75)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(52, 18)
        Me.Label9.TabIndex = 13
        Me.Label9.Text = "Factory"
        '
        'cmbFactory
        '
        Me.cmbFactory.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbFactory.Location = New System.Drawing.Point(256, 71)
        Me.cmbFactory.Name = "cmbFactory"
        Me.cmbFactory.Size = New System.Drawing.Size(250, 25)
        Me.cmbFactory.TabIndex = 14
        '
        'lstFactory
        '
        Me.lstFactory.ItemHeight = 18
        Me.lstFactory.Location = New System.Drawing.Point(256, 96)
        Me.lstFactory.Name = "lstFactory"
        Me.lstFactory.Size = New System.Drawing.Size(250, 76)
        Me.lstFactory.TabIndex = 15
        Me.lstFactory.Visible = False
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(526, 75)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(66, 18)
        Me.Label34.TabIndex = 16
        Me.Label34.Text = "Comment"
        '
        'txtComment
        '
        Me.txtComment.Location = New System.Drawing.Point(600, 71)
        Me.txtComment.Name = "txtComment"
        Me.txtComment.Size = New System.Drawing.Size(372, 25)
        Me.txtComment.TabIndex = 17
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.cmbItemCode)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.txtDesc)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.txtUnit)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.txtQty)
        Me.GroupBox2.Controls.Add(Me.cmdUPD)
        Me.GroupBox2.Controls.Add(Me.grdItemDetail)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 112)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(984, 180)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Item"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 20)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(72, 18)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Item Name"
        '
        'cmbItemCode
        '
        Me.cmbItemCode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbItemCode.Enabled = False
        Me.cmbItemCode.Location = New System.Drawing.Point(12, 40)
        Me.cmbItemCode.Name = "cmbItemCode"
        Me.cmbItemCode.Size = New System.Drawing.Size(300, 25)
        Me.cmbItemCode.TabIndex = 1
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(318, 20)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(76, 18)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "Description"
        '
        'txtDesc
        '
        Me.txtDesc.Location = New System.Drawing.Point(318, 40)
        Me.txtDesc.Name = "txtDesc"
        Me.txtDesc.Size = New System.Drawing.Size(340, 25)
        Me.txtDesc.TabIndex = 3
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(664, 20)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(32, 18)
        Me.Label7.TabIndex = 4
        Me.Label7.Text = "Unit"
        '
        'txtUnit
        '
        Me.txtUnit.Location = New System.Drawing.Point(664, 40)
        Me.txtUnit.Name = "txtUnit"
        Me.txtUnit.ReadOnly = True
        Me.txtUnit.Size = New System.Drawing.Size(80, 25)
        Me.txtUnit.TabIndex = 5
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(750, 20)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(58, 18)
        Me.Label8.TabIndex = 6
        Me.Label8.Text = "Quantity"
        '
        'txtQty
        '
        Me.txtQty.Location = New System.Drawing.Point(750, 40)
        Me.txtQty.Name = "txtQty"
        Me.txtQty.Size = New System.Drawing.Size(100, 25)
        Me.txtQty.TabIndex = 7
        '
        'cmdUPD
        '
        Me.cmdUPD.Location = New System.Drawing.Point(860, 36)
        Me.cmdUPD.Name = "cmdUPD"
        Me.cmdUPD.Size = New System.Drawing.Size(112, 32)
        Me.cmdUPD.TabIndex = 8
        Me.cmdUPD.Text = "&Update"
        '
        'grdItemDetail
        '
        Me.grdItemDetail.DataMember = ""
        Me.grdItemDetail.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.grdItemDetail.Location = New System.Drawing.Point(12, 72)
        Me.grdItemDetail.Name = "grdItemDetail"
        Me.grdItemDetail.Size = New System.Drawing.Size(960, 100)
        Me.grdItemDetail.TabIndex = 9
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Location = New System.Drawing.Point(8, 296)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(984, 302)
        Me.TabControl1.TabIndex = 2
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox3)
        Me.TabPage1.Location = New System.Drawing.Point(4, 27)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(976, 271)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Material Detail"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.grdMaterialItem)
        Me.GroupBox3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox3.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(976, 271)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        '
        'grdMaterialItem
        '
        Me.grdMaterialItem.ContextMenu = Me.ContextMenu1
        Me.grdMaterialItem.DataMember = ""
        Me.grdMaterialItem.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdMaterialItem.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.grdMaterialItem.Location = New System.Drawing.Point(3, 21)
        Me.grdMaterialItem.Name = "grdMaterialItem"
        Me.grdMaterialItem.Size = New System.Drawing.Size(970, 247)
        Me.grdMaterialItem.TabIndex = 0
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
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Label10)
        Me.TabPage2.Controls.Add(Me.cmbAddMaterialName)
        Me.TabPage2.Controls.Add(Me.Label11)
        Me.TabPage2.Controls.Add(Me.txtAddItemUnit)
        Me.TabPage2.Controls.Add(Me.Label12)
        Me.TabPage2.Controls.Add(Me.txtAddPerUnit)
        Me.TabPage2.Controls.Add(Me.Label13)
        Me.TabPage2.Controls.Add(Me.txtAddTotalMatReq)
        Me.TabPage2.Controls.Add(Me.cmdAddExtraMaterial)
        Me.TabPage2.Location = New System.Drawing.Point(4, 27)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(976, 271)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Extra Material"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(12, 20)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(56, 18)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "Material"
        '
        'cmbAddMaterialName
        '
        Me.cmbAddMaterialName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAddMaterialName.Location = New System.Drawing.Point(12, 40)
        Me.cmbAddMaterialName.Name = "cmbAddMaterialName"
        Me.cmbAddMaterialName.Size = New System.Drawing.Size(340, 25)
        Me.cmbAddMaterialName.TabIndex = 1
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(358, 20)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(32, 18)
        Me.Label11.TabIndex = 2
        Me.Label11.Text = "Unit"
        '
        'txtAddItemUnit
        '
        Me.txtAddItemUnit.Location = New System.Drawing.Point(358, 40)
        Me.txtAddItemUnit.Name = "txtAddItemUnit"
        Me.txtAddItemUnit.ReadOnly = True
        Me.txtAddItemUnit.Size = New System.Drawing.Size(80, 25)
        Me.txtAddItemUnit.TabIndex = 3
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(444, 20)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(56, 18)
        Me.Label12.TabIndex = 4
        Me.Label12.Text = "Per Unit"
        '
        'txtAddPerUnit
        '
        Me.txtAddPerUnit.Location = New System.Drawing.Point(444, 40)
        Me.txtAddPerUnit.Name = "txtAddPerUnit"
        Me.txtAddPerUnit.Size = New System.Drawing.Size(100, 25)
        Me.txtAddPerUnit.TabIndex = 5
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(550, 20)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(98, 18)
        Me.Label13.TabIndex = 6
        Me.Label13.Text = "Total Required"
        '
        'txtAddTotalMatReq
        '
        Me.txtAddTotalMatReq.Location = New System.Drawing.Point(550, 40)
        Me.txtAddTotalMatReq.Name = "txtAddTotalMatReq"
        Me.txtAddTotalMatReq.Size = New System.Drawing.Size(100, 25)
        Me.txtAddTotalMatReq.TabIndex = 7
        '
        'cmdAddExtraMaterial
        '
        Me.cmdAddExtraMaterial.Location = New System.Drawing.Point(660, 36)
        Me.cmdAddExtraMaterial.Name = "cmdAddExtraMaterial"
        Me.cmdAddExtraMaterial.Size = New System.Drawing.Size(130, 32)
        Me.cmdAddExtraMaterial.TabIndex = 8
        Me.cmdAddExtraMaterial.Text = "&Add Material"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Label16)
        Me.TabPage3.Controls.Add(Me.cmbInAlterMaterial)
        Me.TabPage3.Controls.Add(Me.Label30)
        Me.TabPage3.Controls.Add(Me.txtInAlterProcess)
        Me.TabPage3.Controls.Add(Me.Label17)
        Me.TabPage3.Controls.Add(Me.txtInAlterUnit)
        Me.TabPage3.Controls.Add(Me.Label20)
        Me.TabPage3.Controls.Add(Me.txtInPerUnit)
        Me.TabPage3.Controls.Add(Me.Label21)
        Me.TabPage3.Controls.Add(Me.txtInTotalReq)
        Me.TabPage3.Controls.Add(Me.Label31)
        Me.TabPage3.Controls.Add(Me.txtInAltIssue)
        Me.TabPage3.Controls.Add(Me.Label29)
        Me.TabPage3.Controls.Add(Me.txtInAlteShortage)
        Me.TabPage3.Controls.Add(Me.Label15)
        Me.TabPage3.Controls.Add(Me.txtInAltShortageFor)
        Me.TabPage3.Controls.Add(Me.Label18)
        Me.TabPage3.Controls.Add(Me.cmbAlterNameItem)
        Me.TabPage3.Controls.Add(Me.Label19)
        Me.TabPage3.Controls.Add(Me.txtAltUnit)
        Me.TabPage3.Controls.Add(Me.Label28)
        Me.TabPage3.Controls.Add(Me.txtAlterNateStock)
        Me.TabPage3.Controls.Add(Me.Label24)
        Me.TabPage3.Controls.Add(Me.txtAlterIssue)
        Me.TabPage3.Controls.Add(Me.Label22)
        Me.TabPage3.Controls.Add(Me.txtAlterPerUnit)
        Me.TabPage3.Controls.Add(Me.Label23)
        Me.TabPage3.Controls.Add(Me.txtAlterTotalRequired)
        Me.TabPage3.Controls.Add(Me.Label32)
        Me.TabPage3.Controls.Add(Me.txtAltShortageFor)
        Me.TabPage3.Controls.Add(Me.cmdAlternateMaterial)
        Me.TabPage3.Location = New System.Drawing.Point(4, 27)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(976, 271)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Alternate Material"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(12, 14)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(118, 18)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "Shortage Material"
        '
        'cmbInAlterMaterial
        '
        Me.cmbInAlterMaterial.DataSource = Me.ProductionOrder1.Gen_MatInfo_Shortage
        Me.cmbInAlterMaterial.DisplayMember = "cItDesc"
        Me.cmbInAlterMaterial.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbInAlterMaterial.Location = New System.Drawing.Point(140, 10)
        Me.cmbInAlterMaterial.Name = "cmbInAlterMaterial"
        Me.cmbInAlterMaterial.Size = New System.Drawing.Size(250, 25)
        Me.cmbInAlterMaterial.TabIndex = 1
        Me.cmbInAlterMaterial.ValueMember = "nIt_MCode"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(12, 44)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(56, 18)
        Me.Label30.TabIndex = 2
        Me.Label30.Text = "Process"
        '
        'txtInAlterProcess
        '
        Me.txtInAlterProcess.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductionOrder1.Gen_MatInfo_Shortage, "cProcess"))
        Me.txtInAlterProcess.Location = New System.Drawing.Point(140, 40)
        Me.txtInAlterProcess.Name = "txtInAlterProcess"
        Me.txtInAlterProcess.ReadOnly = True
        Me.txtInAlterProcess.Size = New System.Drawing.Size(250, 25)
        Me.txtInAlterProcess.TabIndex = 3
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(12, 74)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(32, 18)
        Me.Label17.TabIndex = 4
        Me.Label17.Text = "Unit"
        '
        'txtInAlterUnit
        '
        Me.txtInAlterUnit.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductionOrder1.Gen_MatInfo_Shortage, "cItUnit"))
        Me.txtInAlterUnit.Location = New System.Drawing.Point(140, 70)
        Me.txtInAlterUnit.Name = "txtInAlterUnit"
        Me.txtInAlterUnit.ReadOnly = True
        Me.txtInAlterUnit.Size = New System.Drawing.Size(100, 25)
        Me.txtInAlterUnit.TabIndex = 5
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(12, 104)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(56, 18)
        Me.Label20.TabIndex = 6
        Me.Label20.Text = "Per Unit"
        '
        'txtInPerUnit
        '
        Me.txtInPerUnit.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductionOrder1.Gen_MatInfo_Shortage, "nPerQty"))
        Me.txtInPerUnit.Location = New System.Drawing.Point(140, 100)
        Me.txtInPerUnit.Name = "txtInPerUnit"
        Me.txtInPerUnit.ReadOnly = True
        Me.txtInPerUnit.Size = New System.Drawing.Size(100, 25)
        Me.txtInPerUnit.TabIndex = 7
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(12, 134)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(98, 18)
        Me.Label21.TabIndex = 8
        Me.Label21.Text = "Total Required"
        '
        'txtInTotalReq
        '
        Me.txtInTotalReq.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductionOrder1.Gen_MatInfo_Shortage, "nReq"))
        Me.txtInTotalReq.Location = New System.Drawing.Point(140, 130)
        Me.txtInTotalReq.Name = "txtInTotalReq"
        Me.txtInTotalReq.ReadOnly = True
        Me.txtInTotalReq.Size = New System.Drawing.Size(100, 25)
        Me.txtInTotalReq.TabIndex = 9
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(12, 164)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(40, 18)
        Me.Label31.TabIndex = 10
        Me.Label31.Text = "Issue"
        '
        'txtInAltIssue
        '
        Me.txtInAltIssue.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductionOrder1.Gen_MatInfo_Shortage, "nIssue"))
        Me.txtInAltIssue.Location = New System.Drawing.Point(140, 160)
        Me.txtInAltIssue.Name = "txtInAltIssue"
        Me.txtInAltIssue.ReadOnly = True
        Me.txtInAltIssue.Size = New System.Drawing.Size(100, 25)
        Me.txtInAltIssue.TabIndex = 11
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(12, 194)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(62, 18)
        Me.Label29.TabIndex = 12
        Me.Label29.Text = "Shortage"
        '
        'txtInAlteShortage
        '
        Me.txtInAlteShortage.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductionOrder1.Gen_MatInfo_Shortage, "nShortage"))
        Me.txtInAlteShortage.Location = New System.Drawing.Point(140, 190)
        Me.txtInAlteShortage.Name = "txtInAlteShortage"
        Me.txtInAlteShortage.ReadOnly = True
        Me.txtInAlteShortage.Size = New System.Drawing.Size(100, 25)
        Me.txtInAlteShortage.TabIndex = 13
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(12, 224)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(86, 18)
        Me.Label15.TabIndex = 14
        Me.Label15.Text = "Shortage For"
        '
        'txtInAltShortageFor
        '
        Me.txtInAltShortageFor.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductionOrder1.Gen_MatInfo_Shortage, "nShortageFor"))
        Me.txtInAltShortageFor.Location = New System.Drawing.Point(140, 220)
        Me.txtInAltShortageFor.Name = "txtInAltShortageFor"
        Me.txtInAltShortageFor.ReadOnly = True
        Me.txtInAltShortageFor.Size = New System.Drawing.Size(100, 25)
        Me.txtInAltShortageFor.TabIndex = 15
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(430, 14)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(122, 18)
        Me.Label18.TabIndex = 16
        Me.Label18.Text = "Alternate Material"
        '
        'cmbAlterNameItem
        '
        Me.cmbAlterNameItem.DataSource = Me.ProductionOrder1.GenItemMaster_AlterName
        Me.cmbAlterNameItem.DisplayMember = "cItDesc"
        Me.cmbAlterNameItem.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAlterNameItem.Location = New System.Drawing.Point(560, 10)
        Me.cmbAlterNameItem.Name = "cmbAlterNameItem"
        Me.cmbAlterNameItem.Size = New System.Drawing.Size(250, 25)
        Me.cmbAlterNameItem.TabIndex = 17
        Me.cmbAlterNameItem.ValueMember = "nItCode"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(430, 44)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(32, 18)
        Me.Label19.TabIndex = 18
        Me.Label19.Text = "Unit"
        '
        'txtAltUnit
        '
        Me.txtAltUnit.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductionOrder1.GenItemMaster_AlterName, "cItUnit"))
        Me.txtAltUnit.Location = New System.Drawing.Point(560, 40)
        Me.txtAltUnit.Name = "txtAltUnit"
        Me.txtAltUnit.ReadOnly = True
        Me.txtAltUnit.Size = New System.Drawing.Size(100, 25)
        Me.txtAltUnit.TabIndex = 19
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(430, 74)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(40, 18)
        Me.Label28.TabIndex = 20
        Me.Label28.Text = "Stock"
        '
        'txtAlterNateStock
        '
        Me.txtAlterNateStock.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductionOrder1.GenItemMaster_AlterName, "nStk"))
        Me.txtAlterNateStock.Location = New System.Drawing.Point(560, 70)
        Me.txtAlterNateStock.Name = "txtAlterNateStock"
        Me.txtAlterNateStock.ReadOnly = True
        Me.txtAlterNateStock.Size = New System.Drawing.Size(100, 25)
        Me.txtAlterNateStock.TabIndex = 21
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(430, 104)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(40, 18)
        Me.Label24.TabIndex = 22
        Me.Label24.Text = "Issue"
        '
        'txtAlterIssue
        '
        Me.txtAlterIssue.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductionOrder1.GenItemMaster_AlterName, "nIssue"))
        Me.txtAlterIssue.Location = New System.Drawing.Point(560, 100)
        Me.txtAlterIssue.Name = "txtAlterIssue"
        Me.txtAlterIssue.Size = New System.Drawing.Size(100, 25)
        Me.txtAlterIssue.TabIndex = 23
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(430, 134)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(56, 18)
        Me.Label22.TabIndex = 24
        Me.Label22.Text = "Per Unit"
        '
        'txtAlterPerUnit
        '
        Me.txtAlterPerUnit.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductionOrder1.GenItemMaster_AlterName, "nPerQty"))
        Me.txtAlterPerUnit.Location = New System.Drawing.Point(560, 130)
        Me.txtAlterPerUnit.Name = "txtAlterPerUnit"
        Me.txtAlterPerUnit.Size = New System.Drawing.Size(100, 25)
        Me.txtAlterPerUnit.TabIndex = 25
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(430, 164)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(98, 18)
        Me.Label23.TabIndex = 26
        Me.Label23.Text = "Total Required"
        '
        'txtAlterTotalRequired
        '
        Me.txtAlterTotalRequired.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductionOrder1.GenItemMaster_AlterName, "nTotalReq"))
        Me.txtAlterTotalRequired.Location = New System.Drawing.Point(560, 160)
        Me.txtAlterTotalRequired.Name = "txtAlterTotalRequired"
        Me.txtAlterTotalRequired.Size = New System.Drawing.Size(100, 25)
        Me.txtAlterTotalRequired.TabIndex = 27
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(430, 194)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(64, 18)
        Me.Label32.TabIndex = 28
        Me.Label32.Text = "Issue For"
        '
        'txtAltShortageFor
        '
        Me.txtAltShortageFor.Location = New System.Drawing.Point(560, 190)
        Me.txtAltShortageFor.Name = "txtAltShortageFor"
        Me.txtAltShortageFor.ReadOnly = True
        Me.txtAltShortageFor.Size = New System.Drawing.Size(100, 25)
        Me.txtAltShortageFor.TabIndex = 29
        '
        'cmdAlternateMaterial
        '
        Me.cmdAlternateMaterial.Location = New System.Drawing.Point(680, 186)
        Me.cmdAlternateMaterial.Name = "cmdAlternateMaterial"
        Me.cmdAlternateMaterial.Size = New System.Drawing.Size(130, 32)
        Me.cmdAlternateMaterial.TabIndex = 30
        Me.cmdAlternateMaterial.Text = "Add Alte&rnate"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.cmdSave)
        Me.GroupBox4.Controls.Add(Me.cmdPrint)
        Me.GroupBox4.Controls.Add(Me.cmdExit)
        Me.GroupBox4.Location = New System.Drawing.Point(8, 600)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(984, 52)
        Me.GroupBox4.TabIndex = 3
        Me.GroupBox4.TabStop = False
        '
        'cmdSave
        '
        Me.cmdSave.Location = New System.Drawing.Point(12, 13)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(75, 33)
        Me.cmdSave.TabIndex = 0
        Me.cmdSave.Text = "&Save"
        '
        'cmdPrint
        '
        Me.cmdPrint.Location = New System.Drawing.Point(93, 13)
        Me.cmdPrint.Name = "cmdPrint"
        Me.cmdPrint.Size = New System.Drawing.Size(75, 33)
        Me.cmdPrint.TabIndex = 1
        Me.cmdPrint.Text = "&Print"
        '
        'cmdExit
        '
        Me.cmdExit.Location = New System.Drawing.Point(897, 13)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(75, 33)
        Me.cmdExit.TabIndex = 2
        Me.cmdExit.Text = "E&xit"
        '
        'ProductionOrder1
        '
        Me.ProductionOrder1.DataSetName = "ProductionOrder"
        Me.ProductionOrder1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SqlSelectCommand1
        '
        Me.SqlSelectCommand1.Connection = Me.SqlConn
        '
        'SqlInsertCommand1
        '
        Me.SqlInsertCommand1.Connection = Me.SqlConn
        '
        'SqlUpdateCommand1
        '
        Me.SqlUpdateCommand1.Connection = Me.SqlConn
        '
        'SqlDeleteCommand1
        '
        Me.SqlDeleteCommand1.Connection = Me.SqlConn
        '
        'adpMatInfo
        '
        Me.adpMatInfo.DeleteCommand = Me.SqlDeleteCommand1
        Me.adpMatInfo.InsertCommand = Me.SqlInsertCommand1
        Me.adpMatInfo.SelectCommand = Me.SqlSelectCommand1
        Me.adpMatInfo.UpdateCommand = Me.SqlUpdateCommand1
        '
        'SqlSelectCommand3
        '
        Me.SqlSelectCommand3.Connection = Me.SqlConn
        '
        'SqlInsertCommand3
        '
        Me.SqlInsertCommand3.Connection = Me.SqlConn
        '
        'SqlUpdateCommand3
        '
        Me.SqlUpdateCommand3.Connection = Me.SqlConn
        '
        'SqlDeleteCommand3
        '
        Me.SqlDeleteCommand3.Connection = Me.SqlConn
        '
        'adpPurConsum
        '
        Me.adpPurConsum.DeleteCommand = Me.SqlDeleteCommand3
        Me.adpPurConsum.InsertCommand = Me.SqlInsertCommand3
        Me.adpPurConsum.SelectCommand = Me.SqlSelectCommand3
        Me.adpPurConsum.UpdateCommand = Me.SqlUpdateCommand3
        '
        'SqlSelectCommand4
        '
        Me.SqlSelectCommand4.Connection = Me.SqlConn
        '
        'SqlInsertCommand4
        '
        Me.SqlInsertCommand4.Connection = Me.SqlConn
        '
        'SqlUpdateCommand4
        '
        Me.SqlUpdateCommand4.Connection = Me.SqlConn
        '
        'SqlDeleteCommand4
        '
        Me.SqlDeleteCommand4.Connection = Me.SqlConn
        '
        'adpProPackQty
        '
        Me.adpProPackQty.DeleteCommand = Me.SqlDeleteCommand4
        Me.adpProPackQty.InsertCommand = Me.SqlInsertCommand4
        Me.adpProPackQty.SelectCommand = Me.SqlSelectCommand4
        Me.adpProPackQty.UpdateCommand = Me.SqlUpdateCommand4
        '
        'SqlSelectCommand5
        '
        Me.SqlSelectCommand5.Connection = Me.SqlConn
        '
        'SqlInsertCommand5
        '
        Me.SqlInsertCommand5.Connection = Me.SqlConn
        '
        'SqlUpdateCommand5
        '
        Me.SqlUpdateCommand5.Connection = Me.SqlConn
        '
        'SqlDeleteCommand5
        '
        Me.SqlDeleteCommand5.Connection = Me.SqlConn
        '
        'adpMatinfo_pack
        '
        Me.adpMatinfo_pack.DeleteCommand = Me.SqlDeleteCommand5
        Me.adpMatinfo_pack.InsertCommand = Me.SqlInsertCommand5
        Me.adpMatinfo_pack.SelectCommand = Me.SqlSelectCommand5
        Me.adpMatinfo_pack.UpdateCommand = Me.SqlUpdateCommand5
        '
        'frmProduction_new
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(7, 18)
        Me.ClientSize = New System.Drawing.Size(1000, 660)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "frmProduction_new"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Production Planning"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.grdItemDetail, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.grdMaterialItem, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.ProductionOrder1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
