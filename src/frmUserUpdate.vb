Imports System.Data.SqlClient
Imports CompnayName.clsGeneral

Public Class frmUserUpdate
    ''' <summary>
    ''' Mode flag read by the Save handler. Edit sets it True, so existing rows are updated. New
    ''' sets it False, so the user row is inserted first and its returned code is copied into the
    ''' rights rows. It starts False.
    ''' </summary>
    Dim vbADDEDIT As Boolean = False

    Private Sub cmdExit_Click(sender As System.Object, e As System.EventArgs) Handles cmdExit.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Reloads the user list into Gen_TortaLioUser1 and the store list into GenSalesStore, then
    ''' returns the buttons to browse state. One connection serves both fills and is closed in
    ''' Finally, even when a fill fails.
    ''' </summary>
    Private Sub Refresh_form()
        Dim oCnn As GeneralConnection = Nothing
        Try
            cmbUser.Enabled = True
            Dim sqlAdp As SqlDataAdapter
            Dim sqlstr As String = "Select * from Gen_TortaLioUser Order by cUserName"

            oCnn = New GeneralConnection
            Call oCnn.cnn("OPEN")
            sqlAdp = New SqlDataAdapter(sqlstr, oCnn.Business_conn)
            ' Clear followed by AcceptChanges leaves the table empty with no pending changes, so
            ' rows from an earlier refresh don't remain beside the fresh ones.
            Me.DsUserDetail1.Gen_TortaLioUser1.Clear()
            Me.DsUserDetail1.Gen_TortaLioUser1.AcceptChanges()
            sqlAdp.Fill(Me.DsUserDetail1.Gen_TortaLioUser1)
            '-------------------------
            sqlstr = "Select * from GenSalesStore Order by cSellStoreName"
            sqlAdp = New SqlDataAdapter(sqlstr, oCnn.Business_conn)
            Me.DsUserDetail1.GenSalesStore.Clear()
            Me.DsUserDetail1.GenSalesStore.AcceptChanges()
            sqlAdp.Fill(Me.DsUserDetail1.GenSalesStore)
            ' The "-NA-" row with key 0 is added after the fill. This gives a store value of 0 a
            ' matching entry. The user query turns a null nStore into 0 through isnull.
            Me.DsUserDetail1.GenSalesStore.AddGenSalesStoreRow(0, "-NA-", 0, 1)

            grpUSerDetail.Enabled = False
            cmdSave.Enabled = False
            cmdNew.Enabled = True
            cmdEdit.Enabled = True
            cmdCancel.Enabled = False

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Refresh Form")
        Finally
            ' oCnn is checked for Nothing because an exception may occur before the connection
            ' object is assigned.
            If oCnn IsNot Nothing Then oCnn.cnn("CLS")
        End Try
    End Sub
    Private Sub frmUserUpdate_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Refresh_form()
    End Sub


    ''' <summary>
    ''' Loads the chosen user's single row into Gen_TortaLioUser, which is separate from the list
    ''' table Gen_TortaLioUser1. It also loads that user's rights, joined to menu names. The isnull
    ''' calls store 0 rather than null in nActive and nStore.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbUser.SelectedIndexChanged
        Dim oCnn As GeneralConnection = Nothing
        Try

            Dim sqlAdp As SqlDataAdapter
            Dim sSql As String = "SELECT nUserID, cUserName, cPassWord, " _
                & " isnull(nActive,0) as nActive, isnull(nStore,0) as nStore, " _
                & " nCompCode, nYcode FROM Gen_TortaLioUser where nUserID = @nUserID"
            oCnn = New GeneralConnection
            Call oCnn.cnn("OPEN")
            sqlAdp = New SqlDataAdapter(sSql, oCnn.Business_conn)
            sqlAdp.SelectCommand.Parameters.AddWithValue("@nUserID", Me.cmbUser.SelectedValue)
            Me.DsUserDetail1.Gen_TortaLioUser.Clear()
            Me.DsUserDetail1.Gen_TortaLioUser.AcceptChanges()
            sqlAdp.Fill(Me.DsUserDetail1.Gen_TortaLioUser)
            ' The store combo is positioned only when a row came back. With no row, it keeps its
            ' previous selection.
            If Me.DsUserDetail1.Gen_TortaLioUser.Count > 0 Then
                Me.cmbStore.SelectedValue = Me.DsUserDetail1.Gen_TortaLioUser(0).nStore
            End If

            sSql = "SELECT USR1.nUCode, USR1.nUserCode, USR1.cUserGroup, " _
                    & " USR1.nMenuNo, USR1.nA, MN1.cMenuName as cMenu," _
                    & " USR1.nUserRight, " _
                    & " MN1.cMenuName" _
                    & " FROM GenTortaLioUserRights AS USR1 " _
                    & " INNER JOIN GenCALDEZOMenu AS MN1 ON USR1.nMenuNo = " _
                    & " MN1.nMenuNo where USR1.nUserCode = @nUserCode"

            sqlAdp = New SqlDataAdapter(sSql, oCnn.Business_conn)
            ' Rights rows are matched on nUserCode, which holds the user's nUserID.
            sqlAdp.SelectCommand.Parameters.AddWithValue("@nUserCode", Me.cmbUser.SelectedValue.ToString)
            Me.DsUserDetail1.GenTortaLioUserRights.Clear()
            Me.DsUserDetail1.GenTortaLioUserRights.AcceptChanges()
            sqlAdp.Fill(Me.DsUserDetail1.GenTortaLioUserRights)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Select Change")
        Finally
            If oCnn IsNot Nothing Then oCnn.cnn("CLS")
        End Try
    End Sub

    ''' <summary>
    ''' Enters edit mode for the loaded user. Disabling cmbUser stops a selection change from
    ''' reloading the tables while they are being edited.
    ''' </summary>
    Private Sub cmdEdit_Click(sender As System.Object, e As System.EventArgs) Handles cmdEdit.Click
        Try
            vbADDEDIT = True
            grpUSerDetail.Enabled = True
            txtUserName.Focus()
            cmbUser.Enabled = False
            cmdSave.Enabled = True
            cmdCancel.Enabled = True
            cmdEdit.Enabled = False
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Edit")
        End Try
    End Sub
    ''' <summary>
    ''' Transaction for the save in progress. It is shared by both table adapters so that the user
    ''' row and the rights rows commit or roll back together.
    ''' </summary>
    Dim Trn As SqlTransaction
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles cmdSave.Click
        ' This stays 1 until Commit succeeds, so an exception raised after the commit does not try
        ' to roll back a committed transaction.
        Dim vnRollback As Integer = 1
        Dim oCnn As GeneralConnection

        oCnn = New GeneralConnection
        Call oCnn.cnn("OPEN")
        Trn = oCnn.Business_conn.BeginTransaction
        Try
            ' EndCurrentEdit pushes values still held in bound controls into the current DataRow;
            ' without it, Update would miss them.
            Me.BindingContext(Me.DsUserDetail1, "Gen_TortaLioUser").EndCurrentEdit()
            Me.BindingContext(Me.DsUserDetail1, "GenTortaLioUserRights").EndCurrentEdit()

            '------
            If chkActive.Checked = True Then
                ' Only the first row is written. The Count check avoids an index error when no
                ' user row is loaded.
                If Me.DsUserDetail1.Gen_TortaLioUser.Count > 0 Then
                    Me.DsUserDetail1.Gen_TortaLioUser(0).nActive = 1
                    Me.DsUserDetail1.Gen_TortaLioUser(0).nStore = Me.cmbStore.SelectedValue
                End If
            Else
                If Me.DsUserDetail1.Gen_TortaLioUser.Count > 0 Then
                    Me.DsUserDetail1.Gen_TortaLioUser(0).nActive = 0
                    Me.DsUserDetail1.Gen_TortaLioUser(0).nStore = Me.cmbStore.SelectedValue
                End If
            End If

            '------
            Me.Gen_TortaLioUserTableAdapter1.Connection = oCnn.Business_conn
            Me.Gen_TortaLioUserTableAdapter1.Transaction = Trn
            Me.GenTortaLioUserRightsTableAdapter1.Connection = oCnn.Business_conn
            Me.GenTortaLioUserRightsTableAdapter1.Transaction = Trn
            ' In edit mode the user row and its rights rows already hold their keys, so both
            ' tables are updated directly.
            If vbADDEDIT = True Then
                Me.Gen_TortaLioUserTableAdapter1.Update(Me.DsUserDetail1.Gen_TortaLioUser)
                Me.GenTortaLioUserRightsTableAdapter1.Update(Me.DsUserDetail1.GenTortaLioUserRights)
            Else
                ' In new mode the user row is inserted first. Its InsertCommand's @vnOut output
                ' parameter is then read as the new user's code.
                Me.Gen_TortaLioUserTableAdapter1.Update(Me.DsUserDetail1.Gen_TortaLioUser)
                Dim vnUserCode As Long = 0
                vnUserCode = Me.Gen_TortaLioUserTableAdapter1.Adapter.InsertCommand.Parameters("@vnOut").Value
                Dim ii As Long
                ' Every rights row was created in cmdNew_Click with nUserCode 0 and gets the new
                ' code here before insert. If @vnOut returns 57, each row gets nUserCode 57.
                For ii = 0 To Me.DsUserDetail1.GenTortaLioUserRights.Count - 1
                    Me.DsUserDetail1.GenTortaLioUserRights(ii).nUserCode = vnUserCode
                Next
                Me.GenTortaLioUserRightsTableAdapter1.Update(Me.DsUserDetail1.GenTortaLioUserRights)
            End If
            Trn.Commit()
            vnRollback = 0
            MsgBox("Updated")
            ' Refresh_form opens its own connection and handles its own errors, so it can run
            ' after the commit.
            Call Refresh_form()
        Catch ex As Exception
            If vnRollback = 1 Then
                Trn.Rollback()
            End If
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Save Click")
        Finally
            ' Runs whether the save committed or failed: the transaction is disposed and the
            ' connection closed.
            If Trn IsNot Nothing Then Trn.Dispose()
            oCnn.cnn("CLS")
        End Try
    End Sub

    Private Sub cmdCancel_Click(sender As System.Object, e As System.EventArgs) Handles cmdCancel.Click
        Try
            ' CancelCurrentEdit discards only the uncommitted edit of each table's current row.
            ' Rows changed earlier keep their changes until the next reload.
            Me.BindingContext(Me.DsUserDetail1, "Gen_TortaLioUser").CancelCurrentEdit()
            Me.BindingContext(Me.DsUserDetail1, "GenTortaLioUserRights").CancelCurrentEdit()

            grpUSerDetail.Enabled = False
            cmdSave.Enabled = False
            cmdNew.Enabled = True
            cmdEdit.Enabled = True
            cmdCancel.Enabled = False
            cmbUser.Focus()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Cancel")
        End Try
    End Sub


    ''' <summary>
    ''' Prepares a blank user. The user table is emptied and a new row is added through the binding
    ''' context, so the bound controls fill it. The rights table gets one row per menu.
    ''' </summary>
    Private Sub cmdNew_Click(sender As System.Object, e As System.EventArgs) Handles cmdNew.Click
        Dim oCnn As GeneralConnection = Nothing
        Try
            vbADDEDIT = False
            Me.DsUserDetail1.Gen_TortaLioUser.Clear()
            Me.DsUserDetail1.Gen_TortaLioUser.AcceptChanges()
            Me.BindingContext(Me.DsUserDetail1, "Gen_TortaLioUser").AddNew()

            oCnn = New GeneralConnection
            Call oCnn.cnn("OPEN")

            Dim sqlAdp As SqlDataAdapter
            Dim sSql As String = "SELECT 0 as nUCode, 0 as nUserCode, " _
                & " '' as cUserGroup, MN1.nMenuNo, 0 as nA, MN1.cMenuName as cMenu, " _
                & " MN1.cMenuName" _
                & " FROM    GenCALDEZOMenu AS MN1 " _
                & " Order by MN1.cMenuName "

            sqlAdp = New SqlDataAdapter(sSql, oCnn.Business_conn)
            Me.DsUserDetail1.GenTortaLioUserRights.Clear()
            Me.DsUserDetail1.GenTortaLioUserRights.AcceptChanges()
            ' Rows come from clsTestDataSet's TempDataset, and only when call_datset returns True.
            ' On False the rights table stays empty.
            Dim datS As New clsTestDataSet
            If datS.call_datset(sSql, " ", " ", 0) = True Then
                Dim vnI As Integer = 0
                For vnI = 0 To datS.TempDataset.Tables(0).Rows.Count - 1
                    ' Each menu becomes a rights row with its nMenuNo and cMenu, zero codes and a
                    ' blank group. Its nUserCode is replaced at save once the user's code is
                    ' known.
                    Me.DsUserDetail1.GenTortaLioUserRights.AddGenTortaLioUserRightsRow(0, 0, "", datS.TempDataset.Tables(0).Rows(vnI).Item("nMenuNo"), 0, datS.TempDataset.Tables(0).Rows(vnI).Item("cMenu"))
                Next
            End If

            ' Same button state as edit mode, with New also disabled until Save or Cancel.
            txtUserName.Focus()
            grpUSerDetail.Enabled = True
            cmdEdit.Enabled = False
            cmdNew.Enabled = False
            cmdSave.Enabled = True
            cmdCancel.Enabled = True
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "New Click")
        Finally
            If oCnn IsNot Nothing Then oCnn.cnn("CLS")
        End Try

    End Sub
End Class
