' Lets the user pick an item by first picking its group. On load, Refresh_form has Fill_Group read
' the groups through Fill_Adp into DssoDetail1.GenAGItemPrimary, and Fill_Button then shows one of
' the 36 fixed buttons per group row, storing the group code in the button's Tag. A button click
' passes that Tag to call_item, which opens frmSelectItem modally for the group, copies the chosen
' code and name into the public fields and closes this form. Callers read those fields after this
' form closes.
Imports System.Data.SqlClient
Public Class frmSelectItemGroup
    ''' <summary>
    ''' pnItCode and pcItName hold the result copied back from frmSelectItem; they keep 0 and "" if
    ''' the form closes without a group button being clicked.
    ''' </summary>
    Public pnItCode As Double = 0
    Public pcItName As String = ""
    Public pbValid As Boolean = False

    ''' <summary>
    ''' Runs the query Str and loads its rows into table cTableName of DssoDetail1; any failure is
    ''' only shown in a message box and swallowed, so the caller goes on with whatever rows the
    ''' table already holds.
    ''' </summary>
    Private Sub Fill_Adp(ByVal Str As String, ByVal cTableName As String)
        Try
            Dim NewConnection As New GeneralConnection
            NewConnection.cnn("OPEN")

            Dim Newadp As New SqlDataAdapter(Str, NewConnection.Business_conn)
            Try
                ' Fill adds rows to the table rather than replacing them, so callers must clear
                ' the table first to avoid duplicates.
                Newadp.Fill(DssoDetail1, cTableName)
            Finally
                ' The Finally closes the adapter's connection, which is Business_conn opened
                ' above, even when Fill throws.
                Newadp.SelectCommand.Connection.Close()
            End Try
        Catch ex As Exception
            MsgBox(ex.Message, , "Fill_Adp")
        End Try
    End Sub

    Private Sub Fill_Group()
        Try
            Dim str As String = clsAllString.Get_ItemGroup
            ' Clearing before filling keeps a repeated refresh from piling up duplicate group
            ' rows, because Fill only adds.
            DssoDetail1.GenAGItemPrimary.Clear()
            Fill_Adp(str, DssoDetail1.GenAGItemPrimary.TableName)
        Catch ex As Exception
            MsgBox(ex.Message, , "Fill Group")
        End Try
    End Sub

    ''' <summary>
    ''' Depends on Fill_Group having run first, since the buttons are built from the rows currently
    ''' in GenAGItemPrimary.
    ''' </summary>
    Private Sub Fill_Button()
        Try
            Dim myButton As New Button

            ' Every button is hidden and disabled first, so a button left over from an earlier,
            ' larger group list does not stay visible.
            For i As Integer = 1 To 36
                ' The keyed lookup on Controls ignores case, so cmdgrp5 and cmdgrp30 are found
                ' too; a button that is not directly on the form returns Nothing and ends up in
                ' the Catch.
                myButton = Me.Controls("cmdGrp" & i)
                myButton.Enabled = False
                myButton.Visible = False
            Next

            ' Row i goes to button i + 1. With 5 groups, rows 0 to 4 fill cmdGrp1 to cmdGrp5, and
            ' at i = 5 the test 5 <= 5 exits. With 40 groups, only the first 36 get a button.
            For i As Integer = 0 To 35
                If DssoDetail1.GenAGItemPrimary.Count <= i Then
                    Exit For
                Else
                    myButton = Me.Controls("cmdGrp" & (i + 1))
                    myButton.Enabled = True
                    myButton.Visible = True
                    myButton.Text = DssoDetail1.GenAGItemPrimary(i).cItPrimary
                    ' The Tag holds the group code as an Object, and the click handlers pass it on
                    ' unchanged.
                    myButton.Tag = DssoDetail1.GenAGItemPrimary(i).nItPrimaryCode
                End If
            Next
        Catch ex As Exception
            MsgBox(ex.Message, , "Fill Button")
        End Try
    End Sub

    Private Sub Refresh_form()
        Try
            Fill_Group()
            Fill_Button()
        Catch ex As Exception
            MsgBox(ex.Message, , "Refresh Form")
        End Try
    End Sub

    ''' <summary>
    ''' vnGrpCode has no declared type, so it takes the button's Tag object as it is.
    ''' </summary>
    Private Sub call_item(ByVal vnGrpCode)
        Try
            Dim fSelect As New frmSelectItem
            fSelect.pnGrpCode = vnGrpCode
            ' ShowDialog blocks until frmSelectItem closes, so the fields read next hold the
            ' values it left.
            fSelect.ShowDialog()
            ' These fields are copied before Dispose releases the child form.
            pnItCode = fSelect.pnItCode
            pcItName = fSelect.pcItName
            fSelect.Dispose()
            ' This form closes after any group click, whether or not an item was chosen, and the
            ' caller then sees frmSelectItem's values.
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message, , "Select Item")
        End Try
    End Sub

    ''' <summary>
    ''' The group list and buttons are rebuilt from the database each time the form loads.
    ''' </summary>
    Private Sub frmSelectItemGroup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Refresh_form()
    End Sub


    ''' <summary>
    ''' Each button handler follows the same pattern and sends its Tag to call_item. A hidden,
    ''' disabled button cannot be clicked, so only buttons that Fill_Button filled ever reach
    ''' call_item.
    ''' </summary>
    Private Sub cmdGrp1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrp1.Click
        call_item(cmdGrp1.Tag)
    End Sub

    Private Sub cmdGrp2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrp2.Click
        call_item(cmdGrp2.Tag)
    End Sub

    Private Sub cmdGrp3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrp3.Click
        call_item(cmdGrp3.Tag)
    End Sub

    Private Sub cmdGrp4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrp4.Click
        call_item(cmdGrp4.Tag)
    End Sub

    Private Sub cmdgrp5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdgrp5.Click
        call_item(cmdgrp5.Tag)
    End Sub

    Private Sub cmdGrp6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrp6.Click
        call_item(cmdGrp6.Tag)
    End Sub

    Private Sub cmdGrp7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrp7.Click
        call_item(cmdGrp7.Tag)
    End Sub

    Private Sub cmdGrp8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrp8.Click
        call_item(cmdGrp8.Tag)
    End Sub

    Private Sub cmdGrp9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrp9.Click
        call_item(cmdGrp9.Tag)
    End Sub

    Private Sub cmdGrp10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrp10.Click
        call_item(cmdGrp10.Tag)
    End Sub

    Private Sub cmdGrp11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrp11.Click
        call_item(cmdGrp11.Tag)
    End Sub

    Private Sub cmdGrp12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrp12.Click
        call_item(cmdGrp12.Tag)
    End Sub

    Private Sub cmdGrp13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrp13.Click
        call_item(cmdGrp13.Tag)
    End Sub

    Private Sub cmdGrp14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrp14.Click
        call_item(cmdGrp14.Tag)
    End Sub

    Private Sub cmdGrp15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrp15.Click
        call_item(cmdGrp15.Tag)
    End Sub

    Private Sub cmdGrp16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrp16.Click
        call_item(cmdGrp16.Tag)
    End Sub

    Private Sub cmdGrp17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrp17.Click
        call_item(cmdGrp17.Tag)
    End Sub

    Private Sub cmdGrp18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrp18.Click
        call_item(cmdGrp18.Tag)
    End Sub

    Private Sub cmdGrp19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrp19.Click
        call_item(cmdGrp19.Tag)
    End Sub

    Private Sub cmdGrp20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrp20.Click
        call_item(cmdGrp20.Tag)
    End Sub

    Private Sub cmdGrp21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrp21.Click
        call_item(cmdGrp21.Tag)
    End Sub

    Private Sub cmdGrp22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrp22.Click
        call_item(cmdGrp22.Tag)
    End Sub

    Private Sub cmdGrp23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrp23.Click
        call_item(cmdGrp23.Tag)
    End Sub

    Private Sub cmdGrp24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrp24.Click
        call_item(cmdGrp24.Tag)
    End Sub

    Private Sub cmdGrp25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrp25.Click
        call_item(cmdGrp25.Tag)
    End Sub

    Private Sub cmdGrp26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrp26.Click
        call_item(cmdGrp26.Tag)
    End Sub

    Private Sub cmdGrp27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrp27.Click
        call_item(cmdGrp27.Tag)
    End Sub

    Private Sub cmdGrp28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrp28.Click
        call_item(cmdGrp28.Tag)
    End Sub

    Private Sub cmdGrp29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrp29.Click
        call_item(cmdGrp29.Tag)
    End Sub

    Private Sub cmdgrp30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdgrp30.Click
        call_item(cmdgrp30.Tag)
    End Sub

    Private Sub cmdGrp31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrp31.Click
        call_item(cmdGrp31.Tag)
    End Sub

    Private Sub cmdGrp32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrp32.Click
        call_item(cmdGrp32.Tag)
    End Sub

    Private Sub cmdGrp33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrp33.Click
        call_item(cmdGrp33.Tag)
    End Sub

    Private Sub cmdGrp34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrp34.Click
        call_item(cmdGrp34.Tag)
    End Sub

    Private Sub cmdGrp35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrp35.Click
        call_item(cmdGrp35.Tag)
    End Sub

    ''' <summary>
    ''' cmdGrp36 is shown only when at least 36 group rows were loaded.
    ''' </summary>
    Private Sub cmdGrp36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrp36.Click
        call_item(cmdGrp36.Tag)
    End Sub
End Class
