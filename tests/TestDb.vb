Imports System.Data.SqlClient

''' <summary>
''' Tests begin behind the licence check: Begin sets the globals a registered copy holds after its
''' start and login (server and database read from SrvName.txt as frmMain reads them, user, store,
''' year dates), and the query helpers read or prepare rows with parameters @p0, @p1, ...
''' </summary>
Public Module TestDb
    Public Sub Begin(Optional ByVal vnUserCode As Integer = 1, Optional ByVal vnStore As Integer = 1)
        Dim Server As New UpdateServer
        Server.DatabaseReq = 0
        ReDim Server.DSN1(0)
        ReDim Server.Database1(0)
        Server.ServerFilename = "SrvName.txt"
        GlbSrvName = Server.Update_Server(Application.StartupPath)
        GlbDatabaseName = Server.Database1(0)
        GlbUserCode = vnUserCode
        GlbUserName = CStr(Scalar("Select cUserName from Gen_TortaLioUser where nUserID = @p0", vnUserCode))
        GlbSalesStore = vnStore
    End Sub

    ''' <summary>
    ''' The main window shown as a registered copy shows it after its start and login: its Load (the
    ''' start, which meets the licence check) is left out, so the window is made the MDI container
    ''' Load would make it and given the user's accounting year Load would read.
    ''' </summary>
    Public Function ShowMain() As frmMain
        Dim m As New frmMain
        GetType(Form).GetEvent("Load").RemoveEventHandler(m, [Delegate].CreateDelegate(GetType(EventHandler), m, "frmMain_Load"))
        m.Controls.Add(New MdiClient With {.Dock = DockStyle.Fill, .Name = "mdiClient1", .BackColor = Drawing.Color.CornflowerBlue})
        m.IsMdiContainer = True
        Dim year = Rows("Select y.dSt_date, y.dEd_date from TortaLiocurrent_year as y inner join Gen_TortaLioUser as u on y.nYcode = isnull(u.nYcode,1) where u.nUserID = @p0", GlbUserCode).Rows(0)
        m.pdST_DT = year("dSt_date") : m.pdED_DT = year("dEd_date")
        m.Show()
        Application.DoEvents()
        Return m
    End Function

    ''' <summary>Presses the main window's button as a click does; returns the MDI child it opened
    ''' (Nothing for a modal dialog, over when the press returns).</summary>
    Public Function Open(Of T As Form)(ByVal m As frmMain, ByVal button As Control) As T
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(button, {EventArgs.Empty})
        Application.DoEvents()
        Return m.MdiChildren.OfType(Of T)().LastOrDefault()
    End Function

    ''' <summary>
    ''' Logs in as the start (frmMain_Load, behind the licence check) shows the login: frmLogin
    ''' modal, the name and password typed, OK pressed (then Exit, when OK left it open; okClosed
    ''' tells which), the dialog read and disposed. Returns the dialog.
    ''' </summary>
    Public Function LogIn(ByVal mb As MsgBoxAnswerer, ByVal name As String, ByVal password As String, Optional ByRef okClosed As Boolean = False) As frmLogin
        Dim closed = False
        mb.OnDialog("frmLogin", Sub(d)
                                    Dim l = CType(d, frmLogin)
                                    l.txtUserName.Text = name
                                    l.txtPassword.Text = password
                                    l.cmdOK.PerformClick()
                                    closed = Not l.Visible
                                    If Not closed Then l.cmdExit.PerformClick()
                                End Sub)
        Dim f As New frmLogin
        f.ShowDialog()
        f.Dispose()
        okClosed = closed
        Return f
    End Function

    ''' <summary>
    ''' Types a line into a grid as a user does: its new row (the last) made current, each value
    ''' typed into its cell's editing box (in a list cell, the entry of that text picked; Nothing
    ''' passes the cell over), then Tab, on until Tab reaches the next line.
    ''' </summary>
    Public Sub TypeLine(ByVal grd As DataGridView, ByVal ParamArray values() As Object)
        grd.Focus()
        Application.DoEvents()
        Dim row = grd.Rows.Count - 1
        grd.CurrentCell = grd.Rows(row).Cells.Cast(Of DataGridViewCell).First(Function(c) c.Visible)
        For i = 0 To 20
            If i < values.Length AndAlso values(i) IsNot Nothing Then
                grd.BeginEdit(True)
                Dim cmb = TryCast(grd.EditingControl, ComboBox)
                If cmb Is Nothing Then
                    grd.EditingControl.Text = CStr(values(i))
                Else
                    cmb.SelectedIndex = cmb.FindStringExact(CStr(values(i)))
                    Assert.True(cmb.SelectedIndex >= 0, CStr(values(i)))
                End If
            End If
            GetType(DataGridView).GetMethod("ProcessDialogKey", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(grd, {Keys.Tab})
            Application.DoEvents()
            If i >= values.Length - 1 AndAlso grd.CurrentCellAddress.Y <> row Then Exit For
        Next
    End Sub

    ''' <summary>The texts a grid column shows in its lines (blank ones left out), sorted.</summary>
    Public Function Shown(ByVal grd As DataGridView, ByVal col As Integer) As String()
        Return grd.Rows.Cast(Of DataGridViewRow).Select(Function(x) CStr(x.Cells(col).FormattedValue)).Where(Function(x) x <> "").OrderBy(Function(x) x).ToArray()
    End Function

    ''' <summary>A live user (nActive 0) as User Update writes it, in company 1 and year 1; returns its nUserID.</summary>
    Public Function NewUser(ByVal name As String, ByVal password As String, Optional ByVal store As Integer = 1) As Integer
        Exec("INSERT INTO Gen_TortaLioUser (cUserName, cPassWord, nActive, nStore, nCompCode, nYcode) VALUES (@p0, @p1, 0, @p2, 1, 1)", name, password, store)
        Return CInt(Scalar("Select nUserID from Gen_TortaLioUser where cUserName = @p0", name))
    End Function

    ''' <summary>A finished item of group 1 sold at the price; returns its code.</summary>
    Public Function NewItem(ByVal name As String, ByVal price As Double) As Integer
        Exec("INSERT INTO GenAGItemMaster (cItName, cItDesc, cItUnit, nPrice, nItPrimaryCode, nItGrp1, nRaw, nStop) VALUES (@p0, @p0, 'Nos', @p1, 1, 1, 0, 0)", name, price)
        Return CInt(Scalar("Select nItCode from GenAGItemMaster where cItName = @p0", name))
    End Function

    Private Function Command(ByVal con As SqlConnection, ByVal sql As String, ByVal args() As Object) As SqlCommand
        Dim cmd As New SqlCommand(sql, con)
        For i As Integer = 0 To args.Length - 1
            cmd.Parameters.AddWithValue("@p" & i, If(args(i), DBNull.Value))
        Next
        Return cmd
    End Function

    Public Function Rows(ByVal sql As String, ByVal ParamArray args() As Object) As DataTable
        Dim con As New GeneralConnection
        con.cnn("OPEN")
        Dim dt As New DataTable
        Call New SqlDataAdapter(Command(con.Business_conn, sql, args)).Fill(dt)
        con.cnn("CLS")
        Return dt
    End Function

    Public Function Scalar(ByVal sql As String, ByVal ParamArray args() As Object) As Object
        Dim dt = Rows(sql, args)
        Return If(dt.Rows.Count = 0, Nothing, dt.Rows(0)(0))
    End Function

    Public Sub Exec(ByVal sql As String, ByVal ParamArray args() As Object)
        Dim con As New GeneralConnection
        con.cnn("OPEN")
        Command(con.Business_conn, sql, args).ExecuteNonQuery()
        con.cnn("CLS")
    End Sub
End Module
