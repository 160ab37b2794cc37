' Maintains party records and their contact people in one Windows form. The party list offers
' every party for selection, the main tab holds the party's own fields and a second tab holds its
' contacts. Contacts are edited in memory in the DS_Contect table, where an added DORN column
' hides rows marked for removal through a DataView filter. Contact edits reach the database only
' through Save, which writes the party, its extra columns and the whole contact table in one
' SqlTransaction, keyed by vnPRT_CODE and switched between the add and edit paths by ADD_EDIT.
' Refresh_form must run before any contact handler because it creates DS_Contect, and after each
' save it returns the form to add mode.
Imports System.Data.SqlClient
Imports System.Data
Imports System.ComponentModel
Public Class frmPartyInformation
    ''' <summary>
    ''' When True, the Activated handler returns before touching the form's Tag.
    ''' </summary>
    Public isShowDilog As Boolean = False
    Dim DT_Type As DataTable
    Dim DV_Type As DataView
    Dim DT_Name As DataTable
    Dim DV_Name As DataView
    Dim DT_Transction As DataTable
    Dim DV_Transction As DataView
    Dim DT_Grp1 As DataTable
    Dim DV_Grp1 As DataView
    Dim DT_Grp2 As DataTable
    Dim DV_Grp2 As DataView
    ''' <summary>
    ''' Contacts of the current party as loaded by Create_Cont_stru, plus unsaved edits. Its DORN
    ''' column is 0 for a contact shown in LstCont and 1 for one hidden from it.
    ''' </summary>
    Dim DS_Contect As DataSet
    Dim DT_contect As DataTable
    Dim DV_Cont As DataView
    Dim Sel_length As Integer
    Dim OldText As String
    Dim KP As Integer = 0
    Dim DT_contPrefix As DataTable
    Dim DV_ContPrefix As DataView
    ''' <summary>
    ''' Every party ordered by name, rebuilt on each Refresh_form. TxtPartyName_KeyUp searches it
    ''' and Dbl_CLK reads the vendor code from it.
    ''' </summary>
    Dim DT_List_Party As DataTable
    Dim DV_List_Party As DataView
    ''' <summary>
    ''' Code of the party being edited. It is 0 while adding and takes the new code once an insert
    ''' in Save succeeds.
    ''' </summary>
    Dim vnPRT_CODE As Double
    ''' <summary>
    ''' False sends Save down the add path and True down the edit path for vnPRT_CODE. Dbl_CLK and
    ''' the F2 lookup set it, and Refresh_form clears it.
    ''' </summary>
    Dim ADD_EDIT As Boolean
    ''' <summary>
    ''' True while cmdContUpdate_Click rebinds LstCont, so LstCont_SelectedIndexChanged does not
    ''' copy a stored row back over the fields being saved.
    ''' </summary>
    Dim vbContUpd As Boolean = False

    ''' <summary>
    ''' Puts the form in add mode: code 0, blank fields, first tab, a fresh party list and the
    ''' contacts of party code 0. The prefix combo is reloaded first so that Set_contect_field and
    ''' Cont_Field_Blank find its items.
    ''' </summary>
    Private Sub Refresh_form()
        vnPRT_CODE = 0
        ADD_EDIT = False
        Dim Call_Sp As New clsTestDataSet
        ' Both value and display member are cGroup1, so a contact's prefix is kept as its text and
        ' found again with FindString.
        Call_Sp.call_datset("SELECT nGrpCode, cGroup1 FROM GenContPrefix ORDER BY cGroup1", "Prefix", " ", 0)
        DT_contPrefix = Call_Sp.TempDataset.Tables("Prefix")
        DV_ContPrefix = DT_contPrefix.DefaultView
        With cmbContPrefix
            .DataSource = DV_ContPrefix
            .ValueMember = "cGroup1"
            .DisplayMember = "cGroup1"
        End With

        Me.TxtPartyName.Text = ""
        Me.txtNation.Text = ""
        Me.txtMob1.Text = ""
        Me.txtFax1.Text = ""
        Me.txtCity.Text = ""
        Me.txtState.Text = ""
        Me.TxtAdd1.Text = ""
        Me.txtAdd2.Text = ""
        Me.txtAdd3.Text = ""
        Me.txtContAdd1.Text = ""
        Me.txtContAdd2.Text = ""
        Me.txtContAdd3.Text = ""
        Me.txtContcity.Text = ""
        Me.txtContDesignation.Text = ""
        Me.txtContEmail.Text = ""
        Me.TxtContFax.Text = ""
        Me.txtContMobile.Text = ""
        Me.txtContName.Text = ""
        Me.txtContNation.Text = ""
        Me.txtContPhO.Text = ""
        Me.TxtContPhR.Text = ""
        Me.txtContPincode.Text = ""
        Me.txtContState.Text = ""
        Me.txtCST.Text = ""
        Me.txtEmail.Text = ""
        Me.txtExcise.Text = ""
        Me.txtPho1.Text = ""
        Me.txtPhR1.Text = ""
        Me.txtPincode.Text = ""
        Me.txtSST.Text = ""
        Me.txtState.Text = ""
        Me.txtWeb.Text = ""
        Me.txtComm.Text = ""
        Me.txtRange.Text = ""
        Me.txtVendorCode.Text = ""
        Me.tabCollection.SelectedIndex = 0
        Fill_Party_List()
        Set_Contect()
        Set_contect_field()
        Me.Text = "Add Party Information"
    End Sub

    ''' <summary>
    ''' Loads the contacts of vnCode into a new DS_Contect and turns nDel into the DORN flag: a row
    ''' with nDel 1 gets DORN 1 and is hidden by the filter in Set_Contect, and any other nDel gives
    ''' 0. For example, three rows with nDel 1, 0 and 0 leave two names in LstCont.
    ''' </summary>
    Private Sub Create_Cont_stru(ByVal vnCode As Integer)
        Dim lnI As Integer
        Dim vcStr As String
        Dim Call_Sp As New clsTestDataSet
        vcStr = "SELECT nPContCode, nPartyCode, cContPrefix, cContName, " & _
        " cContAdd1, cContAdd2, cContAdd3, cContCity, cContStat, ccontNametion, " & _
        "cContPin, cContDesign,cContPger, cContMobile, cContHomeno, " & _
        "cContofficeNo, cContFaxNo, cContEmail,nDel " & _
        "FROM GenPartyContact where nPartyCode = " & vnCode.ToString.Trim

        Call_Sp.call_datset(vcStr, "Cont", " ", 0)

        DS_Contect = Call_Sp.TempDataset
        ' The column is added without a type, so it is a String column. Its DefaultValue gives
        ' rows later made by NewRow a DORN of 0 before Cont_Add sets it.
        DS_Contect.Tables(0).Columns.Add("DORN").DefaultValue = 0

        lnI = 0
        For lnI = 0 To DS_Contect.Tables(0).Rows.Count - 1
            If (DS_Contect.Tables(0).Rows(lnI)("nDel") = 1) Then
                DS_Contect.Tables(0).Rows(lnI)("DORN") = 1
            Else
                DS_Contect.Tables(0).Rows(lnI)("DORN") = 0
            End If
        Next

    End Sub

    ''' <summary>
    ''' vnStru 0 reloads the contacts of vnCode from the database. Any other value keeps the current
    ''' in-memory table, which cmdContUpdate_Click needs so unsaved edits survive. Rebinding LstCont
    ''' raises its SelectedIndexChanged.
    ''' </summary>
    Private Sub Set_Contect(Optional ByVal vnCode As Integer = 0, Optional ByVal vnStru As Integer = 0)

        If vnStru = 0 Then
            Create_Cont_stru(vnCode)
        End If
        DV_Cont = DS_Contect.Tables(0).DefaultView
        ' The filter drops rows with DORN 1 from the list at once when their flag changes, while
        ' the rows themselves stay in the table.
        DV_Cont.RowFilter = "DORN = 0"
        With LstCont
            .DataSource = DV_Cont
            .ValueMember = "cContName"
            .DisplayMember = "cContName"
        End With
    End Sub

    ''' <summary>
    ''' Blanks and locks the contact fields, then unlocks them and shows the first contact when the
    ''' table has any row. Rows.Count includes rows hidden by the DORN filter.
    ''' </summary>
    Private Sub Set_contect_field()
        Cont_Field_Blank()
        Cont_Enbale_Disable()
        If DS_Contect.Tables(0).Rows.Count > 0 Then
            Cont_Enbale_Disable(1)
            LstCont.SelectedIndex = 0
            ' Moves the form's currency manager for the contact table to its first row.
            Me.BindingContext(DS_Contect.Tables(0)).Position = 0
            Me.cmbContPrefix.SelectedIndex = Me.cmbContPrefix.FindString(DS_Contect.Tables(0).Rows(0)("cContPrefix"))
        End If

    End Sub

    ''' <summary>
    ''' Fills the city, state and nation combos with each distinct value already stored in
    ''' GenPartyInfo, sorted, so an existing spelling can be picked. GROUP BY yields one row per
    ''' value. Each query uses its own clsTestDataSet, so the three combos get separate tables, and
    ''' a combo is left unbound when call_datset returns False.
    ''' </summary>
    Private Sub Create_State_City_Nation_Combo()
        Dim Call_Sp As New clsTestDataSet
        Dim DT_Temp As DataTable
        Dim DV_temp As DataView
        If Call_Sp.call_datset("SELECT cPartyCity FROM GenPartyInfo GROUP BY cPartyCity ORDER BY cPartyCity", " ", " ", 0) Then
            With Me.cmbCity
                .DataSource = Call_Sp.TempDataset.Tables(0)
                .ValueMember = "cPartyCity"
                .DisplayMember = "cPartyCity"
            End With

            If Me.cmbCity.Items.Count > 0 Then
                ' Copies the first city into the text box, because setting the DataSource does not
                ' go through the user's choice.
                Me.txtCity.Text = Me.cmbCity.Text
            End If
        End If

        Call_Sp = New clsTestDataSet
        If Call_Sp.call_datset("SELECT cPartyState FROM GenPartyInfo GROUP BY cPartyState ORDER BY cPartyState", " ", " ", 0) Then
            With Me.cmbState
                .DataSource = Call_Sp.TempDataset.Tables(0)
                .ValueMember = "cPartyState"
                .DisplayMember = "cPartyState"
            End With
            If Me.cmbCity.Items.Count > 0 Then
                Me.txtState.Text = Me.cmbState.Text
            End If
        End If

        Call_Sp = New clsTestDataSet
        If Call_Sp.call_datset("SELECT cPartyNation FROM GenPartyInfo GROUP BY cPartyNation ORDER BY cPartyNation", " ", " ", 0) Then
            With Me.cmbNation
                .DataSource = Call_Sp.TempDataset.Tables(0)
                .ValueMember = "cPartyNation"
                .DisplayMember = "cPartyNation"
            End With
            If Me.cmbCity.Items.Count > 0 Then
                Me.txtNation.Text = Me.cmbNation.Text
            End If

        End If
    End Sub

    Private Sub frmPartyInformation_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Refresh_form comes first, since it builds the contact table and party list that the
        ' other handlers read.
        Refresh_form()
        Create_State_City_Nation_Combo()
    End Sub

    ''' <summary>
    ''' Re-enables Save whenever focus leaves the name box.
    ''' </summary>
    Private Sub TxtPartyName_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TxtPartyName.Validating
        Try
            Me.cmdSave.Enabled = True
            Try

                Me.cmdSave.Enabled = True
            Catch ex As Exception
                ' In this branch Yes opens the party selected in LstParty through Dbl_CLK and lets
                ' focus leave. No disables Save, selects the typed name and sets e.Cancel so focus
                ' stays in the box.
                If MsgBox("Like to Edit : " + Me.TxtPartyName.Text, MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    e.Cancel = False
                    Dbl_CLK()
                Else
                    MsgBox("Party is Present")
                    Me.cmdSave.Enabled = False
                    Me.TxtPartyName.Select(0, TxtPartyName.Text.Trim.Length)
                    e.Cancel = True
                End If
            End Try
        Catch ex As Exception
            Me.cmdSave.Enabled = True
            e.Cancel = False
            Me.TxtPartyName.Select(0, TxtPartyName.Text.Length)
        End Try

    End Sub


    ''' <summary>
    ''' Copies a contact row into the contact fields, the reverse of Cont_Add. The home-number
    ''' column goes to txtContPhO and the office-number column to TxtContPhR, the same pairing used
    ''' when writing back, so each value keeps its column across a round trip.
    ''' </summary>
    Private Sub Cont_Set_Field(ByVal DR_temp As DataRow)
        Me.txtContAdd1.Text = DR_temp("cContAdd1")
        Me.txtContAdd2.Text = DR_temp("cContAdd2")
        Me.txtContAdd3.Text = DR_temp("cContAdd3")
        Me.txtContcity.Text = DR_temp("cContCity")
        Me.txtContState.Text = DR_temp("cContStat")
        Me.txtContNation.Text = DR_temp("cContNametion")
        Me.txtContPincode.Text = DR_temp("cContpin")
        Me.txtContDesignation.Text = DR_temp("cContDesign")
        Me.txtContPhO.Text = DR_temp("cContHomeno")
        Me.TxtContPhR.Text = DR_temp("cContofficeNo")
        Me.txtContMobile.Text = DR_temp("cContMobile")
        Me.TxtContFax.Text = DR_temp("cContFaxNo")
        Me.txtContEmail.Text = DR_temp("cContEmail")
        Me.txtContName.Text = DR_temp("cContName")
        ' FindString matches the stored prefix case-insensitively against the start of each item
        ' and returns -1, clearing the selection, when none matches.
        Me.cmbContPrefix.SelectedIndex = Me.cmbContPrefix.FindString(DR_temp("cContPrefix"))

    End Sub

    ''' <summary>
    ''' Empties every contact field. The prefix goes to the first item only when the combo has
    ''' items, because index 0 on an empty combo raises an exception.
    ''' </summary>
    Private Sub Cont_Field_Blank()
        Me.txtContAdd1.Text = ""
        Me.txtContAdd2.Text = ""
        Me.txtContAdd3.Text = ""
        Me.txtContcity.Text = ""
        Me.txtContState.Text = ""
        Me.txtContNation.Text = ""
        Me.txtContPincode.Text = ""
        Me.txtContDesignation.Text = ""
        Me.txtContPhO.Text = ""
        Me.TxtContPhR.Text = ""
        Me.txtContMobile.Text = ""
        Me.TxtContFax.Text = ""
        Me.txtContEmail.Text = ""
        Me.txtContName.Text = ""
        If Me.cmbContPrefix.Items.Count > 0 Then
            Me.cmbContPrefix.SelectedIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' ED 0, the default, locks the contact fields and any other value unlocks them. txtContName is
    ''' in neither list, so its enabled state never changes here.
    ''' </summary>
    Private Sub Cont_Enbale_Disable(Optional ByVal ED As Integer = 0)
        If ED = 0 Then
            Me.txtContAdd1.Enabled = False
            Me.txtContAdd2.Enabled = False
            Me.txtContAdd3.Enabled = False
            Me.txtContcity.Enabled = False
            Me.txtContState.Enabled = False
            Me.txtContDesignation.Enabled = False
            Me.txtContEmail.Enabled = False
            Me.txtContPhO.Enabled = False
            Me.TxtContPhR.Enabled = False
            Me.TxtContFax.Enabled = False
            Me.txtContMobile.Enabled = False
            Me.txtContPincode.Enabled = False
            Me.txtContNation.Enabled = False
            Me.cmbContPrefix.Enabled = False
        Else
            Me.txtContAdd1.Enabled = True
            Me.txtContAdd2.Enabled = True
            Me.txtContAdd3.Enabled = True
            Me.txtContcity.Enabled = True
            Me.txtContState.Enabled = True
            Me.txtContDesignation.Enabled = True
            Me.txtContEmail.Enabled = True
            Me.txtContPhO.Enabled = True
            Me.TxtContPhR.Enabled = True
            Me.TxtContFax.Enabled = True
            Me.txtContMobile.Enabled = True
            Me.txtContPincode.Enabled = True
            Me.txtContNation.Enabled = True
            Me.cmbContPrefix.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Starts a new contact with blank, unlocked fields and focus on the prefix. Nothing enters the
    ''' table until Update is clicked.
    ''' </summary>
    Private Sub cmdContAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdContAdd.Click
        Cont_Field_Blank()
        Cont_Enbale_Disable(1)
        Me.cmbContPrefix.Focus()
    End Sub

    ''' <summary>
    ''' Fills a new row from the contact fields and appends it to DS_Contect with DORN 0, so it
    ''' shows in LstCont. With any AE other than -1 the row is neither filled nor added.
    ''' </summary>
    Private Sub Cont_Add(ByVal DR_Temp As DataRow, Optional ByVal AE As Integer = -1)
        If AE = -1 Then
            DR_Temp("cContAdd1") = Me.txtContAdd1.Text
            DR_Temp("cContAdd2") = Me.txtContAdd2.Text
            DR_Temp("cContAdd3") = Me.txtContAdd3.Text
            DR_Temp("cContCity") = Me.txtContcity.Text
            DR_Temp("cContStat") = Me.txtContState.Text
            DR_Temp("cContNametion") = Me.txtContNation.Text
            DR_Temp("cContpin") = Me.txtContPincode.Text
            DR_Temp("cContDesign") = Me.txtContDesignation.Text
            DR_Temp("cContHomeno") = Me.txtContPhO.Text
            DR_Temp("cContofficeNo") = Me.TxtContPhR.Text
            DR_Temp("cContMobile") = Me.txtContMobile.Text
            DR_Temp("cContFaxNo") = Me.TxtContFax.Text
            DR_Temp("cContEmail") = Me.txtContEmail.Text
            DR_Temp("cContName") = Me.txtContName.Text
            DR_Temp("cContPrefix") = Me.cmbContPrefix.Text
            DR_Temp("DORN") = 0

            DS_Contect.Tables(0).Rows.Add(DR_Temp)
        End If
    End Sub

    ''' <summary>
    ''' Writes the contact fields into DS_Contect. Only the typed name is passed to
    ''' Get_contect_Present, whose result is used as a row index, with -1 meaning no row. So a name
    ''' the lookup does not find always adds a new row rather than changing the selected one, and an
    ''' empty name is refused before any lookup.
    ''' </summary>
    Private Sub cmdContUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdContUpdate.Click
        Dim vnPos As Integer
        vbContUpd = True
        If Me.txtContName.Text.Trim.Length > 0 Then
            Dim Cls_temp As New clsPartyInfo
            vnPos = Cls_temp.Get_contect_Present(DS_Contect.Tables(0), Me.txtContName.Text)
            If vnPos = -1 Then
                Cont_Add(DS_Contect.Tables(0).NewRow())
            Else
                DS_Contect.Tables(0).Rows(vnPos).Item("cContAdd1") = Me.txtContAdd1.Text
                DS_Contect.Tables(0).Rows(vnPos).Item("cContAdd2") = Me.txtContAdd2.Text
                DS_Contect.Tables(0).Rows(vnPos).Item("cContAdd3") = Me.txtContAdd3.Text
                DS_Contect.Tables(0).Rows(vnPos).Item("cContCity") = Me.txtContcity.Text
                DS_Contect.Tables(0).Rows(vnPos).Item("cContStat") = Me.txtContState.Text
                DS_Contect.Tables(0).Rows(vnPos).Item("cContNametion") = Me.txtContNation.Text
                DS_Contect.Tables(0).Rows(vnPos).Item("cContpin") = Me.txtContPincode.Text
                DS_Contect.Tables(0).Rows(vnPos).Item("cContDesign") = Me.txtContDesignation.Text
                DS_Contect.Tables(0).Rows(vnPos).Item("cContHomeno") = Me.txtContPhO.Text
                DS_Contect.Tables(0).Rows(vnPos).Item("cContofficeNo") = Me.TxtContPhR.Text
                DS_Contect.Tables(0).Rows(vnPos).Item("cContMobile") = Me.txtContMobile.Text
                DS_Contect.Tables(0).Rows(vnPos).Item("cContFaxNo") = Me.TxtContFax.Text
                DS_Contect.Tables(0).Rows(vnPos).Item("cContEmail") = Me.txtContEmail.Text
                DS_Contect.Tables(0).Rows(vnPos).Item("cContName") = Me.txtContName.Text
                DS_Contect.Tables(0).Rows(vnPos).Item("cContPrefix") = Me.cmbContPrefix.Text
                ' Setting DORN to 0 also brings back a contact that was marked deleted, when its
                ' row is the one found.
                DS_Contect.Tables(0).Rows(vnPos).Item("DORN") = 0
            End If
            ' AcceptChanges marks every row Unchanged, so later code cannot tell new or edited
            ' contacts from loaded ones by RowState.
            DS_Contect.Tables(0).AcceptChanges()
            ' The second argument of 1 rebinds LstCont to the edited table instead of reloading it
            ' from the database.
            Set_Contect(, 1)
        Else
            MsgBox("Please Enter Valid Name")
            Me.txtContName.Focus()
        End If
        ' Cleared after the rebind, so clicking a contact fills the fields again.
        vbContUpd = False

    End Sub

    ''' <summary>
    ''' After confirmation, marks the selected contact with DORN 1. The view filter then drops it
    ''' from LstCont, but its row stays in DS_Contect and is part of the table passed to
    ''' Contect_Update on Save.
    ''' </summary>
    Private Sub cmdContCancle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdContCancle.Click
        Dim vnPos As Integer
        If MsgBox("Delete " + Me.LstCont.Text + " From Contect Person", MsgBoxStyle.YesNo, "Conformation") = MsgBoxResult.Yes Then
            Dim Cls_temp As New clsPartyInfo
            ' Joining with "" turns a Nothing SelectedValue into an empty name instead of failing.
            vnPos = Cls_temp.Get_contect_Present(DS_Contect.Tables(0), "" & Me.LstCont.SelectedValue)
            If vnPos <> -1 Then
                DS_Contect.Tables(0).Rows(vnPos).Item("DORN") = 1
            End If
        End If
    End Sub


    ''' <summary>
    ''' Shows the stored values of the contact chosen in LstCont, looked up by its name. This is
    ''' skipped while vbContUpd is set.
    ''' </summary>
    Private Sub LstCont_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LstCont.SelectedIndexChanged
        Dim vnPos As Integer

        If Not vbContUpd Then
            Dim Cls_temp As New clsPartyInfo
            vnPos = Cls_temp.Get_contect_Present(DS_Contect.Tables(0), "" & Me.LstCont.SelectedValue)

            If vnPos <> -1 Then
                Cont_Set_Field(DS_Contect.Tables(0).Rows(vnPos))
            End If
        End If
    End Sub

    ''' <summary>
    ''' Loads the contacts of party vnUCode from the database and unlocks the contact fields. The
    ''' Double is converted implicitly to the Integer parameter of Set_Contect.
    ''' </summary>
    Private Sub Set_Other_Detail(Optional ByVal vnUCode As Double = 0)

        Set_Contect(vnUCode)
        Cont_Enbale_Disable(1)
    End Sub

    ''' <summary>
    ''' F2 calls Party_Update in mode 2 with blank values inside its own committed transaction, then
    ''' reads the result from objParty. A pnPartyCode above 0 loads that party into the form in edit
    ''' mode. Any other value resets the form to add mode.
    ''' </summary>
    Private Sub frmPartyInformation_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F2 Then
            Dim conn As New GeneralConnection
            conn.cnn("OPEN")
            Dim transaction As SqlTransaction = conn.Business_conn.BeginTransaction()
            Dim objParty As New clsPartyInfo
            objParty.Party_Update(conn.Business_conn, transaction, 2, 0, "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", 0, 0, 0, "", "", 0, "", "")
            transaction.Commit()
            ' The connection is closed before the form is filled, since the fields come from
            ' objParty's properties.
            If (conn.Business_conn.State = ConnectionState.Open) Then
                conn.Business_conn.Close()
            End If
            If objParty.pnPartyCode > 0 Then
                vnPRT_CODE = objParty.pnPartyCode
                ADD_EDIT = True
                Set_Other_Detail(objParty.pnPartyCode)
                Me.TxtPartyName.Text = objParty.pcPartyName.Trim
                Me.TxtAdd1.Text = objParty.pcAdd1.Trim
                Me.txtAdd2.Text = objParty.pcAdd2.Trim
                Me.txtAdd3.Text = objParty.pcAdd3.Trim
                Me.txtCity.Text = objParty.pcCity.Trim
                Me.txtState.Text = objParty.pcState.Trim
                Me.txtPincode.Text = objParty.pcPinCode.Trim
                Me.txtNation.Text = objParty.pcNation.Trim
                Me.txtCST.Text = objParty.pcCST
                Me.txtSST.Text = objParty.pcSST
                Me.txtExcise.Text = objParty.pcExcis
                Me.txtEmail.Text = objParty.pcMail
                Me.txtWeb.Text = objParty.pcWeb
                Me.txtPho1.Text = objParty.pcPhO1
                Me.txtPhR1.Text = objParty.pcPhH1
                Me.txtFax1.Text = objParty.pcFax1
                Me.txtMob1.Text = objParty.pcMob1
                Me.Text = "Edit Party : " + objParty.pcPartyName.Trim
                Me.cmdSave.Text = "&Save"
            Else
                Refresh_form()
                ADD_EDIT = False
            End If
        End If

    End Sub

    ''' <summary>
    ''' Saves the party and its contacts. A missing or empty contact table first asks for
    ''' confirmation, and No moves to the contacts tab (index 1) and stops. The count includes
    ''' hidden rows, so a party whose contacts are all marked deleted passes without the question.
    ''' </summary>
    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        If Not (IsNothing(DS_Contect.Tables(0))) Then

            If DS_Contect.Tables(0).Rows.Count <= 0 Then
                If MsgBox("No Contact Person Define" & vbCrLf & " Without contact Person transction is Not Possible " & vbCrLf & "Want To Continue", MsgBoxStyle.YesNo, "Conformation") = MsgBoxResult.No Then
                    tabCollection.SelectedIndex = 1
                    Me.cmdContAdd.Focus()
                    Exit Sub
                End If
            End If
        Else
            If MsgBox("No Contact Person Define" & vbCrLf & " Without contact Person transction is Not Possible " & vbCrLf & "Want To Continue", MsgBoxStyle.YesNo, "Conformation") = MsgBoxResult.No Then
                tabCollection.SelectedIndex = 1
                Me.cmdContAdd.Focus()
                Exit Sub
            End If
        End If
        ' Every write below shares this connection and transaction. An exception thrown by any
        ' step therefore rolls back the party row, its extra columns and the contacts together.
        Dim conn As New GeneralConnection
        conn.cnn("OPEN")
        Dim transaction As SqlTransaction = conn.Business_conn.BeginTransaction()
        Try
            If Me.TxtPartyName.Text.Trim.Length > 0 Then


                Dim objParty As New clsPartyInfo
                ' Each assignment of cmdSave.Text in this form sets "&Save". Any other caption
                ' makes Save only reset the form, without writing.
                If Me.cmdSave.Text.Trim = "&Save" Then
                    If Not ADD_EDIT Then   'Add Code
                        ' Mode 0 with code 0 is used on the add path, and mode 1 with vnPRT_CODE
                        ' on the edit path. A False result becomes an exception so the catch rolls
                        ' everything back.
                        If Not objParty.Party_Update(conn.Business_conn, transaction, 0, 0, Me.TxtPartyName.Text.Trim(), _
                      Me.TxtAdd1.Text, Me.txtAdd2.Text, Me.txtAdd3.Text, Me.txtCity.Text, Me.txtState.Text, _
                      Me.txtNation.Text, Me.txtPincode.Text, Me.txtCST.Text, Me.txtSST.Text, Me.txtExcise.Text, _
                      Me.txtPho1.Text, "", Me.txtPhR1.Text, "", Me.txtMob1.Text, "", Me.txtFax1.Text & ",", 0, 0, 0, Me.txtWeb.Text, Me.txtEmail.Text, 0, "", "") Then
                            Throw New Exception("Party Updatation fail")
                        End If
                        Dim cmd As New SqlCommand
                        ' This must run after Party_Update in the same transaction, because the
                        ' new party code is read from objParty.pnPartyCode.
                        cmd.CommandText = "Update GenPartyInfo Set cComm=@cComm,cRange = @cRange,cVendorCode = @cVendorCode Where nPartyCode = " & objParty.pnPartyCode
                        cmd.Parameters.AddWithValue("@cComm", Me.txtComm.Text)
                        cmd.Parameters.AddWithValue("@cRange", Me.txtRange.Text)
                        cmd.Parameters.AddWithValue("@cVendorCode", Me.txtVendorCode.Text.Trim)
                        cmd.CommandType = CommandType.Text
                        cmd.Connection = conn.Business_conn
                        cmd.Transaction = transaction
                        cmd.ExecuteNonQuery()

                        ' The contacts are written under the new code. vnPRT_CODE keeps that code
                        ' until the Refresh_form after the commit resets it.
                        vnPRT_CODE = objParty.pnPartyCode
                        If Not objParty.Contect_Update(conn.Business_conn, transaction, 0, DS_Contect.Tables(0), vnPRT_CODE) Then
                            Throw New Exception("Party Updatation fail in Contact Update")
                        End If
                    Else           ' Edit Party Code
                        If Not objParty.Party_Update(conn.Business_conn, transaction, 1, vnPRT_CODE, Me.TxtPartyName.Text.Trim(), _
                      Me.TxtAdd1.Text, Me.txtAdd2.Text, Me.txtAdd3.Text, Me.txtCity.Text, Me.txtState.Text, _
                      Me.txtNation.Text, Me.txtPincode.Text, Me.txtCST.Text, Me.txtSST.Text, Me.txtExcise.Text, _
                      Me.txtPho1.Text, "", Me.txtPhR1.Text, "", Me.txtMob1.Text, "", Me.txtFax1.Text, 0, 0, 0, Me.txtWeb.Text, Me.txtEmail.Text, 0, "", "") Then
                            Throw New Exception("Party Updatation fail")
                        End If

                        Dim cmd As New SqlCommand
                        ' cComm, cRange and cVendorCode go through parameters, while the party
                        ' code is a number joined into the text.
                        cmd.CommandText = "Update GenPartyInfo Set cComm=@cComm,cRange = @cRange,cVendorCode = @cVendorCode Where nPartyCode = " & vnPRT_CODE
                        cmd.Parameters.AddWithValue("@cComm", Me.txtComm.Text)
                        cmd.Parameters.AddWithValue("@cRange", Me.txtRange.Text)
                        cmd.Parameters.AddWithValue("@cVendorCode", Me.txtVendorCode.Text.Trim)
                        cmd.CommandType = CommandType.Text
                        cmd.Connection = conn.Business_conn
                        cmd.Transaction = transaction
                        cmd.ExecuteNonQuery()

                        If Not objParty.Contect_Update(conn.Business_conn, transaction, 1, DS_Contect.Tables(0), vnPRT_CODE) Then
                            Throw New Exception("Party Updatation fail in Contact Updation")
                        End If
                    End If
                    ' Commit happens only after the party, extra columns and contacts have all
                    ' succeeded. The Refresh_form that follows reloads the party list, so the
                    ' saved name appears, and returns to add mode.
                    transaction.Commit()
                    MsgBox(Me.TxtPartyName.Text + " Save Successfully ")
                    Refresh_form()
                    cmdSave.Text = "&Save"
                Else
                    Refresh_form()
                    cmdSave.Text = "&Save"
                End If
            Else
                MsgBox("Please Enter Valid Value")
                Me.TxtPartyName.Focus()
                ' An empty name rolls back a transaction that has not written anything yet.
                transaction.Rollback()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            ' Shows the exception text, such as the messages thrown above when a clsPartyInfo call
            ' returns False.
            transaction.Rollback()
        Finally
            ' Runs on every path, so the connection opened for this save is closed even after a
            ' rollback.
            If (conn.Business_conn.State = ConnectionState.Open) Then
                conn.Business_conn.Close()
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Reloads all parties sorted by name into DT_List_Party. LstParty is rebound only when at
    ''' least one row came back, so with no parties the list keeps its earlier binding.
    ''' </summary>
    Private Sub Fill_Party_List()
        Dim vcStr As String
        DT_List_Party = New DataTable
        vcStr = "SELECT nPartyCode, cPartyName, cPartyAdd1, cPartyAdd2, cVendorCode ," & _
         "cPartyAdd3, cPartyCity FROM GenPartyInfo Order by cPartyName"

        Dim Call_Sp As New clsTestDataSet
        Call_Sp.call_datset(vcStr, " ", " ", 0)
        DT_List_Party = Call_Sp.TempDataset.Tables(0)
        If DT_List_Party.Rows.Count > 0 Then
            DV_List_Party = DT_List_Party.DefaultView
            With LstParty
                .DataSource = DV_List_Party
                .ValueMember = "nPartyCode"
                .DisplayMember = "cPartyName"
            End With
        End If

    End Sub


    Private Sub TxtPartyName_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtPartyName.GotFocus

    End Sub


    ''' <summary>
    ''' Incremental search: on a letter or digit key, walks DT_List_Party in name order and selects
    ''' in LstParty the first party whose name starts with the typed text, ignoring case and
    ''' surrounding spaces. For example, typing "ab" against "Aa", "Abc", "Abd" selects "Abc".
    ''' Chr(e.KeyValue) of Backspace or an arrow key is not a letter or digit, so those keys do not
    ''' move the selection.
    ''' </summary>
    Private Sub TxtPartyName_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtPartyName.KeyUp
        If Me.TxtPartyName.Text.Length > 0 Then
            If Char.IsLetterOrDigit(Chr(e.KeyValue)) Then
                Dim vnCnt As Double = 0
                Dim vnRow As Integer
                ' vnRow starts at 0 because a Visual Basic local Integer is initialised to 0.
                While vnRow <= (DT_List_Party.Rows.Count - 1)
                    ' Strings.Left returns the whole name when it is shorter than the typed text,
                    ' so short names compare without error.
                    If UCase(Strings.Left(DT_List_Party.Rows(vnRow)("cPartyName"), Me.TxtPartyName.Text.Trim.Length)) = UCase(Me.TxtPartyName.Text.Trim) Then
                        LstParty.SelectedIndex = LstParty.FindString(DT_List_Party.Rows(vnRow)("cPartyName"))
                        Exit While
                    End If
                    vnRow = vnRow + 1
                End While
            End If
        End If
    End Sub

    Private Sub LstParty_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LstParty.SelectedIndexChanged

    End Sub


    ''' <summary>
    ''' Opens the party selected in LstParty for editing. It sets vnPRT_CODE and edit mode, reloads
    ''' that party's contacts, then fills the fields from Get_PartyInfo and from a separate query
    ''' for cComm and cRange. Nothing happens when the party list is empty.
    ''' </summary>
    Private Sub Dbl_CLK()
        Dim lnCode As Double = 0

        Dim objParty As New clsPartyInfo
        If DT_List_Party.Rows.Count > 0 Then
            vnPRT_CODE = LstParty.SelectedValue
            ADD_EDIT = True
            Set_Other_Detail(LstParty.SelectedValue)
            objParty.Get_PartyInfo(LstParty.SelectedValue)

            Me.TxtPartyName.Text = objParty.pcPartyName.Trim
            Me.TxtAdd1.Text = objParty.pcAdd1.Trim
            Me.txtAdd2.Text = objParty.pcAdd2.Trim
            Me.txtAdd3.Text = objParty.pcAdd3.Trim
            ' Setting each combo index raises its SelectedIndexChanged, which copies the combo
            ' text into its text box. The text boxes are written again further down with the
            ' stored values, so a prefix match found by FindString does not replace them.
            Me.cmbState.SelectedIndex = Me.cmbState.FindString(objParty.pcState)
            Me.cmbCity.SelectedIndex = Me.cmbCity.FindString(objParty.pcCity)
            Me.cmbNation.SelectedIndex = Me.cmbNation.FindString(objParty.pcNation)
            Try
                ' This relies on the list being bound to the table's unsorted, unfiltered default
                ' view, so a list index equals a row index. If the cell cannot be assigned, for
                ' example a DBNull, the vendor code box is left blank.
                txtVendorCode.Text = ""
                txtVendorCode.Text = DT_List_Party.Rows(Me.LstParty.SelectedIndex).Item("cVendorCode")
            Catch ex As Exception

            End Try

            Me.txtCity.Text = objParty.pcCity.Trim
            Me.txtState.Text = objParty.pcState.Trim
            Me.txtPincode.Text = objParty.pcPinCode.Trim
            Me.txtNation.Text = objParty.pcNation.Trim
            Me.txtCST.Text = objParty.pcCST
            Me.txtSST.Text = objParty.pcSST
            Me.txtExcise.Text = objParty.pcExcis
            Me.txtEmail.Text = objParty.pcMail
            Me.txtWeb.Text = objParty.pcWeb
            Me.txtPho1.Text = objParty.pcPhO1
            Me.txtPhR1.Text = objParty.pcPhH1
            Me.txtFax1.Text = objParty.pcFax1
            Me.txtMob1.Text = objParty.pcMob1

            Dim Call_Sp As New clsTestDataSet
            ' isnull turns a missing cComm or cRange into '', so the Text assignments below never
            ' receive DBNull.
            If Call_Sp.call_datset("SELECT nPartyCode, cPartyName, isnull(cComm,'') as cComm, isnull(cRange,'') as cRange  FROM GenPartyInfo where nPartyCode = " & vnPRT_CODE, " ", " ", 0) Then
                If Call_Sp.TempDataset.Tables(0).Rows.Count > 0 Then
                    txtComm.Text = Call_Sp.TempDataset.Tables(0).Rows(0)("cComm")
                    txtRange.Text = Call_Sp.TempDataset.Tables(0).Rows(0)("cRange")
                End If
            End If
            Me.Text = "Edit Party : " + objParty.pcPartyName.Trim
            Me.TxtPartyName.Focus()
            Me.cmdSave.Text = "&Save"
        End If
    End Sub

    Private Sub LstParty_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles LstParty.DoubleClick
        ' Double-clicking a party opens it for editing, the same as answering Yes in the name
        ' box's validation.
        Dbl_CLK()
    End Sub

    Private Sub cmdNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNew.Click
        ' Discards any unsaved party or contact edits and returns to add mode with focus on the
        ' name.
        Refresh_form()
        Me.TxtPartyName.Focus()

    End Sub

    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Close()
    End Sub

    Private Sub frmPartyInformation_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        If isShowDilog Then
            Exit Sub

        End If
        ' Stores "55" in the form's Tag on each activation unless isShowDilog is set.
        Me.Tag = "55"
    End Sub

    Private Sub frmPartyInformation_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        If isShowDilog Then

            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Keeps txtCity in step with the city picked in the combo. It is skipped while the combo is
    ''' empty, so a cleared list does not blank the typed value.
    ''' </summary>
    Private Sub cmbCity_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbCity.SelectedIndexChanged
        If Me.cmbCity.Items.Count > 0 Then
            Me.txtCity.Text = Me.cmbCity.Text
        End If
    End Sub

    ''' <summary>
    ''' Same as the city handler, for the state combo and txtState.
    ''' </summary>
    Private Sub cmbState_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbState.SelectedIndexChanged
        If Me.cmbState.Items.Count > 0 Then
            Me.txtState.Text = Me.cmbState.Text
        End If
    End Sub

    ''' <summary>
    ''' Same as the city handler, for the nation combo and txtNation.
    ''' </summary>
    Private Sub cmbNation_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbNation.SelectedIndexChanged
        If Me.cmbNation.Items.Count > 0 Then
            Me.txtNation.Text = Me.cmbNation.Text
        End If
    End Sub
End Class
