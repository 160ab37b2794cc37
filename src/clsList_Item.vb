' Shows a master list and a linked detail list in a modal picker. St_sql fills the master grid,
' St_SqlItem fills the detail grid, and the detail view is filtered by cFiltCol against a master
' value. The caller sets the filter column, year, dates and the two column-index fields before
' List_call, which copies them into the form. After the form closes, the picked code, a second
' code and a date are read back into nUcode, nCompnUCode and nCompDate. Both queries must succeed
' and the master query must return rows, or no form is shown.
Imports System.Data.SqlClient

Public Class clsList_Item
    Public nUcode As Integer
    Public nCompnUCode As Double
    Public nCompDate As Date
    Dim cnn As New GeneralConnection
    Dim cmdtemp As New SqlCommand
    Dim cmdTemp1 As New SqlCommand
    ''' <summary>
    ''' These are zero-based column numbers, passed to the form as nComp_ZeroIndex and
    ''' nComp_Date_ZeroIndex.
    ''' </summary>
    Public ColNo_Zeroindex As Integer = 0
    Public ColNo_Date_Zeroindex As Integer = 0
    Dim DStemp As New DataSet
    Dim DStemp1 As New DataSet
    Dim AdpTemp As New SqlDataAdapter
    Dim AdpTemp1 As New SqlDataAdapter

    Public dST_Date, dED_Date As Date
    Public cC_Year As String
    Public nList_year As Integer = 0
    ''' <summary>
    ''' This is a column of the detail result, and it is compared with a master value to build the
    ''' detail row filter. It is also handed to the form.
    ''' </summary>
    Public cFiltCol As String

    ''' <summary>
    ''' mast_grdcol is how many of the styles in ary belong to the master grid, and the remaining
    ''' styles go to the detail grid in order.
    ''' </summary>
    Public Sub List_call(ByVal St_sql As String, ByVal St_SqlItem As String, ByVal mast_grdcol As Integer, ByVal ls_Heading As String, ByVal ParamArray ary() As Object)
        Dim frmlist As New frmList_item
        '-----------------database connection---------------------
        Dim cnn As New GeneralConnection
        ' Both DataSets are new, so each Fill names its table List1 and Tables(0) holds that
        ' query's result. Keeping two sets apart lets the identical names coexist.
        DStemp = New DataSet
        DStemp1 = New DataSet
        cnn.cnn("OPEN")
        '------------------------------MASTER TABLE--------------------------------

        cmdtemp = New SqlCommand(St_sql, cnn.Business_conn)
        AdpTemp = New SqlDataAdapter(cmdtemp)

        Try
            AdpTemp.Fill(DStemp, "List1")
        Catch sqlex As SqlException
            MessageBox.Show(sqlex.ToString(), "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' There is no Finally here, so each error path closes the connection itself before
            ' returning. nUcode keeps whatever value it had before.
            cnn.cnn("CLS")
            Exit Sub
        End Try
        '-------------------------------ITEM TABLE DETAIL----------------------------------
        cmdTemp1 = New SqlCommand(St_SqlItem, cnn.Business_conn)
        AdpTemp1 = New SqlDataAdapter(cmdTemp1)

        Try
            AdpTemp1.Fill(DStemp1, "List1")
        Catch sqlex As SqlException
            MessageBox.Show(sqlex.ToString(), "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            cnn.cnn("CLS")
            Exit Sub
        End Try
        '-----------block for formatting the designing of datagridview MAster
        With frmlist.grdList
            .BackColor = Color.GhostWhite
            .BorderStyle = BorderStyle.None
            .Font = New Font("Tahoma", 10)
        End With
        '-----------block for formatting the designing of datagridview item
        With frmlist.grdItem
            .BackColor = Color.GhostWhite
            .BorderStyle = BorderStyle.None
            .Font = New Font("Tahoma", 10)
        End With

        '------------------------For Master Table----------------------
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
            .MappingName = DStemp.Tables(0).TableName
            .PreferredColumnWidth = 125
            .PreferredRowHeight = 15
        End With
        '-----------block for other item data eg item name in purchase order frm at item level in datagrid
        Dim griddetail As New DataGridTableStyle '--------for alternating background color
        With griddetail
            .AlternatingBackColor = Color.GhostWhite
            .BackColor = Color.GhostWhite
            .ForeColor = Color.MidnightBlue
            .GridLineColor = Color.RoyalBlue
            .HeaderBackColor = Color.MidnightBlue
            .HeaderFont = New Font("Tahoma", 10, FontStyle.Bold)
            .HeaderForeColor = Color.Lavender
            .SelectionBackColor = Color.Teal
            .SelectionForeColor = Color.PaleGreen
            ' Both styles map to List1, but each one is added to a different grid.
            .MappingName = DStemp1.Tables(0).TableName
            .PreferredColumnWidth = 125
            .PreferredRowHeight = 15
        End With

        With DStemp.Tables(0)
            .DefaultView.AllowNew = False
            .DefaultView.AllowDelete = False
            .DefaultView.AllowEdit = False
        End With
        '------------------------------------------------------SET GRID PERMISION---------------------------
        With DStemp1.Tables(0)
            .DefaultView.AllowNew = False
            .DefaultView.AllowDelete = False
            .DefaultView.AllowEdit = False
        End With

        '-----------------------column style formatting ------

        Dim Columnlength As Integer
        Dim lastcol As Integer
        Columnlength = ary.Length - 1 - mast_grdcol '--1for matching control between data grid style and actuall grid
        lastcol = ary.Length - 1 '--1for matching control between data grid style and actuall grid

        ' For example, with five styles and mast_grdcol 2, indexes 0 and 1 style the master grid
        ' and indexes 2 to 4 style the detail grid. If mast_grdcol is 0, this loop runs zero
        ' times.
        For iAry As Integer = 0 To mast_grdcol - 1
            gridsty.GridColumnStyles.AddRange(New DataGridColumnStyle() {ary(iAry)})
        Next
        For iAry As Integer = mast_grdcol To lastcol
            griddetail.GridColumnStyles.AddRange(New DataGridColumnStyle() {ary(iAry)})
        Next
        '--------------------------------------------------------
        frmlist.grdList.TableStyles.Add(gridsty)
        frmlist.grdItem.TableStyles.Add(griddetail)

        '--------------------
        If DStemp.Tables(0).Rows.Count > 0 Then

            frmlist.FiltCol = cFiltCol
            frmlist.cCur_Year = cC_Year
            frmlist.nShow_Year = nList_year
            frmlist.dST_Date = dST_Date
            frmlist.dED_Date = dED_Date
            frmlist.DV_List = DStemp.Tables(0).DefaultView
            frmlist.DV_List_it = DStemp1.Tables(0).DefaultView
            frmlist.nComp_ZeroIndex = ColNo_Zeroindex
            frmlist.nComp_Date_ZeroIndex = ColNo_Date_Zeroindex

            frmlist.grdList.DataSource = DStemp.Tables(0)
            frmlist.grdItem.DataSource = DStemp1.Tables(0).DefaultView

            ' Before the form opens, the detail view is narrowed to match the cell at row 0,
            ' column 0 of the master grid. For example, if that cell holds 17 and cFiltCol is
            ' Code, the filter is Code = 17. This is reached only when the master has at least one
            ' row.
            frmlist.DV_List_it.RowFilter = cFiltCol & " = " & frmlist.grdList.Item(0, 0)
            frmlist.grdItem.DataSource = frmlist.DV_List_it

            frmlist.Text = ls_Heading
            frmlist.grdList.CaptionText = ls_Heading

            ' The form holds its results in lblCode, lblCompNUCode and dCompDate once it closes.
            frmlist.ShowDialog() '----this will carry focus to frmlist on execution
            ' Val gives 0 for label text with no leading number.
            nUcode = Val(frmlist.lblCode.Text)   '-- return values of call from frmList
            nCompnUCode = Val(frmlist.lblCompNUCode.Text)   '-- return values of call from frmList
            nCompDate = frmlist.dCompDate    '-- return values of call from frmList
            ' The form is released only after all three results have been read from it.
            frmlist.Dispose()

        Else
            ' With an empty master result, nUcode becomes 0, while nCompnUCode and nCompDate keep
            ' their earlier values.
            MsgBox("No Item for " & ls_Heading, MsgBoxStyle.OkOnly)
            nUcode = 0
        End If
        ' This is reached after both the shown and the empty cases, whereas the error paths closed
        ' the connection earlier and returned.
        cnn.cnn("CLS")
    End Sub

End Class
