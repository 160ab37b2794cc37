' Shows a grid from which the user picks a row by double-clicking; the picked row's first column
' is copied into lblCode and the form closes. When nShow_Year is 1 on load, it also reads the
' current_year table through clsTestDataSet, binds it to cmbCur_Year and preselects the entry
' matching cCur_Year, though the combo and its label are then hidden. Mouse presses on the grid
' only write a description of the clicked area to the console.
Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine

Public Class frmList

    Inherits System.Windows.Forms.Form
    Public nShow_Year As Integer
    Public DT_Year As DataTable
    Public DV_Year As DataView
    Public cCur_Year As String
    Public dST_Date, dED_Date As Date
    Public DV_List As DataView

    Private Sub frmList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' nShow_Year must be set to exactly 1 before the form loads for the year list to be read;
        ' any other value, including the default 0, skips the query.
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
            ' FindString picks the first item whose display text starts with the first nine
            ' characters of cCur_Year, e.g. "ABCDEFGHIJKL" searches for "ABCDEFGHI"; with no match
            ' it returns -1 and the combo is left with no selection.
            cmbCur_Year.SelectedIndex = cmbCur_Year.FindString(Microsoft.VisualBasic.Left(cCur_Year, 9))
            cmbCur_Year.Visible = False
            lblCurYear.Visible = False
        End If


    End Sub

    Private Sub grdList_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdList.DoubleClick

        ' Column 0 of the grid's current row is taken as the picked code and stored in lblCode
        ' before the form closes.
        lblCode.Text = grdList.Item(grdList.CurrentRowIndex, 0)

        Me.Close()
    End Sub

    Private Sub grdList_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles grdList.MouseDown


        Dim myDataGrid As DataGrid = CType(sender, DataGrid)

        ' Get information about what part of the grid was clicked.
        Dim myHitTestInfo As DataGrid.HitTestInfo = myDataGrid.HitTest(e.X, e.Y)

        ' Display information about what part of the grid was clicked.
        Dim myMessage As String = "You clicked "

        ' Each hit-test type adds its own phrase; a Cell hit on row 2, column 1 gives the console
        ' line "You clicked cell at row 2, col 1".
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
End Class
