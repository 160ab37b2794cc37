<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBOM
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
        Me.cmbProduct = New System.Windows.Forms.ComboBox()
        Me.DsMaterialManagement1 = New ZenraLin.DSMaterialManagement()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.grdMaterialDetail = New System.Windows.Forms.DataGridView()
        Me.nItMCode = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.NQtyDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GenTortaLioBOMTableAdapter1 = New ZenraLin.DSMaterialManagementTableAdapters.GenTortaLioBOMTableAdapter()
        Me.cmdSave = New System.Windows.Forms.Button()
        Me.cmdCancel = New System.Windows.Forms.Button()
        Me.cmdExit = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.chkALL = New System.Windows.Forms.CheckBox()
        CType(Me.DsMaterialManagement1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdMaterialDetail, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmbProduct
        '
        Me.cmbProduct.DataSource = Me.DsMaterialManagement1.GenAGItemMaster
        Me.cmbProduct.DisplayMember = "cItName"
        Me.cmbProduct.FormattingEnabled = True
        Me.cmbProduct.Location = New System.Drawing.Point(104, 12)
        Me.cmbProduct.Name = "cmbProduct"
        Me.cmbProduct.Size = New System.Drawing.Size(505, 23)
        Me.cmbProduct.TabIndex = 0
        Me.cmbProduct.ValueMember = "nItCode"
        '
        'DsMaterialManagement1
        '
        Me.DsMaterialManagement1.DataSetName = "DSMaterialManagement"
        Me.DsMaterialManagement1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(86, 15)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Product Name"
        '
        'grdMaterialDetail
        '
        Me.grdMaterialDetail.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdMaterialDetail.AutoGenerateColumns = False
        Me.grdMaterialDetail.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdMaterialDetail.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.nItMCode, Me.NQtyDataGridViewTextBoxColumn})
        Me.grdMaterialDetail.DataMember = "GenTortaLioBOM"
        Me.grdMaterialDetail.DataSource = Me.DsMaterialManagement1
        Me.grdMaterialDetail.Location = New System.Drawing.Point(12, 64)
        Me.grdMaterialDetail.Name = "grdMaterialDetail"
        Me.grdMaterialDetail.Size = New System.Drawing.Size(597, 268)
        Me.grdMaterialDetail.TabIndex = 2
        '
        'nItMCode
        '
        Me.nItMCode.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.nItMCode.DataPropertyName = "nItMCode"
        Me.nItMCode.DataSource = Me.DsMaterialManagement1
        Me.nItMCode.DisplayMember = "GenAGItemMaster1.cItName"
        Me.nItMCode.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.ComboBox
        Me.nItMCode.HeaderText = "Material Name"
        Me.nItMCode.MinimumWidth = 300
        Me.nItMCode.Name = "nItMCode"
        Me.nItMCode.ValueMember = "GenAGItemMaster1.nItCode"
        '
        'NQtyDataGridViewTextBoxColumn
        '
        Me.NQtyDataGridViewTextBoxColumn.DataPropertyName = "nQty"
        Me.NQtyDataGridViewTextBoxColumn.HeaderText = "nQty"
        Me.NQtyDataGridViewTextBoxColumn.Name = "NQtyDataGridViewTextBoxColumn"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 46)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 15)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Masterial List"
        '
        'GenTortaLioBOMTableAdapter1
        '
        Me.GenTortaLioBOMTableAdapter1.ClearBeforeFill = True
        '
        'cmdSave
        '
        Me.cmdSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdSave.Location = New System.Drawing.Point(12, 338)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(75, 23)
        Me.cmdSave.TabIndex = 3
        Me.cmdSave.Text = "&Save"
        Me.cmdSave.UseVisualStyleBackColor = True
        '
        'cmdCancel
        '
        Me.cmdCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdCancel.Location = New System.Drawing.Point(275, 338)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(75, 23)
        Me.cmdCancel.TabIndex = 3
        Me.cmdCancel.Text = "Cancle"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'cmdExit
        '
        Me.cmdExit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdExit.Location = New System.Drawing.Point(534, 338)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(75, 23)
        Me.cmdExit.TabIndex = 3
        Me.cmdExit.Text = "E&xit"
        Me.cmdExit.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(250, 45)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(190, 15)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Click Me to Add New Material Item"
        '
        'chkALL
        '
        Me.chkALL.AutoSize = True
        Me.chkALL.Location = New System.Drawing.Point(104, 44)
        Me.chkALL.Name = "chkALL"
        Me.chkALL.Size = New System.Drawing.Size(74, 19)
        Me.chkALL.TabIndex = 5
        Me.chkALL.Text = "ALL Item"
        Me.chkALL.UseVisualStyleBackColor = True
        '
        'frmBOM
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(621, 373)
        Me.Controls.Add(Me.chkALL)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.cmdExit)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.grdMaterialDetail)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmbProduct)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "frmBOM"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Bill of Material"
        CType(Me.DsMaterialManagement1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdMaterialDetail, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmbProduct As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents grdMaterialDetail As System.Windows.Forms.DataGridView
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DsMaterialManagement1 As ZenraLin.DSMaterialManagement
    Friend WithEvents GenTortaLioBOMTableAdapter1 As ZenraLin.DSMaterialManagementTableAdapters.GenTortaLioBOMTableAdapter
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents cmdExit As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents nItMCode As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents NQtyDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents chkALL As System.Windows.Forms.CheckBox
End Class
