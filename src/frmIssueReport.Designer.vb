<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmIssueReport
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
        Me.DsMaterialManagement1 = New ZenraLin.DSMaterialManagement()
        Me.chkToStore = New System.Windows.Forms.CheckBox()
        Me.chkFrom = New System.Windows.Forms.CheckBox()
        Me.cmbRptToStore = New System.Windows.Forms.ComboBox()
        Me.cmbRptFromStore = New System.Windows.Forms.ComboBox()
        Me.PrinterCombo1 = New ZenraLin.PrinterCombo()
        Me.cmdHotSale = New System.Windows.Forms.Button()
        Me.cmdGenerate = New System.Windows.Forms.Button()
        Me.cmbItem = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.dtpToDate = New System.Windows.Forms.DateTimePicker()
        Me.dtpFromDate = New System.Windows.Forms.DateTimePicker()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.CrystalReportViewer1 = New CrystalDecisions.Windows.Forms.CrystalReportViewer()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.grdSale = New System.Windows.Forms.DataGridView()
        Me.cItName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cItUnit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cReson = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nQty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DsMaterialManagement1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.grdSale, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DsMaterialManagement1
        '
        Me.DsMaterialManagement1.DataSetName = "DSMaterialManagement"
        Me.DsMaterialManagement1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'chkToStore
        '
        Me.chkToStore.AutoSize = True
        Me.chkToStore.Location = New System.Drawing.Point(14, 129)
        Me.chkToStore.Name = "chkToStore"
        Me.chkToStore.Size = New System.Drawing.Size(71, 19)
        Me.chkToStore.TabIndex = 50
        Me.chkToStore.Text = "To Store"
        Me.chkToStore.UseVisualStyleBackColor = True
        '
        'chkFrom
        '
        Me.chkFrom.AutoSize = True
        Me.chkFrom.Location = New System.Drawing.Point(14, 106)
        Me.chkFrom.Name = "chkFrom"
        Me.chkFrom.Size = New System.Drawing.Size(87, 19)
        Me.chkFrom.TabIndex = 49
        Me.chkFrom.Text = "From Store"
        Me.chkFrom.UseVisualStyleBackColor = True
        '
        'cmbRptToStore
        '
        Me.cmbRptToStore.DataSource = Me.DsMaterialManagement1
        Me.cmbRptToStore.DisplayMember = "GenSalesStore3.cSellStoreName"
        Me.cmbRptToStore.FormattingEnabled = True
        Me.cmbRptToStore.Location = New System.Drawing.Point(101, 130)
        Me.cmbRptToStore.Name = "cmbRptToStore"
        Me.cmbRptToStore.Size = New System.Drawing.Size(196, 23)
        Me.cmbRptToStore.TabIndex = 48
        Me.cmbRptToStore.ValueMember = "GenSalesStore3.nSellStore"
        '
        'cmbRptFromStore
        '
        Me.cmbRptFromStore.DataSource = Me.DsMaterialManagement1
        Me.cmbRptFromStore.DisplayMember = "GenSalesStore2.cSellStoreName"
        Me.cmbRptFromStore.FormattingEnabled = True
        Me.cmbRptFromStore.Location = New System.Drawing.Point(101, 104)
        Me.cmbRptFromStore.Name = "cmbRptFromStore"
        Me.cmbRptFromStore.Size = New System.Drawing.Size(196, 23)
        Me.cmbRptFromStore.TabIndex = 47
        Me.cmbRptFromStore.ValueMember = "GenSalesStore2.nSellStore"
        '
        'PrinterCombo1
        '
        Me.PrinterCombo1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrinterCombo1.Location = New System.Drawing.Point(11, 256)
        Me.PrinterCombo1.Name = "PrinterCombo1"
        Me.PrinterCombo1.Size = New System.Drawing.Size(286, 56)
        Me.PrinterCombo1.TabIndex = 46
        '
        'cmdHotSale
        '
        Me.cmdHotSale.Location = New System.Drawing.Point(53, 211)
        Me.cmdHotSale.Name = "cmdHotSale"
        Me.cmdHotSale.Size = New System.Drawing.Size(150, 39)
        Me.cmdHotSale.TabIndex = 44
        Me.cmdHotSale.Text = "Dispose Item(ALL)"
        Me.cmdHotSale.UseVisualStyleBackColor = True
        Me.cmdHotSale.Visible = False
        '
        'cmdGenerate
        '
        Me.cmdGenerate.Location = New System.Drawing.Point(53, 167)
        Me.cmdGenerate.Name = "cmdGenerate"
        Me.cmdGenerate.Size = New System.Drawing.Size(150, 37)
        Me.cmdGenerate.TabIndex = 45
        Me.cmdGenerate.Text = "&Generate Issue"
        Me.cmdGenerate.UseVisualStyleBackColor = True
        '
        'cmbItem
        '
        Me.cmbItem.DataSource = Me.DsMaterialManagement1
        Me.cmbItem.DisplayMember = "GenAGItemMaster.cItName"
        Me.cmbItem.DropDownWidth = 300
        Me.cmbItem.FormattingEnabled = True
        Me.cmbItem.Location = New System.Drawing.Point(53, 75)
        Me.cmbItem.Name = "cmbItem"
        Me.cmbItem.Size = New System.Drawing.Size(244, 23)
        Me.cmbItem.TabIndex = 43
        Me.cmbItem.ValueMember = "GenAGItemMaster.nItCode"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(14, 79)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(31, 15)
        Me.Label4.TabIndex = 42
        Me.Label4.Text = "Item"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(27, 49)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(20, 15)
        Me.Label2.TabIndex = 40
        Me.Label2.Text = "To"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 15)
        Me.Label1.TabIndex = 41
        Me.Label1.Text = "From "
        '
        'dtpToDate
        '
        Me.dtpToDate.Location = New System.Drawing.Point(53, 44)
        Me.dtpToDate.Name = "dtpToDate"
        Me.dtpToDate.Size = New System.Drawing.Size(244, 21)
        Me.dtpToDate.TabIndex = 38
        '
        'dtpFromDate
        '
        Me.dtpFromDate.Location = New System.Drawing.Point(54, 13)
        Me.dtpFromDate.Name = "dtpFromDate"
        Me.dtpFromDate.Size = New System.Drawing.Size(243, 21)
        Me.dtpFromDate.TabIndex = 39
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Location = New System.Drawing.Point(303, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(969, 460)
        Me.TabControl1.TabIndex = 51
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.CrystalReportViewer1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 24)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(961, 432)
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
        Me.CrystalReportViewer1.Size = New System.Drawing.Size(950, 405)
        Me.CrystalReportViewer1.TabIndex = 10
        Me.CrystalReportViewer1.ViewTimeSelectionFormula = ""
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.grdSale)
        Me.TabPage2.Location = New System.Drawing.Point(4, 24)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(961, 442)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "View Dispose Reprot"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'grdSale
        '
        Me.grdSale.AllowUserToAddRows = False
        Me.grdSale.AllowUserToDeleteRows = False
        Me.grdSale.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdSale.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdSale.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.cItName, Me.cItUnit, Me.DataGridViewTextBoxColumn1, Me.cReson})
        Me.grdSale.DataMember = "Gen_CALDEZODispose"
        Me.grdSale.Location = New System.Drawing.Point(7, 10)
        Me.grdSale.Name = "grdSale"
        Me.grdSale.ReadOnly = True
        Me.grdSale.Size = New System.Drawing.Size(993, 416)
        Me.grdSale.TabIndex = 0
        '
        'cItName
        '
        Me.cItName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.cItName.DataPropertyName = "cItName"
        Me.cItName.HeaderText = "Item Name"
        Me.cItName.MinimumWidth = 200
        Me.cItName.Name = "cItName"
        Me.cItName.ReadOnly = True
        '
        'cItUnit
        '
        Me.cItUnit.DataPropertyName = "cItUnit"
        Me.cItUnit.HeaderText = "Unit"
        Me.cItUnit.Name = "cItUnit"
        Me.cItUnit.ReadOnly = True
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "nQty"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Qty"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'cReson
        '
        Me.cReson.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.cReson.DataPropertyName = "cReson"
        Me.cReson.HeaderText = "Reason"
        Me.cReson.MinimumWidth = 300
        Me.cReson.Name = "cReson"
        Me.cReson.ReadOnly = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.DataGridView1)
        Me.TabPage3.Location = New System.Drawing.Point(4, 24)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(961, 442)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "View All Item Dispose"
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
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.nQty})
        Me.DataGridView1.DataMember = "Gen_CALDEZODispose1"
        Me.DataGridView1.Location = New System.Drawing.Point(6, 7)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.Size = New System.Drawing.Size(993, 423)
        Me.DataGridView1.TabIndex = 1
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "cItName"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Item Name"
        Me.DataGridViewTextBoxColumn2.MinimumWidth = 300
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "cItUnit"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Unit"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'nQty
        '
        Me.nQty.DataPropertyName = "nQty"
        Me.nQty.HeaderText = "Dispose Qty"
        Me.nQty.Name = "nQty"
        Me.nQty.ReadOnly = True
        '
        'frmIssueReport
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1280, 477)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.chkToStore)
        Me.Controls.Add(Me.chkFrom)
        Me.Controls.Add(Me.cmbRptToStore)
        Me.Controls.Add(Me.cmbRptFromStore)
        Me.Controls.Add(Me.PrinterCombo1)
        Me.Controls.Add(Me.cmdHotSale)
        Me.Controls.Add(Me.cmdGenerate)
        Me.Controls.Add(Me.cmbItem)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.dtpToDate)
        Me.Controls.Add(Me.dtpFromDate)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frmIssueReport"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Actual Production Report"
        CType(Me.DsMaterialManagement1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        CType(Me.grdSale, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DsMaterialManagement1 As ZenraLin.DSMaterialManagement
    Friend WithEvents chkToStore As System.Windows.Forms.CheckBox
    Friend WithEvents chkFrom As System.Windows.Forms.CheckBox
    Friend WithEvents cmbRptToStore As System.Windows.Forms.ComboBox
    Friend WithEvents cmbRptFromStore As System.Windows.Forms.ComboBox
    Friend WithEvents PrinterCombo1 As ZenraLin.PrinterCombo
    Friend WithEvents cmdHotSale As System.Windows.Forms.Button
    Friend WithEvents cmdGenerate As System.Windows.Forms.Button
    Friend WithEvents cmbItem As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents dtpToDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpFromDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents CrystalReportViewer1 As CrystalDecisions.Windows.Forms.CrystalReportViewer
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents grdSale As System.Windows.Forms.DataGridView
    Friend WithEvents cItName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cItUnit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cReson As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents nQty As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
