<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_SalesQuatation_Single
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cmdGenerate As System.Windows.Forms.Button
    Friend WithEvents cmdExit As System.Windows.Forms.Button
    Friend WithEvents Crv1 As CrystalDecisions.Windows.Forms.CrystalReportViewer
    Friend WithEvents txtDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtPartyName As System.Windows.Forms.TextBox
    Friend WithEvents txtContectName As System.Windows.Forms.TextBox
    Friend WithEvents cmbQuatation As System.Windows.Forms.ComboBox
    Friend WithEvents grpDirectFalse As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtRefNo As System.Windows.Forms.TextBox
    Friend WithEvents PurchaseDetail1 As ZenraLin.PurchaseDetail
    Friend WithEvents cmdSearch As System.Windows.Forms.Button

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.grpDirectFalse = New System.Windows.Forms.GroupBox
        Me.cmdSearch = New System.Windows.Forms.Button
        Me.txtRefNo = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.cmdExit = New System.Windows.Forms.Button
        Me.cmdGenerate = New System.Windows.Forms.Button
        Me.txtContectName = New System.Windows.Forms.TextBox
        Me.txtPartyName = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtDate = New System.Windows.Forms.DateTimePicker
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmbQuatation = New System.Windows.Forms.ComboBox
        Me.Crv1 = New CrystalDecisions.Windows.Forms.CrystalReportViewer
        Me.PurchaseDetail1 = New ZenraLin.PurchaseDetail
        Me.grpDirectFalse.SuspendLayout()
        CType(Me.PurchaseDetail1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grpDirectFalse
        '
        Me.grpDirectFalse.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpDirectFalse.Controls.Add(Me.cmdSearch)
        Me.grpDirectFalse.Controls.Add(Me.txtRefNo)
        Me.grpDirectFalse.Controls.Add(Me.Label6)
        Me.grpDirectFalse.Controls.Add(Me.cmdExit)
        Me.grpDirectFalse.Controls.Add(Me.cmdGenerate)
        Me.grpDirectFalse.Controls.Add(Me.txtContectName)
        Me.grpDirectFalse.Controls.Add(Me.txtPartyName)
        Me.grpDirectFalse.Controls.Add(Me.Label4)
        Me.grpDirectFalse.Controls.Add(Me.txtDate)
        Me.grpDirectFalse.Controls.Add(Me.Label3)
        Me.grpDirectFalse.Controls.Add(Me.Label2)
        Me.grpDirectFalse.Controls.Add(Me.Label1)
        Me.grpDirectFalse.Controls.Add(Me.cmbQuatation)
        Me.grpDirectFalse.Location = New System.Drawing.Point(0, -5)
        Me.grpDirectFalse.Name = "grpDirectFalse"
        Me.grpDirectFalse.Size = New System.Drawing.Size(824, 165)
        Me.grpDirectFalse.TabIndex = 0
        Me.grpDirectFalse.TabStop = False
        '
        'cmdSearch
        '
        Me.cmdSearch.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSearch.Location = New System.Drawing.Point(409, 16)
        Me.cmdSearch.Name = "cmdSearch"
        Me.cmdSearch.Size = New System.Drawing.Size(34, 23)
        Me.cmdSearch.TabIndex = 15
        Me.cmdSearch.Text = "..."
        '
        'txtRefNo
        '
        Me.txtRefNo.Location = New System.Drawing.Point(289, 16)
        Me.txtRefNo.Name = "txtRefNo"
        Me.txtRefNo.Size = New System.Drawing.Size(120, 21)
        Me.txtRefNo.TabIndex = 14
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(201, 16)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(82, 15)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "Refrence No.:"
        '
        'cmdExit
        '
        Me.cmdExit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdExit.Location = New System.Drawing.Point(739, 93)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(78, 28)
        Me.cmdExit.TabIndex = 9
        Me.cmdExit.Text = "E&xit"
        '
        'cmdGenerate
        '
        Me.cmdGenerate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdGenerate.Location = New System.Drawing.Point(739, 65)
        Me.cmdGenerate.Name = "cmdGenerate"
        Me.cmdGenerate.Size = New System.Drawing.Size(78, 26)
        Me.cmdGenerate.TabIndex = 8
        Me.cmdGenerate.Text = "&Generate"
        '
        'txtContectName
        '
        Me.txtContectName.Enabled = False
        Me.txtContectName.Location = New System.Drawing.Point(104, 104)
        Me.txtContectName.Name = "txtContectName"
        Me.txtContectName.Size = New System.Drawing.Size(304, 21)
        Me.txtContectName.TabIndex = 7
        '
        'txtPartyName
        '
        Me.txtPartyName.Enabled = False
        Me.txtPartyName.Location = New System.Drawing.Point(104, 78)
        Me.txtPartyName.Name = "txtPartyName"
        Me.txtPartyName.Size = New System.Drawing.Size(304, 21)
        Me.txtPartyName.TabIndex = 6
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(8, 104)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(92, 15)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Contect Person"
        '
        'txtDate
        '
        Me.txtDate.CustomFormat = "dd-MMM-yyyy"
        Me.txtDate.Enabled = False
        Me.txtDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.txtDate.Location = New System.Drawing.Point(104, 48)
        Me.txtDate.Name = "txtDate"
        Me.txtDate.Size = New System.Drawing.Size(117, 21)
        Me.txtDate.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 48)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(33, 15)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Date"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(8, 78)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(71, 15)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Party Name"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(7, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(46, 15)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "PO No."
        '
        'cmbQuatation
        '
        Me.cmbQuatation.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbQuatation.Location = New System.Drawing.Point(105, 15)
        Me.cmbQuatation.Name = "cmbQuatation"
        Me.cmbQuatation.Size = New System.Drawing.Size(80, 23)
        Me.cmbQuatation.TabIndex = 0
        '
        'Crv1
        '
        Me.Crv1.ActiveViewIndex = -1
        Me.Crv1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Crv1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Crv1.DisplayGroupTree = False
        Me.Crv1.Location = New System.Drawing.Point(0, 176)
        Me.Crv1.Name = "Crv1"
        Me.Crv1.SelectionFormula = ""
        Me.Crv1.Size = New System.Drawing.Size(816, 240)
        Me.Crv1.TabIndex = 1
        Me.Crv1.ViewTimeSelectionFormula = ""
        '
        'PurchaseDetail1
        '
        Me.PurchaseDetail1.DataSetName = "PurchaseDetail"
        Me.PurchaseDetail1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'frm_SalesQuatation_Single
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.ClientSize = New System.Drawing.Size(824, 413)
        Me.Controls.Add(Me.Crv1)
        Me.Controls.Add(Me.grpDirectFalse)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "frm_SalesQuatation_Single"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Print Purchase Order"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.grpDirectFalse.ResumeLayout(False)
        Me.grpDirectFalse.PerformLayout()
        CType(Me.PurchaseDetail1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
