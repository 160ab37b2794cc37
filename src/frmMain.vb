' Main MDI window of a restaurant billing and stock program. On load it sets up its MDI client
' area, finds the data server, shows the login dialog and adds any missing tables and columns to
' the database. It seeds menu and rights rows into empty tables and shows or hides the menu
' buttons on two flow panels from the user's rights. It then loads settings and the financial-year
' dates into globals and fields. Each button opens a child form, passing it the company code and
' year bounds held in this form's fields. The consumption sync and the batch close each run their
' database writes in one transaction, kept in a shared field.
Imports System.Data.SqlClient

Public Class frmMain
    ''' <summary>
    ''' Company code handed to child forms. It stays 1 until the end of Load, which copies the value
    ''' chosen on the login form. The sales report and the frmProduction window get a literal 1
    ''' instead.
    ''' </summary>
    Public pnCompCode As Integer = 1
    ''' <summary>
    ''' Start and end of the financial year handed to child forms. Load overwrites both with the
    ''' user's year row when one is found; otherwise these initial values remain.
    ''' </summary>
    Public pdST_DT As Date = CDate("2019-04-01")
    Public pdED_DT As Date = CDate("2020-03-31")

    ''' <summary>
    ''' One styling helper shared by every child form opened here. Purchase_Order creates its own
    ''' instead.
    ''' </summary>
    Dim clscol As New clsColor
    ''' <summary>
    ''' Shared by the consumption sync and Batch_Close. Each opens its own connection, begins a
    ''' transaction on it and stores it here before writing.
    ''' </summary>
    Dim Trn As SqlTransaction

    ''' <summary>
    ''' Works in two stages: while any child window is open, a press closes only the active child
    ''' and returns. Only when no child is open does it ask before closing the main window.
    ''' </summary>
    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Try
            ' ActiveMdiChild is Nothing when no child is open, which sends control past the Try to
            ' the confirmation prompt.
            Dim f As Form = Me.ActiveMdiChild
            If IsNothing(f) = False Then
                f.Close()
                Exit Sub
            End If
        Catch ex As Exception
            ' If closing the child throws, the message is shown and control falls through to the
            ' exit prompt.
            MsgBox(ex.Message, , "Exit Click")
        End Try

        If MsgBox("Like to Exit ?????", MsgBoxStyle.YesNo, "Conformation") = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub
    ''' <summary>
    ''' The company code and year bounds are set before Show, so the invoice list already has them
    ''' when its own Load runs.
    ''' </summary>
    Private Sub Show_Invoice()
        Try
            Dim obj As New frmInvoiceList
            obj.MdiParent = Me
            clscol.Set_Col(obj)
            obj.pnCompCode = pnCompCode
            obj.pdST_DT = pdST_DT
            obj.pdED_DT = pdED_DT
            obj.Show()
        Catch ex As Exception
            MsgBox(ex.Message, , "Show Invoice")
        End Try
    End Sub

    Private Sub cmdInvoice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdInvoice.Click
        Show_Invoice()
    End Sub

    ''' <summary>
    ''' Writes one log row for the current user with nType 1 when the main window is disposed. It
    ''' uses a fresh connection and the database server's clock through getdate(). Errors are only
    ''' shown, never rethrown.
    ''' </summary>
    Private Sub frmMain_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        Try
            Dim insertmstcmd As New SqlCommand
            Dim con As New GeneralConnection
            con.cnn("OPEN")
            insertmstcmd.Connection = con.Business_conn
            ' The user code is formatted straight into the statement text rather than passed as a
            ' parameter.
            insertmstcmd.CommandText = "INSERT INTO Gen_TortaLioUserLog (nUserID,dDate,nType) values (" & MdlParameter.GlbUserCode.ToString & ",getdate(),1)"
            insertmstcmd.ExecuteNonQuery()
            con.cnn("CLS")
        Catch ex As Exception
            MsgBox(ex.Message, , "Dispose")
        End Try
    End Sub

    Private Sub frmMain_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
    End Sub

    Private Sub frmMain_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MyBase.KeyPress
        Try
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' F9 opens a new stop-sell child on each press. Nothing checks whether one is already open.
    ''' </summary>
    Private Sub frmMain_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp
        Try
            If e.KeyCode = Keys.F9 Then
                Dim s As New frmStopSell
                s.MdiParent = Me
                s.Show()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, , "Stop Sell")
        End Try
    End Sub

    ''' <summary>
    ''' Each child window gets a BindingContext of its own when it joins the MDI client, as every
    ''' Form has on .NET (Mono hands a child the main window's). Setting IsMdiContainer, Mono makes
    ''' a client of its own beside the one Load added (which .NET takes) and opens child windows in
    ''' it, laid out at 1x1; the added one gives it its colour and makes way for it.
    ''' </summary>
    Private Sub frmMain_ControlAdded(ByVal sender As Object, ByVal e As System.Windows.Forms.ControlEventArgs) Handles Me.ControlAdded
        If TypeOf e.Control Is MdiClient Then
            ' The handler is attached only to the client that has just joined. Each child window
            ' added to it later gets a fresh BindingContext at the moment it is added.
            AddHandler e.Control.ControlAdded, Sub(s As Object, c As ControlEventArgs) c.Control.BindingContext = New BindingContext
            ' ToList takes a snapshot of the other clients before the loop. Disposing a client
            ' removes it from Controls, which would otherwise change the collection while it is
            ' being enumerated.
            For Each c In Controls.OfType(Of MdiClient)().Where(Function(x) x IsNot e.Control).ToList()
                e.Control.BackColor = c.BackColor
                c.Dispose()
            Next
        End If
    End Sub

    Private Sub frmMain_Layout(ByVal sender As Object, ByVal e As System.Windows.Forms.LayoutEventArgs) Handles Me.Layout

    End Sub

    ''' <summary>
    ''' Runs its steps strictly in order: MDI client, server lookup, login, schema upgrade, menu and
    ''' rights seeding, button rights, settings, year dates, stock label, previous day close,
    ''' company code. Any exception stops all remaining steps and shows only its message.
    ''' </summary>
    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Turning container mode off first means the form has no client of its own when
            ' mdiClient1 is added. Turning it back on afterwards raises ControlAdded, and that
            ' handler reconciles the clients.
            Me.IsMdiContainer = False
            Dim mdiClient1 As New MdiClient()
            ' Sets the Dock property to Fill. This makes it the size of the remaining unoccupied portion of the container.
            mdiClient1.Dock = DockStyle.Fill
            mdiClient1.Name = "mdiClient1"
            ' This colour is the one the surviving client ends up with, because the ControlAdded
            ' handler copies BackColor from the client it disposes.
            mdiClient1.BackColor = Color.CornflowerBlue
            ' Adding the MdiClient control to the forms control collection. 
            Me.Controls.Add(mdiClient1)
            Me.IsMdiContainer = True


            ' Company details are always loaded for company 1 here, before the login has chosen a
            ' company.
            MdlParameter.GlbSet_CompnayDetail(1)
            ' In a demo build past the fixed cutoff, Load stops here. The form stays open without
            ' a server lookup, login or rights applied.
            If GlbDemo = True And Now.Date > CDate("2019-07-30") Then
                MsgBox("Need to Update Software")
                Exit Sub
            End If
            Dim Server As New UpdateServer
            Dim State As Boolean = False
            ' DatabaseReq 0 makes the ReDim below create a one-slot Database1 array, so index 0 is
            ' the only database name read later.
            Server.DatabaseReq = 0
            ReDim Server.DSN1(0)
            ReDim Server.Database1(Server.DatabaseReq)
            Server.DSN1(0) = "BusinessMaster_Repo"
            Server.ServerFilename = "SrvName.txt"
            Dim Compnay As New CompnayName.CompnayInfo
            GlbSrvName = Server.Update_Server(Application.StartupPath)
            GlbSrvName = Server.Update_Server(Application.StartupPath)
            ' "NA" marks a failed lookup. Up to three more attempts follow, with a message after
            ' each miss. If all fail, the window closes and Load returns.
            If GlbSrvName = "NA" Then
                For iP As Integer = 0 To 2
                    GlbSrvName = Server.Update_Server(Application.StartupPath)
                    If GlbSrvName = "NA" Then
                        MsgBox("Data Server Not Found")
                    Else
                        ' A retry that succeeds sets State, and the block below then sets the same
                        ' globals as the first-attempt success branch. For example: NA first, then
                        ' a server name on the first retry, leads to State True, the loop exits,
                        ' and GlbS1 becomes 1.
                        State = True
                        Exit For
                    End If
                Next
                If State = False Then
                    Me.Close()
                    Exit Sub
                End If
            Else
                ' First-attempt success path. It leaves GlbS1 and GlbDatabaseName exactly as the
                ' retry path does.
                GlbS1 = 1
                GlbDatabaseName = Server.Database1(0)
            End If

            If State = True Then
                GlbS1 = 1
                GlbDatabaseName = Server.Database1(0)
            End If

            ' Title example: brand "Cafe" and company " Main " give "Cafe-Main - …". With an empty
            ' brand the untrimmed company name is used alone. IIf evaluates both arms, which is
            ' harmless here because every arm is a plain string.
            Me.Text = IIf(GlbBrandName.Trim.Length > 0, GlbBrandName & IIf(GlbCompName.Trim.Length > 0, "-" & GlbCompName.Trim, ""), GlbCompName) & " - " & "TortaLio ( Restarunt Management Software By Example Softworks)"
            Dim frmlogin As New frmLogin
            ' The modal login blocks Load until it closes. Its pbValid result is checked only
            ' further down, after the schema and menu steps have run.
            frmlogin.ShowDialog()
            Dim Sql As String
            Dim dttemp As clsTestDataSet

            ' A table exists when this sysobjects query returns a row. The table is created only
            ' when the query itself succeeded and found none.
            Sql = "SELECT * FROM dbo.sysobjects WHERE Name =  'GenPrimaryStore' AND Objectproperty(id,N'IsUserTable') = 1"
            dttemp = New clsTestDataSet
            ' call_datset returns True on success. A failed lookup skips the whole block without
            ' any message.
            If dttemp.call_datset(Sql, " ", " ", 0) = True Then
                If dttemp.TempDataset.Tables(0).Rows.Count <= 0 Then
                    dttemp.ExecuteCommand("CREATE TABLE [dbo].[GenPrimaryStore](" & _
                        " [nStoreGroup] [bigint] IDENTITY(1,1) NOT NULL, " & _
                        " [nSellStore] [bigint] NULL, " & _
                        " [nItPrimaryCode] [bigint] NULL, " & _
                        " [nActive] [int] NULL)", " ", " ", 0)
                End If
                dttemp = New clsTestDataSet
                ' A key value no real row uses returns zero rows but still yields the table's
                ' columns. Check_Column needs only those columns. The same trick is used below
                ' with -1, -109, -2345 and -15656.
                Sql = "Select * from GenPrimaryStore where nStoreGroup = -1"
                If dttemp.call_datset(Sql, " ", " ", 0) = True Then
                    Check_Column(dttemp.TempDataset.Tables(0), "nSellStore,bigint,nItPrimaryCode,bigint", "GenPrimaryStore")
                End If

            End If
            Sql = "SELECT * FROM dbo.sysobjects WHERE Name =  'Gen_PayMode' AND Objectproperty(id,N'IsUserTable') = 1"
            dttemp = New clsTestDataSet
            If dttemp.call_datset(Sql, " ", " ", 0) = True Then
                If dttemp.TempDataset.Tables(0).Rows.Count <= 0 Then
                    dttemp.ExecuteCommand("CREATE TABLE [dbo].[Gen_PayMode](" & _
                        " [nUcode] [int] IDENTITY(1,1) NOT NULL, " & _
                        " [cPayMode] [varchar](250) NULL)", " ", " ", 0)
                    ' The single 'Days' pay mode is inserted only in the run that creates the
                    ' table, so later starts do not insert it again.
                    dttemp.ExecuteCommand("Insert into Gen_PayMode(cPayMode) values('Days')", " ", " ", 0)

                End If
            End If
            dttemp = New clsTestDataSet
            Sql = "Select * from Gen_DayClose where nDayClose= -1"
            If dttemp.call_datset(Sql, " ", " ", 0) = True Then
                ' Adds nPro and nDiff as float columns to Gen_DayClose when they are missing.
                Check_Column(dttemp.TempDataset.Tables(0), "nPro,float,nDiff,Float", "Gen_DayClose")
            End If
            dttemp = New clsTestDataSet
            Sql = "Select * from GenTortaLio_MatIssue where nIssueCode= -1"
            If dttemp.call_datset(Sql, " ", " ", 0) = True Then
                Check_Column(dttemp.TempDataset.Tables(0), "nUserID,int,nForStore,int", "GenTortaLio_MatIssue")
            End If

            dttemp = New clsTestDataSet
            Sql = "Select * from Gen_PurchaseItem_Quat where nUcode= -109"
            If dttemp.call_datset(Sql, " ", " ", 0) = True Then
                Check_Column(dttemp.TempDataset.Tables(0), "nSGST,float,nCGST,float,nIGST,float,nCess,float", "Gen_PurchaseItem_Quat")
            End If

            dttemp = New clsTestDataSet
            Sql = "Select * from Gen_StoreTransfer where nTransferCode= -1"
            If dttemp.call_datset(Sql, " ", " ", 0) = True Then
                Check_Column(dttemp.TempDataset.Tables(0), "nUserID,int", "Gen_StoreTransfer")
            End If

            dttemp = New clsTestDataSet
            Sql = "Select * from Gen_DayClose_t where nDayClose= -1"
            If dttemp.call_datset(Sql, " ", " ", 0) = True Then
                Check_Column(dttemp.TempDataset.Tables(0), "nPro,float,nDiff,float", "Gen_DayClose_t")
            End If
            dttemp = New clsTestDataSet
            Sql = "Select * from GenAGItemMaster where nItCode= -2345"
            If dttemp.call_datset(Sql, " ", " ", 0) = True Then
                Check_Column(dttemp.TempDataset.Tables(0), "nDeposit,float", "GenAGItemMaster")
            End If
            dttemp = New clsTestDataSet
            Sql = "Select * from Gen_AGInvItem where nInvItemCode= -2345"
            If dttemp.call_datset(Sql, " ", " ", 0) = True Then
                Check_Column(dttemp.TempDataset.Tables(0), "nReturnDeposit,int", "Gen_AGInvItem")
            End If

            dttemp = New clsTestDataSet
            Sql = "Select * from Gen_TortaLioUser where nUserID= -1"
            If dttemp.call_datset(Sql, " ", " ", 0) = True Then
                Check_Column(dttemp.TempDataset.Tables(0), "nYcode,int", "Gen_TortaLioUser")
            End If

            Sql = "Select * from Gen_AGInvMast where nInvCode= -15656"
            If dttemp.call_datset(Sql, " ", " ", 0) = True Then
                ' The split is on commas only, so a type such as varchar(100) passes through
                ' whole. "cCompuName,varchar(100)" becomes "Add cCompuName varchar(100)".
                Check_Column(dttemp.TempDataset.Tables(0), "nYSrNo,bigint,cCompuName,varchar(100),nCounterNo,int", "Gen_AGInvMast")
            End If
            Sql = "SELECT * FROM dbo.sysobjects WHERE Name =  'Gen_CALDEZODiff' AND Objectproperty(id,N'IsUserTable') = 1"
            dttemp = New clsTestDataSet
            If dttemp.call_datset(Sql, " ", " ", 0) = True Then
                If dttemp.TempDataset.Tables(0).Rows.Count <= 0 Then
                    dttemp.ExecuteCommand("CREATE TABLE [dbo].[Gen_CALDEZODiff](" & _
                        " [nDiffCode] [bigint] IDENTITY(1,1) NOT NULL," & _
                        " [nItCode] [bigint] NULL, " & _
                        " [dDate] [datetime] NULL, " & _
                        " [nQty] [float] NULL, " & _
                        " [nStoreCode] [bigint] NULL, " & _
                        " [nUserID] [bigint] NULL, " & _
                        " [cReason] [varchar](100) NULL)", " ", " ", 0)
                End If
            End If

            Sql = "SELECT * FROM dbo.sysobjects WHERE Name =  'GenAGGrpNotification' AND Objectproperty(id,N'IsUserTable') = 1"
            dttemp = New clsTestDataSet
            If dttemp.call_datset(Sql, " ", " ", 0) = True Then
                If dttemp.TempDataset.Tables(0).Rows.Count <= 0 Then

                    dttemp.ExecuteCommand("CREATE TABLE [dbo].[GenAGGrpNotification]( " & _
                           " [nNotification] [bigint] IDENTITY(1,1) NOT NULL, " & _
                           " [nGrpCode] [bigint] NULL, " & _
                             " [cNotification] [varchar](1000) NULL, " & _
                           " [nBillOnly] [int] NULL)", " ", " ", 0)
                End If
            End If
            ' Menus are seeded only when GenCALDEZOMenu is empty. Version types are cumulative: B
            ' gets the base menus, S adds stock and purchase menus, and E adds BOM and consumption
            ' as well.
            dttemp = New clsTestDataSet
            Sql = "Select * from GenCALDEZOMenu"
            If dttemp.call_datset(Sql, " ", " ", 0) = True Then
                If dttemp.TempDataset.Tables(0).Rows.Count <= 0 Then

                    Dim s As String
                    Dim s1, s2 As String
                    s1 = "Insert into GenCALDEZOMenu(nMenuNo,cMenuName,cSysName,nType) Values("
                    s2 = ""

                    ' Trim and ToUpper let values such as " e" match. Any other version letter
                    ' inserts no menu rows, but the rights rows below are still written.
                    If GlbVersionType.Trim.ToUpper = "B" Or GlbVersionType.Trim.ToUpper = "S" Or GlbVersionType.Trim.ToUpper = "E" Then
                        ' Across the three groups the menu numbers cover 1 to 24 exactly once: B
                        ' inserts 1, 3, 4, 6, 8 and 24; S adds fifteen more; E adds 2, 17 and 18.
                        ' Every row has nType 1, which the rights loop requires. cSysName must
                        ' match a button's Name on one of the flow panels.
                        s = s1 & "1,'Item Master','cmdITemMaster',1)"
                        dttemp = New clsTestDataSet
                        dttemp.ExecuteCommand(s, " ", " ", 0)

                        s = s1 & "3,'Invoice List','cmdInvoice',1)"
                        dttemp = New clsTestDataSet
                        dttemp.ExecuteCommand(s, " ", " ", 0)

                        s = s1 & "4,'New Invoice','cmdNewInvoice',1)"
                        dttemp = New clsTestDataSet
                        dttemp.ExecuteCommand(s, " ", " ", 0)

                        s = s1 & "6,'Sales Report','Button2',1)"
                        dttemp = New clsTestDataSet
                        dttemp.ExecuteCommand(s, " ", " ", 0)

                        s = s1 & "8,'User Log','cmdUserLog',1)"
                        dttemp = New clsTestDataSet
                        dttemp.ExecuteCommand(s, " ", " ", 0)

                        s = s1 & "24,'User Update','cmdUserUpdate',1)"
                        dttemp = New clsTestDataSet
                        dttemp.ExecuteCommand(s, " ", " ", 0)
                    End If
                    If GlbVersionType.Trim.ToUpper = "S" Or GlbVersionType.Trim.ToUpper = "E" Then
                        s = s1 & "5,'Happy Hour','cmdHappy',1)"
                        dttemp = New clsTestDataSet
                        dttemp.ExecuteCommand(s, " ", " ", 0)

                        s = s1 & "7,'Party Detail','cmdPartyDetail',1)"
                        dttemp = New clsTestDataSet
                        dttemp.ExecuteCommand(s, " ", " ", 0)

                        s = s1 & "9,'Purchase Order','cmdPurchase',1)"
                        dttemp = New clsTestDataSet
                        dttemp.ExecuteCommand(s, " ", " ", 0)

                        s = s1 & "10,'Purchase Inward','cmdPurchaseInward',1)"
                        dttemp = New clsTestDataSet
                        dttemp.ExecuteCommand(s, " ", " ", 0)

                        s = s1 & "11,'Purchase Order Report','cmdPurchaseReport',1)"
                        dttemp = New clsTestDataSet
                        dttemp.ExecuteCommand(s, " ", " ", 0)

                        s = s1 & "12,'Purchase Inward Report','cmdPurInwReport',1)"
                        dttemp = New clsTestDataSet
                        dttemp.ExecuteCommand(s, " ", " ", 0)

                        s = s1 & "13,'Dispose Material','cmdDispose',1)"
                        dttemp = New clsTestDataSet
                        dttemp.ExecuteCommand(s, " ", " ", 0)

                        s = s1 & "14,'Dispose Report','cmdDisposeMatReport',1)"
                        dttemp = New clsTestDataSet
                        dttemp.ExecuteCommand(s, " ", " ", 0)

                        s = s1 & "15,'Transfer MAterial','cmdTrsferMain',1)"
                        dttemp = New clsTestDataSet
                        dttemp.ExecuteCommand(s, " ", " ", 0)

                        s = s1 & "16,'Day Close ','cmdDayClose',1)"
                        dttemp = New clsTestDataSet
                        dttemp.ExecuteCommand(s, " ", " ", 0)

                        s = s1 & "19,'MAterial Requition','cmdMatReq',1)"
                        dttemp = New clsTestDataSet
                        dttemp.ExecuteCommand(s, " ", " ", 0)

                        s = s1 & "20,'Production','cmdProduction',1)"
                        dttemp = New clsTestDataSet
                        dttemp.ExecuteCommand(s, " ", " ", 0)

                        s = s1 & "21,'Material Issue','cmdMatIssue',1)"
                        dttemp = New clsTestDataSet
                        dttemp.ExecuteCommand(s, " ", " ", 0)

                        s = s1 & "22,'Issue Report','cmdIssueReport',1)"
                        dttemp = New clsTestDataSet
                        dttemp.ExecuteCommand(s, " ", " ", 0)

                        s = s1 & "23,'Item Label','Button1',1)"
                        dttemp = New clsTestDataSet
                        dttemp.ExecuteCommand(s, " ", " ", 0)

                    End If
                    If GlbVersionType.Trim.ToUpper = "E" Then
                        s = s1 & "2,'BOM(Bill of Material)','cmdBOM',1)"
                        dttemp = New clsTestDataSet
                        dttemp.ExecuteCommand(s, " ", " ", 0)

                        s = s1 & "17,'Syncronize Consumption','cmdSyncroConsum',1)"
                        dttemp = New clsTestDataSet
                        dttemp.ExecuteCommand(s, " ", " ", 0)

                        s = s1 & "18,'Consumtion','cmdConsumtion',1)"
                        dttemp = New clsTestDataSet
                        dttemp.ExecuteCommand(s, " ", " ", 0)

                    End If

                    ' Every existing user gets one rights row for each menu number from 1 to 24,
                    ' all with nA 0. As a result, every seeded menu button starts hidden until a
                    ' right is set to 1.
                    Dim ssql As String = "SELECT nUserID, cUserName, cPassWord,  nActive, nStore, nCompCode FROM Gen_TortaLioUser"
                    Dim dt As New clsTestDataSet
                    If dt.call_datset(ssql, " ", " ", 0) = True Then
                        For iP As Integer = 0 To dt.TempDataset.Tables(0).Rows.Count - 1
                            For m As Integer = 1 To 24
                                s = "Insert into  GenTortaLioUserRights (nUCode,nUserCode,cUserGroup,nMenuNo,nA,cMenu) values(" + CStr(m * (iP + 1)) + "," & dt.TempDataset.Tables(0).Rows(iP)("nUserID") & ",'',"
                                s = s & m & ",0,'')"
                                dttemp = New clsTestDataSet
                                dttemp.ExecuteCommand(s, " ", " ", 0)
                            Next
                        Next
                    End If


                End If
            End If

            Sql = "SELECT * FROM dbo.sysobjects WHERE Name =  'GenCALDEZOMenu' AND Objectproperty(id,N'IsUserTable') = 1"
            dttemp = New clsTestDataSet
            If dttemp.call_datset(Sql, " ", " ", 0) = True Then
                If dttemp.TempDataset.Tables(0).Rows.Count <= 0 Then
                    dttemp.ExecuteCommand("CREATE TABLE [dbo].[GenCALDEZOMenu](" & _
                       " [nMenuNo] [bigint] NULL, " & _
                       " [cMenuName] [varchar] (100) NULL, " & _
                       " [cSysName] [varchar] (150) NULL, " & _
                       " [nType] [int] NULL)", " ", " ", 0)
                End If
            End If


            ' This is an inner join, so rights whose menu number has no GenCALDEZOMenu row are
            ' dropped. Buttons with no row here keep their designer state. Most are hidden and
            ' disabled; cmdTableWise stays usable, and cmdUserUpdate and cmdUserLog stay visible
            ' but disabled.
            Dim sRights As String
            sRights = "SELECT     GenTortaLioUserRights.nUCode,  GenTortaLioUserRights.nUserCode, GenTortaLioUserRights.cUserGroup, " & _
                " GenTortaLioUserRights.nMenuNo, isnull(GenTortaLioUserRights.nA,0) as nA, " & _
                " GenTortaLioUserRights.cMenu, GenTortaLioUserRights.nUserRight, " & _
                " GenCALDEZOMenu.cSysName, isnull(GenCALDEZOMenu.nType,0) as nType " & _
                " FROM GenTortaLioUserRights INNER JOIN GenCALDEZOMenu ON " & _
                " GenTortaLioUserRights.nMenuNo = GenCALDEZOMenu.nMenuNo " & _
                " Where GenTortaLioUserRights.nUserCode = " & MdlParameter.GlbUserCode

            ' Controls.Item(name) returns Nothing when a panel has no control with that name. A
            ' name not found on FlowLayoutPanel1 is then looked up on FlowLayoutPanel2, and names
            ' found on neither are skipped.
            dttemp = New clsTestDataSet
            If dttemp.call_datset(sRights, " ", " ", 0) = True Then
                Dim ctlButton As Button
                For ik As Integer = 0 To dttemp.TempDataset.Tables(0).Rows.Count - 1
                    ctlButton = New Button
                    ' nType arrives through isnull, so a missing type reads 0 and the row is
                    ' ignored instead of failing the comparison.
                    If dttemp.TempDataset.Tables(0).Rows(ik)("nType") = 1 Then
                        ctlButton = Me.FlowLayoutPanel1.Controls.Item(dttemp.TempDataset.Tables(0).Rows(ik)("cSysName"))
                        If ctlButton IsNot Nothing Then
                            ' Each matched button is first hidden and disabled, and only nA = 1
                            ' brings it back. Example: a row for cmdBOM with nA 0 leaves the BOM
                            ' button hidden, disabled and gray.
                            ctlButton.Enabled = False
                            ctlButton.Visible = False
                            If dttemp.TempDataset.Tables(0).Rows(ik)("nA") = 1 Then
                                ctlButton.Enabled = True
                                ctlButton.Visible = True
                            Else
                                ctlButton.BackColor = Color.Gray
                            End If
                        Else
                            ctlButton = Me.FlowLayoutPanel2.Controls.Item(dttemp.TempDataset.Tables(0).Rows(ik)("cSysName"))
                            If ctlButton IsNot Nothing Then
                                ctlButton.Enabled = False
                                ctlButton.Visible = False

                                If dttemp.TempDataset.Tables(0).Rows(ik)("nA") = 1 Then
                                    ctlButton.Enabled = True
                                    ctlButton.Visible = True
                                Else
                                    ctlButton.BackColor = Color.Gray
                                End If
                            End If
                        End If
                    End If
                Next
            End If

            ' An invalid login closes the main window.
            If frmlogin.pbValid = False Then
                Me.Close()
            End If


            ' The whole table is read once to get its column list. Each of the four setting
            ' columns is added only if that list lacks it. The list is not re-read after an ALTER,
            ' so each check depends only on the original schema.
            Sql = "Select * from GenGeneralFunction"
            Dim dtTemp1 As clsTestDataSet
            Dim dttemp2 As New clsTestDataSet

            dtTemp1 = New clsTestDataSet
            If dtTemp1.call_datset(Sql, " ", " ", 0) = True Then
                Dim l As Boolean = False
                For iC As Integer = 0 To dtTemp1.TempDataset.Tables(0).Columns.Count - 1
                    If dtTemp1.TempDataset.Tables(0).Columns(iC).ColumnName = "nDeno" Then
                        l = True
                    End If
                Next
                If l = False Then
                    Sql = "Alter Table GenGeneralFunction add nDeno int"
                    dttemp2.ExecuteCommand(Sql, " ", " ", 0)
                End If
                l = False
                For iC As Integer = 0 To dtTemp1.TempDataset.Tables(0).Columns.Count - 1
                    If dtTemp1.TempDataset.Tables(0).Columns(iC).ColumnName = "nResetSrNo" Then
                        l = True
                    End If
                Next
                If l = False Then
                    Sql = "Alter Table GenGeneralFunction add nResetSrNo int"
                    dttemp2.ExecuteCommand(Sql, " ", " ", 0)
                End If
                l = False
                For iC As Integer = 0 To dtTemp1.TempDataset.Tables(0).Columns.Count - 1
                    If dtTemp1.TempDataset.Tables(0).Columns(iC).ColumnName = "nTaxMode" Then
                        l = True
                    End If
                Next
                If l = False Then
                    Sql = "Alter Table GenGeneralFunction add nTaxMode int"
                    dttemp2.ExecuteCommand(Sql, " ", " ", 0)
                End If

                l = False
                For iC As Integer = 0 To dtTemp1.TempDataset.Tables(0).Columns.Count - 1
                    If dtTemp1.TempDataset.Tables(0).Columns(iC).ColumnName = "nSrNoFrom" Then
                        l = True
                    End If
                Next
                If l = False Then
                    Sql = "Alter Table GenGeneralFunction add nSrNoFrom int"
                    dttemp2.ExecuteCommand(Sql, " ", " ", 0)
                End If
            End If

            ' Columns just added hold NULL for existing rows, so isnull supplies the defaults: 0
            ' for nResetSrNo and nTaxMode, 1 for nSrNoFrom. Only the first row is read, and with
            ' no rows the globals keep their previous values.
            Sql = "Select isnull(nResetSrNo,0) as nResetSrNo,isnull(nSrNoFrom,1) as nSrNoFrom,isnull(nTaxMode,0) as nTaxMode from GenGeneralFunction"
            dtTemp1 = New clsTestDataSet

            If dtTemp1.call_datset(Sql, " ", " ", 0) = True Then
                If dtTemp1.TempDataset.Tables(0).Rows.Count > 0 Then
                    GlbSrNo = dtTemp1.TempDataset.Tables(0).Rows(0)("nResetSrNo")
                    GlbSrNoFrom = dtTemp1.TempDataset.Tables(0).Rows(0)("nSrNoFrom")
                    GlbTaxMode = dtTemp1.TempDataset.Tables(0).Rows(0)("nTaxMode")
                End If
            End If

            Dim SSQLCmd As String
            ' A user whose nYcode is NULL is treated as year 1.
            SSQLCmd = "SELECT nUserID, cUserName, cPassWord, nActive, nStore,  nCompCode, isnull(nYcode,1) as nYcode FROM Gen_TortaLioUser where nUserID = " & MdlParameter.GlbUserCode

            Dim dtYear As New clsTestDataSet
            If dtYear.call_datset(SSQLCmd, " ", " ", 0) = True Then
                If dtYear.TempDataset.Tables(0).Rows.Count > 0 Then
                    SSQLCmd = "SELECT nYcode, dSt_date, dEd_date, nfrz, cyearName  FROM TortaLiocurrent_year where nYcode = " & dtYear.TempDataset.Tables(0).Rows(0)("nYcode")
                    If dtYear.call_datset(SSQLCmd, " ", " ", 0) = True Then
                        ' A missing year row shows a message and closes the window. A found row
                        ' replaces the year bounds that child forms receive.
                        If dtYear.TempDataset.Tables(0).Rows.Count <= 0 Then
                            MsgBox("No Year Define")
                            Me.Close()
                        Else
                            pdST_DT = dtYear.TempDataset.Tables(0).Rows(0)("dSt_date")
                            pdED_DT = dtYear.TempDataset.Tables(0).Rows(0)("dEd_date")
                        End If
                    End If
                End If
            End If

            ' 0 means the normal stock label. Any other value shows the alternative text.
            If GlbUnerStock = 0 Then
                lblStock.Text = "Stock"
            Else
                lblStock.Text = "Unsert Stock"
            End If
            Dim sBlank As String = ""
            Me.Text = Me.Text & " - User :- " & MdlParameter.GlbUserName
            ' The opening-stock query is built for today and the sales store. GlbPreviousDayClose
            ' defaults to today and becomes the day after the returned row's dDate: a row dated
            ' day N gives N+1.
            Sql = clsAllString.Get_Opening_stk(Now.Date, 0, GlbSalesStore, 1)
            dtTemp1 = New clsTestDataSet
            GlbPreviousDayClose = Now.Date
            If dtTemp1.call_datset(Sql, " ", " ", 0) = True Then
                If dtTemp1.TempDataset.Tables(0).Rows.Count > 0 Then
                    GlbPreviousDayClose = dtTemp1.TempDataset.Tables(0).Rows(0)("dDate")

                    GlbPreviousDayClose = GlbPreviousDayClose.AddDays(1)
                End If
            End If

            ' From here on, child forms receive the company chosen at login, even though the
            ' details loaded at the start of Load were for company 1.
            pnCompCode = frmlogin.pnCompCode
            frmlogin.Dispose()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' cCol holds name,type pairs, read two items at a time. Example: "nPro,float,nDiff,Float"
    ''' checks nPro at index 0 and nDiff at index 2. If only nDiff is missing, it runs "Alter table
    ''' Gen_DayClose Add nDiff Float". An odd item count makes cC(i + 1) go out of range; the Catch
    ''' then shows the message and the remaining pairs are skipped.
    ''' </summary>
    Private Sub Check_Column(ByVal DT As DataTable, ByVal cCol As String, ByVal cTable As String)
        Try
            Dim cC() As String = cCol.Split(",")
            Dim l As Boolean = False
            For i As Integer = 0 To cC.Length - 1 Step 2
                l = False
                For j As Integer = 0 To DT.Columns.Count - 1
                    ' Both names are trimmed before comparing, so stray spaces in cCol do not
                    ' cause a duplicate ALTER.
                    If DT.Columns(j).ColumnName.ToString.Trim = cC(i).ToString.Trim Then
                        l = True
                        Exit For
                    End If
                Next
                If l = False Then
                    Dim DTT As New clsTestDataSet
                    ' A new helper runs each ALTER, and its result is not checked. A failed ALTER
                    ' therefore goes unreported here.
                    DTT.ExecuteCommand("Alter table " & cTable & " Add   " & cC(i) & " " & cC(i + 1), " ", " ", 0)
                End If
            Next
        Catch ex As Exception
            MsgBox(ex.Message, , "Checking Column")
        End Try
    End Sub
    ''' <summary>
    ''' Opens the BOM editor as a styled child. BOM has no company or date fields to pass.
    ''' </summary>
    Private Sub cmdBOM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBOM.Click
        Try
            Dim ofrmBOM As New frmBOM
            ofrmBOM.MdiParent = Me
            clscol.Set_Col(ofrmBOM)
            ofrmBOM.Show()
        Catch ex As Exception
            MsgBox(ex.Message, , "BOM")
        End Try
    End Sub

    ''' <summary>
    ''' Colour is applied before MdiParent is set. Both happen before Show, so the order makes no
    ''' visible difference.
    ''' </summary>
    Private Sub cmdITemMaster_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdITemMaster.Click
        Try
            Dim objItem As New frmItemMaster
            clscol.Set_Col(objItem)
            objItem.MdiParent = Me
            objItem.Show()
        Catch ex As Exception
            MsgBox(ex.Message, , "Item Master")
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPartyDetail.Click
        Try
            Dim op As New frmPartyInformation
            clscol.Set_Col(op)
            op.MdiParent = Me
            op.Show()
        Catch ex As Exception
            MsgBox(ex.Message, , "Party Call")
        End Try

    End Sub

    ''' <summary>
    ''' Opens the purchase inward form maximized with company and year bounds. That form names them
    ''' vdST_DT and vdED_DT.
    ''' </summary>
    Private Sub purchase_Inw()
        Try
            Dim frmPurInw As New frmPurchase
            frmPurInw.MdiParent = Me
            frmPurInw.pnCompCode = pnCompCode
            frmPurInw.vdST_DT = pdST_DT
            frmPurInw.vdED_DT = pdED_DT
            frmPurInw.WindowState = FormWindowState.Maximized
            clscol.Set_Col(frmPurInw)

            frmPurInw.Show()
        Catch ex As Exception
            MsgBox(ex.Message, , "Purchase ORder")
        End Try


    End Sub
    ''' <summary>
    ''' Styles the purchase order form with a new clsColor rather than the shared one. This form
    ''' takes its dates through dSt_date and dEd_date.
    ''' </summary>
    Private Sub Purchase_Order()
        Try
            Dim Op As New frmPurchaseQuatation1
            Op.nCompCode = pnCompCode
            Op.dSt_date = pdST_DT
            Op.dEd_date = pdED_DT
            Dim ocol As New clsColor
            ocol.Set_Col(Op)
            Op.MdiParent = Me
            Op.Show()

        Catch ex As Exception
            MsgBox(ex.Message, , "In Main(Purchase_Order)")
        End Try

    End Sub
    Private Sub cmdPurchase_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPurchase.Click
        Purchase_Order()
    End Sub

    ''' <summary>
    ''' The consumption button opens the same production report form that cmdProductionReport opens.
    ''' </summary>
    Private Sub cmdConsumtion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConsumtion.Click
        Try
            Dim op As New frmProductionReport
            clscol.Set_Col(op)
            op.MdiParent = Me
            op.Show()
        Catch ex As Exception
            MsgBox(ex.Message, , "Consumption")
        End Try

    End Sub

    ''' <summary>
    ''' Has no Try, so an error building or showing the sales report is not caught here. The report
    ''' always receives company 1.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim op As New frmSaleReport
        clscol.Set_Col(op)
        op.pdED_DT = pdED_DT
        op.pdST_DT = pdST_DT
        op.pnCompCode = 1
        op.MdiParent = Me
        op.Show()
    End Sub

    ''' <summary>
    ''' The dispose form gets the company code but no year bounds.
    ''' </summary>
    Private Sub cmdDispose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDispose.Click
        Dim op As New frmDisposeMaterial
        op.pnCompCode = pnCompCode
        clscol.Set_Col(op)
        op.MdiParent = Me
        op.Show()
    End Sub

    Private Sub cmdDisposeMatReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDisposeMatReport.Click
        Dim op As New frmDisposeRerpot
        clscol.Set_Col(op)
        op.MdiParent = Me
        op.Show()
    End Sub

    ''' <summary>
    ''' Turns sold invoice lines into ingredient consumption. Only invoices whose nInvCode is not
    ''' yet in Gen_TortaLioConsumtionMast are picked up, so a second run skips invoices already
    ''' synced. Everything runs in one transaction, and any failure rolls the whole run back.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSyncroConsum.Click
        ' The connection is opened and the transaction begun outside the Try, so a failure there
        ' is not caught by this handler.
        Dim con As New GeneralConnection
        Dim l As Integer = 0
        con.cnn("OPEN")
        Trn = con.Business_conn.BeginTransaction

        ' l = 1 tells the Catch that a transaction is open and must be rolled back. It is reset to
        ' 0 after Commit so a later error cannot roll back committed work.
        l = 1

        Try

            Dim nAmount As Double
            nAmount = 0
            Dim Sql As String = ""

            Dim ColDT As New clsTestDataSet
            Dim ColCmd As New SqlCommand
            Dim da As SqlDataAdapter
            Dim nConsum As Double
            Dim iC As Integer = 0
            ' The consumption adapters write on this connection and inside this transaction.
            Me.Gen_TortaLioConsumtionMastTableAdapter1.Connection = con.Business_conn
            ' SqlClient requires every command on a connection with a pending local transaction to
            ' carry that transaction, so both adapters and ColCmd are given Trn.
            Me.Gen_TortaLioConsumtionMastTableAdapter1.Transaction = Trn
            Me.Gen_TortaLioConsumtionItemTableAdapter1.Connection = con.Business_conn
            Me.Gen_TortaLioConsumtionItemTableAdapter1.Transaction = Trn
            ' Clearing and accepting first means only this run's invoice lines are iterated. Lines
            ' from an earlier sync do not linger in the dataset.
            Me.DssoDetail1.Gen_AGInvItem.Clear()
            Me.DssoDetail1.Gen_AGInvItem.AcceptChanges()
            ColCmd.CommandText = "Select * from Gen_AGInvItem where nInvCode not in (Select nInvCode from Gen_TortaLioConsumtionMast)"

            ColCmd.Connection = con.Business_conn
            ColCmd.Transaction = Trn
            da = New SqlDataAdapter(ColCmd)
            ' The NOT IN subquery limits the fill to lines of invoices with no master row yet. An
            ' invoice partly synced in a committed run would not reappear.
            da.Fill(Me.DssoDetail1.Gen_AGInvItem)
            For jK As Integer = 0 To Me.DssoDetail1.Gen_AGInvItem.Count - 1
                ' Despite its name, nAmount holds the invoice code. It becomes the master row's
                ' first value.
                nAmount = Me.DssoDetail1.Gen_AGInvItem.Item(jK).nInvCode
                If Me.DssoDetail1.Gen_AGInvItem.Item(jK).RowState <> DataRowState.Deleted Then

                    Me.DsMaterialManagement1.Gen_TortaLioConsumtionMast.AddGen_TortaLioConsumtionMastRow(nAmount, Me.DssoDetail1.Gen_AGInvItem.Item(jK).nItCode, Me.DssoDetail1.Gen_AGInvItem.Item(jK).nQty)
                    ' Update inserts the new master row. Its key is then read from the @vnOut
                    ' output parameter of the adapter's insert command and becomes the link for
                    ' the item rows.
                    Me.Gen_TortaLioConsumtionMastTableAdapter1.Update(Me.DsMaterialManagement1.Gen_TortaLioConsumtionMast)
                    nConsum = 0
                    nConsum = Me.Gen_TortaLioConsumtionMastTableAdapter1.Adapter.InsertCommand.Parameters("@vnOut").Value

                    ' The BOM scales each ingredient by the sold quantity. Example: 3 of item 50
                    ' with BOM rows (7, 0.2) and (9, 1) yields consumption rows (nConsum, 7, 0.6)
                    ' and (nConsum, 9, 3). An item with no BOM rows still gets its master row but
                    ' no item rows.
                    Sql = "SELECT " & nConsum & " as nConsumtion, nItMCode as nItCode,(nQty *" & Me.DssoDetail1.Gen_AGInvItem.Item(jK).nQty & " ) as nQty " & _
                                                " FROM GenTortaLioBOM where nItCode = " & Me.DssoDetail1.Gen_AGInvItem.Item(jK).nItCode

                    ColDT = New clsTestDataSet
                    ' The query runs on the same connection and transaction, so it works alongside
                    ' the uncommitted master insert. A failure is rethrown with the helper's error
                    ' text, which rolls back the whole run.
                    If ColDT.call_datset_withConn(con.Business_conn, Trn, Sql, " ", " ", 0) = True Then
                        For ik As Integer = 0 To ColDT.TempDataset.Tables(0).Rows.Count - 1
                            Me.DsMaterialManagement1.Gen_TortaLioConsumtionItem.AddGen_TortaLioConsumtionItemRow(nConsum, ColDT.TempDataset.Tables(0).Rows(ik)("nItCode"), ColDT.TempDataset.Tables(0).Rows(ik)("nQty"))
                        Next
                    Else
                        Throw New Exception(ColDT.cErr_msg)
                    End If
                    Me.Gen_TortaLioConsumtionItemTableAdapter1.Update(Me.DsMaterialManagement1.Gen_TortaLioConsumtionItem)

                    ' Accepting changes after each invoice line stops rows already inserted from
                    ' being sent again by the next Update.
                    Me.DsMaterialManagement1.Gen_TortaLioConsumtionItem.AcceptChanges()
                    Me.DsMaterialManagement1.Gen_TortaLioConsumtionMast.AcceptChanges()
                End If
            Next
            ' Commit happens only after every line is processed. Until then nothing from this run
            ' is visible to other connections.
            Trn.Commit()
            MsgBox("Syncronize Sucessfully")
            l = 0
        Catch ex As Exception
            If l = 1 Then
                Trn.Rollback()
            End If
            MsgBox(ex.Message, , "Syncronize BOM")
        End Try
    End Sub


    ''' <summary>
    ''' The purchase report receives the company code and year bounds before Show.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPurchaseReport.Click
        Try
            Dim op As New frmPurchaseRpt
            clscol.Set_Col(op)
            op.pdST_DT = pdST_DT
            op.pdED_DT = pdED_DT
            op.pnCompCode = pnCompCode
            op.MdiParent = Me
            op.Show()

        Catch ex As Exception
            MsgBox(ex.Message, , "Purchase Report")
        End Try

    End Sub

    Private Sub cmdInventory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNewInvoice.Click
        Try


            ' A new invoice needs a sales store. With GlbSalesStore at 0 or below, no form is
            ' opened.
            If GlbSalesStore <= 0 Then
                MsgBox("No Store Define please login through POS Consol")
                Exit Sub
            End If
            Dim op As New frmInvoiceNewEntry
            clscol.Set_Col(op)
            op.pdED_DT = pdED_DT
            op.pdST_DT = pdST_DT
            op.pnCompCode = pnCompCode
            op.MdiParent = Me
            op.WindowState = FormWindowState.Normal
            op.grdItem.Focus()
            op.Show()
            ' After the invoice opens, all open children are tiled side by side. This is why
            ' WindowState is set to Normal rather than Maximized.
            Me.LayoutMdi(MdiLayout.TileVertical)
        Catch ex As Exception
            MsgBox(ex.Message, , "New Invoice")
        End Try

    End Sub

    ''' <summary>
    ''' Opens the user log viewer as a styled child window.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUserLog.Click
        Try
            Dim ULog As New frmUserLog
            clscol.Set_Col(ULog)
            ULog.MdiParent = Me
            ULog.Show()
        Catch ex As Exception
            MsgBox(ex.Message, , "User Log")
        End Try

    End Sub

    ''' <summary>
    ''' Opens the happy hour form as a styled child window.
    ''' </summary>
    Private Sub cmdHappy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHappy.Click
        Try
            Dim Happy As New frmHappyHour
            clscol.Set_Col(Happy)
            Happy.MdiParent = Me
            Happy.Show()

        Catch ex As Exception
            MsgBox(ex.Message, , "Happy")
        End Try

    End Sub

    ''' <summary>
    ''' Transfer opens maximized. Its errors are shown without a title.
    ''' </summary>
    Private Sub cmdTrsferMain_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTrsferMain.Click
        Try
            Dim objTrans As New frmTransfer
            clscol.Set_Col(objTrans)
            objTrans.WindowState = FormWindowState.Maximized


            objTrans.MdiParent = Me
            objTrans.Show()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Day close gets the company code and opens maximized inside the main window.
    ''' </summary>
    Private Sub cmdDayClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDayClose.Click
        Try
            Dim newDayStoreClose As New frmDayCloseStore
            clscol.Set_Col(newDayStoreClose)
            newDayStoreClose.pnCompCode = pnCompCode
            newDayStoreClose.WindowState = FormWindowState.Maximized
            newDayStoreClose.MdiParent = Me
            newDayStoreClose.Show()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Has no Try. The issue form gets only the company code.
    ''' </summary>
    Private Sub cmdMatIssue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMatIssue.Click
        Dim OP As New frmIssueMaterial
        OP.pnCompCode = pnCompCode
        clscol.Set_Col(OP)
        OP.MdiParent = Me
        OP.Show()
    End Sub

    ''' <summary>
    ''' Has no Try and passes no company or dates.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIssueReport.Click
        Dim OP As New frmIssueReport
        clscol.Set_Col(OP)
        OP.MdiParent = Me
        OP.Show()
    End Sub

    Private Sub cmdTransferReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' Opens the label printing form as a styled child window.
    ''' </summary>
    Private Sub Button1_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim op As New frmPrintLabel
        op.MdiParent = Me
        clscol.Set_Col(op)
        op.Show()
    End Sub

    ''' <summary>
    ''' The material request button opens frmProduction with company 1 and no year bounds.
    ''' </summary>
    Private Sub cmdMatReq_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMatReq.Click
        Try
            Dim OP As New frmProduction
            OP.pnCompCode = 1
            OP.MdiParent = Me
            clscol.Set_Col(OP)
            OP.Show()
        Catch ex As Exception
            MsgBox(ex.Message, , "Actual Production")
        End Try

    End Sub

    Private Sub cmdPurchaseInward_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPurchaseInward.Click
        purchase_Inw()
    End Sub

    ''' <summary>
    ''' The production form is not styled through clsColor. It takes company and dates through its
    ''' own property names.
    ''' </summary>
    Private Sub cmdProduction_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdProduction.Click
        Try
            Dim Op As New frmProduction_new
            Op.nCompCode = pnCompCode
            Op.dST_Date = pdST_DT
            Op.dED_Date = pdED_DT
            Op.MdiParent = Me
            Op.Show()
        Catch ex As Exception
            MsgBox(ex.Message, , "Production")
        End Try


    End Sub

    ''' <summary>
    ''' Change password is modal and disposed as soon as it closes, so nothing from it is read back.
    ''' </summary>
    Private Sub cmdUserUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUserUpdate.Click
        Try
            Dim frmChangePass As New frmChangePassword
            frmChangePass.ShowDialog()
            frmChangePass.Dispose()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint

    End Sub

    ''' <summary>
    ''' The table-wise view, the one button the existing comment says stays usable, gets company and
    ''' dates and opens maximized.
    ''' </summary>
    Private Sub cmdTableWise_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTableWise.Click
        Try
            Dim ofrmTable As New frmShowTable
            clscol.Set_Col(ofrmTable)
            ofrmTable.MdiParent = Me
            ofrmTable.pdED_DT = pdED_DT
            ofrmTable.pdST_DT = pdST_DT
            ofrmTable.pnCompCode = pnCompCode
            ofrmTable.WindowState = FormWindowState.Maximized
            ofrmTable.Show()
        Catch ex As Exception
            MsgBox(ex.Message, , "Table Wise")
        End Try

    End Sub

    ''' <summary>
    ''' Opens the production report without company or dates.
    ''' </summary>
    Private Sub cmdProductionReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdProductionReport.Click
        Dim op As New frmProductionReport
        clscol.Set_Col(op)
        op.MdiParent = Me
        op.Show()
    End Sub

    Private Sub Button5_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub Button4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Errors are caught here, so the extra Try in cmdReturnDeposit_Click only catches what this
    ''' method cannot.
    ''' </summary>
    Private Sub Return_Deposit()
        Try
            Dim op As New frmReturnDeposit
            op.MdiParent = Me
            clscol.Set_Col(op)
            op.Show()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub cmdReturnDeposit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdReturnDeposit.Click
        Try
            Return_Deposit()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    Private Sub cmdPurInwReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPurInwReport.Click

    End Sub


    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        Try

        Catch ex As Exception
            MsgBox(ex.Message, , "Check It")
        End Try
    End Sub

    ''' <summary>
    ''' Closes the current user's open invoices into a new batch inside one transaction. An invoice
    ''' counts as open when nBatchNo is NULL and nClose is NULL or 0.
    ''' </summary>
    Private Sub Batch_Close()
        Dim l As Integer = 0
        Try
            Dim Sql As String
            Sql = "Select * from  Gen_AGInvMast where nBatchNo is null and isnull(nClose,0) = 0 and nUserID = " & GlbUserCode
            Dim ncmd As SqlCommand
            Dim nCon As GeneralConnection
            Dim dt As clsTestDataSet

            Dim s As String
            ' Batch name format: the user name, a hyphen, then day-month-year and hour:minute in
            ' 24-hour time.
            Dim cBatchName As String = GlbUserName & "-" & Now.ToString("dd-MM-yyyy HH:mm")
            ' The INSERT and the SET run as one batch, so @@identity returns the id of the row
            ' just inserted and hands it back through @vnOut.
            s = "Insert into Gen_Inv_Batch  (cBatchName, nUserID, dDate) Values  ( @cBatchName," & GlbUserCode & ", getdate()); SET @vnOut = @@identity;"
            dt = New clsTestDataSet

            nCon = New GeneralConnection
            nCon.cnn("OPEN")
            Trn = nCon.Business_conn.BeginTransaction
            l = 1

            ncmd = New SqlCommand(s, nCon.Business_conn, Trn)
            ncmd.Parameters.AddWithValue("@cBatchName", cBatchName)
            ' The output parameter must be declared before execution for the new batch id to be
            ' readable afterwards.
            ncmd.Parameters.Add(New SqlParameter("@vnOut", SqlDbType.BigInt)).Direction = ParameterDirection.Output
            ncmd.ExecuteNonQuery()
            ' Only a positive id runs the update. Example: id 42 sets nBatchNo = 42 and nClose = 1
            ' on every open invoice of this user; invoices of other users are untouched.
            If ncmd.Parameters("@vnOut").Value > 0 Then
                Sql = " Update Gen_AGInvMast set nBatchNo=  " & ncmd.Parameters("@vnOut").Value & " ,nClose = 1 Where nBatchNo is null " & _
                    " and isnull(nClose,0) = 0 and nUserID = " & GlbUserCode
                ' The same command object is reused for the update, so it keeps the connection and
                ' the transaction.
                ncmd.CommandText = Sql
                ncmd.ExecuteNonQuery()

            End If

            Trn.Commit()
            l = 0
            nCon.cnn("CLS")

        Catch ex As Exception
            ' Rollback only when the transaction was begun and not yet committed. An error while
            ' opening the connection leaves l at 0.
            If l = 1 Then
                Trn.Rollback()

            End If
            MsgBox(ex.Message, , "Batch Close Process")
        End Try
    End Sub
    ''' <summary>
    ''' Batch_Close catches its own errors, so the login prompt appears even when closing the batch
    ''' failed. A failed login then closes the main window.
    ''' </summary>
    Private Sub cmdBatchClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBatchClose.Click
        Try
            Batch_Close()
            Dim frmlogin As New frmLogin
            frmlogin.ShowDialog()
            frmlogin.Dispose()
            If frmlogin.pbValid = False Then
                Me.Close()
                Exit Sub
            End If

        Catch ex As Exception
            MsgBox(ex.Message, , "Batch Close")
        End Try
    End Sub

    ''' <summary>
    ''' User management opens without clscol styling or company data.
    ''' </summary>
    Private Sub cmdUSerManagement_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUM.Click
        Try
            Dim s As New frmUserUpdate
            s.MdiParent = Me
            s.Show()
        Catch ex As Exception
            MsgBox(ex.Message, , "User Management")
        End Try
    End Sub
End Class
