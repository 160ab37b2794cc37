''' <summary>
''' Log in (frmLogin) and change password (frmChangePassword), behind the licence check: each
''' test makes a user of its own, as frmUserUpdate would have written it, and opens the dialog
''' as the program does (the login modally, as the start shows it).
''' </summary>
Public Class LoginTests
    ''' <summary>
    ''' A correct name and password close the dialog through OK; nType 0 in the user log marks a
    ''' login, which the final count expects exactly once.
    ''' </summary>
    <Fact>
    Public Sub RightLoginSetsTheUserGlobalsAndLogsTheLogin()
        TestDb.Begin()
        Dim id = TestDb.NewUser("login-ok", "pw-ok", 1)
        Using mb As New MsgBoxAnswerer()
            Dim okClosed As Boolean
            Dim f = TestDb.LogIn(mb, "login-ok", "pw-ok", okClosed)
            Assert.Equal("", mb.Texts())
            Assert.True(f.pbValid)
            Assert.True(okClosed)
            Assert.Equal(1, f.pnCompCode)
        End Using
        ' The globals are read after the dialog is done, so they hold what the login left behind.
        Assert.Equal(id, GlbUserCode)
        Assert.Equal("login-ok", GlbUserName)
        Assert.Equal(1, GlbSalesStore)
        Assert.Equal(1, CInt(TestDb.Scalar("Select count(*) from Gen_TortaLioUserLog where nUserID = @p0 and nType = 0", id)))
    End Sub

    <Fact>
    Public Sub WrongPasswordIsRefusedAndTheDialogStays()
        TestDb.Begin()
        Dim id = TestDb.NewUser("login-bad", "pw-right", 1)
        Using mb As New MsgBoxAnswerer()
            Dim okClosed As Boolean
            Dim f = TestDb.LogIn(mb, "login-bad", "pw-wrong", okClosed)
            Assert.Equal("Login: Invalid User Name or Password", mb.Texts())
            Assert.False(f.pbValid)
            Assert.False(okClosed)
        End Using
        ' A refused login leaves GlbUserCode at 1, as TestDb.Begin set it, and writes no log row
        ' for this user.
        Assert.Equal(1, GlbUserCode)
        Assert.Equal(0, CInt(TestDb.Scalar("Select count(*) from Gen_TortaLioUserLog where nUserID = @p0", id)))
    End Sub

    <Fact>
    Public Sub ChangedPasswordLogsInAndTheOldOneNoLonger()
        TestDb.Begin()
        Dim id = TestDb.NewUser("login-change", "old-pw", 1)
        ' Begin(id) makes the new user the current one, so Change Password acts on that user's
        ' row.
        TestDb.Begin(id)
        Dim m = TestDb.ShowMain()
        ' The handler sets kept between the two OK presses, so the mismatched confirmation can be
        ' shown to have saved nothing.
        Dim kept As Object = Nothing
        Using mb As New MsgBoxAnswerer()
            ' Change Password of the main window: a confirmation typed wrong is refused, the right one saves.
            mb.OnDialog("frmChangePassword", Sub(d)
                                                 Dim f = CType(d, frmChangePassword)
                                                 f.txtOldPassword.Text = "old-pw"
                                                 f.txtNewPassword.Text = "new-pw"
                                                 f.txtConfirmPassword.Text = "new-pX"
                                                 f.cmdOK.PerformClick()
                                                 kept = TestDb.Scalar("Select cPassWord from Gen_TortaLioUser where nUserID = @p0", id)
                                                 f.txtConfirmPassword.Text = "new-pw"
                                                 f.cmdOK.PerformClick()
                                             End Sub)
            ' Null because no dialog is left open once the handler's second OK has saved the
            ' password.
            Assert.Null(TestDb.Open(Of frmChangePassword)(m, m.cmdUserUpdate))
            ' Texts joins the messages with vbLf in the order they were shown: first the refusal,
            ' then the success.
            Assert.Equal("Change Password: New Password and Confirm Password Not Match" & vbLf & "Change Password: Password Changed", mb.Texts())
        End Using
        m.Dispose()
        Assert.Equal("old-pw", kept)
        Using mb As New MsgBoxAnswerer()
            ' Only the old password is refused, so exactly one refusal message is expected.
            Assert.False(TestDb.LogIn(mb, "login-change", "old-pw").pbValid)
            Assert.True(TestDb.LogIn(mb, "login-change", "new-pw").pbValid)
            Assert.Equal("Login: Invalid User Name or Password", mb.Texts())
        End Using
    End Sub
End Class
