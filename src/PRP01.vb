' Looks up and shows one employee's tax-deduction details for a year on this form. ClearControl
' blanks the detail fields, and LoadDetail fills them from one query keyed by the code and year
' typed into TbxPCODE and TbxYEAR. Both database steps in LoadDetail open and close the shared
' sqlconn connection within their own Try blocks. BtnSave's caption carries the form's mode: SAVE
' after clearing, UPDATE when the employee is found and ADD when no employee matches.
Imports DevExpress.XtraEditors.Repository
Imports System.Drawing.Font
Partial Public Class PRP01
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Resets every detail field but leaves TbxPCODE and TbxYEAR alone, so the lookup keys survive
    ''' for the next LoadDetail call.
    ''' </summary>
    Private Sub ClearControl()
        TbxPNAME.Text = ""
        TbxNUMBER.Text = ""
        TbxGPOSITION.Text = ""
        TbxGCODE.Text = ""
        TbxGNAME.Text = ""
        TbxTAX_ID.Text = ""
        TbxM_ID.Text = ""
        TbxM_TAXCODE.Text = ""
        ' Radio groups go back to their first item rather than to no selection.
        RdoM_FNAME.SelectedIndex = 0
        TbxM_MNAME.Text = ""
        TbxM_LNAME.Text = ""
        TbxM_YEAR.Text = ""

        TbxM_AMPHUR.Text = ""
        TbxM_PROVINCE.Text = ""
        TbxMA_AMPHUR.Text = ""
        TbxMA_PROVINCE.Text = ""

        TbxPIN_FATHER.Text = ""
        TbxPIN_MOTHER.Text = ""
        TbxPIN_FATHER_M.Text = ""
        TbxPIN_MOTHER_M.Text = ""

        ChkCANCEL_FLAG.Checked = False
        TbxCANCEL_DATE.Text = ""
        TbxPIN_FATHER2.Text = ""
        TbxPIN_MOTHER2.Text = ""
        TbxPIN_FATHER_M2.Text = ""
        TbxPIN_MOTHER_M2.Text = ""


        TbxHEALTH_AMT.Text = ""
        TbxSPORT_AMT.Text = ""

        RdoMSTATUS.SelectedIndex = 0
        RdoMFLAG.SelectedIndex = 0

        TbxED_CHD.Text = ""
        TbxND_CHD.Text = ""
        TbxINSUR_I.Text = ""
        TbxINSUR_M.Text = ""

        TbxDONATION.Text = ""
        TbxLOAN.Text = ""
        TbxFUND.Text = ""
        TbxSW_AMT.Text = ""

        TbxDisb.Text = ""
        TbxLTF.Text = ""
        TbxRMF.Text = ""

        TbxPinNED1.Text = ""
        TbxPinNED2.Text = ""
        TbxPinNED3.Text = ""
        TbxPinED1.Text = ""
        TbxPinED2.Text = ""
        TbxPinED3.Text = ""

        TbxUpdateUser.Text = ""
        TbxUpdateTime.Text = ""
        ' SAVE marks the cleared state; LoadDetail replaces it with UPDATE or ADD.
        BtnSave.Text = "SAVE"

    End Sub

    Private Sub LoadDetail()
        Dim PCODE As String = TbxPCODE.Text.Trim
        Dim YEAR As String = TbxYEAR.Text.Trim

        ' A blank year falls back to the latest year stored for this employee.
        If YEAR = "" Then
            Try
                sqlconn.Open()
                Dim cmd As SqlClient.SqlCommand = sqlconn.CreateCommand
                cmd.CommandText = "select max(year) LAST_YEAR " & _
                            "from CS_SALARY.DBO.CS_TAX_REDUCT where PCODE = @PCODE"
                cmd.Parameters.AddWithValue("@PCODE", PCODE)

                Dim rs As SqlClient.SqlDataReader = cmd.ExecuteReader
                ' MAX always returns one row, so this read succeeds even with no rows for the
                ' code; the NULL then becomes an empty string through DBNull.ToString, and YEAR
                ' stays blank.
                If rs.Read Then
                    YEAR = rs("LAST_YEAR").ToString
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                ' Closing here lets the second Open below succeed, and it also closes the reader,
                ' which is never closed itself.
                sqlconn.Close()
            End Try
        End If

        Try
            sqlconn.Open()
            Dim cmd As SqlClient.SqlCommand = sqlconn.CreateCommand
            ' CS_EMPLOYEE is the root. The year filter sits inside the derived table T, so an
            ' employee with no deductions for that year still returns a row, whereas filtering in
            ' WHERE would drop it. T2 is joined on PCODE alone, with no year. ISNULL echoes the
            ' requested year when T is missing: for code 1001 and year 2023 with no T row, YEAR
            ' reads 2023 and every T column reads as an empty string. Style 103 formats
            ' CANCEL_DATE as dd/mm/yyyy.
            cmd.CommandText = " select E.PCODE, ISNULL(T.[YEAR], @YEAR) [YEAR], T.MSTATUS, T.MFLAG, T.ED_CHD, T.ND_CHD, T.INSUR_I, T.INSUR_M " & _
            " 	, T.DONATION, T.LOAN, T.FUND, T.SW_AMT, T.OTHER2, T.[USER_ID], T.UPDATE_TIME " & _
            " 	, T2.PCODE, T2.M_ID, T2.M_TAXCODE, T2.M_FNAME, T2.M_MNAME, T2.M_LNAME, T2.M_YEAR " & _
            " 	, T2.M_AMPHUR, T2.M_PROVINCE, T2.MA_AMPHUR, T2.MA_PROVINCE, T2.PIN_FATHER, T2.PIN_MOTHER, T2.PIN_FATHER_M, T2.PIN_MOTHER_M " & _
            " 	, T2.CANCEL_FLAG, convert(varchar(10),T2.CANCEL_DATE,103) CANCEL_DATE, T2.PIN_FATHER2, T2.PIN_MOTHER2, T2.PIN_FATHER_M2, T2.PIN_MOTHER_M2 " & _
            " 	, T2.HEALTH_AMT, T2.SPORT_AMT " & _
            " 	, E.PNAME, E.NUMBER, E.GPOSITION, E.GCODE, E.GNAME, E.TAX_ID, T.DISB_AMT, T.LTF_AMT, T.RMF_AMT " & _
            "   , T2.PIN_NED_1, T2.PIN_NED_2, T2.PIN_NED_3, T2.PIN_ED_1, T2.PIN_ED_2, T2.PIN_ED_3 " & _
            " FROM CS_EMPLOYEE E LEFT JOIN (SELECT * FROM CS_SALARY.DBO.CS_TAX_REDUCT WHERE [YEAR] = @YEAR) T ON E.PCODE = T.PCODE " & _
            " 				LEFT JOIN CS_SALARY.DBO.CS_TAX_REDUCT2 T2 ON E.PCODE = T2.PCODE " & _
            " WHERE E.PCODE = @PCODE "
            cmd.Parameters.AddWithValue("@PCODE", PCODE)
            cmd.Parameters.AddWithValue("@YEAR", YEAR)

            Dim rs As SqlClient.SqlDataReader = cmd.ExecuteReader
            If rs.Read Then
                ' The result has two PCODE columns, and the lookup by name takes the first one,
                ' E.PCODE, which the root table guarantees is filled.
                TbxPCODE.Text = rs("PCODE").ToString
                TbxYEAR.Text = rs("YEAR").ToString
                TbxPNAME.Text = rs("PNAME").ToString
                TbxNUMBER.Text = rs("NUMBER").ToString
                TbxGPOSITION.Text = rs("GPOSITION").ToString
                TbxGCODE.Text = rs("GCODE").ToString
                TbxGNAME.Text = rs("GNAME").ToString
                TbxTAX_ID.Text = rs("TAX_ID").ToString

                TbxM_ID.Text = rs("M_ID").ToString
                TbxM_TAXCODE.Text = rs("M_TAXCODE").ToString
                RdoM_FNAME.EditValue = rs("M_FNAME").ToString
                TbxM_MNAME.Text = rs("M_MNAME").ToString
                TbxM_LNAME.Text = rs("M_LNAME").ToString
                TbxM_YEAR.Text = rs("M_YEAR").ToString

                TbxM_AMPHUR.Text = rs("M_AMPHUR").ToString
                TbxM_PROVINCE.Text = rs("M_PROVINCE").ToString
                TbxMA_AMPHUR.Text = rs("MA_AMPHUR").ToString
                TbxMA_PROVINCE.Text = rs("MA_PROVINCE").ToString

                TbxPIN_FATHER.Text = rs("PIN_FATHER").ToString
                TbxPIN_MOTHER.Text = rs("PIN_MOTHER").ToString
                TbxPIN_FATHER_M.Text = rs("PIN_FATHER_M").ToString
                TbxPIN_MOTHER_M.Text = rs("PIN_MOTHER_M").ToString

                ' Only the value "*" checks the box; NULL or any other value leaves it unchecked.
                ChkCANCEL_FLAG.Checked = IIf(rs("CANCEL_FLAG").ToString = "*", True, False)
                TbxCANCEL_DATE.Text = rs("CANCEL_DATE").ToString
                TbxPIN_FATHER2.Text = rs("PIN_FATHER2").ToString
                TbxPIN_MOTHER2.Text = rs("PIN_MOTHER2").ToString
                TbxPIN_FATHER_M2.Text = rs("PIN_FATHER_M2").ToString
                TbxPIN_MOTHER_M2.Text = rs("PIN_MOTHER_M2").ToString

                TbxHEALTH_AMT.Text = rs("HEALTH_AMT").ToString
                TbxSPORT_AMT.Text = rs("SPORT_AMT").ToString

                RdoMSTATUS.EditValue = rs("MSTATUS").ToString
                RdoMFLAG.EditValue = rs("MFLAG").ToString
                TbxED_CHD.Text = rs("ED_CHD").ToString
                TbxND_CHD.Text = rs("ND_CHD").ToString
                TbxINSUR_I.Text = rs("INSUR_I").ToString
                TbxINSUR_M.Text = rs("INSUR_M").ToString

                TbxDONATION.Text = rs("DONATION").ToString
                TbxLOAN.Text = rs("LOAN").ToString
                TbxFUND.Text = rs("FUND").ToString
                TbxSW_AMT.Text = rs("SW_AMT").ToString

                TbxDisb.Text = rs("DISB_AMT").ToString
                TbxLTF.Text = rs("LTF_AMT").ToString
                TbxRMF.Text = rs("RMF_AMT").ToString

                TbxPinNED1.Text = rs("PIN_NED_1").ToString
                TbxPinNED2.Text = rs("PIN_NED_2").ToString
                TbxPinNED3.Text = rs("PIN_NED_3").ToString
                TbxPinED1.Text = rs("PIN_ED_1").ToString
                TbxPinED2.Text = rs("PIN_ED_2").ToString
                TbxPinED3.Text = rs("PIN_ED_3").ToString

                TbxUpdateUser.Text = rs("USER_ID").ToString
                TbxUpdateTime.Text = rs("UPDATE_TIME").ToString

                ' UPDATE is chosen whenever the employee exists, even if neither deduction table
                ' has a row for them.
                BtnSave.Text = "UPDATE"
            Else
                ' No matching employee gives ADD, and the fields keep whatever they held before,
                ' since nothing here clears them.
                BtnSave.Text = "ADD"
            End If

        Catch ex As Exception
            ' An error partway through the reads leaves the fields already assigned with their new
            ' values.
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()

        End Try
    End Sub

End Class
