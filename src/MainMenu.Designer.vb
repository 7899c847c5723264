Partial Class MainMenu
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.LblCurrentConnection = New DevExpress.XtraEditors.LabelControl()
        Me.LblLoginUser = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.NavBarControl10 = New DevExpress.XtraNavBar.NavBarControl()
        Me.NavBarGroup9 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.NavBCR03_LOCK = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBCR03_LOG_REPORT = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarControl5 = New DevExpress.XtraNavBar.NavBarControl()
        Me.NavBarGroup4 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.NavPEP02 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavPEP03 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavPEP06 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavPEP09 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavPEP11 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavPEP14 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavPEP15 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavPEP01B = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavPEP04 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavPEP08 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavPEP21 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarControl1 = New DevExpress.XtraNavBar.NavBarControl()
        Me.NavBarGroup1 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.NavHOLIDAY = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavPR_PED00 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavPR_PED01 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavPR_PED02 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavPR_PED04 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavPR_PED06 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavPR_PED07 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavPR_PED08 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavPR_PED09 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavPR_PED10 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavPR_PED19 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavPR_PED21 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavPR_PED22 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavPED23 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavPR_PRP01 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarControl2 = New DevExpress.XtraNavBar.NavBarControl()
        Me.NavGroup = New DevExpress.XtraNavBar.NavBarGroup()
        Me.NavPER00 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavPER01 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavPER02 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavPER03 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavPER04 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavPER04A = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavPER04B = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavPER05 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavPER06 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavPER06B = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavPER07 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavPER08 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavPER10 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavPER30 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavPER35 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavPER36 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavPER37 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavPER46 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavPER09 = New DevExpress.XtraNavBar.NavBarItem()
        Me.XtraTabPage4 = New DevExpress.XtraTab.XtraTabPage()
        Me.NavBarControl11 = New DevExpress.XtraNavBar.NavBarControl()
        Me.NavBarGroup10 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.NavPRR03C = New DevExpress.XtraNavBar.NavBarItem()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.NavBarControl8 = New DevExpress.XtraNavBar.NavBarControl()
        Me.NavBarGroup7 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.NavPR_PED12_EDIT = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavTA04_1 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavTA05 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBCR03 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBCR03_EDIT = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavPEP05 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavPRP02 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavPRR02 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavPRP06 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavTA03B2 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarControl6 = New DevExpress.XtraNavBar.NavBarControl()
        Me.NavBarGroup5 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.NavTA01 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavTA02 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavTA04 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavTA03 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavTA03B = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBCR02 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavPER61 = New DevExpress.XtraNavBar.NavBarItem()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.NavBarControl18 = New DevExpress.XtraNavBar.NavBarControl()
        Me.NavBarGroup19 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.NavPRR71 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavPRR72 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavPRR73 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavPRR74 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavPRR75 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavPRR76 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarControl9 = New DevExpress.XtraNavBar.NavBarControl()
        Me.NavBarGroup8 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.NavPER62 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarControl4 = New DevExpress.XtraNavBar.NavBarControl()
        Me.NavBarGroup3 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.NavPER38 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavPER39 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavPER40 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavPER41 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavPER42 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavPER43 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavPER44 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavPER45 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavPER50 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavPER51 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavPER52 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavPER53 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavPER54 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavPER64 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavPRR50A = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarControl3 = New DevExpress.XtraNavBar.NavBarControl()
        Me.NavBarGroup2 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.NavPER31 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavPER32 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavPER33 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavPER34 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarControl7 = New DevExpress.XtraNavBar.NavBarControl()
        Me.NavBarGroup6 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.NavPER11 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavPER12 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavPER13 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavPER14 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavPER15 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavPER16 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavPER17 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavPER18 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavPER19 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavPER20 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavPER21 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavPER22 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavPER22A = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavPER23 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavPER24 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavPER24A = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavPER25 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavPER26 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavPER27 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavPER28 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavPER29 = New DevExpress.XtraNavBar.NavBarItem()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.LblVersion = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.NavPER62A = New DevExpress.XtraNavBar.NavBarItem()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.NavBarControl10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NavBarControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NavBarControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage4.SuspendLayout()
        CType(Me.NavBarControl11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NavBarControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NavBarControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.NavBarControl18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NavBarControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NavBarControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NavBarControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NavBarControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LblCurrentConnection
        '
        Me.LblCurrentConnection.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCurrentConnection.Appearance.Options.UseFont = True
        Me.LblCurrentConnection.Location = New System.Drawing.Point(286, 8)
        Me.LblCurrentConnection.Name = "LblCurrentConnection"
        Me.LblCurrentConnection.Size = New System.Drawing.Size(21, 13)
        Me.LblCurrentConnection.TabIndex = 5
        Me.LblCurrentConnection.Text = "N/A"
        '
        'LblLoginUser
        '
        Me.LblLoginUser.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblLoginUser.Appearance.Options.UseFont = True
        Me.LblLoginUser.Location = New System.Drawing.Point(83, 8)
        Me.LblLoginUser.Name = "LblLoginUser"
        Me.LblLoginUser.Size = New System.Drawing.Size(21, 13)
        Me.LblLoginUser.TabIndex = 6
        Me.LblLoginUser.Text = "N/A"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Location = New System.Drawing.Point(165, 8)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(115, 13)
        Me.LabelControl8.TabIndex = 3
        Me.LabelControl8.Text = "Current Connection :"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Location = New System.Drawing.Point(12, 8)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(65, 13)
        Me.LabelControl9.TabIndex = 4
        Me.LabelControl9.Text = "Login User :"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.AppearancePage.Header.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabControl1.AppearancePage.Header.Options.UseFont = True
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 55)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(1016, 584)
        Me.XtraTabControl1.TabIndex = 1
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage4, Me.XtraTabPage2})
        Me.XtraTabControl1.Text = "XtraTabControl1"
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.NavBarControl10)
        Me.XtraTabPage1.Controls.Add(Me.NavBarControl5)
        Me.XtraTabPage1.Controls.Add(Me.NavBarControl1)
        Me.XtraTabPage1.Controls.Add(Me.NavBarControl2)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(1007, 550)
        Me.XtraTabPage1.Text = "Master Data"
        '
        'NavBarControl10
        '
        Me.NavBarControl10.ActiveGroup = Me.NavBarGroup9
        Me.NavBarControl10.Appearance.GroupHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl10.Appearance.GroupHeader.Options.UseFont = True
        Me.NavBarControl10.Appearance.Item.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl10.Appearance.Item.Options.UseFont = True
        Me.NavBarControl10.Appearance.ItemHotTracked.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl10.Appearance.ItemHotTracked.Options.UseFont = True
        Me.NavBarControl10.Appearance.ItemPressed.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl10.Appearance.ItemPressed.Options.UseFont = True
        Me.NavBarControl10.Appearance.NavigationPaneHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl10.Appearance.NavigationPaneHeader.Options.UseFont = True
        Me.NavBarControl10.DragDropFlags = DevExpress.XtraNavBar.NavBarDragDrop.None
        Me.NavBarControl10.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup9})
        Me.NavBarControl10.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.NavBCR03_LOCK, Me.NavBCR03_LOG_REPORT})
        Me.NavBarControl10.Location = New System.Drawing.Point(457, 410)
        Me.NavBarControl10.Name = "NavBarControl10"
        Me.NavBarControl10.Size = New System.Drawing.Size(433, 79)
        Me.NavBarControl10.TabIndex = 2
        Me.NavBarControl10.Text = "LOCK/UNLOCK"
        '
        'NavBarGroup9
        '
        Me.NavBarGroup9.Caption = "LOCK/UNLOCK"
        Me.NavBarGroup9.Expanded = True
        Me.NavBarGroup9.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBCR03_LOCK), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBCR03_LOG_REPORT)})
        Me.NavBarGroup9.Name = "NavBarGroup9"
        '
        'NavBCR03_LOCK
        '
        Me.NavBCR03_LOCK.Caption = "BCR03_LOCK LOCK/UNLOCK BCR03_EDIT"
        Me.NavBCR03_LOCK.Enabled = False
        Me.NavBCR03_LOCK.Name = "NavBCR03_LOCK"
        '
        'NavBCR03_LOG_REPORT
        '
        Me.NavBCR03_LOG_REPORT.Caption = "[BCR03_LOG] รายงานบันทึกการแก้ไขการลงเวลาประจำเดือน"
        Me.NavBCR03_LOG_REPORT.Name = "NavBCR03_LOG_REPORT"
        '
        'NavBarControl5
        '
        Me.NavBarControl5.ActiveGroup = Me.NavBarGroup4
        Me.NavBarControl5.Appearance.GroupHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl5.Appearance.GroupHeader.Options.UseFont = True
        Me.NavBarControl5.Appearance.Item.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl5.Appearance.Item.Options.UseFont = True
        Me.NavBarControl5.Appearance.ItemHotTracked.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl5.Appearance.ItemHotTracked.Options.UseFont = True
        Me.NavBarControl5.Appearance.ItemPressed.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl5.Appearance.ItemPressed.Options.UseFont = True
        Me.NavBarControl5.Appearance.NavigationPaneHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl5.Appearance.NavigationPaneHeader.Options.UseFont = True
        Me.NavBarControl5.DragDropFlags = DevExpress.XtraNavBar.NavBarDragDrop.None
        Me.NavBarControl5.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup4})
        Me.NavBarControl5.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.NavPEP01B, Me.NavPEP02, Me.NavPEP03, Me.NavPEP04, Me.NavPEP06, Me.NavPEP08, Me.NavPEP09, Me.NavPEP11, Me.NavPEP14, Me.NavPEP15, Me.NavPEP21})
        Me.NavBarControl5.Location = New System.Drawing.Point(64, 362)
        Me.NavBarControl5.Name = "NavBarControl5"
        Me.NavBarControl5.Size = New System.Drawing.Size(363, 183)
        Me.NavBarControl5.TabIndex = 0
        Me.NavBarControl5.Text = "NavBarControl1"
        '
        'NavBarGroup4
        '
        Me.NavBarGroup4.Caption = "Human Resorce"
        Me.NavBarGroup4.Expanded = True
        Me.NavBarGroup4.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPEP02), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPEP03), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPEP06), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPEP09), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPEP11), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPEP14), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPEP15)})
        Me.NavBarGroup4.Name = "NavBarGroup4"
        '
        'NavPEP02
        '
        Me.NavPEP02.Caption = "[PEP02] บันทึกข้อมูลการหยุดงาน"
        Me.NavPEP02.Name = "NavPEP02"
        '
        'NavPEP03
        '
        Me.NavPEP03.Caption = "[PEP03] แก้ไขการลงเวลาประจำวัน"
        Me.NavPEP03.Name = "NavPEP03"
        '
        'NavPEP06
        '
        Me.NavPEP06.Caption = "[PEP06] ประมวลผลสรุปการหยุดงานในรอบปีโบนัส"
        Me.NavPEP06.Name = "NavPEP06"
        '
        'NavPEP09
        '
        Me.NavPEP09.Caption = "[PEP09] โปรแกรมประมวลผลผู้ได้รับเบี้ยขยัน"
        Me.NavPEP09.Name = "NavPEP09"
        '
        'NavPEP11
        '
        Me.NavPEP11.Caption = "[PEP11] โปรแกรมกรอกแก้ไขเบี้ยขยัน"
        Me.NavPEP11.Name = "NavPEP11"
        '
        'NavPEP14
        '
        Me.NavPEP14.Caption = "[PEP14] โปรแกรมเปลี่ยนเลขที่บัตรใหม่"
        Me.NavPEP14.Name = "NavPEP14"
        '
        'NavPEP15
        '
        Me.NavPEP15.Caption = "[PED15] โปรแกรมเปลี่ยน ง/ด,หน่วยงาน ใหม่"
        Me.NavPEP15.Name = "NavPEP15"
        '
        'NavPEP01B
        '
        Me.NavPEP01B.Caption = "[PEP01B] ปรับปรุงแฟ้มประวัติพนักงาน"
        Me.NavPEP01B.Name = "NavPEP01B"
        '
        'NavPEP04
        '
        Me.NavPEP04.Caption = "[PEP04] แก้ไขการหยุดงานประจำงวด"
        Me.NavPEP04.Enabled = False
        Me.NavPEP04.Name = "NavPEP04"
        '
        'NavPEP08
        '
        Me.NavPEP08.Caption = "[PEP08] โปรแกรมกรอกเลขที่บัตร เงินเดือน ตำแหน่งใหม่"
        Me.NavPEP08.Enabled = False
        Me.NavPEP08.Name = "NavPEP08"
        '
        'NavPEP21
        '
        Me.NavPEP21.Caption = "[PEP21] โปรแกรมกรอกข้อมูลสถานะของพนักงาน"
        Me.NavPEP21.Name = "NavPEP21"
        '
        'NavBarControl1
        '
        Me.NavBarControl1.ActiveGroup = Me.NavBarGroup1
        Me.NavBarControl1.Appearance.GroupHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl1.Appearance.GroupHeader.Options.UseFont = True
        Me.NavBarControl1.Appearance.Item.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl1.Appearance.Item.Options.UseFont = True
        Me.NavBarControl1.Appearance.ItemHotTracked.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl1.Appearance.ItemHotTracked.Options.UseFont = True
        Me.NavBarControl1.Appearance.ItemPressed.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl1.Appearance.ItemPressed.Options.UseFont = True
        Me.NavBarControl1.Appearance.NavigationPaneHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl1.Appearance.NavigationPaneHeader.Options.UseFont = True
        Me.NavBarControl1.DragDropFlags = DevExpress.XtraNavBar.NavBarDragDrop.None
        Me.NavBarControl1.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup1})
        Me.NavBarControl1.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.NavPR_PED00, Me.NavPR_PED01, Me.NavPR_PED02, Me.NavPR_PED04, Me.NavPR_PED06, Me.NavPR_PED07, Me.NavPR_PED08, Me.NavPR_PED09, Me.NavPR_PED10, Me.NavPR_PED19, Me.NavPR_PED21, Me.NavPR_PED22, Me.NavHOLIDAY, Me.NavPR_PRP01, Me.NavPED23})
        Me.NavBarControl1.Location = New System.Drawing.Point(64, 6)
        Me.NavBarControl1.Name = "NavBarControl1"
        Me.NavBarControl1.Size = New System.Drawing.Size(363, 350)
        Me.NavBarControl1.TabIndex = 0
        Me.NavBarControl1.Text = "NavBarControl1"
        '
        'NavBarGroup1
        '
        Me.NavBarGroup1.Caption = "Master Data"
        Me.NavBarGroup1.Expanded = True
        Me.NavBarGroup1.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavHOLIDAY), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPR_PED00), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPR_PED01), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPR_PED02), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPR_PED04), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPR_PED06), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPR_PED07), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPR_PED08), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPR_PED09), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPR_PED10), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPR_PED19), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPR_PED21), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPR_PED22), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPED23), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPR_PRP01)})
        Me.NavBarGroup1.Name = "NavBarGroup1"
        '
        'NavHOLIDAY
        '
        Me.NavHOLIDAY.Caption = "[HOLIDAY] แฟ้มวันหยุดราชการ วันหยุดตามประเพณี"
        Me.NavHOLIDAY.Name = "NavHOLIDAY"
        '
        'NavPR_PED00
        '
        Me.NavPR_PED00.Caption = "[PED00] ข้อมูลหน่วยงาน"
        Me.NavPR_PED00.Name = "NavPR_PED00"
        '
        'NavPR_PED01
        '
        Me.NavPR_PED01.Caption = "[PED01] ข้อมูลพนักงาน"
        Me.NavPR_PED01.Name = "NavPR_PED01"
        '
        'NavPR_PED02
        '
        Me.NavPR_PED02.Caption = "[PED02] ข้อมูลรายละเอียดการหยุดงาน"
        Me.NavPR_PED02.Name = "NavPR_PED02"
        '
        'NavPR_PED04
        '
        Me.NavPR_PED04.Caption = "[PED04] ข้อมูลการหยุดงานในรอบปี"
        Me.NavPR_PED04.Name = "NavPR_PED04"
        '
        'NavPR_PED06
        '
        Me.NavPR_PED06.Caption = "[PED06] ข้อมูลการหยุดงานประจำวัน"
        Me.NavPR_PED06.Name = "NavPR_PED06"
        '
        'NavPR_PED07
        '
        Me.NavPR_PED07.Caption = "[PED07] ข้อมูลการหยุดงานประจำงวด"
        Me.NavPR_PED07.Name = "NavPR_PED07"
        '
        'NavPR_PED08
        '
        Me.NavPR_PED08.Caption = "[PED08] ข้อมูลการปรับเงินเดือน/ตำแหน่ง"
        Me.NavPR_PED08.Name = "NavPR_PED08"
        '
        'NavPR_PED09
        '
        Me.NavPR_PED09.Caption = "[PED09] ข้อมูลวันที่ประจำงวด"
        Me.NavPR_PED09.Name = "NavPR_PED09"
        '
        'NavPR_PED10
        '
        Me.NavPR_PED10.Caption = "[PED10] ข้อมูลจำนวนวันทำงาน"
        Me.NavPR_PED10.Name = "NavPR_PED10"
        '
        'NavPR_PED19
        '
        Me.NavPR_PED19.Caption = "[PED19] ข้อมูลเวลาปฏิบัติงาน"
        Me.NavPR_PED19.Name = "NavPR_PED19"
        '
        'NavPR_PED21
        '
        Me.NavPR_PED21.Caption = "[PED21] ข้อมูลคู่สมรส/บุตรพนักงาน"
        Me.NavPR_PED21.Name = "NavPR_PED21"
        '
        'NavPR_PED22
        '
        Me.NavPR_PED22.Caption = "[PED22] ข้อมูลแฟ้มประวัติพนักงาน"
        Me.NavPR_PED22.Name = "NavPR_PED22"
        '
        'NavPED23
        '
        Me.NavPED23.Caption = "[PED23] UPDATE EMPLOYEE"
        Me.NavPED23.Name = "NavPED23"
        '
        'NavPR_PRP01
        '
        Me.NavPR_PRP01.Caption = "[PRP01] ปรับปรุงแฟ้มลดหย่อนภาษี"
        Me.NavPR_PRP01.Name = "NavPR_PRP01"
        '
        'NavBarControl2
        '
        Me.NavBarControl2.ActiveGroup = Me.NavGroup
        Me.NavBarControl2.Appearance.GroupHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl2.Appearance.GroupHeader.Options.UseFont = True
        Me.NavBarControl2.Appearance.Item.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl2.Appearance.Item.Options.UseFont = True
        Me.NavBarControl2.Appearance.ItemHotTracked.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl2.Appearance.ItemHotTracked.Options.UseFont = True
        Me.NavBarControl2.Appearance.ItemPressed.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl2.Appearance.ItemPressed.Options.UseFont = True
        Me.NavBarControl2.Appearance.NavigationPaneHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl2.Appearance.NavigationPaneHeader.Options.UseFont = True
        Me.NavBarControl2.DragDropFlags = DevExpress.XtraNavBar.NavBarDragDrop.None
        Me.NavBarControl2.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavGroup})
        Me.NavBarControl2.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.NavPER00, Me.NavPER01, Me.NavPER02, Me.NavPER03, Me.NavPER04, Me.NavPER04A, Me.NavPER05, Me.NavPER06, Me.NavPER07, Me.NavPER08, Me.NavPER09, Me.NavPER10, Me.NavPER35, Me.NavPER36, Me.NavPER37, Me.NavPER46, Me.NavPER30, Me.NavPER06B, Me.NavPER04B})
        Me.NavBarControl2.Location = New System.Drawing.Point(457, 6)
        Me.NavBarControl2.Name = "NavBarControl2"
        Me.NavBarControl2.Size = New System.Drawing.Size(433, 398)
        Me.NavBarControl2.TabIndex = 1
        Me.NavBarControl2.Text = "NavBarControl2"
        '
        'NavGroup
        '
        Me.NavGroup.Caption = "รายงานรายละเอียดพนักงาน"
        Me.NavGroup.Expanded = True
        Me.NavGroup.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPER00), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPER01), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPER02), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPER03), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPER04), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPER04A), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPER04B), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPER05), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPER06), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPER06B), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPER07), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPER08), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPER10), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPER30), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPER35), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPER36), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPER37), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPER46)})
        Me.NavGroup.Name = "NavGroup"
        '
        'NavPER00
        '
        Me.NavPER00.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavPER00.Caption = "[PER00] รายละเอียดรหัสหน่วยงาน"
        Me.NavPER00.Name = "NavPER00"
        '
        'NavPER01
        '
        Me.NavPER01.Caption = "[PER01] พิมพ์รายชื่อพนักงาน"
        Me.NavPER01.Name = "NavPER01"
        '
        'NavPER02
        '
        Me.NavPER02.Caption = "[PER02] พิมพ์รายชื่อพนักงานตามตัวอักษร"
        Me.NavPER02.Name = "NavPER02"
        '
        'NavPER03
        '
        Me.NavPER03.Caption = "[PER03] พิมพ์รายชื่อพนักงานตามฝ่าย"
        Me.NavPER03.Name = "NavPER03"
        '
        'NavPER04
        '
        Me.NavPER04.Caption = "[PER04] พิมพ์รายชื่อพนักงานตามแผนก"
        Me.NavPER04.Name = "NavPER04"
        '
        'NavPER04A
        '
        Me.NavPER04A.Caption = "[PER04A] พิมพ์รายชื่อพนักงานตามแผนก"
        Me.NavPER04A.Name = "NavPER04A"
        '
        'NavPER04B
        '
        Me.NavPER04B.Caption = "[PER04B] พิมพ์รายชื่อพนักงานตามแผนก/เครื่องจักร"
        Me.NavPER04B.Name = "NavPER04B"
        '
        'NavPER05
        '
        Me.NavPER05.Caption = "[PER05] พิมพ์รายชื่อพนักงาน (วุฒิ,วันเข้า)"
        Me.NavPER05.Name = "NavPER05"
        '
        'NavPER06
        '
        Me.NavPER06.Caption = "[PER06] พิมพ์ รายชื่อพนักงาน (อายุ,วุฒิ,วันเข้าทำงาน,อายุงาน,หน่วยงาน)"
        Me.NavPER06.Name = "NavPER06"
        '
        'NavPER06B
        '
        Me.NavPER06B.Caption = "[PER06B] (Eng) พิมพ์ รายชื่อพนักงาน (อายุ,วุฒิ,วันเข้าทำงาน,อายุงาน,หน่วยงาน) "
        Me.NavPER06B.Name = "NavPER06B"
        '
        'NavPER07
        '
        Me.NavPER07.Caption = "[PER07] รายชื่อพนักงานประจำปี (ช/ญ,อายุ,ตำแหน่ง,หน่วยงาน)"
        Me.NavPER07.Name = "NavPER07"
        '
        'NavPER08
        '
        Me.NavPER08.Caption = "[PER08] พิมพ์รายชื่อพนักงาน (พิมพ์คู่)"
        Me.NavPER08.Name = "NavPER08"
        '
        'NavPER10
        '
        Me.NavPER10.Caption = "[PER10] พิมพ์รายชื่อพนักงานตามวุฒิ"
        Me.NavPER10.Name = "NavPER10"
        '
        'NavPER30
        '
        Me.NavPER30.Caption = "[PER30] พิมพ์รายละเอียดพนักงาน"
        Me.NavPER30.Name = "NavPER30"
        Me.NavPER30.Visible = False
        '
        'NavPER35
        '
        Me.NavPER35.Caption = "[PER35] พิมพ์ตรวจสอบ เลขบัตร,รหัสหน่วยงาน ใหม่"
        Me.NavPER35.Name = "NavPER35"
        '
        'NavPER36
        '
        Me.NavPER36.Caption = "[PER36] พิมพ์รายชื่อพนักงานที่ลาออก"
        Me.NavPER36.Name = "NavPER36"
        '
        'NavPER37
        '
        Me.NavPER37.Caption = "[PER37] พิมพ์รายชื่อพนักงานตามหน่วยงาน"
        Me.NavPER37.Name = "NavPER37"
        '
        'NavPER46
        '
        Me.NavPER46.Caption = "[PER46] พิมพ์ประวัติพนักงาน"
        Me.NavPER46.Name = "NavPER46"
        '
        'NavPER09
        '
        Me.NavPER09.Caption = "[PER09]"
        Me.NavPER09.Name = "NavPER09"
        '
        'XtraTabPage4
        '
        Me.XtraTabPage4.Controls.Add(Me.NavBarControl11)
        Me.XtraTabPage4.Controls.Add(Me.PictureEdit1)
        Me.XtraTabPage4.Controls.Add(Me.NavBarControl8)
        Me.XtraTabPage4.Controls.Add(Me.NavBarControl6)
        Me.XtraTabPage4.Name = "XtraTabPage4"
        Me.XtraTabPage4.Size = New System.Drawing.Size(1007, 550)
        Me.XtraTabPage4.Text = "การทำงาน PayRoll"
        '
        'NavBarControl11
        '
        Me.NavBarControl11.ActiveGroup = Nothing
        Me.NavBarControl11.Appearance.GroupHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl11.Appearance.GroupHeader.Options.UseFont = True
        Me.NavBarControl11.Appearance.Item.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl11.Appearance.Item.Options.UseFont = True
        Me.NavBarControl11.Appearance.ItemHotTracked.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl11.Appearance.ItemHotTracked.Options.UseFont = True
        Me.NavBarControl11.Appearance.ItemPressed.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl11.Appearance.ItemPressed.Options.UseFont = True
        Me.NavBarControl11.Appearance.NavigationPaneHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl11.Appearance.NavigationPaneHeader.Options.UseFont = True
        Me.NavBarControl11.DragDropFlags = DevExpress.XtraNavBar.NavBarDragDrop.None
        Me.NavBarControl11.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup10})
        Me.NavBarControl11.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.NavPRR03C})
        Me.NavBarControl11.Location = New System.Drawing.Point(50, 403)
        Me.NavBarControl11.Name = "NavBarControl11"
        Me.NavBarControl11.Size = New System.Drawing.Size(379, 144)
        Me.NavBarControl11.TabIndex = 2
        Me.NavBarControl11.Text = "NavBarControl1"
        Me.NavBarControl11.Visible = False
        '
        'NavBarGroup10
        '
        Me.NavBarGroup10.Caption = "ตรวจสอบข้อมูลประจำเดือน"
        Me.NavBarGroup10.Expanded = True
        Me.NavBarGroup10.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPRR03C)})
        Me.NavBarGroup10.Name = "NavBarGroup10"
        Me.NavBarGroup10.Visible = False
        '
        'NavPRR03C
        '
        Me.NavPRR03C.Caption = "[PRR03C] รายงานตรวจสอบเลขที่บัญชีธนาคารและจำนวนชั่วโมง OT"
        Me.NavPRR03C.Name = "NavPRR03C"
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit1.EditValue = My.Resources.Resources.คู่มือการใช้งานระบบ_payroll
        Me.PictureEdit1.Location = New System.Drawing.Point(461, 25)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.PictureEdit1.Size = New System.Drawing.Size(533, 508)
        Me.PictureEdit1.TabIndex = 1
        '
        'NavBarControl8
        '
        Me.NavBarControl8.ActiveGroup = Me.NavBarGroup7
        Me.NavBarControl8.Appearance.GroupHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl8.Appearance.GroupHeader.Options.UseFont = True
        Me.NavBarControl8.Appearance.Item.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl8.Appearance.Item.Options.UseFont = True
        Me.NavBarControl8.Appearance.ItemHotTracked.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl8.Appearance.ItemHotTracked.Options.UseFont = True
        Me.NavBarControl8.Appearance.ItemPressed.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl8.Appearance.ItemPressed.Options.UseFont = True
        Me.NavBarControl8.Appearance.NavigationPaneHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl8.Appearance.NavigationPaneHeader.Options.UseFont = True
        Me.NavBarControl8.DragDropFlags = DevExpress.XtraNavBar.NavBarDragDrop.None
        Me.NavBarControl8.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup7})
        Me.NavBarControl8.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.NavTA04_1, Me.NavBCR03, Me.NavPEP05, Me.NavPRR02, Me.NavPRP02, Me.NavPRP06, Me.NavBCR03_EDIT, Me.NavTA05, Me.NavPR_PED12_EDIT, Me.NavTA03B2})
        Me.NavBarControl8.Location = New System.Drawing.Point(50, 175)
        Me.NavBarControl8.Name = "NavBarControl8"
        Me.NavBarControl8.Size = New System.Drawing.Size(379, 225)
        Me.NavBarControl8.TabIndex = 0
        Me.NavBarControl8.Text = "NavBarControl1"
        '
        'NavBarGroup7
        '
        Me.NavBarGroup7.Caption = "ระบบการลงเวลา ประจำเดือน"
        Me.NavBarGroup7.Expanded = True
        Me.NavBarGroup7.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPR_PED12_EDIT), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavTA04_1), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavTA05), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBCR03), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBCR03_EDIT), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPEP05), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPRP02), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPRR02), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPRP06), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavTA03B2)})
        Me.NavBarGroup7.Name = "NavBarGroup7"
        '
        'NavPR_PED12_EDIT
        '
        Me.NavPR_PED12_EDIT.Caption = "[PED12_EDIT] กรอกหยุดงานประจำวันมากกว่า 1 รายการ"
        Me.NavPR_PED12_EDIT.Name = "NavPR_PED12_EDIT"
        '
        'NavTA04_1
        '
        Me.NavTA04_1.Caption = "[TA04] SYNC ALL"
        Me.NavTA04_1.Name = "NavTA04_1"
        Me.NavTA04_1.Visible = False
        '
        'NavTA05
        '
        Me.NavTA05.Caption = "[TA05] ส่ง/รับ บันทึกการลงเวลาประจำเดือน"
        Me.NavTA05.Name = "NavTA05"
        '
        'NavBCR03
        '
        Me.NavBCR03.Caption = "[BCR03] รายงานบันทึกการลงเวลาประจำเดือน"
        Me.NavBCR03.Name = "NavBCR03"
        '
        'NavBCR03_EDIT
        '
        Me.NavBCR03_EDIT.Caption = "[BCR03_EDIT] แก้ไขบันทึกการลงเวลาประจำเดือน"
        Me.NavBCR03_EDIT.Name = "NavBCR03_EDIT"
        '
        'NavPEP05
        '
        Me.NavPEP05.Caption = "[PEP05] การประมวลผลประจำงวด"
        Me.NavPEP05.Name = "NavPEP05"
        '
        'NavPRP02
        '
        Me.NavPRP02.Caption = "[PRP02] กรอกลาหยุด ล่วงเวลา เงินหัก"
        Me.NavPRP02.Name = "NavPRP02"
        '
        'NavPRR02
        '
        Me.NavPRR02.Caption = "[PRR02] ตรวจสอบการกรอก ลาหยุด ล่วงเวลา และเงินหักต่างๆ"
        Me.NavPRR02.Name = "NavPRR02"
        '
        'NavPRP06
        '
        Me.NavPRP06.Caption = "[PRP06] โอนข้อมูลบุคคล->บัญชี"
        Me.NavPRP06.Name = "NavPRP06"
        '
        'NavTA03B2
        '
        Me.NavTA03B2.Caption = "[TA03B]  บันทึกการลงเวลาทั้งเดือน"
        Me.NavTA03B2.Name = "NavTA03B2"
        '
        'NavBarControl6
        '
        Me.NavBarControl6.ActiveGroup = Me.NavBarGroup5
        Me.NavBarControl6.Appearance.GroupHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl6.Appearance.GroupHeader.Options.UseFont = True
        Me.NavBarControl6.Appearance.Item.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl6.Appearance.Item.Options.UseFont = True
        Me.NavBarControl6.Appearance.ItemHotTracked.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl6.Appearance.ItemHotTracked.Options.UseFont = True
        Me.NavBarControl6.Appearance.ItemPressed.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl6.Appearance.ItemPressed.Options.UseFont = True
        Me.NavBarControl6.Appearance.NavigationPaneHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl6.Appearance.NavigationPaneHeader.Options.UseFont = True
        Me.NavBarControl6.DragDropFlags = DevExpress.XtraNavBar.NavBarDragDrop.None
        Me.NavBarControl6.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup5})
        Me.NavBarControl6.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.NavTA01, Me.NavTA02, Me.NavTA03, Me.NavTA04, Me.NavBCR02, Me.NavTA03B, Me.NavPER61})
        Me.NavBarControl6.Location = New System.Drawing.Point(50, 25)
        Me.NavBarControl6.Name = "NavBarControl6"
        Me.NavBarControl6.Size = New System.Drawing.Size(379, 144)
        Me.NavBarControl6.TabIndex = 0
        Me.NavBarControl6.Text = "NavBarControl1"
        '
        'NavBarGroup5
        '
        Me.NavBarGroup5.Caption = "ระบบการลงเวลา ประจำวัน"
        Me.NavBarGroup5.Expanded = True
        Me.NavBarGroup5.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavTA01), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavTA02), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavTA04), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavTA03), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavTA03B), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBCR02), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPER61)})
        Me.NavBarGroup5.Name = "NavBarGroup5"
        '
        'NavTA01
        '
        Me.NavTA01.Caption = "[TA01] บันทึกการลงเวลาประจำวัน"
        Me.NavTA01.Name = "NavTA01"
        '
        'NavTA02
        '
        Me.NavTA02.Caption = "[TA02] SYNC TIME ATTENDANCE"
        Me.NavTA02.Name = "NavTA02"
        '
        'NavTA04
        '
        Me.NavTA04.Caption = "[TA04] SYNC TIME ATTENDANCE IN MONTH"
        Me.NavTA04.Name = "NavTA04"
        '
        'NavTA03
        '
        Me.NavTA03.Caption = "[TA03] AUTOMATIC REGISTER TIME ATTENDANCE"
        Me.NavTA03.Name = "NavTA03"
        Me.NavTA03.Visible = False
        '
        'NavTA03B
        '
        Me.NavTA03B.Caption = "[TA03B]  ลง ขาด, ลา, มาสาย, OT, ทั้งเดือน"
        Me.NavTA03B.Name = "NavTA03B"
        Me.NavTA03B.Visible = False
        '
        'NavBCR02
        '
        Me.NavBCR02.Caption = "[BCR02] รายงานบันทึกการลงเวลาประจำวัน"
        Me.NavBCR02.Name = "NavBCR02"
        '
        'NavPER61
        '
        Me.NavPER61.Caption = "PER61 รายงานพนักงานที่ไม่ได้ SCAN นิ้ว หรือการ SCAN นิ้วไม่สมบูรณ์"
        Me.NavPER61.Name = "NavPER61"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.NavBarControl18)
        Me.XtraTabPage2.Controls.Add(Me.NavBarControl9)
        Me.XtraTabPage2.Controls.Add(Me.NavBarControl4)
        Me.XtraTabPage2.Controls.Add(Me.NavBarControl3)
        Me.XtraTabPage2.Controls.Add(Me.NavBarControl7)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(1007, 550)
        Me.XtraTabPage2.Text = "Report"
        '
        'NavBarControl18
        '
        Me.NavBarControl18.ActiveGroup = Me.NavBarGroup19
        Me.NavBarControl18.Appearance.GroupHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl18.Appearance.GroupHeader.Options.UseFont = True
        Me.NavBarControl18.Appearance.Item.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl18.Appearance.Item.Options.UseFont = True
        Me.NavBarControl18.Appearance.ItemHotTracked.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl18.Appearance.ItemHotTracked.Options.UseFont = True
        Me.NavBarControl18.Appearance.ItemPressed.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl18.Appearance.ItemPressed.Options.UseFont = True
        Me.NavBarControl18.Appearance.NavigationPaneHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl18.Appearance.NavigationPaneHeader.Options.UseFont = True
        Me.NavBarControl18.DragDropFlags = DevExpress.XtraNavBar.NavBarDragDrop.None
        Me.NavBarControl18.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup19})
        Me.NavBarControl18.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.NavPRR71, Me.NavPRR72, Me.NavPRR73, Me.NavPRR74, Me.NavPRR75, Me.NavPRR76})
        Me.NavBarControl18.Location = New System.Drawing.Point(516, 319)
        Me.NavBarControl18.Name = "NavBarControl18"
        Me.NavBarControl18.Size = New System.Drawing.Size(432, 163)
        Me.NavBarControl18.TabIndex = 6
        Me.NavBarControl18.Text = "NavBarControl1"
        '
        'NavBarGroup19
        '
        Me.NavBarGroup19.Caption = "Grade History"
        Me.NavBarGroup19.Expanded = True
        Me.NavBarGroup19.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPRR71), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPRR72), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPRR73), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPRR74), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPRR75), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPRR76)})
        Me.NavBarGroup19.Name = "NavBarGroup19"
        '
        'NavPRR71
        '
        Me.NavPRR71.Caption = "[PRR71] ADMIN GRADE HISTORY"
        Me.NavPRR71.Name = "NavPRR71"
        '
        'NavPRR72
        '
        Me.NavPRR72.Caption = "[PRR72] BUSINESS GRADE HISTORY"
        Me.NavPRR72.Name = "NavPRR72"
        '
        'NavPRR73
        '
        Me.NavPRR73.Caption = "[PRR73] ENGINEER GRADE HISTORY"
        Me.NavPRR73.Name = "NavPRR73"
        '
        'NavPRR74
        '
        Me.NavPRR74.Caption = "[PRR74] SAFETY GRADE HISTORY"
        Me.NavPRR74.Name = "NavPRR74"
        '
        'NavPRR75
        '
        Me.NavPRR75.Caption = "[PRR75] UNIVERSITY GRADE HISTORY"
        Me.NavPRR75.Name = "NavPRR75"
        '
        'NavPRR76
        '
        Me.NavPRR76.Caption = "[PRR76] CHIEF GRADE HISTORY"
        Me.NavPRR76.Name = "NavPRR76"
        '
        'NavBarControl9
        '
        Me.NavBarControl9.ActiveGroup = Me.NavBarGroup8
        Me.NavBarControl9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.NavBarControl9.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup8})
        Me.NavBarControl9.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.NavPER62, Me.NavPER62A})
        Me.NavBarControl9.Location = New System.Drawing.Point(515, 240)
        Me.NavBarControl9.Name = "NavBarControl9"
        Me.NavBarControl9.Size = New System.Drawing.Size(433, 84)
        Me.NavBarControl9.TabIndex = 5
        Me.NavBarControl9.Text = "ประเมินผลพนักงาน"
        '
        'NavBarGroup8
        '
        Me.NavBarGroup8.Caption = "ประเมินผลพนักงาน"
        Me.NavBarGroup8.Expanded = True
        Me.NavBarGroup8.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPER62), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPER62A)})
        Me.NavBarGroup8.Name = "NavBarGroup8"
        '
        'NavPER62
        '
        Me.NavPER62.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavPER62.Appearance.Options.UseFont = True
        Me.NavPER62.Caption = "[PER62] แบบฟอร์มประเมินผลปฏิบัติงานประจำปี"
        Me.NavPER62.Name = "NavPER62"
        '
        'NavBarControl4
        '
        Me.NavBarControl4.ActiveGroup = Me.NavBarGroup3
        Me.NavBarControl4.Appearance.GroupHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl4.Appearance.GroupHeader.Options.UseFont = True
        Me.NavBarControl4.Appearance.Item.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl4.Appearance.Item.Options.UseFont = True
        Me.NavBarControl4.Appearance.ItemHotTracked.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl4.Appearance.ItemHotTracked.Options.UseFont = True
        Me.NavBarControl4.Appearance.ItemPressed.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl4.Appearance.ItemPressed.Options.UseFont = True
        Me.NavBarControl4.Appearance.NavigationPaneHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl4.Appearance.NavigationPaneHeader.Options.UseFont = True
        Me.NavBarControl4.DragDropFlags = DevExpress.XtraNavBar.NavBarDragDrop.None
        Me.NavBarControl4.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup3})
        Me.NavBarControl4.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.NavPER41, Me.NavPER42, Me.NavPER43, Me.NavPER44, Me.NavPER45, Me.NavPER39, Me.NavPER40, Me.NavPER38, Me.NavPER50, Me.NavPER51, Me.NavPER52, Me.NavPER53, Me.NavPER54, Me.NavPER64, Me.NavPRR50A})
        Me.NavBarControl4.Location = New System.Drawing.Point(515, 10)
        Me.NavBarControl4.Name = "NavBarControl4"
        Me.NavBarControl4.Size = New System.Drawing.Size(433, 233)
        Me.NavBarControl4.TabIndex = 3
        Me.NavBarControl4.Text = "NavBarControl4"
        '
        'NavBarGroup3
        '
        Me.NavBarGroup3.Caption = "รายงานการทำงาน / OT (ต่อ)"
        Me.NavBarGroup3.Expanded = True
        Me.NavBarGroup3.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPER38), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPER39), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPER40), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPER41), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPER42), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPER43), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPER44), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPER45), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPER50), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPER51), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPER52), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPER53), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPER54), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPER64), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPRR50A)})
        Me.NavBarGroup3.Name = "NavBarGroup3"
        '
        'NavPER38
        '
        Me.NavPER38.Caption = "[PER38] พิมพ์สรุปการหยุดงานและ OT ตามแผนก"
        Me.NavPER38.Name = "NavPER38"
        Me.NavPER38.Visible = False
        '
        'NavPER39
        '
        Me.NavPER39.Caption = "[PER39] พิมพ์สรุปการหยุดงานและ OT ตามหน่วยงาน"
        Me.NavPER39.Name = "NavPER39"
        Me.NavPER39.Visible = False
        '
        'NavPER40
        '
        Me.NavPER40.Caption = "[PER40] พิมพ์สรุปการทำ OT วันปกติและวันหยุด ตามแผนก"
        Me.NavPER40.Name = "NavPER40"
        '
        'NavPER41
        '
        Me.NavPER41.Caption = "[PER41] พิมพ์สรุปการทำ OT วันปกติและวันหยุด ตามหน่วย"
        Me.NavPER41.Name = "NavPER41"
        '
        'NavPER42
        '
        Me.NavPER42.Caption = "[PER42] พนักงานที่ทำ OT ประจำวัน"
        Me.NavPER42.Name = "NavPER42"
        Me.NavPER42.Visible = False
        '
        'NavPER43
        '
        Me.NavPER43.Caption = "[PER43] พิมพ์หน่วยงานที่ทำ OT ในวันหยุด ประจำเดือน"
        Me.NavPER43.Name = "NavPER43"
        Me.NavPER43.Visible = False
        '
        'NavPER44
        '
        Me.NavPER44.Caption = "[PER44] พิมพ์แผนกที่ทำ OT ในวันหยุด ประจำเดือน"
        Me.NavPER44.Name = "NavPER44"
        Me.NavPER44.Visible = False
        '
        'NavPER45
        '
        Me.NavPER45.Caption = "[PER45]"
        Me.NavPER45.Name = "NavPER45"
        Me.NavPER45.Visible = False
        '
        'NavPER50
        '
        Me.NavPER50.Caption = "[PER50] พิมพ์รายชื่อพนักงาน"
        Me.NavPER50.Name = "NavPER50"
        '
        'NavPER51
        '
        Me.NavPER51.Caption = "[PER51] พิมพ์ใบลา"
        Me.NavPER51.Name = "NavPER51"
        '
        'NavPER52
        '
        Me.NavPER52.Caption = "[PER52] พิมพ์ใบลาพักผ่อนประจำปี"
        Me.NavPER52.Name = "NavPER52"
        '
        'NavPER53
        '
        Me.NavPER53.Caption = "[PER53] EMPLOYEE OVERTIME HOURS"
        Me.NavPER53.Name = "NavPER53"
        '
        'NavPER54
        '
        Me.NavPER54.Caption = "[PER54] EMPLOYEE OVERTIME HOURS (WEEK)"
        Me.NavPER54.Name = "NavPER54"
        '
        'NavPER64
        '
        Me.NavPER64.Caption = "[PER64] พิมพ์ใบลาหยุดเสาร์พิเศษประจำปี"
        Me.NavPER64.Name = "NavPER64"
        '
        'NavPRR50A
        '
        Me.NavPRR50A.Caption = "[PRR50A] TOTAL ABSENT FOR BONUS PERIOD"
        Me.NavPRR50A.Name = "NavPRR50A"
        '
        'NavBarControl3
        '
        Me.NavBarControl3.ActiveGroup = Nothing
        Me.NavBarControl3.Appearance.GroupHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl3.Appearance.GroupHeader.Options.UseFont = True
        Me.NavBarControl3.Appearance.Item.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl3.Appearance.Item.Options.UseFont = True
        Me.NavBarControl3.Appearance.ItemHotTracked.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl3.Appearance.ItemHotTracked.Options.UseFont = True
        Me.NavBarControl3.Appearance.ItemPressed.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl3.Appearance.ItemPressed.Options.UseFont = True
        Me.NavBarControl3.Appearance.NavigationPaneHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl3.Appearance.NavigationPaneHeader.Options.UseFont = True
        Me.NavBarControl3.DragDropFlags = DevExpress.XtraNavBar.NavBarDragDrop.None
        Me.NavBarControl3.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup2})
        Me.NavBarControl3.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.NavPER31, Me.NavPER32, Me.NavPER33, Me.NavPER34})
        Me.NavBarControl3.Location = New System.Drawing.Point(3, 478)
        Me.NavBarControl3.Name = "NavBarControl3"
        Me.NavBarControl3.Size = New System.Drawing.Size(65, 35)
        Me.NavBarControl3.TabIndex = 4
        Me.NavBarControl3.Text = "NavBarControl3"
        '
        'NavBarGroup2
        '
        Me.NavBarGroup2.Caption = "รายงานประสิทธิภาพการทำาน"
        Me.NavBarGroup2.Expanded = True
        Me.NavBarGroup2.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPER31), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPER32), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPER33), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPER34)})
        Me.NavBarGroup2.Name = "NavBarGroup2"
        Me.NavBarGroup2.Visible = False
        '
        'NavPER31
        '
        Me.NavPER31.Caption = "[PER31] พิมพ์รายงานเงินเดือนใหม่"
        Me.NavPER31.Name = "NavPER31"
        '
        'NavPER32
        '
        Me.NavPER32.Caption = "[PER32] พิมพ์ตรวจสอบข้อมูลเกรด"
        Me.NavPER32.Name = "NavPER32"
        '
        'NavPER33
        '
        Me.NavPER33.Caption = "[PER33] พิมพ์รายชื่อผู้ที่ได้เกรดต่าง ๆ เป็นรายปี"
        Me.NavPER33.Name = "NavPER33"
        '
        'NavPER34
        '
        Me.NavPER34.Caption = "[PER34] พิมพ์รายชื่อผู้ที่ได้เกรดต่าง ๆ ตามแผนก"
        Me.NavPER34.Name = "NavPER34"
        '
        'NavBarControl7
        '
        Me.NavBarControl7.ActiveGroup = Me.NavBarGroup6
        Me.NavBarControl7.Appearance.GroupHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl7.Appearance.GroupHeader.Options.UseFont = True
        Me.NavBarControl7.Appearance.Item.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl7.Appearance.Item.Options.UseFont = True
        Me.NavBarControl7.Appearance.ItemHotTracked.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl7.Appearance.ItemHotTracked.Options.UseFont = True
        Me.NavBarControl7.Appearance.ItemPressed.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl7.Appearance.ItemPressed.Options.UseFont = True
        Me.NavBarControl7.Appearance.NavigationPaneHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl7.Appearance.NavigationPaneHeader.Options.UseFont = True
        Me.NavBarControl7.DragDropFlags = DevExpress.XtraNavBar.NavBarDragDrop.None
        Me.NavBarControl7.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup6})
        Me.NavBarControl7.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.NavPER11, Me.NavPER12, Me.NavPER13, Me.NavPER14, Me.NavPER15, Me.NavPER16, Me.NavPER17, Me.NavPER18, Me.NavPER19, Me.NavPER20, Me.NavPER21, Me.NavPER22, Me.NavPER22A, Me.NavPER23, Me.NavPER24, Me.NavPER25, Me.NavPER26, Me.NavPER27, Me.NavPER28, Me.NavPER29, Me.NavPER24A})
        Me.NavBarControl7.Location = New System.Drawing.Point(40, 10)
        Me.NavBarControl7.Name = "NavBarControl7"
        Me.NavBarControl7.Size = New System.Drawing.Size(433, 503)
        Me.NavBarControl7.TabIndex = 3
        Me.NavBarControl7.Text = "NavBarControl7"
        '
        'NavBarGroup6
        '
        Me.NavBarGroup6.Caption = "รายงานการทำงาน / OT"
        Me.NavBarGroup6.Expanded = True
        Me.NavBarGroup6.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPER11), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPER12), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPER13), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPER14), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPER15), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPER16), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPER17), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPER18), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPER19), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPER20), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPER21), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPER22), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPER22A), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPER23), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPER24), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPER24A), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPER25), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPER26), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPER27), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPER28), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPER29)})
        Me.NavBarGroup6.Name = "NavBarGroup6"
        '
        'NavPER11
        '
        Me.NavPER11.Caption = "[PER11] พิมพ์รายงานการหยุดงานประจำวัน"
        Me.NavPER11.Name = "NavPER11"
        '
        'NavPER12
        '
        Me.NavPER12.Caption = "[PER12] พิมพ์รายงานการหยุดงานและ OT ประจำวัน"
        Me.NavPER12.Name = "NavPER12"
        '
        'NavPER13
        '
        Me.NavPER13.Caption = "[PER13] รายงานการมาทำงานของพนักงาน ประจำวัน"
        Me.NavPER13.Name = "NavPER13"
        '
        'NavPER14
        '
        Me.NavPER14.Caption = "[PER14] รายงานการหยุดงานแต่ละบุคคล"
        Me.NavPER14.Name = "NavPER14"
        '
        'NavPER15
        '
        Me.NavPER15.Caption = "[PER15] สรุปการหยุดงานประจำเดือน"
        Me.NavPER15.Name = "NavPER15"
        '
        'NavPER16
        '
        Me.NavPER16.Caption = "[PER16] สรุปการหยุดงานและ OT ประจำเดือน แต่ละแผนก"
        Me.NavPER16.Name = "NavPER16"
        '
        'NavPER17
        '
        Me.NavPER17.Caption = "[PER17] พิมพ์ตรวจสอบรายชื่อผู้ได้รับเบี้ยขยัน"
        Me.NavPER17.Name = "NavPER17"
        '
        'NavPER18
        '
        Me.NavPER18.Caption = "[PER18] พิมพ์รายชื่อผู้ได้รับเบี้ยขยัน"
        Me.NavPER18.Name = "NavPER18"
        '
        'NavPER19
        '
        Me.NavPER19.Caption = "[PER19] รายงานการมาทำงานของพนักงานแต่ละแผนก"
        Me.NavPER19.Name = "NavPER19"
        '
        'NavPER20
        '
        Me.NavPER20.Caption = "[PER20] รายงานการหยุดงานแต่ละบุคคลประจำปี"
        Me.NavPER20.Name = "NavPER20"
        '
        'NavPER21
        '
        Me.NavPER21.Caption = "[PER21] สรุปการหยุดงานและ OT ประจำงวด"
        Me.NavPER21.Name = "NavPER21"
        '
        'NavPER22
        '
        Me.NavPER22.Caption = "[PER22] สรุปการหยุดงานในรอบปีโบนัส"
        Me.NavPER22.Name = "NavPER22"
        '
        'NavPER22A
        '
        Me.NavPER22A.Caption = "[PER22A] สรุปการหยุดงานในรอบปีโบนัส (ภาษาอังกฤษ)"
        Me.NavPER22A.Name = "NavPER22A"
        '
        'NavPER23
        '
        Me.NavPER23.Caption = "[PER23] สรุปหยุดงาน ไม่เกิน ?? วัน"
        Me.NavPER23.Name = "NavPER23"
        '
        'NavPER24
        '
        Me.NavPER24.Caption = "[PER24] พิมพ์พนักงานที่หยุดงานตั้งแต่ (??) วันขึ้นไป"
        Me.NavPER24.Name = "NavPER24"
        '
        'NavPER24A
        '
        Me.NavPER24A.Caption = "[PER24A] พิมพ์พนักงานที่หยุดงานตั้งแต่ (??) ชม.ขึ้นไป"
        Me.NavPER24A.Name = "NavPER24A"
        '
        'NavPER25
        '
        Me.NavPER25.Caption = "[PER25] พิมพ์สุปการหยุดงานเฉพาะผู้ที่เข้าทำงานไม่ครบรอบปีโบนัส"
        Me.NavPER25.Name = "NavPER25"
        '
        'NavPER26
        '
        Me.NavPER26.Caption = "[PER26] พิมพ์สรุปการหยุดงานในรอบปีปฏิทิน"
        Me.NavPER26.Name = "NavPER26"
        '
        'NavPER27
        '
        Me.NavPER27.Caption = "[PER27] พิมพ์รายชื่อผู้มีสิทธิ์หยุดพักผ่อนประจำปี"
        Me.NavPER27.Name = "NavPER27"
        '
        'NavPER28
        '
        Me.NavPER28.Caption = "[PER28] พิมพ์รายชื่อผู้มีสิทธิ์ขอหยุดพักผ่อนประจำปี"
        Me.NavPER28.Name = "NavPER28"
        '
        'NavPER29
        '
        Me.NavPER29.Caption = "[PER29] รายงานการมาทำงานของพนักงานแต่ละแผนก"
        Me.NavPER29.Name = "NavPER29"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.LblVersion)
        Me.PanelControl2.Controls.Add(Me.LabelControl2)
        Me.PanelControl2.Controls.Add(Me.LblCurrentConnection)
        Me.PanelControl2.Controls.Add(Me.LabelControl9)
        Me.PanelControl2.Controls.Add(Me.LblLoginUser)
        Me.PanelControl2.Controls.Add(Me.LabelControl8)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2.Location = New System.Drawing.Point(0, 639)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(1016, 26)
        Me.PanelControl2.TabIndex = 2
        Me.PanelControl2.Text = "PanelControl2"
        '
        'LblVersion
        '
        Me.LblVersion.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblVersion.Appearance.Options.UseFont = True
        Me.LblVersion.Location = New System.Drawing.Point(889, 8)
        Me.LblVersion.Name = "LblVersion"
        Me.LblVersion.Size = New System.Drawing.Size(21, 13)
        Me.LblVersion.TabIndex = 8
        Me.LblVersion.Text = "N/A"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(835, 8)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(48, 13)
        Me.LabelControl2.TabIndex = 7
        Me.LabelControl2.Text = "Version :"
        '
        'PictureBox1
        '
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PictureBox1.Image = My.Resources.Resources.Header_3
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(1016, 55)
        Me.PictureBox1.TabIndex = 3
        Me.PictureBox1.TabStop = False
        '
        'NavPER62A
        '
        Me.NavPER62A.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavPER62A.Appearance.Options.UseFont = True
        Me.NavPER62A.Caption = "[PER62A] แบบฟอร์มประเมินผลปฏิบัติงานประจำปี"
        Me.NavPER62A.Name = "NavPER62A"
        '
        'MainMenu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DimGray
        Me.ClientSize = New System.Drawing.Size(1016, 665)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Name = "MainMenu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CS Payroll"
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.NavBarControl10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NavBarControl5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NavBarControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage4.ResumeLayout(False)
        CType(Me.NavBarControl11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NavBarControl8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NavBarControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.NavBarControl18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NavBarControl9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NavBarControl4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NavBarControl3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NavBarControl7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
