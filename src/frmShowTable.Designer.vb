<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmShowTable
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmShowTable))
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Tbl1 = New System.Windows.Forms.Button()
        Me.Tbl2 = New System.Windows.Forms.Button()
        Me.tbl3 = New System.Windows.Forms.Button()
        Me.tbl4 = New System.Windows.Forms.Button()
        Me.tbl5 = New System.Windows.Forms.Button()
        Me.tbl6 = New System.Windows.Forms.Button()
        Me.tbl7 = New System.Windows.Forms.Button()
        Me.tbl8 = New System.Windows.Forms.Button()
        Me.tbl9 = New System.Windows.Forms.Button()
        Me.tbl10 = New System.Windows.Forms.Button()
        Me.tbl11 = New System.Windows.Forms.Button()
        Me.tbl12 = New System.Windows.Forms.Button()
        Me.tbl13 = New System.Windows.Forms.Button()
        Me.tbl14 = New System.Windows.Forms.Button()
        Me.tbl15 = New System.Windows.Forms.Button()
        Me.tkrOrderPrint = New System.Windows.Forms.Timer(Me.components)
        Me.DssoDetail1 = New ZenraLin.DSSODetail()
        Me.FlowLayoutPanel1.SuspendLayout()
        CType(Me.DssoDetail1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.FlowLayoutPanel1.Controls.Add(Me.Tbl1)
        Me.FlowLayoutPanel1.Controls.Add(Me.Tbl2)
        Me.FlowLayoutPanel1.Controls.Add(Me.tbl3)
        Me.FlowLayoutPanel1.Controls.Add(Me.tbl4)
        Me.FlowLayoutPanel1.Controls.Add(Me.tbl5)
        Me.FlowLayoutPanel1.Controls.Add(Me.tbl6)
        Me.FlowLayoutPanel1.Controls.Add(Me.tbl7)
        Me.FlowLayoutPanel1.Controls.Add(Me.tbl8)
        Me.FlowLayoutPanel1.Controls.Add(Me.tbl9)
        Me.FlowLayoutPanel1.Controls.Add(Me.tbl10)
        Me.FlowLayoutPanel1.Controls.Add(Me.tbl11)
        Me.FlowLayoutPanel1.Controls.Add(Me.tbl12)
        Me.FlowLayoutPanel1.Controls.Add(Me.tbl13)
        Me.FlowLayoutPanel1.Controls.Add(Me.tbl14)
        Me.FlowLayoutPanel1.Controls.Add(Me.tbl15)
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(14, 14)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(834, 569)
        Me.FlowLayoutPanel1.TabIndex = 0
        '
        'Tbl1
        '
        Me.Tbl1.BackgroundImage = CType(resources.GetObject("Tbl1.BackgroundImage"), System.Drawing.Image)
        Me.Tbl1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Tbl1.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tbl1.Location = New System.Drawing.Point(3, 3)
        Me.Tbl1.Name = "Tbl1"
        Me.Tbl1.Size = New System.Drawing.Size(160, 160)
        Me.Tbl1.TabIndex = 0
        Me.Tbl1.Tag = "1"
        Me.Tbl1.Text = "Table 1"
        Me.Tbl1.UseVisualStyleBackColor = True
        Me.Tbl1.Visible = False
        '
        'Tbl2
        '
        Me.Tbl2.BackgroundImage = CType(resources.GetObject("Tbl1.BackgroundImage"), System.Drawing.Image)
        Me.Tbl2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Tbl2.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tbl2.Location = New System.Drawing.Point(169, 3)
        Me.Tbl2.Name = "Tbl2"
        Me.Tbl2.Size = New System.Drawing.Size(160, 160)
        Me.Tbl2.TabIndex = 1
        Me.Tbl2.Tag = "2"
        Me.Tbl2.Text = "Table 2"
        Me.Tbl2.UseVisualStyleBackColor = True
        Me.Tbl2.Visible = False
        '
        'tbl3
        '
        Me.tbl3.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl3.Location = New System.Drawing.Point(335, 3)
        Me.tbl3.Name = "tbl3"
        Me.tbl3.Size = New System.Drawing.Size(160, 160)
        Me.tbl3.TabIndex = 2
        Me.tbl3.Tag = "3"
        Me.tbl3.Text = "Table 3"
        Me.tbl3.UseVisualStyleBackColor = True
        Me.tbl3.Visible = False
        '
        'tbl4
        '
        Me.tbl4.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl4.Location = New System.Drawing.Point(501, 3)
        Me.tbl4.Name = "tbl4"
        Me.tbl4.Size = New System.Drawing.Size(160, 160)
        Me.tbl4.TabIndex = 3
        Me.tbl4.Tag = "4"
        Me.tbl4.Text = "Table 4"
        Me.tbl4.UseVisualStyleBackColor = True
        Me.tbl4.Visible = False
        '
        'tbl5
        '
        Me.tbl5.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl5.Location = New System.Drawing.Point(667, 3)
        Me.tbl5.Name = "tbl5"
        Me.tbl5.Size = New System.Drawing.Size(160, 160)
        Me.tbl5.TabIndex = 4
        Me.tbl5.Tag = "5"
        Me.tbl5.Text = "Table 5"
        Me.tbl5.UseVisualStyleBackColor = True
        Me.tbl5.Visible = False
        '
        'tbl6
        '
        Me.tbl6.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl6.Location = New System.Drawing.Point(3, 169)
        Me.tbl6.Name = "tbl6"
        Me.tbl6.Size = New System.Drawing.Size(160, 160)
        Me.tbl6.TabIndex = 5
        Me.tbl6.Tag = "6"
        Me.tbl6.Text = "Table 6"
        Me.tbl6.UseVisualStyleBackColor = True
        Me.tbl6.Visible = False
        '
        'tbl7
        '
        Me.tbl7.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl7.Location = New System.Drawing.Point(169, 169)
        Me.tbl7.Name = "tbl7"
        Me.tbl7.Size = New System.Drawing.Size(160, 160)
        Me.tbl7.TabIndex = 6
        Me.tbl7.Tag = "7"
        Me.tbl7.Text = "Table 7"
        Me.tbl7.UseVisualStyleBackColor = True
        Me.tbl7.Visible = False
        '
        'tbl8
        '
        Me.tbl8.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl8.Location = New System.Drawing.Point(335, 169)
        Me.tbl8.Name = "tbl8"
        Me.tbl8.Size = New System.Drawing.Size(160, 160)
        Me.tbl8.TabIndex = 7
        Me.tbl8.Tag = "8"
        Me.tbl8.Text = "Table 8"
        Me.tbl8.UseVisualStyleBackColor = True
        Me.tbl8.Visible = False
        '
        'tbl9
        '
        Me.tbl9.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl9.Location = New System.Drawing.Point(501, 169)
        Me.tbl9.Name = "tbl9"
        Me.tbl9.Size = New System.Drawing.Size(160, 160)
        Me.tbl9.TabIndex = 8
        Me.tbl9.Tag = "9"
        Me.tbl9.Text = "Table 9"
        Me.tbl9.UseVisualStyleBackColor = True
        Me.tbl9.Visible = False
        '
        'tbl10
        '
        Me.tbl10.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl10.Location = New System.Drawing.Point(667, 169)
        Me.tbl10.Name = "tbl10"
        Me.tbl10.Size = New System.Drawing.Size(160, 160)
        Me.tbl10.TabIndex = 9
        Me.tbl10.Tag = "10"
        Me.tbl10.Text = "Table 10"
        Me.tbl10.UseVisualStyleBackColor = True
        Me.tbl10.Visible = False
        '
        'tbl11
        '
        Me.tbl11.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl11.Location = New System.Drawing.Point(3, 335)
        Me.tbl11.Name = "tbl11"
        Me.tbl11.Size = New System.Drawing.Size(160, 160)
        Me.tbl11.TabIndex = 10
        Me.tbl11.Tag = "11"
        Me.tbl11.Text = "Table 11"
        Me.tbl11.UseVisualStyleBackColor = True
        Me.tbl11.Visible = False
        '
        'tbl12
        '
        Me.tbl12.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl12.Location = New System.Drawing.Point(169, 335)
        Me.tbl12.Name = "tbl12"
        Me.tbl12.Size = New System.Drawing.Size(160, 160)
        Me.tbl12.TabIndex = 11
        Me.tbl12.Tag = "12"
        Me.tbl12.Text = "Table 12"
        Me.tbl12.UseVisualStyleBackColor = True
        Me.tbl12.Visible = False
        '
        'tbl13
        '
        Me.tbl13.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl13.Location = New System.Drawing.Point(335, 335)
        Me.tbl13.Name = "tbl13"
        Me.tbl13.Size = New System.Drawing.Size(160, 160)
        Me.tbl13.TabIndex = 12
        Me.tbl13.Tag = "13"
        Me.tbl13.Text = "Table 13"
        Me.tbl13.UseVisualStyleBackColor = True
        Me.tbl13.Visible = False
        '
        'tbl14
        '
        Me.tbl14.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl14.Location = New System.Drawing.Point(501, 335)
        Me.tbl14.Name = "tbl14"
        Me.tbl14.Size = New System.Drawing.Size(160, 160)
        Me.tbl14.TabIndex = 13
        Me.tbl14.Tag = "14"
        Me.tbl14.Text = "Table 14"
        Me.tbl14.UseVisualStyleBackColor = True
        Me.tbl14.Visible = False
        '
        'tbl15
        '
        Me.tbl15.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl15.Location = New System.Drawing.Point(667, 335)
        Me.tbl15.Name = "tbl15"
        Me.tbl15.Size = New System.Drawing.Size(160, 160)
        Me.tbl15.TabIndex = 14
        Me.tbl15.Tag = "15"
        Me.tbl15.Text = "Table 15"
        Me.tbl15.UseVisualStyleBackColor = True
        Me.tbl15.Visible = False
        '
        'tkrOrderPrint
        '
        Me.tkrOrderPrint.Enabled = True
        Me.tkrOrderPrint.Interval = 1000
        '
        'DssoDetail1
        '
        Me.DssoDetail1.DataSetName = "DSSODetail"
        Me.DssoDetail1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'frmShowTable
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(854, 597)
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "frmShowTable"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Show Table "
        Me.FlowLayoutPanel1.ResumeLayout(False)
        CType(Me.DssoDetail1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Tbl1 As System.Windows.Forms.Button
    Friend WithEvents Tbl2 As System.Windows.Forms.Button
    Friend WithEvents tbl3 As System.Windows.Forms.Button
    Friend WithEvents tbl4 As System.Windows.Forms.Button
    Friend WithEvents tbl5 As System.Windows.Forms.Button
    Friend WithEvents tbl6 As System.Windows.Forms.Button
    Friend WithEvents tbl7 As System.Windows.Forms.Button
    Friend WithEvents tbl8 As System.Windows.Forms.Button
    Friend WithEvents tbl9 As System.Windows.Forms.Button
    Friend WithEvents tbl10 As System.Windows.Forms.Button
    Friend WithEvents tbl11 As System.Windows.Forms.Button
    Friend WithEvents tbl12 As System.Windows.Forms.Button
    Friend WithEvents tbl13 As System.Windows.Forms.Button
    Friend WithEvents tbl14 As System.Windows.Forms.Button
    Friend WithEvents tbl15 As System.Windows.Forms.Button
    Friend WithEvents tkrOrderPrint As System.Windows.Forms.Timer
    Friend WithEvents DssoDetail1 As ZenraLin.DSSODetail
End Class
