<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOrderItem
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
        Me.cmdOKKOT = New System.Windows.Forms.Button()
        Me.cmdExit = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblTblNo = New System.Windows.Forms.Label()
        Me.cmdInvoice = New System.Windows.Forms.Button()
        Me.cmdPrevious = New System.Windows.Forms.Button()
        Me.PnlItemGroup = New System.Windows.Forms.FlowLayoutPanel()
        Me.cmdGrp1 = New System.Windows.Forms.Button()
        Me.cmdGrp2 = New System.Windows.Forms.Button()
        Me.cmdGrp3 = New System.Windows.Forms.Button()
        Me.cmdGrp4 = New System.Windows.Forms.Button()
        Me.cmdgrp5 = New System.Windows.Forms.Button()
        Me.cmdGrp6 = New System.Windows.Forms.Button()
        Me.cmdGrp7 = New System.Windows.Forms.Button()
        Me.cmdGrp8 = New System.Windows.Forms.Button()
        Me.cmdGrp9 = New System.Windows.Forms.Button()
        Me.cmdGrp10 = New System.Windows.Forms.Button()
        Me.cmdGrp11 = New System.Windows.Forms.Button()
        Me.cmdGrp12 = New System.Windows.Forms.Button()
        Me.cmdGrp13 = New System.Windows.Forms.Button()
        Me.cmdGrp14 = New System.Windows.Forms.Button()
        Me.cmdGrp15 = New System.Windows.Forms.Button()
        Me.cmdGrp16 = New System.Windows.Forms.Button()
        Me.cmdGrp17 = New System.Windows.Forms.Button()
        Me.cmdGrp18 = New System.Windows.Forms.Button()
        Me.cmdGrp19 = New System.Windows.Forms.Button()
        Me.cmdGrp20 = New System.Windows.Forms.Button()
        Me.cmdGrp21 = New System.Windows.Forms.Button()
        Me.cmdGrp22 = New System.Windows.Forms.Button()
        Me.cmdGrp23 = New System.Windows.Forms.Button()
        Me.cmdGrp24 = New System.Windows.Forms.Button()
        Me.cmdGrp25 = New System.Windows.Forms.Button()
        Me.cmdGrp26 = New System.Windows.Forms.Button()
        Me.cmdGrp27 = New System.Windows.Forms.Button()
        Me.cmdGrp28 = New System.Windows.Forms.Button()
        Me.cmdGrp29 = New System.Windows.Forms.Button()
        Me.cmdgrp30 = New System.Windows.Forms.Button()
        Me.cmdGrp31 = New System.Windows.Forms.Button()
        Me.cmdGrp32 = New System.Windows.Forms.Button()
        Me.cmdGrp33 = New System.Windows.Forms.Button()
        Me.cmdGrp34 = New System.Windows.Forms.Button()
        Me.cmdGrp35 = New System.Windows.Forms.Button()
        Me.cmdGrp36 = New System.Windows.Forms.Button()
        Me.grpQty = New System.Windows.Forms.GroupBox()
        Me.txtITemName = New System.Windows.Forms.TextBox()
        Me.txtBarCode = New System.Windows.Forms.TextBox()
        Me.cmd1 = New System.Windows.Forms.Button()
        Me.txtQty = New System.Windows.Forms.TextBox()
        Me.cmd2 = New System.Windows.Forms.Button()
        Me.cmdBack = New System.Windows.Forms.Button()
        Me.cmd4 = New System.Windows.Forms.Button()
        Me.cmdOK = New System.Windows.Forms.Button()
        Me.cmd3 = New System.Windows.Forms.Button()
        Me.cmd9 = New System.Windows.Forms.Button()
        Me.cmd7 = New System.Windows.Forms.Button()
        Me.cmd8 = New System.Windows.Forms.Button()
        Me.cmd5 = New System.Windows.Forms.Button()
        Me.cmd6 = New System.Windows.Forms.Button()
        Me.cmd0 = New System.Windows.Forms.Button()
        Me.cmdClear = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.grdItem = New System.Windows.Forms.DataGridView()
        Me.nQty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nItCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nStock = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cItName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nRate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NTotalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nACSGST = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nACCGST = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nACCess = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DssoDetail1 = New ZenraLin.DSSODetail()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.nSel = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cHSNCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nSGST = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nCGST = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nIGST = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nCess = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nDisc1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Gen_AGOrderItemTableAdapter1 = New ZenraLin.DSSODetailTableAdapters.Gen_AGOrderItemTableAdapter()
        Me.Gen_AGOrderMastTableAdapter1 = New ZenraLin.DSSODetailTableAdapters.Gen_AGOrderMastTableAdapter()
        Me.chkPrintKOT = New System.Windows.Forms.CheckBox()
        Me.chkGRP = New System.Windows.Forms.CheckBox()
        Me.PnlItemGroup.SuspendLayout()
        Me.grpQty.SuspendLayout()
        CType(Me.grdItem, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DssoDetail1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmdOKKOT
        '
        Me.cmdOKKOT.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdOKKOT.Location = New System.Drawing.Point(561, 485)
        Me.cmdOKKOT.Name = "cmdOKKOT"
        Me.cmdOKKOT.Size = New System.Drawing.Size(75, 60)
        Me.cmdOKKOT.TabIndex = 42
        Me.cmdOKKOT.Text = "&OK && KOT"
        Me.cmdOKKOT.UseVisualStyleBackColor = True
        '
        'cmdExit
        '
        Me.cmdExit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdExit.Location = New System.Drawing.Point(1022, 492)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(75, 60)
        Me.cmdExit.TabIndex = 43
        Me.cmdExit.Text = "E&xit"
        Me.cmdExit.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(322, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(145, 32)
        Me.Label1.TabIndex = 44
        Me.Label1.Text = "Table No.: "
        '
        'lblTblNo
        '
        Me.lblTblNo.AutoSize = True
        Me.lblTblNo.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTblNo.Location = New System.Drawing.Point(438, 9)
        Me.lblTblNo.Name = "lblTblNo"
        Me.lblTblNo.Size = New System.Drawing.Size(0, 32)
        Me.lblTblNo.TabIndex = 45
        '
        'cmdInvoice
        '
        Me.cmdInvoice.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdInvoice.Location = New System.Drawing.Point(743, 485)
        Me.cmdInvoice.Name = "cmdInvoice"
        Me.cmdInvoice.Size = New System.Drawing.Size(89, 60)
        Me.cmdInvoice.TabIndex = 46
        Me.cmdInvoice.Text = "Generate Invoice"
        Me.cmdInvoice.UseVisualStyleBackColor = True
        '
        'cmdPrevious
        '
        Me.cmdPrevious.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdPrevious.Location = New System.Drawing.Point(996, 7)
        Me.cmdPrevious.Name = "cmdPrevious"
        Me.cmdPrevious.Size = New System.Drawing.Size(89, 42)
        Me.cmdPrevious.TabIndex = 47
        Me.cmdPrevious.Text = "Previous Order"
        Me.cmdPrevious.UseVisualStyleBackColor = True
        '
        'PnlItemGroup
        '
        Me.PnlItemGroup.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PnlItemGroup.BackColor = System.Drawing.Color.Snow
        Me.PnlItemGroup.Controls.Add(Me.cmdGrp1)
        Me.PnlItemGroup.Controls.Add(Me.cmdGrp2)
        Me.PnlItemGroup.Controls.Add(Me.cmdGrp3)
        Me.PnlItemGroup.Controls.Add(Me.cmdGrp4)
        Me.PnlItemGroup.Controls.Add(Me.cmdgrp5)
        Me.PnlItemGroup.Controls.Add(Me.cmdGrp6)
        Me.PnlItemGroup.Controls.Add(Me.cmdGrp7)
        Me.PnlItemGroup.Controls.Add(Me.cmdGrp8)
        Me.PnlItemGroup.Controls.Add(Me.cmdGrp9)
        Me.PnlItemGroup.Controls.Add(Me.cmdGrp10)
        Me.PnlItemGroup.Controls.Add(Me.cmdGrp11)
        Me.PnlItemGroup.Controls.Add(Me.cmdGrp12)
        Me.PnlItemGroup.Controls.Add(Me.cmdGrp13)
        Me.PnlItemGroup.Controls.Add(Me.cmdGrp14)
        Me.PnlItemGroup.Controls.Add(Me.cmdGrp15)
        Me.PnlItemGroup.Controls.Add(Me.cmdGrp16)
        Me.PnlItemGroup.Controls.Add(Me.cmdGrp17)
        Me.PnlItemGroup.Controls.Add(Me.cmdGrp18)
        Me.PnlItemGroup.Controls.Add(Me.cmdGrp19)
        Me.PnlItemGroup.Controls.Add(Me.cmdGrp20)
        Me.PnlItemGroup.Controls.Add(Me.cmdGrp21)
        Me.PnlItemGroup.Controls.Add(Me.cmdGrp22)
        Me.PnlItemGroup.Controls.Add(Me.cmdGrp23)
        Me.PnlItemGroup.Controls.Add(Me.cmdGrp24)
        Me.PnlItemGroup.Controls.Add(Me.cmdGrp25)
        Me.PnlItemGroup.Controls.Add(Me.cmdGrp26)
        Me.PnlItemGroup.Controls.Add(Me.cmdGrp27)
        Me.PnlItemGroup.Controls.Add(Me.cmdGrp28)
        Me.PnlItemGroup.Controls.Add(Me.cmdGrp29)
        Me.PnlItemGroup.Controls.Add(Me.cmdgrp30)
        Me.PnlItemGroup.Controls.Add(Me.cmdGrp31)
        Me.PnlItemGroup.Controls.Add(Me.cmdGrp32)
        Me.PnlItemGroup.Controls.Add(Me.cmdGrp33)
        Me.PnlItemGroup.Controls.Add(Me.cmdGrp34)
        Me.PnlItemGroup.Controls.Add(Me.cmdGrp35)
        Me.PnlItemGroup.Controls.Add(Me.cmdGrp36)
        Me.PnlItemGroup.Location = New System.Drawing.Point(9, 57)
        Me.PnlItemGroup.Name = "PnlItemGroup"
        Me.PnlItemGroup.Size = New System.Drawing.Size(356, 495)
        Me.PnlItemGroup.TabIndex = 48
        '
        'cmdGrp1
        '
        Me.cmdGrp1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGrp1.Location = New System.Drawing.Point(3, 3)
        Me.cmdGrp1.Name = "cmdGrp1"
        Me.cmdGrp1.Size = New System.Drawing.Size(82, 82)
        Me.cmdGrp1.TabIndex = 3
        Me.cmdGrp1.Text = "Button1"
        Me.cmdGrp1.UseVisualStyleBackColor = True
        '
        'cmdGrp2
        '
        Me.cmdGrp2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGrp2.Location = New System.Drawing.Point(91, 3)
        Me.cmdGrp2.Name = "cmdGrp2"
        Me.cmdGrp2.Size = New System.Drawing.Size(82, 82)
        Me.cmdGrp2.TabIndex = 2
        Me.cmdGrp2.Text = "Button1"
        Me.cmdGrp2.UseVisualStyleBackColor = True
        '
        'cmdGrp3
        '
        Me.cmdGrp3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGrp3.Location = New System.Drawing.Point(179, 3)
        Me.cmdGrp3.Name = "cmdGrp3"
        Me.cmdGrp3.Size = New System.Drawing.Size(82, 82)
        Me.cmdGrp3.TabIndex = 1
        Me.cmdGrp3.Text = "Button1"
        Me.cmdGrp3.UseVisualStyleBackColor = True
        '
        'cmdGrp4
        '
        Me.cmdGrp4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGrp4.Location = New System.Drawing.Point(267, 3)
        Me.cmdGrp4.Name = "cmdGrp4"
        Me.cmdGrp4.Size = New System.Drawing.Size(82, 82)
        Me.cmdGrp4.TabIndex = 6
        Me.cmdGrp4.Text = "Button1"
        Me.cmdGrp4.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdGrp4.UseVisualStyleBackColor = True
        '
        'cmdgrp5
        '
        Me.cmdgrp5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdgrp5.Location = New System.Drawing.Point(3, 91)
        Me.cmdgrp5.Name = "cmdgrp5"
        Me.cmdgrp5.Size = New System.Drawing.Size(82, 82)
        Me.cmdgrp5.TabIndex = 5
        Me.cmdgrp5.Text = "Button1"
        Me.cmdgrp5.UseVisualStyleBackColor = True
        '
        'cmdGrp6
        '
        Me.cmdGrp6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGrp6.Location = New System.Drawing.Point(91, 91)
        Me.cmdGrp6.Name = "cmdGrp6"
        Me.cmdGrp6.Size = New System.Drawing.Size(82, 82)
        Me.cmdGrp6.TabIndex = 4
        Me.cmdGrp6.Text = "Button1"
        Me.cmdGrp6.UseVisualStyleBackColor = True
        '
        'cmdGrp7
        '
        Me.cmdGrp7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGrp7.Location = New System.Drawing.Point(179, 91)
        Me.cmdGrp7.Name = "cmdGrp7"
        Me.cmdGrp7.Size = New System.Drawing.Size(82, 82)
        Me.cmdGrp7.TabIndex = 7
        Me.cmdGrp7.Text = "Button1"
        Me.cmdGrp7.UseVisualStyleBackColor = True
        '
        'cmdGrp8
        '
        Me.cmdGrp8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGrp8.Location = New System.Drawing.Point(267, 91)
        Me.cmdGrp8.Name = "cmdGrp8"
        Me.cmdGrp8.Size = New System.Drawing.Size(82, 82)
        Me.cmdGrp8.TabIndex = 8
        Me.cmdGrp8.Text = "Button1"
        Me.cmdGrp8.UseVisualStyleBackColor = True
        '
        'cmdGrp9
        '
        Me.cmdGrp9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGrp9.Location = New System.Drawing.Point(3, 179)
        Me.cmdGrp9.Name = "cmdGrp9"
        Me.cmdGrp9.Size = New System.Drawing.Size(82, 82)
        Me.cmdGrp9.TabIndex = 9
        Me.cmdGrp9.Text = "Button1"
        Me.cmdGrp9.UseVisualStyleBackColor = True
        '
        'cmdGrp10
        '
        Me.cmdGrp10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGrp10.Location = New System.Drawing.Point(91, 179)
        Me.cmdGrp10.Name = "cmdGrp10"
        Me.cmdGrp10.Size = New System.Drawing.Size(82, 82)
        Me.cmdGrp10.TabIndex = 10
        Me.cmdGrp10.Text = "Button1"
        Me.cmdGrp10.UseVisualStyleBackColor = True
        '
        'cmdGrp11
        '
        Me.cmdGrp11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGrp11.Location = New System.Drawing.Point(179, 179)
        Me.cmdGrp11.Name = "cmdGrp11"
        Me.cmdGrp11.Size = New System.Drawing.Size(82, 82)
        Me.cmdGrp11.TabIndex = 11
        Me.cmdGrp11.Text = "Button1"
        Me.cmdGrp11.UseVisualStyleBackColor = True
        '
        'cmdGrp12
        '
        Me.cmdGrp12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGrp12.Location = New System.Drawing.Point(267, 179)
        Me.cmdGrp12.Name = "cmdGrp12"
        Me.cmdGrp12.Size = New System.Drawing.Size(82, 82)
        Me.cmdGrp12.TabIndex = 12
        Me.cmdGrp12.Text = "Button1"
        Me.cmdGrp12.UseVisualStyleBackColor = True
        '
        'cmdGrp13
        '
        Me.cmdGrp13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGrp13.Location = New System.Drawing.Point(3, 267)
        Me.cmdGrp13.Name = "cmdGrp13"
        Me.cmdGrp13.Size = New System.Drawing.Size(82, 82)
        Me.cmdGrp13.TabIndex = 13
        Me.cmdGrp13.Text = "Button1"
        Me.cmdGrp13.UseVisualStyleBackColor = True
        '
        'cmdGrp14
        '
        Me.cmdGrp14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGrp14.Location = New System.Drawing.Point(91, 267)
        Me.cmdGrp14.Name = "cmdGrp14"
        Me.cmdGrp14.Size = New System.Drawing.Size(82, 82)
        Me.cmdGrp14.TabIndex = 14
        Me.cmdGrp14.Text = "Button1"
        Me.cmdGrp14.UseVisualStyleBackColor = True
        '
        'cmdGrp15
        '
        Me.cmdGrp15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGrp15.Location = New System.Drawing.Point(179, 267)
        Me.cmdGrp15.Name = "cmdGrp15"
        Me.cmdGrp15.Size = New System.Drawing.Size(82, 82)
        Me.cmdGrp15.TabIndex = 15
        Me.cmdGrp15.Text = "Button1"
        Me.cmdGrp15.UseVisualStyleBackColor = True
        '
        'cmdGrp16
        '
        Me.cmdGrp16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGrp16.Location = New System.Drawing.Point(267, 267)
        Me.cmdGrp16.Name = "cmdGrp16"
        Me.cmdGrp16.Size = New System.Drawing.Size(82, 82)
        Me.cmdGrp16.TabIndex = 16
        Me.cmdGrp16.Text = "Button1"
        Me.cmdGrp16.UseVisualStyleBackColor = True
        '
        'cmdGrp17
        '
        Me.cmdGrp17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGrp17.Location = New System.Drawing.Point(3, 355)
        Me.cmdGrp17.Name = "cmdGrp17"
        Me.cmdGrp17.Size = New System.Drawing.Size(82, 82)
        Me.cmdGrp17.TabIndex = 17
        Me.cmdGrp17.Text = "Button1"
        Me.cmdGrp17.UseVisualStyleBackColor = True
        '
        'cmdGrp18
        '
        Me.cmdGrp18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGrp18.Location = New System.Drawing.Point(91, 355)
        Me.cmdGrp18.Name = "cmdGrp18"
        Me.cmdGrp18.Size = New System.Drawing.Size(82, 82)
        Me.cmdGrp18.TabIndex = 18
        Me.cmdGrp18.Text = "Button1"
        Me.cmdGrp18.UseVisualStyleBackColor = True
        '
        'cmdGrp19
        '
        Me.cmdGrp19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGrp19.Location = New System.Drawing.Point(179, 355)
        Me.cmdGrp19.Name = "cmdGrp19"
        Me.cmdGrp19.Size = New System.Drawing.Size(82, 82)
        Me.cmdGrp19.TabIndex = 19
        Me.cmdGrp19.Text = "Button1"
        Me.cmdGrp19.UseVisualStyleBackColor = True
        '
        'cmdGrp20
        '
        Me.cmdGrp20.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGrp20.Location = New System.Drawing.Point(267, 355)
        Me.cmdGrp20.Name = "cmdGrp20"
        Me.cmdGrp20.Size = New System.Drawing.Size(82, 82)
        Me.cmdGrp20.TabIndex = 20
        Me.cmdGrp20.Text = "Button1"
        Me.cmdGrp20.UseVisualStyleBackColor = True
        '
        'cmdGrp21
        '
        Me.cmdGrp21.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGrp21.Location = New System.Drawing.Point(3, 443)
        Me.cmdGrp21.Name = "cmdGrp21"
        Me.cmdGrp21.Size = New System.Drawing.Size(82, 82)
        Me.cmdGrp21.TabIndex = 22
        Me.cmdGrp21.Text = "Button1"
        Me.cmdGrp21.UseVisualStyleBackColor = True
        '
        'cmdGrp22
        '
        Me.cmdGrp22.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGrp22.Location = New System.Drawing.Point(91, 443)
        Me.cmdGrp22.Name = "cmdGrp22"
        Me.cmdGrp22.Size = New System.Drawing.Size(82, 82)
        Me.cmdGrp22.TabIndex = 21
        Me.cmdGrp22.Text = "Button1"
        Me.cmdGrp22.UseVisualStyleBackColor = True
        '
        'cmdGrp23
        '
        Me.cmdGrp23.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGrp23.Location = New System.Drawing.Point(179, 443)
        Me.cmdGrp23.Name = "cmdGrp23"
        Me.cmdGrp23.Size = New System.Drawing.Size(82, 82)
        Me.cmdGrp23.TabIndex = 24
        Me.cmdGrp23.Text = "Button1"
        Me.cmdGrp23.UseVisualStyleBackColor = True
        '
        'cmdGrp24
        '
        Me.cmdGrp24.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGrp24.Location = New System.Drawing.Point(267, 443)
        Me.cmdGrp24.Name = "cmdGrp24"
        Me.cmdGrp24.Size = New System.Drawing.Size(82, 82)
        Me.cmdGrp24.TabIndex = 23
        Me.cmdGrp24.Text = "Button1"
        Me.cmdGrp24.UseVisualStyleBackColor = True
        '
        'cmdGrp25
        '
        Me.cmdGrp25.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGrp25.Location = New System.Drawing.Point(3, 531)
        Me.cmdGrp25.Name = "cmdGrp25"
        Me.cmdGrp25.Size = New System.Drawing.Size(82, 82)
        Me.cmdGrp25.TabIndex = 25
        Me.cmdGrp25.Text = "Button1"
        Me.cmdGrp25.UseVisualStyleBackColor = True
        '
        'cmdGrp26
        '
        Me.cmdGrp26.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGrp26.Location = New System.Drawing.Point(91, 531)
        Me.cmdGrp26.Name = "cmdGrp26"
        Me.cmdGrp26.Size = New System.Drawing.Size(82, 82)
        Me.cmdGrp26.TabIndex = 26
        Me.cmdGrp26.Text = "Button1"
        Me.cmdGrp26.UseVisualStyleBackColor = True
        '
        'cmdGrp27
        '
        Me.cmdGrp27.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGrp27.Location = New System.Drawing.Point(179, 531)
        Me.cmdGrp27.Name = "cmdGrp27"
        Me.cmdGrp27.Size = New System.Drawing.Size(82, 82)
        Me.cmdGrp27.TabIndex = 27
        Me.cmdGrp27.Text = "Button1"
        Me.cmdGrp27.UseVisualStyleBackColor = True
        '
        'cmdGrp28
        '
        Me.cmdGrp28.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGrp28.Location = New System.Drawing.Point(267, 531)
        Me.cmdGrp28.Name = "cmdGrp28"
        Me.cmdGrp28.Size = New System.Drawing.Size(82, 82)
        Me.cmdGrp28.TabIndex = 28
        Me.cmdGrp28.Text = "Button1"
        Me.cmdGrp28.UseVisualStyleBackColor = True
        '
        'cmdGrp29
        '
        Me.cmdGrp29.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGrp29.Location = New System.Drawing.Point(3, 619)
        Me.cmdGrp29.Name = "cmdGrp29"
        Me.cmdGrp29.Size = New System.Drawing.Size(82, 82)
        Me.cmdGrp29.TabIndex = 29
        Me.cmdGrp29.Text = "Button1"
        Me.cmdGrp29.UseVisualStyleBackColor = True
        '
        'cmdgrp30
        '
        Me.cmdgrp30.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdgrp30.Location = New System.Drawing.Point(91, 619)
        Me.cmdgrp30.Name = "cmdgrp30"
        Me.cmdgrp30.Size = New System.Drawing.Size(82, 82)
        Me.cmdgrp30.TabIndex = 30
        Me.cmdgrp30.Text = "Button1"
        Me.cmdgrp30.UseVisualStyleBackColor = True
        '
        'cmdGrp31
        '
        Me.cmdGrp31.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGrp31.Location = New System.Drawing.Point(179, 619)
        Me.cmdGrp31.Name = "cmdGrp31"
        Me.cmdGrp31.Size = New System.Drawing.Size(82, 82)
        Me.cmdGrp31.TabIndex = 33
        Me.cmdGrp31.Text = "Button1"
        Me.cmdGrp31.UseVisualStyleBackColor = True
        '
        'cmdGrp32
        '
        Me.cmdGrp32.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGrp32.Location = New System.Drawing.Point(267, 619)
        Me.cmdGrp32.Name = "cmdGrp32"
        Me.cmdGrp32.Size = New System.Drawing.Size(82, 82)
        Me.cmdGrp32.TabIndex = 32
        Me.cmdGrp32.Text = "Button1"
        Me.cmdGrp32.UseVisualStyleBackColor = True
        '
        'cmdGrp33
        '
        Me.cmdGrp33.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGrp33.Location = New System.Drawing.Point(3, 707)
        Me.cmdGrp33.Name = "cmdGrp33"
        Me.cmdGrp33.Size = New System.Drawing.Size(82, 82)
        Me.cmdGrp33.TabIndex = 31
        Me.cmdGrp33.Text = "Button1"
        Me.cmdGrp33.UseVisualStyleBackColor = True
        '
        'cmdGrp34
        '
        Me.cmdGrp34.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGrp34.Location = New System.Drawing.Point(91, 707)
        Me.cmdGrp34.Name = "cmdGrp34"
        Me.cmdGrp34.Size = New System.Drawing.Size(82, 82)
        Me.cmdGrp34.TabIndex = 36
        Me.cmdGrp34.Text = "Button1"
        Me.cmdGrp34.UseVisualStyleBackColor = True
        '
        'cmdGrp35
        '
        Me.cmdGrp35.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGrp35.Location = New System.Drawing.Point(179, 707)
        Me.cmdGrp35.Name = "cmdGrp35"
        Me.cmdGrp35.Size = New System.Drawing.Size(82, 82)
        Me.cmdGrp35.TabIndex = 35
        Me.cmdGrp35.Text = "Button1"
        Me.cmdGrp35.UseVisualStyleBackColor = True
        '
        'cmdGrp36
        '
        Me.cmdGrp36.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGrp36.Location = New System.Drawing.Point(267, 707)
        Me.cmdGrp36.Name = "cmdGrp36"
        Me.cmdGrp36.Size = New System.Drawing.Size(82, 82)
        Me.cmdGrp36.TabIndex = 34
        Me.cmdGrp36.Text = "Button1"
        Me.cmdGrp36.UseVisualStyleBackColor = True
        '
        'grpQty
        '
        Me.grpQty.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpQty.BackColor = System.Drawing.Color.MistyRose
        Me.grpQty.Controls.Add(Me.txtITemName)
        Me.grpQty.Controls.Add(Me.txtBarCode)
        Me.grpQty.Controls.Add(Me.cmd1)
        Me.grpQty.Controls.Add(Me.txtQty)
        Me.grpQty.Controls.Add(Me.cmd2)
        Me.grpQty.Controls.Add(Me.cmdBack)
        Me.grpQty.Controls.Add(Me.cmd4)
        Me.grpQty.Controls.Add(Me.cmdOK)
        Me.grpQty.Controls.Add(Me.cmd3)
        Me.grpQty.Controls.Add(Me.cmd9)
        Me.grpQty.Controls.Add(Me.cmd7)
        Me.grpQty.Controls.Add(Me.cmd8)
        Me.grpQty.Controls.Add(Me.cmd5)
        Me.grpQty.Controls.Add(Me.cmd6)
        Me.grpQty.Controls.Add(Me.cmd0)
        Me.grpQty.Controls.Add(Me.cmdClear)
        Me.grpQty.Location = New System.Drawing.Point(368, 57)
        Me.grpQty.Name = "grpQty"
        Me.grpQty.Size = New System.Drawing.Size(186, 517)
        Me.grpQty.TabIndex = 49
        Me.grpQty.TabStop = False
        Me.grpQty.Text = "BARCODE"
        '
        'txtITemName
        '
        Me.txtITemName.Enabled = False
        Me.txtITemName.Location = New System.Drawing.Point(11, 47)
        Me.txtITemName.Name = "txtITemName"
        Me.txtITemName.Size = New System.Drawing.Size(161, 25)
        Me.txtITemName.TabIndex = 37
        '
        'txtBarCode
        '
        Me.txtBarCode.Location = New System.Drawing.Point(11, 20)
        Me.txtBarCode.Name = "txtBarCode"
        Me.txtBarCode.Size = New System.Drawing.Size(161, 25)
        Me.txtBarCode.TabIndex = 37
        '
        'cmd1
        '
        Me.cmd1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.cmd1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd1.ForeColor = System.Drawing.Color.White
        Me.cmd1.Location = New System.Drawing.Point(10, 74)
        Me.cmd1.Name = "cmd1"
        Me.cmd1.Size = New System.Drawing.Size(50, 50)
        Me.cmd1.TabIndex = 35
        Me.cmd1.Text = "1"
        Me.cmd1.UseVisualStyleBackColor = False
        '
        'txtQty
        '
        Me.txtQty.BackColor = System.Drawing.Color.Gainsboro
        Me.txtQty.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQty.ForeColor = System.Drawing.Color.DarkRed
        Me.txtQty.Location = New System.Drawing.Point(69, 254)
        Me.txtQty.Name = "txtQty"
        Me.txtQty.Size = New System.Drawing.Size(48, 35)
        Me.txtQty.TabIndex = 36
        '
        'cmd2
        '
        Me.cmd2.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.cmd2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd2.ForeColor = System.Drawing.Color.White
        Me.cmd2.Location = New System.Drawing.Point(66, 74)
        Me.cmd2.Name = "cmd2"
        Me.cmd2.Size = New System.Drawing.Size(50, 50)
        Me.cmd2.TabIndex = 35
        Me.cmd2.Text = "2"
        Me.cmd2.UseVisualStyleBackColor = False
        '
        'cmdBack
        '
        Me.cmdBack.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.cmdBack.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdBack.ForeColor = System.Drawing.Color.White
        Me.cmdBack.Location = New System.Drawing.Point(33, 384)
        Me.cmdBack.Name = "cmdBack"
        Me.cmdBack.Size = New System.Drawing.Size(114, 80)
        Me.cmdBack.TabIndex = 35
        Me.cmdBack.Text = "BACK"
        Me.cmdBack.UseVisualStyleBackColor = False
        '
        'cmd4
        '
        Me.cmd4.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.cmd4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd4.ForeColor = System.Drawing.Color.White
        Me.cmd4.Location = New System.Drawing.Point(10, 130)
        Me.cmd4.Name = "cmd4"
        Me.cmd4.Size = New System.Drawing.Size(50, 50)
        Me.cmd4.TabIndex = 35
        Me.cmd4.Text = "4"
        Me.cmd4.UseVisualStyleBackColor = False
        '
        'cmdOK
        '
        Me.cmdOK.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.cmdOK.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOK.ForeColor = System.Drawing.Color.White
        Me.cmdOK.Location = New System.Drawing.Point(33, 302)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(114, 80)
        Me.cmdOK.TabIndex = 35
        Me.cmdOK.Text = "OK (Add to Order)"
        Me.cmdOK.UseVisualStyleBackColor = False
        '
        'cmd3
        '
        Me.cmd3.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.cmd3.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd3.ForeColor = System.Drawing.Color.White
        Me.cmd3.Location = New System.Drawing.Point(122, 75)
        Me.cmd3.Name = "cmd3"
        Me.cmd3.Size = New System.Drawing.Size(50, 50)
        Me.cmd3.TabIndex = 35
        Me.cmd3.Text = "3"
        Me.cmd3.UseVisualStyleBackColor = False
        '
        'cmd9
        '
        Me.cmd9.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.cmd9.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd9.ForeColor = System.Drawing.Color.White
        Me.cmd9.Location = New System.Drawing.Point(122, 187)
        Me.cmd9.Name = "cmd9"
        Me.cmd9.Size = New System.Drawing.Size(50, 50)
        Me.cmd9.TabIndex = 35
        Me.cmd9.Text = "9"
        Me.cmd9.UseVisualStyleBackColor = False
        '
        'cmd7
        '
        Me.cmd7.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.cmd7.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd7.ForeColor = System.Drawing.Color.White
        Me.cmd7.Location = New System.Drawing.Point(10, 186)
        Me.cmd7.Name = "cmd7"
        Me.cmd7.Size = New System.Drawing.Size(50, 50)
        Me.cmd7.TabIndex = 35
        Me.cmd7.Text = "7"
        Me.cmd7.UseVisualStyleBackColor = False
        '
        'cmd8
        '
        Me.cmd8.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.cmd8.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd8.ForeColor = System.Drawing.Color.White
        Me.cmd8.Location = New System.Drawing.Point(66, 186)
        Me.cmd8.Name = "cmd8"
        Me.cmd8.Size = New System.Drawing.Size(50, 50)
        Me.cmd8.TabIndex = 35
        Me.cmd8.Text = "8"
        Me.cmd8.UseVisualStyleBackColor = False
        '
        'cmd5
        '
        Me.cmd5.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.cmd5.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd5.ForeColor = System.Drawing.Color.White
        Me.cmd5.Location = New System.Drawing.Point(66, 130)
        Me.cmd5.Name = "cmd5"
        Me.cmd5.Size = New System.Drawing.Size(50, 50)
        Me.cmd5.TabIndex = 35
        Me.cmd5.Text = "5"
        Me.cmd5.UseVisualStyleBackColor = False
        '
        'cmd6
        '
        Me.cmd6.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.cmd6.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd6.ForeColor = System.Drawing.Color.White
        Me.cmd6.Location = New System.Drawing.Point(122, 131)
        Me.cmd6.Name = "cmd6"
        Me.cmd6.Size = New System.Drawing.Size(50, 50)
        Me.cmd6.TabIndex = 35
        Me.cmd6.Text = "6"
        Me.cmd6.UseVisualStyleBackColor = False
        '
        'cmd0
        '
        Me.cmd0.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.cmd0.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd0.ForeColor = System.Drawing.Color.White
        Me.cmd0.Location = New System.Drawing.Point(10, 242)
        Me.cmd0.Name = "cmd0"
        Me.cmd0.Size = New System.Drawing.Size(50, 50)
        Me.cmd0.TabIndex = 35
        Me.cmd0.Text = "0"
        Me.cmd0.UseVisualStyleBackColor = False
        '
        'cmdClear
        '
        Me.cmdClear.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.cmdClear.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClear.ForeColor = System.Drawing.Color.White
        Me.cmdClear.Location = New System.Drawing.Point(122, 242)
        Me.cmdClear.Name = "cmdClear"
        Me.cmdClear.Size = New System.Drawing.Size(50, 50)
        Me.cmdClear.TabIndex = 35
        Me.cmdClear.Text = "<--"
        Me.cmdClear.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(8, 33)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(129, 23)
        Me.Label2.TabIndex = 50
        Me.Label2.Text = "Touch Screen"
        '
        'grdItem
        '
        Me.grdItem.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdItem.AutoGenerateColumns = False
        Me.grdItem.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdItem.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.nQty, Me.nItCode, Me.nStock, Me.cItName, Me.nRate, Me.NTotalDataGridViewTextBoxColumn, Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.nACSGST, Me.nACCGST, Me.nACCess, Me.DataGridViewTextBoxColumn10})
        Me.grdItem.DataMember = "Gen_AGInvItem"
        Me.grdItem.DataSource = Me.DssoDetail1
        Me.grdItem.Location = New System.Drawing.Point(556, 57)
        Me.grdItem.Name = "grdItem"
        Me.grdItem.Size = New System.Drawing.Size(164, 422)
        Me.grdItem.TabIndex = 40
        '
        'nQty
        '
        Me.nQty.DataPropertyName = "nQty"
        Me.nQty.HeaderText = "Qty"
        Me.nQty.Name = "nQty"
        Me.nQty.Width = 50
        '
        'nItCode
        '
        Me.nItCode.DataPropertyName = "nItCode"
        Me.nItCode.HeaderText = "Code"
        Me.nItCode.MinimumWidth = 50
        Me.nItCode.Name = "nItCode"
        Me.nItCode.Width = 50
        '
        'nStock
        '
        Me.nStock.DataPropertyName = "nStock"
        Me.nStock.HeaderText = "Stock"
        Me.nStock.Name = "nStock"
        Me.nStock.Visible = False
        Me.nStock.Width = 60
        '
        'cItName
        '
        Me.cItName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.cItName.DataPropertyName = "cItName"
        Me.cItName.HeaderText = "Item"
        Me.cItName.MinimumWidth = 200
        Me.cItName.Name = "cItName"
        Me.cItName.Visible = False
        '
        'nRate
        '
        Me.nRate.DataPropertyName = "nRate"
        Me.nRate.HeaderText = "Rate"
        Me.nRate.Name = "nRate"
        Me.nRate.Visible = False
        Me.nRate.Width = 60
        '
        'NTotalDataGridViewTextBoxColumn
        '
        Me.NTotalDataGridViewTextBoxColumn.DataPropertyName = "nTotal"
        Me.NTotalDataGridViewTextBoxColumn.HeaderText = "Total"
        Me.NTotalDataGridViewTextBoxColumn.Name = "NTotalDataGridViewTextBoxColumn"
        Me.NTotalDataGridViewTextBoxColumn.ReadOnly = True
        Me.NTotalDataGridViewTextBoxColumn.Visible = False
        Me.NTotalDataGridViewTextBoxColumn.Width = 60
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "cHSNCode"
        Me.DataGridViewTextBoxColumn1.HeaderText = "cHSNCode"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "nSGST"
        Me.DataGridViewTextBoxColumn2.HeaderText = "nSGST"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Visible = False
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "nCGST"
        Me.DataGridViewTextBoxColumn7.HeaderText = "nCGST"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Visible = False
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "nIGST"
        Me.DataGridViewTextBoxColumn8.HeaderText = "nIGST"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Visible = False
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "nCess"
        Me.DataGridViewTextBoxColumn9.HeaderText = "nCess"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Visible = False
        '
        'nACSGST
        '
        Me.nACSGST.DataPropertyName = "nACSGST"
        Me.nACSGST.HeaderText = "ACSGST"
        Me.nACSGST.Name = "nACSGST"
        Me.nACSGST.Visible = False
        '
        'nACCGST
        '
        Me.nACCGST.DataPropertyName = "nACCGST"
        Me.nACCGST.HeaderText = "ACCGST"
        Me.nACCGST.Name = "nACCGST"
        Me.nACCGST.Visible = False
        '
        'nACCess
        '
        Me.nACCess.DataPropertyName = "nACCess"
        Me.nACCess.HeaderText = "ACCess"
        Me.nACCess.Name = "nACCess"
        Me.nACCess.Visible = False
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "nDisc1"
        Me.DataGridViewTextBoxColumn10.HeaderText = "DISC"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.Visible = False
        '
        'DssoDetail1
        '
        Me.DssoDetail1.DataSetName = "DSSODetail"
        Me.DssoDetail1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.nSel, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.cHSNCode, Me.nSGST, Me.nCGST, Me.nIGST, Me.nCess, Me.nDisc1})
        Me.DataGridView1.DataMember = "Gen_AGInvItem"
        Me.DataGridView1.DataSource = Me.DssoDetail1
        Me.DataGridView1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.DataGridView1.Location = New System.Drawing.Point(726, 57)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.Size = New System.Drawing.Size(366, 422)
        Me.DataGridView1.TabIndex = 41
        '
        'nSel
        '
        Me.nSel.DataPropertyName = "nSel"
        Me.nSel.HeaderText = "Select"
        Me.nSel.Name = "nSel"
        Me.nSel.ReadOnly = True
        Me.nSel.Width = 25
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "nStock"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Stock"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 60
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "cItName"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Item"
        Me.DataGridViewTextBoxColumn4.MinimumWidth = 150
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "nRate"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Rate"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 60
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "nTotal"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Total"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 60
        '
        'cHSNCode
        '
        Me.cHSNCode.DataPropertyName = "cHSNCode"
        Me.cHSNCode.HeaderText = "HSN"
        Me.cHSNCode.Name = "cHSNCode"
        Me.cHSNCode.ReadOnly = True
        '
        'nSGST
        '
        Me.nSGST.DataPropertyName = "nSGST"
        Me.nSGST.HeaderText = "SGST"
        Me.nSGST.Name = "nSGST"
        Me.nSGST.ReadOnly = True
        '
        'nCGST
        '
        Me.nCGST.DataPropertyName = "nCGST"
        Me.nCGST.HeaderText = "CGST"
        Me.nCGST.Name = "nCGST"
        Me.nCGST.ReadOnly = True
        '
        'nIGST
        '
        Me.nIGST.DataPropertyName = "nIGST"
        Me.nIGST.HeaderText = "IGST"
        Me.nIGST.Name = "nIGST"
        Me.nIGST.ReadOnly = True
        '
        'nCess
        '
        Me.nCess.DataPropertyName = "nCess"
        Me.nCess.HeaderText = "Cess"
        Me.nCess.Name = "nCess"
        Me.nCess.ReadOnly = True
        '
        'nDisc1
        '
        Me.nDisc1.DataPropertyName = "nDisc1"
        Me.nDisc1.HeaderText = "DISC"
        Me.nDisc1.Name = "nDisc1"
        Me.nDisc1.ReadOnly = True
        '
        'Gen_AGOrderItemTableAdapter1
        '
        Me.Gen_AGOrderItemTableAdapter1.ClearBeforeFill = True
        '
        'Gen_AGOrderMastTableAdapter1
        '
        Me.Gen_AGOrderMastTableAdapter1.ClearBeforeFill = True
        '
        'chkPrintKOT
        '
        Me.chkPrintKOT.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkPrintKOT.AutoSize = True
        Me.chkPrintKOT.Location = New System.Drawing.Point(645, 498)
        Me.chkPrintKOT.Name = "chkPrintKOT"
        Me.chkPrintKOT.Size = New System.Drawing.Size(86, 21)
        Me.chkPrintKOT.TabIndex = 51
        Me.chkPrintKOT.Text = "Not Print"
        Me.chkPrintKOT.UseVisualStyleBackColor = True
        '
        'chkGRP
        '
        Me.chkGRP.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkGRP.AutoSize = True
        Me.chkGRP.Location = New System.Drawing.Point(645, 519)
        Me.chkGRP.Name = "chkGRP"
        Me.chkGRP.Size = New System.Drawing.Size(93, 21)
        Me.chkGRP.TabIndex = 52
        Me.chkGRP.Text = "WO GRP"
        Me.chkGRP.UseVisualStyleBackColor = True
        '
        'frmOrderItem
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1097, 557)
        Me.Controls.Add(Me.chkGRP)
        Me.Controls.Add(Me.PnlItemGroup)
        Me.Controls.Add(Me.chkPrintKOT)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.grpQty)
        Me.Controls.Add(Me.cmdPrevious)
        Me.Controls.Add(Me.cmdInvoice)
        Me.Controls.Add(Me.lblTblNo)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmdExit)
        Me.Controls.Add(Me.cmdOKKOT)
        Me.Controls.Add(Me.grdItem)
        Me.Controls.Add(Me.DataGridView1)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "frmOrderItem"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Order Item"
        Me.PnlItemGroup.ResumeLayout(False)
        Me.grpQty.ResumeLayout(False)
        Me.grpQty.PerformLayout()
        CType(Me.grdItem, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DssoDetail1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DssoDetail1 As ZenraLin.DSSODetail
    Friend WithEvents grdItem As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents cmdOKKOT As System.Windows.Forms.Button
    Friend WithEvents cmdExit As System.Windows.Forms.Button
    Friend WithEvents Gen_AGOrderItemTableAdapter1 As ZenraLin.DSSODetailTableAdapters.Gen_AGOrderItemTableAdapter
    Friend WithEvents Gen_AGOrderMastTableAdapter1 As ZenraLin.DSSODetailTableAdapters.Gen_AGOrderMastTableAdapter
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblTblNo As System.Windows.Forms.Label
    Friend WithEvents nQty As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents nItCode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents nStock As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cItName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents nRate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NTotalDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents nACSGST As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents nACCGST As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents nACCess As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cmdInvoice As System.Windows.Forms.Button
    Friend WithEvents cmdPrevious As System.Windows.Forms.Button
    Friend WithEvents PnlItemGroup As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents cmdGrp1 As System.Windows.Forms.Button
    Friend WithEvents cmdGrp2 As System.Windows.Forms.Button
    Friend WithEvents cmdGrp3 As System.Windows.Forms.Button
    Friend WithEvents cmdGrp4 As System.Windows.Forms.Button
    Friend WithEvents cmdgrp5 As System.Windows.Forms.Button
    Friend WithEvents cmdGrp6 As System.Windows.Forms.Button
    Friend WithEvents cmdGrp7 As System.Windows.Forms.Button
    Friend WithEvents cmdGrp8 As System.Windows.Forms.Button
    Friend WithEvents cmdGrp9 As System.Windows.Forms.Button
    Friend WithEvents cmdGrp10 As System.Windows.Forms.Button
    Friend WithEvents cmdGrp11 As System.Windows.Forms.Button
    Friend WithEvents cmdGrp12 As System.Windows.Forms.Button
    Friend WithEvents cmdGrp13 As System.Windows.Forms.Button
    Friend WithEvents cmdGrp14 As System.Windows.Forms.Button
    Friend WithEvents cmdGrp15 As System.Windows.Forms.Button
    Friend WithEvents cmdGrp16 As System.Windows.Forms.Button
    Friend WithEvents cmdGrp17 As System.Windows.Forms.Button
    Friend WithEvents cmdGrp18 As System.Windows.Forms.Button
    Friend WithEvents cmdGrp19 As System.Windows.Forms.Button
    Friend WithEvents cmdGrp20 As System.Windows.Forms.Button
    Friend WithEvents cmdGrp21 As System.Windows.Forms.Button
    Friend WithEvents cmdGrp22 As System.Windows.Forms.Button
    Friend WithEvents cmdGrp23 As System.Windows.Forms.Button
    Friend WithEvents cmdGrp24 As System.Windows.Forms.Button
    Friend WithEvents cmdGrp25 As System.Windows.Forms.Button
    Friend WithEvents cmdGrp26 As System.Windows.Forms.Button
    Friend WithEvents cmdGrp27 As System.Windows.Forms.Button
    Friend WithEvents cmdGrp28 As System.Windows.Forms.Button
    Friend WithEvents cmdGrp29 As System.Windows.Forms.Button
    Friend WithEvents cmdgrp30 As System.Windows.Forms.Button
    Friend WithEvents cmdGrp31 As System.Windows.Forms.Button
    Friend WithEvents cmdGrp32 As System.Windows.Forms.Button
    Friend WithEvents cmdGrp33 As System.Windows.Forms.Button
    Friend WithEvents cmdGrp34 As System.Windows.Forms.Button
    Friend WithEvents cmdGrp35 As System.Windows.Forms.Button
    Friend WithEvents cmdGrp36 As System.Windows.Forms.Button
    Friend WithEvents grpQty As System.Windows.Forms.GroupBox
    Friend WithEvents txtITemName As System.Windows.Forms.TextBox
    Friend WithEvents txtBarCode As System.Windows.Forms.TextBox
    Friend WithEvents cmd1 As System.Windows.Forms.Button
    Friend WithEvents txtQty As System.Windows.Forms.TextBox
    Friend WithEvents cmd2 As System.Windows.Forms.Button
    Friend WithEvents cmdBack As System.Windows.Forms.Button
    Friend WithEvents cmd4 As System.Windows.Forms.Button
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents cmd3 As System.Windows.Forms.Button
    Friend WithEvents cmd9 As System.Windows.Forms.Button
    Friend WithEvents cmd7 As System.Windows.Forms.Button
    Friend WithEvents cmd8 As System.Windows.Forms.Button
    Friend WithEvents cmd5 As System.Windows.Forms.Button
    Friend WithEvents cmd6 As System.Windows.Forms.Button
    Friend WithEvents cmd0 As System.Windows.Forms.Button
    Friend WithEvents cmdClear As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents nSel As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cHSNCode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents nSGST As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents nCGST As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents nIGST As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents nCess As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents nDisc1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents chkPrintKOT As System.Windows.Forms.CheckBox
    Friend WithEvents chkGRP As System.Windows.Forms.CheckBox
End Class
