<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SearchItem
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
        Me.txtItem = New System.Windows.Forms.TextBox
        Me.lstITem = New System.Windows.Forms.ListView
        Me.SuspendLayout()
        '
        'txtItem
        '
        Me.txtItem.Location = New System.Drawing.Point(9, 5)
        Me.txtItem.Margin = New System.Windows.Forms.Padding(5)
        Me.txtItem.Name = "txtItem"
        Me.txtItem.Size = New System.Drawing.Size(540, 30)
        Me.txtItem.TabIndex = 0
        '
        'lstITem
        '
        Me.lstITem.GridLines = True
        Me.lstITem.Location = New System.Drawing.Point(9, 43)
        Me.lstITem.Name = "lstITem"
        Me.lstITem.Size = New System.Drawing.Size(540, 327)
        Me.lstITem.TabIndex = 1
        Me.lstITem.UseCompatibleStateImageBehavior = False
        Me.lstITem.View = System.Windows.Forms.View.Details
        '
        'SearchItem
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(11.0!, 23.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(558, 382)
        Me.ControlBox = False
        Me.Controls.Add(Me.lstITem)
        Me.Controls.Add(Me.txtItem)
        Me.Font = New System.Drawing.Font("Arial", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(5)
        Me.Name = "SearchItem"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SearchItem"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtItem As System.Windows.Forms.TextBox
    Friend WithEvents lstITem As System.Windows.Forms.ListView
End Class
