<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUserUpdate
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
        Me.DsUserDetail1 = New ZenraLin.DSUserDetail()
        Me.cmbUser = New System.Windows.Forms.ComboBox()
        Me.cmdNew = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmdEdit = New System.Windows.Forms.Button()
        Me.cmdCancel = New System.Windows.Forms.Button()
        Me.cmdExit = New System.Windows.Forms.Button()
        Me.grpUSerDetail = New System.Windows.Forms.GroupBox()
        Me.chkSelectAll = New System.Windows.Forms.CheckBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.NADataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.CMenuDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cmbStore = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.chkActive = New System.Windows.Forms.CheckBox()
        Me.txtPassword = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtUserName = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cmdSave = New System.Windows.Forms.Button()
        Me.Gen_TortaLioUserTableAdapter1 = New ZenraLin.DSUserDetailTableAdapters.Gen_TortaLioUserTableAdapter()
        Me.GenTortaLioUserRightsTableAdapter1 = New ZenraLin.DSUserDetailTableAdapters.GenTortaLioUserRightsTableAdapter()
        CType(Me.DsUserDetail1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpUSerDetail.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DsUserDetail1
        '
        Me.DsUserDetail1.DataSetName = "DSUserDetail"
        Me.DsUserDetail1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'cmbUser
        '
        Me.cmbUser.DataSource = Me.DsUserDetail1.Gen_TortaLioUser1
        Me.cmbUser.DisplayMember = "cUserName"
        Me.cmbUser.FormattingEnabled = True
        Me.cmbUser.Location = New System.Drawing.Point(52, 12)
        Me.cmbUser.Name = "cmbUser"
        Me.cmbUser.Size = New System.Drawing.Size(181, 25)
        Me.cmbUser.TabIndex = 0
        Me.cmbUser.ValueMember = "nUserID"
        '
        'cmdNew
        '
        Me.cmdNew.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdNew.Location = New System.Drawing.Point(6, 419)
        Me.cmdNew.Name = "cmdNew"
        Me.cmdNew.Size = New System.Drawing.Size(75, 40)
        Me.cmdNew.TabIndex = 1
        Me.cmdNew.Text = "New"
        Me.cmdNew.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 17)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "User"
        '
        'cmdEdit
        '
        Me.cmdEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdEdit.Location = New System.Drawing.Point(84, 419)
        Me.cmdEdit.Name = "cmdEdit"
        Me.cmdEdit.Size = New System.Drawing.Size(75, 40)
        Me.cmdEdit.TabIndex = 4
        Me.cmdEdit.Text = "&Edit"
        Me.cmdEdit.UseVisualStyleBackColor = True
        '
        'cmdCancel
        '
        Me.cmdCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdCancel.Location = New System.Drawing.Point(583, 419)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(75, 40)
        Me.cmdCancel.TabIndex = 5
        Me.cmdCancel.Text = "Cancel"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'cmdExit
        '
        Me.cmdExit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdExit.Location = New System.Drawing.Point(664, 419)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(75, 40)
        Me.cmdExit.TabIndex = 6
        Me.cmdExit.Text = "E&xit"
        Me.cmdExit.UseVisualStyleBackColor = True
        '
        'grpUSerDetail
        '
        Me.grpUSerDetail.Controls.Add(Me.chkSelectAll)
        Me.grpUSerDetail.Controls.Add(Me.DataGridView1)
        Me.grpUSerDetail.Controls.Add(Me.cmbStore)
        Me.grpUSerDetail.Controls.Add(Me.Label4)
        Me.grpUSerDetail.Controls.Add(Me.chkActive)
        Me.grpUSerDetail.Controls.Add(Me.txtPassword)
        Me.grpUSerDetail.Controls.Add(Me.Label3)
        Me.grpUSerDetail.Controls.Add(Me.txtUserName)
        Me.grpUSerDetail.Controls.Add(Me.Label2)
        Me.grpUSerDetail.Enabled = False
        Me.grpUSerDetail.Location = New System.Drawing.Point(6, 41)
        Me.grpUSerDetail.Name = "grpUSerDetail"
        Me.grpUSerDetail.Size = New System.Drawing.Size(727, 372)
        Me.grpUSerDetail.TabIndex = 7
        Me.grpUSerDetail.TabStop = False
        '
        'chkSelectAll
        '
        Me.chkSelectAll.AutoSize = True
        Me.chkSelectAll.Location = New System.Drawing.Point(10, 75)
        Me.chkSelectAll.Name = "chkSelectAll"
        Me.chkSelectAll.Size = New System.Drawing.Size(99, 21)
        Me.chkSelectAll.TabIndex = 11
        Me.chkSelectAll.Text = "Select ALL"
        Me.chkSelectAll.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NADataGridViewTextBoxColumn, Me.CMenuDataGridViewTextBoxColumn})
        Me.DataGridView1.DataMember = "GenTortaLioUserRights"
        Me.DataGridView1.DataSource = Me.DsUserDetail1
        Me.DataGridView1.Location = New System.Drawing.Point(9, 100)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(712, 266)
        Me.DataGridView1.TabIndex = 10
        '
        'NADataGridViewTextBoxColumn
        '
        Me.NADataGridViewTextBoxColumn.DataPropertyName = "nA"
        Me.NADataGridViewTextBoxColumn.HeaderText = "Active"
        Me.NADataGridViewTextBoxColumn.Name = "NADataGridViewTextBoxColumn"
        Me.NADataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.NADataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'CMenuDataGridViewTextBoxColumn
        '
        Me.CMenuDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.CMenuDataGridViewTextBoxColumn.DataPropertyName = "cMenu"
        Me.CMenuDataGridViewTextBoxColumn.HeaderText = "Menu"
        Me.CMenuDataGridViewTextBoxColumn.Name = "CMenuDataGridViewTextBoxColumn"
        Me.CMenuDataGridViewTextBoxColumn.ReadOnly = True
        '
        'cmbStore
        '
        Me.cmbStore.DataSource = Me.DsUserDetail1.GenSalesStore
        Me.cmbStore.DisplayMember = "cSellStoreName"
        Me.cmbStore.FormattingEnabled = True
        Me.cmbStore.Location = New System.Drawing.Point(83, 47)
        Me.cmbStore.Name = "cmbStore"
        Me.cmbStore.Size = New System.Drawing.Size(173, 25)
        Me.cmbStore.TabIndex = 9
        Me.cmbStore.ValueMember = "nSellStore"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 51)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(43, 17)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Store"
        '
        'chkActive
        '
        Me.chkActive.AutoSize = True
        Me.chkActive.Location = New System.Drawing.Point(551, 20)
        Me.chkActive.Name = "chkActive"
        Me.chkActive.Size = New System.Drawing.Size(105, 21)
        Me.chkActive.TabIndex = 7
        Me.chkActive.Text = "De-Activate"
        Me.chkActive.UseVisualStyleBackColor = True
        '
        'txtPassword
        '
        Me.txtPassword.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DsUserDetail1, "Gen_TortaLioUser.cPassWord", True))
        Me.txtPassword.Location = New System.Drawing.Point(372, 19)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.Size = New System.Drawing.Size(151, 25)
        Me.txtPassword.TabIndex = 6
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(273, 22)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(109, 17)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "User Password"
        '
        'txtUserName
        '
        Me.txtUserName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DsUserDetail1, "Gen_TortaLioUser.cUserName", True))
        Me.txtUserName.Location = New System.Drawing.Point(83, 19)
        Me.txtUserName.Name = "txtUserName"
        Me.txtUserName.Size = New System.Drawing.Size(173, 25)
        Me.txtUserName.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 22)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(82, 17)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "User Name"
        '
        'cmdSave
        '
        Me.cmdSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdSave.Location = New System.Drawing.Point(309, 419)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(75, 40)
        Me.cmdSave.TabIndex = 8
        Me.cmdSave.Text = "&Save"
        Me.cmdSave.UseVisualStyleBackColor = True
        '
        'Gen_TortaLioUserTableAdapter1
        '
        Me.Gen_TortaLioUserTableAdapter1.ClearBeforeFill = True
        '
        'GenTortaLioUserRightsTableAdapter1
        '
        Me.GenTortaLioUserRightsTableAdapter1.ClearBeforeFill = True
        '
        'frmUserUpdate
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(742, 462)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.grpUSerDetail)
        Me.Controls.Add(Me.cmdExit)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdEdit)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmdNew)
        Me.Controls.Add(Me.cmbUser)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "frmUserUpdate"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "User Update"
        CType(Me.DsUserDetail1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpUSerDetail.ResumeLayout(False)
        Me.grpUSerDetail.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DsUserDetail1 As ZenraLin.DSUserDetail
    Friend WithEvents cmbUser As System.Windows.Forms.ComboBox
    Friend WithEvents cmdNew As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmdEdit As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents cmdExit As System.Windows.Forms.Button
    Friend WithEvents grpUSerDetail As System.Windows.Forms.GroupBox
    Friend WithEvents chkActive As System.Windows.Forms.CheckBox
    Friend WithEvents txtPassword As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtUserName As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cmbStore As System.Windows.Forms.ComboBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents chkSelectAll As System.Windows.Forms.CheckBox
    Friend WithEvents NADataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents CMenuDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents Gen_TortaLioUserTableAdapter1 As ZenraLin.DSUserDetailTableAdapters.Gen_TortaLioUserTableAdapter
    Friend WithEvents GenTortaLioUserRightsTableAdapter1 As ZenraLin.DSUserDetailTableAdapters.GenTortaLioUserRightsTableAdapter
End Class
