<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFindScreen
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents lstDetail As System.Windows.Forms.ListView

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtName = New System.Windows.Forms.TextBox
        Me.lstDetail = New System.Windows.Forms.ListView
        Me.SuspendLayout()
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(1, 3)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(478, 25)
        Me.txtName.TabIndex = 0
        '
        'lstDetail
        '
        Me.lstDetail.FullRowSelect = True
        Me.lstDetail.GridLines = True
        Me.lstDetail.HideSelection = False
        Me.lstDetail.Location = New System.Drawing.Point(1, 35)
        Me.lstDetail.MultiSelect = False
        Me.lstDetail.Name = "lstDetail"
        Me.lstDetail.Size = New System.Drawing.Size(841, 325)
        Me.lstDetail.TabIndex = 1
        Me.lstDetail.UseCompatibleStateImageBehavior = False
        Me.lstDetail.View = System.Windows.Forms.View.Details
        '
        'frmFindScreen
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 18)
        Me.ClientSize = New System.Drawing.Size(846, 365)
        Me.Controls.Add(Me.lstDetail)
        Me.Controls.Add(Me.txtName)
        Me.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "frmFindScreen"
        Me.Text = "frmFindScreen"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
