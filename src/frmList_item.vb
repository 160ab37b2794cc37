' A pick-list form like frmList that also drives a second grid: each time the current cell of
' grdList changes, grdItem is rebound to DV_List_it filtered on the first column of the current
' row. Double-clicking a row copies its column 0 into lblCode, a chosen column into lblCompNUCode
' and, optionally, a date column into dCompDate, then closes the form. With nShow_Year set to 1,
' the hidden year combo is loaded and preselected as in frmList.
Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine

Public Class frmList_item

    Inherits System.Windows.Forms.Form
    Public nShow_Year As Integer
    Public DT_Year As DataTable
    Public DV_Year As DataView
    Public FiltCol As String
    Public cCur_Year As String
    Public dST_Date, dED_Date As Date
    Public DV_List, DV_List_it As DataView

    ''' <summary>
    ''' Column index copied into lblCompNUCode on double-click; left at 0 it repeats the column-0
    ''' code already put in lblCode.
    ''' </summary>
    Public nComp_ZeroIndex As Integer = 0
    Public nCompnUCode As Double

    ''' <summary>
    ''' Column index of a date read into dCompDate; 0 means no date is read, so column 0 itself can
    ''' never serve as the date column.
    ''' </summary>
    Public nComp_Date_ZeroIndex As Integer = 0
    Public dCompDate As Date

    Private Sub frmList_item_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        If nShow_Year = 1 Then
            Dim MyDataSet As clsTestDataSet
            Dim strSQL As String = ""

            MyDataSet = New clsTestDataSet
            strSQL = "SELECT nYcode, dSt_date, dEd_date, nfrz, cyearName FROM current_year Order by cyearName"

            MyDataSet.call_datset(strSQL, "DT_YEAR", " ", 0)
            DT_Year = MyDataSet.TempDataset.Tables(0)
            DV_Year = DT_Year.DefaultView
            With cmbCur_Year
                .DataSource = DV_Year
                .ValueMember = "nYcode"
                .DisplayMember = "cyearName"
            End With
            ' Selects the first year whose name begins with the first nine characters of
            ' cCur_Year; a -1 from FindString leaves nothing selected.
            cmbCur_Year.SelectedIndex = cmbCur_Year.FindString(Microsoft.VisualBasic.Left(cCur_Year, 9))
            cmbCur_Year.Visible = False
            lblCurYear.Visible = False
        End If


    End Sub

    Private Sub grdList_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdList.DoubleClick

        lblCode.Text = grdList.Item(grdList.CurrentRowIndex, 0)
        lblCompNUCode.Text = grdList.Item(grdList.CurrentRowIndex, nComp_ZeroIndex)
        ' dCompDate keeps its previous value when nComp_Date_ZeroIndex is 0; with 3 it takes the
        ' date from the fourth column of the current row.
        If nComp_Date_ZeroIndex > 0 Then
            dCompDate = grdList.Item(grdList.CurrentRowIndex, nComp_Date_ZeroIndex)
        End If
        Me.Close()
    End Sub

    Private Sub grdList_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles grdList.MouseDown


        ' Reports the clicked grid area on the console and does nothing to the selection.
        Dim myDataGrid As DataGrid = CType(sender, DataGrid)

        ' Get information about what part of the grid was clicked.
        Dim myHitTestInfo As DataGrid.HitTestInfo = myDataGrid.HitTest(e.X, e.Y)

        ' Display information about what part of the grid was clicked.
        Dim myMessage As String = "You clicked "

        Select Case myHitTestInfo.Type
            Case DataGrid.HitTestType.None
                myMessage += "the background."
            Case DataGrid.HitTestType.Cell
                myMessage += "cell at row " + myHitTestInfo.Row.ToString() + _
                   ", col " + myHitTestInfo.Column.ToString()
            Case DataGrid.HitTestType.ColumnHeader
                myMessage += "the column header for column " + _
                   myHitTestInfo.Column.ToString()
            Case DataGrid.HitTestType.RowHeader
                myMessage += "the row header for row " + _
                   myHitTestInfo.Row.ToString()
            Case DataGrid.HitTestType.ColumnResize
                myMessage += "the column resizer for column " + _
                   myHitTestInfo.Column.ToString()
            Case DataGrid.HitTestType.RowResize
                myMessage += "the row resizer for row " + _
                   myHitTestInfo.Row.ToString()
            Case DataGrid.HitTestType.Caption
                myMessage += "the caption"
            Case DataGrid.HitTestType.ParentRows
                myMessage += "the parent row"
        End Select

        Console.WriteLine(myMessage)


    End Sub

    Private Sub grdList_Navigate(ByVal sender As Object, ByVal ne As System.Windows.Forms.NavigateEventArgs) Handles grdList.Navigate

    End Sub

    Private Sub grdList_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdList.CurrentCellChanged
        ' FiltCol and DV_List_it must be assigned before the current cell first changes. The
        ' filter pairs FiltCol with the row's column-0 value, e.g. FiltCol "nCode" and value 15
        ' give "nCode = 15", so grdItem shows only the rows matching the selected list row.
        DV_List_it.RowFilter = FiltCol & " = " & grdList.Item(grdList.CurrentRowIndex, 0)
        grdItem.DataSource = DV_List_it
    End Sub
End Class
