Imports System.Data.SqlClient

''' <summary>
''' Login dialog that tests the entered credentials by opening and closing one SQL Server
''' connection, and returns OK through DialogResult only when that succeeds.
''' </summary>
Public Class LoginForm

    Private Sub BtnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOK.Click
        ' Only the user ID is required; a blank password is still tried.
        If TbxUserID.Text.Trim = "" Then
            MsgBox("กรุณากรอก User ID")
            TbxUserID.Focus()
            Exit Sub
        End If

        CFDataSource = My.Settings.DataSource
        CFDatabase = My.Settings.Database
        CFUser = TbxUserID.Text.Trim
        CFPasswd = TbxPassword.Text
        ConnectionStr = "packet size=4096;user id=" & CFUser & ";password=" & CFPasswd & ";data source=" & CFDataSource & ";persist security info=False;initial catalog=" & CFDatabase

        ' The connection is opened once only to prove the login, then closed again.
        Dim conn As New SqlConnection(ConnectionStr)
        Try
            conn.Open()
        Catch ex As Exception
            MsgBox(ex.Message)
            ' DialogResult stays unset, so the dialog stays open for another attempt; Finally
            ' still closes the connection.
            Exit Sub
        Finally
            conn.Close()
        End Try

        ' Set only after the connection opened, before DialogResult closes the dialog.
        LoginUser = CFUser
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub
End Class
