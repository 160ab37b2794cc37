<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSelectItemGroup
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
        Me.cmdGrp1 = New System.Windows.Forms.Button()
        Me.cmdGrp2 = New System.Windows.Forms.Button()
        Me.cmdGrp3 = New System.Windows.Forms.Button()
        Me.cmdGrp4 = New System.Windows.Forms.Button()
        Me.cmdgrp5 = New System.Windows.Forms.Button()
        Me.cmdGrp6 = New System.Windows.Forms.Button()
        Me.cmdGrp12 = New System.Windows.Forms.Button()
        Me.cmdGrp7 = New System.Windows.Forms.Button()
        Me.cmdGrp8 = New System.Windows.Forms.Button()
        Me.cmdGrp9 = New System.Windows.Forms.Button()
        Me.cmdGrp10 = New System.Windows.Forms.Button()
        Me.cmdGrp11 = New System.Windows.Forms.Button()
        Me.cmdGrp13 = New System.Windows.Forms.Button()
        Me.cmdGrp14 = New System.Windows.Forms.Button()
        Me.cmdGrp19 = New System.Windows.Forms.Button()
        Me.cmdGrp15 = New System.Windows.Forms.Button()
        Me.cmdGrp20 = New System.Windows.Forms.Button()
        Me.cmdGrp16 = New System.Windows.Forms.Button()
        Me.cmdGrp21 = New System.Windows.Forms.Button()
        Me.cmdGrp17 = New System.Windows.Forms.Button()
        Me.cmdGrp22 = New System.Windows.Forms.Button()
        Me.cmdGrp23 = New System.Windows.Forms.Button()
        Me.cmdGrp18 = New System.Windows.Forms.Button()
        Me.cmdGrp24 = New System.Windows.Forms.Button()
        Me.cmdGrp25 = New System.Windows.Forms.Button()
        Me.cmdGrp26 = New System.Windows.Forms.Button()
        Me.cmdGrp31 = New System.Windows.Forms.Button()
        Me.cmdGrp27 = New System.Windows.Forms.Button()
        Me.cmdGrp32 = New System.Windows.Forms.Button()
        Me.cmdGrp28 = New System.Windows.Forms.Button()
        Me.cmdGrp33 = New System.Windows.Forms.Button()
        Me.cmdGrp29 = New System.Windows.Forms.Button()
        Me.cmdGrp34 = New System.Windows.Forms.Button()
        Me.cmdGrp35 = New System.Windows.Forms.Button()
        Me.cmdgrp30 = New System.Windows.Forms.Button()
        Me.cmdGrp36 = New System.Windows.Forms.Button()
        Me.DssoDetail1 = New ZenraLin.DSSODetail()
        CType(Me.DssoDetail1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmdGrp1
        '
        Me.cmdGrp1.Location = New System.Drawing.Point(2, 2)
        Me.cmdGrp1.Name = "cmdGrp1"
        Me.cmdGrp1.Size = New System.Drawing.Size(117, 84)
        Me.cmdGrp1.TabIndex = 0
        Me.cmdGrp1.Text = "Button1"
        Me.cmdGrp1.UseVisualStyleBackColor = True
        '
        'cmdGrp2
        '
        Me.cmdGrp2.Location = New System.Drawing.Point(126, 2)
        Me.cmdGrp2.Name = "cmdGrp2"
        Me.cmdGrp2.Size = New System.Drawing.Size(117, 84)
        Me.cmdGrp2.TabIndex = 0
        Me.cmdGrp2.Text = "Button1"
        Me.cmdGrp2.UseVisualStyleBackColor = True
        '
        'cmdGrp3
        '
        Me.cmdGrp3.Location = New System.Drawing.Point(250, 2)
        Me.cmdGrp3.Name = "cmdGrp3"
        Me.cmdGrp3.Size = New System.Drawing.Size(117, 84)
        Me.cmdGrp3.TabIndex = 0
        Me.cmdGrp3.Text = "Button1"
        Me.cmdGrp3.UseVisualStyleBackColor = True
        '
        'cmdGrp4
        '
        Me.cmdGrp4.Location = New System.Drawing.Point(373, 2)
        Me.cmdGrp4.Name = "cmdGrp4"
        Me.cmdGrp4.Size = New System.Drawing.Size(117, 84)
        Me.cmdGrp4.TabIndex = 0
        Me.cmdGrp4.Text = "Button1"
        Me.cmdGrp4.UseVisualStyleBackColor = True
        '
        'cmdgrp5
        '
        Me.cmdgrp5.Location = New System.Drawing.Point(497, 2)
        Me.cmdgrp5.Name = "cmdgrp5"
        Me.cmdgrp5.Size = New System.Drawing.Size(117, 84)
        Me.cmdgrp5.TabIndex = 0
        Me.cmdgrp5.Text = "Button1"
        Me.cmdgrp5.UseVisualStyleBackColor = True
        '
        'cmdGrp6
        '
        Me.cmdGrp6.Location = New System.Drawing.Point(621, 2)
        Me.cmdGrp6.Name = "cmdGrp6"
        Me.cmdGrp6.Size = New System.Drawing.Size(117, 84)
        Me.cmdGrp6.TabIndex = 0
        Me.cmdGrp6.Text = "Button1"
        Me.cmdGrp6.UseVisualStyleBackColor = True
        '
        'cmdGrp12
        '
        Me.cmdGrp12.Location = New System.Drawing.Point(621, 93)
        Me.cmdGrp12.Name = "cmdGrp12"
        Me.cmdGrp12.Size = New System.Drawing.Size(117, 84)
        Me.cmdGrp12.TabIndex = 0
        Me.cmdGrp12.Text = "Button1"
        Me.cmdGrp12.UseVisualStyleBackColor = True
        '
        'cmdGrp7
        '
        Me.cmdGrp7.Location = New System.Drawing.Point(2, 93)
        Me.cmdGrp7.Name = "cmdGrp7"
        Me.cmdGrp7.Size = New System.Drawing.Size(117, 84)
        Me.cmdGrp7.TabIndex = 0
        Me.cmdGrp7.Text = "Button1"
        Me.cmdGrp7.UseVisualStyleBackColor = True
        '
        'cmdGrp8
        '
        Me.cmdGrp8.Location = New System.Drawing.Point(126, 93)
        Me.cmdGrp8.Name = "cmdGrp8"
        Me.cmdGrp8.Size = New System.Drawing.Size(117, 84)
        Me.cmdGrp8.TabIndex = 0
        Me.cmdGrp8.Text = "Button1"
        Me.cmdGrp8.UseVisualStyleBackColor = True
        '
        'cmdGrp9
        '
        Me.cmdGrp9.Location = New System.Drawing.Point(250, 93)
        Me.cmdGrp9.Name = "cmdGrp9"
        Me.cmdGrp9.Size = New System.Drawing.Size(117, 84)
        Me.cmdGrp9.TabIndex = 0
        Me.cmdGrp9.Text = "Button1"
        Me.cmdGrp9.UseVisualStyleBackColor = True
        '
        'cmdGrp10
        '
        Me.cmdGrp10.Location = New System.Drawing.Point(373, 93)
        Me.cmdGrp10.Name = "cmdGrp10"
        Me.cmdGrp10.Size = New System.Drawing.Size(117, 84)
        Me.cmdGrp10.TabIndex = 0
        Me.cmdGrp10.Text = "Button1"
        Me.cmdGrp10.UseVisualStyleBackColor = True
        '
        'cmdGrp11
        '
        Me.cmdGrp11.Location = New System.Drawing.Point(497, 93)
        Me.cmdGrp11.Name = "cmdGrp11"
        Me.cmdGrp11.Size = New System.Drawing.Size(117, 84)
        Me.cmdGrp11.TabIndex = 0
        Me.cmdGrp11.Text = "Button1"
        Me.cmdGrp11.UseVisualStyleBackColor = True
        '
        'cmdGrp13
        '
        Me.cmdGrp13.Location = New System.Drawing.Point(2, 185)
        Me.cmdGrp13.Name = "cmdGrp13"
        Me.cmdGrp13.Size = New System.Drawing.Size(117, 84)
        Me.cmdGrp13.TabIndex = 0
        Me.cmdGrp13.Text = "Button1"
        Me.cmdGrp13.UseVisualStyleBackColor = True
        '
        'cmdGrp14
        '
        Me.cmdGrp14.Location = New System.Drawing.Point(126, 185)
        Me.cmdGrp14.Name = "cmdGrp14"
        Me.cmdGrp14.Size = New System.Drawing.Size(117, 84)
        Me.cmdGrp14.TabIndex = 0
        Me.cmdGrp14.Text = "Button1"
        Me.cmdGrp14.UseVisualStyleBackColor = True
        '
        'cmdGrp19
        '
        Me.cmdGrp19.Location = New System.Drawing.Point(2, 276)
        Me.cmdGrp19.Name = "cmdGrp19"
        Me.cmdGrp19.Size = New System.Drawing.Size(117, 84)
        Me.cmdGrp19.TabIndex = 0
        Me.cmdGrp19.Text = "Button1"
        Me.cmdGrp19.UseVisualStyleBackColor = True
        '
        'cmdGrp15
        '
        Me.cmdGrp15.Location = New System.Drawing.Point(250, 185)
        Me.cmdGrp15.Name = "cmdGrp15"
        Me.cmdGrp15.Size = New System.Drawing.Size(117, 84)
        Me.cmdGrp15.TabIndex = 0
        Me.cmdGrp15.Text = "Button1"
        Me.cmdGrp15.UseVisualStyleBackColor = True
        '
        'cmdGrp20
        '
        Me.cmdGrp20.Location = New System.Drawing.Point(126, 276)
        Me.cmdGrp20.Name = "cmdGrp20"
        Me.cmdGrp20.Size = New System.Drawing.Size(117, 84)
        Me.cmdGrp20.TabIndex = 0
        Me.cmdGrp20.Text = "Button1"
        Me.cmdGrp20.UseVisualStyleBackColor = True
        '
        'cmdGrp16
        '
        Me.cmdGrp16.Location = New System.Drawing.Point(373, 185)
        Me.cmdGrp16.Name = "cmdGrp16"
        Me.cmdGrp16.Size = New System.Drawing.Size(117, 84)
        Me.cmdGrp16.TabIndex = 0
        Me.cmdGrp16.Text = "Button1"
        Me.cmdGrp16.UseVisualStyleBackColor = True
        '
        'cmdGrp21
        '
        Me.cmdGrp21.Location = New System.Drawing.Point(250, 276)
        Me.cmdGrp21.Name = "cmdGrp21"
        Me.cmdGrp21.Size = New System.Drawing.Size(117, 84)
        Me.cmdGrp21.TabIndex = 0
        Me.cmdGrp21.Text = "Button1"
        Me.cmdGrp21.UseVisualStyleBackColor = True
        '
        'cmdGrp17
        '
        Me.cmdGrp17.Location = New System.Drawing.Point(497, 185)
        Me.cmdGrp17.Name = "cmdGrp17"
        Me.cmdGrp17.Size = New System.Drawing.Size(117, 84)
        Me.cmdGrp17.TabIndex = 0
        Me.cmdGrp17.Text = "Button1"
        Me.cmdGrp17.UseVisualStyleBackColor = True
        '
        'cmdGrp22
        '
        Me.cmdGrp22.Location = New System.Drawing.Point(373, 276)
        Me.cmdGrp22.Name = "cmdGrp22"
        Me.cmdGrp22.Size = New System.Drawing.Size(117, 84)
        Me.cmdGrp22.TabIndex = 0
        Me.cmdGrp22.Text = "Button1"
        Me.cmdGrp22.UseVisualStyleBackColor = True
        '
        'cmdGrp23
        '
        Me.cmdGrp23.Location = New System.Drawing.Point(497, 276)
        Me.cmdGrp23.Name = "cmdGrp23"
        Me.cmdGrp23.Size = New System.Drawing.Size(117, 84)
        Me.cmdGrp23.TabIndex = 0
        Me.cmdGrp23.Text = "Button1"
        Me.cmdGrp23.UseVisualStyleBackColor = True
        '
        'cmdGrp18
        '
        Me.cmdGrp18.Location = New System.Drawing.Point(621, 185)
        Me.cmdGrp18.Name = "cmdGrp18"
        Me.cmdGrp18.Size = New System.Drawing.Size(117, 84)
        Me.cmdGrp18.TabIndex = 0
        Me.cmdGrp18.Text = "Button1"
        Me.cmdGrp18.UseVisualStyleBackColor = True
        '
        'cmdGrp24
        '
        Me.cmdGrp24.Location = New System.Drawing.Point(621, 276)
        Me.cmdGrp24.Name = "cmdGrp24"
        Me.cmdGrp24.Size = New System.Drawing.Size(117, 84)
        Me.cmdGrp24.TabIndex = 0
        Me.cmdGrp24.Text = "Button1"
        Me.cmdGrp24.UseVisualStyleBackColor = True
        '
        'cmdGrp25
        '
        Me.cmdGrp25.Location = New System.Drawing.Point(2, 367)
        Me.cmdGrp25.Name = "cmdGrp25"
        Me.cmdGrp25.Size = New System.Drawing.Size(117, 84)
        Me.cmdGrp25.TabIndex = 0
        Me.cmdGrp25.Text = "Button1"
        Me.cmdGrp25.UseVisualStyleBackColor = True
        '
        'cmdGrp26
        '
        Me.cmdGrp26.Location = New System.Drawing.Point(126, 367)
        Me.cmdGrp26.Name = "cmdGrp26"
        Me.cmdGrp26.Size = New System.Drawing.Size(117, 84)
        Me.cmdGrp26.TabIndex = 0
        Me.cmdGrp26.Text = "Button1"
        Me.cmdGrp26.UseVisualStyleBackColor = True
        '
        'cmdGrp31
        '
        Me.cmdGrp31.Location = New System.Drawing.Point(2, 458)
        Me.cmdGrp31.Name = "cmdGrp31"
        Me.cmdGrp31.Size = New System.Drawing.Size(117, 84)
        Me.cmdGrp31.TabIndex = 0
        Me.cmdGrp31.Text = "Button1"
        Me.cmdGrp31.UseVisualStyleBackColor = True
        '
        'cmdGrp27
        '
        Me.cmdGrp27.Location = New System.Drawing.Point(250, 367)
        Me.cmdGrp27.Name = "cmdGrp27"
        Me.cmdGrp27.Size = New System.Drawing.Size(117, 84)
        Me.cmdGrp27.TabIndex = 0
        Me.cmdGrp27.Text = "Button1"
        Me.cmdGrp27.UseVisualStyleBackColor = True
        '
        'cmdGrp32
        '
        Me.cmdGrp32.Location = New System.Drawing.Point(126, 458)
        Me.cmdGrp32.Name = "cmdGrp32"
        Me.cmdGrp32.Size = New System.Drawing.Size(117, 84)
        Me.cmdGrp32.TabIndex = 0
        Me.cmdGrp32.Text = "Button1"
        Me.cmdGrp32.UseVisualStyleBackColor = True
        '
        'cmdGrp28
        '
        Me.cmdGrp28.Location = New System.Drawing.Point(373, 367)
        Me.cmdGrp28.Name = "cmdGrp28"
        Me.cmdGrp28.Size = New System.Drawing.Size(117, 84)
        Me.cmdGrp28.TabIndex = 0
        Me.cmdGrp28.Text = "Button1"
        Me.cmdGrp28.UseVisualStyleBackColor = True
        '
        'cmdGrp33
        '
        Me.cmdGrp33.Location = New System.Drawing.Point(250, 458)
        Me.cmdGrp33.Name = "cmdGrp33"
        Me.cmdGrp33.Size = New System.Drawing.Size(117, 84)
        Me.cmdGrp33.TabIndex = 0
        Me.cmdGrp33.Text = "Button1"
        Me.cmdGrp33.UseVisualStyleBackColor = True
        '
        'cmdGrp29
        '
        Me.cmdGrp29.Location = New System.Drawing.Point(497, 367)
        Me.cmdGrp29.Name = "cmdGrp29"
        Me.cmdGrp29.Size = New System.Drawing.Size(117, 84)
        Me.cmdGrp29.TabIndex = 0
        Me.cmdGrp29.Text = "Button1"
        Me.cmdGrp29.UseVisualStyleBackColor = True
        '
        'cmdGrp34
        '
        Me.cmdGrp34.Location = New System.Drawing.Point(373, 458)
        Me.cmdGrp34.Name = "cmdGrp34"
        Me.cmdGrp34.Size = New System.Drawing.Size(117, 84)
        Me.cmdGrp34.TabIndex = 0
        Me.cmdGrp34.Text = "Button1"
        Me.cmdGrp34.UseVisualStyleBackColor = True
        '
        'cmdGrp35
        '
        Me.cmdGrp35.Location = New System.Drawing.Point(497, 458)
        Me.cmdGrp35.Name = "cmdGrp35"
        Me.cmdGrp35.Size = New System.Drawing.Size(117, 84)
        Me.cmdGrp35.TabIndex = 0
        Me.cmdGrp35.Text = "Button1"
        Me.cmdGrp35.UseVisualStyleBackColor = True
        '
        'cmdgrp30
        '
        Me.cmdgrp30.Location = New System.Drawing.Point(621, 367)
        Me.cmdgrp30.Name = "cmdgrp30"
        Me.cmdgrp30.Size = New System.Drawing.Size(117, 84)
        Me.cmdgrp30.TabIndex = 0
        Me.cmdgrp30.Text = "Button1"
        Me.cmdgrp30.UseVisualStyleBackColor = True
        '
        'cmdGrp36
        '
        Me.cmdGrp36.Location = New System.Drawing.Point(621, 458)
        Me.cmdGrp36.Name = "cmdGrp36"
        Me.cmdGrp36.Size = New System.Drawing.Size(117, 84)
        Me.cmdGrp36.TabIndex = 0
        Me.cmdGrp36.Text = "Button1"
        Me.cmdGrp36.UseVisualStyleBackColor = True
        '
        'DssoDetail1
        '
        Me.DssoDetail1.DataSetName = "DSSODetail"
        Me.DssoDetail1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'frmSelectItemGroup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(738, 543)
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
        Me.Name = "frmSelectItemGroup"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Select Group"
        CType(Me.DssoDetail1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cmdGrp1 As System.Windows.Forms.Button
    Friend WithEvents cmdGrp2 As System.Windows.Forms.Button
    Friend WithEvents cmdGrp3 As System.Windows.Forms.Button
    Friend WithEvents cmdGrp4 As System.Windows.Forms.Button
    Friend WithEvents cmdgrp5 As System.Windows.Forms.Button
    Friend WithEvents cmdGrp6 As System.Windows.Forms.Button
    Friend WithEvents cmdGrp12 As System.Windows.Forms.Button
    Friend WithEvents cmdGrp7 As System.Windows.Forms.Button
    Friend WithEvents cmdGrp8 As System.Windows.Forms.Button
    Friend WithEvents cmdGrp9 As System.Windows.Forms.Button
    Friend WithEvents cmdGrp10 As System.Windows.Forms.Button
    Friend WithEvents cmdGrp11 As System.Windows.Forms.Button
    Friend WithEvents cmdGrp13 As System.Windows.Forms.Button
    Friend WithEvents cmdGrp14 As System.Windows.Forms.Button
    Friend WithEvents cmdGrp19 As System.Windows.Forms.Button
    Friend WithEvents cmdGrp15 As System.Windows.Forms.Button
    Friend WithEvents cmdGrp20 As System.Windows.Forms.Button
    Friend WithEvents cmdGrp16 As System.Windows.Forms.Button
    Friend WithEvents cmdGrp21 As System.Windows.Forms.Button
    Friend WithEvents cmdGrp17 As System.Windows.Forms.Button
    Friend WithEvents cmdGrp22 As System.Windows.Forms.Button
    Friend WithEvents cmdGrp23 As System.Windows.Forms.Button
    Friend WithEvents cmdGrp18 As System.Windows.Forms.Button
    Friend WithEvents cmdGrp24 As System.Windows.Forms.Button
    Friend WithEvents cmdGrp25 As System.Windows.Forms.Button
    Friend WithEvents cmdGrp26 As System.Windows.Forms.Button
    Friend WithEvents cmdGrp31 As System.Windows.Forms.Button
    Friend WithEvents cmdGrp27 As System.Windows.Forms.Button
    Friend WithEvents cmdGrp32 As System.Windows.Forms.Button
    Friend WithEvents cmdGrp28 As System.Windows.Forms.Button
    Friend WithEvents cmdGrp33 As System.Windows.Forms.Button
    Friend WithEvents cmdGrp29 As System.Windows.Forms.Button
    Friend WithEvents cmdGrp34 As System.Windows.Forms.Button
    Friend WithEvents cmdGrp35 As System.Windows.Forms.Button
    Friend WithEvents cmdgrp30 As System.Windows.Forms.Button
    Friend WithEvents cmdGrp36 As System.Windows.Forms.Button
    Friend WithEvents DssoDetail1 As ZenraLin.DSSODetail
End Class
