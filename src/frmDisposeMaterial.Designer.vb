<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDisposeMaterial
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
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmdSave = New System.Windows.Forms.Button()
        Me.cmdCancel = New System.Windows.Forms.Button()
        Me.cmdExit = New System.Windows.Forms.Button()
        Me.grdItem = New System.Windows.Forms.DataGridView()
        Me.NItCodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.DsMaterialManagement1 = New ZenraLin.DSMaterialManagement()
        Me.NQtyDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CResonDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GenTortaLio_MatDispoTableAdapter1 = New ZenraLin.DSMaterialManagementTableAdapters.GenTortaLio_MatDispoTableAdapter()
        Me.cmbStore = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        CType(Me.grdItem, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsMaterialManagement1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(51, 10)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(213, 21)
        Me.DateTimePicker1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(33, 15)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Date"
        '
        'cmdSave
        '
        Me.cmdSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdSave.Location = New System.Drawing.Point(15, 271)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(75, 34)
        Me.cmdSave.TabIndex = 3
        Me.cmdSave.Text = "&Save"
        Me.cmdSave.UseVisualStyleBackColor = True
        '
        'cmdCancel
        '
        Me.cmdCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdCancel.Location = New System.Drawing.Point(302, 271)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(75, 34)
        Me.cmdCancel.TabIndex = 3
        Me.cmdCancel.Text = "&Cancel"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'cmdExit
        '
        Me.cmdExit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdExit.Location = New System.Drawing.Point(590, 271)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(75, 34)
        Me.cmdExit.TabIndex = 3
        Me.cmdExit.Text = "E&xit"
        Me.cmdExit.UseVisualStyleBackColor = True
        '
        'grdItem
        '
        Me.grdItem.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdItem.AutoGenerateColumns = False
        Me.grdItem.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdItem.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NItCodeDataGridViewTextBoxColumn, Me.NQtyDataGridViewTextBoxColumn, Me.CResonDataGridViewTextBoxColumn})
        Me.grdItem.DataMember = "GenTortaLio_MatDispo"
        Me.grdItem.DataSource = Me.DsMaterialManagement1
        Me.grdItem.Location = New System.Drawing.Point(12, 37)
        Me.grdItem.Name = "grdItem"
        Me.grdItem.Size = New System.Drawing.Size(653, 229)
        Me.grdItem.TabIndex = 2
        '
        'NItCodeDataGridViewTextBoxColumn
        '
        Me.NItCodeDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.NItCodeDataGridViewTextBoxColumn.DataPropertyName = "nItCode"
        Me.NItCodeDataGridViewTextBoxColumn.DataSource = Me.DsMaterialManagement1
        Me.NItCodeDataGridViewTextBoxColumn.DisplayMember = "GenAGItemMaster.cItName"
        Me.NItCodeDataGridViewTextBoxColumn.HeaderText = "Item Name"
        Me.NItCodeDataGridViewTextBoxColumn.MinimumWidth = 200
        Me.NItCodeDataGridViewTextBoxColumn.Name = "NItCodeDataGridViewTextBoxColumn"
        Me.NItCodeDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.NItCodeDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.NItCodeDataGridViewTextBoxColumn.ValueMember = "GenAGItemMaster.nItCode"
        '
        'DsMaterialManagement1
        '
        Me.DsMaterialManagement1.DataSetName = "DSMaterialManagement"
        Me.DsMaterialManagement1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'NQtyDataGridViewTextBoxColumn
        '
        Me.NQtyDataGridViewTextBoxColumn.DataPropertyName = "nQty"
        Me.NQtyDataGridViewTextBoxColumn.HeaderText = "Qty"
        Me.NQtyDataGridViewTextBoxColumn.Name = "NQtyDataGridViewTextBoxColumn"
        '
        'CResonDataGridViewTextBoxColumn
        '
        Me.CResonDataGridViewTextBoxColumn.DataPropertyName = "cReson"
        Me.CResonDataGridViewTextBoxColumn.HeaderText = "Reason"
        Me.CResonDataGridViewTextBoxColumn.MinimumWidth = 300
        Me.CResonDataGridViewTextBoxColumn.Name = "CResonDataGridViewTextBoxColumn"
        Me.CResonDataGridViewTextBoxColumn.Width = 300
        '
        'GenTortaLio_MatDispoTableAdapter1
        '
        Me.GenTortaLio_MatDispoTableAdapter1.ClearBeforeFill = True
        '
        'cmbStore
        '
        Me.cmbStore.DataSource = Me.DsMaterialManagement1.GenSalesStore
        Me.cmbStore.DisplayMember = "cSellStoreName"
        Me.cmbStore.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStore.FormattingEnabled = True
        Me.cmbStore.Location = New System.Drawing.Point(491, 9)
        Me.cmbStore.Name = "cmbStore"
        Me.cmbStore.Size = New System.Drawing.Size(167, 23)
        Me.cmbStore.TabIndex = 4
        Me.cmbStore.ValueMember = "nSellStore"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(452, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(36, 15)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Store"
        '
        'frmDisposeMaterial
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(667, 308)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cmbStore)
        Me.Controls.Add(Me.cmdExit)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.grdItem)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "frmDisposeMaterial"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Dispose Material"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.grdItem, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsMaterialManagement1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents grdItem As System.Windows.Forms.DataGridView
    Friend WithEvents NItCodeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DsMaterialManagement1 As ZenraLin.DSMaterialManagement
    Friend WithEvents NQtyDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CResonDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents cmdExit As System.Windows.Forms.Button
    Friend WithEvents GenTortaLio_MatDispoTableAdapter1 As ZenraLin.DSMaterialManagementTableAdapters.GenTortaLio_MatDispoTableAdapter
    Friend WithEvents cmbStore As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
