' Runs a query, shows its rows read-only in a modal picker form, and returns the code the user
' picked in nUcode. Callers set the year and date fields before calling List_call, because they
' are copied into the form just before it opens. nUcode is 0 when the query fails or returns no
' rows.
Imports System.Data.SqlClient
Public Class clsList
    Public nUcode As Integer
    Dim cnn As New GeneralConnection
    Dim cmdtemp As New SqlCommand
    Dim DStemp As New DataSet
    Dim AdpTemp As New SqlDataAdapter
    Public dST_Date, dED_Date As Date
    Public cC_Year As String
    Public nList_year As Integer = 0

    ''' <summary>
    ''' St_sql is run as given. ary holds the column styles in the order the grid shows them, and
    ''' each must be a DataGridColumnStyle or the implicit cast at AddRange fails at run time.
    ''' </summary>
    Public Sub List_call(ByVal St_sql As String, ByVal ls_Heading As String, ByVal ParamArray ary() As Object)
        Dim frmlist As New frmList

        '-----------------database connection---------------------
        Dim cnn As New GeneralConnection
        ' A new DataSet on each call means Fill names the result table List1 and Tables(0) holds
        ' only this query's rows.
        DStemp = New DataSet

        cnn.cnn("OPEN")
        '---------------------------------------------------------

        cmdtemp = New SqlCommand(St_sql, cnn.Business_conn)
        AdpTemp = New SqlDataAdapter(cmdtemp)

        Try
            AdpTemp.Fill(DStemp, "List1")
        Catch sqlex As SqlException
            MessageBox.Show(sqlex.ToString(), "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' On a SQL error nothing is shown, and nUcode is set to 0 as for an empty result.
            nUcode = 0
            Exit Sub
        Finally
            ' This runs on both the success and the error path, so the connection is closed before
            ' the form is shown.
            cnn.Business_conn.Close()
        End Try
        '-----------block for formatting the designing of datagridview
        With frmlist.grdList
            .BackColor = Color.GhostWhite
            .BorderStyle = BorderStyle.None
            .Font = New Font("Tahoma", 10)
        End With
        '-----------------------------------------------------------------
        Dim gridsty As New DataGridTableStyle '--------for alternating background color

        With gridsty
            .AlternatingBackColor = Color.GhostWhite
            .BackColor = Color.GhostWhite
            .ForeColor = Color.MidnightBlue
            .GridLineColor = Color.RoyalBlue
            .HeaderBackColor = Color.MidnightBlue
            .HeaderFont = New Font("Tahoma", 10, FontStyle.Bold)
            .HeaderForeColor = Color.Lavender
            .SelectionBackColor = Color.Teal
            .SelectionForeColor = Color.PaleGreen
            ' The style is keyed to the table name List1, so the grid applies it to the bound
            ' table.
            .MappingName = DStemp.Tables(0).TableName
            .PreferredColumnWidth = 125
            .PreferredRowHeight = 15
        End With

        With DStemp.Tables(0)
            ' The view is locked so the picker cannot add, delete or edit rows.
            .DefaultView.AllowNew = False
            .DefaultView.AllowDelete = False
            .DefaultView.AllowEdit = False
        End With

        '-----------------------column style formatting ------

        Dim Columnlength As Integer
        Columnlength = ary.Length - 1

        ' Styles are added in the order passed, so five styles fill indexes 0 to 4.
        For iAry As Integer = 0 To Columnlength
            gridsty.GridColumnStyles.AddRange(New DataGridColumnStyle() {ary(iAry)})
        Next
        '--------------------------------------------------------
        frmlist.grdList.TableStyles.Add(gridsty)
        '--------------------
        If DStemp.Tables(0).Rows.Count > 0 Then
            frmlist.cCur_Year = cC_Year
            frmlist.nShow_Year = nList_year
            frmlist.dST_Date = dST_Date
            frmlist.dED_Date = dED_Date
            frmlist.DV_List = DStemp.Tables(0).DefaultView
            frmlist.grdList.DataSource = DStemp.Tables(0)

            frmlist.Text = ls_Heading
            frmlist.grdList.CaptionText = ls_Heading

            ' This blocks until the form closes, and the form leaves the chosen code in lblCode.
            frmlist.ShowDialog()
            ' Val reads the leading number of the label text, so text with no leading digits gives
            ' 0.
            nUcode = Val(frmlist.lblCode.Text)
            ' A form shown modally is not disposed when it closes, so it is released here after
            ' its label is read.
            frmlist.Dispose()

        Else
            MsgBox("No Item for " & ls_Heading, MsgBoxStyle.OkOnly)
            nUcode = 0
        End If
    End Sub

End Class
