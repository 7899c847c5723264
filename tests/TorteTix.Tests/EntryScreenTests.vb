''' <summary>The 32 entry screens: each link opens its screen once and gets it back on close.</summary>
Public Class EntryScreenTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
    End Sub

    ''' <summary>
    ''' The Dispose after each test calls CloseAll, which closes the screens before the main menu.
    ''' The next LoggedIn then starts from a new menu and login.
    ''' </summary>
    <Fact>
    Public Sub EachLinkOpensItsScreenOnceAndIsEnabledAgainWhenItCloses()
        ' LoggedIn returns the admin main menu. Every later read or write of its links goes
        ' through Run, because the links live on the UI thread.
        Dim m = LoggedIn()
        ' link clicked, screen type, the link its handler disables, the link whose caption is the title
        Dim cases = Run(Function() New List(Of Tuple(Of DevExpress.XtraNavBar.NavBarItem, Type, DevExpress.XtraNavBar.NavBarItem, DevExpress.XtraNavBar.NavBarItem)) From {
            T(m.NavTA01, GetType(TA01)), T(m.NavTA02, GetType(TA02)), T(m.NavTA03, GetType(TA03)),
            T(m.NavTA03B, GetType(TA03B), m.NavTA03B, m.NavTA03B2), T(m.NavTA03B2, GetType(TA03B)),
            T(m.NavTA04, GetType(TA04)), T(m.NavTA04_1, GetType(TA04), m.NavTA04, m.NavTA04),
            T(m.NavTA05, GetType(TA05)), T(m.NavBCR03_EDIT, GetType(BCR03_EDIT)), T(m.NavPRP02, GetType(PRP02)),
            T(m.NavPRP06, GetType(PRP06)), T(m.NavHOLIDAY, GetType(HOLIDAY)), T(m.NavPR_PED00, GetType(PED00)),
            T(m.NavPR_PED01, GetType(PED01)), T(m.NavPR_PED02, GetType(PED02)), T(m.NavPR_PED04, GetType(PED04)),
            T(m.NavPR_PED06, GetType(PED06)), T(m.NavPR_PED07, GetType(PED07)), T(m.NavPR_PED08, GetType(PED08)),
            T(m.NavPR_PED09, GetType(PED09)), T(m.NavPR_PED10, GetType(PED10)), T(m.NavPR_PED12_EDIT, GetType(PED12_EDIT)),
            T(m.NavPR_PED19, GetType(PED19)), T(m.NavPR_PED21, GetType(PED21)), T(m.NavPR_PED22, GetType(PED22)),
            T(m.NavPEP02, GetType(PEP02)), T(m.NavPEP03, GetType(PEP03)), T(m.NavPEP05, GetType(PEP05)),
            T(m.NavPEP06, GetType(PEP06)), T(m.NavPEP09, GetType(PEP09)),
            T(m.NavPEP11, GetType(PEP11)), T(m.NavPEP14, GetType(PEP14)), T(m.NavPEP15, GetType(PEP15))})
        ' The table has 33 rows because two screens have two links each. TA03B opens from NavTA03B
        ' and NavTA03B2, and TA04 opens from NavTA04 and NavTA04_1.
        Assert.Equal(33, cases.Count)
        For Each c In cases
            ' T sets the disabled link to the clicked one unless a row names another. For
            ' NavTA04_1 the handler disables NavTA04, so the clicked link itself stays out of the
            ' second-click check.
            Dim link = c.Item1, screenType = c.Item2, disabled = c.Item3
            ' The designer hides NavTA03, NavTA03B and NavTA04_1. (NavPEP08 is in no group: no link shows it.)
            Run(Sub()
                    ' Each row first makes its link visible and enabled, so a link the designer
                    ' hides can still be found and clicked.
                    link.Visible = True
                    link.Enabled = True
                End Sub)
            ' Opening a screen must show no message box.
            Assert.Empty(ClickLink(link))
            ' Single fails if the screen opened twice or not at all. Each earlier row closes its
            ' screen, so a type shared by two rows still shows once here.
            Dim screen = Run(Function() Application.OpenForms.Cast(Of Form)().Single(Function(f) f.GetType() Is screenType))
            ' The title is the caption of Item4. For NavTA03B that is NavTA03B2's caption.
            Assert.Equal(Run(Function() c.Item4.Caption), Run(Function() screen.Text))
            Assert.False(Run(Function() disabled.Enabled))
            ' A second click is tried only when the handler disabled the clicked link itself. It
            ' must not open a second copy of the screen.
            If disabled Is link Then
                ClickLink(link)
                Assert.Equal(1, Run(Function() Application.OpenForms.Cast(Of Form)().Count(Function(f) f.GetType() Is screenType)))
            End If
            Run(Sub() screen.Close())
            ' Closing the screen must enable the disabled link again.
            Assert.True(Run(Function() disabled.Enabled))
        Next
    End Sub

    Private Shared Function T(ByVal link As DevExpress.XtraNavBar.NavBarItem, ByVal screen As Type, Optional ByVal disabled As DevExpress.XtraNavBar.NavBarItem = Nothing, Optional ByVal titled As DevExpress.XtraNavBar.NavBarItem = Nothing) As Tuple(Of DevExpress.XtraNavBar.NavBarItem, Type, DevExpress.XtraNavBar.NavBarItem, DevExpress.XtraNavBar.NavBarItem)
        ' If(x, link) fills a missing disabled or titled link with the clicked link.
        Return Tuple.Create(link, screen, If(disabled, link), If(titled, link))
    End Function
End Class
