<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProduction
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
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cmbStore = New System.Windows.Forms.ComboBox()
        Me.cmdExit = New System.Windows.Forms.Button()
        Me.cmdCancel = New System.Windows.Forms.Button()
        Me.cmdSave = New System.Windows.Forms.Button()
        Me.grdItem = New System.Windows.Forms.DataGridView()
        Me.nItCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NItCodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.NQtyDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CResonDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.GenTortaLio_ProTableAdapter1 = New ZenraLin.DSMaterialManagementTableAdapters.GenTortaLio_ProTableAdapter()
        CType(Me.DsMaterialManagement1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdItem, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DsMaterialManagement1
        '
        Me.DsMaterialManagement1.DataSetName = "DSMaterialManagement"
        Me.DsMaterialManagement1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(412, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(57, 15)
        Me.Label2.TabIndex = 21
        Me.Label2.Text = "For Store"
        '
        'cmbStore
        '
        Me.cmbStore.DataSource = Me.DsMaterialManagement1.GenSalesStore
        Me.cmbStore.DisplayMember = "cSellStoreName"
        Me.cmbStore.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStore.FormattingEnabled = True
        Me.cmbStore.Location = New System.Drawing.Point(486, 6)
        Me.cmbStore.Name = "cmbStore"
        Me.cmbStore.Size = New System.Drawing.Size(167, 23)
        Me.cmbStore.TabIndex = 20
        Me.cmbStore.ValueMember = "nSellStore"
        '
        'cmdExit
        '
        Me.cmdExit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdExit.Location = New System.Drawing.Point(585, 268)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(75, 34)
        Me.cmdExit.TabIndex = 18
        Me.cmdExit.Text = "E&xit"
        Me.cmdExit.UseVisualStyleBackColor = True
        '
        'cmdCancel
        '
        Me.cmdCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdCancel.Location = New System.Drawing.Point(297, 268)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(75, 34)
        Me.cmdCancel.TabIndex = 19
        Me.cmdCancel.Text = "&Cancel"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'cmdSave
        '
        Me.cmdSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdSave.Location = New System.Drawing.Point(10, 268)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(75, 34)
        Me.cmdSave.TabIndex = 17
        Me.cmdSave.Text = "&Save"
        Me.cmdSave.UseVisualStyleBackColor = True
        '
        'grdItem
        '
        Me.grdItem.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdItem.AutoGenerateColumns = False
        Me.grdItem.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdItem.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.nItCode, Me.NItCodeDataGridViewTextBoxColumn, Me.NQtyDataGridViewTextBoxColumn, Me.CResonDataGridViewTextBoxColumn})
        Me.grdItem.DataMember = "GenTortaLio_Pro"
        Me.grdItem.DataSource = Me.DsMaterialManagement1
        Me.grdItem.Location = New System.Drawing.Point(7, 34)
        Me.grdItem.Name = "grdItem"
        Me.grdItem.Size = New System.Drawing.Size(653, 229)
        Me.grdItem.TabIndex = 16
        '
        'nItCode
        '
        Me.nItCode.DataPropertyName = "nItCode"
        Me.nItCode.HeaderText = "Code"
        Me.nItCode.Name = "nItCode"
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
        'NQtyDataGridViewTextBoxColumn
        '
        Me.NQtyDataGridViewTextBoxColumn.DataPropertyName = "nQty"
        Me.NQtyDataGridViewTextBoxColumn.HeaderText = "Qty"
        Me.NQtyDataGridViewTextBoxColumn.Name = "NQtyDataGridViewTextBoxColumn"
        '
        'CResonDataGridViewTextBoxColumn
        '
        Me.CResonDataGridViewTextBoxColumn.DataPropertyName = "cReson"
        Me.CResonDataGridViewTextBoxColumn.HeaderText = "Comment"
        Me.CResonDataGridViewTextBoxColumn.MinimumWidth = 300
        Me.CResonDataGridViewTextBoxColumn.Name = "CResonDataGridViewTextBoxColumn"
        Me.CResonDataGridViewTextBoxColumn.Width = 300
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(7, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(33, 15)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "Date"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(46, 7)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(213, 21)
        Me.DateTimePicker1.TabIndex = 14
        '
        'GenTortaLio_ProTableAdapter1
        '
        Me.GenTortaLio_ProTableAdapter1.ClearBeforeFill = True
        '
        'frmProduction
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
        Me.Name = "frmProduction"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Production"
        CType(Me.DsMaterialManagement1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdItem, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DsMaterialManagement1 As ZenraLin.DSMaterialManagement
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmbStore As System.Windows.Forms.ComboBox
    Friend WithEvents cmdExit As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents grdItem As System.Windows.Forms.DataGridView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents GenTortaLio_ProTableAdapter1 As ZenraLin.DSMaterialManagementTableAdapters.GenTortaLio_ProTableAdapter
    Friend WithEvents nItCode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NItCodeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents NQtyDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CResonDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
