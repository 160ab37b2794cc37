Imports System.Data.SqlClient

''' <summary>
''' Invoice List (frmMain): the invoices of a period through clsAllString.Get_All_InvoiceList;
''' Open or a double-click shows the chosen bill in frmInvoice to reopen, re-save or clear it.
''' </summary>
Public Class frmInvoiceList
    ''' <summary>
    ''' The caller sets the company and period before showing the form. Load copies the period into
    ''' the date pickers, and after that only the pickers are used.
    ''' </summary>
    Public pnCompCode As Integer
    Public pdST_DT As Date
    Public pdED_DT As Date
    ''' <summary>
    ''' Each Show_List replaces this with a fresh table, so the grid never mixes rows from an
    ''' earlier period.
    ''' </summary>
    Dim dtInvoice As New DataTable

    Private Sub frmInvoiceList_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        dtpFrom.Value = pdST_DT
        dtpTo.Value = pdED_DT
        Show_List()
    End Sub

    ''' <summary>
    ''' Fetches the invoices for the dates in the pickers and pnCompCode, then binds them to the
    ''' grid.
    ''' </summary>
    Private Sub Show_List()
        Try
            Dim con As New GeneralConnection
            con.cnn("OPEN")
            dtInvoice = New DataTable
            Dim adp As New SqlDataAdapter(clsAllString.Get_All_InvoiceList(0, dtpFrom.Value, dtpTo.Value, pnCompCode), con.Business_conn)
            adp.Fill(dtInvoice)
            con.cnn("CLS")
            grdInvoice.DataSource = dtInvoice
        Catch ex As Exception
            MsgBox(ex.Message, , "Show List")
        End Try
    End Sub

    Private Sub cmdShow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdShow.Click
        Show_List()
    End Sub

    Private Sub Open_Invoice()
        Try
            ' With no current row, such as an empty list, nothing opens.
            If grdInvoice.CurrentRow Is Nothing Then Exit Sub
            ' Each call opens a new frmInvoice as a child of the same MDI parent.
            Dim obj As New frmInvoice
            obj.MdiParent = Me.MdiParent
            Dim ocolor As New clsColor
            ocolor.Set_Col(obj)
            ' This needs the list query to return a column named nInvCode.
            obj.pnOrderNo = grdInvoice.CurrentRow.Cells("nInvCode").Value
            obj.pnCompCode = pnCompCode
            ' The window receives the dates now in the pickers, not the ones first passed to this
            ' form.
            obj.pdST_DT = dtpFrom.Value
            obj.pdED_DT = dtpTo.Value
            obj.Show()
        Catch ex As Exception
            MsgBox(ex.Message, , "Open Invoice")
        End Try
    End Sub

    Private Sub cmdOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOpen.Click
        Open_Invoice()
    End Sub

    Private Sub grdInvoice_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdInvoice.CellDoubleClick
        Open_Invoice()
    End Sub

    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Close()
    End Sub
End Class
