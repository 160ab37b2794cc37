' Shows a board of dining tables as buttons named "tbl" plus a table number, paints each one as
' free or open from database rows, and opens an order form for a clicked table. On load,
' Refresh_form reads general settings, resets every table listed in GenAGTable to the plain image,
' then marks tables with open orders in the current sales store (GlbSalesStore) with the open
' image. The tkrOrderPrint timer repeats the same two passes on each tick. A click passes its
' table number, the company code, the date range and the name-code setting into frmOrderItem,
' shown modally.
Imports System.Data.SqlClient

Public Class frmShowTable
    ''' <summary>
    ''' Filled from the first row of GenGeneralFunction by Set_NameCode and handed to every
    ''' frmOrderItem opened here; stays 0 if that table has no rows.
    ''' </summary>
    Private vnCodeName As Integer = 0
    Private vnItemwise As Integer
    Private vnTouch As Integer = 0
    ''' <summary>
    ''' pnCompCode, pdST_DT and pdED_DT are set from outside the form and passed unchanged to the
    ''' order form in Call_table.
    ''' </summary>
    Public pnCompCode As Integer = 0
    Public pdST_DT As Date
    Public pdED_DT As Date
    ''' <summary>
    ''' Only the first row is read. isnull turns a missing nScreen or nItem into 0, so CInt never
    ''' sees DBNull for those two, but a null nCodeName throws before any field is set and only the
    ''' message box reports it.
    ''' </summary>
    Private Sub Set_NameCode()
        Dim Str As String
        Try
            Str = "SELECT nGenCode, nCodeName,isnull(nScreen,0) as nScreen, isnull(nItem,0) as nItem FROM GenGeneralFunction"
            Dim vnclsData As New clsTestDataSet
            If vnclsData.call_datset(Str, " ", " ", 0) Then
                If vnclsData.TempDataset.Tables(0).Rows.Count > 0 Then
                    vnCodeName = CInt(vnclsData.TempDataset.Tables(0).Rows(0).Item("nCodeName"))
                    vnTouch = CInt(vnclsData.TempDataset.Tables(0).Rows(0).Item("nScreen"))
                    vnItemwise = CInt(vnclsData.TempDataset.Tables(0).Rows(0).Item("nItem"))
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Set Scree")
        End Try
    End Sub
    Private Sub Refresh_form()
        Dim Sqltrn As SqlClient.SqlTransaction
        Dim Sqlcmd As SqlClient.SqlCommand
        Dim cnn As GeneralConnection = Nothing
        Dim vnCount As Integer
        Dim vncnt As Integer
        Try
            Dim vnclsData As New clsTestDataSet
            Sqlcmd = New SqlClient.SqlCommand
            cnn = New GeneralConnection
            cnn.cnn("OPEN")
            ' Both reads below go through this one connection and transaction, passed into
            ' call_datset_withConn; the Finally block closes the connection with "CLS" even when a
            ' read throws.
            Sqltrn = cnn.Business_conn.BeginTransaction()
            Sqlcmd.Connection = cnn.Business_conn

            Dim vnclsDataOpen As New clsTestDataSet
            Dim vnclsDataClose As New clsTestDataSet
            Dim vnclsTable As New clsTestDataSet

            ' Set_NameCode runs its own query through call_datset, not through this connection.
            Set_NameCode()
            'GenAGTable
            If vnclsTable.call_datset_withConn(cnn.Business_conn, Sqltrn, "Select nTableCode from GenAGTable", " ", " ", 0) Then
                ' First pass: every table in GenAGTable is shown, enabled and given the plain T1
                ' image, which clears any open marking left from an earlier pass.
                If vnclsTable.TempDataset.Tables(0).Rows.Count > 0 Then
                    For vnCount = 0 To vnclsTable.TempDataset.Tables(0).Rows.Count - 1
                        Enbale_table(CInt(vnclsTable.TempDataset.Tables(0).Rows(vnCount)("nTableCode")), False)
                    Next
                End If
            End If
            ' Second pass runs after the reset so its OpenTable image wins. For example, table 4
            ' listed in GenAGTable with an order row where nOpen is 0 and nSellStore matches ends
            ' up with OpenTable; a table without such a row keeps T1.
            If vnclsDataOpen.call_datset_withConn(cnn.Business_conn, Sqltrn, "Select nTableCode from Gen_AGOrderMast   where isnull(nOpen,0) = 0 and nSellStore = " & GlbSalesStore, " ", " ", 0) Then
                If vnclsDataOpen.TempDataset.Tables(0).Rows.Count > 0 Then
                    For vncnt = 0 To vnclsDataOpen.TempDataset.Tables(0).Rows.Count - 1
                        Enbale_table(CInt(vnclsDataOpen.TempDataset.Tables(0).Rows(vncnt)("nTableCode")), True)
                    Next
                End If
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Load")
        Finally
            If cnn IsNot Nothing Then cnn.cnn("CLS")
        End Try

    End Sub
    Private Sub frmShowTable_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call Refresh_form()
    End Sub
    ''' <summary>
    ''' Controls.Find searches child containers too and compares names without regard to case, so
    ''' "tbl1" finds Tbl1. For ID 7 it looks for "tbl7"; a match that is not a Button is skipped,
    ''' and an ID with no control finds nothing and changes nothing.
    ''' </summary>
    Private Sub Enbale_table(ByVal vnTaableID As Integer, Optional ByVal vbEnb As Boolean = False)
        Try
            Dim ctl() As Control = Me.Controls.Find("tbl" & vnTaableID, True)
            For Each b As Control In ctl
                If TypeOf b Is Button Then
                    b.Visible = True
                    b.Enabled = True
                    ' T1 is always set first and only replaced when vbEnb is True, so each call
                    ' decides the image afresh rather than keeping an earlier one.
                    b.BackgroundImage = My.Resources.T1
                    If vbEnb Then
                        b.BackgroundImage = My.Resources.OpenTable
                    End If
                    b.BackgroundImageLayout = ImageLayout.Stretch
                End If
            Next
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Enable")
        End Try
    End Sub

    ''' <summary>
    ''' Repeats Refresh_form's two table passes on every tick, without calling Set_NameCode, so the
    ''' board follows orders opened or closed elsewhere.
    ''' </summary>
    Private Sub tkrOrderPrint_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tkrOrderPrint.Tick
        Dim Sqltrn As SqlClient.SqlTransaction
        Dim Sqlcmd As SqlClient.SqlCommand
        Dim cnn As GeneralConnection = Nothing
        Dim Str As String
        Dim vnCount As Integer
        Dim vncnt As Integer

        Try
            Dim vnclsData As New clsTestDataSet
            Sqlcmd = New SqlClient.SqlCommand
            cnn = New GeneralConnection
            cnn.cnn("OPEN")
            Sqltrn = cnn.Business_conn.BeginTransaction()
            Sqlcmd.Connection = cnn.Business_conn

            Dim vnclsDataOpen As New clsTestDataSet
            Dim vnclsDataClose As New clsTestDataSet
            Dim vnclsTable As New clsTestDataSet

            'GenAGTable 
            If vnclsTable.call_datset_withConn(cnn.Business_conn, Sqltrn, "Select nTableCode from GenAGTable", " ", " ", 0) Then
                If vnclsTable.TempDataset.Tables(0).Rows.Count > 0 Then
                    For vnCount = 0 To vnclsTable.TempDataset.Tables(0).Rows.Count - 1
                        Enbale_table(CInt(vnclsTable.TempDataset.Tables(0).Rows(vnCount)("nTableCode")), False)
                    Next
                End If
            End If

            If vnclsDataOpen.call_datset_withConn(cnn.Business_conn, Sqltrn, "Select nTableCode from Gen_AGOrderMast   where isnull(nOpen,0) = 0  " & " and nSellStore = " & GlbSalesStore, " ", " ", 0) Then
                If vnclsDataOpen.TempDataset.Tables(0).Rows.Count > 0 Then
                    For vncnt = 0 To vnclsDataOpen.TempDataset.Tables(0).Rows.Count - 1
                        Enbale_table(CInt(vnclsDataOpen.TempDataset.Tables(0).Rows(vncnt)("nTableCode")), True)
                    Next
                End If
            End If


            Dim vrChk As Integer
            ' Grouping returns one row per order code that still has at least one item with nPrint
            ' = 0.
            Str = "SELECT nOrderCode FROM Gen_AGOrderItem where nPrint = 0 group by nOrderCode"
            ' The timer is stopped while this query runs and restarted after it.
            tkrOrderPrint.Enabled = False
            If vnclsData.call_datset(Str, " ", " ", 0) Then
                For vrChk = 0 To vnclsData.TempDataset.Tables(0).Rows.Count - 1

                Next
            End If
            tkrOrderPrint.Enabled = True
        Catch ex As Exception
            ' MsgBox keeps pumping messages, so the timer is disabled while it is shown to stop
            ' further ticks stacking more boxes; it restarts once the box is dismissed.
            tkrOrderPrint.Enabled = False
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Tick Print Order")
            tkrOrderPrint.Enabled = True
        Finally
            If cnn IsNot Nothing Then cnn.cnn("CLS")
        End Try

    End Sub

    ''' <summary>
    ''' Colors are applied before the fields are set. ShowDialog blocks until the order form closes,
    ''' then Dispose releases it; pdDate gets today's date with the time cut off.
    ''' </summary>
    Private Sub Call_table(ByVal vnTable As Integer)
        Try
            Dim frm As New frmOrderItem
            Dim ocolor As New clsColor
            ocolor.Set_Col(frm)
            frm.vnCodeName = vnCodeName


            frm.pnCompCode = pnCompCode
            frm.pbFromTable = True
            frm.pdDate = Now.Date
            frm.pdST_DT = pdST_DT
            frm.pdED_DT = pdED_DT
            frm.vnTable = vnTable
            frm.ShowDialog()
            frm.Dispose()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Call Table")
        End Try
    End Sub
    ''' <summary>
    ''' Each handler passes the number in its button's name, the same number Enbale_table uses to
    ''' find that button.
    ''' </summary>
    Private Sub Tbl1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tbl1.Click
        Call_table(1)
    End Sub
    Private Sub Tbl2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tbl2.Click
        Call_table(2)
    End Sub
    Private Sub tbl3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl3.Click
        Call_table(3)
    End Sub
    Private Sub tbl4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl4.Click
        Call_table(4)
    End Sub
    Private Sub tbl5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl5.Click
        Call_table(5)
    End Sub
    Private Sub tbl6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl6.Click
        Call_table(6)
    End Sub
    Private Sub tbl7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl7.Click
        Call_table(7)
    End Sub
    Private Sub tbl8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl8.Click
        Call_table(8)
    End Sub
    Private Sub tbl9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl9.Click
        Call_table(9)
    End Sub
    Private Sub tbl10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl10.Click
        Call_table(10)
    End Sub
    Private Sub tbl11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl11.Click
        Call_table(11)
    End Sub
    Private Sub tbl12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl12.Click
        Call_table(12)
    End Sub
    Private Sub tbl13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl13.Click
        Call_table(13)
    End Sub
    Private Sub tbl14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl14.Click
        Call_table(14)
    End Sub
    Private Sub tbl15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl15.Click
        Call_table(15)
    End Sub
End Class
