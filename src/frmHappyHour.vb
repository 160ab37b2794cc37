''' <summary>
''' Lets the user list, add and edit the happy-hour discount offers held in the Gen_Happy table. On
''' load the table is filled with offers whose nActive is null or 0 and bound to the title combo.
''' The editors and the combo share the table through the form's currency manager for DssoDetail1
''' "Gen_Happy". New adds a row there. Save commits it, copies the picker values and the close flag
''' into the current row, sends every pending change through SqlDataAdapter1 and reloads. Cancel
''' discards the pending edit.
''' </summary>
Public Class frmHappyHour
    ''' <summary>
    ''' Turns the offer editors on or off together, while chkClose is enabled in either case.
    ''' </summary>
    Private Sub EnableDisable(ByVal vbED As Boolean)
        Try
            With Me
                txtTital.Enabled = vbED
                txtDisc.Enabled = vbED
                dtpFromDate.Enabled = vbED
                dtpToDate.Enabled = vbED
                dtpToTime.Enabled = vbED
                dtpFromTime.Enabled = vbED
                chkClose.Enabled = True

            End With
        Catch ex As Exception
            MsgBox(ex.Message(), , "ED Click")
        End Try
    End Sub

    Private Sub cmdNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNew.Click
        Try
            With Me
                EnableDisable(True)
                ' The combo is locked while a new row is pending, so choosing another offer cannot
                ' move the position off it; Save and Cancel unlock it.
                Me.cmbTital.Enabled = False
                ' A new offer starts dated now, so the date pickers bound to it have a date to show
                ' (Mono's binding throws on a DBNull date).
                For Each vcCol As String In New String() {"nFromDate", "nToDate", "nFromdateTime", "nToDateTime"}
                    Me.DssoDetail1.Gen_Happy.Columns(vcCol).DefaultValue = Now
                Next
                Me.BindingContext(Me.DssoDetail1, "Gen_Happy").AddNew()
                ' The row added by AddNew is not yet counted by the table, so Count is its index:
                ' with 3 offers loaded, the new row sits at position 3.
                Me.BindingContext(Me.DssoDetail1, "Gen_Happy").Position = DssoDetail1.Gen_Happy.Count
                txtTital.Focus()
                ' New stays off until Save or Cancel, so at most one added row is pending.
                Me.cmdNew.Enabled = False
            End With
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Fill_Happy()
        Try
            With Me
                Dim vcnn As New GeneralConnection

                vcnn.cnn("OPEN")

                ' Only offers with nActive null or 0 are loaded, in title order, so an offer
                ' closed on Save is left out on the next reload.
                Dim adp3 As New SqlClient.SqlDataAdapter("SELECT nHappyCode,nFromDate,nToDate, nFromdateTime,nToDateTime, nDiscCode,cTital,nDiscount,nActive FROM Gen_Happy  where isnull(nActive,0) = 0 Order by cTital", vcnn.Business_conn)

                DssoDetail1.Gen_Happy.Clear()

                Try
                    adp3.Fill(Me.DssoDetail1.Gen_Happy)
                Finally
                    ' The connection is closed even when Fill throws, and the outer Catch then
                    ' reports the error.
                    vcnn.Business_conn.Close()
                End Try


            End With
        Catch ex As Exception
            MsgBox(ex.Message(), , "Fill Happy")
        End Try
    End Sub

    Private Sub Refresh_Form()
        Try
            Me.DssoDetail1.Gen_Happy.Clear()
            Me.Fill_Happy()
        Catch ex As Exception
            MsgBox(ex.Message(), , "Refresh form")
        End Try
    End Sub
    Private Sub frmHappyHour_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Refresh_Form()
        ' The offers are listed from the table itself (Mono's combo does not follow "Gen_Happy.cTital"
        ' through the DataSet); choosing one moves the bound fields to it.
        cmbTital.DataSource = DssoDetail1.Gen_Happy
        cmbTital.DisplayMember = "cTital"
        cmbTital.ValueMember = "nHappyCode"
    End Sub

    Private Sub cmbTital_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbTital.SelectedIndexChanged
        ' Copies the combo's index into the form's position, since both lists show the same rows
        ' in the same order; -1, for an empty list, is skipped.
        If cmbTital.SelectedIndex >= 0 Then Me.BindingContext(Me.DssoDetail1, "Gen_Happy").Position = cmbTital.SelectedIndex
    End Sub

    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        Try

            With Me

                Write_Bound_Values(Me.BindingContext(Me.DssoDetail1, "Gen_Happy"))
                ' Commits the pending edit, including an added row, before the row is looked up by
                ' Position below.
                Me.BindingContext(Me.DssoDetail1, "Gen_Happy").EndCurrentEdit()

                ' The four date and time columns are set straight from the pickers on the
                ' committed row.
                Me.DssoDetail1.Gen_Happy(Me.BindingContext(Me.DssoDetail1, "Gen_Happy").Position).nFromDate = dtpFromDate.Value
                Me.DssoDetail1.Gen_Happy(Me.BindingContext(Me.DssoDetail1, "Gen_Happy").Position).nToDate = dtpToDate.Value

                Me.DssoDetail1.Gen_Happy(Me.BindingContext(Me.DssoDetail1, "Gen_Happy").Position).nFromdateTime = dtpFromTime.Value
                Me.DssoDetail1.Gen_Happy(Me.BindingContext(Me.DssoDetail1, "Gen_Happy").Position).nToDateTime = dtpToTime.Value

                ' A checked box sets nActive to 1, which the reload query excludes; an unchecked
                ' box leaves nActive as it was.
                If chkClose.Checked = True Then

                    Me.DssoDetail1.Gen_Happy(Me.BindingContext(Me.DssoDetail1, "Gen_Happy").Position).nActive = 1


                End If


                Dim vobjGeneralConnection As New GeneralConnection
                vobjGeneralConnection.cnn("OPEN")
                ' All four adapter commands use the same connection, so Update can insert, change
                ' and delete on it.
                SqlDataAdapter1.SelectCommand.Connection = vobjGeneralConnection.Business_conn
                SqlDataAdapter1.InsertCommand.Connection = vobjGeneralConnection.Business_conn
                SqlDataAdapter1.DeleteCommand.Connection = vobjGeneralConnection.Business_conn
                SqlDataAdapter1.UpdateCommand.Connection = vobjGeneralConnection.Business_conn

                Try
                    ' Update sends every added, changed or deleted row in the table, not only the
                    ' current one.
                    SqlDataAdapter1.Update(Me.DssoDetail1.Gen_Happy)
                Finally
                    vobjGeneralConnection.Business_conn.Close()
                End Try

                EnableDisable(False)

                Refresh_Form()

                Me.cmbTital.Enabled = True
                MsgBox("Updated")
                Me.cmdNew.Enabled = True

            End With
        Catch ex As Exception
            MsgBox(ex.Message(), , "Save Click")
        End Try
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Try
            With Me

                ' Drops the uncommitted changes of the current row; a row still pending from
                ' AddNew is removed.
                Me.BindingContext(Me.DssoDetail1, "Gen_Happy").CancelCurrentEdit()

                EnableDisable(False)
                Me.cmbTital.Enabled = True
                Me.cmdNew.Enabled = True
            End With
        Catch ex As Exception
            MsgBox(ex.Message(), , "Cancel")
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
