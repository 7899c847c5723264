' Shows and changes a lock flag kept in a CS_STATUS_LOCK table in three databases, labelled WG, NN
' and SRI on the form. On load the form sets the shared connection's connection string, picks the
' first item in each time combo box, and fills the checkboxes and text boxes through LoadDetail.
' Each lock or unlock button calls the BCR03_LOCK stored procedure on one database, then calls
' LoadDetail so the form shows what was stored. WG work goes through the shared sqlconn
' connection, while NN and SRI changes open their own connections.
Imports System.Data.SqlClient

Public Class BCR03_LOCK

    ''' <summary>
    ''' Runs three reads in turn on the one shared connection and closes each reader before the next
    ''' command, because by default a connection allows only one open reader at a time.
    ''' </summary>
    Private Sub LoadDetail()

        Try
            sqlconn.Open()
            Dim cmdsel As SqlCommand = sqlconn.CreateCommand
            ' Style 103 turns UPDATE_TIME into dd/mm/yyyy text, and VARCHAR(10) holds exactly
            ' those ten characters. LOCK_TIME is selected, but nothing reads it.
            cmdsel.CommandText = " SELECT [LOCK], [LOCK_TIME] " & vbCrLf & _
                                    "       ,[USER_ID] " & vbCrLf & _
                                    "       ,CONVERT(VARCHAR(10),[UPDATE_TIME],103) UPDATE_TIME " & vbCrLf & _
                                    " FROM [TORTETIX_WELLGROW].[dbo].[CS_STATUS_LOCK] "

            Dim r As SqlDataReader = cmdsel.ExecuteReader
            ' Only the first row is used. If the table has no rows, the WG controls keep whatever
            ' they showed before.
            If r.Read Then
                ' The box is ticked only when LOCK is exactly "*". A NULL LOCK comes back as
                ' DBNull, whose ToString is an empty string, so it shows as unticked.
                chkWG.Checked = IIf(r.Item("LOCK").ToString = "*", True, False)
                tbxUPDATE_DATE_WG.Text = r.Item("UPDATE_TIME").ToString
                tbxUSER_ID_WG.Text = r.Item("USER_ID").ToString
            End If
            r.Close()

            Dim cmdselNN As SqlCommand = sqlconn.CreateCommand
            ' The four-part name makes the server behind sqlconn fetch this row from another
            ' server as a linked server, so the read does not need a connection of its own.
            cmdselNN.CommandText = " SELECT [LOCK], [LOCK_TIME] " & vbCrLf & _
                                    "       ,[USER_ID] " & vbCrLf & _
                                    "       ,CONVERT(VARCHAR(10),[UPDATE_TIME],103) UPDATE_TIME " & vbCrLf & _
                                    " FROM [db-nava.example].[TORTETIX_NAVA].[dbo].[CS_STATUS_LOCK] "

            Dim rr As SqlDataReader = cmdselNN.ExecuteReader
            If rr.Read Then
                chkNN.Checked = IIf(rr.Item("LOCK").ToString = "*", True, False)
                tbxUPDATE_DATE_NN.Text = rr.Item("UPDATE_TIME").ToString
                tbxUSER_ID_NN.Text = rr.Item("USER_ID").ToString
            End If
            rr.Close()

            Dim cmdselSRI As SqlCommand = sqlconn.CreateCommand
            cmdselSRI.CommandText = " SELECT [LOCK], [LOCK_TIME] " & vbCrLf & _
                                    "       ,[USER_ID] " & vbCrLf & _
                                    "       ,CONVERT(VARCHAR(10),[UPDATE_TIME],103) UPDATE_TIME " & vbCrLf & _
                                    " FROM [db-sri.example].[TORTETIX_SRI].[dbo].[CS_STATUS_LOCK] "

            Dim rSRI As SqlDataReader = cmdselSRI.ExecuteReader
            If rSRI.Read Then
                chkSRI.Checked = IIf(rSRI.Item("LOCK").ToString = "*", True, False)
                tbxUPDATE_DATE_SRI.Text = rSRI.Item("UPDATE_TIME").ToString
                tbxUSER_ID_SRI.Text = rSRI.Item("USER_ID").ToString
            End If

            rSRI.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Closing in Finally means the lock and unlock handlers can open sqlconn again
            ' afterwards without hitting an already-open connection.
            sqlconn.Close()
        End Try

    End Sub

    Private Sub BCR03_LOCK_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MainMenu.NavBCR03_LOCK.Enabled = True
    End Sub

    Private Sub BCR03_LOCK_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' This must run before LoadDetail and before any WG button, since they all open sqlconn
        ' with this string.
        sqlconn.ConnectionString = GetSqlConnString()

        ' Selecting index 0 gives each combo box a non-empty Text to send as @TIME. It throws if
        ' the box has no items.
        CboWGTime.SelectedIndex = 0
        CboNVTime.SelectedIndex = 0
        CboSRTime.SelectedIndex = 0
        LoadDetail()
    End Sub

    ''' <summary>
    ''' Runs BCR03_LOCK in whatever database the shared connection string names, and passes "*" as
    ''' the locked marker that LoadDetail checks for.
    ''' </summary>
    Private Sub BtnLockWG_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnLockWG.Click
        Try
            sqlconn.Open()
            Dim comm1 As SqlCommand = sqlconn.CreateCommand

            comm1.CommandText = "[BCR03_LOCK]"
            comm1.CommandType = CommandType.StoredProcedure

            comm1.Parameters.AddWithValue("@LOCK", "*")
            comm1.Parameters.AddWithValue("@TIME", CboWGTime.Text.Trim)
            comm1.Parameters.AddWithValue("@p_USER_ID", LoginUser)
            comm1.ExecuteNonQuery()

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        ' This is called after the Finally block, so sqlconn is already closed when LoadDetail
        ' opens it again. Opening a connection that is still open throws.
        LoadDetail()
    End Sub

    Private Sub BtnLockNN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnLockNN.Click
        ' The NN procedure runs on a new connection that goes straight to the NAVA catalog, not
        ' through the shared connection, so the call changes that database's own lock row.
        Dim sqlconnNN As New SqlConnection("packet size=4096;user id=" & CFUser & ";password=" & CFPasswd & ";data source=db-nava.example;persist security info=False;initial catalog=TORTETIX_NAVA")

        Try
            sqlconnNN.Open()
            Dim comm1 As SqlCommand = sqlconnNN.CreateCommand
            comm1.Connection = sqlconnNN
            comm1.CommandType = CommandType.StoredProcedure
            comm1.CommandText = "[BCR03_LOCK]"
            comm1.Parameters.AddWithValue("@LOCK", "*")
            comm1.Parameters.AddWithValue("@TIME", CboNVTime.Text.Trim)
            comm1.Parameters.AddWithValue("@p_USER_ID", LoginUser)

            comm1.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconnNN.Close()
        End Try

        ' The NN connection is closed by now, and LoadDetail reads the result back through the
        ' linked-server query.
        LoadDetail()
    End Sub

    Private Sub BtnLockSRI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnLockSRI.Click
        ' Same steps as the NN lock, but this connection points at the SRI catalog and the value
        ' comes from the SRI time box.
        Dim sqlconnSRI As New SqlConnection("packet size=4096;user id=" & CFUser & ";password=" & CFPasswd & ";data source=db-sri.example;persist security info=False;initial catalog=TORTETIX_SRI")

        Try
            sqlconnSRI.Open()
            Dim comm1 As SqlCommand = sqlconnSRI.CreateCommand
            comm1.Connection = sqlconnSRI
            comm1.CommandType = CommandType.StoredProcedure
            comm1.CommandText = "[BCR03_LOCK]"
            comm1.Parameters.AddWithValue("@LOCK", "*")
            comm1.Parameters.AddWithValue("@TIME", CboSRTime.Text.Trim)
            comm1.Parameters.AddWithValue("@p_USER_ID", LoginUser)

            comm1.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconnSRI.Close()
        End Try

        LoadDetail()
    End Sub

    Private Sub BtnUnlockWG_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnUnlockWG.Click
        Try
            sqlconn.Open()
            Dim comm1 As SqlCommand = sqlconn.CreateCommand

            comm1.CommandText = "[BCR03_LOCK]"
            comm1.CommandType = CommandType.StoredProcedure

            comm1.Parameters.AddWithValue("@LOCK", DBNull.Value)
            comm1.Parameters.AddWithValue("@TIME", CboWGTime.Text.Trim)
            comm1.Parameters.AddWithValue("@p_USER_ID", LoginUser)
            comm1.ExecuteNonQuery()

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        LoadDetail()
    End Sub

    Private Sub BtnUnlockNN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnUnlockNN.Click
        Dim sqlconnNN As New SqlConnection("packet size=4096;user id=" & CFUser & ";password=" & CFPasswd & ";data source=db-nava.example;persist security info=False;initial catalog=TORTETIX_NAVA")

        Try
            sqlconnNN.Open()
            Dim comm1 As SqlCommand = sqlconnNN.CreateCommand
            comm1.Connection = sqlconnNN
            comm1.CommandType = CommandType.StoredProcedure
            comm1.CommandText = "[BCR03_LOCK]"
            comm1.Parameters.AddWithValue("@LOCK", DBNull.Value)
            comm1.Parameters.AddWithValue("@TIME", CboNVTime.Text.Trim)
            comm1.Parameters.AddWithValue("@p_USER_ID", LoginUser)

            comm1.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconnNN.Close()
        End Try

        LoadDetail()
    End Sub

    ''' <summary>
    ''' Unlocks SRI the same way as NN, using a direct SRI connection and the SRI time box.
    ''' </summary>
    Private Sub BtnUnlockSRI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnUnlockSRI.Click
        Dim sqlconnSRI As New SqlConnection("packet size=4096;user id=" & CFUser & ";password=" & CFPasswd & ";data source=db-sri.example;persist security info=False;initial catalog=TORTETIX_SRI")

        Try
            sqlconnSRI.Open()
            Dim comm1 As SqlCommand = sqlconnSRI.CreateCommand
            comm1.Connection = sqlconnSRI
            comm1.CommandType = CommandType.StoredProcedure
            comm1.CommandText = "[BCR03_LOCK]"
            comm1.Parameters.AddWithValue("@LOCK", DBNull.Value)
            comm1.Parameters.AddWithValue("@TIME", CboSRTime.Text.Trim)
            comm1.Parameters.AddWithValue("@p_USER_ID", LoginUser)

            comm1.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconnSRI.Close()
        End Try

        ' Refreshes all three rows, so the form also picks up changes that other users made
        ' meanwhile.
        LoadDetail()
    End Sub

End Class
