' Collects a SQL Server name and one or two database names, checks them, and on confirmation runs
' Update_Info. Update_Info connects to master through GetConnect, can attach databases from
' MDF/LDF files picked with the file buttons, and can register ODBC DSNs. It then passes the names
' to clsGetServerInfo.Update_serverinfo. Valid1 records whether the last confirmation succeeded,
' and the form closes itself on success, so a caller reads Valid1, ServerName and Database1
' afterwards. Database1 and DSN1 must be sized by the caller beforehand, since Update_Info indexes
' both without resizing them.
Imports System.Data.SqlClient
Public Class frmGetServerName
    Public ServerName As String
    ''' <summary>
    ''' Receives the database names on success: index 0 always, and index 1 only in two-database
    ''' mode, otherwise it keeps whatever it held before.
    ''' </summary>
    Public Database1() As String
    Public Lenth1 As Integer = 0
    Public Path1 As String = ""
    ''' <summary>
    ''' Set True only when Update_Info succeeds from the confirm button; every failure path that
    ''' sets it leaves it False.
    ''' </summary>
    Public Valid1 As Boolean = False
    ''' <summary>
    ''' DSN names to register: entry 0 is always used on the DSN path, and entry 1 only when the
    ''' upper bound is above zero.
    ''' </summary>
    Public DSN1() As String

    ''' <summary>
    ''' Opened against master by GetConnect and used by the sp_attach_db commands in Update_Info.
    ''' </summary>
    Dim con As SqlConnection

    ''' <summary>
    ''' ODBC installer entry point; a nonzero return means the data source was configured.
    ''' </summary>
    Private Declare Function SQLConfigDataSource Lib "ODBCCP32.DLL" (ByVal hwndParent As Integer, ByVal fRequest As Integer, ByVal lpszDriver As String, ByVal lpszAttributes As String) As Integer

    Private Sub frmGetServerName_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub

    ''' <summary>
    ''' RadioButton1 is single-database mode, so the second name box is disabled; in the other mode
    ''' both boxes are enabled.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        If RadioButton1.Checked = True Then
            txtDatabase2.Enabled = False
            txtDatabase1.Enabled = True
        Else
            txtDatabase2.Enabled = True
            txtDatabase1.Enabled = True
        End If

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim Valid As Boolean
        ' An empty server name exits silently. The "NA" check on the server name is
        ' case-sensitive, unlike the database checks below, which upper-case first.
        If txtServerName.Text.Trim.Length > 0 Then
            If Trim(txtServerName.Text) = "NA" Then
                MsgBox("Please Specify The Server Name or contect Vendor")
                txtServerName.Focus()
                Exit Sub
            End If
            If RadioButton1.Checked = True Then
                ' In single-database mode an empty name ends with Valid1 False and no message.
                If txtDatabase1.Text.Trim.Length > 0 Then
                    If UCase(txtDatabase1.Text.Trim) = "NA" Then
                        MsgBox("Please Specify The Database Name or Contect Vendor")
                        txtDatabase1.Focus()
                        Exit Sub
                    End If

                    Valid = Update_Info()
                    If Valid = True Then
                        Valid1 = True
                        Me.Close()
                    Else
                        Valid1 = False
                    End If
                ElseIf UCase(txtDatabase1.Text.Trim) = "NA" Then
                    MsgBox("Please Specify The Database Name or Contect Vendor")
                    txtDatabase1.Focus()
                Else
                    Valid1 = False
                    Exit Sub
                End If
            Else
                ' Two-database mode needs both boxes non-empty before any "NA" check.
                If txtDatabase1.Text.Trim.Length = 0 Or txtDatabase2.Text.Trim.Length = 0 Then
                    MsgBox("Specify Database")
                    Valid1 = False
                    Exit Sub
                ElseIf txtDatabase1.Text.Trim.Length > 0 And UCase(txtDatabase2.Text.Trim) <> "NA" Then
                    If UCase(txtDatabase1.Text.Trim) = "NA" Then
                        MsgBox("Please Specify The Database Name or Contect Vendor")
                        txtDatabase1.Focus()
                        Exit Sub
                    End If
                    Valid = Update_Info()
                    If Valid = True Then
                        Valid1 = True
                        Me.Close()
                    Else
                        Valid1 = False
                        MsgBox("Some Problem Arise Please Contect Vendor")
                        Exit Sub
                    End If
                ElseIf UCase(txtDatabase1.Text.Trim) = "NA" Then
                    MsgBox("Please Specify The Database Name or Contect Vendor")
                    txtDatabase1.Focus()
                ElseIf UCase(txtDatabase2.Text.Trim) = "NA" Then
                    MsgBox("Please Specify The Second Database Name or Contect Vendor")
                    txtDatabase2.Focus()
                Else
                    Valid = Update_Info()
                    If Valid = True Then
                        Valid1 = True
                        Me.Close()
                    Else
                        Valid1 = False
                        MsgBox("Some Problem Arise Please Contect Vendor")
                        Exit Sub
                    End If

                End If
            End If
        Else
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' Steps run in a fixed order: connect, attach when rdAttech is checked, add DSNs when rdDSN is
    ''' checked, then save the names. The first failing step shows a message and returns False, so
    ''' later steps never run after a failure. With neither option checked, only the save step runs.
    ''' </summary>
    Private Function Update_Info() As Boolean
        Dim sqlcmd As SqlCommand
        Dim Sql As String
        Dim val1 As Boolean = False
        sqlcmd = New SqlCommand
        If GetConnect() = False Then
            MsgBox("Access Denied on Server, Please Contect Network Administrator")
            Update_Info = False
            Exit Function
        End If
        If rdAttech.Checked = True Then
            ' Two-database mode attaches both databases in sequence; if the second attach throws,
            ' the first stays attached and the function still returns False.
            If RadioButton2.Checked = True Then
                Try
                    Sql = "sp_attach_db"
                    sqlcmd.CommandText = Sql
                    sqlcmd.CommandType = CommandType.StoredProcedure
                    sqlcmd.Parameters.AddWithValue("@dbname", txtDatabase1.Text)
                    sqlcmd.Parameters.AddWithValue("@filename1", txtfile1.Text)
                    sqlcmd.Parameters.AddWithValue("@filename2", txtFile1Log.Text)
                    sqlcmd.Connection = con
                    sqlcmd.ExecuteNonQuery()
                    Sql = "sp_attach_db"
                    ' A fresh command is needed because the previous one already holds @dbname,
                    ' @filename1 and @filename2, and adding them again would duplicate the
                    ' parameters.
                    sqlcmd = New SqlCommand
                    sqlcmd.CommandText = Sql
                    sqlcmd.CommandType = CommandType.StoredProcedure
                    sqlcmd.Parameters.AddWithValue("@dbname", txtDatabase2.Text)
                    sqlcmd.Parameters.AddWithValue("@filename1", txtFile2.Text)
                    sqlcmd.Parameters.AddWithValue("@filename2", txtFile2Log.Text)
                    sqlcmd.Connection = con
                    sqlcmd.ExecuteNonQuery()
                    val1 = True
                Catch ex As Exception
                    ' An attach failure is shown, and the DSN and save steps that follow are not
                    ' run.
                    MsgBox(ex.Message)
                    Update_Info = False
                    Exit Function
                End Try
            Else
                Try
                    Sql = "sp_attach_db"
                    sqlcmd.CommandText = Sql
                    sqlcmd.CommandType = CommandType.StoredProcedure
                    sqlcmd.Parameters.AddWithValue("@dbname", txtDatabase1.Text)
                    sqlcmd.Parameters.AddWithValue("@filename1", txtfile1.Text)
                    sqlcmd.Parameters.AddWithValue("@filename2", txtFile1Log.Text)
                    sqlcmd.Connection = con
                    sqlcmd.ExecuteNonQuery()
                    val1 = True
                Catch ex As Exception
                    MsgBox(ex.Message)
                    Update_Info = False
                    Exit Function
                End Try
            End If
            ' The success message appears once per attach step, whether one or two databases were
            ' attached.
            If val1 = True Then
                MsgBox("Database Sucessfully Atteched")
                val1 = False
            End If

        End If
        If rdDSN.Checked = True Then
            ' This check compares "NA" case-sensitively, so "na" passes here even though the
            ' confirm button would reject it.
            If txtDatabase1.Text.Trim.Length = 0 OrElse txtDatabase1.Text.Trim = "NA" Then
                MsgBox("Please Specify Database")
                Update_Info = False
                Exit Function
            End If
            Dim retint As Integer
            Dim ServerName1 As String
            Dim DatabaseName As String
            Dim AttributeString As String
            Dim DSN As String

            ServerName1 = Trim(txtServerName.Text)
            DatabaseName = txtDatabase1.Text.Trim
            DSN = DSN1(0)

            ' Each KEY=value pair ends in Chr(0). The string passed to the native call gets its
            ' own terminator, which gives the double-null ending an ODBC attribute list needs.
            AttributeString = "SERVER=" & ServerName1 & Chr(0)
            AttributeString = AttributeString & "DSN=" & Trim(DSN) & Chr(0)
            AttributeString = AttributeString & "DESCRIPTION=DSN For Business Master" & Chr(0)
            AttributeString = AttributeString & "DATABASE=" & DatabaseName & Chr(0)
            AttributeString = AttributeString & "TRUSTED_CONNECTION=YES" & Chr(0)

            ' Uses the "SQL Server" ODBC driver with request code 4, ODBC_ADD_SYS_DSN, and no
            ' parent window. The DSN connects with Windows authentication to the first database.
            retint = SQLConfigDataSource(0, 4, "SQL Server", AttributeString)

            If retint Then
                ' The second DSN reuses ServerName1 and DatabaseName from the first box, so both
                ' DSNs point at the same database; only the DSN name differs.
                If UBound(DSN1) > 0 Then
                    DSN = DSN1(1)

                    AttributeString = "SERVER=" & ServerName1 & Chr(0)
                    AttributeString = AttributeString & "DSN=" & Trim(DSN) & Chr(0)
                    AttributeString = AttributeString & "DESCRIPTION=DSN For Business Master" & Chr(0)
                    AttributeString = AttributeString & "DATABASE=" & DatabaseName & Chr(0)
                    AttributeString = AttributeString & "TRUSTED_CONNECTION=YES" & Chr(0)

                    retint = SQLConfigDataSource(0, 4, "SQL Server", AttributeString)

                    If retint Then
                        MsgBox("DSN setup complete successfully.", MsgBoxStyle.Information)
                        val1 = True
                        Update_Info = True
                    Else
                        MsgBox("DSN setup can not complete successfully.")
                        Update_Info = False
                        val1 = False
                        Exit Function
                    End If

                Else
                    MsgBox("DSN setup complete successfully.", MsgBoxStyle.Information)
                    val1 = True
                    Update_Info = True
                End If
            Else
                ' If the first DSN fails, the second is never attempted.
                MsgBox("DSN setup can not complete successfully.")
                Update_Info = False
                Exit Function
            End If

        End If
        ' Any exception here gives False without a message, including an unsized Database1 and the
        ' exception raised when Update_serverinfo reports failure. The two-database caller then
        ' shows its generic problem message, but the single-database caller shows nothing.
        Try
            Update_Info = True
            ServerName = txtServerName.Text
            Database1(0) = txtDatabase1.Text()
            If RadioButton2.Checked = True Then
                Database1(1) = txtDatabase2.Text
            End If
            If clsGetServerInfo.Update_serverinfo(ServerName, Database1) = False Then
                Throw New Exception("Fail to Update Information")
            Else
                Update_Info = True
                MsgBox("Server Information Updated Sucessfully")
            End If
        Catch ex As Exception
            Update_Info = False
        End Try
    End Function
    ''' <summary>
    ''' Opens con to master with integrated Windows security and returns whether it succeeded.
    ''' </summary>
    Public Function GetConnect() As Boolean
        Try
            GetConnect = False
            con = New SqlConnection
            con.ConnectionString = "data source = " & txtServerName.Text.Trim & ";initial catalog=master;integrated security=SSPI;persist security info=False;packet size=4096"
            Try
                con.Open()
                GetConnect = True
            Catch ex As Exception
                ' If the name was typed as "(Local)" or "(local)", one retry is made with the
                ' other casing, and the text box is rewritten to match. A failed retry falls
                ' through to the outer Catch and returns False without a message.
                If txtServerName.Text.Trim = "(Local)" Then
                    txtServerName.Text = "(local)"
                    con.ConnectionString = "data source = " & txtServerName.Text.Trim & ";initial catalog=master;integrated security=SSPI;persist security info=False;packet size=4096"
                    con.Open()
                ElseIf txtServerName.Text.Trim = "(local)" Then
                    txtServerName.Text = "(Local)"
                    con.ConnectionString = "data source = " & txtServerName.Text.Trim & ";initial catalog=master;integrated security=SSPI;persist security info=False;packet size=4096"
                    con.Open()
                Else
                    ' Any other server name shows the connection error and returns False.
                    GetConnect = False
                    MsgBox(ex.Message)
                    Exit Function
                End If
            End Try
            ' Reached after the first open succeeds or the retry succeeds.
            GetConnect = True

        Catch ex As Exception
            GetConnect = False
        End Try
    End Function

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged

    End Sub

    ''' <summary>
    ''' Only checking the option does anything: it warns about server rights and enables the MDF and
    ''' LDF pickers, both pairs in two-database mode or only the first pair otherwise. Unchecking
    ''' leaves the buttons as they were.
    ''' </summary>
    Private Sub rdAttech_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdAttech.CheckedChanged
        If rdAttech.Checked = True Then
            MsgBox("You Must Have Administrator Rights on the server")
            If RadioButton2.Checked = True Then
                cmdGetOneFile.Enabled = True
                cmdGetAnotherfile.Enabled = True

                cmdGetoneLogFile.Enabled = True
                cmdGetLogAnotherfile.Enabled = True

            Else
                cmdGetOneFile.Enabled = True
                cmdGetAnotherfile.Enabled = False

                cmdGetoneLogFile.Enabled = True
                cmdGetLogAnotherfile.Enabled = False
            End If

        End If
    End Sub

    ''' <summary>
    ''' Closes without touching Valid1, so the caller sees its previous value, False unless an
    ''' earlier confirmation succeeded.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Fills every box with "NA", the placeholder the confirm button rejects, so the user must type
    ''' real names before confirming.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        txtDatabase1.Text = "NA"
        txtDatabase2.Text = "NA"
        txtfile1.Text = "NA"

        txtFile1Log.Text = "NA"
        txtFile2.Text = "NA"
        txtFile2Log.Text = "NA"
        txtServerName.Text = "NA"
        txtServerName.Focus()

    End Sub

    ''' <summary>
    ''' All four file buttons share OpenFileDialog1 and reset its filter each time. The box always
    ''' takes FileName regardless of the dialog result, so cancelling writes back the dialog's
    ''' current file name.
    ''' </summary>
    Private Sub cmdGetOneFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGetOneFile.Click
        OpenFileDialog1.Filter = "DATABASE FILE (*.MDF)|*.MDF"
        OpenFileDialog1.FilterIndex = 1
        OpenFileDialog1.ShowDialog()
        txtfile1.Text = OpenFileDialog1.FileName
    End Sub

    Private Sub cmdGetoneLogFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGetoneLogFile.Click
        ' Log file picker for the first database, feeding @filename2 of its attach.
        OpenFileDialog1.Filter = "DATABASE FILE (*.LDF)|*.LDF"
        OpenFileDialog1.FilterIndex = 1
        OpenFileDialog1.ShowDialog()
        txtFile1Log.Text = OpenFileDialog1.FileName

    End Sub

    ''' <summary>
    ''' Data file picker for the second database, used only in two-database mode.
    ''' </summary>
    Private Sub cmdGetAnotherfile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGetAnotherfile.Click
        OpenFileDialog1.Filter = "DATABASE FILE (*.MDF)|*.MDF"
        OpenFileDialog1.FilterIndex = 1
        OpenFileDialog1.ShowDialog()
        txtFile2.Text = OpenFileDialog1.FileName
    End Sub

    Private Sub cmdGetLogAnotherfile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGetLogAnotherfile.Click
        OpenFileDialog1.Filter = "DATABASE FILE (*.LDF)|*.LDF"
        OpenFileDialog1.FilterIndex = 1
        OpenFileDialog1.ShowDialog()
        txtFile2Log.Text = OpenFileDialog1.FileName

    End Sub

End Class
