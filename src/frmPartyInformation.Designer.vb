<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPartyInformation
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
        Me.tabCollection = New System.Windows.Forms.TabControl
        Me.TabGeneral = New System.Windows.Forms.TabPage
        Me.Label17 = New System.Windows.Forms.Label
        Me.txtWeb = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.txtFax1 = New System.Windows.Forms.TextBox
        Me.txtVendorCode = New System.Windows.Forms.TextBox
        Me.txtEmail = New System.Windows.Forms.TextBox
        Me.cmbNation = New System.Windows.Forms.ComboBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.cmbState = New System.Windows.Forms.ComboBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.cmbCity = New System.Windows.Forms.ComboBox
        Me.txtNation = New System.Windows.Forms.TextBox
        Me.txtMob1 = New System.Windows.Forms.TextBox
        Me.txtPincode = New System.Windows.Forms.TextBox
        Me.txtSST = New System.Windows.Forms.TextBox
        Me.txtState = New System.Windows.Forms.TextBox
        Me.txtPhR1 = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtPho1 = New System.Windows.Forms.TextBox
        Me.txtCity = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtAdd3 = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtCST = New System.Windows.Forms.TextBox
        Me.txtAdd2 = New System.Windows.Forms.TextBox
        Me.txtExcise = New System.Windows.Forms.TextBox
        Me.TxtAdd1 = New System.Windows.Forms.TextBox
        Me.TabContect = New System.Windows.Forms.TabPage
        Me.cmdContCancle = New System.Windows.Forms.Button
        Me.cmdContUpdate = New System.Windows.Forms.Button
        Me.cmdContAdd = New System.Windows.Forms.Button
        Me.LstCont = New System.Windows.Forms.ListBox
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.txtContDesignation = New System.Windows.Forms.TextBox
        Me.TxtContFax = New System.Windows.Forms.TextBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.TxtContPhR = New System.Windows.Forms.TextBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.txtContEmail = New System.Windows.Forms.TextBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.txtContMobile = New System.Windows.Forms.TextBox
        Me.txtContPhO = New System.Windows.Forms.TextBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.cmbContPrefix = New System.Windows.Forms.ComboBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.txtContName = New System.Windows.Forms.TextBox
        Me.txtContNation = New System.Windows.Forms.TextBox
        Me.txtContPincode = New System.Windows.Forms.TextBox
        Me.txtContState = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.txtContcity = New System.Windows.Forms.TextBox
        Me.txtContAdd3 = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.txtContAdd2 = New System.Windows.Forms.TextBox
        Me.txtContAdd1 = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.cmdNew = New System.Windows.Forms.Button
        Me.cmdExit = New System.Windows.Forms.Button
        Me.cmdSave = New System.Windows.Forms.Button
        Me.LstParty = New System.Windows.Forms.ListBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.TxtPartyName = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.txtRange = New System.Windows.Forms.TextBox
        Me.txtComm = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.tabCollection.SuspendLayout()
        Me.TabGeneral.SuspendLayout()
        Me.TabContect.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'tabCollection
        '
        Me.tabCollection.Controls.Add(Me.TabGeneral)
        Me.tabCollection.Controls.Add(Me.TabContect)
        Me.tabCollection.Location = New System.Drawing.Point(8, 40)
        Me.tabCollection.Name = "tabCollection"
        Me.tabCollection.SelectedIndex = 0
        Me.tabCollection.Size = New System.Drawing.Size(583, 329)
        Me.tabCollection.TabIndex = 4
        '
        'TabGeneral
        '
        Me.TabGeneral.Controls.Add(Me.Label15)
        Me.TabGeneral.Controls.Add(Me.txtComm)
        Me.TabGeneral.Controls.Add(Me.Label14)
        Me.TabGeneral.Controls.Add(Me.txtRange)
        Me.TabGeneral.Controls.Add(Me.Label17)
        Me.TabGeneral.Controls.Add(Me.txtWeb)
        Me.TabGeneral.Controls.Add(Me.Label20)
        Me.TabGeneral.Controls.Add(Me.Label32)
        Me.TabGeneral.Controls.Add(Me.txtFax1)
        Me.TabGeneral.Controls.Add(Me.txtVendorCode)
        Me.TabGeneral.Controls.Add(Me.txtEmail)
        Me.TabGeneral.Controls.Add(Me.cmbNation)
        Me.TabGeneral.Controls.Add(Me.Label18)
        Me.TabGeneral.Controls.Add(Me.cmbState)
        Me.TabGeneral.Controls.Add(Me.Label22)
        Me.TabGeneral.Controls.Add(Me.cmbCity)
        Me.TabGeneral.Controls.Add(Me.txtNation)
        Me.TabGeneral.Controls.Add(Me.txtMob1)
        Me.TabGeneral.Controls.Add(Me.txtPincode)
        Me.TabGeneral.Controls.Add(Me.txtSST)
        Me.TabGeneral.Controls.Add(Me.txtState)
        Me.TabGeneral.Controls.Add(Me.txtPhR1)
        Me.TabGeneral.Controls.Add(Me.Label6)
        Me.TabGeneral.Controls.Add(Me.Label11)
        Me.TabGeneral.Controls.Add(Me.Label5)
        Me.TabGeneral.Controls.Add(Me.Label19)
        Me.TabGeneral.Controls.Add(Me.Label4)
        Me.TabGeneral.Controls.Add(Me.Label8)
        Me.TabGeneral.Controls.Add(Me.Label3)
        Me.TabGeneral.Controls.Add(Me.txtPho1)
        Me.TabGeneral.Controls.Add(Me.txtCity)
        Me.TabGeneral.Controls.Add(Me.Label7)
        Me.TabGeneral.Controls.Add(Me.txtAdd3)
        Me.TabGeneral.Controls.Add(Me.Label9)
        Me.TabGeneral.Controls.Add(Me.Label2)
        Me.TabGeneral.Controls.Add(Me.txtCST)
        Me.TabGeneral.Controls.Add(Me.txtAdd2)
        Me.TabGeneral.Controls.Add(Me.txtExcise)
        Me.TabGeneral.Controls.Add(Me.TxtAdd1)
        Me.TabGeneral.Location = New System.Drawing.Point(4, 29)
        Me.TabGeneral.Name = "TabGeneral"
        Me.TabGeneral.Size = New System.Drawing.Size(575, 296)
        Me.TabGeneral.TabIndex = 0
        Me.TabGeneral.Text = "General Information"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(11, 263)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(34, 20)
        Me.Label17.TabIndex = 19
        Me.Label17.Text = "Web"
        '
        'txtWeb
        '
        Me.txtWeb.Location = New System.Drawing.Point(92, 260)
        Me.txtWeb.Name = "txtWeb"
        Me.txtWeb.Size = New System.Drawing.Size(212, 25)
        Me.txtWeb.TabIndex = 20
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(11, 236)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(41, 20)
        Me.Label20.TabIndex = 17
        Me.Label20.Text = "Email"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(11, 193)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(81, 20)
        Me.Label32.TabIndex = 15
        Me.Label32.Text = "Vendor Code"
        '
        'txtFax1
        '
        Me.txtFax1.Location = New System.Drawing.Point(414, 218)
        Me.txtFax1.Name = "txtFax1"
        Me.txtFax1.Size = New System.Drawing.Size(158, 25)
        Me.txtFax1.TabIndex = 38
        '
        'txtVendorCode
        '
        Me.txtVendorCode.Location = New System.Drawing.Point(92, 193)
        Me.txtVendorCode.Name = "txtVendorCode"
        Me.txtVendorCode.Size = New System.Drawing.Size(160, 25)
        Me.txtVendorCode.TabIndex = 16
        '
        'txtEmail
        '
        Me.txtEmail.Location = New System.Drawing.Point(92, 234)
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(212, 25)
        Me.txtEmail.TabIndex = 18
        '
        'cmbNation
        '
        Me.cmbNation.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbNation.Location = New System.Drawing.Point(92, 138)
        Me.cmbNation.Name = "cmbNation"
        Me.cmbNation.Size = New System.Drawing.Size(104, 28)
        Me.cmbNation.TabIndex = 11
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(304, 221)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(52, 20)
        Me.Label18.TabIndex = 37
        Me.Label18.Text = "Fax No."
        '
        'cmbState
        '
        Me.cmbState.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbState.Location = New System.Drawing.Point(92, 109)
        Me.cmbState.Name = "cmbState"
        Me.cmbState.Size = New System.Drawing.Size(104, 28)
        Me.cmbState.TabIndex = 8
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(304, 197)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(72, 20)
        Me.Label22.TabIndex = 35
        Me.Label22.Text = "Mobile No. "
        '
        'cmbCity
        '
        Me.cmbCity.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCity.Location = New System.Drawing.Point(92, 82)
        Me.cmbCity.Name = "cmbCity"
        Me.cmbCity.Size = New System.Drawing.Size(104, 28)
        Me.cmbCity.TabIndex = 5
        '
        'txtNation
        '
        Me.txtNation.Location = New System.Drawing.Point(196, 140)
        Me.txtNation.Name = "txtNation"
        Me.txtNation.Size = New System.Drawing.Size(88, 25)
        Me.txtNation.TabIndex = 12
        '
        'txtMob1
        '
        Me.txtMob1.Location = New System.Drawing.Point(414, 192)
        Me.txtMob1.Name = "txtMob1"
        Me.txtMob1.Size = New System.Drawing.Size(158, 25)
        Me.txtMob1.TabIndex = 36
        '
        'txtPincode
        '
        Me.txtPincode.Location = New System.Drawing.Point(92, 167)
        Me.txtPincode.Name = "txtPincode"
        Me.txtPincode.Size = New System.Drawing.Size(88, 25)
        Me.txtPincode.TabIndex = 14
        '
        'txtSST
        '
        Me.txtSST.Location = New System.Drawing.Point(414, 3)
        Me.txtSST.Name = "txtSST"
        Me.txtSST.Size = New System.Drawing.Size(158, 25)
        Me.txtSST.TabIndex = 22
        '
        'txtState
        '
        Me.txtState.Location = New System.Drawing.Point(196, 111)
        Me.txtState.Name = "txtState"
        Me.txtState.Size = New System.Drawing.Size(88, 25)
        Me.txtState.TabIndex = 9
        '
        'txtPhR1
        '
        Me.txtPhR1.Location = New System.Drawing.Point(414, 166)
        Me.txtPhR1.Name = "txtPhR1"
        Me.txtPhR1.Size = New System.Drawing.Size(158, 25)
        Me.txtPhR1.TabIndex = 34
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(11, 167)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(55, 20)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "Pincode"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(304, 9)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(96, 20)
        Me.Label11.TabIndex = 21
        Me.Label11.Text = "State Sales Tax"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(11, 142)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(45, 20)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "Nation"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(304, 168)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(90, 20)
        Me.Label19.TabIndex = 33
        Me.Label19.Text = "Phone No. (R) "
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(11, 113)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(37, 20)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "State"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(304, 31)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(108, 20)
        Me.Label8.TabIndex = 23
        Me.Label8.Text = "Central Sales Tax"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(11, 86)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(29, 20)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "City"
        '
        'txtPho1
        '
        Me.txtPho1.Location = New System.Drawing.Point(414, 140)
        Me.txtPho1.Name = "txtPho1"
        Me.txtPho1.Size = New System.Drawing.Size(158, 25)
        Me.txtPho1.TabIndex = 32
        '
        'txtCity
        '
        Me.txtCity.Location = New System.Drawing.Point(196, 84)
        Me.txtCity.Name = "txtCity"
        Me.txtCity.Size = New System.Drawing.Size(88, 25)
        Me.txtCity.TabIndex = 6
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(304, 55)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(89, 20)
        Me.Label7.TabIndex = 25
        Me.Label7.Text = "Central Excise"
        '
        'txtAdd3
        '
        Me.txtAdd3.Location = New System.Drawing.Point(92, 55)
        Me.txtAdd3.Name = "txtAdd3"
        Me.txtAdd3.Size = New System.Drawing.Size(191, 25)
        Me.txtAdd3.TabIndex = 3
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(304, 142)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(91, 20)
        Me.Label9.TabIndex = 31
        Me.Label9.Text = "Phone No. (O) "
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(11, 6)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 20)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Address"
        '
        'txtCST
        '
        Me.txtCST.Location = New System.Drawing.Point(414, 29)
        Me.txtCST.Name = "txtCST"
        Me.txtCST.Size = New System.Drawing.Size(158, 25)
        Me.txtCST.TabIndex = 24
        '
        'txtAdd2
        '
        Me.txtAdd2.Location = New System.Drawing.Point(92, 31)
        Me.txtAdd2.Name = "txtAdd2"
        Me.txtAdd2.Size = New System.Drawing.Size(191, 25)
        Me.txtAdd2.TabIndex = 2
        '
        'txtExcise
        '
        Me.txtExcise.Location = New System.Drawing.Point(414, 55)
        Me.txtExcise.Name = "txtExcise"
        Me.txtExcise.Size = New System.Drawing.Size(158, 25)
        Me.txtExcise.TabIndex = 26
        '
        'TxtAdd1
        '
        Me.TxtAdd1.Location = New System.Drawing.Point(92, 5)
        Me.TxtAdd1.Name = "TxtAdd1"
        Me.TxtAdd1.Size = New System.Drawing.Size(191, 25)
        Me.TxtAdd1.TabIndex = 1
        '
        'TabContect
        '
        Me.TabContect.Controls.Add(Me.cmdContCancle)
        Me.TabContect.Controls.Add(Me.cmdContUpdate)
        Me.TabContect.Controls.Add(Me.cmdContAdd)
        Me.TabContect.Controls.Add(Me.LstCont)
        Me.TabContect.Controls.Add(Me.GroupBox7)
        Me.TabContect.Location = New System.Drawing.Point(4, 29)
        Me.TabContect.Name = "TabContect"
        Me.TabContect.Size = New System.Drawing.Size(575, 296)
        Me.TabContect.TabIndex = 1
        Me.TabContect.Text = "Contact Person"
        Me.TabContect.Visible = False
        '
        'cmdContCancle
        '
        Me.cmdContCancle.Location = New System.Drawing.Point(483, 240)
        Me.cmdContCancle.Name = "cmdContCancle"
        Me.cmdContCancle.Size = New System.Drawing.Size(59, 31)
        Me.cmdContCancle.TabIndex = 3
        Me.cmdContCancle.Text = "&Delete"
        '
        'cmdContUpdate
        '
        Me.cmdContUpdate.Location = New System.Drawing.Point(421, 240)
        Me.cmdContUpdate.Name = "cmdContUpdate"
        Me.cmdContUpdate.Size = New System.Drawing.Size(59, 31)
        Me.cmdContUpdate.TabIndex = 1
        Me.cmdContUpdate.Text = "&Update"
        '
        'cmdContAdd
        '
        Me.cmdContAdd.Location = New System.Drawing.Point(360, 240)
        Me.cmdContAdd.Name = "cmdContAdd"
        Me.cmdContAdd.Size = New System.Drawing.Size(59, 31)
        Me.cmdContAdd.TabIndex = 2
        Me.cmdContAdd.Text = "&New"
        '
        'LstCont
        '
        Me.LstCont.ItemHeight = 20
        Me.LstCont.Location = New System.Drawing.Point(360, 7)
        Me.LstCont.Name = "LstCont"
        Me.LstCont.Size = New System.Drawing.Size(183, 224)
        Me.LstCont.TabIndex = 4
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.txtContDesignation)
        Me.GroupBox7.Controls.Add(Me.TxtContFax)
        Me.GroupBox7.Controls.Add(Me.Label31)
        Me.GroupBox7.Controls.Add(Me.TxtContPhR)
        Me.GroupBox7.Controls.Add(Me.Label30)
        Me.GroupBox7.Controls.Add(Me.txtContEmail)
        Me.GroupBox7.Controls.Add(Me.Label29)
        Me.GroupBox7.Controls.Add(Me.Label28)
        Me.GroupBox7.Controls.Add(Me.txtContMobile)
        Me.GroupBox7.Controls.Add(Me.txtContPhO)
        Me.GroupBox7.Controls.Add(Me.Label27)
        Me.GroupBox7.Controls.Add(Me.Label26)
        Me.GroupBox7.Controls.Add(Me.cmbContPrefix)
        Me.GroupBox7.Controls.Add(Me.Label25)
        Me.GroupBox7.Controls.Add(Me.txtContName)
        Me.GroupBox7.Controls.Add(Me.txtContNation)
        Me.GroupBox7.Controls.Add(Me.txtContPincode)
        Me.GroupBox7.Controls.Add(Me.txtContState)
        Me.GroupBox7.Controls.Add(Me.Label10)
        Me.GroupBox7.Controls.Add(Me.Label12)
        Me.GroupBox7.Controls.Add(Me.Label13)
        Me.GroupBox7.Controls.Add(Me.Label23)
        Me.GroupBox7.Controls.Add(Me.txtContcity)
        Me.GroupBox7.Controls.Add(Me.txtContAdd3)
        Me.GroupBox7.Controls.Add(Me.Label24)
        Me.GroupBox7.Controls.Add(Me.txtContAdd2)
        Me.GroupBox7.Controls.Add(Me.txtContAdd1)
        Me.GroupBox7.Location = New System.Drawing.Point(2, -1)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(353, 273)
        Me.GroupBox7.TabIndex = 0
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Detail"
        '
        'txtContDesignation
        '
        Me.txtContDesignation.Location = New System.Drawing.Point(72, 43)
        Me.txtContDesignation.Name = "txtContDesignation"
        Me.txtContDesignation.Size = New System.Drawing.Size(274, 25)
        Me.txtContDesignation.TabIndex = 4
        '
        'TxtContFax
        '
        Me.TxtContFax.Location = New System.Drawing.Point(72, 218)
        Me.TxtContFax.Name = "TxtContFax"
        Me.TxtContFax.Size = New System.Drawing.Size(109, 25)
        Me.TxtContFax.TabIndex = 22
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(40, 220)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(33, 20)
        Me.Label31.TabIndex = 21
        Me.Label31.Text = "Fax:"
        '
        'TxtContPhR
        '
        Me.TxtContPhR.Location = New System.Drawing.Point(237, 193)
        Me.TxtContPhR.Name = "TxtContPhR"
        Me.TxtContPhR.Size = New System.Drawing.Size(109, 25)
        Me.TxtContPhR.TabIndex = 20
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(180, 195)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(65, 20)
        Me.Label30.TabIndex = 19
        Me.Label30.Text = "Phone(R):"
        '
        'txtContEmail
        '
        Me.txtContEmail.Location = New System.Drawing.Point(72, 244)
        Me.txtContEmail.Name = "txtContEmail"
        Me.txtContEmail.Size = New System.Drawing.Size(274, 25)
        Me.txtContEmail.TabIndex = 26
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(33, 244)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(41, 20)
        Me.Label29.TabIndex = 25
        Me.Label29.Text = "Email"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(193, 221)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(47, 20)
        Me.Label28.TabIndex = 23
        Me.Label28.Text = "Mobile"
        '
        'txtContMobile
        '
        Me.txtContMobile.Location = New System.Drawing.Point(237, 218)
        Me.txtContMobile.Name = "txtContMobile"
        Me.txtContMobile.Size = New System.Drawing.Size(109, 25)
        Me.txtContMobile.TabIndex = 24
        '
        'txtContPhO
        '
        Me.txtContPhO.Location = New System.Drawing.Point(72, 194)
        Me.txtContPhO.Name = "txtContPhO"
        Me.txtContPhO.Size = New System.Drawing.Size(109, 25)
        Me.txtContPhO.TabIndex = 18
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(10, 195)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(66, 20)
        Me.Label27.TabIndex = 17
        Me.Label27.Text = "Phone(O):"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(1, 44)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(75, 20)
        Me.Label26.TabIndex = 3
        Me.Label26.Text = "Designation"
        '
        'cmbContPrefix
        '
        Me.cmbContPrefix.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbContPrefix.Location = New System.Drawing.Point(72, 15)
        Me.cmbContPrefix.Name = "cmbContPrefix"
        Me.cmbContPrefix.Size = New System.Drawing.Size(59, 28)
        Me.cmbContPrefix.TabIndex = 1
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(32, 17)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(43, 20)
        Me.Label25.TabIndex = 0
        Me.Label25.Text = "Name"
        '
        'txtContName
        '
        Me.txtContName.Location = New System.Drawing.Point(130, 16)
        Me.txtContName.Name = "txtContName"
        Me.txtContName.Size = New System.Drawing.Size(216, 25)
        Me.txtContName.TabIndex = 2
        '
        'txtContNation
        '
        Me.txtContNation.Location = New System.Drawing.Point(237, 168)
        Me.txtContNation.Name = "txtContNation"
        Me.txtContNation.Size = New System.Drawing.Size(109, 25)
        Me.txtContNation.TabIndex = 16
        '
        'txtContPincode
        '
        Me.txtContPincode.Location = New System.Drawing.Point(72, 168)
        Me.txtContPincode.Name = "txtContPincode"
        Me.txtContPincode.Size = New System.Drawing.Size(109, 25)
        Me.txtContPincode.TabIndex = 14
        '
        'txtContState
        '
        Me.txtContState.Location = New System.Drawing.Point(238, 142)
        Me.txtContState.Name = "txtContState"
        Me.txtContState.Size = New System.Drawing.Size(109, 25)
        Me.txtContState.TabIndex = 12
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(21, 171)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(55, 20)
        Me.Label10.TabIndex = 13
        Me.Label10.Text = "Pincode"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(194, 171)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(45, 20)
        Me.Label12.TabIndex = 15
        Me.Label12.Text = "Nation"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(200, 149)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(37, 20)
        Me.Label13.TabIndex = 11
        Me.Label13.Text = "State"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(42, 149)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(29, 20)
        Me.Label23.TabIndex = 9
        Me.Label23.Text = "City"
        '
        'txtContcity
        '
        Me.txtContcity.Location = New System.Drawing.Point(72, 142)
        Me.txtContcity.Name = "txtContcity"
        Me.txtContcity.Size = New System.Drawing.Size(109, 25)
        Me.txtContcity.TabIndex = 10
        '
        'txtContAdd3
        '
        Me.txtContAdd3.Location = New System.Drawing.Point(72, 117)
        Me.txtContAdd3.Name = "txtContAdd3"
        Me.txtContAdd3.Size = New System.Drawing.Size(274, 25)
        Me.txtContAdd3.TabIndex = 8
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(20, 70)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(53, 20)
        Me.Label24.TabIndex = 5
        Me.Label24.Text = "Address"
        '
        'txtContAdd2
        '
        Me.txtContAdd2.Location = New System.Drawing.Point(72, 92)
        Me.txtContAdd2.Name = "txtContAdd2"
        Me.txtContAdd2.Size = New System.Drawing.Size(274, 25)
        Me.txtContAdd2.TabIndex = 7
        '
        'txtContAdd1
        '
        Me.txtContAdd1.Location = New System.Drawing.Point(72, 68)
        Me.txtContAdd1.Name = "txtContAdd1"
        Me.txtContAdd1.Size = New System.Drawing.Size(274, 25)
        Me.txtContAdd1.TabIndex = 6
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cmdNew)
        Me.GroupBox1.Controls.Add(Me.cmdExit)
        Me.GroupBox1.Controls.Add(Me.cmdSave)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 371)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(565, 37)
        Me.GroupBox1.TabIndex = 13
        Me.GroupBox1.TabStop = False
        '
        'cmdNew
        '
        Me.cmdNew.Location = New System.Drawing.Point(230, 9)
        Me.cmdNew.Name = "cmdNew"
        Me.cmdNew.Size = New System.Drawing.Size(64, 27)
        Me.cmdNew.TabIndex = 5
        Me.cmdNew.Text = "&Cancle"
        '
        'cmdExit
        '
        Me.cmdExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdExit.Location = New System.Drawing.Point(497, 9)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(64, 27)
        Me.cmdExit.TabIndex = 4
        Me.cmdExit.Text = "E&xit"
        '
        'cmdSave
        '
        Me.cmdSave.Location = New System.Drawing.Point(4, 8)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(64, 27)
        Me.cmdSave.TabIndex = 3
        Me.cmdSave.Text = "&Save"
        '
        'LstParty
        '
        Me.LstParty.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LstParty.ItemHeight = 20
        Me.LstParty.Location = New System.Drawing.Point(597, 5)
        Me.LstParty.Name = "LstParty"
        Me.LstParty.Size = New System.Drawing.Size(286, 404)
        Me.LstParty.TabIndex = 14
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(49, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Name :"
        '
        'TxtPartyName
        '
        Me.TxtPartyName.Location = New System.Drawing.Point(60, 12)
        Me.TxtPartyName.Name = "TxtPartyName"
        Me.TxtPartyName.Size = New System.Drawing.Size(513, 25)
        Me.TxtPartyName.TabIndex = 1
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(304, 83)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(46, 20)
        Me.Label14.TabIndex = 27
        Me.Label14.Text = "Range"
        '
        'txtRange
        '
        Me.txtRange.Location = New System.Drawing.Point(414, 81)
        Me.txtRange.Name = "txtRange"
        Me.txtRange.Size = New System.Drawing.Size(158, 25)
        Me.txtRange.TabIndex = 28
        '
        'txtComm
        '
        Me.txtComm.Location = New System.Drawing.Point(414, 107)
        Me.txtComm.Name = "txtComm"
        Me.txtComm.Size = New System.Drawing.Size(158, 25)
        Me.txtComm.TabIndex = 30
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(304, 109)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(107, 20)
        Me.Label15.TabIndex = 29
        Me.Label15.Text = "Commissionarate"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'frmPartyInformation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(884, 413)
        Me.Controls.Add(Me.tabCollection)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.LstParty)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TxtPartyName)
        Me.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Name = "frmPartyInformation"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Party Information"
        Me.tabCollection.ResumeLayout(False)
        Me.TabGeneral.ResumeLayout(False)
        Me.TabGeneral.PerformLayout()
        Me.TabContect.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tabCollection As System.Windows.Forms.TabControl
    Friend WithEvents TabGeneral As System.Windows.Forms.TabPage
    Friend WithEvents txtPho1 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtExcise As System.Windows.Forms.TextBox
    Friend WithEvents txtCST As System.Windows.Forms.TextBox
    Friend WithEvents txtSST As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents txtVendorCode As System.Windows.Forms.TextBox
    Friend WithEvents cmbNation As System.Windows.Forms.ComboBox
    Friend WithEvents cmbState As System.Windows.Forms.ComboBox
    Friend WithEvents cmbCity As System.Windows.Forms.ComboBox
    Friend WithEvents txtNation As System.Windows.Forms.TextBox
    Friend WithEvents txtPincode As System.Windows.Forms.TextBox
    Friend WithEvents txtState As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtCity As System.Windows.Forms.TextBox
    Friend WithEvents txtAdd3 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtAdd2 As System.Windows.Forms.TextBox
    Friend WithEvents TxtAdd1 As System.Windows.Forms.TextBox
    Friend WithEvents TabContect As System.Windows.Forms.TabPage
    Friend WithEvents cmdContCancle As System.Windows.Forms.Button
    Friend WithEvents cmdContUpdate As System.Windows.Forms.Button
    Friend WithEvents cmdContAdd As System.Windows.Forms.Button
    Friend WithEvents LstCont As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents txtContDesignation As System.Windows.Forms.TextBox
    Friend WithEvents TxtContFax As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents TxtContPhR As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents txtContEmail As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents txtContMobile As System.Windows.Forms.TextBox
    Friend WithEvents txtContPhO As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents cmbContPrefix As System.Windows.Forms.ComboBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents txtContName As System.Windows.Forms.TextBox
    Friend WithEvents txtContNation As System.Windows.Forms.TextBox
    Friend WithEvents txtContPincode As System.Windows.Forms.TextBox
    Friend WithEvents txtContState As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents txtContcity As System.Windows.Forms.TextBox
    Friend WithEvents txtContAdd3 As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents txtContAdd2 As System.Windows.Forms.TextBox
    Friend WithEvents txtContAdd1 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdNew As System.Windows.Forms.Button
    Friend WithEvents cmdExit As System.Windows.Forms.Button
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents LstParty As System.Windows.Forms.ListBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TxtPartyName As System.Windows.Forms.TextBox
    Friend WithEvents txtFax1 As System.Windows.Forms.TextBox
    Friend WithEvents txtEmail As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents txtMob1 As System.Windows.Forms.TextBox
    Friend WithEvents txtPhR1 As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtWeb As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtRange As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtComm As System.Windows.Forms.TextBox
End Class
