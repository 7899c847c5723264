''' <summary>Start, login and permission: MainMenu_Load with its LoginForm.</summary>
Public Class MainMenuTests
    Implements IDisposable

    ''' <summary>
    ''' The Dispose after each test calls CloseAll, so a login or menu left open does not carry into
    ''' the next test.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
    End Sub

    ''' <summary>
    ''' This recurses through every nesting level. It keeps the text of each Button whose Tag is a
    ''' NavBarItem, the same rule FindLink uses to find a link's button.
    ''' </summary>
    Private Shared Function LinkTexts(ByVal page As Control) As List(Of String)
        Dim texts As New List(Of String)
        For Each c As Control In page.Controls
            If TypeOf c Is Button AndAlso TypeOf c.Tag Is DevExpress.XtraNavBar.NavBarItem Then texts.Add(c.Text)
            texts.AddRange(LinkTexts(c))
        Next
        Return texts
    End Function

    <Fact>
    Public Sub MainFormShowsItsThreeTabsWithTheirLinksAfterLogin()
        Dim m = LoggedIn()
        Run(Sub()
                Assert.True(m.Visible)
                Assert.Equal("admin", m.LblLoginUser.Text)
                ' The version text must have at least major.minor digits after the prefix.
                Assert.Matches("^Version : \d+\.\d+", m.LblVersion.Text)
                Dim pages = m.XtraTabControl1.TabPages.Cast(Of TabPage)().ToList()
                Assert.Equal({"Master Data", "การทำงาน PayRoll", "Report"}, pages.Select(Function(p) p.Text))
                ' Subset checks that each listed caption is among the page's link texts. The page
                ' may hold other links too.
                Assert.Subset(LinkTexts(pages(0)).ToHashSet(), {m.NavBCR03_LOCK.Caption, m.NavPR_PED00.Caption, m.NavPER00.Caption, m.NavPEP02.Caption}.ToHashSet())
                Assert.Subset(LinkTexts(pages(1)).ToHashSet(), {m.NavTA01.Caption, m.NavBCR03.Caption}.ToHashSet())
                Assert.Subset(LinkTexts(pages(2)).ToHashSet(), {m.NavPRR71.Caption, m.NavPER11.Caption, m.NavPER62.Caption}.ToHashSet())
            End Sub)
    End Sub

    <Fact>
    Public Sub WrongPasswordOrEmptyUserKeepsTheLoginDialog()
        Dim shown As IAsyncResult = Nothing
        Dim dialog = StartMenu(shown)
        ' A wrong password yields exactly one message box, containing the server's login-failure
        ' text.
        Assert.Contains("Login failed for user 'admin'.", Assert.Single(TryLogin(dialog, "admin", "wrong")))
        ' The dialog stays open and the menu is not yet visible.
        Assert.True(Run(Function() dialog.Visible AndAlso Not Menu().Visible))
        ' A user ID of only spaces gets the fill-in prompt rather than a server error.
        Assert.Equal({"กรุณากรอก User ID"}, TryLogin(dialog, "  ", Password))
        Assert.True(Run(Function() dialog.Visible))
        ' This login succeeds. Finish(shown) then returns, because the posted Show ends once the
        ' login dialog closes.
        Assert.Empty(TryLogin(dialog, "clerk", Password))
        Assert.Empty(Finish(shown))
        Assert.Equal("clerk", Run(Function() Menu().LblLoginUser.Text))
    End Sub

    <Fact>
    Public Sub LockLinkIsEnabledOnlyWithThePermission()
        ' The admin assertion runs before the next LoggedIn. StartMenu calls CloseAll, which
        ' closes this menu.
        Dim admin = LoggedIn("admin")
        Assert.True(Run(Function() admin.NavBCR03_LOCK.Enabled))
        ' The clerk logs in with the same password as admin; only the lock link's state differs.
        Dim clerk = LoggedIn("clerk")
        Assert.False(Run(Function() clerk.NavBCR03_LOCK.Enabled))
    End Sub
End Class
