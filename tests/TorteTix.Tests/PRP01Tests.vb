Imports System.Globalization
Imports System.Reflection

''' <summary>PRP01: the tax-reduction record of one employee, loaded and saved.</summary>
Public Class PRP01Tests
    Implements IDisposable

    ''' <summary>
    ''' The Dispose after each test calls CloseAll, so each test opens PRP01 from a fresh admin
    ''' login.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
    End Sub

    Private Shared Function OpenPRP01() As PRP01
        Assert.Empty(ClickLink(LoggedIn().NavPR_PRP01))
        Return WaitFor(Function() OpenForm(Of PRP01)())
    End Function

    Private Shared Sub Raise(ByVal target As Control, ByVal method As String, ByVal e As EventArgs)
        ' The protected On* method is called by reflection, so the box's handlers run as for real
        ' input. Because Invoke dispatches virtually, an override in the control's own type runs
        ' too.
        GetType(Control).GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {e})
    End Sub

    ''' <summary>Types text into the employee box as a user does: its pop-up opens with the matches.</summary>
    Private Shared Function TypeCode(ByVal f As PRP01, ByVal text As String) As ListBox
        ' The last character's key press is raised before the whole text is set, the same order as
        ' typing: key first, then text.
        Raise(f.TbxPCODE, "OnKeyPress", New KeyPressEventArgs(text.Last()))
        f.TbxPCODE.Text = text
        ' The list is looked up in the form that hosts the pop-up box. Single fails unless that
        ' form holds exactly one ListBox.
        Return f.TbxPCODE.PopUpTextBox.FindForm().Controls.OfType(Of ListBox)().Single()
    End Function

    ''' <summary>Loads an employee as Enter in the employee box does.</summary>
    Private Shared Sub EnterCode(ByVal f As PRP01, ByVal code As String)
        f.TbxPCODE.Text = code
        ' Enter is raised only after the code is set, so the handler reads the full code.
        Raise(f.TbxPCODE, "OnKeyDown", New KeyEventArgs(Keys.Enter))
    End Sub

    <Fact>
    Public Sub ChoosingFromThePopUpLoadsTheLatestYearAndLeavingTheYearLoadsThatYear()
        Dim f = OpenPRP01()
        Dim list As ListBox = Nothing
        ' TypeCode runs inside Act so any message box is collected. The list is assigned on the UI
        ' thread and read after Finish returns.
        Assert.Empty(Act(Sub() list = TypeCode(f, "E0")))
        ' "E0" matches both employees, listed in this order.
        Assert.Equal({"E001", "E002"}, Run(Function() list.Items.Cast(Of String)().ToArray()))
        ' Enter on the list takes its first item, E001, and closes the pop-up.
        Assert.Empty(Act(Sub() Raise(list, "OnKeyDown", New KeyEventArgs(Keys.Enter))))
        Run(Sub()
                Assert.False(list.Visible)
                Assert.Equal("E001", f.TbxPCODE.Text)
                ' With no year typed, the latest stored year, 2025, is loaded.
                Assert.Equal("2025", f.TbxYEAR.Text)
                Assert.Equal("สมชาย ใจดี", f.TbxPNAME.Text)
                Assert.Equal("2", f.TbxED_CHD.Text)
                Assert.Equal(1, f.RdoMSTATUS.SelectedIndex)
                Assert.Equal("นาง", f.RdoM_FNAME.EditValue)
                ' The caption UPDATE means an existing record was loaded. After Clear it reads
                ' SAVE.
                Assert.Equal("UPDATE", f.BtnSave.Text)
            End Sub)

        Assert.Empty(Act(Sub()
                             ' Moving ActiveControl from the year box to the donation box makes
                             ' the year box lose focus, which loads the typed year.
                             f.ActiveControl = f.TbxYEAR
                             f.TbxYEAR.Text = "2024"
                             f.ActiveControl = f.TbxDONATION
                         End Sub))
        Run(Sub()
                Assert.Equal("2024", f.TbxYEAR.Text)
                ' The 2024 record has its own values: donation 1000.00, 0 children, and the first
                ' status.
                Assert.Equal("1000.00", f.TbxDONATION.Text)
                Assert.Equal("0", f.TbxED_CHD.Text)
                Assert.Equal(0, f.RdoMSTATUS.SelectedIndex)
            End Sub)
    End Sub

    <Fact>
    Public Sub SaveStoresTheFormAndReloadsWhatTheDatabaseHolds()
        Dim f = OpenPRP01()
        Assert.Empty(Act(Sub() EnterCode(f, "E001")))
        Assert.Equal({"บันทึกข้อมูลเรียบร้อยแล้ว"}, Act(Sub()
                                                          f.TbxDONATION.Text = "2500"
                                                          f.RdoMFLAG.SelectedIndex = 0
                                                          f.TbxM_MNAME.Text = "มาลัย"
                                                          f.ChkCANCEL_FLAG.Checked = True
                                                          f.BtnSave.PerformClick()
                                                      End Sub))
        ' The date is formatted as day and month with two digits each and a four-digit year, fixed
        ' by InvariantCulture.
        Dim today = Date.Today.ToString("dd/MM/yyyy", CultureInfo.InvariantCulture)
        Run(Sub()
                ' "2500" comes back as "2500.00" because the form reloads the stored value after
                ' saving.
                Assert.Equal("2500.00", f.TbxDONATION.Text)
                Assert.Equal("มาลัย", f.TbxM_MNAME.Text)
                Assert.Equal(today, f.TbxCANCEL_DATE.Text)
                Assert.Equal("admin", f.TbxUpdateUser.Text)
            End Sub)
        ' ED_CHD keeps its loaded 2 and USER_ID is the login. Only the 2025 row for E001 changed.
        Assert.Equal({"2500.00", "0", "2", "admin"}, Row("SELECT DONATION, MFLAG, ED_CHD, [USER_ID] FROM CS_SALARY.dbo.CS_TAX_REDUCT WHERE [YEAR] = @p0 AND PCODE = @p1", "2025", "E001"))
        ' The same employee's 2024 row is untouched.
        Assert.Equal({"1000.00"}, Row("SELECT DONATION FROM CS_SALARY.dbo.CS_TAX_REDUCT WHERE [YEAR] = @p0 AND PCODE = @p1", "2024", "E001"))
        ' CS_TAX_REDUCT2 is read by PCODE alone. The set flag is stored as "*", and the loaded
        ' M_ID is saved back unchanged.
        Assert.Equal({"*", "มาลัย", "3100000000044"}, Row("SELECT CANCEL_FLAG, M_MNAME, M_ID FROM CS_SALARY.dbo.CS_TAX_REDUCT2 WHERE PCODE = @p0", "E001"))

        ' Saving again while the flag stays keeps the date; clearing the flag clears it.
        Act(Sub() f.BtnSave.PerformClick())
        ' The cancel date stays the date of the first save while the flag stays set.
        Assert.Equal(today, Run(Function() f.TbxCANCEL_DATE.Text))
        Act(Sub()
                f.ChkCANCEL_FLAG.Checked = False
                f.BtnSave.PerformClick()
            End Sub)
        Assert.Equal("", Run(Function() f.TbxCANCEL_DATE.Text))
        ' Row uses ToString, so NULL and empty text both read as "".
        Assert.Equal({"", ""}, Row("SELECT CANCEL_FLAG, CANCEL_DATE FROM CS_SALARY.dbo.CS_TAX_REDUCT2 WHERE PCODE = @p0", "E001"))
    End Sub

    <Fact>
    Public Sub SaveThatTheServerRefusesKeepsTheEditsOnTheForm()
        Dim f = OpenPRP01()
        Assert.Empty(Act(Sub() EnterCode(f, "E001")))
        ' This snapshot includes UPDATE_TIME, so any write at all would change it.
        Dim stored = Row("SELECT DONATION, [USER_ID], UPDATE_TIME FROM CS_SALARY.dbo.CS_TAX_REDUCT WHERE [YEAR] = @p0 AND PCODE = @p1", "2025", "E001")
        Assert.Contains("Error converting data type nvarchar to numeric.", Assert.Single(Act(Sub()
                                                                                                  ' "2,500" has a comma, which the server cannot
                                                                                                  ' convert to numeric. The failure arrives as one
                                                                                                  ' message box.
                                                                                                  f.TbxDONATION.Text = "2,500"
                                                                                                  f.TbxM_MNAME.Text = "มาลัย"
                                                                                                  f.BtnSave.PerformClick()
                                                                                              End Sub)))
        Run(Sub()
                ' The refused edits stay on the form, which remains in UPDATE mode.
                Assert.Equal("2,500", f.TbxDONATION.Text)
                Assert.Equal("มาลัย", f.TbxM_MNAME.Text)
                Assert.Equal("UPDATE", f.BtnSave.Text)
            End Sub)
        ' The row is identical to the snapshot: the failed save stored nothing, not even user or
        ' time.
        Assert.Equal(stored, Row("SELECT DONATION, [USER_ID], UPDATE_TIME FROM CS_SALARY.dbo.CS_TAX_REDUCT WHERE [YEAR] = @p0 AND PCODE = @p1", "2025", "E001"))
    End Sub

    <Fact>
    Public Sub EmployeeWithoutATaxRecordLoadsEmptyForTheTypedYearAndSaveCreatesIt()
        Dim f = OpenPRP01()
        Assert.Empty(Act(Sub()
                             ' The year is typed before the code, so an employee without a record
                             ' loads empty fields for 2025.
                             f.TbxYEAR.Text = "2025"
                             EnterCode(f, "E002")
                         End Sub))
        Run(Sub()
                Assert.Equal("2025", f.TbxYEAR.Text)
                Assert.Equal("สมหญิง รักงาน", f.TbxPNAME.Text)
                Assert.Equal("", f.TbxDONATION.Text)
                Assert.Equal("", f.TbxM_ID.Text)
            End Sub)
        Assert.Equal({"บันทึกข้อมูลเรียบร้อยแล้ว"}, Act(Sub()
                                                          f.TbxINSUR_I.Text = "5000"
                                                          f.TbxM_ID.Text = "3100000000055"
                                                          f.BtnSave.PerformClick()
                                                      End Sub))
        ' INSUR_I is stored with two decimals. DONATION reads "" whether it was saved as NULL or
        ' as empty text.
        Assert.Equal({"5000.00", ""}, Row("SELECT INSUR_I, DONATION FROM CS_SALARY.dbo.CS_TAX_REDUCT WHERE [YEAR] = @p0 AND PCODE = @p1", "2025", "E002"))
        ' M_FNAME reads "" because no choice was made on the form.
        Assert.Equal({"3100000000055", ""}, Row("SELECT M_ID, M_FNAME FROM CS_SALARY.dbo.CS_TAX_REDUCT2 WHERE PCODE = @p0", "E002"))
    End Sub

    <Fact>
    Public Sub ClearEmptiesTheFormAndSaveWithoutCodeOrYearSavesNothing()
        Dim f = OpenPRP01()
        ' Act's message list is ignored here; only the cleared state is checked.
        Act(Sub()
                EnterCode(f, "E001")
                f.BtnClear.PerformClick()
            End Sub)
        Run(Sub()
                ' The fields are concatenated, so the assertion passes only if every one of them
                ' is empty.
                Assert.Equal("", f.TbxPCODE.Text & f.TbxYEAR.Text & f.TbxPNAME.Text & f.TbxDONATION.Text & f.TbxM_MNAME.Text)
                Assert.Equal("SAVE", f.BtnSave.Text)
            End Sub)
        ' A save with no employee code asks for the code first.
        Assert.Equal({"กรุณากรอกรหัสพนักงาน ก่อนสั่งบันทึก"}, Act(Sub() f.BtnSave.PerformClick()))
        ' With a code but no year, the save asks for the year.
        Assert.Equal({"กรุณากรอก ปี ก่อนสั่งบันทึก"}, Act(Sub()
                                                             f.TbxPCODE.Text = "F001"
                                                             f.BtnSave.PerformClick()
                                                         End Sub))
        ' Row returns Nothing when no row matches, so this proves F001 was never saved.
        Assert.Null(Row("SELECT PCODE FROM CS_SALARY.dbo.CS_TAX_REDUCT2 WHERE PCODE = @p0", "F001"))
    End Sub
End Class
