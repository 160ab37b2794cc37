<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImport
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
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.cdmExit = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GrdExcel = New System.Windows.Forms.DataGrid()
        Me.cmdFile = New System.Windows.Forms.Button()
        Me.txtSheetName = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.fld1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.cmdSample = New System.Windows.Forms.Button()
        CType(Me.GrdExcel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cdmExit
        '
        Me.cdmExit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cdmExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cdmExit.Location = New System.Drawing.Point(4, 330)
        Me.cdmExit.Name = "cdmExit"
        Me.cdmExit.Size = New System.Drawing.Size(75, 26)
        Me.cdmExit.TabIndex = 52
        Me.cdmExit.Text = "E&xit"
        Me.cdmExit.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.Location = New System.Drawing.Point(519, 327)
        Me.Button1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(130, 28)
        Me.Button1.TabIndex = 51
        Me.Button1.Text = "Final Imports"
        '
        'GrdExcel
        '
        Me.GrdExcel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GrdExcel.DataMember = ""
        Me.GrdExcel.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.GrdExcel.Location = New System.Drawing.Point(4, 36)
        Me.GrdExcel.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GrdExcel.Name = "GrdExcel"
        Me.GrdExcel.Size = New System.Drawing.Size(647, 286)
        Me.GrdExcel.TabIndex = 50
        '
        'cmdFile
        '
        Me.cmdFile.Location = New System.Drawing.Point(284, 2)
        Me.cmdFile.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.cmdFile.Name = "cmdFile"
        Me.cmdFile.Size = New System.Drawing.Size(75, 28)
        Me.cmdFile.TabIndex = 46
        Me.cmdFile.Text = "Open File"
        '
        'txtSheetName
        '
        Me.txtSheetName.Location = New System.Drawing.Point(370, 6)
        Me.txtSheetName.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtSheetName.Name = "txtSheetName"
        Me.txtSheetName.Size = New System.Drawing.Size(100, 21)
        Me.txtSheetName.TabIndex = 48
        Me.txtSheetName.Text = "Sheet1"
        Me.txtSheetName.Visible = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(482, 4)
        Me.Button2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(160, 28)
        Me.Button2.TabIndex = 49
        Me.Button2.Text = "Get Sheet Detail"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(12, 4)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(272, 21)
        Me.TextBox1.TabIndex = 47
        Me.TextBox1.Text = "txtfilename"
        '
        'cmdSample
        '
        Me.cmdSample.Location = New System.Drawing.Point(108, 333)
        Me.cmdSample.Name = "cmdSample"
        Me.cmdSample.Size = New System.Drawing.Size(75, 23)
        Me.cmdSample.TabIndex = 54
        Me.cmdSample.Text = "Sample"
        Me.cmdSample.UseVisualStyleBackColor = True
        '
        'frmImport
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(655, 358)
        Me.Controls.Add(Me.cmdSample)
        Me.Controls.Add(Me.cdmExit)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GrdExcel)
        Me.Controls.Add(Me.cmdFile)
        Me.Controls.Add(Me.txtSheetName)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.TextBox1)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "frmImport"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Import Item"
        CType(Me.GrdExcel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents cdmExit As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents GrdExcel As System.Windows.Forms.DataGrid
    Friend WithEvents cmdFile As System.Windows.Forms.Button
    Friend WithEvents txtSheetName As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents fld1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents cmdSample As System.Windows.Forms.Button
End Class
