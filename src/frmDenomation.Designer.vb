<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDenomation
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.GrdDenomation = New System.Windows.Forms.DataGridView()
        Me.CDescDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DssoDetail1 = New ZenraLin.DSSODetail()
        Me.GrdIN = New System.Windows.Forms.DataGridView()
        Me.NNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdOut = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cmdOK = New System.Windows.Forms.Button()
        Me.cmdExit = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblInvNo = New System.Windows.Forms.Label()
        Me.lblInvAmt = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtInAmount = New System.Windows.Forms.TextBox()
        Me.txtOut = New System.Windows.Forms.TextBox()
        Me.txtBalance = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Gen_AGInvDenomationTableAdapter1 = New ZenraLin.DSSODetailTableAdapters.Gen_AGInvDenomationTableAdapter()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        CType(Me.GrdDenomation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DssoDetail1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrdIN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdOut, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GrdDenomation
        '
        Me.GrdDenomation.AllowUserToAddRows = False
        Me.GrdDenomation.AllowUserToDeleteRows = False
        Me.GrdDenomation.AutoGenerateColumns = False
        Me.GrdDenomation.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GrdDenomation.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CDescDataGridViewTextBoxColumn})
        Me.GrdDenomation.DataMember = "GenDenomation_In"
        Me.GrdDenomation.DataSource = Me.DssoDetail1
        Me.GrdDenomation.Enabled = False
        Me.GrdDenomation.Location = New System.Drawing.Point(12, 55)
        Me.GrdDenomation.Name = "GrdDenomation"
        Me.GrdDenomation.ReadOnly = True
        Me.GrdDenomation.Size = New System.Drawing.Size(149, 358)
        Me.GrdDenomation.TabIndex = 4
        '
        'CDescDataGridViewTextBoxColumn
        '
        Me.CDescDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.CDescDataGridViewTextBoxColumn.DataPropertyName = "cDesc"
        Me.CDescDataGridViewTextBoxColumn.HeaderText = "Denomation"
        Me.CDescDataGridViewTextBoxColumn.MinimumWidth = 100
        Me.CDescDataGridViewTextBoxColumn.Name = "CDescDataGridViewTextBoxColumn"
        Me.CDescDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DssoDetail1
        '
        Me.DssoDetail1.DataSetName = "DSSODetail"
        Me.DssoDetail1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GrdIN
        '
        Me.GrdIN.AllowUserToAddRows = False
        Me.GrdIN.AllowUserToDeleteRows = False
        Me.GrdIN.AutoGenerateColumns = False
        Me.GrdIN.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GrdIN.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NNoDataGridViewTextBoxColumn})
        Me.GrdIN.DataMember = "GenDenomation_In"
        Me.GrdIN.DataSource = Me.DssoDetail1
        Me.GrdIN.Location = New System.Drawing.Point(167, 55)
        Me.GrdIN.Name = "GrdIN"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.DarkRed
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GrdIN.RowHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.GrdIN.RowHeadersVisible = False
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Red
        Me.GrdIN.RowsDefaultCellStyle = DataGridViewCellStyle2
        Me.GrdIN.Size = New System.Drawing.Size(104, 358)
        Me.GrdIN.TabIndex = 5
        '
        'NNoDataGridViewTextBoxColumn
        '
        Me.NNoDataGridViewTextBoxColumn.DataPropertyName = "nNo"
        Me.NNoDataGridViewTextBoxColumn.HeaderText = "IN"
        Me.NNoDataGridViewTextBoxColumn.Name = "NNoDataGridViewTextBoxColumn"
        '
        'grdOut
        '
        Me.grdOut.AllowUserToAddRows = False
        Me.grdOut.AllowUserToDeleteRows = False
        Me.grdOut.AutoGenerateColumns = False
        Me.grdOut.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdOut.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1})
        Me.grdOut.DataMember = "GenDenomation_Out"
        Me.grdOut.DataSource = Me.DssoDetail1
        Me.grdOut.Location = New System.Drawing.Point(508, 55)
        Me.grdOut.Name = "grdOut"
        Me.grdOut.RowHeadersVisible = False
        Me.grdOut.Size = New System.Drawing.Size(105, 358)
        Me.grdOut.TabIndex = 6
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "nNo"
        Me.DataGridViewTextBoxColumn1.HeaderText = "OUT"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'cmdOK
        '
        Me.cmdOK.Location = New System.Drawing.Point(228, 489)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(75, 23)
        Me.cmdOK.TabIndex = 11
        Me.cmdOK.Text = "&OK"
        Me.cmdOK.UseVisualStyleBackColor = True
        '
        'cmdExit
        '
        Me.cmdExit.Location = New System.Drawing.Point(309, 489)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(75, 23)
        Me.cmdExit.TabIndex = 12
        Me.cmdExit.Text = "&Cancel"
        Me.cmdExit.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(13, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(67, 15)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Invoice No."
        '
        'lblInvNo
        '
        Me.lblInvNo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInvNo.Location = New System.Drawing.Point(87, 7)
        Me.lblInvNo.Name = "lblInvNo"
        Me.lblInvNo.Size = New System.Drawing.Size(110, 15)
        Me.lblInvNo.TabIndex = 1
        '
        'lblInvAmt
        '
        Me.lblInvAmt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInvAmt.Location = New System.Drawing.Point(534, 7)
        Me.lblInvAmt.Name = "lblInvAmt"
        Me.lblInvAmt.Size = New System.Drawing.Size(110, 15)
        Me.lblInvAmt.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(460, 7)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(71, 15)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Invoice Amt."
        '
        'txtInAmount
        '
        Me.txtInAmount.Enabled = False
        Me.txtInAmount.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInAmount.ForeColor = System.Drawing.Color.DarkRed
        Me.txtInAmount.Location = New System.Drawing.Point(169, 417)
        Me.txtInAmount.Name = "txtInAmount"
        Me.txtInAmount.Size = New System.Drawing.Size(100, 29)
        Me.txtInAmount.TabIndex = 7
        '
        'txtOut
        '
        Me.txtOut.Enabled = False
        Me.txtOut.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOut.ForeColor = System.Drawing.Color.Green
        Me.txtOut.Location = New System.Drawing.Point(512, 417)
        Me.txtOut.Name = "txtOut"
        Me.txtOut.Size = New System.Drawing.Size(100, 29)
        Me.txtOut.TabIndex = 8
        '
        'txtBalance
        '
        Me.txtBalance.Enabled = False
        Me.txtBalance.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBalance.Location = New System.Drawing.Point(512, 458)
        Me.txtBalance.Name = "txtBalance"
        Me.txtBalance.Size = New System.Drawing.Size(100, 35)
        Me.txtBalance.TabIndex = 10
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(454, 467)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(52, 15)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Balance"
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.AutoGenerateColumns = False
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2})
        Me.DataGridView2.DataMember = "GenDenomation_Out"
        Me.DataGridView2.DataSource = Me.DssoDetail1
        Me.DataGridView2.Enabled = False
        Me.DataGridView2.Location = New System.Drawing.Point(355, 55)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.ReadOnly = True
        Me.DataGridView2.Size = New System.Drawing.Size(149, 358)
        Me.DataGridView2.TabIndex = 13
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "cDesc"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Denomation"
        Me.DataGridViewTextBoxColumn2.MinimumWidth = 100
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'Gen_AGInvDenomationTableAdapter1
        '
        Me.Gen_AGInvDenomationTableAdapter1.ClearBeforeFill = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(94, 37)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(55, 15)
        Me.Label2.TabIndex = 14
        Me.Label2.Text = "CTRL + I"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(460, 37)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(61, 15)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "CTRL + O"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(121, 424)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(40, 15)
        Me.Label6.TabIndex = 16
        Me.Label6.Text = "Taken"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(419, 423)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(85, 15)
        Me.Label7.TabIndex = 17
        Me.Label7.Text = "Change Given"
        '
        'frmDenomation
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(619, 513)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.DataGridView2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtBalance)
        Me.Controls.Add(Me.txtOut)
        Me.Controls.Add(Me.txtInAmount)
        Me.Controls.Add(Me.lblInvAmt)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblInvNo)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmdExit)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.grdOut)
        Me.Controls.Add(Me.GrdIN)
        Me.Controls.Add(Me.GrdDenomation)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.Name = "frmDenomation"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Denomation"
        CType(Me.GrdDenomation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DssoDetail1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrdIN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdOut, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DssoDetail1 As ZenraLin.DSSODetail
    Friend WithEvents GrdDenomation As System.Windows.Forms.DataGridView
    Friend WithEvents GrdIN As System.Windows.Forms.DataGridView
    Friend WithEvents grdOut As System.Windows.Forms.DataGridView
    Friend WithEvents NNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents cmdExit As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblInvNo As System.Windows.Forms.Label
    Friend WithEvents lblInvAmt As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents CDescDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtInAmount As System.Windows.Forms.TextBox
    Friend WithEvents txtOut As System.Windows.Forms.TextBox
    Friend WithEvents txtBalance As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Gen_AGInvDenomationTableAdapter1 As ZenraLin.DSSODetailTableAdapters.Gen_AGInvDenomationTableAdapter
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
End Class
