<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel
        Me.cmdITemMaster = New System.Windows.Forms.Button
        Me.cmdBOM = New System.Windows.Forms.Button
        Me.cmdInvoice = New System.Windows.Forms.Button
        Me.cmdNewInvoice = New System.Windows.Forms.Button
        Me.cmdTableWise = New System.Windows.Forms.Button
        Me.cmdPurchase = New System.Windows.Forms.Button
        Me.cmdDispose = New System.Windows.Forms.Button
        Me.cmdSyncroConsum = New System.Windows.Forms.Button
        Me.cmdHappy = New System.Windows.Forms.Button
        Me.cmdTrsferMain = New System.Windows.Forms.Button
        Me.cmdMatIssue = New System.Windows.Forms.Button
        Me.cmdMatReq = New System.Windows.Forms.Button
        Me.cmdProduction = New System.Windows.Forms.Button
        Me.cmdPurchaseInward = New System.Windows.Forms.Button
        Me.cmdProductionReport = New System.Windows.Forms.Button
        Me.cmdUserUpdate = New System.Windows.Forms.Button
        Me.cmdPurInwReport = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.cmdIssueReport = New System.Windows.Forms.Button
        Me.cmdPurchaseReport = New System.Windows.Forms.Button
        Me.cmdDayClose = New System.Windows.Forms.Button
        Me.cmdUserLog = New System.Windows.Forms.Button
        Me.cmdDisposeMatReport = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.cmdPartyDetail = New System.Windows.Forms.Button
        Me.cmdExit = New System.Windows.Forms.Button
        Me.cmdConsumtion = New System.Windows.Forms.Button
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.FlowLayoutPanel2 = New System.Windows.Forms.FlowLayoutPanel
        Me.cmdReturnDeposit = New System.Windows.Forms.Button
        Me.cmdBatchClose = New System.Windows.Forms.Button
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.lblStock = New System.Windows.Forms.ToolStripStatusLabel
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.DsMaterialManagement1 = New ZenraLin.DSMaterialManagement
        Me.Gen_TortaLioConsumtionMastTableAdapter1 = New ZenraLin.DSMaterialManagementTableAdapters.Gen_TortaLioConsumtionMastTableAdapter
        Me.Gen_TortaLioConsumtionItemTableAdapter1 = New ZenraLin.DSMaterialManagementTableAdapters.Gen_TortaLioConsumtionItemTableAdapter
        Me.DssoDetail1 = New ZenraLin.DSSODetail
        Me.cmdUM = New System.Windows.Forms.Button
        Me.Panel1.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.FlowLayoutPanel2.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.DsMaterialManagement1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DssoDetail1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.FlowLayoutPanel1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(89, 749)
        Me.Panel1.TabIndex = 0
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.FlowLayoutPanel1.Controls.Add(Me.cmdITemMaster)
        Me.FlowLayoutPanel1.Controls.Add(Me.cmdBOM)
        Me.FlowLayoutPanel1.Controls.Add(Me.cmdInvoice)
        Me.FlowLayoutPanel1.Controls.Add(Me.cmdNewInvoice)
        Me.FlowLayoutPanel1.Controls.Add(Me.cmdTableWise)
        Me.FlowLayoutPanel1.Controls.Add(Me.cmdPurchase)
        Me.FlowLayoutPanel1.Controls.Add(Me.cmdDispose)
        Me.FlowLayoutPanel1.Controls.Add(Me.cmdSyncroConsum)
        Me.FlowLayoutPanel1.Controls.Add(Me.cmdHappy)
        Me.FlowLayoutPanel1.Controls.Add(Me.cmdTrsferMain)
        Me.FlowLayoutPanel1.Controls.Add(Me.cmdMatIssue)
        Me.FlowLayoutPanel1.Controls.Add(Me.cmdMatReq)
        Me.FlowLayoutPanel1.Controls.Add(Me.cmdProduction)
        Me.FlowLayoutPanel1.Controls.Add(Me.cmdPurchaseInward)
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(1, -1)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(87, 747)
        Me.FlowLayoutPanel1.TabIndex = 26
        '
        'cmdITemMaster
        '
        Me.cmdITemMaster.BackColor = System.Drawing.Color.MistyRose
        Me.cmdITemMaster.Enabled = False
        Me.cmdITemMaster.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdITemMaster.Location = New System.Drawing.Point(3, 3)
        Me.cmdITemMaster.Name = "cmdITemMaster"
        Me.cmdITemMaster.Size = New System.Drawing.Size(80, 40)
        Me.cmdITemMaster.TabIndex = 0
        Me.cmdITemMaster.Text = "Item Master"
        Me.cmdITemMaster.UseVisualStyleBackColor = False
        Me.cmdITemMaster.Visible = False
        '
        'cmdBOM
        '
        Me.cmdBOM.BackColor = System.Drawing.Color.MistyRose
        Me.cmdBOM.Enabled = False
        Me.cmdBOM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdBOM.Location = New System.Drawing.Point(3, 49)
        Me.cmdBOM.Name = "cmdBOM"
        Me.cmdBOM.Size = New System.Drawing.Size(80, 40)
        Me.cmdBOM.TabIndex = 1
        Me.cmdBOM.Text = "BOM"
        Me.cmdBOM.UseVisualStyleBackColor = False
        Me.cmdBOM.Visible = False
        '
        'cmdInvoice
        '
        Me.cmdInvoice.BackColor = System.Drawing.Color.Snow
        Me.cmdInvoice.Enabled = False
        Me.cmdInvoice.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdInvoice.Location = New System.Drawing.Point(3, 95)
        Me.cmdInvoice.Name = "cmdInvoice"
        Me.cmdInvoice.Size = New System.Drawing.Size(80, 40)
        Me.cmdInvoice.TabIndex = 2
        Me.cmdInvoice.Text = "Invoice List"
        Me.cmdInvoice.UseVisualStyleBackColor = False
        Me.cmdInvoice.Visible = False
        '
        'cmdNewInvoice
        '
        Me.cmdNewInvoice.BackColor = System.Drawing.Color.MistyRose
        Me.cmdNewInvoice.Enabled = False
        Me.cmdNewInvoice.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdNewInvoice.Location = New System.Drawing.Point(3, 141)
        Me.cmdNewInvoice.Name = "cmdNewInvoice"
        Me.cmdNewInvoice.Size = New System.Drawing.Size(80, 40)
        Me.cmdNewInvoice.TabIndex = 2
        Me.cmdNewInvoice.Text = "&N Invoice"
        Me.cmdNewInvoice.UseVisualStyleBackColor = False
        Me.cmdNewInvoice.Visible = False
        '
        'cmdTableWise
        '
        Me.cmdTableWise.BackColor = System.Drawing.Color.Snow
        Me.cmdTableWise.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdTableWise.Location = New System.Drawing.Point(3, 187)
        Me.cmdTableWise.Name = "cmdTableWise"
        Me.cmdTableWise.Size = New System.Drawing.Size(80, 40)
        Me.cmdTableWise.TabIndex = 23
        Me.cmdTableWise.Text = "Table Wise"
        Me.cmdTableWise.UseVisualStyleBackColor = False
        '
        'cmdPurchase
        '
        Me.cmdPurchase.BackColor = System.Drawing.Color.Snow
        Me.cmdPurchase.Enabled = False
        Me.cmdPurchase.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdPurchase.Location = New System.Drawing.Point(3, 233)
        Me.cmdPurchase.Name = "cmdPurchase"
        Me.cmdPurchase.Size = New System.Drawing.Size(80, 40)
        Me.cmdPurchase.TabIndex = 3
        Me.cmdPurchase.Text = "Purchase Order"
        Me.cmdPurchase.UseVisualStyleBackColor = False
        Me.cmdPurchase.Visible = False
        '
        'cmdDispose
        '
        Me.cmdDispose.BackColor = System.Drawing.Color.Snow
        Me.cmdDispose.Enabled = False
        Me.cmdDispose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdDispose.Location = New System.Drawing.Point(3, 279)
        Me.cmdDispose.Name = "cmdDispose"
        Me.cmdDispose.Size = New System.Drawing.Size(80, 40)
        Me.cmdDispose.TabIndex = 4
        Me.cmdDispose.Text = "Disp. Material"
        Me.cmdDispose.UseVisualStyleBackColor = False
        Me.cmdDispose.Visible = False
        '
        'cmdSyncroConsum
        '
        Me.cmdSyncroConsum.BackColor = System.Drawing.Color.Snow
        Me.cmdSyncroConsum.Enabled = False
        Me.cmdSyncroConsum.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdSyncroConsum.Location = New System.Drawing.Point(3, 325)
        Me.cmdSyncroConsum.Name = "cmdSyncroConsum"
        Me.cmdSyncroConsum.Size = New System.Drawing.Size(80, 40)
        Me.cmdSyncroConsum.TabIndex = 4
        Me.cmdSyncroConsum.Text = "Sync. Consum."
        Me.cmdSyncroConsum.UseVisualStyleBackColor = False
        Me.cmdSyncroConsum.Visible = False
        '
        'cmdHappy
        '
        Me.cmdHappy.BackColor = System.Drawing.Color.Snow
        Me.cmdHappy.Enabled = False
        Me.cmdHappy.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdHappy.Location = New System.Drawing.Point(3, 371)
        Me.cmdHappy.Name = "cmdHappy"
        Me.cmdHappy.Size = New System.Drawing.Size(80, 40)
        Me.cmdHappy.TabIndex = 9
        Me.cmdHappy.Text = "Happy Hour"
        Me.cmdHappy.UseVisualStyleBackColor = False
        Me.cmdHappy.Visible = False
        '
        'cmdTrsferMain
        '
        Me.cmdTrsferMain.BackColor = System.Drawing.Color.MistyRose
        Me.cmdTrsferMain.Enabled = False
        Me.cmdTrsferMain.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdTrsferMain.Location = New System.Drawing.Point(3, 417)
        Me.cmdTrsferMain.Name = "cmdTrsferMain"
        Me.cmdTrsferMain.Size = New System.Drawing.Size(80, 40)
        Me.cmdTrsferMain.TabIndex = 10
        Me.cmdTrsferMain.Text = "Tran. Material"
        Me.cmdTrsferMain.UseVisualStyleBackColor = False
        Me.cmdTrsferMain.Visible = False
        '
        'cmdMatIssue
        '
        Me.cmdMatIssue.BackColor = System.Drawing.Color.Snow
        Me.cmdMatIssue.Enabled = False
        Me.cmdMatIssue.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdMatIssue.Location = New System.Drawing.Point(3, 463)
        Me.cmdMatIssue.Name = "cmdMatIssue"
        Me.cmdMatIssue.Size = New System.Drawing.Size(80, 40)
        Me.cmdMatIssue.TabIndex = 12
        Me.cmdMatIssue.Text = "Material Issue"
        Me.cmdMatIssue.UseVisualStyleBackColor = False
        Me.cmdMatIssue.Visible = False
        '
        'cmdMatReq
        '
        Me.cmdMatReq.BackColor = System.Drawing.Color.MistyRose
        Me.cmdMatReq.Enabled = False
        Me.cmdMatReq.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdMatReq.Location = New System.Drawing.Point(3, 509)
        Me.cmdMatReq.Name = "cmdMatReq"
        Me.cmdMatReq.Size = New System.Drawing.Size(80, 40)
        Me.cmdMatReq.TabIndex = 16
        Me.cmdMatReq.Text = "Production"
        Me.cmdMatReq.UseVisualStyleBackColor = False
        Me.cmdMatReq.Visible = False
        '
        'cmdProduction
        '
        Me.cmdProduction.BackColor = System.Drawing.Color.MistyRose
        Me.cmdProduction.Enabled = False
        Me.cmdProduction.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdProduction.Location = New System.Drawing.Point(3, 555)
        Me.cmdProduction.Name = "cmdProduction"
        Me.cmdProduction.Size = New System.Drawing.Size(80, 40)
        Me.cmdProduction.TabIndex = 17
        Me.cmdProduction.Text = "Prod. Plann"
        Me.cmdProduction.UseVisualStyleBackColor = False
        Me.cmdProduction.Visible = False
        '
        'cmdPurchaseInward
        '
        Me.cmdPurchaseInward.BackColor = System.Drawing.Color.Snow
        Me.cmdPurchaseInward.Enabled = False
        Me.cmdPurchaseInward.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdPurchaseInward.Location = New System.Drawing.Point(3, 601)
        Me.cmdPurchaseInward.Name = "cmdPurchaseInward"
        Me.cmdPurchaseInward.Size = New System.Drawing.Size(80, 40)
        Me.cmdPurchaseInward.TabIndex = 19
        Me.cmdPurchaseInward.Text = "Pur. Inward"
        Me.cmdPurchaseInward.UseVisualStyleBackColor = False
        Me.cmdPurchaseInward.Visible = False
        '
        'cmdProductionReport
        '
        Me.cmdProductionReport.BackColor = System.Drawing.Color.Snow
        Me.cmdProductionReport.Enabled = False
        Me.cmdProductionReport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdProductionReport.Location = New System.Drawing.Point(443, 3)
        Me.cmdProductionReport.Name = "cmdProductionReport"
        Me.cmdProductionReport.Size = New System.Drawing.Size(67, 44)
        Me.cmdProductionReport.TabIndex = 22
        Me.cmdProductionReport.Text = "Prod. Report"
        Me.cmdProductionReport.UseVisualStyleBackColor = False
        Me.cmdProductionReport.Visible = False
        '
        'cmdUserUpdate
        '
        Me.cmdUserUpdate.BackColor = System.Drawing.Color.MistyRose
        Me.cmdUserUpdate.Enabled = False
        Me.cmdUserUpdate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdUserUpdate.Location = New System.Drawing.Point(735, 3)
        Me.cmdUserUpdate.Name = "cmdUserUpdate"
        Me.cmdUserUpdate.Size = New System.Drawing.Size(80, 44)
        Me.cmdUserUpdate.TabIndex = 21
        Me.cmdUserUpdate.Text = "Change Password"
        Me.cmdUserUpdate.UseVisualStyleBackColor = False
        '
        'cmdPurInwReport
        '
        Me.cmdPurInwReport.BackColor = System.Drawing.Color.MistyRose
        Me.cmdPurInwReport.Enabled = False
        Me.cmdPurInwReport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdPurInwReport.Location = New System.Drawing.Point(370, 3)
        Me.cmdPurInwReport.Name = "cmdPurInwReport"
        Me.cmdPurInwReport.Size = New System.Drawing.Size(67, 44)
        Me.cmdPurInwReport.TabIndex = 20
        Me.cmdPurInwReport.Text = "Pur. Inw. Report"
        Me.cmdPurInwReport.UseVisualStyleBackColor = False
        Me.cmdPurInwReport.Visible = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Snow
        Me.Button1.Enabled = False
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Location = New System.Drawing.Point(135, 3)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(67, 44)
        Me.Button1.TabIndex = 15
        Me.Button1.Text = "Item Label"
        Me.Button1.UseVisualStyleBackColor = False
        Me.Button1.Visible = False
        '
        'cmdIssueReport
        '
        Me.cmdIssueReport.BackColor = System.Drawing.Color.MistyRose
        Me.cmdIssueReport.Enabled = False
        Me.cmdIssueReport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdIssueReport.Location = New System.Drawing.Point(589, 3)
        Me.cmdIssueReport.Name = "cmdIssueReport"
        Me.cmdIssueReport.Size = New System.Drawing.Size(67, 44)
        Me.cmdIssueReport.TabIndex = 14
        Me.cmdIssueReport.Text = "Issue Report"
        Me.cmdIssueReport.UseVisualStyleBackColor = False
        Me.cmdIssueReport.Visible = False
        '
        'cmdPurchaseReport
        '
        Me.cmdPurchaseReport.BackColor = System.Drawing.Color.MistyRose
        Me.cmdPurchaseReport.Enabled = False
        Me.cmdPurchaseReport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdPurchaseReport.Location = New System.Drawing.Point(208, 3)
        Me.cmdPurchaseReport.Name = "cmdPurchaseReport"
        Me.cmdPurchaseReport.Size = New System.Drawing.Size(67, 44)
        Me.cmdPurchaseReport.TabIndex = 8
        Me.cmdPurchaseReport.Text = "Pur. Report"
        Me.cmdPurchaseReport.UseVisualStyleBackColor = False
        Me.cmdPurchaseReport.Visible = False
        '
        'cmdDayClose
        '
        Me.cmdDayClose.BackColor = System.Drawing.Color.MistyRose
        Me.cmdDayClose.Enabled = False
        Me.cmdDayClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdDayClose.Location = New System.Drawing.Point(662, 3)
        Me.cmdDayClose.Name = "cmdDayClose"
        Me.cmdDayClose.Size = New System.Drawing.Size(67, 44)
        Me.cmdDayClose.TabIndex = 11
        Me.cmdDayClose.Text = "Day Close"
        Me.cmdDayClose.UseVisualStyleBackColor = False
        Me.cmdDayClose.Visible = False
        '
        'cmdUserLog
        '
        Me.cmdUserLog.BackColor = System.Drawing.Color.Snow
        Me.cmdUserLog.Enabled = False
        Me.cmdUserLog.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdUserLog.Location = New System.Drawing.Point(821, 3)
        Me.cmdUserLog.Name = "cmdUserLog"
        Me.cmdUserLog.Size = New System.Drawing.Size(60, 44)
        Me.cmdUserLog.TabIndex = 9
        Me.cmdUserLog.Text = "User Log"
        Me.cmdUserLog.UseVisualStyleBackColor = False
        '
        'cmdDisposeMatReport
        '
        Me.cmdDisposeMatReport.BackColor = System.Drawing.Color.Snow
        Me.cmdDisposeMatReport.Enabled = False
        Me.cmdDisposeMatReport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdDisposeMatReport.Location = New System.Drawing.Point(516, 3)
        Me.cmdDisposeMatReport.Name = "cmdDisposeMatReport"
        Me.cmdDisposeMatReport.Size = New System.Drawing.Size(67, 44)
        Me.cmdDisposeMatReport.TabIndex = 8
        Me.cmdDisposeMatReport.Text = "Dispose Reprot"
        Me.cmdDisposeMatReport.UseVisualStyleBackColor = False
        Me.cmdDisposeMatReport.Visible = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.MistyRose
        Me.Button2.Enabled = False
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Location = New System.Drawing.Point(62, 3)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(67, 44)
        Me.Button2.TabIndex = 7
        Me.Button2.Text = "Sale Report"
        Me.Button2.UseVisualStyleBackColor = False
        Me.Button2.Visible = False
        '
        'cmdPartyDetail
        '
        Me.cmdPartyDetail.BackColor = System.Drawing.Color.MistyRose
        Me.cmdPartyDetail.Enabled = False
        Me.cmdPartyDetail.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdPartyDetail.Location = New System.Drawing.Point(3, 3)
        Me.cmdPartyDetail.Name = "cmdPartyDetail"
        Me.cmdPartyDetail.Size = New System.Drawing.Size(53, 44)
        Me.cmdPartyDetail.TabIndex = 6
        Me.cmdPartyDetail.Text = "Party Detail"
        Me.cmdPartyDetail.UseVisualStyleBackColor = False
        Me.cmdPartyDetail.Visible = False
        '
        'cmdExit
        '
        Me.cmdExit.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdExit.BackColor = System.Drawing.Color.Salmon
        Me.cmdExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdExit.Location = New System.Drawing.Point(1075, 3)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(100, 48)
        Me.cmdExit.TabIndex = 5
        Me.cmdExit.Text = "E&xit"
        Me.cmdExit.UseVisualStyleBackColor = False
        '
        'cmdConsumtion
        '
        Me.cmdConsumtion.BackColor = System.Drawing.Color.Snow
        Me.cmdConsumtion.Enabled = False
        Me.cmdConsumtion.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdConsumtion.Location = New System.Drawing.Point(281, 3)
        Me.cmdConsumtion.Name = "cmdConsumtion"
        Me.cmdConsumtion.Size = New System.Drawing.Size(83, 44)
        Me.cmdConsumtion.TabIndex = 4
        Me.cmdConsumtion.Text = "Production Report"
        Me.cmdConsumtion.UseVisualStyleBackColor = False
        Me.cmdConsumtion.Visible = False
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.cmdExit)
        Me.Panel2.Controls.Add(Me.FlowLayoutPanel2)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(89, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1178, 57)
        Me.Panel2.TabIndex = 2
        '
        'FlowLayoutPanel2
        '
        Me.FlowLayoutPanel2.Controls.Add(Me.cmdPartyDetail)
        Me.FlowLayoutPanel2.Controls.Add(Me.Button2)
        Me.FlowLayoutPanel2.Controls.Add(Me.Button1)
        Me.FlowLayoutPanel2.Controls.Add(Me.cmdPurchaseReport)
        Me.FlowLayoutPanel2.Controls.Add(Me.cmdConsumtion)
        Me.FlowLayoutPanel2.Controls.Add(Me.cmdPurInwReport)
        Me.FlowLayoutPanel2.Controls.Add(Me.cmdProductionReport)
        Me.FlowLayoutPanel2.Controls.Add(Me.cmdDisposeMatReport)
        Me.FlowLayoutPanel2.Controls.Add(Me.cmdIssueReport)
        Me.FlowLayoutPanel2.Controls.Add(Me.cmdDayClose)
        Me.FlowLayoutPanel2.Controls.Add(Me.cmdUserUpdate)
        Me.FlowLayoutPanel2.Controls.Add(Me.cmdUserLog)
        Me.FlowLayoutPanel2.Controls.Add(Me.cmdReturnDeposit)
        Me.FlowLayoutPanel2.Controls.Add(Me.cmdBatchClose)
        Me.FlowLayoutPanel2.Controls.Add(Me.cmdUM)
        Me.FlowLayoutPanel2.Location = New System.Drawing.Point(1, -1)
        Me.FlowLayoutPanel2.Name = "FlowLayoutPanel2"
        Me.FlowLayoutPanel2.Size = New System.Drawing.Size(1131, 52)
        Me.FlowLayoutPanel2.TabIndex = 8
        '
        'cmdReturnDeposit
        '
        Me.cmdReturnDeposit.BackColor = System.Drawing.Color.MistyRose
        Me.cmdReturnDeposit.Enabled = False
        Me.cmdReturnDeposit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdReturnDeposit.Location = New System.Drawing.Point(887, 3)
        Me.cmdReturnDeposit.Name = "cmdReturnDeposit"
        Me.cmdReturnDeposit.Size = New System.Drawing.Size(67, 44)
        Me.cmdReturnDeposit.TabIndex = 23
        Me.cmdReturnDeposit.Text = "Return Deposit"
        Me.cmdReturnDeposit.UseVisualStyleBackColor = False
        Me.cmdReturnDeposit.Visible = False
        '
        'cmdBatchClose
        '
        Me.cmdBatchClose.BackColor = System.Drawing.Color.MistyRose
        Me.cmdBatchClose.Enabled = False
        Me.cmdBatchClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdBatchClose.Location = New System.Drawing.Point(960, 3)
        Me.cmdBatchClose.Name = "cmdBatchClose"
        Me.cmdBatchClose.Size = New System.Drawing.Size(67, 44)
        Me.cmdBatchClose.TabIndex = 24
        Me.cmdBatchClose.Text = "Batch Close"
        Me.cmdBatchClose.UseVisualStyleBackColor = False
        Me.cmdBatchClose.Visible = False
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.lblStock})
        Me.StatusStrip1.Location = New System.Drawing.Point(89, 727)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1178, 22)
        Me.StatusStrip1.TabIndex = 4
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'lblStock
        '
        Me.lblStock.Name = "lblStock"
        Me.lblStock.Size = New System.Drawing.Size(0, 17)
        '
        'Timer1
        '
        Me.Timer1.Interval = 10000
        '
        'DsMaterialManagement1
        '
        Me.DsMaterialManagement1.DataSetName = "DSMaterialManagement"
        Me.DsMaterialManagement1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Gen_TortaLioConsumtionMastTableAdapter1
        '
        Me.Gen_TortaLioConsumtionMastTableAdapter1.ClearBeforeFill = True
        '
        'Gen_TortaLioConsumtionItemTableAdapter1
        '
        Me.Gen_TortaLioConsumtionItemTableAdapter1.ClearBeforeFill = True
        '
        'DssoDetail1
        '
        Me.DssoDetail1.DataSetName = "DSSODetail"
        Me.DssoDetail1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'cmdUM
        '
        Me.cmdUM.BackColor = System.Drawing.Color.MistyRose
        Me.cmdUM.Enabled = False
        Me.cmdUM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdUM.Location = New System.Drawing.Point(1033, 3)
        Me.cmdUM.Name = "cmdUM"
        Me.cmdUM.Size = New System.Drawing.Size(67, 44)
        Me.cmdUM.TabIndex = 25
        Me.cmdUM.Text = "User Update"
        Me.cmdUM.UseVisualStyleBackColor = False
        Me.cmdUM.Visible = False
        '
        'frmMain
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1267, 749)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "TortaLio"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.FlowLayoutPanel2.ResumeLayout(False)
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.DsMaterialManagement1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DssoDetail1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents cmdExit As System.Windows.Forms.Button
    Friend WithEvents cmdDispose As System.Windows.Forms.Button
    Friend WithEvents cmdPurchase As System.Windows.Forms.Button
    Friend WithEvents cmdInvoice As System.Windows.Forms.Button
    Friend WithEvents cmdBOM As System.Windows.Forms.Button
    Friend WithEvents cmdITemMaster As System.Windows.Forms.Button
    Friend WithEvents cmdConsumtion As System.Windows.Forms.Button
    Friend WithEvents cmdPartyDetail As System.Windows.Forms.Button
    Friend WithEvents cmdPurchaseReport As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents cmdSyncroConsum As System.Windows.Forms.Button
    Friend WithEvents cmdDisposeMatReport As System.Windows.Forms.Button
    Friend WithEvents DsMaterialManagement1 As ZenraLin.DSMaterialManagement
    Friend WithEvents DssoDetail1 As ZenraLin.DSSODetail
    Friend WithEvents Gen_TortaLioConsumtionMastTableAdapter1 As ZenraLin.DSMaterialManagementTableAdapters.Gen_TortaLioConsumtionMastTableAdapter
    Friend WithEvents Gen_TortaLioConsumtionItemTableAdapter1 As ZenraLin.DSMaterialManagementTableAdapters.Gen_TortaLioConsumtionItemTableAdapter
    Friend WithEvents cmdNewInvoice As System.Windows.Forms.Button
    Friend WithEvents cmdUserLog As System.Windows.Forms.Button
    Friend WithEvents cmdHappy As System.Windows.Forms.Button
    Friend WithEvents cmdTrsferMain As System.Windows.Forms.Button
    Friend WithEvents cmdDayClose As System.Windows.Forms.Button
    Friend WithEvents cmdMatIssue As System.Windows.Forms.Button
    Friend WithEvents cmdIssueReport As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents cmdMatReq As System.Windows.Forms.Button
    Friend WithEvents cmdProduction As System.Windows.Forms.Button
    Friend WithEvents cmdPurInwReport As System.Windows.Forms.Button
    Friend WithEvents cmdPurchaseInward As System.Windows.Forms.Button
    Friend WithEvents cmdUserUpdate As System.Windows.Forms.Button
    Friend WithEvents cmdProductionReport As System.Windows.Forms.Button
    Friend WithEvents cmdTableWise As System.Windows.Forms.Button
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents FlowLayoutPanel2 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents cmdReturnDeposit As System.Windows.Forms.Button
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents lblStock As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents cmdBatchClose As System.Windows.Forms.Button
    Friend WithEvents cmdUM As System.Windows.Forms.Button

End Class
