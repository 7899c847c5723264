''' <summary>PED23: UPDATE_EMPLOYEE through its button.</summary>
Public Class PED23Tests
    Implements IDisposable

    ''' <summary>
    ''' The Dispose after each test calls CloseAll so each test starts from a closed menu.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
    End Sub

    Private Shared Function OpenPED23(ByVal m As MainMenu) As PED23
        ' The link must open PED23 without any message box. WaitFor then polls until a visible
        ' PED23 exists.
        Assert.Empty(ClickLink(m.NavPED23))
        Return WaitFor(Function() OpenForm(Of PED23)())
    End Function

    <Fact>
    Public Sub UpdateBringsTheSiteEmployeesIntoTheSalaryDatabase()
        Dim f = OpenPED23(LoggedIn())
        ' A successful update shows exactly this one message box.
        Assert.Equal({"ดำเนินการเรียบร้อยแล้ว"}, Act(Sub() f.BtnUPDATE.PerformClick()))
        ' The button is disabled after success, so the update cannot be run twice from the same
        ' form.
        Assert.False(Run(Function() f.BtnUPDATE.Enabled))
        ' The employees E001 and E002 now exist in CS_SALARY.dbo.CS_EMPLOYEE with these values.
        Assert.Equal({"สมชาย ใจดี", "1001"}, Row("SELECT PNAME, NUMBER FROM CS_SALARY.dbo.CS_EMPLOYEE WHERE PCODE = @p0", "E001"))
        Assert.Equal({"สมหญิง รักงาน"}, Row("SELECT PNAME FROM CS_SALARY.dbo.CS_EMPLOYEE WHERE PCODE = @p0", "E002"))
        Run(Sub() f.Close())
        ' Closing PED23 re-enables its menu link.
        Assert.True(Run(Function() Menu().NavPED23.Enabled))
    End Sub

    <Fact>
    Public Sub FailedUpdateLeavesTheButtonEnabled()
        ' PED23 takes the login's connection when it loads; CS_SALARY has no UPDATE_EMPLOYEE.
        Dim m = LoggedIn()
        ' The login connection string is kept so Finally can restore it. Tests never run in
        ' parallel, so the change is seen only by this test.
        Dim login = Configuration.ConnectionStr
        Try
            Configuration.ConnectionStr = login.Replace("TORTETIX_WELLGROW", "CS_SALARY")
            ' The form must open after the string changes, because it reads the string when it
            ' loads.
            Dim f = OpenPED23(m)
            Dim shown = Act(Sub() f.BtnUPDATE.PerformClick())
            Assert.Single(shown)
            ' The single message names the procedure the server could not run.
            Assert.Contains("UPDATE_EMPLOYEE", shown(0))
            ' After a failure the button stays enabled.
            Assert.True(Run(Function() f.BtnUPDATE.Enabled))
        Finally
            Configuration.ConnectionStr = login
        End Try
    End Sub
End Class
