' Keeps application-wide settings, user message texts and company details as public module fields,
' and fills the company and server fields at startup. GlbSet_CompnayDetail checks registration
' through a private CompnayInfo instance, then loads the company record for a code and sets the
' demo and web flags. Next it picks a SQL Server data source by opening and closing test
' connections to master, and stores the name that worked in GlbLoc. Last it copies the company
' record into the globals, so code that reads those fields or GlbLoc depends on this function
' having run first. Write_Bound_Values is a separate helper for bound controls.
Imports CompnayName
Imports System.Data.SqlClient
Imports System.IO
Module MdlParameter

 
    ''' <summary>
    ''' Fields keep these initial values until assigned elsewhere; GlbSet_CompnayDetail assigns only
    ''' the company, flag and server fields.
    ''' </summary>
    Public GlbTaxMode As Integer = 0
    Public GlbStartDate As Date
    Public GlbFssi As String = ""
    Public GlbDemo As Boolean = False
    Public GlbWebBase As Boolean = False
    Public GlbIPAddress As String = ""
    Public GlbIPUserID As String = ""
    Public GlbIPUserPass As String = ""

    Public GlbSrNo As Integer = 0
    Public GlbSrNoFrom As Integer = 1
    Public GlbVNAC As Integer = 0
    Public GlbUnerStock As Integer = 0
    Public GlbGSTNo As String = ""
    Public GlbUserName As String = ""
    Public GlbSalesStore As Integer = 0
    Public GlbInvTypeWithImage As Integer = 0
    Public GlbConnectionString As String = ""
    Public GlbExpDate As Integer = 0
    ''' <summary>
    ''' Groups an integer, a connection and a transaction so they can be passed around as one value.
    ''' </summary>
    Structure Conn_Obj
        Public i As Integer
        Public conn1 As Data.SqlClient.SqlConnection
        Public Trn1 As Data.SqlClient.SqlTransaction
    End Structure

    Public GlbInvoiceType As String = "0"
    Public GlbCashBankGrp() As Integer = {9, 35}
    Public GlbStockDelete As Integer = 0
    Public vbFailConnection As Boolean
    Public GlbPurInw_DocName As String = ""
    Public GlbSubInw_DocName As String = ""
    Public GlbSaleDC_DocName As String = ""
    Public GlbPurchaseReturn_DocName As String = ""
    Public GlbPurchaseOrder_DocName As String = ""
    ''' <summary>
    ''' A VB array bound of 1 gives indexes 0 and 1, so this holds two connection strings.
    ''' </summary>
    Public GlbConn(1) As String
    Public GlbPurchaseInd As Integer = 0
    Public Active_Main_Button_Name As String
    Public Active_Sub_Button_Name As String
    ''' <summary>
    ''' Texts for failed godown and stock updates, kept here so every form shows the same wording.
    ''' </summary>
    Public GlbMsgFailGDTRN As String = "Fail to Update Godown Transction"
    Public GlbMsgFailUPDSTK As String = "Fail to Update Stock"
    Public GlbMsgFailCONSUGDTRN As String = "Fail to Update Consumble Godown Transction"
    Public GlbMsgFailCONSUUPDSTK As String = "Fail to Update Consumble Stock"

    Public GlbMsgTaxFail As String = "Tax Updation fail"
    Public GlbMsgItemFail As String = "Item Updation fail"
    Public GlbMsgSTKUPDFail As String = "Stock Updation fail"
    Public GlbMsgSTKTRNFail As String = "Stock Transction Updation fail"
    Public GlbMsgInqFail As String = "Inquiry Updation Fail, Try again"
    Public GlbMsgQuatFail As String = "Quatation Updation Fail, Try again"
    Public GlbMsgSalOrdFail As String = "Sale Order Updation Fail, Try again"
    Public GlbMsgPurOrdFail As String = "Purchase Order Updation Fail, Try again"
    Public GlbMsgProOrdFail As String = "Production Order Updation Fail, Try again"
    Public GlbFontName As New Font("Tahoma", 10)
    Public GlbDeletStock As Integer
    Public GlbPh1 As String
    Public GlbPh2 As String
    Public GlbFax1 As String
    Public GlbCST As String
    Public GlbEcc As String
    Public GlbPLA As String
    Public GlbPAN As String
    Public GlbPANAuthority As String
    Public GlbOUTGOING As String = ""
    Public GlbINCOMING As String = ""
    Public GlbSMTPOutPort As String = ""
    Public GlbSMTPInPort As String = ""
    Public GlbSMTPUser As String = ""
    Public GlbSMTPPass As String = ""
    Public GlbSMTPHost As String
    Public GlbCompName As String = ""
    Public GlbCompPrefix As String = ""
    Public GlbCompAdd1 As String = ""
    Public GlbCompAdd2 As String = ""
    Public GlbCompAdd3 As String = ""
    Public GlbCompCity As String = ""
    Public GlbSrvName As String
    Public GlbDatabaseName As String
    Public GlbUserCode As Integer = 0
    Public GlbS1 As Integer = 0
    Public GlbQCCompulsory As Integer = 1
    Public GlbProInwMore As Integer = 0
    Public GlbPurInwMore As Integer = 1
    Public GlbRound1 As Integer = 2
    Public GlbRound1_Pur As Integer = 2
    Public GlbTaxInvNo As Integer = 0
    ''' <summary>
    ''' Validation texts shown to the user when an entry on a form is missing or out of range.
    ''' </summary>
    Public GlbMsgParty As String = "Please Enter Valid Party / Client Name"
    Public GlbMsgIndNotSlect As String = "Please Select Valid Indent"
    Public GlbMsgPartySelect As String = "Please Select Party"
    Public GlbMsgContSelect As String = "Please Select Contect Person"
    Public GlbMsgCont As String = "Please Enter Valid Contact Person"
    Public GlbMsgSalesExec As String = "Please Enter Valid Sales Executive Name"
    Public GlbMsgNoItem As String = "Please Select Item "
    Public GlbMsgQty As String = "Quantity Must be More then Zero"
    Public GlbMsgQtyZero As String = "Quantity Must be More then or Equall to Zero"
    Public GlbMsgRate As String = "Rate Must be More then Zero"
    Public GlbMsgRateZero As String = "Rate Must be More Then or Equall to Zero"
    Public GlbMsgItemName As String = "Please Enter Item Name"
    Public GlbMsgGrpName As String = "Please Enter Valid Group Name"
    Public GlbMsgNarration As String = "Please Enter Valid Narration"
    Public GlbMsgDate As String = "Please Eneter Valid Date"
    Public GlbMsgInvDate As String = "Invoice Date Not Proper"
    Public GlbMsgChallDate As String = "Challan Date is Not Proper"
    Public GlbMsgTaxRate As String = "Tax Rate Properly Not Selected"
    Public GlbMsgDiscAmt As String = "Discount Must be Equall to More then Zero"
    Public GlbAvailInw_Pro As String = " Available Production Inward"
    Public GlbAvailOrd_Pro As String = "Available Production Order"
    Public GlbAvailOrd_Sal As String = "Available Sale Order"
    Public GlbAvailDC_Sal As String = "Available DC"
    Public GlbAvailTInv_Sal As String = "Available Tax Invoice"
    Public GlbAvailRInv_Sal As String = "Available Retail Invoice"
    Public GlbAvailOrd_Pur As String = "Available Purchase Order"
    Public GlbAvailInw_Pur As String = "Available Purchase Inward"
    Public GlbMsgQtyProper As String = "Please Enter Proper Qty"
    Public GlbAvailInw_Sub As String = "Available Subcontract Inward"
    Public GlbNoQtyForReplac As String = "No QC Available for Replacement"
    Public GlbNoQtyForRejection As String = "No QC Available for Rejection"
    Public GlbNoQtyForReturn As String = "No Inward Available for Return"
    Public GlbNoQtyToReturn As String = "No Outword Available for Return"
    Public GlbNoQCSELECT As String = "Please Select QC Report"
    Public GlbMSGSucessfulySave As String = "Save Sucessfully"

    Public GlbRSeprator As String
    Public GlbTSeprator As String
    Public GlbRSrNoSequ As Integer
    Public GlbTSrNoSequ As String
    Public GlbYearName As String = ""
    Public GlbRYear As Integer
    Public GlbTYear As Integer
    Public GlbRYearSeQue As String = ""
    Public GlbTYearSeQue As String = ""

    Public GlbnRWord1 As Integer
    Public GlbnTWord1 As Integer
    Public GlbRWord1 As String = ""
    Public GlbTWord1 As String = ""
    Public GlbRWord1Seque As Integer
    Public GlbTWord1Seque As Integer
    Public GlbVersionType As String = "B"
    Public GlbnRWord2 As Integer
    Public GlbnTWord2 As Integer
    Public GlbRWord2 As String = ""
    Public GlbTWord2 As String = ""
    Public GlbRWord2Seque As Integer
    Public GlbTWord2Seque As Integer
    Public GlbPhoneLine As String = " "
    Public GlbCodeDesc As Boolean = False
    Public GlbLoc As String = ""
    ''' <summary>
    ''' Bounds (2, 1) give 3 by 2 cells; Ar_Item_Width below has three entries, the same count as
    ''' the first dimension.
    ''' </summary>
    Public Ar_Item_List(2, 1) As String
    Public Ar_Item_Width(2) As Integer
    Public GlbbCT_VT As Boolean = False
    Public GlbDocType As String = " "
    Public GlbItemName As String
    Public GlbBrandName As String = ""
    Public GlbSlogan As String
    Public GlbWebSite As String = ""
    Public GlbEmail As String = ""
    Public GlbManageBy As String = ""
    Public GlbPrintMode As Integer = 0
    ''' <summary>
    ''' Now.Date is read once, when the module's fields are first initialized, and the time of day
    ''' is dropped; later reads do not refresh it.
    ''' </summary>
    Public GlbPreviousDayClose As Date = Now.Date
    ''' <summary>
    ''' Shared by every call to GlbSet_CompnayDetail, so values set on it in one call are still
    ''' there on the next.
    ''' </summary>
    Private comp_1 As New CompnayInfo

    ''' <summary>
    ''' Declared without a return type, so it returns Object; no return value is assigned, so
    ''' callers get Nothing. CompCode1 defaults to 0 and is passed straight to Get_CompName.
    ''' </summary>
    Public Function GlbSet_CompnayDetail(Optional ByVal CompCode1 As Integer = 0)
        ' Application.Exit only asks the message loops to close and then returns, so the rest of
        ' this method still runs after the message box.
        If comp_1.Room_Jafri("<REGISTRATION_KEY>") <> "<REGISTRATION_RESPONSE>" Then
            MsgBox("Required Registration")
            Application.Exit()

        End If
        ' These properties are set before Get_CompName runs; the web branch below reads c1GST,
        ' c1CST and c1ECC after that call.
        comp_1.c1GST = "JOHN*DOE"
        comp_1.c1CST = "=JANE"
        comp_1.c1ECC = ("+JACK")
        comp_1.Get_CompName(CompCode1)
        If comp_1.MachineName.Trim.Length > 0 Then
            GlbItemName = comp_1.MachineName
        Else
            GlbItemName = ""
        End If

        Dim cn As New SqlConnection
        ' IIf evaluates both branches; the comparison trims and upper-cases first, so a cCST of "
        ' d " also marks a demo copy.
        GlbDemo = IIf((comp_1.cCST.Trim.ToUpper = "D"), True, False)
        GlbWebBase = IIf((comp_1.cGST.Trim.ToUpper = "W"), True, False)
        If GlbWebBase Then
            ' c1GST chooses between a named instance on one host and a default instance on
            ' another.
            If comp_1.c1GST.ToString = "2" Then
                GlbIPAddress = "203.0.113.10\MSSQLSERVER2012"
            Else
                GlbIPAddress = "203.0.113.11"
            End If

            GlbIPUserID = comp_1.c1CST
            ' The password is assigned only in this case; otherwise GlbIPUserPass keeps its
            ' current value, which starts as an empty string.
            If comp_1.c1ECC.ToString = "1" Then
                GlbIPUserPass = My.MySettings.Default.IPUserPass
            End If
        End If

        ' The match is exact after trimming, and case-sensitive. On a match no server is probed
        ' and GlbLoc gets a fixed marker.
        If comp_1.Icon1.Trim = "Icon.ico" Then
            GlbLoc = "LLLL"
        Else
            Try
                Dim Lctstr As String
                Dim SpacePos As Integer
                Dim lctStartPos As Integer
                ' If SrvName.txt is missing, this constructor throws and the outer Catch goes
                ' straight to the "(local)" probe.
                Dim sr As New StreamReader(Application.StartupPath & "\SrvName.txt")
                Lctstr = clsGetServerInfo.vcServer
                sr.Close()
                ' For a web-based setup the function returns here, so none of the company fields
                ' copied at the end are set on this path.
                If GlbWebBase Then Exit Function
                ' A name beginning with "NA", or a blank one, means no server is known. "(Local)"
                ' is tried first, then "(local)", and both jumps skip reading the file.
                If Left(Lctstr, 2) = "NA" Or Lctstr.Trim.Length = 0 Then
                    Try
                        If cn.State = ConnectionState.Open Then cn.Close()
                        cn.ConnectionString = "data source = (Local);initial catalog=master;integrated security=SSPI;persist security info=False;packet size=4096"
                        cn.Open()
                        cn.Close()
                        GlbLoc = "(Local)"
                        Lctstr = GlbLoc
                        GoTo Endzz
                    Catch ex As Exception
                        Try
                            If cn.State = ConnectionState.Open Then cn.Close()
                            cn.ConnectionString = "data source = (local);initial catalog=master;integrated security=SSPI;persist security info=False;packet size=4096"
                            cn.Open()
                            cn.Close()
                            GlbLoc = "(local)"
                            Lctstr = GlbLoc
                        Catch ex1 As Exception
                            MsgBox("SQL Server Not Present ::" & ex1.Message, , "GlbSet_CompnayDetail-(local)")
                            Application.Exit()
                            Exit Function
                        End Try
                        GoTo Endzz
                    End Try
                End If
                ' Takes the text before the first ";" and drops its first three characters. For
                ' example, "[1]SRV01;x" becomes "[1]SRV01" and then "SRV01". With no ";", IndexOf
                ' gives -1, Left throws, and the outer Catch takes over.
                sr = New StreamReader(Application.StartupPath & "\SrvName.txt")
                Lctstr = sr.ReadToEnd()
                sr.Close()
                SpacePos = Lctstr.IndexOf("[1]")
                lctStartPos = Lctstr.IndexOf(";")
                Lctstr = Left(Lctstr, lctStartPos)
                Lctstr = Right(Lctstr, Len(Lctstr) - 3)
Endzz:
                ' Only "(LOCAL)" in any casing is probed under its own spelling. Any other name,
                ' including one read from the file, is replaced by "(Local)" once that probe
                ' opens.
                If Lctstr.Trim.ToUpper = "(LOCAL)" Then
                    If cn.State = ConnectionState.Open Then cn.Close()
                    cn.ConnectionString = "data source = " & Lctstr & ";initial catalog=master;integrated security=SSPI;persist security info=False;packet size=4096"
                    cn.Open()
                    cn.Close()
                    GlbLoc = Lctstr
                Else
                    If cn.State = ConnectionState.Open Then cn.Close()
                    cn.ConnectionString = "data source = (Local);initial catalog=master;integrated security=SSPI;persist security info=False;packet size=4096"
                    cn.Open()
                    cn.Close()
                    GlbLoc = "(Local)"
                End If
            Catch ex As Exception
                ' Last fallback for any failure above; if "(local)" cannot be opened either, the
                ' user is told and the application is asked to exit.
                Try
                    If cn.State = ConnectionState.Open Then cn.Close()
                    cn.ConnectionString = "data source = (local);initial catalog=master;integrated security=SSPI;persist security info=False;packet size=4096"
                    cn.Open()
                    cn.Close()
                    GlbLoc = "(local)"
                Catch ex1 As Exception
                    MsgBox("SQL Server Not Present ::" & ex1.Message, , "GlbSet_CompnayDetail-(local)")
                    Application.Exit()
                    Exit Function
                End Try
            End Try
        End If

        ' Several globals share one source field: cAdd1 feeds GlbPLA and GlbCompAdd1, cAdd2 feeds
        ' GlbPAN and GlbCompAdd2, and cAdd3 feeds GlbCompAdd3, GlbDocType and GlbPANAuthority.
        GlbVersionType = comp_1.cGlbVersion
        GlbInvoiceType = comp_1.PrintType
        GlbCompName = comp_1.cCompName
        GlbBrandName = comp_1.pcBrandName
        GlbSlogan = comp_1.pcBrandSlogan
        GlbCST = comp_1.cCST
        GlbEcc = comp_1.cECC
        GlbGSTNo = comp_1.cGSTNo
        GlbPh1 = comp_1.cTel1
        GlbPh2 = comp_1.cTel2
        GlbFax1 = comp_1.cFax1
        GlbPLA = comp_1.cAdd1
        GlbFssi = comp_1.cGlbFIIS
        GlbPAN = comp_1.cAdd2
        GlbCompAdd1 = comp_1.cAdd1
        GlbCompAdd2 = comp_1.cAdd2
        GlbCompAdd3 = comp_1.cAdd3
        GlbCompCity = comp_1.cCity
        GlbWebSite = comp_1.cWebSite
        GlbEmail = comp_1.cEmail
        GlbManageBy = comp_1.pcManageBy
        ' True whenever c1GST is not blank after trimming.
        GlbbCT_VT = IIf(comp_1.c1GST.Trim.Length > 0, True, False)
        GlbDocType = comp_1.cAdd3
        GlbPANAuthority = comp_1.cAdd3
        ' Reset on each call, then set to 1 only when cTel2 trims to exactly "C", case-sensitive.
        ' GlbPh2 above also takes cTel2.
        GlbUnerStock = 0
        If comp_1.cTel2.Trim.Length > 0 Then
            If comp_1.cTel2.Trim = "C" Then
                GlbUnerStock = 1
            End If
        End If


    End Function


    Public Function GlbCheck_Active(Optional ByVal vnUserID As Object = 0) As Boolean


        Return False

    End Function
    ''' <summary>
    ''' Writes the boxes bound through this manager into its current row before EndCurrentEdit, as
    ''' .NET's EndCurrentEdit does itself and Mono's does not; a box that does not parse leaves the
    ''' row's value.
    ''' </summary>
    Public Sub Write_Bound_Values(ByVal vBM As BindingManagerBase)
        For Each vBind As Binding In vBM.Bindings
            ' The empty Catch keeps one failing binding from stopping the loop, so the remaining
            ' bindings are still written.
            Try
                vBind.WriteValue()
            Catch ex As Exception
            End Try
        Next
    End Sub
End Module
