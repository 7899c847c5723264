''' <summary>
''' A key text box with a search pop-up. Typing opens a small list under the box of the key values
''' of a table that begin with the typed text; choosing one sets Text and raises KeyChange.
''' </summary>
Public Class TextBoxSearchPFRF
    Inherits TextBox

    Public Event KeyChange(ByVal key As String)

    ''' <summary>The pop-up's search box; it exists from construction so callers can style it.</summary>
    Public ReadOnly Property PopUpTextBox As New TextBox

    Private ReadOnly popUp As New Form
    Private ReadOnly list As New ListBox
    Private connection As SqlClient.SqlConnection
    Private keyField, table As String
    ' True from a key press to its key up, so only typing (not setting Text in code) opens the pop-up.
    Private typed As Boolean

    Public Sub New()
        popUp.FormBorderStyle = FormBorderStyle.None
        popUp.ShowInTaskbar = False
        popUp.StartPosition = FormStartPosition.Manual
        popUp.Size = New Size(160, 180)
        list.Dock = DockStyle.Fill
        list.IntegralHeight = False
        PopUpTextBox.Dock = DockStyle.Top
        popUp.Controls.Add(list)
        popUp.Controls.Add(PopUpTextBox)
        AddHandler PopUpTextBox.TextChanged, Sub() FillList()
        AddHandler PopUpTextBox.KeyDown, AddressOf PopUp_KeyDown
        AddHandler list.KeyDown, AddressOf PopUp_KeyDown
        AddHandler list.DoubleClick, Sub() If list.SelectedItem IsNot Nothing Then Choose(list.SelectedItem.ToString)
        AddHandler popUp.Deactivate, Sub() popUp.Hide()
        ' Alt+F4 only hides the pop-up, so it can be shown again.
        AddHandler popUp.FormClosing, Sub(s As Object, e As FormClosingEventArgs)
                                          If e.CloseReason = CloseReason.UserClosing Then e.Cancel = True : popUp.Hide()
                                      End Sub
    End Sub

    ''' <summary>The list shows values of column keyField of table, read through connection.</summary>
    Public Sub InitControl(ByVal connection As SqlClient.SqlConnection, ByVal keyField As String, ByVal table As String)
        Me.connection = connection
        Me.keyField = keyField
        Me.table = table
    End Sub

    Protected Overrides Sub OnKeyPress(ByVal e As KeyPressEventArgs)
        MyBase.OnKeyPress(e)
        typed = Not e.Handled AndAlso (Not Char.IsControl(e.KeyChar) OrElse e.KeyChar = ControlChars.Back)
    End Sub

    Protected Overrides Sub OnKeyUp(ByVal e As KeyEventArgs)
        MyBase.OnKeyUp(e)
        typed = False
    End Sub

    Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
        MyBase.OnKeyDown(e)
        If e.KeyCode = Keys.Enter Then RaiseEvent KeyChange(Text.Trim)
    End Sub

    Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
        MyBase.OnTextChanged(e)
        If Not typed Then Return
        typed = False
        ' Assigning a different text refills the list through TextChanged; the same text would not.
        If PopUpTextBox.Text = Text Then FillList() Else PopUpTextBox.Text = Text
        If Not popUp.Visible Then
            popUp.Location = PointToScreen(New Point(0, Height))
            popUp.Width = Math.Max(Width, 160)
            popUp.Show(FindForm())
        End If
        PopUpTextBox.Focus()
        PopUpTextBox.SelectionStart = PopUpTextBox.TextLength
    End Sub

    ''' <summary>Lists the key values that begin with the search text; the connection is left closed.</summary>
    Private Sub FillList()
        list.Items.Clear()
        If connection Is Nothing Then Return
        Try
            connection.Open()
            Dim cmd As SqlClient.SqlCommand = connection.CreateCommand
            cmd.CommandText = "SELECT " & Quote(keyField) & " FROM " & Quote(table) & _
                " WHERE " & Quote(keyField) & " LIKE @key ORDER BY " & Quote(keyField)
            cmd.Parameters.AddWithValue("@key", PopUpTextBox.Text.Trim & "%")
            Using rs As SqlClient.SqlDataReader = cmd.ExecuteReader
                While rs.Read
                    list.Items.Add(rs(0).ToString)
                End While
            End Using
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            connection.Close()
        End Try
        If list.Items.Count > 0 Then list.SelectedIndex = 0
    End Sub

    Private Shared Function Quote(ByVal name As String) As String
        Return "[" & name.Replace("]", "]]") & "]"
    End Function

    Private Sub PopUp_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs)
        Select Case e.KeyCode
            Case Keys.Escape
                popUp.Hide()
                Focus()
            Case Keys.Enter
                ' The selected match (the first unless moved), else the typed text.
                If list.SelectedItem IsNot Nothing Then Choose(list.SelectedItem.ToString) Else Choose(PopUpTextBox.Text.Trim)
            Case Keys.Down
                If sender IsNot PopUpTextBox OrElse list.Items.Count = 0 Then Return
                list.Focus()
            Case Else
                Return
        End Select
        e.Handled = True
        e.SuppressKeyPress = True
    End Sub

    Private Sub Choose(ByVal key As String)
        popUp.Hide()
        Text = key
        SelectionStart = TextLength
        Focus()
        RaiseEvent KeyChange(key)
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then popUp.Dispose()
        MyBase.Dispose(disposing)
    End Sub
End Class
