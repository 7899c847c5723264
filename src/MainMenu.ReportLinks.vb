Imports System.DirectoryServices

Partial Public Class MainMenu
    Inherits System.Windows.Forms.Form

#Region "PERSONNEL"

    ''' <summary>
    ''' Wires the main menu's navigation-bar links to report windows and, in one case, to a
    ''' standalone form. Nearly every handler follows one pattern: it builds a ReportViewerForm from
    ''' a report code string, a fresh instance of the matching report class, an empty Hashtable and
    ''' a window title, then shows it non-modally. No handler keeps a reference to the window it
    ''' opens, so repeated clicks open independent windows, and nothing here closes or reuses them.
    ''' Titles are literal strings in the PERSONNEL regions and come from the link's own Caption in
    ''' the PRR region. The BCR03 lock link differs: it opens its form directly and disables its own
    ''' link.
    ''' </summary>
    Private Sub NavPER24_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPER24.LinkClicked
        ' The Hashtable is created empty, so the menu itself supplies no parameters to the report.
        ' The "(??)" in the title is literal text and is shown exactly as written.
        Dim ReportForm As New ReportViewerForm("PER24", New PER24_Report, New Hashtable, "[PER24] พิมพ์พนักงานที่หยุดงานตั้งแต่ (??) วันขึ้นไป")
        ' Show rather than ShowDialog returns at once, so the menu stays usable. A second click on
        ' the same link opens a second viewer with its own new PER24_Report instance.
        ReportForm.Show()
    End Sub

    Private Sub NavPER24A_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPER24A.LinkClicked
        ' PER24A mirrors PER24 above, and only the code, report class and title differ. A change
        ' made to one handler is not carried over to the other.
        Dim ReportForm As New ReportViewerForm("PER24A", New PER24A_Report, New Hashtable, "[PER24A] พิมพ์พนักงานที่หยุดงานตั้งแต่ (??) ชม.ขึ้นไป")
        ReportForm.Show()
    End Sub

    Private Sub NavPER25_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPER25.LinkClicked
        Dim ReportForm As New ReportViewerForm("PER25", New PER25_Report, New Hashtable, "[PER25] พิมพ์สุปการหยุดงานเฉพาะผู้ที่เข้าทำงานไม่ครบรอบปีโบนัส")
        ReportForm.Show()
    End Sub

    Private Sub NavPER26_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPER26.LinkClicked
        Dim ReportForm As New ReportViewerForm("PER26", New PER26_Report, New Hashtable, "[PER26] พิมพ์สรุปการหยุดงานในรอบปีปฏิทิน")
        ReportForm.Show()
    End Sub

    Private Sub NavPER27_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPER27.LinkClicked
        Dim ReportForm As New ReportViewerForm("PER27", New PER27_Report, New Hashtable, "[PER27] พิมพ์รายชื่อผู้มีสิทธิ์หยุดพักผ่อนประจำปี")
        ReportForm.Show()
    End Sub

    Private Sub NavPER28_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPER28.LinkClicked
        Dim ReportForm As New ReportViewerForm("PER28", New PER28_Report, New Hashtable, "[PER28] พิมพ์รายชื่อผู้มีสิทธิ์ขอหยุดพักผ่อนประจำปี")
        ReportForm.Show()
    End Sub

    Private Sub NavPER29_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPER29.LinkClicked
        Dim ReportForm As New ReportViewerForm("PER29", New PER29_Report, New Hashtable, "[PER29] รายงานการมาทำงานของพนักงานแต่ละแผนก")
        ReportForm.Show()
    End Sub

    Private Sub NavPER32_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPER32.LinkClicked
        ' The report code argument and the bracket tag in the title are kept identical by hand.
        ' Nothing derives one from the other, so editing only one leaves them out of step.
        Dim ReportForm As New ReportViewerForm("PER32", New PER32_Report, New Hashtable, "[PER32] พิมพ์ตรวจสอบข้อมูลเกรด")
        ReportForm.Show()
    End Sub

    Private Sub NavPER33_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPER33.LinkClicked
        Dim ReportForm As New ReportViewerForm("PER33", New PER33_Report, New Hashtable, "[PER33] พิมพ์รายชื่อผู้ที่ได้เกรดต่าง ๆ เป็นรายปี")
        ReportForm.Show()
    End Sub

    Private Sub NavPER34_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPER34.LinkClicked
        Dim ReportForm As New ReportViewerForm("PER34", New PER34_Report, New Hashtable, "[PER34] พิมพ์รายชื่อผู้ที่ได้เกรดต่าง ๆ ตามแผนก")
        ReportForm.Show()
    End Sub

    Private Sub NavPER35_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPER35.LinkClicked
        Dim ReportForm As New ReportViewerForm("PER35", New PER35_Report, New Hashtable, "[PER35] พิมพ์ตรวจสอบ เลขบัตร,รหัสหน่วยงาน ใหม่")
        ReportForm.Show()
    End Sub

    Private Sub NavPER36_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPER36.LinkClicked
        Dim ReportForm As New ReportViewerForm("PER36", New PER36_Report, New Hashtable, "[PER36] พิมพ์รายชื่อพนักงานที่ลาออก")
        ReportForm.Show()
    End Sub

    Private Sub NavPER37_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPER37.LinkClicked
        Dim ReportForm As New ReportViewerForm("PER37", New PER37_Report, New Hashtable, "[PER37] พิมพ์รายชื่อพนักงานตามหน่วยงาน")
        ReportForm.Show()
    End Sub


    Private Sub NavPER40_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPER40.LinkClicked
        Dim ReportForm As New ReportViewerForm("PER40", New PER40_Report, New Hashtable, "[PER40] พิมพ์สรุปการทำ OT วันปกติและวันหยุด ตามแผนก")
        ReportForm.Show()
    End Sub
    Private Sub NavPER41_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPER41.LinkClicked
        Dim ReportForm As New ReportViewerForm("PER41", New PER41_Report, New Hashtable, "[PER41] พิมพ์สรุปการทำ OT วันปกติและวันหยุด ตามหน่วย")
        ReportForm.Show()
    End Sub
    Private Sub NavPER46_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPER46.LinkClicked
        Dim ReportForm As New ReportViewerForm("PER46", New PER46_Report, New Hashtable, "[PER46] พิมพ์ประวัติพนักงาน")
        ReportForm.Show()
    End Sub

#End Region

#Region "PERSONNEL NEW"

    Private Sub NavPER50_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPER50.LinkClicked
        ' This region uses the same pattern as the PERSONNEL region. The region split only groups
        ' the handlers and does not change how they behave.
        Dim ReportForm As New ReportViewerForm("PER50", New PER50_Report, New Hashtable, "[PER50] พิมพ์รายชื่อพนักงาน")
        ReportForm.Show()
    End Sub

    Private Sub NavPER51_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPER51.LinkClicked
        Dim ReportForm As New ReportViewerForm("PER51", New PER51_Report, New Hashtable, "[PER51] พิมพ์ใบลา")
        ReportForm.Show()
    End Sub


    Private Sub NavPER52_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPER52.LinkClicked
        Dim ReportForm As New ReportViewerForm("PER52", New PER52_Report, New Hashtable, "[PER52] พิมพ์ใบลาพักผ่อนประจำปี")
        ReportForm.Show()
    End Sub


    Private Sub NavPER53_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPER53.LinkClicked
        ' From here on several titles are English text. The viewer receives whatever string is
        ' passed, and nothing here translates or formats it.
        Dim ReportForm As New ReportViewerForm("PER53", New PER53_Report, New Hashtable, "[PER53] EMPLOYEE OVERTIME HOURS")
        ReportForm.Show()
    End Sub

    Private Sub NavPER54_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPER54.LinkClicked
        Dim ReportForm As New ReportViewerForm("PER54", New PER54_Report, New Hashtable, "[PER54] EMPLOYEE OVERTIME HOURS (WEEK)")
        ReportForm.Show()
    End Sub

    Private Sub NavPER61_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPER61.LinkClicked
        Dim ReportForm As New ReportViewerForm("PER61", New PER61_Report, New Hashtable, "[PER61] NOT SCAN REPORT")
        ReportForm.Show()
    End Sub
    Private Sub NavPER62_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPER62.LinkClicked
        ' PER62 and PER62A pass the same title text after the bracket tag. The tag is therefore
        ' the only visible difference between their windows.
        Dim ReportForm As New ReportViewerForm("PER62", New PER62_Report, New Hashtable, "[PER62] EMPLOYEE PERFORMANCE")
        ReportForm.Show()
    End Sub
    Private Sub NavPER62A_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPER62A.LinkClicked
        Dim ReportForm As New ReportViewerForm("PER62A", New PER62A_Report, New Hashtable, "[PER62A] EMPLOYEE PERFORMANCE")
        ReportForm.Show()
    End Sub

    Private Sub NavPER64_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPER64.LinkClicked
        Dim ReportForm As New ReportViewerForm("PER64", New PER64_Report, New Hashtable, "[PER64] พิมพ์ใบลาพักหยุดเสาร์พิเศษประจำปี")
        ReportForm.Show()
    End Sub

    Private Sub NavPRR50A_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPRR50A.LinkClicked
        ' PRR50A sits in this region rather than in the PRR region below. Unlike the handlers
        ' there, it passes a literal title instead of reading the link's Caption.
        Dim ReportForm As New ReportViewerForm("PRR50A", New PRR50A_Report, New Hashtable, "[PRR50A] TOTAL ABSENT FOR BONUS PERIOD")
        ReportForm.Show()
    End Sub

#End Region

#Region "BCR"


    Private Sub NavBCR03_LOCK_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBCR03_LOCK.LinkClicked
        ' The form is created before the link is disabled. If the constructor throws, the link
        ' stays enabled and no form is shown.
        Dim MainForm As New BCR03_LOCK
        ' Disabling the link stops this menu from opening a second BCR03_LOCK window. This handler
        ' never re-enables the link, so it stays greyed out until other code sets Enabled back to
        ' True.
        NavBCR03_LOCK.Enabled = False
        MainForm.Show()
    End Sub

    Private Sub NavBCR03_LOG_REPORT_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBCR03_LOG_REPORT.LinkClicked
        ' The first argument is "BCR03", while the title tag reads BCR03_LOG. The two strings are
        ' set independently in this call, so changing one does not change the other.
        Dim ReportForm As New ReportViewerForm("BCR03", New BCR03_LOG_Report, New Hashtable, "[BCR03_LOG] บันทึกการแก้ไขเวลามาทำงานของพนักงาน")
        ReportForm.Show()
    End Sub

#End Region

#Region "PRR"

    Private Sub NavPRR71_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPRR71.LinkClicked
        ' The title is read from the link's Caption at click time. Editing the caption in the
        ' designer or at runtime therefore changes the viewer title with no change to this
        ' handler.
        Dim ReportForm As New ReportViewerForm("PRR71", New PRR71_Report, New Hashtable, NavPRR71.Caption)
        ReportForm.Show()
    End Sub

    Private Sub NavPRR72_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPRR72.LinkClicked
        Dim ReportForm As New ReportViewerForm("PRR72", New PRR72_Report, New Hashtable, NavPRR72.Caption)
        ReportForm.Show()
    End Sub

    Private Sub NavPRR73_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPRR73.LinkClicked
        ' PRR73 follows the same Caption-driven title as PRR71. A caption left empty on the link
        ' gives the viewer an empty title.
        Dim ReportForm As New ReportViewerForm("PRR73", New PRR73_Report, New Hashtable, NavPRR73.Caption)
        ReportForm.Show()
    End Sub

    Private Sub NavPRR74_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPRR74.LinkClicked
        Dim ReportForm As New ReportViewerForm("PRR74", New PRR74_Report, New Hashtable, NavPRR74.Caption)
        ReportForm.Show()
    End Sub

    Private Sub NavPRR75_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPRR75.LinkClicked
        Dim ReportForm As New ReportViewerForm("PRR75", New PRR75_Report, New Hashtable, NavPRR75.Caption)
        ReportForm.Show()
    End Sub

    Private Sub NavPRR76_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPRR76.LinkClicked
        ' This is the last handler of the PRR set. A new PRR link needs its own handler with a
        ' Handles clause like these, because no shared handler dispatches by link.
        Dim ReportForm As New ReportViewerForm("PRR76", New PRR76_Report, New Hashtable, NavPRR76.Caption)
        ReportForm.Show()
    End Sub


#End Region

End Class
