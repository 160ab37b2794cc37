<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCashCard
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCashCard))
        Me.cmdCASH = New System.Windows.Forms.Button()
        Me.cmdCard = New System.Windows.Forms.Button()
        Me.cmdCredit = New System.Windows.Forms.Button()
        Me.txtCreditNote = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblInvNo = New System.Windows.Forms.Label()
        Me.lblAmount = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtPaidAmount = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cmbCreditPaidBy = New System.Windows.Forms.ComboBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'cmdCASH
        '
        Me.cmdCASH.BackgroundImage = CType(resources.GetObject("cmdCASH.BackgroundImage"), System.Drawing.Image)
        Me.cmdCASH.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmdCASH.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCASH.Location = New System.Drawing.Point(14, 54)
        Me.cmdCASH.Name = "cmdCASH"
        Me.cmdCASH.Size = New System.Drawing.Size(209, 146)
        Me.cmdCASH.TabIndex = 6
        Me.cmdCASH.UseVisualStyleBackColor = True
        '
        'cmdCard
        '
        Me.cmdCard.BackgroundImage = CType(resources.GetObject("cmdCard.BackgroundImage"), System.Drawing.Image)
        Me.cmdCard.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmdCard.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCard.Location = New System.Drawing.Point(12, 264)
        Me.cmdCard.Name = "cmdCard"
        Me.cmdCard.Size = New System.Drawing.Size(209, 146)
        Me.cmdCard.TabIndex = 7
        Me.cmdCard.UseVisualStyleBackColor = True
        '
        'cmdCredit
        '
        Me.cmdCredit.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCredit.Location = New System.Drawing.Point(555, 54)
        Me.cmdCredit.Name = "cmdCredit"
        Me.cmdCredit.Size = New System.Drawing.Size(209, 146)
        Me.cmdCredit.TabIndex = 8
        Me.cmdCredit.Text = "ON CREDIT"
        Me.cmdCredit.UseVisualStyleBackColor = True
        '
        'txtCreditNote
        '
        Me.txtCreditNote.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCreditNote.Location = New System.Drawing.Point(555, 279)
        Me.txtCreditNote.Multiline = True
        Me.txtCreditNote.Name = "txtCreditNote"
        Me.txtCreditNote.Size = New System.Drawing.Size(224, 69)
        Me.txtCreditNote.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 413)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(232, 32)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "CTRL+D = CARD"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(549, 203)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(217, 73)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "CTRL+ B = ON CREDIT"
        '
        'lblInvNo
        '
        Me.lblInvNo.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInvNo.Location = New System.Drawing.Point(7, 9)
        Me.lblInvNo.Name = "lblInvNo"
        Me.lblInvNo.Size = New System.Drawing.Size(230, 38)
        Me.lblInvNo.TabIndex = 4
        Me.lblInvNo.Text = "CTRL+C = CASH"
        Me.lblInvNo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblAmount
        '
        Me.lblAmount.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAmount.Location = New System.Drawing.Point(258, 9)
        Me.lblAmount.Name = "lblAmount"
        Me.lblAmount.Size = New System.Drawing.Size(250, 38)
        Me.lblAmount.TabIndex = 5
        Me.lblAmount.Text = "CTRL+P = PayTM"
        Me.lblAmount.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button1
        '
        Me.Button1.BackgroundImage = CType(resources.GetObject("Button1.BackgroundImage"), System.Drawing.Image)
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(282, 50)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(209, 146)
        Me.Button1.TabIndex = 10
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 203)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(229, 32)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "CTRL+C = CASH"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(276, 203)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(236, 32)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "CTRL+P = PayTM"
        '
        'txtPaidAmount
        '
        Me.txtPaidAmount.Location = New System.Drawing.Point(677, 375)
        Me.txtPaidAmount.Name = "txtPaidAmount"
        Me.txtPaidAmount.Size = New System.Drawing.Size(100, 21)
        Me.txtPaidAmount.TabIndex = 13
        Me.txtPaidAmount.Text = "0"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(561, 377)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(82, 16)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "Paid Amount"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(560, 355)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(107, 16)
        Me.Label6.TabIndex = 15
        Me.Label6.Text = "Advance Paid By"
        '
        'cmbCreditPaidBy
        '
        Me.cmbCreditPaidBy.FormattingEnabled = True
        Me.cmbCreditPaidBy.Items.AddRange(New Object() {"CASH", "CREDIT", "OTHER"})
        Me.cmbCreditPaidBy.Location = New System.Drawing.Point(674, 348)
        Me.cmbCreditPaidBy.Name = "cmbCreditPaidBy"
        Me.cmbCreditPaidBy.Size = New System.Drawing.Size(103, 23)
        Me.cmbCreditPaidBy.TabIndex = 16
        '
        'Button2
        '
        Me.Button2.BackgroundImage = CType(resources.GetObject("Button2.BackgroundImage"), System.Drawing.Image)
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button2.Location = New System.Drawing.Point(282, 264)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(209, 146)
        Me.Button2.TabIndex = 17
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(276, 415)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(270, 32)
        Me.Label7.TabIndex = 18
        Me.Label7.Text = "CTRL+U = COUPON"
        '
        'frmCashCard
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(791, 456)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.cmbCreditPaidBy)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtPaidAmount)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.lblAmount)
        Me.Controls.Add(Me.lblInvNo)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtCreditNote)
        Me.Controls.Add(Me.cmdCredit)
        Me.Controls.Add(Me.cmdCard)
        Me.Controls.Add(Me.cmdCASH)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "frmCashCard"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Payment Method"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmdCASH As System.Windows.Forms.Button
    Friend WithEvents cmdCard As System.Windows.Forms.Button
    Friend WithEvents cmdCredit As System.Windows.Forms.Button
    Friend WithEvents txtCreditNote As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblInvNo As System.Windows.Forms.Label
    Friend WithEvents lblAmount As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtPaidAmount As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cmbCreditPaidBy As System.Windows.Forms.ComboBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
End Class
