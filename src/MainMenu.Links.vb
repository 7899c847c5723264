' Provides the main menu form's startup sequence, its permission check and the click handlers that
' open each module screen or report. On load, the form sets the thread culture and skin and shows
' the login dialog modally. It then points the shared `sqlconn` at the configured database and
' asks `GetAllowEdit` whether the user may enable the `NavBCR03_LOCK` link. Each edit-screen link
' creates a new form, disables itself and shows the form non-modally, so that link can open only
' one window. Each report link builds a Crystal report object, an empty `Hashtable` and a
' code/title pair, and hands them to `ReportViewerForm`; report links stay enabled, so repeated
' clicks open several viewers.
Imports System
Imports System.Drawing
Imports System.Threading
Imports System.Windows.Forms
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Drawing.Printing
Imports System.Globalization
Imports DevExpress.XtraEditors
Imports DevExpress.XtraNavBar
Imports DevExpress.Utils
Imports DevExpress.XtraGrid
Imports DevExpress.LookAndFeel
Partial Public Class MainMenu
    Inherits System.Windows.Forms.Form

#Region "User Permission"
    ''' <summary>
    ''' Switches `NavBCR03_LOCK` on only when the permission lookup succeeds. It never sets
    ''' `Enabled` to False, so without a permission row the link keeps whatever state it already
    ''' had. It relies on `sqlconn.ConnectionString` having been assigned, which is why
    ''' `MainMenu_Load` calls it last.
    ''' </summary>
    Private Sub SetUserPermission()
        ' The user argument passed here is `Configuration.LoginUser`, and "BCR03_LOCK" is the
        ' screen id that is matched against `CS_PERMISSION.SCREEN_id`.
        If GetAllowEdit(Configuration.LoginUser, "BCR03_LOCK") = True Then
            Me.NavBCR03_LOCK.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Returns True only when the query yields a first row whose `PERMISSION` column reads "Y". No
    ''' row, or any exception from opening, querying or reading, leaves the result False. The method
    ''' opens and closes the form-wide `sqlconn` itself, so the connection must be closed when it is
    ''' entered; otherwise `Open` throws, the message box appears and the answer is False.
    ''' </summary>
    Private Function GetAllowEdit(ByVal user As String, ByVal screenCode As String) As Boolean
        ' The default answer covers every path that never reaches the True assignment, including
        ' an empty result set and a caught exception.
        GetAllowEdit = False
        Try
            ' Shares the form's single connection, so this call cannot run while another method
            ' holds `sqlconn` open.
            sqlconn.Open()
            Dim cmd As SqlCommand = sqlconn.CreateCommand
            ' Filtering on `PERMISSION = 'Y'` in SQL means any returned row already carries "Y".
            ' The two named parameters are bound by name, so their order of addition does not
            ' matter.
            cmd.CommandText = " SELECT PERMISSION FROM CS_PERMISSION WHERE SCREEN_id = @screencode AND [PERMISSION] = 'Y' AND [USER_ID] = @USER "
            ' `@USER` is bound from `Configuration.LoginUser`, while `@screencode` comes from the
            ' `screenCode` argument.
            cmd.Parameters.AddWithValue("@USER", Configuration.LoginUser)
            cmd.Parameters.AddWithValue("@screencode", screenCode)
            ' The reader is not closed explicitly here. It ends when the `Finally` block closes
            ' the connection.
            Dim sdr As SqlDataReader = cmd.ExecuteReader

            ' Only the first row is examined. Duplicate permission rows for the same user and
            ' screen give the same True result as one row.
            If sdr.Read Then
                ' `ToString` turns a database NULL into an empty string, which fails the "Y"
                ' comparison and gives False instead of throwing.
                If sdr("PERMISSION").ToString = "Y" Then
                    GetAllowEdit = True
                Else
                    GetAllowEdit = False
                End If
            End If

        Catch ex As Exception
            ' Any failure, such as an unreachable server, a bad connection string or a missing
            ' table, is shown to the user as its raw message text. The method then returns False,
            ' so the guarded link stays as it was.
            MsgBox(ex.Message)
        Finally
            ' Runs on both success and failure, so the shared connection is closed again before
            ' any later caller tries to open it.
            sqlconn.Close()
        End Try
    End Function
#End Region
    ''' <summary>
    ''' Startup order matters here. Culture and skin are set first, then login must succeed before
    ''' the form becomes visible. Only after login are the connection string and permissions set up,
    ''' so the database is never touched for a user who cancels the login dialog.
    ''' </summary>
    Private Sub MainMenu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fixes the UI thread's culture to en-US, so date and number parsing and formatting on
        ' this thread does not follow the machine's regional settings.
        Thread.CurrentThread.CurrentCulture = New CultureInfo("en-US")
        ' Assigning a skin name to a `DefaultLookAndFeel` component sets the default DevExpress
        ' skin for controls that use the default look and feel.
        Dim skin As New DefaultLookAndFeel
        skin.LookAndFeel.SkinName = "iMaginary"
        Me.Icon = My.Resources.TorteTix_Icon
        ' Keeps the menu hidden while the modal login dialog is up, so no menu link can be clicked
        ' before authentication.
        Me.Hide()
        ' Any result other than OK, including closing the dialog, reaches `End`. `End` stops the
        ' whole application immediately, so none of the lines after this `If` run in that case.
        If FormLogin.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' `Configuration.LoginUser` is read after the dialog returns OK, so this code expects
            ' the login dialog to have filled it in by then.
            LblLoginUser.Text = Configuration.LoginUser
            Me.Show()
        Else
            End
        End If
        LblVersion.Text = "Version : " & Application.ProductVersion

        ' Must come before `SetUserPermission`, because `GetAllowEdit` opens `sqlconn` and needs a
        ' connection string to do so.
        sqlconn.ConnectionString = Configuration.GetSqlConnString
        SetUserPermission()
    End Sub
#Region "TA01"
    ''' <summary>
    ''' Edit-screen pattern: each click builds a fresh `TA01` and disables its own link before
    ''' showing it non-modally. Nothing in this file enables `NavTA01` again, so a second `TA01`
    ''' cannot be opened from this link once the first is shown.
    ''' </summary>
    Private Sub NavTA01_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavTA01.LinkClicked
        Dim Frm As New TA01
        NavTA01.Enabled = False
        Frm.Show()
    End Sub
#End Region
#Region "TA02"
    ''' <summary>
    ''' Same single-window pattern as `TA01`, applied to the `TA02` form and the `NavTA02` link.
    ''' </summary>
    Private Sub NavTA02_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavTA02.LinkClicked
        Dim Frm As New TA02
        NavTA02.Enabled = False
        Frm.Show()
    End Sub
#End Region
#Region "TA03"
    ''' <summary>
    ''' Opens `TA03` and locks only `NavTA03`. Other links that open different forms are unaffected.
    ''' </summary>
    Private Sub NavTA03_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavTA03.LinkClicked
        Dim Frm As New TA03
        NavTA03.Enabled = False
        Frm.Show()
    End Sub
#End Region
#Region "TA03B"
    ''' <summary>
    ''' `NavTA03B` and `NavTA03B2` both create a `TA03B`, but each disables only itself.
    ''' </summary>
    Private Sub NavTA03B_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavTA03B.LinkClicked
        Dim Frm As New TA03B
        NavTA03B.Enabled = False
        Frm.Show()
    End Sub
#End Region
#Region "TA03B2"
    ''' <summary>
    ''' This link also constructs `TA03B`, not a separate form type, and disables only `NavTA03B2`.
    ''' For example, clicking `NavTA03B` and then this link shows two independent `TA03B` windows at
    ''' once.
    ''' </summary>
    Private Sub NavTA03B2_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavTA03B2.LinkClicked
        Dim Frm As New TA03B
        NavTA03B2.Enabled = False
        Frm.Show()
    End Sub
#End Region
#Region "TA04"
    ''' <summary>
    ''' One handler serves both NavTA04 and NavTA04_1, and both are disabled while TA04 is open.
    ''' </summary>
    Private Sub NavTA04_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavTA04.LinkClicked, NavTA04_1.LinkClicked
        Dim Frm As New TA04
        NavTA04.Enabled = False
        NavTA04_1.Enabled = False
        Frm.Show()
    End Sub
#End Region
#Region "TA05"
    ''' <summary>
    ''' Same pattern for `TA05`: a new instance is made per click, and the link is disabled before
    ''' `Show` so the user cannot start a second one.
    ''' </summary>
    Private Sub NavTA05_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavTA05.LinkClicked
        Dim Frm As New TA05
        NavTA05.Enabled = False
        Frm.Show()
    End Sub
#End Region
#Region "BCR03_EDIT"
    ''' <summary>
    ''' Opens the `BCR03_EDIT` form as a single-window screen. This link is independent of
    ''' `NavBCR03_LOCK`, which is the only link gated by `GetAllowEdit`.
    ''' </summary>
    Private Sub NavBCR03_EDIT_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBCR03_EDIT.LinkClicked
        Dim Frm As New BCR03_EDIT
        NavBCR03_EDIT.Enabled = False
        Frm.Show()
    End Sub
#End Region
#Region "BCR03 Report"
    ''' <summary>
    ''' Report pattern: the link is left enabled, so every click builds a new `BCR03_Report`
    ''' instance and a new `ReportViewerForm`. Five clicks give five viewers. The first constructor
    ''' argument is the bare code, and the fourth is the same code in brackets followed by a
    ''' caption.
    ''' </summary>
    Private Sub NavBCR03_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBCR03.LinkClicked
        Dim Frm As ReportViewerForm
        Dim m_Rpt As ReportClass
        ' The `Hashtable` is created empty and nothing is added to it before it is handed to the
        ' viewer.
        Dim hash As Hashtable
        ' A fresh report object is created per click, so viewers opened from the same link never
        ' share one `ReportClass` instance.
        m_Rpt = New BCR03_Report
        hash = New Hashtable
        ' Arguments in order: report code, report object, the empty `Hashtable`, and the title
        ' text.
        Frm = New ReportViewerForm("BCR03", m_Rpt, hash, "[BCR03] เวลามาทำงานของพนักงาน")
        Frm.Show()
    End Sub

#End Region
#Region "PRR03C Report"
    ''' <summary>
    ''' Same report pattern with `PRR03C_Report`. Its code string "PRR03C" matches the bracketed
    ''' prefix of its title.
    ''' </summary>
    Private Sub NavPRR03C_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPRR03C.LinkClicked
        Dim Frm As ReportViewerForm
        Dim m_Rpt As ReportClass
        Dim hash As Hashtable
        m_Rpt = New PRR03C_Report
        hash = New Hashtable
        Frm = New ReportViewerForm("PRR03C", m_Rpt, hash, "[PRR03C] รายงานตรวจสอบเลขที่บัญชีธนาคารและจำนวนชั่วโมง OT")
        Frm.Show()
    End Sub
#End Region
#Region "BCR02 Report"
    ''' <summary>
    ''' `BCR02` and `BCR03` pass the same caption after their bracketed codes but construct
    ''' different report classes, so only the code and the class tell them apart.
    ''' </summary>
    Private Sub NavBCR02_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBCR02.LinkClicked
        Dim Frm As ReportViewerForm
        Dim m_Rpt As ReportClass
        Dim hash As Hashtable
        m_Rpt = New BCR02_Report
        hash = New Hashtable
        Frm = New ReportViewerForm("BCR02", m_Rpt, hash, "[BCR02] เวลามาทำงานของพนักงาน")
        Frm.Show()
    End Sub

#End Region
#Region "PRR02 Report"
    ''' <summary>
    ''' `PRR02` follows the same report pattern and also reuses the `BCR02`/`BCR03` caption text
    ''' after its own code.
    ''' </summary>
    Private Sub NavPRR02_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPRR02.LinkClicked
        Dim Frm As ReportViewerForm
        Dim m_Rpt As ReportClass
        Dim hash As Hashtable
        m_Rpt = New PRR02_Report
        hash = New Hashtable
        Frm = New ReportViewerForm("PRR02", m_Rpt, hash, "[PRR02] เวลามาทำงานของพนักงาน")
        Frm.Show()
    End Sub

#End Region
#Region "PRP02"
    ''' <summary>
    ''' Edit-screen pattern again: `PRP02` is limited to one window through this link because the
    ''' link disables itself.
    ''' </summary>
    Private Sub NavPRP02_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPRP02.LinkClicked
        Dim Frm As New PRP02
        NavPRP02.Enabled = False
        Frm.Show()
    End Sub
#End Region
#Region "PRP06"
    ''' <summary>
    ''' Same single-window pattern for `PRP06` and `NavPRP06`.
    ''' </summary>
    Private Sub NavPRP06_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPRP06.LinkClicked
        Dim Frm As New PRP06
        NavPRP06.Enabled = False
        Frm.Show()
    End Sub
#End Region
#Region "Holiday"
    ''' <summary>
    ''' Opens the `HOLIDAY` form once per enabled state of `NavHOLIDAY`.
    ''' </summary>
    Private Sub NavHOLIDAY_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavHOLIDAY.LinkClicked
        Dim Frm As New HOLIDAY
        NavHOLIDAY.Enabled = False
        Frm.Show()
    End Sub
#End Region
#Region "PR_PED00"
    ''' <summary>
    ''' The `PR_PED` links construct forms whose names drop the `PR_` prefix; here `NavPR_PED00`
    ''' creates `PED00`.
    ''' </summary>
    Private Sub NavPR_PED00_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPR_PED00.LinkClicked
        Dim Frm As New PED00
        NavPR_PED00.Enabled = False
        Frm.Show()
    End Sub
#End Region
#Region "PR_PED01"
    ''' <summary>
    ''' `NavPR_PED01` creates `PED01` and locks itself using the same pattern.
    ''' </summary>
    Private Sub NavPR_PED01_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPR_PED01.LinkClicked
        Dim Frm As New PED01
        NavPR_PED01.Enabled = False
        Frm.Show()
    End Sub
#End Region
#Region "PR_PED02"
    Private Sub NavPR_PED02_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPR_PED02.LinkClicked
        Dim Frm As New PED02
        NavPR_PED02.Enabled = False
        Frm.Show()
    End Sub
#End Region
#Region "PR_PED04"
    ''' <summary>
    ''' Same pattern: `NavPR_PED04` opens `PED04`.
    ''' </summary>
    Private Sub NavPR_PED04_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPR_PED04.LinkClicked
        Dim Frm As New PED04
        NavPR_PED04.Enabled = False
        Frm.Show()
    End Sub
#End Region
#Region "PR_PED06"
    Private Sub NavPR_PED06_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPR_PED06.LinkClicked
        Dim Frm As New PED06
        NavPR_PED06.Enabled = False
        Frm.Show()
    End Sub
#End Region
#Region "PR_PED07"
    ''' <summary>
    ''' Same pattern: `NavPR_PED07` opens `PED07`.
    ''' </summary>
    Private Sub NavPR_PED07_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPR_PED07.LinkClicked
        Dim Frm As New PED07
        NavPR_PED07.Enabled = False
        Frm.Show()
    End Sub
#End Region
#Region "PR_PED08"
    Private Sub NavPR_PED08_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPR_PED08.LinkClicked
        Dim Frm As New PED08
        NavPR_PED08.Enabled = False
        Frm.Show()
    End Sub
#End Region
#Region "PR_PED09"
    Private Sub NavPR_PED09_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPR_PED09.LinkClicked
        Dim Frm As New PED09
        NavPR_PED09.Enabled = False
        Frm.Show()
    End Sub
#End Region
#Region "PR_PED10"
    Private Sub NavPR_PED10_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPR_PED10.LinkClicked
        Dim Frm As New PED10
        NavPR_PED10.Enabled = False
        Frm.Show()
    End Sub
#End Region
#Region "PR_PED12_EDIT"
    ''' <summary>
    ''' `NavPR_PED12_EDIT` opens `PED12_EDIT`, keeping the `_EDIT` suffix in both the link name and
    ''' the form name.
    ''' </summary>
    Private Sub NavPR_PED12_EDIT_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPR_PED12_EDIT.LinkClicked
        Dim Frm As New PED12_EDIT
        NavPR_PED12_EDIT.Enabled = False
        Frm.Show()
    End Sub
#End Region
#Region "PR_PED19"
    Private Sub NavPR_PED19_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPR_PED19.LinkClicked
        Dim Frm As New PED19
        NavPR_PED19.Enabled = False
        Frm.Show()
    End Sub
#End Region
#Region "PR_PED21"
    Private Sub NavPR_PED21_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPR_PED21.LinkClicked
        Dim Frm As New PED21
        NavPR_PED21.Enabled = False
        Frm.Show()
    End Sub
#End Region
#Region "PR_PED22"
    Private Sub NavPR_PED22_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPR_PED22.LinkClicked
        Dim Frm As New PED22
        NavPR_PED22.Enabled = False
        Frm.Show()
    End Sub
#End Region
#Region "PR_PED23"
    ''' <summary>
    ''' Unlike its neighbours, this link is named `NavPED23` without the `PR_` prefix, even though
    ''' its region is labelled `PR_PED23`; it creates `PED23`.
    ''' </summary>
    Private Sub NavPED23_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPED23.LinkClicked
        Dim Frm As New PED23
        NavPED23.Enabled = False
        Frm.Show()
    End Sub
#End Region
#Region "PR_PRP01"
    ''' <summary>
    ''' `NavPR_PRP01` opens `PRP01`. The `PRP02` and `PRP06` links use a name without the `PR_`
    ''' prefix.
    ''' </summary>
    Private Sub NavPR_PRP01_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPR_PRP01.LinkClicked
        Dim Frm As New PRP01
        NavPR_PRP01.Enabled = False
        Frm.Show()
    End Sub
#End Region
#Region "PR_PEP02"
    ''' <summary>
    ''' The region label says `PR_PEP02`, but the link is `NavPEP02`; it opens `PEP02` with the
    ''' single-window pattern.
    ''' </summary>
    Private Sub NavPEP02_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPEP02.LinkClicked
        Dim Frm As New PEP02
        NavPEP02.Enabled = False
        Frm.Show()
    End Sub
#End Region
#Region "PEP03"
    Private Sub NavPEP03_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPEP03.LinkClicked
        Dim Frm As New PEP03
        NavPEP03.Enabled = False
        Frm.Show()
    End Sub
#End Region
#Region "PEP05"
    ''' <summary>
    ''' Same pattern for `PEP05`. Each `PEP` link disables only its own link.
    ''' </summary>
    Private Sub NavPEP05_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPEP05.LinkClicked
        Dim Frm As New PEP05
        NavPEP05.Enabled = False
        Frm.Show()
    End Sub
#End Region
#Region "PEP06"
    Private Sub NavPEP06_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPEP06.LinkClicked
        Dim Frm As New PEP06
        NavPEP06.Enabled = False
        Frm.Show()
    End Sub
#End Region
#Region "PEP08"
    Private Sub NavPEP08_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPEP08.LinkClicked
        Dim Frm As New PEP08
        NavPEP08.Enabled = False
        Frm.Show()
    End Sub
#End Region
#Region "PEP09"
    ''' <summary>
    ''' Same pattern for `PEP09`.
    ''' </summary>
    Private Sub NavPEP09_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPEP09.LinkClicked
        Dim Frm As New PEP09
        NavPEP09.Enabled = False
        Frm.Show()
    End Sub
#End Region
#Region "PEP11"
    Private Sub NavPEP11_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPEP11.LinkClicked
        Dim Frm As New PEP11
        NavPEP11.Enabled = False
        Frm.Show()
    End Sub
#End Region
#Region "PEP14"
    Private Sub NavPEP14_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPEP14.LinkClicked
        Dim Frm As New PEP14
        NavPEP14.Enabled = False
        Frm.Show()
    End Sub
#End Region
#Region "PEP15"
    ''' <summary>
    ''' `PEP15` is the last edit-screen link in this file. The `PER` handlers that follow all use
    ''' the report pattern and leave their links enabled.
    ''' </summary>
    Private Sub NavPEP15_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPEP15.LinkClicked
        Dim Frm As New PEP15
        NavPEP15.Enabled = False
        Frm.Show()
    End Sub
#End Region
#Region "PER00 Report"
    ''' <summary>
    ''' Report pattern for `PER00`: a new report object and an empty `Hashtable` are created on
    ''' every click, and the link stays enabled.
    ''' </summary>
    Private Sub NavPER00_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPER00.LinkClicked
        Dim Frm As ReportViewerForm
        Dim m_Rpt As ReportClass
        Dim hash As Hashtable
        m_Rpt = New PER00_Report
        hash = New Hashtable
        Frm = New ReportViewerForm("PER00", m_Rpt, hash, "[PER00] รายละเอียดรหัสหน่วยงาน")
        Frm.Show()
    End Sub
#End Region
#Region "PER01 Report"
    Private Sub NavPER01_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPER01.LinkClicked
        Dim Frm As ReportViewerForm
        Dim m_Rpt As ReportClass
        Dim hash As Hashtable
        m_Rpt = New PER01_Report
        hash = New Hashtable
        Frm = New ReportViewerForm("PER01", m_Rpt, hash, "[PER01] พิมพ์รายชื่อพนักงาน")
        Frm.Show()
    End Sub
#End Region
#Region "PER02 Report"
    ''' <summary>
    ''' `PER02` follows the same report pattern with its own report class.
    ''' </summary>
    Private Sub NavPER02_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPER02.LinkClicked
        Dim Frm As ReportViewerForm
        Dim m_Rpt As ReportClass
        Dim hash As Hashtable
        m_Rpt = New PER02_Report
        hash = New Hashtable
        Frm = New ReportViewerForm("PER02", m_Rpt, hash, "[PER02] พิมพ์รายชื่อพนักงานตามตัวอักษร")
        Frm.Show()
    End Sub
#End Region
#Region "PER03 Report"
    Private Sub NavPER03_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPER03.LinkClicked
        Dim Frm As ReportViewerForm
        Dim m_Rpt As ReportClass
        Dim hash As Hashtable
        m_Rpt = New PER03_Report
        hash = New Hashtable
        Frm = New ReportViewerForm("PER03", m_Rpt, hash, "[PER03] พิมพ์รายชื่อพนักงานตามฝ่าย")
        Frm.Show()
    End Sub
#End Region
#Region "PER04 Report"
    Private Sub NavPER04_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPER04.LinkClicked
        Dim Frm As ReportViewerForm
        Dim m_Rpt As ReportClass
        Dim hash As Hashtable
        m_Rpt = New PER04_Report
        hash = New Hashtable
        Frm = New ReportViewerForm("PER04", m_Rpt, hash, "[PER04] พิมพ์รายชื่อพนักงานตามแผนก")
        Frm.Show()
    End Sub
#End Region
#Region "PER04B Report"
    ''' <summary>
    ''' `PER04B` uses its own report class. Its bracketed code matches the first constructor
    ''' argument.
    ''' </summary>
    Private Sub NavPER04B_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPER04B.LinkClicked
        Dim Frm As ReportViewerForm
        Dim m_Rpt As ReportClass
        Dim hash As Hashtable
        m_Rpt = New PER04B_Report
        hash = New Hashtable
        Frm = New ReportViewerForm("PER04B", m_Rpt, hash, "[PER04B] พิมพ์รายชื่อพนักงานตามแผนก/เครื่องจักร")
        Frm.Show()
    End Sub
#End Region
#Region "PER04A Report"
    ''' <summary>
    ''' `PER04A` passes the same caption text as `PER04` after its bracketed code but constructs
    ''' `PER04A_Report`, so the two viewers differ in report class and code, not in caption.
    ''' </summary>
    Private Sub NavPER04A_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPER04A.LinkClicked
        Dim Frm As ReportViewerForm
        Dim m_Rpt As ReportClass
        Dim hash As Hashtable
        m_Rpt = New PER04A_Report
        hash = New Hashtable
        Frm = New ReportViewerForm("PER04A", m_Rpt, hash, "[PER04A] พิมพ์รายชื่อพนักงานตามแผนก")
        Frm.Show()
    End Sub
#End Region
#Region "PER05 Report"
    ''' <summary>
    ''' Same report pattern for `PER05`.
    ''' </summary>
    Private Sub NavPER05_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPER05.LinkClicked
        Dim Frm As ReportViewerForm
        Dim m_Rpt As ReportClass
        Dim hash As Hashtable
        m_Rpt = New PER05_Report
        hash = New Hashtable
        Frm = New ReportViewerForm("PER05", m_Rpt, hash, "[PER05] พิมพ์รายชื่อพนักงาน (วุฒิ,วันเข้า)")
        Frm.Show()
    End Sub
#End Region
#Region "PER06 Report"
    Private Sub NavPER06_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPER06.LinkClicked
        Dim Frm As ReportViewerForm
        Dim m_Rpt As ReportClass
        Dim hash As Hashtable
        m_Rpt = New PER06_Report
        hash = New Hashtable
        Frm = New ReportViewerForm("PER06", m_Rpt, hash, "[PER06] พิมพ์ รายชื่อพนักงาน (อายุ,วุฒิ,วันเข้าทำงาน,อายุงาน,หน่วยงาน)")
        Frm.Show()
    End Sub
#End Region
#Region "PER06B Report"
    ''' <summary>
    ''' `PER06B` builds `PER06B_Report`. Its title repeats the `PER06` caption with an "(ENG)"
    ''' marker inserted after the code.
    ''' </summary>
    Private Sub NavPER06B_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPER06B.LinkClicked
        Dim Frm As ReportViewerForm
        Dim m_Rpt As ReportClass
        Dim hash As Hashtable
        m_Rpt = New PER06B_Report
        hash = New Hashtable
        Frm = New ReportViewerForm("PER06B", m_Rpt, hash, "[PER06B] (ENG) พิมพ์ รายชื่อพนักงาน (อายุ,วุฒิ,วันเข้าทำงาน,อายุงาน,หน่วยงาน)")
        Frm.Show()
    End Sub
#End Region
#Region "PER07 Report"
    Private Sub NavPER07_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPER07.LinkClicked
        Dim Frm As ReportViewerForm
        Dim m_Rpt As ReportClass
        Dim hash As Hashtable
        m_Rpt = New PER07_Report
        hash = New Hashtable
        Frm = New ReportViewerForm("PER07", m_Rpt, hash, "[PER07] รายชื่อพนักงานประจำปี (ช/ญ,อายุ,ตำแหน่ง,หน่วยงาน)")
        Frm.Show()
    End Sub
#End Region
#Region "PER08 Report"
    Private Sub NavPER08_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPER08.LinkClicked
        Dim Frm As ReportViewerForm
        Dim m_Rpt As ReportClass
        Dim hash As Hashtable
        m_Rpt = New PER08_Report
        hash = New Hashtable
        Frm = New ReportViewerForm("PER08", m_Rpt, hash, "[PER08] พิมพ์รายชื่อพนักงาน (พิมพ์คู่)")
        Frm.Show()
    End Sub
#End Region
#Region "PER09 Report"
    ''' <summary>
    ''' Same report pattern for `PER09`.
    ''' </summary>
    Private Sub NavPER09_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPER09.LinkClicked
        Dim Frm As ReportViewerForm
        Dim m_Rpt As ReportClass
        Dim hash As Hashtable
        m_Rpt = New PER09_Report
        hash = New Hashtable
        ' The title here is only the bracketed code followed by a space, with no caption text
        ' after it.
        Frm = New ReportViewerForm("PER09", m_Rpt, hash, "[PER09] ")
        Frm.Show()
    End Sub
#End Region
#Region "PER10 Report"
    Private Sub NavPER10_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPER10.LinkClicked
        Dim Frm As ReportViewerForm
        Dim m_Rpt As ReportClass
        Dim hash As Hashtable
        m_Rpt = New PER10_Report
        hash = New Hashtable
        Frm = New ReportViewerForm("PER10", m_Rpt, hash, "[PER10] พิมพ์รายชื่อพนักงานตามวุฒิ")
        Frm.Show()
    End Sub
#End Region
#Region "PER11 Report"
    ''' <summary>
    ''' Same report pattern for `PER11`.
    ''' </summary>
    Private Sub NavPER11_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPER11.LinkClicked
        Dim Frm As ReportViewerForm
        Dim m_Rpt As ReportClass
        Dim hash As Hashtable
        m_Rpt = New PER11_Report
        hash = New Hashtable
        Frm = New ReportViewerForm("PER11", m_Rpt, hash, "[PER11] พิมพ์รายงานการหยุดงานประจำวัน")
        Frm.Show()
    End Sub
#End Region
#Region "PER12 Report"
    Private Sub NavPER12_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPER12.LinkClicked
        Dim Frm As ReportViewerForm
        Dim m_Rpt As ReportClass
        Dim hash As Hashtable
        m_Rpt = New PER12_Report
        hash = New Hashtable
        Frm = New ReportViewerForm("PER12", m_Rpt, hash, "[PER12] พิมพ์รายงานการหยุดงานและ OT ประจำวัน")
        Frm.Show()
    End Sub
#End Region
#Region "PER13 Report"
    ''' <summary>
    ''' Same report pattern for `PER13`.
    ''' </summary>
    Private Sub NavPER13_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPER13.LinkClicked
        Dim Frm As ReportViewerForm
        Dim m_Rpt As ReportClass
        Dim hash As Hashtable
        m_Rpt = New PER13_Report
        hash = New Hashtable
        Frm = New ReportViewerForm("PER13", m_Rpt, hash, "[PER13] รายงานการมาทำงานของพนักงาน ประจำวัน")
        Frm.Show()
    End Sub
#End Region
#Region "PER14 Report"
    Private Sub NavPER14_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPER14.LinkClicked
        Dim Frm As ReportViewerForm
        Dim m_Rpt As ReportClass
        Dim hash As Hashtable
        m_Rpt = New PER14_Report
        hash = New Hashtable
        Frm = New ReportViewerForm("PER14", m_Rpt, hash, "[PER14] รายงานการหยุดงานแต่ละบุคคล")
        Frm.Show()
    End Sub
#End Region
#Region "PER15 Report"
    ''' <summary>
    ''' `PER15` builds a fresh report and viewer on each click.
    ''' </summary>
    Private Sub NavPER15_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPER15.LinkClicked
        Dim Frm As ReportViewerForm
        Dim m_Rpt As ReportClass
        Dim hash As Hashtable
        m_Rpt = New PER15_Report
        hash = New Hashtable
        Frm = New ReportViewerForm("PER15", m_Rpt, hash, "[PER15] สรุปการหยุดงานประจำเดือน")
        Frm.Show()
    End Sub
#End Region
#Region "PER16 Report"
    Private Sub NavPER16_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPER16.LinkClicked
        Dim Frm As ReportViewerForm
        Dim m_Rpt As ReportClass
        Dim hash As Hashtable
        m_Rpt = New PER16_Report
        hash = New Hashtable
        Frm = New ReportViewerForm("PER16", m_Rpt, hash, "[PER16] สรุปการหยุดงานและ OT ประจำเดือน แต่ละแผนก")
        Frm.Show()
    End Sub
#End Region
#Region "PER17 Report"
    ''' <summary>
    ''' `PER17` and `PER18` are separate report classes opened by separate links, each with the same
    ''' empty `Hashtable` setup.
    ''' </summary>
    Private Sub NavPER17_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPER17.LinkClicked
        Dim Frm As ReportViewerForm
        Dim m_Rpt As ReportClass
        Dim hash As Hashtable
        m_Rpt = New PER17_Report
        hash = New Hashtable
        Frm = New ReportViewerForm("PER17", m_Rpt, hash, "[PER17] พิมพ์ตรวจสอบรายชื่อผู้ได้รับเบี้ยขยัน")
        Frm.Show()
    End Sub
#End Region
#Region "PER18 Report"
    Private Sub NavPER18_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPER18.LinkClicked
        Dim Frm As ReportViewerForm
        Dim m_Rpt As ReportClass
        Dim hash As Hashtable
        m_Rpt = New PER18_Report
        hash = New Hashtable
        Frm = New ReportViewerForm("PER18", m_Rpt, hash, "[PER18] พิมพ์รายชื่อผู้ได้รับเบี้ยขยัน")
        Frm.Show()
    End Sub
#End Region
#Region "PER19 Report"
    ''' <summary>
    ''' Same report pattern for `PER19`.
    ''' </summary>
    Private Sub NavPER19_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPER19.LinkClicked
        Dim Frm As ReportViewerForm
        Dim m_Rpt As ReportClass
        Dim hash As Hashtable
        m_Rpt = New PER19_Report
        hash = New Hashtable
        Frm = New ReportViewerForm("PER19", m_Rpt, hash, "[PER19] รายงานการมาทำงานของพนักงานแต่ละแผนก")
        Frm.Show()
    End Sub
#End Region
#Region "PER20 Report"
    Private Sub NavPER20_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPER20.LinkClicked
        Dim Frm As ReportViewerForm
        Dim m_Rpt As ReportClass
        Dim hash As Hashtable
        m_Rpt = New PER20_Report
        hash = New Hashtable
        Frm = New ReportViewerForm("PER20", m_Rpt, hash, "[PER20] รายงานการหยุดงานแต่ละบุคคลประจำปี")
        Frm.Show()
    End Sub
#End Region
#Region "PER21 Report"
    ''' <summary>
    ''' Same report pattern for `PER21`.
    ''' </summary>
    Private Sub NavPER21_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPER21.LinkClicked
        Dim Frm As ReportViewerForm
        Dim m_Rpt As ReportClass
        Dim hash As Hashtable
        m_Rpt = New PER21_Report
        hash = New Hashtable
        Frm = New ReportViewerForm("PER21", m_Rpt, hash, "[PER21] สรุปการหยุดงานและ OT ประจำงวด")
        Frm.Show()
    End Sub
#End Region
#Region "PER22 Report"
    Private Sub NavPER22_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPER22.LinkClicked
        Dim Frm As ReportViewerForm
        Dim m_Rpt As ReportClass
        Dim hash As Hashtable
        m_Rpt = New PER22_Report
        hash = New Hashtable
        Frm = New ReportViewerForm("PER22", m_Rpt, hash, "[PER22] สรุปการหยุดงานในรอบปีโบนัส")
        Frm.Show()
    End Sub
#End Region
#Region "PER22A Report"
    ''' <summary>
    ''' `PER22A` mirrors `PER22` with its own report class; its title adds a parenthesised suffix to
    ''' the `PER22` caption.
    ''' </summary>
    Private Sub NavPER22A_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPER22A.LinkClicked
        Dim Frm As ReportViewerForm
        Dim m_Rpt As ReportClass
        Dim hash As Hashtable
        m_Rpt = New PER22A_Report
        hash = New Hashtable
        Frm = New ReportViewerForm("PER22A", m_Rpt, hash, "[PER22A] สรุปการหยุดงานในรอบปีโบนัส (ภาษาอังกฤษ)")
        Frm.Show()
    End Sub
#End Region
#Region "PER23 Report"
    ''' <summary>
    ''' Last report handler. It follows the same pattern, and its link also stays enabled after the
    ''' click.
    ''' </summary>
    Private Sub NavPER23_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPER23.LinkClicked
        Dim Frm As ReportViewerForm
        Dim m_Rpt As ReportClass
        Dim hash As Hashtable
        m_Rpt = New PER23_Report
        hash = New Hashtable
        ' The question marks are part of the literal title string and are passed to the viewer
        ' unchanged.
        Frm = New ReportViewerForm("PER23", m_Rpt, hash, "[PER23] สรุปหยุดงาน ไม่เกิน ?? วัน")
        Frm.Show()
    End Sub
#End Region

End Class
