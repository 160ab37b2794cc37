<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmList
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblCode As System.Windows.Forms.Label
    Friend WithEvents grdList As System.Windows.Forms.DataGrid
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmbCur_Year As System.Windows.Forms.ComboBox
    Friend WithEvents lblCurYear As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblCode = New System.Windows.Forms.Label()
        Me.grdList = New System.Windows.Forms.DataGrid()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmbCur_Year = New System.Windows.Forms.ComboBox()
        Me.lblCurYear = New System.Windows.Forms.Label()
        CType(Me.grdList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblCode
        '
        Me.lblCode.Location = New System.Drawing.Point(402, 6)
        Me.lblCode.Name = "lblCode"
        Me.lblCode.Size = New System.Drawing.Size(83, 21)
        Me.lblCode.TabIndex = 1
        Me.lblCode.Visible = False
        '
        'grdList
        '
        Me.grdList.DataMember = ""
        Me.grdList.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.grdList.Location = New System.Drawing.Point(-5, 40)
        Me.grdList.Name = "grdList"
        Me.grdList.Size = New System.Drawing.Size(573, 240)
        Me.grdList.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Firebrick
        Me.Label1.Location = New System.Drawing.Point(-1, 288)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(567, 28)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Double Click on Selection Bar To Select The Row"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbCur_Year
        '
        Me.cmbCur_Year.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCur_Year.Location = New System.Drawing.Point(162, 6)
        Me.cmbCur_Year.Name = "cmbCur_Year"
        Me.cmbCur_Year.Size = New System.Drawing.Size(177, 28)
        Me.cmbCur_Year.TabIndex = 4
        Me.cmbCur_Year.Visible = False
        '
        'lblCurYear
        '
        Me.lblCurYear.AutoSize = True
        Me.lblCurYear.Location = New System.Drawing.Point(88, 10)
        Me.lblCurYear.Name = "lblCurYear"
        Me.lblCurYear.Size = New System.Drawing.Size(72, 21)
        Me.lblCurYear.TabIndex = 5
        Me.lblCurYear.Text = "List for year"
        Me.lblCurYear.Visible = False
        '
        'frmList
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 18)
        Me.ClientSize = New System.Drawing.Size(568, 325)
        Me.Controls.Add(Me.lblCurYear)
        Me.Controls.Add(Me.cmbCur_Year)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.grdList)
        Me.Controls.Add(Me.lblCode)
        Me.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "frmList"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form1"
        CType(Me.grdList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
