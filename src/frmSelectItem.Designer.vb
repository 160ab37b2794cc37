<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSelectItem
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSelectItem))
        Me.cmdGrp36 = New System.Windows.Forms.Button
        Me.cmdGrp24 = New System.Windows.Forms.Button
        Me.cmdGrp12 = New System.Windows.Forms.Button
        Me.cmdgrp30 = New System.Windows.Forms.Button
        Me.cmdGrp18 = New System.Windows.Forms.Button
        Me.cmdGrp6 = New System.Windows.Forms.Button
        Me.cmdGrp35 = New System.Windows.Forms.Button
        Me.cmdGrp23 = New System.Windows.Forms.Button
        Me.cmdGrp11 = New System.Windows.Forms.Button
        Me.cmdGrp34 = New System.Windows.Forms.Button
        Me.cmdGrp22 = New System.Windows.Forms.Button
        Me.cmdGrp10 = New System.Windows.Forms.Button
        Me.cmdGrp29 = New System.Windows.Forms.Button
        Me.cmdGrp17 = New System.Windows.Forms.Button
        Me.cmdgrp5 = New System.Windows.Forms.Button
        Me.cmdGrp33 = New System.Windows.Forms.Button
        Me.cmdGrp21 = New System.Windows.Forms.Button
        Me.cmdGrp9 = New System.Windows.Forms.Button
        Me.cmdGrp28 = New System.Windows.Forms.Button
        Me.cmdGrp16 = New System.Windows.Forms.Button
        Me.cmdGrp32 = New System.Windows.Forms.Button
        Me.cmdGrp4 = New System.Windows.Forms.Button
        Me.cmdGrp20 = New System.Windows.Forms.Button
        Me.cmdGrp27 = New System.Windows.Forms.Button
        Me.cmdGrp8 = New System.Windows.Forms.Button
        Me.cmdGrp15 = New System.Windows.Forms.Button
        Me.DssoDetail1 = New ZenraLin.DSSODetail
        Me.cmdGrp31 = New System.Windows.Forms.Button
        Me.cmdGrp3 = New System.Windows.Forms.Button
        Me.cmdGrp19 = New System.Windows.Forms.Button
        Me.cmdGrp26 = New System.Windows.Forms.Button
        Me.cmdGrp7 = New System.Windows.Forms.Button
        Me.cmdGrp14 = New System.Windows.Forms.Button
        Me.cmdGrp25 = New System.Windows.Forms.Button
        Me.cmdGrp2 = New System.Windows.Forms.Button
        Me.cmdGrp13 = New System.Windows.Forms.Button
        Me.cmdGrp1 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.cmdNext = New System.Windows.Forms.Button
        Me.cmdPrev = New System.Windows.Forms.Button
        Me.cmd1 = New System.Windows.Forms.Button
        Me.txtQty = New System.Windows.Forms.TextBox
        Me.cmd2 = New System.Windows.Forms.Button
        Me.cmd4 = New System.Windows.Forms.Button
        Me.cmd3 = New System.Windows.Forms.Button
        Me.cmd9 = New System.Windows.Forms.Button
        Me.cmd7 = New System.Windows.Forms.Button
        Me.cmd8 = New System.Windows.Forms.Button
        Me.cmd5 = New System.Windows.Forms.Button
        Me.cmd6 = New System.Windows.Forms.Button
        Me.cmd0 = New System.Windows.Forms.Button
        Me.cmdClear = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.cmdPlus1 = New System.Windows.Forms.Button
        Me.cmdMinus1 = New System.Windows.Forms.Button
        Me.cmdZero = New System.Windows.Forms.Button
        CType(Me.DssoDetail1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmdGrp36
        '
        Me.cmdGrp36.Location = New System.Drawing.Point(622, 458)
        Me.cmdGrp36.Name = "cmdGrp36"
        Me.cmdGrp36.Size = New System.Drawing.Size(117, 84)
        Me.cmdGrp36.TabIndex = 25
        Me.cmdGrp36.Text = "Button1"
        Me.cmdGrp36.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdGrp36.UseVisualStyleBackColor = True
        '
        'cmdGrp24
        '
        Me.cmdGrp24.Location = New System.Drawing.Point(622, 276)
        Me.cmdGrp24.Name = "cmdGrp24"
        Me.cmdGrp24.Size = New System.Drawing.Size(117, 84)
        Me.cmdGrp24.TabIndex = 24
        Me.cmdGrp24.Text = "Button1"
        Me.cmdGrp24.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdGrp24.UseVisualStyleBackColor = True
        '
        'cmdGrp12
        '
        Me.cmdGrp12.Location = New System.Drawing.Point(622, 93)
        Me.cmdGrp12.Name = "cmdGrp12"
        Me.cmdGrp12.Size = New System.Drawing.Size(117, 84)
        Me.cmdGrp12.TabIndex = 27
        Me.cmdGrp12.Text = "Button1"
        Me.cmdGrp12.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdGrp12.UseVisualStyleBackColor = True
        '
        'cmdgrp30
        '
        Me.cmdgrp30.Location = New System.Drawing.Point(622, 367)
        Me.cmdgrp30.Name = "cmdgrp30"
        Me.cmdgrp30.Size = New System.Drawing.Size(117, 84)
        Me.cmdgrp30.TabIndex = 26
        Me.cmdgrp30.Text = "Button1"
        Me.cmdgrp30.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdgrp30.UseVisualStyleBackColor = True
        '
        'cmdGrp18
        '
        Me.cmdGrp18.Location = New System.Drawing.Point(622, 185)
        Me.cmdGrp18.Name = "cmdGrp18"
        Me.cmdGrp18.Size = New System.Drawing.Size(117, 84)
        Me.cmdGrp18.TabIndex = 23
        Me.cmdGrp18.Text = "Button1"
        Me.cmdGrp18.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdGrp18.UseVisualStyleBackColor = True
        '
        'cmdGrp6
        '
        Me.cmdGrp6.Location = New System.Drawing.Point(622, 2)
        Me.cmdGrp6.Name = "cmdGrp6"
        Me.cmdGrp6.Size = New System.Drawing.Size(117, 84)
        Me.cmdGrp6.TabIndex = 20
        Me.cmdGrp6.Text = "Button1"
        Me.cmdGrp6.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdGrp6.UseVisualStyleBackColor = True
        '
        'cmdGrp35
        '
        Me.cmdGrp35.Location = New System.Drawing.Point(498, 458)
        Me.cmdGrp35.Name = "cmdGrp35"
        Me.cmdGrp35.Size = New System.Drawing.Size(117, 84)
        Me.cmdGrp35.TabIndex = 19
        Me.cmdGrp35.Text = "Button1"
        Me.cmdGrp35.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdGrp35.UseVisualStyleBackColor = True
        '
        'cmdGrp23
        '
        Me.cmdGrp23.Location = New System.Drawing.Point(498, 276)
        Me.cmdGrp23.Name = "cmdGrp23"
        Me.cmdGrp23.Size = New System.Drawing.Size(117, 84)
        Me.cmdGrp23.TabIndex = 22
        Me.cmdGrp23.Text = "Button1"
        Me.cmdGrp23.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdGrp23.UseVisualStyleBackColor = True
        '
        'cmdGrp11
        '
        Me.cmdGrp11.Location = New System.Drawing.Point(498, 93)
        Me.cmdGrp11.Name = "cmdGrp11"
        Me.cmdGrp11.Size = New System.Drawing.Size(117, 84)
        Me.cmdGrp11.TabIndex = 21
        Me.cmdGrp11.Text = "Button1"
        Me.cmdGrp11.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdGrp11.UseVisualStyleBackColor = True
        '
        'cmdGrp34
        '
        Me.cmdGrp34.Location = New System.Drawing.Point(374, 458)
        Me.cmdGrp34.Name = "cmdGrp34"
        Me.cmdGrp34.Size = New System.Drawing.Size(117, 84)
        Me.cmdGrp34.TabIndex = 34
        Me.cmdGrp34.Text = "Button1"
        Me.cmdGrp34.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdGrp34.UseVisualStyleBackColor = True
        '
        'cmdGrp22
        '
        Me.cmdGrp22.Location = New System.Drawing.Point(374, 276)
        Me.cmdGrp22.Name = "cmdGrp22"
        Me.cmdGrp22.Size = New System.Drawing.Size(117, 84)
        Me.cmdGrp22.TabIndex = 33
        Me.cmdGrp22.Text = "Button1"
        Me.cmdGrp22.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdGrp22.UseVisualStyleBackColor = True
        '
        'cmdGrp10
        '
        Me.cmdGrp10.Location = New System.Drawing.Point(374, 93)
        Me.cmdGrp10.Name = "cmdGrp10"
        Me.cmdGrp10.Size = New System.Drawing.Size(117, 84)
        Me.cmdGrp10.TabIndex = 36
        Me.cmdGrp10.Text = "Button1"
        Me.cmdGrp10.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdGrp10.UseVisualStyleBackColor = True
        '
        'cmdGrp29
        '
        Me.cmdGrp29.Location = New System.Drawing.Point(498, 367)
        Me.cmdGrp29.Name = "cmdGrp29"
        Me.cmdGrp29.Size = New System.Drawing.Size(117, 84)
        Me.cmdGrp29.TabIndex = 35
        Me.cmdGrp29.Text = "Button1"
        Me.cmdGrp29.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdGrp29.UseVisualStyleBackColor = True
        '
        'cmdGrp17
        '
        Me.cmdGrp17.Location = New System.Drawing.Point(498, 185)
        Me.cmdGrp17.Name = "cmdGrp17"
        Me.cmdGrp17.Size = New System.Drawing.Size(117, 84)
        Me.cmdGrp17.TabIndex = 32
        Me.cmdGrp17.Text = "Button1"
        Me.cmdGrp17.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdGrp17.UseVisualStyleBackColor = True
        '
        'cmdgrp5
        '
        Me.cmdgrp5.Location = New System.Drawing.Point(498, 2)
        Me.cmdgrp5.Name = "cmdgrp5"
        Me.cmdgrp5.Size = New System.Drawing.Size(117, 84)
        Me.cmdgrp5.TabIndex = 29
        Me.cmdgrp5.Text = "Button1"
        Me.cmdgrp5.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdgrp5.UseVisualStyleBackColor = True
        '
        'cmdGrp33
        '
        Me.cmdGrp33.Location = New System.Drawing.Point(251, 458)
        Me.cmdGrp33.Name = "cmdGrp33"
        Me.cmdGrp33.Size = New System.Drawing.Size(117, 84)
        Me.cmdGrp33.TabIndex = 28
        Me.cmdGrp33.Text = "Button1"
        Me.cmdGrp33.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdGrp33.UseVisualStyleBackColor = True
        '
        'cmdGrp21
        '
        Me.cmdGrp21.Location = New System.Drawing.Point(251, 276)
        Me.cmdGrp21.Name = "cmdGrp21"
        Me.cmdGrp21.Size = New System.Drawing.Size(117, 84)
        Me.cmdGrp21.TabIndex = 31
        Me.cmdGrp21.Text = "Button1"
        Me.cmdGrp21.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdGrp21.UseVisualStyleBackColor = True
        '
        'cmdGrp9
        '
        Me.cmdGrp9.Location = New System.Drawing.Point(251, 93)
        Me.cmdGrp9.Name = "cmdGrp9"
        Me.cmdGrp9.Size = New System.Drawing.Size(117, 84)
        Me.cmdGrp9.TabIndex = 30
        Me.cmdGrp9.Text = "Button1"
        Me.cmdGrp9.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdGrp9.UseVisualStyleBackColor = True
        '
        'cmdGrp28
        '
        Me.cmdGrp28.Location = New System.Drawing.Point(374, 367)
        Me.cmdGrp28.Name = "cmdGrp28"
        Me.cmdGrp28.Size = New System.Drawing.Size(117, 84)
        Me.cmdGrp28.TabIndex = 18
        Me.cmdGrp28.Text = "Button1"
        Me.cmdGrp28.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdGrp28.UseVisualStyleBackColor = True
        '
        'cmdGrp16
        '
        Me.cmdGrp16.Location = New System.Drawing.Point(374, 185)
        Me.cmdGrp16.Name = "cmdGrp16"
        Me.cmdGrp16.Size = New System.Drawing.Size(117, 84)
        Me.cmdGrp16.TabIndex = 6
        Me.cmdGrp16.Text = "Button1"
        Me.cmdGrp16.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdGrp16.UseVisualStyleBackColor = True
        '
        'cmdGrp32
        '
        Me.cmdGrp32.Location = New System.Drawing.Point(127, 458)
        Me.cmdGrp32.Name = "cmdGrp32"
        Me.cmdGrp32.Size = New System.Drawing.Size(117, 84)
        Me.cmdGrp32.TabIndex = 5
        Me.cmdGrp32.Text = "Button1"
        Me.cmdGrp32.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdGrp32.UseVisualStyleBackColor = True
        '
        'cmdGrp4
        '
        Me.cmdGrp4.Location = New System.Drawing.Point(374, 2)
        Me.cmdGrp4.Name = "cmdGrp4"
        Me.cmdGrp4.Size = New System.Drawing.Size(117, 84)
        Me.cmdGrp4.TabIndex = 8
        Me.cmdGrp4.Text = "Button1"
        Me.cmdGrp4.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdGrp4.UseVisualStyleBackColor = True
        '
        'cmdGrp20
        '
        Me.cmdGrp20.Location = New System.Drawing.Point(127, 276)
        Me.cmdGrp20.Name = "cmdGrp20"
        Me.cmdGrp20.Size = New System.Drawing.Size(117, 84)
        Me.cmdGrp20.TabIndex = 7
        Me.cmdGrp20.Text = "Button1"
        Me.cmdGrp20.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdGrp20.UseVisualStyleBackColor = True
        '
        'cmdGrp27
        '
        Me.cmdGrp27.Location = New System.Drawing.Point(251, 367)
        Me.cmdGrp27.Name = "cmdGrp27"
        Me.cmdGrp27.Size = New System.Drawing.Size(117, 84)
        Me.cmdGrp27.TabIndex = 4
        Me.cmdGrp27.Text = "Button1"
        Me.cmdGrp27.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdGrp27.UseVisualStyleBackColor = True
        '
        'cmdGrp8
        '
        Me.cmdGrp8.Location = New System.Drawing.Point(127, 93)
        Me.cmdGrp8.Name = "cmdGrp8"
        Me.cmdGrp8.Size = New System.Drawing.Size(117, 84)
        Me.cmdGrp8.TabIndex = 2
        Me.cmdGrp8.Text = "Button1"
        Me.cmdGrp8.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdGrp8.UseVisualStyleBackColor = True
        '
        'cmdGrp15
        '
        Me.cmdGrp15.Location = New System.Drawing.Point(251, 185)
        Me.cmdGrp15.Name = "cmdGrp15"
        Me.cmdGrp15.Size = New System.Drawing.Size(117, 84)
        Me.cmdGrp15.TabIndex = 1
        Me.cmdGrp15.Text = "Button1"
        Me.cmdGrp15.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdGrp15.UseVisualStyleBackColor = True
        '
        'DssoDetail1
        '
        Me.DssoDetail1.DataSetName = "DSSODetail"
        Me.DssoDetail1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'cmdGrp31
        '
        Me.cmdGrp31.Location = New System.Drawing.Point(3, 458)
        Me.cmdGrp31.Name = "cmdGrp31"
        Me.cmdGrp31.Size = New System.Drawing.Size(117, 84)
        Me.cmdGrp31.TabIndex = 3
        Me.cmdGrp31.Text = "Button1"
        Me.cmdGrp31.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdGrp31.UseVisualStyleBackColor = True
        '
        'cmdGrp3
        '
        Me.cmdGrp3.Location = New System.Drawing.Point(251, 2)
        Me.cmdGrp3.Name = "cmdGrp3"
        Me.cmdGrp3.Size = New System.Drawing.Size(117, 84)
        Me.cmdGrp3.TabIndex = 15
        Me.cmdGrp3.Text = "Button1"
        Me.cmdGrp3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdGrp3.UseVisualStyleBackColor = True
        '
        'cmdGrp19
        '
        Me.cmdGrp19.Location = New System.Drawing.Point(3, 276)
        Me.cmdGrp19.Name = "cmdGrp19"
        Me.cmdGrp19.Size = New System.Drawing.Size(117, 84)
        Me.cmdGrp19.TabIndex = 14
        Me.cmdGrp19.Text = "Button1"
        Me.cmdGrp19.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdGrp19.UseVisualStyleBackColor = True
        '
        'cmdGrp26
        '
        Me.cmdGrp26.Location = New System.Drawing.Point(127, 367)
        Me.cmdGrp26.Name = "cmdGrp26"
        Me.cmdGrp26.Size = New System.Drawing.Size(117, 84)
        Me.cmdGrp26.TabIndex = 17
        Me.cmdGrp26.Text = "Button1"
        Me.cmdGrp26.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdGrp26.UseVisualStyleBackColor = True
        '
        'cmdGrp7
        '
        Me.cmdGrp7.Location = New System.Drawing.Point(3, 93)
        Me.cmdGrp7.Name = "cmdGrp7"
        Me.cmdGrp7.Size = New System.Drawing.Size(117, 84)
        Me.cmdGrp7.TabIndex = 16
        Me.cmdGrp7.Text = "Button1"
        Me.cmdGrp7.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdGrp7.UseVisualStyleBackColor = True
        '
        'cmdGrp14
        '
        Me.cmdGrp14.Location = New System.Drawing.Point(127, 185)
        Me.cmdGrp14.Name = "cmdGrp14"
        Me.cmdGrp14.Size = New System.Drawing.Size(117, 84)
        Me.cmdGrp14.TabIndex = 13
        Me.cmdGrp14.Text = "Button1"
        Me.cmdGrp14.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdGrp14.UseVisualStyleBackColor = True
        '
        'cmdGrp25
        '
        Me.cmdGrp25.Location = New System.Drawing.Point(3, 367)
        Me.cmdGrp25.Name = "cmdGrp25"
        Me.cmdGrp25.Size = New System.Drawing.Size(117, 84)
        Me.cmdGrp25.TabIndex = 10
        Me.cmdGrp25.Text = "Button1"
        Me.cmdGrp25.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdGrp25.UseVisualStyleBackColor = True
        '
        'cmdGrp2
        '
        Me.cmdGrp2.Location = New System.Drawing.Point(127, 2)
        Me.cmdGrp2.Name = "cmdGrp2"
        Me.cmdGrp2.Size = New System.Drawing.Size(117, 84)
        Me.cmdGrp2.TabIndex = 9
        Me.cmdGrp2.Text = "Button1"
        Me.cmdGrp2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdGrp2.UseVisualStyleBackColor = True
        '
        'cmdGrp13
        '
        Me.cmdGrp13.Location = New System.Drawing.Point(3, 185)
        Me.cmdGrp13.Name = "cmdGrp13"
        Me.cmdGrp13.Size = New System.Drawing.Size(117, 84)
        Me.cmdGrp13.TabIndex = 12
        Me.cmdGrp13.Text = "Button1"
        Me.cmdGrp13.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdGrp13.UseVisualStyleBackColor = True
        '
        'cmdGrp1
        '
        Me.cmdGrp1.Location = New System.Drawing.Point(3, 2)
        Me.cmdGrp1.Name = "cmdGrp1"
        Me.cmdGrp1.Size = New System.Drawing.Size(117, 84)
        Me.cmdGrp1.TabIndex = 11
        Me.cmdGrp1.Text = "Button1"
        Me.cmdGrp1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdGrp1.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(622, 548)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(117, 59)
        Me.Button1.TabIndex = 38
        Me.Button1.Text = "E&xit"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button1.UseVisualStyleBackColor = True
        '
        'cmdNext
        '
        Me.cmdNext.BackgroundImage = CType(resources.GetObject("cmdNext.BackgroundImage"), System.Drawing.Image)
        Me.cmdNext.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmdNext.ForeColor = System.Drawing.Color.White
        Me.cmdNext.Location = New System.Drawing.Point(498, 548)
        Me.cmdNext.Name = "cmdNext"
        Me.cmdNext.Size = New System.Drawing.Size(117, 59)
        Me.cmdNext.TabIndex = 37
        Me.cmdNext.Tag = "0"
        Me.cmdNext.Text = "Next"
        Me.cmdNext.UseVisualStyleBackColor = True
        '
        'cmdPrev
        '
        Me.cmdPrev.BackgroundImage = CType(resources.GetObject("cmdPrev.BackgroundImage"), System.Drawing.Image)
        Me.cmdPrev.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmdPrev.ForeColor = System.Drawing.Color.White
        Me.cmdPrev.Location = New System.Drawing.Point(374, 548)
        Me.cmdPrev.Name = "cmdPrev"
        Me.cmdPrev.Size = New System.Drawing.Size(117, 59)
        Me.cmdPrev.TabIndex = 39
        Me.cmdPrev.Tag = "0"
        Me.cmdPrev.Text = "Previous"
        Me.cmdPrev.UseVisualStyleBackColor = True
        '
        'cmd1
        '
        Me.cmd1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.cmd1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd1.ForeColor = System.Drawing.Color.White
        Me.cmd1.Location = New System.Drawing.Point(786, 113)
        Me.cmd1.Name = "cmd1"
        Me.cmd1.Size = New System.Drawing.Size(50, 50)
        Me.cmd1.TabIndex = 47
        Me.cmd1.Text = "1"
        Me.cmd1.UseVisualStyleBackColor = False
        '
        'txtQty
        '
        Me.txtQty.BackColor = System.Drawing.Color.Gainsboro
        Me.txtQty.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQty.ForeColor = System.Drawing.Color.DarkRed
        Me.txtQty.Location = New System.Drawing.Point(845, 293)
        Me.txtQty.Name = "txtQty"
        Me.txtQty.Size = New System.Drawing.Size(48, 29)
        Me.txtQty.TabIndex = 51
        Me.txtQty.Text = "1"
        '
        'cmd2
        '
        Me.cmd2.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.cmd2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd2.ForeColor = System.Drawing.Color.White
        Me.cmd2.Location = New System.Drawing.Point(842, 113)
        Me.cmd2.Name = "cmd2"
        Me.cmd2.Size = New System.Drawing.Size(50, 50)
        Me.cmd2.TabIndex = 46
        Me.cmd2.Text = "2"
        Me.cmd2.UseVisualStyleBackColor = False
        '
        'cmd4
        '
        Me.cmd4.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.cmd4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd4.ForeColor = System.Drawing.Color.White
        Me.cmd4.Location = New System.Drawing.Point(786, 169)
        Me.cmd4.Name = "cmd4"
        Me.cmd4.Size = New System.Drawing.Size(50, 50)
        Me.cmd4.TabIndex = 48
        Me.cmd4.Text = "4"
        Me.cmd4.UseVisualStyleBackColor = False
        '
        'cmd3
        '
        Me.cmd3.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.cmd3.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd3.ForeColor = System.Drawing.Color.White
        Me.cmd3.Location = New System.Drawing.Point(898, 114)
        Me.cmd3.Name = "cmd3"
        Me.cmd3.Size = New System.Drawing.Size(50, 50)
        Me.cmd3.TabIndex = 50
        Me.cmd3.Text = "3"
        Me.cmd3.UseVisualStyleBackColor = False
        '
        'cmd9
        '
        Me.cmd9.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.cmd9.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd9.ForeColor = System.Drawing.Color.White
        Me.cmd9.Location = New System.Drawing.Point(898, 226)
        Me.cmd9.Name = "cmd9"
        Me.cmd9.Size = New System.Drawing.Size(50, 50)
        Me.cmd9.TabIndex = 49
        Me.cmd9.Text = "9"
        Me.cmd9.UseVisualStyleBackColor = False
        '
        'cmd7
        '
        Me.cmd7.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.cmd7.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd7.ForeColor = System.Drawing.Color.White
        Me.cmd7.Location = New System.Drawing.Point(786, 225)
        Me.cmd7.Name = "cmd7"
        Me.cmd7.Size = New System.Drawing.Size(50, 50)
        Me.cmd7.TabIndex = 42
        Me.cmd7.Text = "7"
        Me.cmd7.UseVisualStyleBackColor = False
        '
        'cmd8
        '
        Me.cmd8.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.cmd8.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd8.ForeColor = System.Drawing.Color.White
        Me.cmd8.Location = New System.Drawing.Point(842, 225)
        Me.cmd8.Name = "cmd8"
        Me.cmd8.Size = New System.Drawing.Size(50, 50)
        Me.cmd8.TabIndex = 41
        Me.cmd8.Text = "8"
        Me.cmd8.UseVisualStyleBackColor = False
        '
        'cmd5
        '
        Me.cmd5.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.cmd5.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd5.ForeColor = System.Drawing.Color.White
        Me.cmd5.Location = New System.Drawing.Point(842, 169)
        Me.cmd5.Name = "cmd5"
        Me.cmd5.Size = New System.Drawing.Size(50, 50)
        Me.cmd5.TabIndex = 40
        Me.cmd5.Text = "5"
        Me.cmd5.UseVisualStyleBackColor = False
        '
        'cmd6
        '
        Me.cmd6.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.cmd6.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd6.ForeColor = System.Drawing.Color.White
        Me.cmd6.Location = New System.Drawing.Point(898, 170)
        Me.cmd6.Name = "cmd6"
        Me.cmd6.Size = New System.Drawing.Size(50, 50)
        Me.cmd6.TabIndex = 45
        Me.cmd6.Text = "6"
        Me.cmd6.UseVisualStyleBackColor = False
        '
        'cmd0
        '
        Me.cmd0.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.cmd0.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd0.ForeColor = System.Drawing.Color.White
        Me.cmd0.Location = New System.Drawing.Point(786, 281)
        Me.cmd0.Name = "cmd0"
        Me.cmd0.Size = New System.Drawing.Size(50, 50)
        Me.cmd0.TabIndex = 44
        Me.cmd0.Text = "0"
        Me.cmd0.UseVisualStyleBackColor = False
        '
        'cmdClear
        '
        Me.cmdClear.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.cmdClear.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClear.ForeColor = System.Drawing.Color.White
        Me.cmdClear.Location = New System.Drawing.Point(898, 281)
        Me.cmdClear.Name = "cmdClear"
        Me.cmdClear.Size = New System.Drawing.Size(50, 50)
        Me.cmdClear.TabIndex = 43
        Me.cmdClear.Text = "<--"
        Me.cmdClear.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Button2.BackgroundImage = CType(resources.GetObject("Button2.BackgroundImage"), System.Drawing.Image)
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(786, 397)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(162, 96)
        Me.Button2.TabIndex = 52
        Me.Button2.Text = "&OK"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Maroon
        Me.Label1.Location = New System.Drawing.Point(786, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(162, 73)
        Me.Label1.TabIndex = 53
        Me.Label1.Text = "Label1"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Maroon
        Me.Label2.Location = New System.Drawing.Point(786, 502)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(162, 73)
        Me.Label2.TabIndex = 54
        Me.Label2.Text = "Label2"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmdPlus1
        '
        Me.cmdPlus1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.cmdPlus1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPlus1.ForeColor = System.Drawing.Color.White
        Me.cmdPlus1.Location = New System.Drawing.Point(786, 337)
        Me.cmdPlus1.Name = "cmdPlus1"
        Me.cmdPlus1.Size = New System.Drawing.Size(50, 50)
        Me.cmdPlus1.TabIndex = 55
        Me.cmdPlus1.Text = "+1"
        Me.cmdPlus1.UseVisualStyleBackColor = False
        '
        'cmdMinus1
        '
        Me.cmdMinus1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.cmdMinus1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdMinus1.ForeColor = System.Drawing.Color.White
        Me.cmdMinus1.Location = New System.Drawing.Point(842, 337)
        Me.cmdMinus1.Name = "cmdMinus1"
        Me.cmdMinus1.Size = New System.Drawing.Size(50, 50)
        Me.cmdMinus1.TabIndex = 56
        Me.cmdMinus1.Text = "-1"
        Me.cmdMinus1.UseVisualStyleBackColor = False
        '
        'cmdZero
        '
        Me.cmdZero.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.cmdZero.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdZero.ForeColor = System.Drawing.Color.White
        Me.cmdZero.Location = New System.Drawing.Point(898, 337)
        Me.cmdZero.Name = "cmdZero"
        Me.cmdZero.Size = New System.Drawing.Size(50, 50)
        Me.cmdZero.TabIndex = 57
        Me.cmdZero.Text = "CL"
        Me.cmdZero.UseVisualStyleBackColor = False
        '
        'frmSelectItem
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 613)
        Me.Controls.Add(Me.cmdZero)
        Me.Controls.Add(Me.cmdMinus1)
        Me.Controls.Add(Me.cmdPlus1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.cmd1)
        Me.Controls.Add(Me.txtQty)
        Me.Controls.Add(Me.cmd2)
        Me.Controls.Add(Me.cmd4)
        Me.Controls.Add(Me.cmd3)
        Me.Controls.Add(Me.cmd9)
        Me.Controls.Add(Me.cmd7)
        Me.Controls.Add(Me.cmd8)
        Me.Controls.Add(Me.cmd5)
        Me.Controls.Add(Me.cmd6)
        Me.Controls.Add(Me.cmd0)
        Me.Controls.Add(Me.cmdClear)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.cmdNext)
        Me.Controls.Add(Me.cmdPrev)
        Me.Controls.Add(Me.cmdGrp36)
        Me.Controls.Add(Me.cmdGrp24)
        Me.Controls.Add(Me.cmdGrp12)
        Me.Controls.Add(Me.cmdgrp30)
        Me.Controls.Add(Me.cmdGrp18)
        Me.Controls.Add(Me.cmdGrp6)
        Me.Controls.Add(Me.cmdGrp35)
        Me.Controls.Add(Me.cmdGrp23)
        Me.Controls.Add(Me.cmdGrp11)
        Me.Controls.Add(Me.cmdGrp34)
        Me.Controls.Add(Me.cmdGrp22)
        Me.Controls.Add(Me.cmdGrp10)
        Me.Controls.Add(Me.cmdGrp29)
        Me.Controls.Add(Me.cmdGrp17)
        Me.Controls.Add(Me.cmdgrp5)
        Me.Controls.Add(Me.cmdGrp33)
        Me.Controls.Add(Me.cmdGrp21)
        Me.Controls.Add(Me.cmdGrp9)
        Me.Controls.Add(Me.cmdGrp28)
        Me.Controls.Add(Me.cmdGrp16)
        Me.Controls.Add(Me.cmdGrp32)
        Me.Controls.Add(Me.cmdGrp4)
        Me.Controls.Add(Me.cmdGrp20)
        Me.Controls.Add(Me.cmdGrp27)
        Me.Controls.Add(Me.cmdGrp8)
        Me.Controls.Add(Me.cmdGrp15)
        Me.Controls.Add(Me.cmdGrp31)
        Me.Controls.Add(Me.cmdGrp3)
        Me.Controls.Add(Me.cmdGrp19)
        Me.Controls.Add(Me.cmdGrp26)
        Me.Controls.Add(Me.cmdGrp7)
        Me.Controls.Add(Me.cmdGrp14)
        Me.Controls.Add(Me.cmdGrp25)
        Me.Controls.Add(Me.cmdGrp2)
        Me.Controls.Add(Me.cmdGrp13)
        Me.Controls.Add(Me.cmdGrp1)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.Name = "frmSelectItem"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Select Item"
        CType(Me.DssoDetail1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmdGrp36 As System.Windows.Forms.Button
    Friend WithEvents cmdGrp24 As System.Windows.Forms.Button
    Friend WithEvents cmdGrp12 As System.Windows.Forms.Button
    Friend WithEvents cmdgrp30 As System.Windows.Forms.Button
    Friend WithEvents cmdGrp18 As System.Windows.Forms.Button
    Friend WithEvents cmdGrp6 As System.Windows.Forms.Button
    Friend WithEvents cmdGrp35 As System.Windows.Forms.Button
    Friend WithEvents cmdGrp23 As System.Windows.Forms.Button
    Friend WithEvents cmdGrp11 As System.Windows.Forms.Button
    Friend WithEvents cmdGrp34 As System.Windows.Forms.Button
    Friend WithEvents cmdGrp22 As System.Windows.Forms.Button
    Friend WithEvents cmdGrp10 As System.Windows.Forms.Button
    Friend WithEvents cmdGrp29 As System.Windows.Forms.Button
    Friend WithEvents cmdGrp17 As System.Windows.Forms.Button
    Friend WithEvents cmdgrp5 As System.Windows.Forms.Button
    Friend WithEvents cmdGrp33 As System.Windows.Forms.Button
    Friend WithEvents cmdGrp21 As System.Windows.Forms.Button
    Friend WithEvents cmdGrp9 As System.Windows.Forms.Button
    Friend WithEvents cmdGrp28 As System.Windows.Forms.Button
    Friend WithEvents cmdGrp16 As System.Windows.Forms.Button
    Friend WithEvents cmdGrp32 As System.Windows.Forms.Button
    Friend WithEvents cmdGrp4 As System.Windows.Forms.Button
    Friend WithEvents cmdGrp20 As System.Windows.Forms.Button
    Friend WithEvents cmdGrp27 As System.Windows.Forms.Button
    Friend WithEvents cmdGrp8 As System.Windows.Forms.Button
    Friend WithEvents cmdGrp15 As System.Windows.Forms.Button
    Friend WithEvents DssoDetail1 As ZenraLin.DSSODetail
    Friend WithEvents cmdGrp31 As System.Windows.Forms.Button
    Friend WithEvents cmdGrp3 As System.Windows.Forms.Button
    Friend WithEvents cmdGrp19 As System.Windows.Forms.Button
    Friend WithEvents cmdGrp26 As System.Windows.Forms.Button
    Friend WithEvents cmdGrp7 As System.Windows.Forms.Button
    Friend WithEvents cmdGrp14 As System.Windows.Forms.Button
    Friend WithEvents cmdGrp25 As System.Windows.Forms.Button
    Friend WithEvents cmdGrp2 As System.Windows.Forms.Button
    Friend WithEvents cmdGrp13 As System.Windows.Forms.Button
    Friend WithEvents cmdGrp1 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents cmdNext As System.Windows.Forms.Button
    Friend WithEvents cmdPrev As System.Windows.Forms.Button
    Friend WithEvents cmd1 As System.Windows.Forms.Button
    Friend WithEvents txtQty As System.Windows.Forms.TextBox
    Friend WithEvents cmd2 As System.Windows.Forms.Button
    Friend WithEvents cmd4 As System.Windows.Forms.Button
    Friend WithEvents cmd3 As System.Windows.Forms.Button
    Friend WithEvents cmd9 As System.Windows.Forms.Button
    Friend WithEvents cmd7 As System.Windows.Forms.Button
    Friend WithEvents cmd8 As System.Windows.Forms.Button
    Friend WithEvents cmd5 As System.Windows.Forms.Button
    Friend WithEvents cmd6 As System.Windows.Forms.Button
    Friend WithEvents cmd0 As System.Windows.Forms.Button
    Friend WithEvents cmdClear As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmdPlus1 As System.Windows.Forms.Button
    Friend WithEvents cmdMinus1 As System.Windows.Forms.Button
    Friend WithEvents cmdZero As System.Windows.Forms.Button

End Class
