''' <summary>
''' A touch-screen picker form that loads the items of group pnGrpCode into the GenAGItemMaster
''' table of DssoDetail1 and pages them across 36 buttons named cmdGrp1 to cmdGrp36. The Tag of
''' cmdNext holds the first row of the next page and the Tag of cmdPrev holds the first row of the
''' page on screen. Tapping an item stores its code and name in pnItCode and pcItName and resets the
''' quantity to 1. The numeric pad, clear, plus and minus keys then edit txtQty. Button2 closes with
''' pbValid True and Button1 closes with it False, so the caller reads these public fields after the
''' form closes and must set pnGrpCode before the form loads.
''' </summary>
Public Class frmSelectItem
    'To be Set
    Public pnItCode As Double = 0
    Public pcItName As String = ""
    ''' <summary>
    ''' Set True only by Button2 and False by Button1, so it tells the caller which of the two
    ''' closed the form.
    ''' </summary>
    Public pbValid As Boolean = False
    ''' <summary>
    ''' Read once by Fill_Group during Load, where it is passed as the first argument to
    ''' clsAllString.Get_AllItemMaster, so changing it after the form has loaded has no effect.
    ''' </summary>
    Public pnGrpCode As Double = 0

    'Private Fill_Adp Function
    '***************************
    Private Sub Fill_Adp(ByVal Str As String, ByVal cTableName As String)
        ' Runs the query text Str against the business connection of a new GeneralConnection and
        ' loads the result into table cTableName of DssoDetail1; the connection is opened with
        ' "OPEN" and closed with "CLS".
        Dim gcn As GeneralConnection
        Dim Adp As SqlClient.SqlDataAdapter

        Try
            'Open Business Connection
            gcn = New GeneralConnection
            gcn.cnn("OPEN")

            'Fill Master Table
            Adp = New SqlClient.SqlDataAdapter(Str, gcn.Business_conn)
            ' Fill adds rows to whatever the table already holds, which is why Fill_Group clears
            ' the table before calling here.
            Adp.Fill(DssoDetail1, cTableName)
            gcn.cnn("CLS")

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Fill_Adp")
        End Try

    End Sub

    'Private Fill_Group
    '*********************
    Private Sub Fill_Group()
        Dim Str As String
        Try
            'Fill Master Table
            Str = clsAllString.Get_AllItemMaster(pnGrpCode, 0)
            ' Clearing first leaves the table with only the rows of this query, so the row indexes
            ' used for paging start at 0.
            DssoDetail1.GenAGItemMaster.Clear()
            Fill_Adp(Str, DssoDetail1.GenAGItemMaster.TableName)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Fill Group")
        End Try
    End Sub

    'Private Fill_Button
    '***********************
    Private Sub Fill_Button()
        ' Shows the page that starts at row cmdNext.Tag, then moves both Tags on by one page.
        ' Under late binding a Tag that was never set counts as 0, so the first call starts at row
        ' 0.
        Dim i As Integer
        Dim cmd1 As New Button
        Dim x, y As Integer

        Try
            'Up to which Time
            'If Button Next is past over the number of Rows, Quite
            If cmdNext.Tag > 0 AndAlso cmdNext.Tag >= DssoDetail1.GenAGItemMaster.Count Then Exit Sub

            'Disable All Controls
            For y = 1 To 36
                cmd1 = CType(Me.Controls.Item("cmdGrp" & y), Button)
                cmd1.Enabled = False
                cmd1.Visible = False
            Next

            'Enable required by reading from Data Table
            x = 0
            ' Row i goes to button x+1. Example: at offset 36 with 50 rows, rows 36 to 49 fill
            ' cmdGrp1 to cmdGrp14, and the loop stops at row 50.
            For i = cmdNext.Tag To cmdNext.Tag + 35
                If DssoDetail1.GenAGItemMaster.Count <= i Then
                    Exit For
                Else
                    cmd1 = CType(Me.Controls.Item("cmdGrp" & x + 1), Button)
                    cmd1.Enabled = True
                    cmd1.Visible = True
                    cmd1.Font = New Font("Arial", 9, FontStyle.Regular)
                    cmd1.Text = DssoDetail1.GenAGItemMaster(i).cItName
                    ' The item code rides in the button's Tag and comes back through the cmdGrp
                    ' handlers as Click1's vnTag.
                    cmd1.Tag = DssoDetail1.GenAGItemMaster(i).nItCode
                    x = x + 1
                End If
            Next i

            'Reset the Tag of Next and Previous
            cmdPrev.Tag = IIf(cmdNext.Tag <> 0, cmdNext.Tag, 0)
            cmdNext.Tag = cmdNext.Tag + 36

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Fill Button")
        End Try
    End Sub

    'Private update_text Function
    '*********************************
    Private Sub Update_text(ByVal vcQty As String)
        ' Appends the given text to the quantity as typed characters rather than adding numbers.
        ' With "1" in the box, a tap on 2 gives "12".
        Try
            Me.txtQty.Text = Me.txtQty.Text & vcQty.ToString

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "")
        End Try
    End Sub

    'Numeric Pad
    '****************
    'Each Digit
    Private Sub cmd1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd1.Click
        ' Each pad key passes its own caption, so the digit entered is whatever the button
        ' displays.
        Update_text(cmd1.Text)
    End Sub
    Private Sub cmd2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd2.Click
        Update_text(cmd2.Text)
    End Sub
    Private Sub cmd3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd3.Click
        Update_text(cmd3.Text)
    End Sub
    Private Sub cmd4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd4.Click
        Update_text(cmd4.Text)
    End Sub

    Private Sub cmd5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd5.Click
        Update_text(cmd5.Text)
    End Sub

    Private Sub cmd6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd6.Click
        Update_text(cmd6.Text)
    End Sub

    Private Sub cmd7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd7.Click
        Update_text(cmd7.Text)
    End Sub

    Private Sub cmd8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd8.Click
        Update_text(cmd8.Text)
    End Sub

    Private Sub cmd9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd9.Click
        Update_text(cmd9.Text)
    End Sub
    Private Sub cmd0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd0.Click
        Update_text(cmd0.Text)
    End Sub

    ''' <summary>
    ''' Removes the last character of the quantity, or shows a message when the box is already
    ''' empty.
    ''' </summary>
    Private Sub cmdClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClear.Click
        Try
            'Remove a character From Qty
            If txtQty.Text.Trim.Length > 0 Then
                ' Keeps the first Trim.Length-1 characters of the text, so "12" becomes "1" and
                ' "5" becomes an empty string.
                txtQty.Text = txtQty.Text.Substring(0, txtQty.Text.Trim.Length - 1)
            Else
                MsgBox("Nothing")
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    '********************************************

    'Private Refresh_form
    '*************************
    Private Sub Refresh_form()
        ' Fill_Group must run before Fill_Button because the buttons are built from the rows it
        ' loads.
        Try
            'Fill All the Buttons
            Me.Fill_Group()
            Me.Fill_Button()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Refresh Form")
        End Try
    End Sub
    'On_Load
    '***********
    Private Sub frmSelectItem_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        'Updated Process to Refresh
        Me.Refresh_form()
    End Sub

    'Private Click Function
    '*****************************
    Private Sub Click1(ByVal vnTag As Double, ByVal vcName1 As String)
        ' Records the tapped item as the form's result and shows its name in both labels.
        ' Resetting the quantity to "1" means pad digits tapped afterwards append to that 1, so
        ' tapping 5 gives "15".
        Try
            'Set The Returning Value
            pnItCode = vnTag
            pcItName = vcName1
            Label1.Text = vcName1
            Label2.Text = vcName1
            txtQty.Text = "1"

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, " Click of " & vnTag)
        End Try
    End Sub

    Private Sub cmdGrp1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrp1.Click
        ' Each cmdGrp handler forwards its own Tag and Text. Hidden, disabled buttons cannot be
        ' clicked, so only buttons filled by a paging pass reach Click1.
        Click1(cmdGrp1.Tag, cmdGrp1.Text)
    End Sub

    Private Sub cmdGrp2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrp2.Click
        Click1(cmdGrp2.Tag, cmdGrp2.Text)
    End Sub

    Private Sub cmdGrp3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrp3.Click
        Click1(cmdGrp3.Tag, cmdGrp3.Text)
    End Sub

    Private Sub cmdGrp4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrp4.Click
        Click1(cmdGrp4.Tag, cmdGrp4.Text)
    End Sub

    Private Sub cmdgrp5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdgrp5.Click
        Click1(cmdgrp5.Tag, cmdgrp5.Text)
    End Sub

    Private Sub cmdGrp6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrp6.Click
        Click1(cmdGrp6.Tag, cmdGrp6.Text)
    End Sub

    Private Sub cmdGrp7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrp7.Click
        Click1(cmdGrp7.Tag, cmdGrp7.Text)
    End Sub

    Private Sub cmdGrp8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrp8.Click
        Click1(cmdGrp8.Tag, cmdGrp8.Text)
    End Sub

    Private Sub cmdGrp9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrp9.Click
        Click1(cmdGrp9.Tag, cmdGrp9.Text)
    End Sub

    Private Sub cmdGrp10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrp10.Click
        Click1(cmdGrp10.Tag, cmdGrp10.Text)
    End Sub

    Private Sub cmdGrp11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrp11.Click
        Click1(cmdGrp11.Tag, cmdGrp11.Text)
    End Sub

    Private Sub cmdGrp12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrp12.Click
        Click1(cmdGrp12.Tag, cmdGrp12.Text)
    End Sub

    Private Sub cmdGrp13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrp13.Click
        Click1(cmdGrp13.Tag, cmdGrp13.Text)
    End Sub

    Private Sub cmdGrp14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrp14.Click
        Click1(cmdGrp14.Tag, cmdGrp14.Text)
    End Sub

    Private Sub cmdGrp15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrp15.Click
        Click1(cmdGrp15.Tag, cmdGrp15.Text)
    End Sub

    Private Sub cmdGrp16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrp16.Click
        Click1(cmdGrp16.Tag, cmdGrp16.Text)
    End Sub

    Private Sub cmdGrp17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrp17.Click
        Click1(cmdGrp17.Tag, cmdGrp17.Text)
    End Sub

    Private Sub cmdGrp18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrp18.Click
        Click1(cmdGrp18.Tag, cmdGrp18.Text)
    End Sub

    Private Sub cmdGrp19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrp19.Click
        Click1(cmdGrp19.Tag, cmdGrp19.Text)
    End Sub

    Private Sub cmdGrp20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrp20.Click
        Click1(cmdGrp20.Tag, cmdGrp20.Text)
    End Sub

    Private Sub cmdGrp21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrp21.Click
        Click1(cmdGrp21.Tag, cmdGrp21.Text)
    End Sub

    Private Sub cmdGrp22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrp22.Click
        Click1(cmdGrp22.Tag, cmdGrp22.Text)
    End Sub

    Private Sub cmdGrp23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrp23.Click
        Click1(cmdGrp23.Tag, cmdGrp23.Text)
    End Sub

    Private Sub cmdGrp24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrp24.Click
        Click1(cmdGrp24.Tag, cmdGrp24.Text)
    End Sub

    Private Sub cmdGrp25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrp25.Click
        Click1(cmdGrp25.Tag, cmdGrp25.Text)
    End Sub
    Private Sub cmdGrp26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrp26.Click
        Click1(cmdGrp26.Tag, cmdGrp26.Text)
    End Sub

    Private Sub cmdGrp27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrp27.Click
        Click1(cmdGrp27.Tag, cmdGrp27.Text)
    End Sub

    Private Sub cmdGrp28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrp28.Click
        Click1(cmdGrp28.Tag, cmdGrp28.Text)
    End Sub

    Private Sub cmdGrp29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrp29.Click
        Click1(cmdGrp29.Tag, cmdGrp29.Text)
    End Sub

    Private Sub cmdgrp30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdgrp30.Click
        Click1(cmdgrp30.Tag, cmdgrp30.Text)
    End Sub

    Private Sub cmdGrp31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrp31.Click
        Click1(cmdGrp31.Tag, cmdGrp31.Text)
    End Sub

    Private Sub cmdGrp32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrp32.Click
        Click1(cmdGrp32.Tag, cmdGrp32.Text)
    End Sub

    Private Sub cmdGrp33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrp33.Click
        Click1(cmdGrp33.Tag, cmdGrp33.Text)
    End Sub

    Private Sub cmdGrp34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrp34.Click
        Click1(cmdGrp34.Tag, cmdGrp34.Text)
    End Sub

    Private Sub cmdGrp35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrp35.Click
        Click1(cmdGrp35.Tag, cmdGrp35.Text)
    End Sub

    Private Sub cmdGrp36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrp36.Click
        Click1(cmdGrp36.Tag, cmdGrp36.Text)
    End Sub
    '************************************************

    'Private Button Click_perform Exit Process
    '**********************************************
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Closes with pbValid False, but leaves pnItCode and pcItName as set by any earlier tap.
        pbValid = False
        Me.Close()
    End Sub

    'Private cmdNext and cmdPrev Click
    '************************************
    Private Sub cmdNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNext.Click
        ' Fill_Button reads and advances the Tags itself, so Next needs no other state.
        Try
            'Next Function
            Me.Fill_Button()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Next Button")
        End Try
    End Sub

    ''' <summary>
    ''' Mirrors Fill_Button in the other direction, redrawing the 36 rows that end just before
    ''' cmdPrev.Tag and stepping both Tags back one page.
    ''' </summary>
    Private Sub cmdPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrev.Click
        Dim i As Integer
        Dim cmd1 As New Button
        Dim x, y As Integer

        Try
            'Up to which Time
            'If Button Previous is at the first Row, Quit
            If cmdPrev.Tag = 0 Then Exit Sub

            'Disable All Controls
            cmd1 = New Button
            ' As in Fill_Button, every item button is hidden before the earlier page is redrawn.
            For y = 1 To 36
                cmd1 = CType(Me.Controls.Item("cmdGrp" & y), Button)
                cmd1.Enabled = False
                cmd1.Visible = False
            Next

            'Enable required by reading from Data Table
            x = 0
            ' Walks back 36 rows from cmdPrev.Tag. With Prev at 36 this
            ' redraws rows 0 to 35.
            For i = cmdPrev.Tag - 36 To cmdPrev.Tag - 36 + 35
                If DssoDetail1.GenAGItemMaster.Count <= i Then
                    Exit For
                Else
                    cmd1 = CType(Me.Controls.Item("cmdGrp" & x + 1), Button)
                    cmd1.Enabled = True
                    cmd1.Visible = True
                    cmd1.Font = New Font("Arial", 8, FontStyle.Regular)
                    cmd1.Text = DssoDetail1.GenAGItemMaster(i).cItName
                    cmd1.Tag = DssoDetail1.GenAGItemMaster(i).nItCode
                    x = x + 1
                End If
            Next i

            'Reset the Tag of Next and Previous
            cmdNext.Tag = cmdPrev.Tag
            ' Uses cmdPrev.Tag before it changes, so with Prev at 36 Next becomes 36 and Prev
            ' returns to 0. At 0 the guard above ignores further Previous taps.
            cmdPrev.Tag = cmdPrev.Tag - 36

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Fill Button")
        End Try
    End Sub

    'Private Plus and Minus Process
    '*********************************
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPlus1.Click
        Try
            ' An empty box counts as 0, so Plus gives 1. Otherwise the late-bound String + Integer
            ' is numeric, so "7" becomes 8. Text that is not a number throws and is reported by
            ' the Catch.
            txtQty.Text = IIf(txtQty.Text.Trim.Length > 0, txtQty.Text, 0) + 1
        Catch ex As Exception
            MsgBox("Plus One")
        End Try
    End Sub
    Private Sub cmdMinus1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMinus1.Click
        Try
            If txtQty.Text.Trim.Length > 0 Then
                ' The decrement only happens above 1, so Minus never takes the quantity below 1.
                ' "1" stays "1" and an empty box stays empty.
                If Val(txtQty.Text.Trim) > 1 Then
                    ' The outer check has already ruled out an empty box, so the IIf always yields
                    ' the text, and "5" minus 1 gives 4.
                    txtQty.Text = IIf(txtQty.Text.Trim.Length > 0, txtQty.Text, 0) - 1
                End If
            End If
        Catch ex As Exception
            MsgBox("Plus One")
        End Try
    End Sub

    'Finally Button Click Event
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Confirms the selection: pnItCode and pcItName keep the last tapped item, or 0 and an
        ' empty string if none was tapped. The quantity is left in txtQty and is not copied to a
        ' public field here.
        pbValid = True
        Me.Close()
    End Sub
End Class
