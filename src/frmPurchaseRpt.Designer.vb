<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPurchaseRpt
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
        Me.dtpFromDate = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.dtpToDate = New System.Windows.Forms.DateTimePicker()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PurchaseDetail1 = New ZenraLin.PurchaseDetail()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.CrystalReportViewer1 = New CrystalDecisions.Windows.Forms.CrystalReportViewer()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.txtTotal = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.grdSale = New System.Windows.Forms.DataGridView()
        Me.nUcode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cPartyName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cItName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nRate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CItNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NQtyDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NRateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NUcodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CPartyNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.nQty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cmdExit = New System.Windows.Forms.Button()
        Me.cmdGenerate = New System.Windows.Forms.Button()
        Me.cmbItem = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cmbSupplier = New System.Windows.Forms.ComboBox()
        Me.PrinterCombo1 = New ZenraLin.PrinterCombo()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.rdTotalPurchase = New System.Windows.Forms.RadioButton()
        Me.rdNormal = New System.Windows.Forms.RadioButton()
        Me.cmbStore = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        CType(Me.PurchaseDetail1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.grdSale, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'dtpFromDate
        '
        Me.dtpFromDate.Location = New System.Drawing.Point(56, 15)
        Me.dtpFromDate.Name = "dtpFromDate"
        Me.dtpFromDate.Size = New System.Drawing.Size(210, 21)
        Me.dtpFromDate.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(17, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(36, 15)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "From"
        '
        'dtpToDate
        '
        Me.dtpToDate.Location = New System.Drawing.Point(56, 42)
        Me.dtpToDate.Name = "dtpToDate"
        Me.dtpToDate.Size = New System.Drawing.Size(210, 21)
        Me.dtpToDate.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(32, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(20, 15)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "To"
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
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Location = New System.Drawing.Point(286, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(605, 490)
        Me.TabControl1.TabIndex = 12
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.CrystalReportViewer1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 24)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(597, 462)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Report"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'CrystalReportViewer1
        '
        Me.CrystalReportViewer1.ActiveViewIndex = -1
        Me.CrystalReportViewer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CrystalReportViewer1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CrystalReportViewer1.DisplayGroupTree = False
        Me.CrystalReportViewer1.Location = New System.Drawing.Point(2, 2)
        Me.CrystalReportViewer1.Name = "CrystalReportViewer1"
        Me.CrystalReportViewer1.SelectionFormula = ""
        Me.CrystalReportViewer1.Size = New System.Drawing.Size(595, 445)
        Me.CrystalReportViewer1.TabIndex = 10
        Me.CrystalReportViewer1.ViewTimeSelectionFormula = ""
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.txtTotal)
        Me.TabPage2.Controls.Add(Me.Label3)
        Me.TabPage2.Controls.Add(Me.grdSale)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(597, 464)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "View Purchase Report"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'txtTotal
        '
        Me.txtTotal.Location = New System.Drawing.Point(489, 3)
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.Size = New System.Drawing.Size(143, 21)
        Me.txtTotal.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(420, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(61, 15)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Total Sale"
        '
        'grdSale
        '
        Me.grdSale.AllowUserToAddRows = False
        Me.grdSale.AllowUserToDeleteRows = False
        Me.grdSale.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdSale.AutoGenerateColumns = False
        Me.grdSale.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdSale.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.nUcode, Me.dDate, Me.cPartyName, Me.cItName, Me.DataGridViewTextBoxColumn1, Me.nRate, Me.CItNameDataGridViewTextBoxColumn, Me.NQtyDataGridViewTextBoxColumn, Me.NRateDataGridViewTextBoxColumn, Me.DDateDataGridViewTextBoxColumn, Me.NUcodeDataGridViewTextBoxColumn, Me.CPartyNameDataGridViewTextBoxColumn})
        Me.grdSale.DataMember = "Gen_PurchaseView"
        Me.grdSale.DataSource = Me.PurchaseDetail1
        Me.grdSale.Location = New System.Drawing.Point(6, 30)
        Me.grdSale.Name = "grdSale"
        Me.grdSale.ReadOnly = True
        Me.grdSale.Size = New System.Drawing.Size(585, 420)
        Me.grdSale.TabIndex = 0
        '
        'nUcode
        '
        Me.nUcode.DataPropertyName = "nUcode"
        Me.nUcode.HeaderText = "Purchase"
        Me.nUcode.Name = "nUcode"
        Me.nUcode.ReadOnly = True
        '
        'dDate
        '
        Me.dDate.DataPropertyName = "dDate"
        Me.dDate.HeaderText = "Date"
        Me.dDate.Name = "dDate"
        Me.dDate.ReadOnly = True
        '
        'cPartyName
        '
        Me.cPartyName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.cPartyName.DataPropertyName = "cPartyName"
        Me.cPartyName.HeaderText = "Party Name"
        Me.cPartyName.MinimumWidth = 150
        Me.cPartyName.Name = "cPartyName"
        Me.cPartyName.ReadOnly = True
        '
        'cItName
        '
        Me.cItName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.cItName.DataPropertyName = "cItName"
        Me.cItName.HeaderText = "Item Name"
        Me.cItName.MinimumWidth = 150
        Me.cItName.Name = "cItName"
        Me.cItName.ReadOnly = True
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "nQty"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Qty"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'nRate
        '
        Me.nRate.DataPropertyName = "nRate"
        Me.nRate.HeaderText = "Rate"
        Me.nRate.Name = "nRate"
        Me.nRate.ReadOnly = True
        '
        'CItNameDataGridViewTextBoxColumn
        '
        Me.CItNameDataGridViewTextBoxColumn.DataPropertyName = "cItName"
        Me.CItNameDataGridViewTextBoxColumn.HeaderText = "cItName"
        Me.CItNameDataGridViewTextBoxColumn.Name = "CItNameDataGridViewTextBoxColumn"
        Me.CItNameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'NQtyDataGridViewTextBoxColumn
        '
        Me.NQtyDataGridViewTextBoxColumn.DataPropertyName = "nQty"
        Me.NQtyDataGridViewTextBoxColumn.HeaderText = "nQty"
        Me.NQtyDataGridViewTextBoxColumn.Name = "NQtyDataGridViewTextBoxColumn"
        Me.NQtyDataGridViewTextBoxColumn.ReadOnly = True
        '
        'NRateDataGridViewTextBoxColumn
        '
        Me.NRateDataGridViewTextBoxColumn.DataPropertyName = "nRate"
        Me.NRateDataGridViewTextBoxColumn.HeaderText = "nRate"
        Me.NRateDataGridViewTextBoxColumn.Name = "NRateDataGridViewTextBoxColumn"
        Me.NRateDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DDateDataGridViewTextBoxColumn
        '
        Me.DDateDataGridViewTextBoxColumn.DataPropertyName = "dDate"
        Me.DDateDataGridViewTextBoxColumn.HeaderText = "dDate"
        Me.DDateDataGridViewTextBoxColumn.Name = "DDateDataGridViewTextBoxColumn"
        Me.DDateDataGridViewTextBoxColumn.ReadOnly = True
        '
        'NUcodeDataGridViewTextBoxColumn
        '
        Me.NUcodeDataGridViewTextBoxColumn.DataPropertyName = "nUcode"
        Me.NUcodeDataGridViewTextBoxColumn.HeaderText = "nUcode"
        Me.NUcodeDataGridViewTextBoxColumn.Name = "NUcodeDataGridViewTextBoxColumn"
        Me.NUcodeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CPartyNameDataGridViewTextBoxColumn
        '
        Me.CPartyNameDataGridViewTextBoxColumn.DataPropertyName = "cPartyName"
        Me.CPartyNameDataGridViewTextBoxColumn.HeaderText = "cPartyName"
        Me.CPartyNameDataGridViewTextBoxColumn.Name = "CPartyNameDataGridViewTextBoxColumn"
        Me.CPartyNameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.DataGridView1)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(597, 464)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Purchase Item Detail"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.nQty, Me.nTotal})
        Me.DataGridView1.DataMember = "GenAGItemMaster1"
        Me.DataGridView1.Location = New System.Drawing.Point(5, 6)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.Size = New System.Drawing.Size(585, 447)
        Me.DataGridView1.TabIndex = 1
        '
        'nQty
        '
        Me.nQty.DataPropertyName = "nQty"
        Me.nQty.HeaderText = "Qty Sale"
        Me.nQty.Name = "nQty"
        Me.nQty.ReadOnly = True
        '
        'nTotal
        '
        Me.nTotal.DataPropertyName = "nTotal"
        Me.nTotal.HeaderText = "Total Sale"
        Me.nTotal.Name = "nTotal"
        Me.nTotal.ReadOnly = True
        '
        'cmdExit
        '
        Me.cmdExit.Location = New System.Drawing.Point(190, 170)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(75, 32)
        Me.cmdExit.TabIndex = 15
        Me.cmdExit.Text = "E&xit"
        Me.cmdExit.UseVisualStyleBackColor = True
        '
        'cmdGenerate
        '
        Me.cmdGenerate.Location = New System.Drawing.Point(55, 170)
        Me.cmdGenerate.Name = "cmdGenerate"
        Me.cmdGenerate.Size = New System.Drawing.Size(129, 32)
        Me.cmdGenerate.TabIndex = 16
        Me.cmdGenerate.Text = "&Generate Purchase"
        Me.cmdGenerate.UseVisualStyleBackColor = True
        '
        'cmbItem
        '
        Me.cmbItem.DataSource = Me.PurchaseDetail1.GenItemMaster
        Me.cmbItem.DisplayMember = "cItName"
        Me.cmbItem.DropDownWidth = 300
        Me.cmbItem.FormattingEnabled = True
        Me.cmbItem.Location = New System.Drawing.Point(56, 99)
        Me.cmbItem.Name = "cmbItem"
        Me.cmbItem.Size = New System.Drawing.Size(210, 23)
        Me.cmbItem.TabIndex = 14
        Me.cmbItem.ValueMember = "nItCode"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(22, 102)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(31, 15)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "Item"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(0, 73)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(53, 15)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "Supplier"
        '
        'cmbSupplier
        '
        Me.cmbSupplier.DataSource = Me.PurchaseDetail1.GenPartyInfo
        Me.cmbSupplier.DisplayMember = "cPartyName"
        Me.cmbSupplier.DropDownWidth = 300
        Me.cmbSupplier.FormattingEnabled = True
        Me.cmbSupplier.Location = New System.Drawing.Point(56, 70)
        Me.cmbSupplier.Name = "cmbSupplier"
        Me.cmbSupplier.Size = New System.Drawing.Size(210, 23)
        Me.cmbSupplier.TabIndex = 14
        Me.cmbSupplier.ValueMember = "nPartyCode"
        '
        'PrinterCombo1
        '
        Me.PrinterCombo1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrinterCombo1.Location = New System.Drawing.Point(3, 208)
        Me.PrinterCombo1.Name = "PrinterCombo1"
        Me.PrinterCombo1.Size = New System.Drawing.Size(262, 56)
        Me.PrinterCombo1.TabIndex = 17
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.rdTotalPurchase)
        Me.GroupBox1.Controls.Add(Me.rdNormal)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 270)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(253, 72)
        Me.GroupBox1.TabIndex = 18
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Report Type"
        '
        'rdTotalPurchase
        '
        Me.rdTotalPurchase.AutoSize = True
        Me.rdTotalPurchase.Location = New System.Drawing.Point(8, 45)
        Me.rdTotalPurchase.Name = "rdTotalPurchase"
        Me.rdTotalPurchase.Size = New System.Drawing.Size(165, 19)
        Me.rdTotalPurchase.TabIndex = 1
        Me.rdTotalPurchase.Text = "Item Wise Total Purchase"
        Me.rdTotalPurchase.UseVisualStyleBackColor = True
        '
        'rdNormal
        '
        Me.rdNormal.AutoSize = True
        Me.rdNormal.Checked = True
        Me.rdNormal.Location = New System.Drawing.Point(8, 20)
        Me.rdNormal.Name = "rdNormal"
        Me.rdNormal.Size = New System.Drawing.Size(106, 19)
        Me.rdNormal.TabIndex = 0
        Me.rdNormal.TabStop = True
        Me.rdNormal.Text = "Normal Report"
        Me.rdNormal.UseVisualStyleBackColor = True
        '
        'cmbStore
        '
        Me.cmbStore.DataSource = Me.PurchaseDetail1.GenSalesStore
        Me.cmbStore.DisplayMember = "cSellStoreName"
        Me.cmbStore.DropDownWidth = 300
        Me.cmbStore.FormattingEnabled = True
        Me.cmbStore.Location = New System.Drawing.Point(57, 128)
        Me.cmbStore.Name = "cmbStore"
        Me.cmbStore.Size = New System.Drawing.Size(210, 23)
        Me.cmbStore.TabIndex = 20
        Me.cmbStore.ValueMember = "nSellStore"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(13, 131)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(36, 15)
        Me.Label6.TabIndex = 19
        Me.Label6.Text = "Store"
        '
        'frmPurchaseRpt
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(895, 503)
        Me.Controls.Add(Me.cmbStore)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.PrinterCombo1)
        Me.Controls.Add(Me.cmdExit)
        Me.Controls.Add(Me.cmdGenerate)
        Me.Controls.Add(Me.cmbSupplier)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.cmbItem)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.dtpToDate)
        Me.Controls.Add(Me.dtpFromDate)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "frmPurchaseRpt"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Purchase Report"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.PurchaseDetail1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.grdSale, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dtpFromDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents dtpToDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PurchaseDetail1 As ZenraLin.PurchaseDetail
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents CrystalReportViewer1 As CrystalDecisions.Windows.Forms.CrystalReportViewer
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents txtTotal As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents grdSale As System.Windows.Forms.DataGridView
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents nQty As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents nTotal As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cmdExit As System.Windows.Forms.Button
    Friend WithEvents cmdGenerate As System.Windows.Forms.Button
    Friend WithEvents cmbItem As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cmbSupplier As System.Windows.Forms.ComboBox
    Friend WithEvents nUcode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cPartyName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cItName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents nRate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CItNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NQtyDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NRateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NUcodeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CPartyNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PrinterCombo1 As ZenraLin.PrinterCombo
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents rdTotalPurchase As System.Windows.Forms.RadioButton
    Friend WithEvents rdNormal As System.Windows.Forms.RadioButton
    Friend WithEvents cmbStore As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
End Class
