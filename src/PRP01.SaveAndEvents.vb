' PRP01 is a form that loads and saves one record for each employee code and year, through the
' shared sqlconn. Load sets the connection string, attaches the employee-code lookup to that
' connection and clears the fields. Changing or leaving the employee code, or leaving a non-blank
' year, clears the fields and then calls LoadDetail to fill them again. Save runs ValidateSave,
' then SaveData, then LoadDetail, and stops at the first step that fails. Closing the form
' re-enables this form's entry in MainMenu.
Partial Public Class PRP01
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checks only that the two key fields are not blank and focuses the first blank one.
    ''' </summary>
    Private Function ValidateSave() As Boolean

        ' Trim makes a field that holds only spaces count as blank; the employee code is checked
        ' before the year, so when both are blank the code field gets the focus.
        If TbxPCODE.Text.Trim = "" Then
            MsgBox("กรุณากรอกรหัสพนักงาน ก่อนสั่งบันทึก")
            TbxPCODE.Focus()
            Return False
        End If

        If TbxYEAR.Text.Trim = "" Then
            MsgBox("กรุณากรอก ปี ก่อนสั่งบันทึก")
            TbxYEAR.Focus()
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Sends every field on the form to PRP01_PROC001 in one call on the shared sqlconn. Any
    ''' exception is shown in a message box; the result tells the caller whether the save succeeded.
    ''' </summary>
    Private Function SaveData() As Boolean
        Try
            ' The Finally block closes sqlconn after every attempt, so the connection is left
            ' closed whether the save succeeds or fails.
            sqlconn.Open()
            Dim sqlcomm As SqlClient.SqlCommand = sqlconn.CreateCommand
            sqlcomm.CommandType = CommandType.StoredProcedure
            sqlcomm.CommandText = "[PRP01_PROC001]"

            ' YEAR and PCODE are sent trimmed, as ValidateSave checks them.
            sqlcomm.Parameters.AddWithValue("@p_YEAR", TbxYEAR.Text.Trim)
            sqlcomm.Parameters.AddWithValue("@p_PCODE", TbxPCODE.Text.Trim)
            ' Every other field is passed through ParamText before binding; AddWithValue binds by
            ' name, so each name here must match a parameter of PRP01_PROC001.
            sqlcomm.Parameters.AddWithValue("@p_M_ID", ParamText(TbxM_ID.Text))
            sqlcomm.Parameters.AddWithValue("@p_M_TAXCODE", ParamText(TbxM_TAXCODE.Text))
            ' Radio groups pass their EditValue object, while text boxes pass Text.
            sqlcomm.Parameters.AddWithValue("@p_M_FNAME", ParamText(RdoM_FNAME.EditValue))
            sqlcomm.Parameters.AddWithValue("@p_M_MNAME", ParamText(TbxM_MNAME.Text))
            sqlcomm.Parameters.AddWithValue("@p_M_LNAME", ParamText(TbxM_LNAME.Text))
            sqlcomm.Parameters.AddWithValue("@p_M_YEAR", ParamText(TbxM_YEAR.Text))
            sqlcomm.Parameters.AddWithValue("@p_M_AMPHUR", ParamText(TbxM_AMPHUR.Text))
            sqlcomm.Parameters.AddWithValue("@p_M_PROVINCE", ParamText(TbxM_PROVINCE.Text))
            sqlcomm.Parameters.AddWithValue("@p_MA_AMPHUR", ParamText(TbxMA_AMPHUR.Text))
            sqlcomm.Parameters.AddWithValue("@p_MA_PROVINCE", ParamText(TbxMA_PROVINCE.Text))
            sqlcomm.Parameters.AddWithValue("@p_PIN_FATHER", ParamText(TbxPIN_FATHER.Text))
            sqlcomm.Parameters.AddWithValue("@p_PIN_MOTHER", ParamText(TbxPIN_MOTHER.Text))
            sqlcomm.Parameters.AddWithValue("@p_PIN_FATHER_M", ParamText(TbxPIN_FATHER_M.Text))
            sqlcomm.Parameters.AddWithValue("@p_PIN_MOTHER_M", ParamText(TbxPIN_MOTHER_M.Text))
            ' A ticked box sends the string "*" and an unticked box sends DBNull.Value, so a
            ' cleared flag is stored as NULL rather than an empty string.
            sqlcomm.Parameters.AddWithValue("@p_CANCEL_FLAG", IIf(ChkCANCEL_FLAG.Checked, "*", DBNull.Value))

            sqlcomm.Parameters.AddWithValue("@p_PIN_FATHER2", ParamText(TbxPIN_FATHER2.Text))
            sqlcomm.Parameters.AddWithValue("@p_PIN_MOTHER2", ParamText(TbxPIN_MOTHER2.Text))
            sqlcomm.Parameters.AddWithValue("@p_PIN_FATHER_M2", ParamText(TbxPIN_FATHER_M2.Text))
            sqlcomm.Parameters.AddWithValue("@p_PIN_MOTHER_M2", ParamText(TbxPIN_MOTHER_M2.Text))
            sqlcomm.Parameters.AddWithValue("@p_HEALTH_AMT", ParamText(TbxHEALTH_AMT.Text))
            sqlcomm.Parameters.AddWithValue("@p_SPORT_AMT", ParamText(TbxSPORT_AMT.Text))
            sqlcomm.Parameters.AddWithValue("@p_MSTATUS", ParamText(RdoMSTATUS.EditValue))
            sqlcomm.Parameters.AddWithValue("@p_MFLAG", ParamText(RdoMFLAG.EditValue))
            sqlcomm.Parameters.AddWithValue("@p_ED_CHD", ParamText(TbxED_CHD.Text))
            sqlcomm.Parameters.AddWithValue("@p_ND_CHD", ParamText(TbxND_CHD.Text))

            sqlcomm.Parameters.AddWithValue("@p_INSUR_I", ParamText(TbxINSUR_I.Text))
            sqlcomm.Parameters.AddWithValue("@p_INSUR_M", ParamText(TbxINSUR_M.Text))
            sqlcomm.Parameters.AddWithValue("@p_DONATION", ParamText(TbxDONATION.Text))
            sqlcomm.Parameters.AddWithValue("@p_LOAN", ParamText(TbxLOAN.Text))
            sqlcomm.Parameters.AddWithValue("@p_FUND", ParamText(TbxFUND.Text))
            sqlcomm.Parameters.AddWithValue("@p_SW_AMT", ParamText(TbxSW_AMT.Text))
            ' Here and in the next two lines, the control names (TbxDisb, TbxLTF, TbxRMF) differ
            ' from their parameter names, so search by parameter name when tracing a column to its
            ' control.
            sqlcomm.Parameters.AddWithValue("@p_DISB_AMT", ParamText(TbxDisb.Text))
            sqlcomm.Parameters.AddWithValue("@p_LTF_AMT", ParamText(TbxLTF.Text))
            sqlcomm.Parameters.AddWithValue("@p_RMF_AMT", ParamText(TbxRMF.Text))

            sqlcomm.Parameters.AddWithValue("@p_PIN_NED_1", ParamText(TbxPinNED1.Text))
            sqlcomm.Parameters.AddWithValue("@p_PIN_NED_2", ParamText(TbxPinNED2.Text))
            sqlcomm.Parameters.AddWithValue("@p_PIN_NED_3", ParamText(TbxPinNED3.Text))
            sqlcomm.Parameters.AddWithValue("@p_PIN_ED_1", ParamText(TbxPinED1.Text))
            sqlcomm.Parameters.AddWithValue("@p_PIN_ED_2", ParamText(TbxPinED2.Text))
            sqlcomm.Parameters.AddWithValue("@p_PIN_ED_3", ParamText(TbxPinED3.Text))

            ' Each save sends the logged-in user, taken from Configuration.LoginUser.
            sqlcomm.Parameters.AddWithValue("@p_USER_ID", Configuration.LoginUser)

            ' The row count is not checked; the success message appears whenever the call raises
            ' no exception.
            sqlcomm.ExecuteNonQuery()
            MsgBox("บันทึกข้อมูลเรียบร้อยแล้ว")
            Return True
        Catch ex As Exception
            ' An exception from opening the connection, binding a parameter or running the
            ' procedure ends up here, is shown to the user and makes the function return False.
            MsgBox(ex.Message)
            Return False
        Finally
            sqlconn.Close()
        End Try
    End Function

    Private Sub PRP01_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Enables the MainMenu navigation item for this form again once the form has closed.
        My.Forms.MainMenu.NavPR_PRP01.Enabled = True
    End Sub

    Private Sub PRP01_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection string has to be set before InitControl receives sqlconn.
        sqlconn.ConnectionString = Configuration.GetSqlConnString()

        TbxPCODE.PopUpTextBox.BackColor = Color.Azure

        TbxPCODE.InitControl(sqlconn, "PCODE", "CS_EMPLOYEE")
        ' Clearing after the lookup is set up makes the form start with empty detail fields.
        ClearControl()
    End Sub

    Private Sub TbxPCODE_KeyChange(ByVal key As String) Handles TbxPCODE.KeyChange
        ClearControl()
        ' Fields are cleared before the blank check, so erasing the code removes the previous
        ' employee's details and does not load new ones.
        If TbxPCODE.Text.Trim = "" Then
            Exit Sub
        End If

        LoadDetail()
    End Sub

    Private Sub TbxPCODE_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxPCODE.Leave
        ClearControl()
        If TbxPCODE.Text.Trim = "" Then
            Exit Sub
        End If

        LoadDetail()
    End Sub

    Private Sub TbxYEAR_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxYEAR.Leave
        ' A blank year exits before anything is cleared, unlike the code handlers, so emptying the
        ' year leaves the current details on screen.
        If TbxYEAR.Text.Trim = "" Then
            Exit Sub
        End If
        ClearControl()
        LoadDetail()
    End Sub

    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        If Not ValidateSave() Then
            Exit Sub
        End If

        ' A failed save keeps the user's edits on the form; a saved one shows what the database holds.
        If Not SaveData() Then
            Exit Sub
        End If
        LoadDetail()
    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ClearControl()
        ' The two key fields are blanked here as well, and the focus returns to the employee code
        ' for the next entry.
        TbxPCODE.Text = ""
        TbxYEAR.Text = ""
        TbxPCODE.Focus()
    End Sub
End Class
