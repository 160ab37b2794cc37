<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCustomizedDeno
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
        Me.DssoDetail1 = New ZenraLin.DSSODetail
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.DataGridView2 = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtBalance = New System.Windows.Forms.TextBox
        Me.txtOut = New System.Windows.Forms.TextBox
        Me.txtInAmount = New System.Windows.Forms.TextBox
        Me.lblInvAmt = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.lblInvNo = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmdExit = New System.Windows.Forms.Button
        Me.cmdOK = New System.Windows.Forms.Button
        Me.GrdDenomation = New System.Windows.Forms.DataGridView
        Me.CDescDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.nNo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Gen_AGInvDenomationTableAdapter1 = New ZenraLin.DSSODetailTableAdapters.Gen_AGInvDenomationTableAdapter
        CType(Me.DssoDetail1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrdDenomation, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DssoDetail1
        '
        Me.DssoDetail1.DataSetName = "DSSODetail"
        Me.DssoDetail1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(414, 420)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(75, 13)
        Me.Label7.TabIndex = 10
        Me.Label7.Text = "Change Given"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(116, 421)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(38, 13)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "Taken"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(455, 34)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(55, 13)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "CTRL + O"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(89, 34)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(50, 13)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "CTRL + I"
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.AutoGenerateColumns = False
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3})
        Me.DataGridView2.DataMember = "GenDenomation_Out"
        Me.DataGridView2.DataSource = Me.DssoDetail1
        Me.DataGridView2.Location = New System.Drawing.Point(350, 52)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.Size = New System.Drawing.Size(257, 358)
        Me.DataGridView2.TabIndex = 6
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "cDesc"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Denomation"
        Me.DataGridViewTextBoxColumn2.MinimumWidth = 100
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "nNo"
        Me.DataGridViewTextBoxColumn3.HeaderText = "No"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(449, 464)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(46, 13)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "Balance"
        '
        'txtBalance
        '
        Me.txtBalance.Enabled = False
        Me.txtBalance.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBalance.Location = New System.Drawing.Point(507, 455)
        Me.txtBalance.Name = "txtBalance"
        Me.txtBalance.Size = New System.Drawing.Size(100, 35)
        Me.txtBalance.TabIndex = 13
        '
        'txtOut
        '
        Me.txtOut.Enabled = False
        Me.txtOut.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOut.ForeColor = System.Drawing.Color.Green
        Me.txtOut.Location = New System.Drawing.Point(507, 414)
        Me.txtOut.Name = "txtOut"
        Me.txtOut.Size = New System.Drawing.Size(100, 29)
        Me.txtOut.TabIndex = 11
        '
        'txtInAmount
        '
        Me.txtInAmount.Enabled = False
        Me.txtInAmount.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInAmount.ForeColor = System.Drawing.Color.DarkRed
        Me.txtInAmount.Location = New System.Drawing.Point(164, 414)
        Me.txtInAmount.Name = "txtInAmount"
        Me.txtInAmount.Size = New System.Drawing.Size(100, 29)
        Me.txtInAmount.TabIndex = 9
        '
        'lblInvAmt
        '
        Me.lblInvAmt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInvAmt.Location = New System.Drawing.Point(529, 4)
        Me.lblInvAmt.Name = "lblInvAmt"
        Me.lblInvAmt.Size = New System.Drawing.Size(110, 15)
        Me.lblInvAmt.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(455, 4)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(66, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Invoice Amt."
        '
        'lblInvNo
        '
        Me.lblInvNo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInvNo.Location = New System.Drawing.Point(82, 4)
        Me.lblInvNo.Name = "lblInvNo"
        Me.lblInvNo.Size = New System.Drawing.Size(110, 15)
        Me.lblInvNo.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(62, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Invoice No."
        '
        'cmdExit
        '
        Me.cmdExit.Location = New System.Drawing.Point(304, 486)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(75, 23)
        Me.cmdExit.TabIndex = 15
        Me.cmdExit.Text = "&Cancel"
        Me.cmdExit.UseVisualStyleBackColor = True
        '
        'cmdOK
        '
        Me.cmdOK.Location = New System.Drawing.Point(223, 486)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(75, 23)
        Me.cmdOK.TabIndex = 14
        Me.cmdOK.Text = "&OK"
        Me.cmdOK.UseVisualStyleBackColor = True
        '
        'GrdDenomation
        '
        Me.GrdDenomation.AllowUserToDeleteRows = False
        Me.GrdDenomation.AutoGenerateColumns = False
        Me.GrdDenomation.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GrdDenomation.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CDescDataGridViewTextBoxColumn, Me.nNo})
        Me.GrdDenomation.DataMember = "GenDenomation_In"
        Me.GrdDenomation.DataSource = Me.DssoDetail1
        Me.GrdDenomation.Location = New System.Drawing.Point(7, 52)
        Me.GrdDenomation.Name = "GrdDenomation"
        Me.GrdDenomation.Size = New System.Drawing.Size(247, 358)
        Me.GrdDenomation.TabIndex = 4
        '
        'CDescDataGridViewTextBoxColumn
        '
        Me.CDescDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.CDescDataGridViewTextBoxColumn.DataPropertyName = "cDesc"
        Me.CDescDataGridViewTextBoxColumn.HeaderText = "Denomation"
        Me.CDescDataGridViewTextBoxColumn.MinimumWidth = 100
        Me.CDescDataGridViewTextBoxColumn.Name = "CDescDataGridViewTextBoxColumn"
        '
        'nNo
        '
        Me.nNo.DataPropertyName = "nNo"
        Me.nNo.HeaderText = "No"
        Me.nNo.Name = "nNo"
        '
        'Gen_AGInvDenomationTableAdapter1
        '
        Me.Gen_AGInvDenomationTableAdapter1.ClearBeforeFill = True
        '
        'frmCustomizedDeno
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(647, 513)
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
        Me.Controls.Add(Me.GrdDenomation)
        Me.Name = "frmCustomizedDeno"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Customized Denomation"
        CType(Me.DssoDetail1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrdDenomation, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DssoDetail1 As ZenraLin.DSSODetail
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtBalance As System.Windows.Forms.TextBox
    Friend WithEvents txtOut As System.Windows.Forms.TextBox
    Friend WithEvents txtInAmount As System.Windows.Forms.TextBox
    Friend WithEvents lblInvAmt As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblInvNo As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmdExit As System.Windows.Forms.Button
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents GrdDenomation As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CDescDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents nNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Gen_AGInvDenomationTableAdapter1 As ZenraLin.DSSODetailTableAdapters.Gen_AGInvDenomationTableAdapter
End Class
