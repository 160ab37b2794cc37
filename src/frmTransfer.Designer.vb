<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTransfer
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
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.cmbFromStore = New System.Windows.Forms.ComboBox()
        Me.DsMaterialManagement1 = New ZenraLin.DSMaterialManagement()
        Me.cmbToStore = New System.Windows.Forms.ComboBox()
        Me.cmbItem = New System.Windows.Forms.ComboBox()
        Me.txtQty = New System.Windows.Forms.TextBox()
        Me.dtpDate = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.grpNew = New System.Windows.Forms.GroupBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtStock = New System.Windows.Forms.TextBox()
        Me.cmdExit = New System.Windows.Forms.Button()
        Me.cmdUpdate = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.chkToStore = New System.Windows.Forms.CheckBox()
        Me.chkFrom = New System.Windows.Forms.CheckBox()
        Me.cmbRptItem = New System.Windows.Forms.ComboBox()
        Me.cmbRptToStore = New System.Windows.Forms.ComboBox()
        Me.cmbRptFromStore = New System.Windows.Forms.ComboBox()
        Me.PrinterCombo1 = New ZenraLin.PrinterCombo()
        Me.cmdPrint = New System.Windows.Forms.Button()
        Me.dtpTo = New System.Windows.Forms.DateTimePicker()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CItNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CItUnitDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CSellStoreNameFromDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NQtyDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CSellStoreNameToDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nUserID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dtpFrom = New System.Windows.Forms.DateTimePicker()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.chkItem = New System.Windows.Forms.CheckBox()
        CType(Me.DsMaterialManagement1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpNew.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmbFromStore
        '
        Me.cmbFromStore.DataSource = Me.DsMaterialManagement1.GenSalesStore
        Me.cmbFromStore.DisplayMember = "cSellStoreName"
        Me.cmbFromStore.FormattingEnabled = True
        Me.cmbFromStore.Location = New System.Drawing.Point(59, 52)
        Me.cmbFromStore.Name = "cmbFromStore"
        Me.cmbFromStore.Size = New System.Drawing.Size(198, 23)
        Me.cmbFromStore.TabIndex = 0
        Me.cmbFromStore.ValueMember = "nSellStore"
        '
        'DsMaterialManagement1
        '
        Me.DsMaterialManagement1.DataSetName = "DSMaterialManagement"
        Me.DsMaterialManagement1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'cmbToStore
        '
        Me.cmbToStore.DataSource = Me.DsMaterialManagement1.GenSalesStore1
        Me.cmbToStore.DisplayMember = "cSellStoreName"
        Me.cmbToStore.FormattingEnabled = True
        Me.cmbToStore.Location = New System.Drawing.Point(295, 52)
        Me.cmbToStore.Name = "cmbToStore"
        Me.cmbToStore.Size = New System.Drawing.Size(152, 23)
        Me.cmbToStore.TabIndex = 1
        Me.cmbToStore.ValueMember = "nSellStore"
        '
        'cmbItem
        '
        Me.cmbItem.DataSource = Me.DsMaterialManagement1.GenAGItemMaster
        Me.cmbItem.DisplayMember = "cItName"
        Me.cmbItem.FormattingEnabled = True
        Me.cmbItem.Location = New System.Drawing.Point(59, 83)
        Me.cmbItem.Name = "cmbItem"
        Me.cmbItem.Size = New System.Drawing.Size(388, 23)
        Me.cmbItem.TabIndex = 2
        Me.cmbItem.ValueMember = "nItCode"
        '
        'txtQty
        '
        Me.txtQty.Location = New System.Drawing.Point(580, 84)
        Me.txtQty.Name = "txtQty"
        Me.txtQty.Size = New System.Drawing.Size(70, 21)
        Me.txtQty.TabIndex = 3
        '
        'dtpDate
        '
        Me.dtpDate.CustomFormat = "dd-MMM-yyyy"
        Me.dtpDate.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDate.Location = New System.Drawing.Point(59, 22)
        Me.dtpDate.Name = "dtpDate"
        Me.dtpDate.Size = New System.Drawing.Size(198, 21)
        Me.dtpDate.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(16, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(33, 15)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Date"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(16, 57)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(36, 15)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "From"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(265, 57)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(20, 15)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "To"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(17, 87)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(31, 15)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Item"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(553, 87)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(24, 15)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Qty"
        '
        'grpNew
        '
        Me.grpNew.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpNew.Controls.Add(Me.Label11)
        Me.grpNew.Controls.Add(Me.txtStock)
        Me.grpNew.Controls.Add(Me.cmdExit)
        Me.grpNew.Controls.Add(Me.cmdUpdate)
        Me.grpNew.Controls.Add(Me.dtpDate)
        Me.grpNew.Controls.Add(Me.Label3)
        Me.grpNew.Controls.Add(Me.cmbFromStore)
        Me.grpNew.Controls.Add(Me.Label5)
        Me.grpNew.Controls.Add(Me.cmbToStore)
        Me.grpNew.Controls.Add(Me.Label4)
        Me.grpNew.Controls.Add(Me.cmbItem)
        Me.grpNew.Controls.Add(Me.Label2)
        Me.grpNew.Controls.Add(Me.txtQty)
        Me.grpNew.Controls.Add(Me.Label1)
        Me.grpNew.Location = New System.Drawing.Point(6, 3)
        Me.grpNew.Name = "grpNew"
        Me.grpNew.Size = New System.Drawing.Size(889, 120)
        Me.grpNew.TabIndex = 6
        Me.grpNew.TabStop = False
        Me.grpNew.Text = "New Transfer"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(450, 88)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(37, 15)
        Me.Label11.TabIndex = 8
        Me.Label11.Text = "Stock"
        '
        'txtStock
        '
        Me.txtStock.Enabled = False
        Me.txtStock.Location = New System.Drawing.Point(488, 85)
        Me.txtStock.Name = "txtStock"
        Me.txtStock.Size = New System.Drawing.Size(63, 21)
        Me.txtStock.TabIndex = 7
        '
        'cmdExit
        '
        Me.cmdExit.Location = New System.Drawing.Point(732, 81)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(75, 26)
        Me.cmdExit.TabIndex = 6
        Me.cmdExit.Text = "E&xit"
        Me.cmdExit.UseVisualStyleBackColor = True
        '
        'cmdUpdate
        '
        Me.cmdUpdate.Location = New System.Drawing.Point(655, 81)
        Me.cmdUpdate.Name = "cmdUpdate"
        Me.cmdUpdate.Size = New System.Drawing.Size(75, 26)
        Me.cmdUpdate.TabIndex = 6
        Me.cmdUpdate.Text = "Update"
        Me.cmdUpdate.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.chkItem)
        Me.GroupBox1.Controls.Add(Me.chkToStore)
        Me.GroupBox1.Controls.Add(Me.chkFrom)
        Me.GroupBox1.Controls.Add(Me.cmbRptItem)
        Me.GroupBox1.Controls.Add(Me.cmbRptToStore)
        Me.GroupBox1.Controls.Add(Me.cmbRptFromStore)
        Me.GroupBox1.Controls.Add(Me.PrinterCombo1)
        Me.GroupBox1.Controls.Add(Me.cmdPrint)
        Me.GroupBox1.Controls.Add(Me.dtpTo)
        Me.GroupBox1.Controls.Add(Me.DataGridView1)
        Me.GroupBox1.Controls.Add(Me.dtpFrom)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 129)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(889, 254)
        Me.GroupBox1.TabIndex = 7
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "View Transfer"
        '
        'chkToStore
        '
        Me.chkToStore.AutoSize = True
        Me.chkToStore.Location = New System.Drawing.Point(184, 44)
        Me.chkToStore.Name = "chkToStore"
        Me.chkToStore.Size = New System.Drawing.Size(71, 19)
        Me.chkToStore.TabIndex = 22
        Me.chkToStore.Text = "To Store"
        Me.chkToStore.UseVisualStyleBackColor = True
        '
        'chkFrom
        '
        Me.chkFrom.AutoSize = True
        Me.chkFrom.Location = New System.Drawing.Point(184, 21)
        Me.chkFrom.Name = "chkFrom"
        Me.chkFrom.Size = New System.Drawing.Size(87, 19)
        Me.chkFrom.TabIndex = 21
        Me.chkFrom.Text = "From Store"
        Me.chkFrom.UseVisualStyleBackColor = True
        '
        'cmbRptItem
        '
        Me.cmbRptItem.DataSource = Me.DsMaterialManagement1.GenAGItemMaster1
        Me.cmbRptItem.DisplayMember = "cItName"
        Me.cmbRptItem.FormattingEnabled = True
        Me.cmbRptItem.Location = New System.Drawing.Point(271, 71)
        Me.cmbRptItem.Name = "cmbRptItem"
        Me.cmbRptItem.Size = New System.Drawing.Size(196, 23)
        Me.cmbRptItem.TabIndex = 19
        Me.cmbRptItem.ValueMember = "nItCode"
        '
        'cmbRptToStore
        '
        Me.cmbRptToStore.DataSource = Me.DsMaterialManagement1.GenSalesStore3
        Me.cmbRptToStore.DisplayMember = "cSellStoreName"
        Me.cmbRptToStore.FormattingEnabled = True
        Me.cmbRptToStore.Location = New System.Drawing.Point(271, 45)
        Me.cmbRptToStore.Name = "cmbRptToStore"
        Me.cmbRptToStore.Size = New System.Drawing.Size(196, 23)
        Me.cmbRptToStore.TabIndex = 17
        Me.cmbRptToStore.ValueMember = "nSellStore"
        '
        'cmbRptFromStore
        '
        Me.cmbRptFromStore.DataSource = Me.DsMaterialManagement1.GenSalesStore2
        Me.cmbRptFromStore.DisplayMember = "cSellStoreName"
        Me.cmbRptFromStore.FormattingEnabled = True
        Me.cmbRptFromStore.Location = New System.Drawing.Point(271, 19)
        Me.cmbRptFromStore.Name = "cmbRptFromStore"
        Me.cmbRptFromStore.Size = New System.Drawing.Size(196, 23)
        Me.cmbRptFromStore.TabIndex = 15
        Me.cmbRptFromStore.ValueMember = "nSellStore"
        '
        'PrinterCombo1
        '
        Me.PrinterCombo1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrinterCombo1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrinterCombo1.Location = New System.Drawing.Point(475, 18)
        Me.PrinterCombo1.Name = "PrinterCombo1"
        Me.PrinterCombo1.Size = New System.Drawing.Size(257, 53)
        Me.PrinterCombo1.TabIndex = 14
        '
        'cmdPrint
        '
        Me.cmdPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdPrint.Location = New System.Drawing.Point(749, 24)
        Me.cmdPrint.Name = "cmdPrint"
        Me.cmdPrint.Size = New System.Drawing.Size(134, 26)
        Me.cmdPrint.TabIndex = 7
        Me.cmdPrint.Text = "Print"
        Me.cmdPrint.UseVisualStyleBackColor = True
        '
        'dtpTo
        '
        Me.dtpTo.CustomFormat = "dd-MM-yyyy"
        Me.dtpTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpTo.Location = New System.Drawing.Point(50, 45)
        Me.dtpTo.Name = "dtpTo"
        Me.dtpTo.Size = New System.Drawing.Size(113, 21)
        Me.dtpTo.TabIndex = 6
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
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DDateDataGridViewTextBoxColumn, Me.CItNameDataGridViewTextBoxColumn, Me.CItUnitDataGridViewTextBoxColumn, Me.CSellStoreNameFromDataGridViewTextBoxColumn, Me.NQtyDataGridViewTextBoxColumn, Me.CSellStoreNameToDataGridViewTextBoxColumn, Me.nUserID})
        Me.DataGridView1.DataMember = "Gen_StoreTransfer_View"
        Me.DataGridView1.DataSource = Me.DsMaterialManagement1
        Me.DataGridView1.Location = New System.Drawing.Point(6, 95)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.Size = New System.Drawing.Size(877, 153)
        Me.DataGridView1.TabIndex = 1
        '
        'DDateDataGridViewTextBoxColumn
        '
        Me.DDateDataGridViewTextBoxColumn.DataPropertyName = "dDate"
        DataGridViewCellStyle2.Format = "dd-MM-yyyy"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.DDateDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle2
        Me.DDateDataGridViewTextBoxColumn.HeaderText = "Date"
        Me.DDateDataGridViewTextBoxColumn.Name = "DDateDataGridViewTextBoxColumn"
        Me.DDateDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CItNameDataGridViewTextBoxColumn
        '
        Me.CItNameDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.CItNameDataGridViewTextBoxColumn.DataPropertyName = "cItName"
        Me.CItNameDataGridViewTextBoxColumn.HeaderText = "Item"
        Me.CItNameDataGridViewTextBoxColumn.MinimumWidth = 150
        Me.CItNameDataGridViewTextBoxColumn.Name = "CItNameDataGridViewTextBoxColumn"
        Me.CItNameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CItUnitDataGridViewTextBoxColumn
        '
        Me.CItUnitDataGridViewTextBoxColumn.DataPropertyName = "cItUnit"
        Me.CItUnitDataGridViewTextBoxColumn.HeaderText = "Unit"
        Me.CItUnitDataGridViewTextBoxColumn.Name = "CItUnitDataGridViewTextBoxColumn"
        Me.CItUnitDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CSellStoreNameFromDataGridViewTextBoxColumn
        '
        Me.CSellStoreNameFromDataGridViewTextBoxColumn.DataPropertyName = "cSellStoreNameFrom"
        Me.CSellStoreNameFromDataGridViewTextBoxColumn.HeaderText = "From Store"
        Me.CSellStoreNameFromDataGridViewTextBoxColumn.Name = "CSellStoreNameFromDataGridViewTextBoxColumn"
        Me.CSellStoreNameFromDataGridViewTextBoxColumn.ReadOnly = True
        '
        'NQtyDataGridViewTextBoxColumn
        '
        Me.NQtyDataGridViewTextBoxColumn.DataPropertyName = "nQty"
        Me.NQtyDataGridViewTextBoxColumn.HeaderText = "Qty"
        Me.NQtyDataGridViewTextBoxColumn.Name = "NQtyDataGridViewTextBoxColumn"
        Me.NQtyDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CSellStoreNameToDataGridViewTextBoxColumn
        '
        Me.CSellStoreNameToDataGridViewTextBoxColumn.DataPropertyName = "cSellStoreNameTo"
        Me.CSellStoreNameToDataGridViewTextBoxColumn.HeaderText = "To Store"
        Me.CSellStoreNameToDataGridViewTextBoxColumn.Name = "CSellStoreNameToDataGridViewTextBoxColumn"
        Me.CSellStoreNameToDataGridViewTextBoxColumn.ReadOnly = True
        '
        'nUserID
        '
        Me.nUserID.DataPropertyName = "nUserID"
        Me.nUserID.HeaderText = "USERID"
        Me.nUserID.Name = "nUserID"
        Me.nUserID.ReadOnly = True
        '
        'dtpFrom
        '
        Me.dtpFrom.CustomFormat = "dd-MM-yyyy"
        Me.dtpFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpFrom.Location = New System.Drawing.Point(50, 21)
        Me.dtpFrom.Name = "dtpFrom"
        Me.dtpFrom.Size = New System.Drawing.Size(113, 21)
        Me.dtpFrom.TabIndex = 0
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(26, 48)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(20, 15)
        Me.Label7.TabIndex = 5
        Me.Label7.Text = "To"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(9, 24)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(36, 15)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "From"
        '
        'chkItem
        '
        Me.chkItem.AutoSize = True
        Me.chkItem.Location = New System.Drawing.Point(184, 69)
        Me.chkItem.Name = "chkItem"
        Me.chkItem.Size = New System.Drawing.Size(50, 19)
        Me.chkItem.TabIndex = 23
        Me.chkItem.Text = "Item"
        Me.chkItem.UseVisualStyleBackColor = True
        '
        'frmTransfer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(907, 395)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.grpNew)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "frmTransfer"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Transfer Mterial"
        CType(Me.DsMaterialManagement1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpNew.ResumeLayout(False)
        Me.grpNew.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DsMaterialManagement1 As ZenraLin.DSMaterialManagement
    Friend WithEvents cmbFromStore As System.Windows.Forms.ComboBox
    Friend WithEvents cmbToStore As System.Windows.Forms.ComboBox
    Friend WithEvents cmbItem As System.Windows.Forms.ComboBox
    Friend WithEvents txtQty As System.Windows.Forms.TextBox
    Friend WithEvents dtpDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents grpNew As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdExit As System.Windows.Forms.Button
    Friend WithEvents cmdUpdate As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents dtpFrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpTo As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cmdPrint As System.Windows.Forms.Button
    Friend WithEvents PrinterCombo1 As ZenraLin.PrinterCombo
    Friend WithEvents cmbRptFromStore As System.Windows.Forms.ComboBox
    Friend WithEvents cmbRptItem As System.Windows.Forms.ComboBox
    Friend WithEvents cmbRptToStore As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtStock As System.Windows.Forms.TextBox
    Friend WithEvents DDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CItNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CItUnitDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CSellStoreNameFromDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NQtyDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CSellStoreNameToDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents nUserID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents chkToStore As System.Windows.Forms.CheckBox
    Friend WithEvents chkFrom As System.Windows.Forms.CheckBox
    Friend WithEvents chkItem As System.Windows.Forms.CheckBox
End Class
