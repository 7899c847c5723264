Partial Class PRP01
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxPCODE = New TorteTix.TextBoxSearchPFRF()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxYEAR = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxPNAME = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxNUMBER = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxGPOSITION = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxTAX_ID = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxGCODE = New DevExpress.XtraEditors.TextEdit()
        Me.TbxGNAME = New DevExpress.XtraEditors.TextEdit()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxM_ID = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl25 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxM_TAXCODE = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl26 = New DevExpress.XtraEditors.LabelControl()
        Me.RdoM_FNAME = New DevExpress.XtraEditors.RadioGroup()
        Me.LabelControl27 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxM_MNAME = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl28 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxM_LNAME = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl29 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxM_YEAR = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl30 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxM_AMPHUR = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl42 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxM_PROVINCE = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl43 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxMA_AMPHUR = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl44 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxMA_PROVINCE = New DevExpress.XtraEditors.TextEdit()
        Me.ChkCANCEL_FLAG = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl50 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxCANCEL_DATE = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl45 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl46 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxPIN_FATHER = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl47 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxPIN_MOTHER = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl48 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxPIN_FATHER_M = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl49 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxPIN_MOTHER_M = New DevExpress.XtraEditors.TextEdit()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.LabelControl37 = New DevExpress.XtraEditors.LabelControl()
        Me.RdoMSTATUS = New DevExpress.XtraEditors.RadioGroup()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.RdoMFLAG = New DevExpress.XtraEditors.RadioGroup()
        Me.LabelControl35 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxED_CHD = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxND_CHD = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxINSUR_I = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxINSUR_M = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxHEALTH_AMT = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxDONATION = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxSPORT_AMT = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxLOAN = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxFUND = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxSW_AMT = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl53 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxDisb = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl52 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxLTF = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl51 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxRMF = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl36 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl31 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxPIN_FATHER2 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl32 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxPIN_MOTHER2 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl33 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxPIN_FATHER_M2 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl34 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxPIN_MOTHER_M2 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl38 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl54 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxPinED1 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl55 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxPinED2 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl56 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxPinED3 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl57 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxPinNED1 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl58 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxPinNED2 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl59 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxPinNED3 = New DevExpress.XtraEditors.TextEdit()
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl()
        Me.BtnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnClear = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxUpdateUser = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxUpdateTime = New DevExpress.XtraEditors.TextEdit()
        Me.sqlconn = New System.Data.SqlClient.SqlConnection()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.TbxYEAR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPNAME.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxNUMBER.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxGPOSITION.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxTAX_ID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxGCODE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxGNAME.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.TbxM_ID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxM_TAXCODE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RdoM_FNAME.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxM_MNAME.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxM_LNAME.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxM_YEAR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxM_AMPHUR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxM_PROVINCE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMA_AMPHUR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMA_PROVINCE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkCANCEL_FLAG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCANCEL_DATE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPIN_FATHER.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPIN_MOTHER.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPIN_FATHER_M.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPIN_MOTHER_M.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.RdoMSTATUS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RdoMFLAG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxED_CHD.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxND_CHD.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxINSUR_I.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxINSUR_M.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxHEALTH_AMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDONATION.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxSPORT_AMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxLOAN.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxFUND.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxSW_AMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDisb.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxLTF.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxRMF.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPIN_FATHER2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPIN_MOTHER2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPIN_FATHER_M2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPIN_MOTHER_M2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPinED1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPinED2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPinED3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPinNED1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPinNED2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPinNED3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        CType(Me.TbxUpdateUser.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxUpdateTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("EucrosiaUPC", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.Controls.Add(Me.PanelControl1)
        Me.GroupControl1.Controls.Add(Me.XtraTabControl1)
        Me.GroupControl1.Controls.Add(Me.PanelControl5)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(760, 544)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "[PRP01] ปรับปรุงแฟ้มลดหย่อนภาษี"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.TbxPCODE)
        Me.PanelControl1.Controls.Add(Me.LabelControl2)
        Me.PanelControl1.Controls.Add(Me.TbxYEAR)
        Me.PanelControl1.Controls.Add(Me.LabelControl3)
        Me.PanelControl1.Controls.Add(Me.TbxPNAME)
        Me.PanelControl1.Controls.Add(Me.LabelControl4)
        Me.PanelControl1.Controls.Add(Me.TbxNUMBER)
        Me.PanelControl1.Controls.Add(Me.LabelControl7)
        Me.PanelControl1.Controls.Add(Me.TbxGPOSITION)
        Me.PanelControl1.Controls.Add(Me.LabelControl19)
        Me.PanelControl1.Controls.Add(Me.TbxTAX_ID)
        Me.PanelControl1.Controls.Add(Me.LabelControl18)
        Me.PanelControl1.Controls.Add(Me.TbxGCODE)
        Me.PanelControl1.Controls.Add(Me.TbxGNAME)
        Me.PanelControl1.Location = New System.Drawing.Point(5, 44)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(750, 90)
        Me.PanelControl1.TabIndex = 1
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(10, 13)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(90, 13)
        Me.LabelControl1.TabIndex = 2
        Me.LabelControl1.Text = "รหัสพนักงาน"
        '
        'TbxPCODE
        '
        Me.TbxPCODE.BackColor = System.Drawing.Color.Azure
        Me.TbxPCODE.Location = New System.Drawing.Point(110, 10)
        Me.TbxPCODE.Name = "TbxPCODE"
        Me.TbxPCODE.Size = New System.Drawing.Size(100, 21)
        Me.TbxPCODE.TabIndex = 3
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(230, 13)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(70, 13)
        Me.LabelControl2.TabIndex = 4
        Me.LabelControl2.Text = "ปี"
        '
        'TbxYEAR
        '
        Me.TbxYEAR.EnterMoveNextControl = True
        Me.TbxYEAR.Location = New System.Drawing.Point(310, 10)
        Me.TbxYEAR.Name = "TbxYEAR"
        Me.TbxYEAR.Properties.Appearance.BackColor = System.Drawing.Color.Azure
        Me.TbxYEAR.Properties.Appearance.Options.UseBackColor = True
        Me.TbxYEAR.Properties.MaxLength = 4
        Me.TbxYEAR.Size = New System.Drawing.Size(60, 20)
        Me.TbxYEAR.TabIndex = 5
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(430, 13)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(120, 13)
        Me.LabelControl3.TabIndex = 6
        Me.LabelControl3.Text = "ชื่อ-สกุล"
        '
        'TbxPNAME
        '
        Me.TbxPNAME.Location = New System.Drawing.Point(560, 10)
        Me.TbxPNAME.Name = "TbxPNAME"
        Me.TbxPNAME.Properties.ReadOnly = True
        Me.TbxPNAME.Size = New System.Drawing.Size(180, 20)
        Me.TbxPNAME.TabIndex = 7
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(10, 39)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(90, 13)
        Me.LabelControl4.TabIndex = 8
        Me.LabelControl4.Text = "NUMBER"
        '
        'TbxNUMBER
        '
        Me.TbxNUMBER.Location = New System.Drawing.Point(110, 36)
        Me.TbxNUMBER.Name = "TbxNUMBER"
        Me.TbxNUMBER.Properties.ReadOnly = True
        Me.TbxNUMBER.Size = New System.Drawing.Size(100, 20)
        Me.TbxNUMBER.TabIndex = 9
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(230, 39)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(70, 13)
        Me.LabelControl7.TabIndex = 10
        Me.LabelControl7.Text = "ตำแหน่ง"
        '
        'TbxGPOSITION
        '
        Me.TbxGPOSITION.Location = New System.Drawing.Point(310, 36)
        Me.TbxGPOSITION.Name = "TbxGPOSITION"
        Me.TbxGPOSITION.Properties.ReadOnly = True
        Me.TbxGPOSITION.Size = New System.Drawing.Size(110, 20)
        Me.TbxGPOSITION.TabIndex = 11
        '
        'LabelControl19
        '
        Me.LabelControl19.Location = New System.Drawing.Point(430, 39)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(120, 13)
        Me.LabelControl19.TabIndex = 12
        Me.LabelControl19.Text = "เลขประจำตัวผู้เสียภาษี"
        '
        'TbxTAX_ID
        '
        Me.TbxTAX_ID.Location = New System.Drawing.Point(560, 36)
        Me.TbxTAX_ID.Name = "TbxTAX_ID"
        Me.TbxTAX_ID.Properties.ReadOnly = True
        Me.TbxTAX_ID.Size = New System.Drawing.Size(180, 20)
        Me.TbxTAX_ID.TabIndex = 13
        '
        'LabelControl18
        '
        Me.LabelControl18.Location = New System.Drawing.Point(10, 65)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(90, 13)
        Me.LabelControl18.TabIndex = 14
        Me.LabelControl18.Text = "หน่วยงาน"
        '
        'TbxGCODE
        '
        Me.TbxGCODE.Location = New System.Drawing.Point(110, 62)
        Me.TbxGCODE.Name = "TbxGCODE"
        Me.TbxGCODE.Properties.ReadOnly = True
        Me.TbxGCODE.Size = New System.Drawing.Size(100, 20)
        Me.TbxGCODE.TabIndex = 15
        '
        'TbxGNAME
        '
        Me.TbxGNAME.Location = New System.Drawing.Point(215, 62)
        Me.TbxGNAME.Name = "TbxGNAME"
        Me.TbxGNAME.Properties.ReadOnly = True
        Me.TbxGNAME.Size = New System.Drawing.Size(315, 20)
        Me.TbxGNAME.TabIndex = 16
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Location = New System.Drawing.Point(5, 138)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(750, 340)
        Me.XtraTabControl1.TabIndex = 17
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        Me.XtraTabControl1.Text = "XtraTabControl1"
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.LabelControl23)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl24)
        Me.XtraTabPage1.Controls.Add(Me.TbxM_ID)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl25)
        Me.XtraTabPage1.Controls.Add(Me.TbxM_TAXCODE)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl26)
        Me.XtraTabPage1.Controls.Add(Me.RdoM_FNAME)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl27)
        Me.XtraTabPage1.Controls.Add(Me.TbxM_MNAME)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl28)
        Me.XtraTabPage1.Controls.Add(Me.TbxM_LNAME)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl29)
        Me.XtraTabPage1.Controls.Add(Me.TbxM_YEAR)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl30)
        Me.XtraTabPage1.Controls.Add(Me.TbxM_AMPHUR)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl42)
        Me.XtraTabPage1.Controls.Add(Me.TbxM_PROVINCE)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl43)
        Me.XtraTabPage1.Controls.Add(Me.TbxMA_AMPHUR)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl44)
        Me.XtraTabPage1.Controls.Add(Me.TbxMA_PROVINCE)
        Me.XtraTabPage1.Controls.Add(Me.ChkCANCEL_FLAG)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl50)
        Me.XtraTabPage1.Controls.Add(Me.TbxCANCEL_DATE)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl45)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl46)
        Me.XtraTabPage1.Controls.Add(Me.TbxPIN_FATHER)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl47)
        Me.XtraTabPage1.Controls.Add(Me.TbxPIN_MOTHER)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl48)
        Me.XtraTabPage1.Controls.Add(Me.TbxPIN_FATHER_M)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl49)
        Me.XtraTabPage1.Controls.Add(Me.TbxPIN_MOTHER_M)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(744, 312)
        Me.XtraTabPage1.Text = "คู่สมรส / บิดามารดา"
        '
        'LabelControl23
        '
        Me.LabelControl23.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl23.Appearance.Options.UseFont = True
        Me.LabelControl23.Location = New System.Drawing.Point(10, 10)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(200, 16)
        Me.LabelControl23.TabIndex = 18
        Me.LabelControl23.Text = "ข้อมูลคู่สมรส"
        '
        'LabelControl24
        '
        Me.LabelControl24.Location = New System.Drawing.Point(10, 38)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(130, 13)
        Me.LabelControl24.TabIndex = 19
        Me.LabelControl24.Text = "เลขประจำตัวประชาชน"
        '
        'TbxM_ID
        '
        Me.TbxM_ID.EnterMoveNextControl = True
        Me.TbxM_ID.Location = New System.Drawing.Point(150, 35)
        Me.TbxM_ID.Name = "TbxM_ID"
        Me.TbxM_ID.Properties.MaxLength = 13
        Me.TbxM_ID.Size = New System.Drawing.Size(130, 20)
        Me.TbxM_ID.TabIndex = 20
        '
        'LabelControl25
        '
        Me.LabelControl25.Location = New System.Drawing.Point(300, 38)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Size = New System.Drawing.Size(130, 13)
        Me.LabelControl25.TabIndex = 21
        Me.LabelControl25.Text = "เลขประจำตัวผู้เสียภาษี"
        '
        'TbxM_TAXCODE
        '
        Me.TbxM_TAXCODE.EnterMoveNextControl = True
        Me.TbxM_TAXCODE.Location = New System.Drawing.Point(440, 35)
        Me.TbxM_TAXCODE.Name = "TbxM_TAXCODE"
        Me.TbxM_TAXCODE.Properties.MaxLength = 13
        Me.TbxM_TAXCODE.Size = New System.Drawing.Size(130, 20)
        Me.TbxM_TAXCODE.TabIndex = 22
        '
        'LabelControl26
        '
        Me.LabelControl26.Location = New System.Drawing.Point(10, 66)
        Me.LabelControl26.Name = "LabelControl26"
        Me.LabelControl26.Size = New System.Drawing.Size(130, 13)
        Me.LabelControl26.TabIndex = 23
        Me.LabelControl26.Text = "คำนำหน้า"
        '
        'RdoM_FNAME
        '
        Me.RdoM_FNAME.Location = New System.Drawing.Point(150, 60)
        Me.RdoM_FNAME.Name = "RdoM_FNAME"
        Me.RdoM_FNAME.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("", "ไม่ระบุ"), New DevExpress.XtraEditors.Controls.RadioGroupItem("นาย", "นาย"), New DevExpress.XtraEditors.Controls.RadioGroupItem("นาง", "นาง"), New DevExpress.XtraEditors.Controls.RadioGroupItem("นางสาว", "นางสาว")})
        Me.RdoM_FNAME.Size = New System.Drawing.Size(420, 26)
        Me.RdoM_FNAME.TabIndex = 24
        '
        'LabelControl27
        '
        Me.LabelControl27.Location = New System.Drawing.Point(10, 93)
        Me.LabelControl27.Name = "LabelControl27"
        Me.LabelControl27.Size = New System.Drawing.Size(130, 13)
        Me.LabelControl27.TabIndex = 25
        Me.LabelControl27.Text = "ชื่อ"
        '
        'TbxM_MNAME
        '
        Me.TbxM_MNAME.EnterMoveNextControl = True
        Me.TbxM_MNAME.Location = New System.Drawing.Point(150, 90)
        Me.TbxM_MNAME.Name = "TbxM_MNAME"
        Me.TbxM_MNAME.Size = New System.Drawing.Size(130, 20)
        Me.TbxM_MNAME.TabIndex = 26
        '
        'LabelControl28
        '
        Me.LabelControl28.Location = New System.Drawing.Point(300, 93)
        Me.LabelControl28.Name = "LabelControl28"
        Me.LabelControl28.Size = New System.Drawing.Size(130, 13)
        Me.LabelControl28.TabIndex = 27
        Me.LabelControl28.Text = "นามสกุล"
        '
        'TbxM_LNAME
        '
        Me.TbxM_LNAME.EnterMoveNextControl = True
        Me.TbxM_LNAME.Location = New System.Drawing.Point(440, 90)
        Me.TbxM_LNAME.Name = "TbxM_LNAME"
        Me.TbxM_LNAME.Size = New System.Drawing.Size(130, 20)
        Me.TbxM_LNAME.TabIndex = 28
        '
        'LabelControl29
        '
        Me.LabelControl29.Location = New System.Drawing.Point(10, 119)
        Me.LabelControl29.Name = "LabelControl29"
        Me.LabelControl29.Size = New System.Drawing.Size(130, 13)
        Me.LabelControl29.TabIndex = 29
        Me.LabelControl29.Text = "M_YEAR"
        '
        'TbxM_YEAR
        '
        Me.TbxM_YEAR.EnterMoveNextControl = True
        Me.TbxM_YEAR.Location = New System.Drawing.Point(150, 116)
        Me.TbxM_YEAR.Name = "TbxM_YEAR"
        Me.TbxM_YEAR.Properties.MaxLength = 4
        Me.TbxM_YEAR.Size = New System.Drawing.Size(60, 20)
        Me.TbxM_YEAR.TabIndex = 30
        '
        'LabelControl30
        '
        Me.LabelControl30.Location = New System.Drawing.Point(10, 145)
        Me.LabelControl30.Name = "LabelControl30"
        Me.LabelControl30.Size = New System.Drawing.Size(130, 13)
        Me.LabelControl30.TabIndex = 31
        Me.LabelControl30.Text = "M_AMPHUR"
        '
        'TbxM_AMPHUR
        '
        Me.TbxM_AMPHUR.EnterMoveNextControl = True
        Me.TbxM_AMPHUR.Location = New System.Drawing.Point(150, 142)
        Me.TbxM_AMPHUR.Name = "TbxM_AMPHUR"
        Me.TbxM_AMPHUR.Size = New System.Drawing.Size(130, 20)
        Me.TbxM_AMPHUR.TabIndex = 32
        '
        'LabelControl42
        '
        Me.LabelControl42.Location = New System.Drawing.Point(300, 145)
        Me.LabelControl42.Name = "LabelControl42"
        Me.LabelControl42.Size = New System.Drawing.Size(130, 13)
        Me.LabelControl42.TabIndex = 33
        Me.LabelControl42.Text = "M_PROVINCE"
        '
        'TbxM_PROVINCE
        '
        Me.TbxM_PROVINCE.EnterMoveNextControl = True
        Me.TbxM_PROVINCE.Location = New System.Drawing.Point(440, 142)
        Me.TbxM_PROVINCE.Name = "TbxM_PROVINCE"
        Me.TbxM_PROVINCE.Size = New System.Drawing.Size(130, 20)
        Me.TbxM_PROVINCE.TabIndex = 34
        '
        'LabelControl43
        '
        Me.LabelControl43.Location = New System.Drawing.Point(10, 171)
        Me.LabelControl43.Name = "LabelControl43"
        Me.LabelControl43.Size = New System.Drawing.Size(130, 13)
        Me.LabelControl43.TabIndex = 35
        Me.LabelControl43.Text = "MA_AMPHUR"
        '
        'TbxMA_AMPHUR
        '
        Me.TbxMA_AMPHUR.EnterMoveNextControl = True
        Me.TbxMA_AMPHUR.Location = New System.Drawing.Point(150, 168)
        Me.TbxMA_AMPHUR.Name = "TbxMA_AMPHUR"
        Me.TbxMA_AMPHUR.Size = New System.Drawing.Size(130, 20)
        Me.TbxMA_AMPHUR.TabIndex = 36
        '
        'LabelControl44
        '
        Me.LabelControl44.Location = New System.Drawing.Point(300, 171)
        Me.LabelControl44.Name = "LabelControl44"
        Me.LabelControl44.Size = New System.Drawing.Size(130, 13)
        Me.LabelControl44.TabIndex = 37
        Me.LabelControl44.Text = "MA_PROVINCE"
        '
        'TbxMA_PROVINCE
        '
        Me.TbxMA_PROVINCE.EnterMoveNextControl = True
        Me.TbxMA_PROVINCE.Location = New System.Drawing.Point(440, 168)
        Me.TbxMA_PROVINCE.Name = "TbxMA_PROVINCE"
        Me.TbxMA_PROVINCE.Size = New System.Drawing.Size(130, 20)
        Me.TbxMA_PROVINCE.TabIndex = 38
        '
        'ChkCANCEL_FLAG
        '
        Me.ChkCANCEL_FLAG.Location = New System.Drawing.Point(588, 34)
        Me.ChkCANCEL_FLAG.Name = "ChkCANCEL_FLAG"
        Me.ChkCANCEL_FLAG.Properties.Caption = "ยกเลิก"
        Me.ChkCANCEL_FLAG.Size = New System.Drawing.Size(150, 19)
        Me.ChkCANCEL_FLAG.TabIndex = 39
        '
        'LabelControl50
        '
        Me.LabelControl50.Location = New System.Drawing.Point(590, 65)
        Me.LabelControl50.Name = "LabelControl50"
        Me.LabelControl50.Size = New System.Drawing.Size(60, 13)
        Me.LabelControl50.TabIndex = 40
        Me.LabelControl50.Text = "วันที่ยกเลิก"
        '
        'TbxCANCEL_DATE
        '
        Me.TbxCANCEL_DATE.Location = New System.Drawing.Point(655, 62)
        Me.TbxCANCEL_DATE.Name = "TbxCANCEL_DATE"
        Me.TbxCANCEL_DATE.Properties.ReadOnly = True
        Me.TbxCANCEL_DATE.Size = New System.Drawing.Size(80, 20)
        Me.TbxCANCEL_DATE.TabIndex = 41
        '
        'LabelControl45
        '
        Me.LabelControl45.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl45.Appearance.Options.UseFont = True
        Me.LabelControl45.Location = New System.Drawing.Point(10, 200)
        Me.LabelControl45.Name = "LabelControl45"
        Me.LabelControl45.Size = New System.Drawing.Size(300, 16)
        Me.LabelControl45.TabIndex = 42
        Me.LabelControl45.Text = "เลขประจำตัวประชาชนบิดามารดา"
        '
        'LabelControl46
        '
        Me.LabelControl46.Location = New System.Drawing.Point(10, 228)
        Me.LabelControl46.Name = "LabelControl46"
        Me.LabelControl46.Size = New System.Drawing.Size(130, 13)
        Me.LabelControl46.TabIndex = 43
        Me.LabelControl46.Text = "บิดา"
        '
        'TbxPIN_FATHER
        '
        Me.TbxPIN_FATHER.EnterMoveNextControl = True
        Me.TbxPIN_FATHER.Location = New System.Drawing.Point(150, 225)
        Me.TbxPIN_FATHER.Name = "TbxPIN_FATHER"
        Me.TbxPIN_FATHER.Properties.MaxLength = 13
        Me.TbxPIN_FATHER.Size = New System.Drawing.Size(130, 20)
        Me.TbxPIN_FATHER.TabIndex = 44
        '
        'LabelControl47
        '
        Me.LabelControl47.Location = New System.Drawing.Point(300, 228)
        Me.LabelControl47.Name = "LabelControl47"
        Me.LabelControl47.Size = New System.Drawing.Size(130, 13)
        Me.LabelControl47.TabIndex = 45
        Me.LabelControl47.Text = "มารดา"
        '
        'TbxPIN_MOTHER
        '
        Me.TbxPIN_MOTHER.EnterMoveNextControl = True
        Me.TbxPIN_MOTHER.Location = New System.Drawing.Point(440, 225)
        Me.TbxPIN_MOTHER.Name = "TbxPIN_MOTHER"
        Me.TbxPIN_MOTHER.Properties.MaxLength = 13
        Me.TbxPIN_MOTHER.Size = New System.Drawing.Size(130, 20)
        Me.TbxPIN_MOTHER.TabIndex = 46
        '
        'LabelControl48
        '
        Me.LabelControl48.Location = New System.Drawing.Point(10, 254)
        Me.LabelControl48.Name = "LabelControl48"
        Me.LabelControl48.Size = New System.Drawing.Size(130, 13)
        Me.LabelControl48.TabIndex = 47
        Me.LabelControl48.Text = "บิดาคู่สมรส"
        '
        'TbxPIN_FATHER_M
        '
        Me.TbxPIN_FATHER_M.EnterMoveNextControl = True
        Me.TbxPIN_FATHER_M.Location = New System.Drawing.Point(150, 251)
        Me.TbxPIN_FATHER_M.Name = "TbxPIN_FATHER_M"
        Me.TbxPIN_FATHER_M.Properties.MaxLength = 13
        Me.TbxPIN_FATHER_M.Size = New System.Drawing.Size(130, 20)
        Me.TbxPIN_FATHER_M.TabIndex = 48
        '
        'LabelControl49
        '
        Me.LabelControl49.Location = New System.Drawing.Point(300, 254)
        Me.LabelControl49.Name = "LabelControl49"
        Me.LabelControl49.Size = New System.Drawing.Size(130, 13)
        Me.LabelControl49.TabIndex = 49
        Me.LabelControl49.Text = "มารดาคู่สมรส"
        '
        'TbxPIN_MOTHER_M
        '
        Me.TbxPIN_MOTHER_M.EnterMoveNextControl = True
        Me.TbxPIN_MOTHER_M.Location = New System.Drawing.Point(440, 251)
        Me.TbxPIN_MOTHER_M.Name = "TbxPIN_MOTHER_M"
        Me.TbxPIN_MOTHER_M.Properties.MaxLength = 13
        Me.TbxPIN_MOTHER_M.Size = New System.Drawing.Size(130, 20)
        Me.TbxPIN_MOTHER_M.TabIndex = 50
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.LabelControl37)
        Me.XtraTabPage2.Controls.Add(Me.RdoMSTATUS)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl8)
        Me.XtraTabPage2.Controls.Add(Me.RdoMFLAG)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl35)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl9)
        Me.XtraTabPage2.Controls.Add(Me.TbxED_CHD)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl10)
        Me.XtraTabPage2.Controls.Add(Me.TbxND_CHD)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl11)
        Me.XtraTabPage2.Controls.Add(Me.TbxINSUR_I)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl12)
        Me.XtraTabPage2.Controls.Add(Me.TbxINSUR_M)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl17)
        Me.XtraTabPage2.Controls.Add(Me.TbxHEALTH_AMT)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl13)
        Me.XtraTabPage2.Controls.Add(Me.TbxDONATION)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl20)
        Me.XtraTabPage2.Controls.Add(Me.TbxSPORT_AMT)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl14)
        Me.XtraTabPage2.Controls.Add(Me.TbxLOAN)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl15)
        Me.XtraTabPage2.Controls.Add(Me.TbxFUND)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl16)
        Me.XtraTabPage2.Controls.Add(Me.TbxSW_AMT)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl53)
        Me.XtraTabPage2.Controls.Add(Me.TbxDisb)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl52)
        Me.XtraTabPage2.Controls.Add(Me.TbxLTF)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl51)
        Me.XtraTabPage2.Controls.Add(Me.TbxRMF)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl36)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl31)
        Me.XtraTabPage2.Controls.Add(Me.TbxPIN_FATHER2)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl32)
        Me.XtraTabPage2.Controls.Add(Me.TbxPIN_MOTHER2)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl33)
        Me.XtraTabPage2.Controls.Add(Me.TbxPIN_FATHER_M2)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl34)
        Me.XtraTabPage2.Controls.Add(Me.TbxPIN_MOTHER_M2)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl38)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl54)
        Me.XtraTabPage2.Controls.Add(Me.TbxPinED1)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl55)
        Me.XtraTabPage2.Controls.Add(Me.TbxPinED2)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl56)
        Me.XtraTabPage2.Controls.Add(Me.TbxPinED3)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl57)
        Me.XtraTabPage2.Controls.Add(Me.TbxPinNED1)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl58)
        Me.XtraTabPage2.Controls.Add(Me.TbxPinNED2)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl59)
        Me.XtraTabPage2.Controls.Add(Me.TbxPinNED3)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(744, 312)
        Me.XtraTabPage2.Text = "ค่าลดหย่อน"
        '
        'LabelControl37
        '
        Me.LabelControl37.Location = New System.Drawing.Point(10, 14)
        Me.LabelControl37.Name = "LabelControl37"
        Me.LabelControl37.Size = New System.Drawing.Size(95, 13)
        Me.LabelControl37.TabIndex = 51
        Me.LabelControl37.Text = "สถานภาพสมรส"
        '
        'RdoMSTATUS
        '
        Me.RdoMSTATUS.Location = New System.Drawing.Point(110, 8)
        Me.RdoMSTATUS.Name = "RdoMSTATUS"
        Me.RdoMSTATUS.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("1", "โสด"), New DevExpress.XtraEditors.Controls.RadioGroupItem("2", "สมรส"), New DevExpress.XtraEditors.Controls.RadioGroupItem("3", "หม้าย")})
        Me.RdoMSTATUS.Size = New System.Drawing.Size(250, 26)
        Me.RdoMSTATUS.TabIndex = 52
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(370, 14)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(85, 13)
        Me.LabelControl8.TabIndex = 53
        Me.LabelControl8.Text = "เงินได้คู่สมรส"
        '
        'RdoMFLAG
        '
        Me.RdoMFLAG.Location = New System.Drawing.Point(460, 8)
        Me.RdoMFLAG.Name = "RdoMFLAG"
        Me.RdoMFLAG.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("0", "ไม่มีเงินได้"), New DevExpress.XtraEditors.Controls.RadioGroupItem("1", "มีเงินได้")})
        Me.RdoMFLAG.Size = New System.Drawing.Size(270, 26)
        Me.RdoMFLAG.TabIndex = 54
        '
        'LabelControl35
        '
        Me.LabelControl35.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl35.Appearance.Options.UseFont = True
        Me.LabelControl35.Location = New System.Drawing.Point(10, 44)
        Me.LabelControl35.Name = "LabelControl35"
        Me.LabelControl35.Size = New System.Drawing.Size(200, 16)
        Me.LabelControl35.TabIndex = 55
        Me.LabelControl35.Text = "ค่าลดหย่อน (บาท)"
        '
        'LabelControl9
        '
        Me.LabelControl9.Location = New System.Drawing.Point(10, 69)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(140, 13)
        Me.LabelControl9.TabIndex = 56
        Me.LabelControl9.Text = "บุตรศึกษา (คน)"
        '
        'TbxED_CHD
        '
        Me.TbxED_CHD.EnterMoveNextControl = True
        Me.TbxED_CHD.Location = New System.Drawing.Point(155, 66)
        Me.TbxED_CHD.Name = "TbxED_CHD"
        Me.TbxED_CHD.Size = New System.Drawing.Size(90, 20)
        Me.TbxED_CHD.TabIndex = 57
        '
        'LabelControl10
        '
        Me.LabelControl10.Location = New System.Drawing.Point(10, 93)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(140, 13)
        Me.LabelControl10.TabIndex = 58
        Me.LabelControl10.Text = "บุตรไม่ศึกษา (คน)"
        '
        'TbxND_CHD
        '
        Me.TbxND_CHD.EnterMoveNextControl = True
        Me.TbxND_CHD.Location = New System.Drawing.Point(155, 90)
        Me.TbxND_CHD.Name = "TbxND_CHD"
        Me.TbxND_CHD.Size = New System.Drawing.Size(90, 20)
        Me.TbxND_CHD.TabIndex = 59
        '
        'LabelControl11
        '
        Me.LabelControl11.Location = New System.Drawing.Point(10, 117)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(140, 13)
        Me.LabelControl11.TabIndex = 60
        Me.LabelControl11.Text = "เบี้ยประกันชีวิต"
        '
        'TbxINSUR_I
        '
        Me.TbxINSUR_I.EnterMoveNextControl = True
        Me.TbxINSUR_I.Location = New System.Drawing.Point(155, 114)
        Me.TbxINSUR_I.Name = "TbxINSUR_I"
        Me.TbxINSUR_I.Size = New System.Drawing.Size(90, 20)
        Me.TbxINSUR_I.TabIndex = 61
        '
        'LabelControl12
        '
        Me.LabelControl12.Location = New System.Drawing.Point(10, 141)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(140, 13)
        Me.LabelControl12.TabIndex = 62
        Me.LabelControl12.Text = "เบี้ยประกันชีวิตคู่สมรส"
        '
        'TbxINSUR_M
        '
        Me.TbxINSUR_M.EnterMoveNextControl = True
        Me.TbxINSUR_M.Location = New System.Drawing.Point(155, 138)
        Me.TbxINSUR_M.Name = "TbxINSUR_M"
        Me.TbxINSUR_M.Size = New System.Drawing.Size(90, 20)
        Me.TbxINSUR_M.TabIndex = 63
        '
        'LabelControl17
        '
        Me.LabelControl17.Location = New System.Drawing.Point(10, 165)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(140, 13)
        Me.LabelControl17.TabIndex = 64
        Me.LabelControl17.Text = "ประกันสุขภาพบิดามารดา"
        '
        'TbxHEALTH_AMT
        '
        Me.TbxHEALTH_AMT.EnterMoveNextControl = True
        Me.TbxHEALTH_AMT.Location = New System.Drawing.Point(155, 162)
        Me.TbxHEALTH_AMT.Name = "TbxHEALTH_AMT"
        Me.TbxHEALTH_AMT.Size = New System.Drawing.Size(90, 20)
        Me.TbxHEALTH_AMT.TabIndex = 65
        '
        'LabelControl13
        '
        Me.LabelControl13.Location = New System.Drawing.Point(10, 189)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(140, 13)
        Me.LabelControl13.TabIndex = 66
        Me.LabelControl13.Text = "เงินบริจาค"
        '
        'TbxDONATION
        '
        Me.TbxDONATION.EnterMoveNextControl = True
        Me.TbxDONATION.Location = New System.Drawing.Point(155, 186)
        Me.TbxDONATION.Name = "TbxDONATION"
        Me.TbxDONATION.Size = New System.Drawing.Size(90, 20)
        Me.TbxDONATION.TabIndex = 67
        '
        'LabelControl20
        '
        Me.LabelControl20.Location = New System.Drawing.Point(10, 213)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(140, 13)
        Me.LabelControl20.TabIndex = 68
        Me.LabelControl20.Text = "SPORT_AMT"
        '
        'TbxSPORT_AMT
        '
        Me.TbxSPORT_AMT.EnterMoveNextControl = True
        Me.TbxSPORT_AMT.Location = New System.Drawing.Point(155, 210)
        Me.TbxSPORT_AMT.Name = "TbxSPORT_AMT"
        Me.TbxSPORT_AMT.Size = New System.Drawing.Size(90, 20)
        Me.TbxSPORT_AMT.TabIndex = 69
        '
        'LabelControl14
        '
        Me.LabelControl14.Location = New System.Drawing.Point(10, 237)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(140, 13)
        Me.LabelControl14.TabIndex = 70
        Me.LabelControl14.Text = "ดอกเบี้ยเงินกู้ที่อยู่อาศัย"
        '
        'TbxLOAN
        '
        Me.TbxLOAN.EnterMoveNextControl = True
        Me.TbxLOAN.Location = New System.Drawing.Point(155, 234)
        Me.TbxLOAN.Name = "TbxLOAN"
        Me.TbxLOAN.Size = New System.Drawing.Size(90, 20)
        Me.TbxLOAN.TabIndex = 71
        '
        'LabelControl15
        '
        Me.LabelControl15.Location = New System.Drawing.Point(10, 261)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(140, 13)
        Me.LabelControl15.TabIndex = 72
        Me.LabelControl15.Text = "กองทุนสำรองเลี้ยงชีพ"
        '
        'TbxFUND
        '
        Me.TbxFUND.EnterMoveNextControl = True
        Me.TbxFUND.Location = New System.Drawing.Point(155, 258)
        Me.TbxFUND.Name = "TbxFUND"
        Me.TbxFUND.Size = New System.Drawing.Size(90, 20)
        Me.TbxFUND.TabIndex = 73
        '
        'LabelControl16
        '
        Me.LabelControl16.Location = New System.Drawing.Point(10, 285)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(140, 13)
        Me.LabelControl16.TabIndex = 74
        Me.LabelControl16.Text = "SW_AMT"
        '
        'TbxSW_AMT
        '
        Me.TbxSW_AMT.EnterMoveNextControl = True
        Me.TbxSW_AMT.Location = New System.Drawing.Point(155, 282)
        Me.TbxSW_AMT.Name = "TbxSW_AMT"
        Me.TbxSW_AMT.Size = New System.Drawing.Size(90, 20)
        Me.TbxSW_AMT.TabIndex = 75
        '
        'LabelControl53
        '
        Me.LabelControl53.Location = New System.Drawing.Point(265, 69)
        Me.LabelControl53.Name = "LabelControl53"
        Me.LabelControl53.Size = New System.Drawing.Size(130, 13)
        Me.LabelControl53.TabIndex = 76
        Me.LabelControl53.Text = "ค่าอุปการะผู้พิการ"
        '
        'TbxDisb
        '
        Me.TbxDisb.EnterMoveNextControl = True
        Me.TbxDisb.Location = New System.Drawing.Point(400, 66)
        Me.TbxDisb.Name = "TbxDisb"
        Me.TbxDisb.Size = New System.Drawing.Size(90, 20)
        Me.TbxDisb.TabIndex = 77
        '
        'LabelControl52
        '
        Me.LabelControl52.Location = New System.Drawing.Point(265, 93)
        Me.LabelControl52.Name = "LabelControl52"
        Me.LabelControl52.Size = New System.Drawing.Size(130, 13)
        Me.LabelControl52.TabIndex = 78
        Me.LabelControl52.Text = "LTF"
        '
        'TbxLTF
        '
        Me.TbxLTF.EnterMoveNextControl = True
        Me.TbxLTF.Location = New System.Drawing.Point(400, 90)
        Me.TbxLTF.Name = "TbxLTF"
        Me.TbxLTF.Size = New System.Drawing.Size(90, 20)
        Me.TbxLTF.TabIndex = 79
        '
        'LabelControl51
        '
        Me.LabelControl51.Location = New System.Drawing.Point(265, 117)
        Me.LabelControl51.Name = "LabelControl51"
        Me.LabelControl51.Size = New System.Drawing.Size(130, 13)
        Me.LabelControl51.TabIndex = 80
        Me.LabelControl51.Text = "RMF"
        '
        'TbxRMF
        '
        Me.TbxRMF.EnterMoveNextControl = True
        Me.TbxRMF.Location = New System.Drawing.Point(400, 114)
        Me.TbxRMF.Name = "TbxRMF"
        Me.TbxRMF.Size = New System.Drawing.Size(90, 20)
        Me.TbxRMF.TabIndex = 81
        '
        'LabelControl36
        '
        Me.LabelControl36.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl36.Appearance.Options.UseFont = True
        Me.LabelControl36.Location = New System.Drawing.Point(265, 142)
        Me.LabelControl36.Name = "LabelControl36"
        Me.LabelControl36.Size = New System.Drawing.Size(230, 16)
        Me.LabelControl36.TabIndex = 82
        Me.LabelControl36.Text = "เลขประจำตัวบิดามารดา (ประกันสุขภาพ)"
        '
        'LabelControl31
        '
        Me.LabelControl31.Location = New System.Drawing.Point(265, 167)
        Me.LabelControl31.Name = "LabelControl31"
        Me.LabelControl31.Size = New System.Drawing.Size(130, 13)
        Me.LabelControl31.TabIndex = 83
        Me.LabelControl31.Text = "บิดา"
        '
        'TbxPIN_FATHER2
        '
        Me.TbxPIN_FATHER2.EnterMoveNextControl = True
        Me.TbxPIN_FATHER2.Location = New System.Drawing.Point(400, 164)
        Me.TbxPIN_FATHER2.Name = "TbxPIN_FATHER2"
        Me.TbxPIN_FATHER2.Properties.MaxLength = 13
        Me.TbxPIN_FATHER2.Size = New System.Drawing.Size(90, 20)
        Me.TbxPIN_FATHER2.TabIndex = 84
        '
        'LabelControl32
        '
        Me.LabelControl32.Location = New System.Drawing.Point(265, 191)
        Me.LabelControl32.Name = "LabelControl32"
        Me.LabelControl32.Size = New System.Drawing.Size(130, 13)
        Me.LabelControl32.TabIndex = 85
        Me.LabelControl32.Text = "มารดา"
        '
        'TbxPIN_MOTHER2
        '
        Me.TbxPIN_MOTHER2.EnterMoveNextControl = True
        Me.TbxPIN_MOTHER2.Location = New System.Drawing.Point(400, 188)
        Me.TbxPIN_MOTHER2.Name = "TbxPIN_MOTHER2"
        Me.TbxPIN_MOTHER2.Properties.MaxLength = 13
        Me.TbxPIN_MOTHER2.Size = New System.Drawing.Size(90, 20)
        Me.TbxPIN_MOTHER2.TabIndex = 86
        '
        'LabelControl33
        '
        Me.LabelControl33.Location = New System.Drawing.Point(265, 215)
        Me.LabelControl33.Name = "LabelControl33"
        Me.LabelControl33.Size = New System.Drawing.Size(130, 13)
        Me.LabelControl33.TabIndex = 87
        Me.LabelControl33.Text = "บิดาคู่สมรส"
        '
        'TbxPIN_FATHER_M2
        '
        Me.TbxPIN_FATHER_M2.EnterMoveNextControl = True
        Me.TbxPIN_FATHER_M2.Location = New System.Drawing.Point(400, 212)
        Me.TbxPIN_FATHER_M2.Name = "TbxPIN_FATHER_M2"
        Me.TbxPIN_FATHER_M2.Properties.MaxLength = 13
        Me.TbxPIN_FATHER_M2.Size = New System.Drawing.Size(90, 20)
        Me.TbxPIN_FATHER_M2.TabIndex = 88
        '
        'LabelControl34
        '
        Me.LabelControl34.Location = New System.Drawing.Point(265, 239)
        Me.LabelControl34.Name = "LabelControl34"
        Me.LabelControl34.Size = New System.Drawing.Size(130, 13)
        Me.LabelControl34.TabIndex = 89
        Me.LabelControl34.Text = "มารดาคู่สมรส"
        '
        'TbxPIN_MOTHER_M2
        '
        Me.TbxPIN_MOTHER_M2.EnterMoveNextControl = True
        Me.TbxPIN_MOTHER_M2.Location = New System.Drawing.Point(400, 236)
        Me.TbxPIN_MOTHER_M2.Name = "TbxPIN_MOTHER_M2"
        Me.TbxPIN_MOTHER_M2.Properties.MaxLength = 13
        Me.TbxPIN_MOTHER_M2.Size = New System.Drawing.Size(90, 20)
        Me.TbxPIN_MOTHER_M2.TabIndex = 90
        '
        'LabelControl38
        '
        Me.LabelControl38.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl38.Appearance.Options.UseFont = True
        Me.LabelControl38.Location = New System.Drawing.Point(505, 44)
        Me.LabelControl38.Name = "LabelControl38"
        Me.LabelControl38.Size = New System.Drawing.Size(200, 16)
        Me.LabelControl38.TabIndex = 91
        Me.LabelControl38.Text = "เลขประจำตัวบุตร"
        '
        'LabelControl54
        '
        Me.LabelControl54.Location = New System.Drawing.Point(505, 69)
        Me.LabelControl54.Name = "LabelControl54"
        Me.LabelControl54.Size = New System.Drawing.Size(100, 13)
        Me.LabelControl54.TabIndex = 92
        Me.LabelControl54.Text = "บุตรศึกษา 1"
        '
        'TbxPinED1
        '
        Me.TbxPinED1.EnterMoveNextControl = True
        Me.TbxPinED1.Location = New System.Drawing.Point(610, 66)
        Me.TbxPinED1.Name = "TbxPinED1"
        Me.TbxPinED1.Properties.MaxLength = 13
        Me.TbxPinED1.Size = New System.Drawing.Size(120, 20)
        Me.TbxPinED1.TabIndex = 93
        '
        'LabelControl55
        '
        Me.LabelControl55.Location = New System.Drawing.Point(505, 93)
        Me.LabelControl55.Name = "LabelControl55"
        Me.LabelControl55.Size = New System.Drawing.Size(100, 13)
        Me.LabelControl55.TabIndex = 94
        Me.LabelControl55.Text = "บุตรศึกษา 2"
        '
        'TbxPinED2
        '
        Me.TbxPinED2.EnterMoveNextControl = True
        Me.TbxPinED2.Location = New System.Drawing.Point(610, 90)
        Me.TbxPinED2.Name = "TbxPinED2"
        Me.TbxPinED2.Properties.MaxLength = 13
        Me.TbxPinED2.Size = New System.Drawing.Size(120, 20)
        Me.TbxPinED2.TabIndex = 95
        '
        'LabelControl56
        '
        Me.LabelControl56.Location = New System.Drawing.Point(505, 117)
        Me.LabelControl56.Name = "LabelControl56"
        Me.LabelControl56.Size = New System.Drawing.Size(100, 13)
        Me.LabelControl56.TabIndex = 96
        Me.LabelControl56.Text = "บุตรศึกษา 3"
        '
        'TbxPinED3
        '
        Me.TbxPinED3.EnterMoveNextControl = True
        Me.TbxPinED3.Location = New System.Drawing.Point(610, 114)
        Me.TbxPinED3.Name = "TbxPinED3"
        Me.TbxPinED3.Properties.MaxLength = 13
        Me.TbxPinED3.Size = New System.Drawing.Size(120, 20)
        Me.TbxPinED3.TabIndex = 97
        '
        'LabelControl57
        '
        Me.LabelControl57.Location = New System.Drawing.Point(505, 141)
        Me.LabelControl57.Name = "LabelControl57"
        Me.LabelControl57.Size = New System.Drawing.Size(100, 13)
        Me.LabelControl57.TabIndex = 98
        Me.LabelControl57.Text = "บุตรไม่ศึกษา 1"
        '
        'TbxPinNED1
        '
        Me.TbxPinNED1.EnterMoveNextControl = True
        Me.TbxPinNED1.Location = New System.Drawing.Point(610, 138)
        Me.TbxPinNED1.Name = "TbxPinNED1"
        Me.TbxPinNED1.Properties.MaxLength = 13
        Me.TbxPinNED1.Size = New System.Drawing.Size(120, 20)
        Me.TbxPinNED1.TabIndex = 99
        '
        'LabelControl58
        '
        Me.LabelControl58.Location = New System.Drawing.Point(505, 165)
        Me.LabelControl58.Name = "LabelControl58"
        Me.LabelControl58.Size = New System.Drawing.Size(100, 13)
        Me.LabelControl58.TabIndex = 100
        Me.LabelControl58.Text = "บุตรไม่ศึกษา 2"
        '
        'TbxPinNED2
        '
        Me.TbxPinNED2.EnterMoveNextControl = True
        Me.TbxPinNED2.Location = New System.Drawing.Point(610, 162)
        Me.TbxPinNED2.Name = "TbxPinNED2"
        Me.TbxPinNED2.Properties.MaxLength = 13
        Me.TbxPinNED2.Size = New System.Drawing.Size(120, 20)
        Me.TbxPinNED2.TabIndex = 101
        '
        'LabelControl59
        '
        Me.LabelControl59.Location = New System.Drawing.Point(505, 189)
        Me.LabelControl59.Name = "LabelControl59"
        Me.LabelControl59.Size = New System.Drawing.Size(100, 13)
        Me.LabelControl59.TabIndex = 102
        Me.LabelControl59.Text = "บุตรไม่ศึกษา 3"
        '
        'TbxPinNED3
        '
        Me.TbxPinNED3.EnterMoveNextControl = True
        Me.TbxPinNED3.Location = New System.Drawing.Point(610, 186)
        Me.TbxPinNED3.Name = "TbxPinNED3"
        Me.TbxPinNED3.Properties.MaxLength = 13
        Me.TbxPinNED3.Size = New System.Drawing.Size(120, 20)
        Me.TbxPinNED3.TabIndex = 103
        '
        'PanelControl5
        '
        Me.PanelControl5.Controls.Add(Me.BtnSave)
        Me.PanelControl5.Controls.Add(Me.BtnClear)
        Me.PanelControl5.Controls.Add(Me.LabelControl5)
        Me.PanelControl5.Controls.Add(Me.TbxUpdateUser)
        Me.PanelControl5.Controls.Add(Me.LabelControl6)
        Me.PanelControl5.Controls.Add(Me.TbxUpdateTime)
        Me.PanelControl5.Location = New System.Drawing.Point(5, 482)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(750, 56)
        Me.PanelControl5.TabIndex = 104
        '
        'BtnSave
        '
        Me.BtnSave.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BtnSave.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.BtnSave.Appearance.Options.UseFont = True
        Me.BtnSave.Appearance.Options.UseForeColor = True
        Me.BtnSave.Location = New System.Drawing.Point(10, 8)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(100, 40)
        Me.BtnSave.TabIndex = 105
        Me.BtnSave.Text = "SAVE"
        '
        'BtnClear
        '
        Me.BtnClear.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BtnClear.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.BtnClear.Appearance.Options.UseFont = True
        Me.BtnClear.Appearance.Options.UseForeColor = True
        Me.BtnClear.Location = New System.Drawing.Point(120, 8)
        Me.BtnClear.Name = "BtnClear"
        Me.BtnClear.Size = New System.Drawing.Size(100, 40)
        Me.BtnClear.TabIndex = 106
        Me.BtnClear.Text = "CLEAR"
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(300, 21)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(60, 13)
        Me.LabelControl5.TabIndex = 107
        Me.LabelControl5.Text = "ผู้บันทึก"
        '
        'TbxUpdateUser
        '
        Me.TbxUpdateUser.Location = New System.Drawing.Point(365, 18)
        Me.TbxUpdateUser.Name = "TbxUpdateUser"
        Me.TbxUpdateUser.Properties.ReadOnly = True
        Me.TbxUpdateUser.Size = New System.Drawing.Size(110, 20)
        Me.TbxUpdateUser.TabIndex = 108
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(495, 21)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(70, 13)
        Me.LabelControl6.TabIndex = 109
        Me.LabelControl6.Text = "เวลาบันทึก"
        '
        'TbxUpdateTime
        '
        Me.TbxUpdateTime.Location = New System.Drawing.Point(570, 18)
        Me.TbxUpdateTime.Name = "TbxUpdateTime"
        Me.TbxUpdateTime.Properties.ReadOnly = True
        Me.TbxUpdateTime.Size = New System.Drawing.Size(160, 20)
        Me.TbxUpdateTime.TabIndex = 110
        '
        'sqlconn
        '
        Me.sqlconn.FireInfoMessageEventOnUserErrors = False
        '
        'PRP01
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(760, 544)
        Me.Controls.Add(Me.GroupControl1)
        Me.Name = "PRP01"
        Me.Text = "PRP01"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.TbxYEAR.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPNAME.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxNUMBER.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxGPOSITION.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxTAX_ID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxGCODE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxGNAME.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage1.PerformLayout()
        CType(Me.TbxM_ID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxM_TAXCODE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RdoM_FNAME.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxM_MNAME.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxM_LNAME.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxM_YEAR.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxM_AMPHUR.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxM_PROVINCE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMA_AMPHUR.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMA_PROVINCE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkCANCEL_FLAG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCANCEL_DATE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPIN_FATHER.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPIN_MOTHER.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPIN_FATHER_M.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPIN_MOTHER_M.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        Me.XtraTabPage2.PerformLayout()
        CType(Me.RdoMSTATUS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RdoMFLAG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxED_CHD.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxND_CHD.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxINSUR_I.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxINSUR_M.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxHEALTH_AMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDONATION.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxSPORT_AMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxLOAN.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxFUND.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxSW_AMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDisb.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxLTF.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxRMF.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPIN_FATHER2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPIN_MOTHER2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPIN_FATHER_M2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPIN_MOTHER_M2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPinED1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPinED2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPinED3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPinNED1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPinNED2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPinNED3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        Me.PanelControl5.PerformLayout()
        CType(Me.TbxUpdateUser.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxUpdateTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
