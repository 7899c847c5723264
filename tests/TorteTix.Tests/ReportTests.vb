''' <summary>Report links: the viewer asks the report's parameters, then shows it.</summary>
Public Class ReportTests
    Implements IDisposable

    ''' <summary>
    ''' The Dispose after each test calls CloseAll so the viewer and menu close between tests.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
    End Sub

    ''' <summary>
    ''' The link is passed as a selector so it is read from the menu that LoggedIn returns.
    ''' </summary>
    Private Shared Function OpenReport(ByVal link As Func(Of MainMenu, DevExpress.XtraNavBar.NavBarItem)) As ReportViewerForm
        Assert.Empty(ClickLink(link(LoggedIn())))
        Return WaitFor(Function() OpenForm(Of ReportViewerForm)())
    End Function

    <Fact>
    Public Sub ReportWithParametersIsShownWithTheTypedValuesAndTheLogin()
        Dim f = OpenReport(Function(m) m.NavBCR03)
        Run(Sub()
                Assert.StartsWith("[BCR03] ", f.Text)
                ' Before Show is clicked the viewer is empty.
                Assert.Equal("", f.CrystalReportViewer1.Text)
                ' There is one TextEdit per report parameter, named after the parameter, in this
                ' order.
                Assert.Equal({"BDATE", "EDATE", "EMP_BR"}, f.PanelParameters.Controls.OfType(Of DevExpress.XtraEditors.TextEdit)().Select(Function(t) t.Name))
            End Sub)
        Assert.Empty(Act(Sub()
                             ' Controls("BDATE") finds the box by its Name.
                             f.PanelParameters.Controls("BDATE").Text = "01/12/2026"
                             f.PanelParameters.Controls("EDATE").Text = "15/12/2026"
                             f.PanelParameters.Controls("EMP_BR").Text = "WG"
                             f.BtnShow.PerformClick()
                         End Sub))
        ' The viewer text lists the report file, the server, database and user of the login, and
        ' each parameter with its typed value.
        Dim shown = Run(Function() f.CrystalReportViewer1.Text)
        For Each line In {"Report: BCR03_Report.rpt", "Server: 127.0.0.1", "Database: TORTETIX_WELLGROW", "User: admin",
                          "BDATE = 01/12/2026", "EDATE = 15/12/2026", "EMP_BR = WG"}
            Assert.Contains(line, shown)
        Next
    End Sub

    <Fact>
    Public Sub EmptyParameterIsSaidAndNothingIsShown()
        Dim f = OpenReport(Function(m) m.NavBCR03_LOG_REPORT)
        ' EDATE is left empty, so one message names it.
        Assert.Equal({"กรุณากรอก EDATE"}, Act(Sub()
                                                f.PanelParameters.Controls("BDATE").Text = "01/12/2026"
                                                f.PanelParameters.Controls("EMP_BR").Text = "WG"
                                                f.BtnShow.PerformClick()
                                            End Sub))
        ' Because of the empty parameter, the report is not shown.
        Assert.Equal("", Run(Function() f.CrystalReportViewer1.Text))
    End Sub

    <Fact>
    Public Sub ReportWithoutParametersIsShownAtOnce()
        Dim f = OpenReport(Function(m) m.NavPRR71)
        Run(Sub()
                ' A report without parameters takes the link's caption as its title and is shown
                ' without clicking Show.
                Assert.Equal(Menu().NavPRR71.Caption, f.Text)
                Assert.Contains("Report: PRR71_Report.rpt", f.CrystalReportViewer1.Text)
            End Sub)
    End Sub
End Class
