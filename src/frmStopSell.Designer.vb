<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStopSell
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
    Me.grdStop = New System.Windows.Forms.DataGridView
    Me.NItCodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.CItNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.NStopDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.DsMaterialManagement1 = New ZenraLin.DSMaterialManagement
    Me.txtCode = New System.Windows.Forms.TextBox
    Me.chkStopSell = New System.Windows.Forms.CheckBox
    Me.Label1 = New System.Windows.Forms.Label
    Me.Label2 = New System.Windows.Forms.Label
    Me.cmbItemMAster = New System.Windows.Forms.ComboBox
    Me.cmdStopSell = New System.Windows.Forms.Button
    CType(Me.grdStop, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.DsMaterialManagement1, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'grdStop
    '
    Me.grdStop.AllowUserToAddRows = False
    Me.grdStop.AllowUserToDeleteRows = False
    Me.grdStop.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.grdStop.AutoGenerateColumns = False
    Me.grdStop.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
    Me.grdStop.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NItCodeDataGridViewTextBoxColumn, Me.CItNameDataGridViewTextBoxColumn, Me.NStopDataGridViewTextBoxColumn})
    Me.grdStop.DataMember = "GenAGItemMaster1"
    Me.grdStop.DataSource = Me.DsMaterialManagement1
    Me.grdStop.Location = New System.Drawing.Point(12, 62)
    Me.grdStop.Name = "grdStop"
    Me.grdStop.ReadOnly = True
    Me.grdStop.Size = New System.Drawing.Size(453, 237)
    Me.grdStop.TabIndex = 0
    '
    'NItCodeDataGridViewTextBoxColumn
    '
    Me.NItCodeDataGridViewTextBoxColumn.DataPropertyName = "nItCode"
    Me.NItCodeDataGridViewTextBoxColumn.HeaderText = "Item Code"
    Me.NItCodeDataGridViewTextBoxColumn.Name = "NItCodeDataGridViewTextBoxColumn"
    Me.NItCodeDataGridViewTextBoxColumn.ReadOnly = True
    '
    'CItNameDataGridViewTextBoxColumn
    '
    Me.CItNameDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
    Me.CItNameDataGridViewTextBoxColumn.DataPropertyName = "cItName"
    Me.CItNameDataGridViewTextBoxColumn.HeaderText = "Item Name"
    Me.CItNameDataGridViewTextBoxColumn.Name = "CItNameDataGridViewTextBoxColumn"
    Me.CItNameDataGridViewTextBoxColumn.ReadOnly = True
    '
    'NStopDataGridViewTextBoxColumn
    '
    Me.NStopDataGridViewTextBoxColumn.DataPropertyName = "nStop"
    Me.NStopDataGridViewTextBoxColumn.HeaderText = "Stop"
    Me.NStopDataGridViewTextBoxColumn.Name = "NStopDataGridViewTextBoxColumn"
    Me.NStopDataGridViewTextBoxColumn.ReadOnly = True
    '
    'DsMaterialManagement1
    '
    Me.DsMaterialManagement1.DataSetName = "DSMaterialManagement"
    Me.DsMaterialManagement1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
    '
    'txtCode
    '
    Me.txtCode.Location = New System.Drawing.Point(60, 12)
    Me.txtCode.Name = "txtCode"
    Me.txtCode.Size = New System.Drawing.Size(100, 21)
    Me.txtCode.TabIndex = 1
    '
    'chkStopSell
    '
    Me.chkStopSell.AutoSize = True
    Me.chkStopSell.Location = New System.Drawing.Point(397, 12)
    Me.chkStopSell.Name = "chkStopSell"
    Me.chkStopSell.Size = New System.Drawing.Size(75, 19)
    Me.chkStopSell.TabIndex = 2
    Me.chkStopSell.Text = "Stop Sell"
    Me.chkStopSell.UseVisualStyleBackColor = True
    '
    'Label1
    '
    Me.Label1.AutoSize = True
    Me.Label1.Location = New System.Drawing.Point(22, 15)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(37, 15)
    Me.Label1.TabIndex = 3
    Me.Label1.Text = "Code"
    '
    'Label2
    '
    Me.Label2.AutoSize = True
    Me.Label2.Location = New System.Drawing.Point(22, 35)
    Me.Label2.Name = "Label2"
    Me.Label2.Size = New System.Drawing.Size(31, 15)
    Me.Label2.TabIndex = 4
    Me.Label2.Text = "Item"
    '
    'cmbItemMAster
    '
    Me.cmbItemMAster.DataSource = Me.DsMaterialManagement1.GenAGItemMaster
    Me.cmbItemMAster.DisplayMember = "cItName"
    Me.cmbItemMAster.FormattingEnabled = True
    Me.cmbItemMAster.Location = New System.Drawing.Point(60, 35)
    Me.cmbItemMAster.Name = "cmbItemMAster"
    Me.cmbItemMAster.Size = New System.Drawing.Size(233, 23)
    Me.cmbItemMAster.TabIndex = 5
    Me.cmbItemMAster.ValueMember = "nItCode"
    '
    'cmdStopSell
    '
    Me.cmdStopSell.Location = New System.Drawing.Point(350, 35)
    Me.cmdStopSell.Name = "cmdStopSell"
    Me.cmdStopSell.Size = New System.Drawing.Size(115, 23)
    Me.cmdStopSell.TabIndex = 6
    Me.cmdStopSell.Text = "Stop /  Start Sell"
    Me.cmdStopSell.UseVisualStyleBackColor = True
    '
    'frmStopSell
    '
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
    Me.ClientSize = New System.Drawing.Size(477, 311)
    Me.Controls.Add(Me.cmdStopSell)
    Me.Controls.Add(Me.cmbItemMAster)
    Me.Controls.Add(Me.Label2)
    Me.Controls.Add(Me.Label1)
    Me.Controls.Add(Me.chkStopSell)
    Me.Controls.Add(Me.txtCode)
    Me.Controls.Add(Me.grdStop)
    Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Name = "frmStopSell"
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "Stop Sell"
    CType(Me.grdStop, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.DsMaterialManagement1, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
  Friend WithEvents grdStop As System.Windows.Forms.DataGridView
  Friend WithEvents txtCode As System.Windows.Forms.TextBox
  Friend WithEvents chkStopSell As System.Windows.Forms.CheckBox
  Friend WithEvents Label1 As System.Windows.Forms.Label
  Friend WithEvents Label2 As System.Windows.Forms.Label
  Friend WithEvents cmbItemMAster As System.Windows.Forms.ComboBox
  Friend WithEvents cmdStopSell As System.Windows.Forms.Button
  Friend WithEvents DsMaterialManagement1 As ZenraLin.DSMaterialManagement
  Friend WithEvents NItCodeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents CItNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents NStopDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
