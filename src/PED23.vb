' Form that runs the UPDATE_EMPLOYEE stored procedure on demand. Load sets sqlconn's connection
' string, the button click opens it and runs the procedure, and closing the form re-enables its
' menu entry.
Imports System.Data.SqlClient
Imports FileHelpers


Public Class PED23
    Private Sub BtnUPDATE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnUPDATE.Click
        Try
            sqlconn.Open()
            Dim sqlcomm As SqlCommand = sqlconn.CreateCommand()
            sqlcomm.CommandType = System.Data.CommandType.StoredProcedure
            sqlcomm.CommandText = "[UPDATE_EMPLOYEE]"
            sqlcomm.ExecuteNonQuery()
            MsgBox("ดำเนินการเรียบร้อยแล้ว")
            ' Disabled only after success, so a failed run can be retried from the same form.
            BtnUPDATE.Enabled = False
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Closing here, even after an error, lets the next click call Open again.
            sqlconn.Close()
        End Try
    End Sub

    Private Sub PED23_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        My.Forms.MainMenu.NavPED23.Enabled = True
    End Sub

    Private Sub PED23_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        sqlconn.ConnectionString = Configuration.GetSqlConnString()
    End Sub
End Class
