<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGroup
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
        Me.cmdSave = New System.Windows.Forms.Button()
        Me.cmdCancel = New System.Windows.Forms.Button()
        Me.cmdExit = New System.Windows.Forms.Button()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.pct1 = New System.Windows.Forms.PictureBox()
        Me.cmdChangeImage = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.OpImage = New System.Windows.Forms.OpenFileDialog()
        Me.grGroup = New System.Windows.Forms.DataGridView()
        Me.CItPrimaryDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DsMaterialManagement1 = New ZenraLin.DSMaterialManagement()
        Me.GenAGItemPrimaryTableAdapter1 = New ZenraLin.DSMaterialManagementTableAdapters.GenAGItemPrimaryTableAdapter()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.pct1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grGroup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsMaterialManagement1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmdSave
        '
        Me.cmdSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdSave.Location = New System.Drawing.Point(3, 299)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(75, 29)
        Me.cmdSave.TabIndex = 1
        Me.cmdSave.Text = "&Save"
        Me.cmdSave.UseVisualStyleBackColor = True
        '
        'cmdCancel
        '
        Me.cmdCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdCancel.Location = New System.Drawing.Point(248, 299)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(75, 29)
        Me.cmdCancel.TabIndex = 1
        Me.cmdCancel.Text = "&Cancle"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'cmdExit
        '
        Me.cmdExit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdExit.Location = New System.Drawing.Point(459, 299)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(75, 29)
        Me.cmdExit.TabIndex = 1
        Me.cmdExit.Text = "E&xit"
        Me.cmdExit.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(-2, 3)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(779, 364)
        Me.TabControl1.TabIndex = 2
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.grGroup)
        Me.TabPage1.Controls.Add(Me.cmdExit)
        Me.TabPage1.Controls.Add(Me.cmdSave)
        Me.TabPage1.Controls.Add(Me.cmdCancel)
        Me.TabPage1.Location = New System.Drawing.Point(4, 24)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(771, 336)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Group Detail"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Button2)
        Me.TabPage2.Controls.Add(Me.cmdChangeImage)
        Me.TabPage2.Controls.Add(Me.pct1)
        Me.TabPage2.Controls.Add(Me.ComboBox1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 24)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(771, 336)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Group Image"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'ComboBox1
        '
        Me.ComboBox1.DataSource = Me.DsMaterialManagement1.GenAGItemPrimary
        Me.ComboBox1.DisplayMember = "cItPrimary"
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(84, 19)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(455, 23)
        Me.ComboBox1.TabIndex = 0
        Me.ComboBox1.ValueMember = "nItPrimaryCode"
        '
        'pct1
        '
        Me.pct1.Location = New System.Drawing.Point(84, 48)
        Me.pct1.Name = "pct1"
        Me.pct1.Size = New System.Drawing.Size(200, 200)
        Me.pct1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pct1.TabIndex = 1
        Me.pct1.TabStop = False
        '
        'cmdChangeImage
        '
        Me.cmdChangeImage.Location = New System.Drawing.Point(84, 254)
        Me.cmdChangeImage.Name = "cmdChangeImage"
        Me.cmdChangeImage.Size = New System.Drawing.Size(106, 23)
        Me.cmdChangeImage.TabIndex = 2
        Me.cmdChangeImage.Text = "Change Image"
        Me.cmdChangeImage.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(84, 306)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(106, 23)
        Me.Button2.TabIndex = 3
        Me.Button2.Text = "Update"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'grGroup
        '
        Me.grGroup.AllowUserToDeleteRows = False
        Me.grGroup.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grGroup.AutoGenerateColumns = False
        Me.grGroup.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grGroup.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CItPrimaryDataGridViewTextBoxColumn})
        Me.grGroup.DataMember = "GenAGItemPrimary"
        Me.grGroup.DataSource = Me.DsMaterialManagement1
        Me.grGroup.Location = New System.Drawing.Point(3, 6)
        Me.grGroup.Name = "grGroup"
        Me.grGroup.Size = New System.Drawing.Size(762, 287)
        Me.grGroup.TabIndex = 0
        '
        'CItPrimaryDataGridViewTextBoxColumn
        '
        Me.CItPrimaryDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.CItPrimaryDataGridViewTextBoxColumn.DataPropertyName = "cItPrimary"
        Me.CItPrimaryDataGridViewTextBoxColumn.HeaderText = "Primary Group"
        Me.CItPrimaryDataGridViewTextBoxColumn.MinimumWidth = 300
        Me.CItPrimaryDataGridViewTextBoxColumn.Name = "CItPrimaryDataGridViewTextBoxColumn"
        '
        'DsMaterialManagement1
        '
        Me.DsMaterialManagement1.DataSetName = "DSMaterialManagement"
        Me.DsMaterialManagement1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GenAGItemPrimaryTableAdapter1
        '
        Me.GenAGItemPrimaryTableAdapter1.ClearBeforeFill = True
        '
        'frmGroup
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(784, 368)
        Me.Controls.Add(Me.TabControl1)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "frmGroup"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Group"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        CType(Me.pct1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grGroup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsMaterialManagement1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grGroup As System.Windows.Forms.DataGridView
    Friend WithEvents DsMaterialManagement1 As ZenraLin.DSMaterialManagement
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents cmdExit As System.Windows.Forms.Button
    Friend WithEvents CItPrimaryDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GenAGItemPrimaryTableAdapter1 As ZenraLin.DSMaterialManagementTableAdapters.GenAGItemPrimaryTableAdapter
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents cmdChangeImage As System.Windows.Forms.Button
    Friend WithEvents pct1 As System.Windows.Forms.PictureBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents OpImage As System.Windows.Forms.OpenFileDialog
End Class
