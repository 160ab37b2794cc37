<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGetServerName
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.txtServerName = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtDatabase1 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.txtDatabase2 = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.cmdGetLogAnotherfile = New System.Windows.Forms.Button
        Me.cmdGetoneLogFile = New System.Windows.Forms.Button
        Me.txtFile2Log = New System.Windows.Forms.TextBox
        Me.txtFile1Log = New System.Windows.Forms.TextBox
        Me.cmdGetAnotherfile = New System.Windows.Forms.Button
        Me.cmdGetOneFile = New System.Windows.Forms.Button
        Me.txtFile2 = New System.Windows.Forms.TextBox
        Me.txtfile1 = New System.Windows.Forms.TextBox
        Me.rdAttech = New System.Windows.Forms.RadioButton
        Me.rdNotAttech = New System.Windows.Forms.RadioButton
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.rdNoDSN = New System.Windows.Forms.RadioButton
        Me.rdDSN = New System.Windows.Forms.RadioButton
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.RadioButton5 = New System.Windows.Forms.RadioButton
        Me.RadioButton6 = New System.Windows.Forms.RadioButton
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtServerName
        '
        Me.txtServerName.Location = New System.Drawing.Point(158, 10)
        Me.txtServerName.Name = "txtServerName"
        Me.txtServerName.Size = New System.Drawing.Size(184, 21)
        Me.txtServerName.TabIndex = 0
        Me.txtServerName.Text = "NA"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(80, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(76, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "ServerName"
        '
        'txtDatabase1
        '
        Me.txtDatabase1.Location = New System.Drawing.Point(152, 21)
        Me.txtDatabase1.Name = "txtDatabase1"
        Me.txtDatabase1.Size = New System.Drawing.Size(184, 20)
        Me.txtDatabase1.TabIndex = 2
        Me.txtDatabase1.Text = "NA"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(8, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(139, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Master Database Name"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RadioButton2)
        Me.GroupBox1.Controls.Add(Me.RadioButton1)
        Me.GroupBox1.Controls.Add(Me.txtDatabase2)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.txtDatabase1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Red
        Me.GroupBox1.Location = New System.Drawing.Point(24, 33)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(352, 112)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Database Detail"
        '
        'RadioButton2
        '
        Me.RadioButton2.Location = New System.Drawing.Point(152, 46)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(124, 24)
        Me.RadioButton2.TabIndex = 7
        Me.RadioButton2.Text = "More Database"
        '
        'RadioButton1
        '
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Location = New System.Drawing.Point(8, 46)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(128, 24)
        Me.RadioButton1.TabIndex = 6
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Only One Database"
        '
        'txtDatabase2
        '
        Me.txtDatabase2.Enabled = False
        Me.txtDatabase2.Location = New System.Drawing.Point(152, 77)
        Me.txtDatabase2.Name = "txtDatabase2"
        Me.txtDatabase2.Size = New System.Drawing.Size(184, 20)
        Me.txtDatabase2.TabIndex = 4
        Me.txtDatabase2.Text = "NA"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(8, 80)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(138, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Anoter Database Name"
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Blue
        Me.Button1.Location = New System.Drawing.Point(24, 400)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 24)
        Me.Button1.TabIndex = 5
        Me.Button1.Text = "OK"
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.Blue
        Me.Button2.Location = New System.Drawing.Point(160, 400)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 24)
        Me.Button2.TabIndex = 6
        Me.Button2.Text = "Cancle"
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.Blue
        Me.Button3.Location = New System.Drawing.Point(296, 400)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 24)
        Me.Button3.TabIndex = 7
        Me.Button3.Text = "Exit"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.cmdGetLogAnotherfile)
        Me.GroupBox2.Controls.Add(Me.cmdGetoneLogFile)
        Me.GroupBox2.Controls.Add(Me.txtFile2Log)
        Me.GroupBox2.Controls.Add(Me.txtFile1Log)
        Me.GroupBox2.Controls.Add(Me.cmdGetAnotherfile)
        Me.GroupBox2.Controls.Add(Me.cmdGetOneFile)
        Me.GroupBox2.Controls.Add(Me.txtFile2)
        Me.GroupBox2.Controls.Add(Me.txtfile1)
        Me.GroupBox2.Controls.Add(Me.rdAttech)
        Me.GroupBox2.Controls.Add(Me.rdNotAttech)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.Red
        Me.GroupBox2.Location = New System.Drawing.Point(24, 192)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(352, 200)
        Me.GroupBox2.TabIndex = 8
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Attach Database to Server"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(6, 129)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(165, 15)
        Me.Label5.TabIndex = 26
        Me.Label5.Text = "Second Database && Log File"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(7, 47)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(147, 15)
        Me.Label4.TabIndex = 25
        Me.Label4.Text = "First Database && Log File"
        '
        'cmdGetLogAnotherfile
        '
        Me.cmdGetLogAnotherfile.Enabled = False
        Me.cmdGetLogAnotherfile.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGetLogAnotherfile.ForeColor = System.Drawing.Color.Blue
        Me.cmdGetLogAnotherfile.Location = New System.Drawing.Point(4, 170)
        Me.cmdGetLogAnotherfile.Name = "cmdGetLogAnotherfile"
        Me.cmdGetLogAnotherfile.Size = New System.Drawing.Size(79, 20)
        Me.cmdGetLogAnotherfile.TabIndex = 11
        Me.cmdGetLogAnotherfile.Text = "Get LogFile"
        '
        'cmdGetoneLogFile
        '
        Me.cmdGetoneLogFile.Enabled = False
        Me.cmdGetoneLogFile.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGetoneLogFile.ForeColor = System.Drawing.Color.Blue
        Me.cmdGetoneLogFile.Location = New System.Drawing.Point(4, 87)
        Me.cmdGetoneLogFile.Name = "cmdGetoneLogFile"
        Me.cmdGetoneLogFile.Size = New System.Drawing.Size(79, 22)
        Me.cmdGetoneLogFile.TabIndex = 10
        Me.cmdGetoneLogFile.Text = "Get LogFile"
        '
        'txtFile2Log
        '
        Me.txtFile2Log.Enabled = False
        Me.txtFile2Log.Location = New System.Drawing.Point(85, 171)
        Me.txtFile2Log.Name = "txtFile2Log"
        Me.txtFile2Log.Size = New System.Drawing.Size(257, 20)
        Me.txtFile2Log.TabIndex = 9
        Me.txtFile2Log.Text = "NA"
        '
        'txtFile1Log
        '
        Me.txtFile1Log.Enabled = False
        Me.txtFile1Log.Location = New System.Drawing.Point(85, 87)
        Me.txtFile1Log.Name = "txtFile1Log"
        Me.txtFile1Log.Size = New System.Drawing.Size(257, 20)
        Me.txtFile1Log.TabIndex = 8
        Me.txtFile1Log.Text = "NA"
        '
        'cmdGetAnotherfile
        '
        Me.cmdGetAnotherfile.Enabled = False
        Me.cmdGetAnotherfile.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGetAnotherfile.ForeColor = System.Drawing.Color.Blue
        Me.cmdGetAnotherfile.Location = New System.Drawing.Point(4, 148)
        Me.cmdGetAnotherfile.Name = "cmdGetAnotherfile"
        Me.cmdGetAnotherfile.Size = New System.Drawing.Size(79, 20)
        Me.cmdGetAnotherfile.TabIndex = 7
        Me.cmdGetAnotherfile.Text = "Get File"
        '
        'cmdGetOneFile
        '
        Me.cmdGetOneFile.Enabled = False
        Me.cmdGetOneFile.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGetOneFile.ForeColor = System.Drawing.Color.Blue
        Me.cmdGetOneFile.Location = New System.Drawing.Point(4, 64)
        Me.cmdGetOneFile.Name = "cmdGetOneFile"
        Me.cmdGetOneFile.Size = New System.Drawing.Size(79, 22)
        Me.cmdGetOneFile.TabIndex = 6
        Me.cmdGetOneFile.Text = "Get File"
        '
        'txtFile2
        '
        Me.txtFile2.Enabled = False
        Me.txtFile2.Location = New System.Drawing.Point(85, 148)
        Me.txtFile2.Name = "txtFile2"
        Me.txtFile2.Size = New System.Drawing.Size(257, 20)
        Me.txtFile2.TabIndex = 5
        Me.txtFile2.Text = "NA"
        '
        'txtfile1
        '
        Me.txtfile1.Enabled = False
        Me.txtfile1.Location = New System.Drawing.Point(85, 64)
        Me.txtfile1.Name = "txtfile1"
        Me.txtfile1.Size = New System.Drawing.Size(257, 20)
        Me.txtfile1.TabIndex = 4
        Me.txtfile1.Text = "NA"
        '
        'rdAttech
        '
        Me.rdAttech.AutoSize = True
        Me.rdAttech.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdAttech.Location = New System.Drawing.Point(186, 20)
        Me.rdAttech.Name = "rdAttech"
        Me.rdAttech.Size = New System.Drawing.Size(119, 19)
        Me.rdAttech.TabIndex = 3
        Me.rdAttech.Text = "Attech Database"
        '
        'rdNotAttech
        '
        Me.rdNotAttech.AutoSize = True
        Me.rdNotAttech.Checked = True
        Me.rdNotAttech.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdNotAttech.Location = New System.Drawing.Point(9, 19)
        Me.rdNotAttech.Name = "rdNotAttech"
        Me.rdNotAttech.Size = New System.Drawing.Size(159, 19)
        Me.rdNotAttech.TabIndex = 2
        Me.rdNotAttech.TabStop = True
        Me.rdNotAttech.Text = "Do Not Attach Database"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.rdNoDSN)
        Me.GroupBox3.Controls.Add(Me.rdDSN)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.Red
        Me.GroupBox3.Location = New System.Drawing.Point(24, 150)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(352, 40)
        Me.GroupBox3.TabIndex = 9
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Create DSN"
        '
        'rdNoDSN
        '
        Me.rdNoDSN.Location = New System.Drawing.Point(189, 16)
        Me.rdNoDSN.Name = "rdNoDSN"
        Me.rdNoDSN.Size = New System.Drawing.Size(152, 16)
        Me.rdNoDSN.TabIndex = 1
        Me.rdNoDSN.Text = "Not Required DSN"
        '
        'rdDSN
        '
        Me.rdDSN.Checked = True
        Me.rdDSN.Location = New System.Drawing.Point(9, 17)
        Me.rdDSN.Name = "rdDSN"
        Me.rdDSN.Size = New System.Drawing.Size(152, 16)
        Me.rdDSN.TabIndex = 0
        Me.rdDSN.TabStop = True
        Me.rdDSN.Text = "Create System DSN"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.Blue
        Me.Label6.Location = New System.Drawing.Point(94, 432)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(206, 15)
        Me.Label6.TabIndex = 27
        Me.Label6.Text = "If Any Problem Please Read Manual "
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Red
        Me.Label7.Location = New System.Drawing.Point(80, 12)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(78, 15)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "ServerName"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.RadioButton5)
        Me.GroupBox5.Controls.Add(Me.RadioButton6)
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.ForeColor = System.Drawing.Color.Red
        Me.GroupBox5.Location = New System.Drawing.Point(24, 150)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(352, 40)
        Me.GroupBox5.TabIndex = 9
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Create DSN"
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton5.Location = New System.Drawing.Point(189, 16)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(125, 19)
        Me.RadioButton5.TabIndex = 1
        Me.RadioButton5.Text = "Not Required DSN"
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.Checked = True
        Me.RadioButton6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton6.Location = New System.Drawing.Point(9, 17)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(136, 19)
        Me.RadioButton6.TabIndex = 0
        Me.RadioButton6.TabStop = True
        Me.RadioButton6.Text = "Create System DSN"
        '
        'frmGetServerName
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.BackColor = System.Drawing.Color.MistyRose
        Me.ClientSize = New System.Drawing.Size(400, 448)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtServerName)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmGetServerName"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Update Server Information"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents txtServerName As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtDatabase1 As System.Windows.Forms.TextBox
    Friend WithEvents txtDatabase2 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents cmdGetOneFile As System.Windows.Forms.Button
    Friend WithEvents cmdGetAnotherfile As System.Windows.Forms.Button
    Friend WithEvents rdDSN As System.Windows.Forms.RadioButton
    Friend WithEvents rdNoDSN As System.Windows.Forms.RadioButton
    Friend WithEvents rdAttech As System.Windows.Forms.RadioButton
    Friend WithEvents rdNotAttech As System.Windows.Forms.RadioButton
    Friend WithEvents txtfile1 As System.Windows.Forms.TextBox
    Friend WithEvents txtFile2 As System.Windows.Forms.TextBox
    Friend WithEvents txtFile2Log As System.Windows.Forms.TextBox
    Friend WithEvents txtFile1Log As System.Windows.Forms.TextBox
    Friend WithEvents cmdGetLogAnotherfile As System.Windows.Forms.Button
    Friend WithEvents cmdGetoneLogFile As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents Label6 As System.Windows.Forms.Label
End Class
