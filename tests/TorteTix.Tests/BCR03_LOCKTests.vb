Imports System.Globalization

''' <summary>BCR03_LOCK: lock and unlock a site through the form's buttons.</summary>
Public Class BCR03_LOCKTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        ' xUnit creates a new instance for each test and disposes it afterwards, so CloseAll runs
        ' after every test, whether it passed or failed.
        CloseAll()
    End Sub

    Private Shared Function OpenLockScreen() As BCR03_LOCK
        Dim m = LoggedIn("admin")
        Assert.Empty(ClickLink(m.NavBCR03_LOCK))
        Return WaitFor(Function() OpenForm(Of BCR03_LOCK)())
    End Function

    Private Shared Function Lock(ByVal database As String) As String()
        ' The stub server rewrites this three-part name to main for the session's current database
        ' and to the attached file's name for any other database.
        Return Row("SELECT LOCK, LOCK_TIME, USER_ID FROM " & database & ".dbo.CS_STATUS_LOCK")
    End Function

    <Fact>
    Public Sub LocalSiteLocksAndUnlocksThroughTheFormsConnection()
        Dim f = OpenLockScreen()
        Assert.False(Run(Function() f.chkWG.Checked OrElse f.chkNN.Checked OrElse f.chkSRI.Checked))

        Assert.Empty(Act(Sub()
                             ' The asserts below expect item 3 of the time list to store 30 in
                             ' LOCK_TIME; in the next test, item 6 stores 120.
                             f.CboWGTime.SelectedIndex = 3
                             f.BtnLockWG.PerformClick()
                         End Sub))
        Assert.Equal({"*", "30", "admin"}, Lock("TORTETIX_WELLGROW"))
        Assert.Equal("", Lock("TORTETIX_NAVA")(0))
        Assert.Equal("", Lock("TORTETIX_SRI")(0))
        Run(Sub()
                Assert.True(f.chkWG.Checked)
                Assert.False(f.chkNN.Checked)
                Assert.Equal("admin", f.tbxUSER_ID_WG.Text)
                ' Invariant culture keeps the slashes literal; under another culture each / in the
                ' format becomes that culture's date separator. The check assumes the lock and
                ' this assert fall on the same day.
                Assert.Equal(Date.Today.ToString("dd/MM/yyyy", CultureInfo.InvariantCulture), f.tbxUPDATE_DATE_WG.Text)
            End Sub)

        Assert.Empty(Act(Sub() f.BtnUnlockWG.PerformClick()))
        Assert.Equal("", Lock("TORTETIX_WELLGROW")(0))
        Assert.False(Run(Function() f.chkWG.Checked))

        Run(Sub() f.Close())
        Assert.True(Run(Function() Menu().NavBCR03_LOCK.Enabled))
    End Sub

    <Fact>
    Public Sub LinkedSiteLocksAndUnlocksThroughItsOwnServer()
        Dim f = OpenLockScreen()
        Assert.Empty(Act(Sub()
                             f.CboNVTime.SelectedIndex = 6
                             f.BtnLockNN.PerformClick()
                         End Sub))
        Assert.Equal({"*", "120", "admin"}, Lock("TORTETIX_NAVA"))
        Assert.Equal("", Lock("TORTETIX_WELLGROW")(0))
        Run(Sub()
                Assert.True(f.chkNN.Checked)
                Assert.False(f.chkWG.Checked)
                Assert.Equal("admin", f.tbxUSER_ID_NN.Text)
            End Sub)

        Assert.Empty(Act(Sub() f.BtnUnlockNN.PerformClick()))
        Assert.Equal("", Lock("TORTETIX_NAVA")(0))
        Assert.False(Run(Function() f.chkNN.Checked))
    End Sub

    <Fact>
    Public Sub LinkedSiteThatRefusesTheConnectionShowsTheErrorAndReloadsThePanels()
        Dim f = OpenLockScreen()
        ' Locked by another user behind the form's back; the form still shows both sites unlocked.
        Row("UPDATE TORTETIX_NAVA.dbo.CS_STATUS_LOCK SET [LOCK] = '*', [USER_ID] = 'other'")
        Row("UPDATE TORTETIX_SRI.dbo.CS_STATUS_LOCK SET [LOCK] = '*', [USER_ID] = 'other'")
        ' With a wrong password, the stub server refuses each new login with error 18456. Each of
        ' the four clicks below is expected to report that message exactly once.
        TorteTix.Configuration.CFPasswd = "wrong"
        Try
            For Each button In Run(Function() {f.BtnLockNN, f.BtnLockSRI, f.BtnUnlockNN, f.BtnUnlockSRI})
                Assert.Contains("Login failed for user 'admin'.", Assert.Single(Act(Sub() button.PerformClick())))
                ' Both panels must show the rows changed above, so a failed click still reloads
                ' from the database instead of keeping the stale unlocked view.
                Assert.True(Run(Function() f.chkNN.Checked AndAlso f.chkSRI.Checked AndAlso f.tbxUSER_ID_SRI.Text = "other"))
            Next
            ' The failed logins must leave both rows exactly as the other user set them.
            Assert.Equal({"*", "other"}, Row("SELECT [LOCK], [USER_ID] FROM TORTETIX_NAVA.dbo.CS_STATUS_LOCK"))
            Assert.Equal({"*", "other"}, Row("SELECT [LOCK], [USER_ID] FROM TORTETIX_SRI.dbo.CS_STATUS_LOCK"))
        Finally
            ' Restoring the shared password and clearing both locks keeps this test's changes out
            ' of later tests, even when an assert above fails.
            TorteTix.Configuration.CFPasswd = Password
            Row("UPDATE TORTETIX_NAVA.dbo.CS_STATUS_LOCK SET [LOCK] = NULL")
            Row("UPDATE TORTETIX_SRI.dbo.CS_STATUS_LOCK SET [LOCK] = NULL")
        End Try
    End Sub
End Class
