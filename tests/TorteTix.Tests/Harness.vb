Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the program's forms on one UI thread, as the program itself does, and reads and closes
''' the message boxes that they open.
''' </summary>
Public Module UI
    Private pump As Control

    Private Function UiThread() As Control
        If pump Is Nothing Then
            Dim ready As New ManualResetEvent(False)
            Dim t As New Thread(Sub()
                                    pump = New Control
                                    Dim handle = pump.Handle
                                    ready.Set()
                                    Application.Run()
                                End Sub)
            t.SetApartmentState(ApartmentState.STA)
            t.IsBackground = True
            t.Start()
            ready.WaitOne()
        End If
        Return pump
    End Function

    Public Sub Run(ByVal action As Action)
        UiThread().Invoke(action)
    End Sub

    Public Function Run(Of T)(ByVal f As Func(Of T)) As T
        Return CType(UiThread().Invoke(f), T)
    End Function

    ''' <summary>Starts action on the UI thread without waiting, for one that opens a dialog.</summary>
    Public Function Post(ByVal action As Action) As IAsyncResult
        Return UiThread().BeginInvoke(action)
    End Function

    ''' <summary>Waits for a posted action; returns the texts of the message boxes it showed.</summary>
    Public Function Finish(ByVal started As IAsyncResult) As List(Of String)
        Dim texts As New List(Of String)
        Dim deadline = Date.Now.AddSeconds(30)
        While Not started.IsCompleted
            Dim text = Run(AddressOf TakeMessageBox)
            If text IsNot Nothing Then texts.Add(text)
            If Date.Now > deadline Then Throw New TimeoutException("the UI thread did not finish")
            Thread.Sleep(20)
        End While
        pump.EndInvoke(started)
        Return texts
    End Function

    ''' <summary>Runs action on the UI thread; returns the texts of the message boxes it showed.</summary>
    Public Function Act(ByVal action As Action) As List(Of String)
        Return Finish(Post(action))
    End Function

    Public Function WaitFor(Of T As Class)(ByVal f As Func(Of T)) As T
        Dim deadline = Date.Now.AddSeconds(30)
        Do
            Dim found = Run(f)
            If found IsNot Nothing Then Return found
            If Date.Now > deadline Then Throw New TimeoutException("nothing came")
            Thread.Sleep(20)
        Loop
    End Function

    ''' <summary>The open form of type T, on the UI thread.</summary>
    Public Function OpenForm(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(f) f.Visible)
    End Function

    Private Function TakeMessageBox() As String
        For Each box As Form In Application.OpenForms
            If box.GetType().Name = "MessageBoxForm" Then
                Dim text = box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)
                box.Close()
                Return CStr(text)
            End If
        Next
        Return Nothing
    End Function
End Module

''' <summary>Starts the program's main menu and logs in, and reads the databases.</summary>
Public Module App
    Public Const Password As String = "secret"

    Public Function Menu() As MainMenu
        Return TorteTix.My.MyProject.Forms.MainMenu
    End Function

    ''' <summary>Shows the main menu, whose Load opens the login dialog, and returns that dialog.</summary>
    Public Function StartMenu(ByRef shown As IAsyncResult) As LoginForm
        CloseAll()
        shown = Post(Sub() Menu().Show())
        Return WaitFor(Function() OpenForm(Of LoginForm)())
    End Function

    Public Function TryLogin(ByVal dialog As LoginForm, ByVal user As String, ByVal pass As String) As List(Of String)
        Return Act(Sub()
                       dialog.TbxUserID.Text = user
                       dialog.TbxPassword.Text = pass
                       dialog.BtnOK.PerformClick()
                   End Sub)
    End Function

    ''' <summary>The main menu after a login that succeeded.</summary>
    Public Function LoggedIn(Optional ByVal user As String = "admin") As MainMenu
        Dim shown As IAsyncResult = Nothing
        Assert.Empty(TryLogin(StartMenu(shown), user, Password))
        Assert.Empty(Finish(shown))
        Return Run(AddressOf Menu)
    End Function

    Public Sub CloseAll()
        ' Any answer but OK ends the program (and the test run), so a login left open is completed.
        Dim dialog = Run(Function() OpenForm(Of LoginForm)())
        If dialog IsNot Nothing Then TryLogin(dialog, "admin", Password)
        Run(Sub()
                Dim forms = Application.OpenForms.Cast(Of Form)().ToList()
                For Each f In forms.Where(Function(x) Not TypeOf x Is MainMenu)
                    f.Close()
                Next
                For Each f In forms.Where(Function(x) TypeOf x Is MainMenu)
                    f.Close()
                Next
            End Sub)
    End Sub

    ''' <summary>Clicks the item's link in the main menu as a user does: its tab first.</summary>
    Public Function ClickLink(ByVal item As DevExpress.XtraNavBar.NavBarItem) As List(Of String)
        Return Act(Sub()
                       Dim link = FindLink(Menu(), item)
                       Dim page As Control = link
                       While Not TypeOf page Is TabPage
                           page = page.Parent
                       End While
                       Menu().XtraTabControl1.SelectedTab = CType(page, TabPage)
                       link.PerformClick()
                   End Sub)
    End Function

    Public Function FindLink(ByVal parent As Control, ByVal item As DevExpress.XtraNavBar.NavBarItem) As Button
        For Each c As Control In parent.Controls
            If TypeOf c Is Button AndAlso c.Tag Is item Then Return CType(c, Button)
            Dim found = FindLink(c, item)
            If found IsNot Nothing Then Return found
        Next
        Return Nothing
    End Function

    ''' <summary>The first row of a query on the stand-in server, each value as text.</summary>
    Public Function Row(ByVal sql As String, ParamArray values() As Object) As String()
        Using conn As New SqlConnection("user id=admin;password=" & Password & ";data source=127.0.0.1;initial catalog=TORTETIX_WELLGROW")
            conn.Open()
            Dim cmd = conn.CreateCommand()
            cmd.CommandText = sql
            For i = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            Using r = cmd.ExecuteReader()
                If Not r.Read() Then Return Nothing
                Return Enumerable.Range(0, r.FieldCount).Select(Function(i) r(i).ToString()).ToArray()
            End Using
        End Using
    End Function
End Module
