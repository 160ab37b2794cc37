<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDayCloseStore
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
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cmbStore = New System.Windows.Forms.ComboBox()
        Me.DsMaterialManagement1 = New ZenraLin.DSMaterialManagement()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.dtpDate = New System.Windows.Forms.DateTimePicker()
        Me.cmdExit = New System.Windows.Forms.Button()
        Me.cmdSave = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.CItNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CItUnitDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nOp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NInQtyDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nTrnIn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nPro = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NOutQtyDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nTrnOut = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nMatIssue = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NDisposeQtyDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nActual = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NCloseQtyDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nDiff = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cReason = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Gen_DayClose_MainTableAdapter1 = New ZenraLin.DSMaterialManagementTableAdapters.Gen_DayClose_MainTableAdapter()
        Me.Gen_DayCloseTableAdapter1 = New ZenraLin.DSMaterialManagementTableAdapters.Gen_DayCloseTableAdapter()
        Me.PrinterCombo1 = New ZenraLin.PrinterCombo()
        Me.cmdPrint = New System.Windows.Forms.Button()
        Me.cmdPrintSale = New System.Windows.Forms.Button()
        Me.cmdDel = New System.Windows.Forms.Button()
        Me.chkZeroSale = New System.Windows.Forms.CheckBox()
        Me.chkZeroMovement = New System.Windows.Forms.CheckBox()
        Me.cmdImport = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        CType(Me.DsMaterialManagement1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(785, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(36, 15)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "Store"
        '
        'cmbStore
        '
        Me.cmbStore.DataSource = Me.DsMaterialManagement1.GenSalesStore
        Me.cmbStore.DisplayMember = "cSellStoreName"
        Me.cmbStore.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStore.FormattingEnabled = True
        Me.cmbStore.Location = New System.Drawing.Point(824, 12)
        Me.cmbStore.Name = "cmbStore"
        Me.cmbStore.Size = New System.Drawing.Size(167, 23)
        Me.cmbStore.TabIndex = 8
        Me.cmbStore.ValueMember = "nSellStore"
        '
        'DsMaterialManagement1
        '
        Me.DsMaterialManagement1.DataSetName = "DSMaterialManagement"
        Me.DsMaterialManagement1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(15, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(33, 15)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Date"
        '
        'dtpDate
        '
        Me.dtpDate.CustomFormat = "dd-MMM-yyyy"
        Me.dtpDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDate.Location = New System.Drawing.Point(54, 12)
        Me.dtpDate.Name = "dtpDate"
        Me.dtpDate.Size = New System.Drawing.Size(213, 21)
        Me.dtpDate.TabIndex = 6
        '
        'cmdExit
        '
        Me.cmdExit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdExit.Location = New System.Drawing.Point(916, 478)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(75, 35)
        Me.cmdExit.TabIndex = 10
        Me.cmdExit.Text = "E&xit"
        Me.cmdExit.UseVisualStyleBackColor = True
        '
        'cmdSave
        '
        Me.cmdSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdSave.Location = New System.Drawing.Point(835, 478)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(75, 35)
        Me.cmdSave.TabIndex = 10
        Me.cmdSave.Text = "&Save"
        Me.cmdSave.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Red
        Me.Label3.Location = New System.Drawing.Point(18, 479)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(663, 18)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "After Closing the Day No Entry is possible for this Date , please conform the phy" & _
            "sical stock first "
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
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CItNameDataGridViewTextBoxColumn, Me.CItUnitDataGridViewTextBoxColumn, Me.nOp, Me.NInQtyDataGridViewTextBoxColumn, Me.nTrnIn, Me.nPro, Me.NOutQtyDataGridViewTextBoxColumn, Me.nTrnOut, Me.nMatIssue, Me.NDisposeQtyDataGridViewTextBoxColumn, Me.nActual, Me.NCloseQtyDataGridViewTextBoxColumn, Me.nDiff, Me.cReason})
        Me.DataGridView1.DataMember = "Gen_DayClose"
        Me.DataGridView1.DataSource = Me.DsMaterialManagement1
        Me.DataGridView1.Location = New System.Drawing.Point(11, 82)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(1190, 390)
        Me.DataGridView1.TabIndex = 0
        '
        'CItNameDataGridViewTextBoxColumn
        '
        Me.CItNameDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.CItNameDataGridViewTextBoxColumn.DataPropertyName = "cItName"
        Me.CItNameDataGridViewTextBoxColumn.HeaderText = "Item Name"
        Me.CItNameDataGridViewTextBoxColumn.MinimumWidth = 200
        Me.CItNameDataGridViewTextBoxColumn.Name = "CItNameDataGridViewTextBoxColumn"
        Me.CItNameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CItUnitDataGridViewTextBoxColumn
        '
        Me.CItUnitDataGridViewTextBoxColumn.DataPropertyName = "cItUnit"
        Me.CItUnitDataGridViewTextBoxColumn.HeaderText = "Unit"
        Me.CItUnitDataGridViewTextBoxColumn.Name = "CItUnitDataGridViewTextBoxColumn"
        Me.CItUnitDataGridViewTextBoxColumn.ReadOnly = True
        Me.CItUnitDataGridViewTextBoxColumn.Width = 30
        '
        'nOp
        '
        Me.nOp.DataPropertyName = "nOp"
        Me.nOp.HeaderText = "Opening"
        Me.nOp.Name = "nOp"
        Me.nOp.ReadOnly = True
        Me.nOp.Width = 60
        '
        'NInQtyDataGridViewTextBoxColumn
        '
        Me.NInQtyDataGridViewTextBoxColumn.DataPropertyName = "nInQty"
        Me.NInQtyDataGridViewTextBoxColumn.HeaderText = "In Qty"
        Me.NInQtyDataGridViewTextBoxColumn.Name = "NInQtyDataGridViewTextBoxColumn"
        Me.NInQtyDataGridViewTextBoxColumn.ReadOnly = True
        Me.NInQtyDataGridViewTextBoxColumn.Width = 80
        '
        'nTrnIn
        '
        Me.nTrnIn.DataPropertyName = "nTrnIn"
        Me.nTrnIn.HeaderText = "Trn.In"
        Me.nTrnIn.Name = "nTrnIn"
        Me.nTrnIn.ReadOnly = True
        Me.nTrnIn.Width = 80
        '
        'nPro
        '
        Me.nPro.DataPropertyName = "nPro"
        Me.nPro.HeaderText = "Pro."
        Me.nPro.MinimumWidth = 80
        Me.nPro.Name = "nPro"
        Me.nPro.ReadOnly = True
        Me.nPro.Width = 80
        '
        'NOutQtyDataGridViewTextBoxColumn
        '
        Me.NOutQtyDataGridViewTextBoxColumn.DataPropertyName = "nOutQty"
        Me.NOutQtyDataGridViewTextBoxColumn.HeaderText = "Out Qty"
        Me.NOutQtyDataGridViewTextBoxColumn.Name = "NOutQtyDataGridViewTextBoxColumn"
        Me.NOutQtyDataGridViewTextBoxColumn.ReadOnly = True
        Me.NOutQtyDataGridViewTextBoxColumn.Width = 80
        '
        'nTrnOut
        '
        Me.nTrnOut.DataPropertyName = "nTrnOut"
        Me.nTrnOut.HeaderText = "Trn.Out"
        Me.nTrnOut.Name = "nTrnOut"
        Me.nTrnOut.ReadOnly = True
        Me.nTrnOut.Width = 80
        '
        'nMatIssue
        '
        Me.nMatIssue.DataPropertyName = "nMatIssue"
        Me.nMatIssue.HeaderText = "Mat. Issue"
        Me.nMatIssue.Name = "nMatIssue"
        Me.nMatIssue.ReadOnly = True
        Me.nMatIssue.Width = 80
        '
        'NDisposeQtyDataGridViewTextBoxColumn
        '
        Me.NDisposeQtyDataGridViewTextBoxColumn.DataPropertyName = "nDisposeQty"
        Me.NDisposeQtyDataGridViewTextBoxColumn.HeaderText = "Dispose Qty"
        Me.NDisposeQtyDataGridViewTextBoxColumn.Name = "NDisposeQtyDataGridViewTextBoxColumn"
        Me.NDisposeQtyDataGridViewTextBoxColumn.ReadOnly = True
        Me.NDisposeQtyDataGridViewTextBoxColumn.Width = 80
        '
        'nActual
        '
        Me.nActual.DataPropertyName = "nActual"
        Me.nActual.HeaderText = "System"
        Me.nActual.Name = "nActual"
        Me.nActual.ReadOnly = True
        Me.nActual.Width = 60
        '
        'NCloseQtyDataGridViewTextBoxColumn
        '
        Me.NCloseQtyDataGridViewTextBoxColumn.DataPropertyName = "nCloseQty"
        Me.NCloseQtyDataGridViewTextBoxColumn.HeaderText = "Actual"
        Me.NCloseQtyDataGridViewTextBoxColumn.Name = "NCloseQtyDataGridViewTextBoxColumn"
        Me.NCloseQtyDataGridViewTextBoxColumn.Width = 80
        '
        'nDiff
        '
        Me.nDiff.DataPropertyName = "nDiff"
        Me.nDiff.HeaderText = "Diff."
        Me.nDiff.Name = "nDiff"
        Me.nDiff.ReadOnly = True
        Me.nDiff.Width = 60
        '
        'cReason
        '
        Me.cReason.DataPropertyName = "cReason"
        Me.cReason.HeaderText = "Reason"
        Me.cReason.Name = "cReason"
        '
        'Gen_DayClose_MainTableAdapter1
        '
        Me.Gen_DayClose_MainTableAdapter1.ClearBeforeFill = True
        '
        'Gen_DayCloseTableAdapter1
        '
        Me.Gen_DayCloseTableAdapter1.ClearBeforeFill = True
        '
        'PrinterCombo1
        '
        Me.PrinterCombo1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrinterCombo1.Location = New System.Drawing.Point(273, 2)
        Me.PrinterCombo1.Name = "PrinterCombo1"
        Me.PrinterCombo1.Size = New System.Drawing.Size(261, 56)
        Me.PrinterCombo1.TabIndex = 12
        '
        'cmdPrint
        '
        Me.cmdPrint.Location = New System.Drawing.Point(540, 2)
        Me.cmdPrint.Name = "cmdPrint"
        Me.cmdPrint.Size = New System.Drawing.Size(76, 53)
        Me.cmdPrint.TabIndex = 13
        Me.cmdPrint.Text = "Print"
        Me.cmdPrint.UseVisualStyleBackColor = True
        '
        'cmdPrintSale
        '
        Me.cmdPrintSale.Location = New System.Drawing.Point(622, 2)
        Me.cmdPrintSale.Name = "cmdPrintSale"
        Me.cmdPrintSale.Size = New System.Drawing.Size(157, 53)
        Me.cmdPrintSale.TabIndex = 14
        Me.cmdPrintSale.Text = "Sales with Stock"
        Me.cmdPrintSale.UseVisualStyleBackColor = True
        '
        'cmdDel
        '
        Me.cmdDel.Location = New System.Drawing.Point(1078, 12)
        Me.cmdDel.Name = "cmdDel"
        Me.cmdDel.Size = New System.Drawing.Size(75, 64)
        Me.cmdDel.TabIndex = 15
        Me.cmdDel.Text = "Delete Day Close"
        Me.cmdDel.UseVisualStyleBackColor = True
        '
        'chkZeroSale
        '
        Me.chkZeroSale.AutoSize = True
        Me.chkZeroSale.Location = New System.Drawing.Point(622, 61)
        Me.chkZeroSale.Name = "chkZeroSale"
        Me.chkZeroSale.Size = New System.Drawing.Size(129, 19)
        Me.chkZeroSale.TabIndex = 16
        Me.chkZeroSale.Text = "Include Zero Sales"
        Me.chkZeroSale.UseVisualStyleBackColor = True
        '
        'chkZeroMovement
        '
        Me.chkZeroMovement.AutoSize = True
        Me.chkZeroMovement.Location = New System.Drawing.Point(460, 59)
        Me.chkZeroMovement.Name = "chkZeroMovement"
        Me.chkZeroMovement.Size = New System.Drawing.Size(153, 19)
        Me.chkZeroMovement.TabIndex = 17
        Me.chkZeroMovement.Text = "Include Zero Movement"
        Me.chkZeroMovement.UseVisualStyleBackColor = True
        '
        'cmdImport
        '
        Me.cmdImport.Location = New System.Drawing.Point(997, 12)
        Me.cmdImport.Name = "cmdImport"
        Me.cmdImport.Size = New System.Drawing.Size(75, 64)
        Me.cmdImport.TabIndex = 18
        Me.cmdImport.Text = "Import Actual Stock"
        Me.cmdImport.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'frmDayCloseStore
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1213, 517)
        Me.Controls.Add(Me.cmdImport)
        Me.Controls.Add(Me.chkZeroMovement)
        Me.Controls.Add(Me.chkZeroSale)
        Me.Controls.Add(Me.cmdDel)
        Me.Controls.Add(Me.cmdPrintSale)
        Me.Controls.Add(Me.cmdPrint)
        Me.Controls.Add(Me.PrinterCombo1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.cmdExit)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cmbStore)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.dtpDate)
        Me.Controls.Add(Me.DataGridView1)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.Name = "frmDayCloseStore"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Day Close Store"
        CType(Me.DsMaterialManagement1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmbStore As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents dtpDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents cmdExit As System.Windows.Forms.Button
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents DsMaterialManagement1 As ZenraLin.DSMaterialManagement
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Gen_DayClose_MainTableAdapter1 As ZenraLin.DSMaterialManagementTableAdapters.Gen_DayClose_MainTableAdapter
    Friend WithEvents Gen_DayCloseTableAdapter1 As ZenraLin.DSMaterialManagementTableAdapters.Gen_DayCloseTableAdapter
    Friend WithEvents PrinterCombo1 As ZenraLin.PrinterCombo
    Friend WithEvents cmdPrint As System.Windows.Forms.Button
    Friend WithEvents cmdPrintSale As System.Windows.Forms.Button
    Friend WithEvents cmdDel As System.Windows.Forms.Button
    Friend WithEvents chkZeroSale As System.Windows.Forms.CheckBox
    Friend WithEvents chkZeroMovement As System.Windows.Forms.CheckBox
    Friend WithEvents CItNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CItUnitDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents nOp As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NInQtyDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents nTrnIn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents nPro As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NOutQtyDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents nTrnOut As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents nMatIssue As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NDisposeQtyDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents nActual As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NCloseQtyDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents nDiff As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cReason As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cmdImport As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
End Class
