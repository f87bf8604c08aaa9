''' <summary>
''' What the login rests on: the users lookup by login ID that Main_Shown reads its checks from.
''' </summary>
Public Class LoginTests

    Private Function LookUp(ByVal loginId As String) As SelroZo.UserLookupDataSet.usersDataTable
        TestDatabase.SignIn()
        Dim ds As New SelroZo.UserLookupDataSet()
        Dim adapter As New SelroZo.UserLookupDataSetTableAdapters.usersTableAdapter()
        adapter.Fill(ds.users, loginId)
        Return ds.users
    End Function

    <Fact>
    Public Sub AdminSignsInAndPassesEveryCheck()
        Dim users = LookUp("admin")
        Assert.Equal(1, users.Count)
        Assert.False(users(0).closed)
        Assert.False(users(0).blocked)
        Assert.True(users(0).admin)
    End Sub

    ' A login ID typed over the default, with its password, stays when the user clicks back into
    ' the login ID box (its GotFocus, as the click raises it).
    <Fact>
    Public Sub TypedLoginIdStaysWhenItsBoxIsFocusedAgain()
        Using dlg As New SelroZo.LoginDialog()
            dlg.Show()
            Application.DoEvents()
            dlg.LoginIDTextBox.Text = "ztclerk"
            dlg.PasswordTextBox.Text = "secret"
            GetType(Control).GetMethod("OnGotFocus", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(dlg.LoginIDTextBox, {EventArgs.Empty})
            Assert.Equal("ztclerk", dlg.LoginIDTextBox.Text)
            Assert.Equal("secret", dlg.PasswordTextBox.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ClosedBlockedNotAdminAndAbsentUsersAreTold()
        TestDatabase.Execute("DELETE FROM users WHERE user_login LIKE 'zt%'")
        TestDatabase.Execute("INSERT INTO users (user_name, user_login, closed, admin, blocked, password) VALUES ('Closed', 'ztclosed', 1, 1, 0, 'x'), ('Blocked', 'ztblocked', 0, 1, 1, 'x'), ('Clerk', 'ztclerk', 0, 0, 0, 'x')")
        Try
            Assert.True(LookUp("ztclosed")(0).closed)
            Assert.True(LookUp("ztblocked")(0).blocked)
            Assert.False(LookUp("ztclerk")(0).admin)
            Assert.Equal(0, LookUp("ztnobody").Count)
        Finally
            TestDatabase.Execute("DELETE FROM users WHERE user_login LIKE 'zt%'")
        End Try
    End Sub
End Class
