<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BCR03_LOCK
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl()
        Me.chkSRI = New DevExpress.XtraEditors.CheckEdit()
        Me.GroupControl7 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.CboSRTime = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.tbxUPDATE_DATE_SRI = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.tbxUSER_ID_SRI = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.BtnUnlockSRI = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnLockSRI = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.chkNN = New DevExpress.XtraEditors.CheckEdit()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.CboNVTime = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.tbxUPDATE_DATE_NN = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.tbxUSER_ID_NN = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.BtnUnlockNN = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnLockNN = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.chkWG = New DevExpress.XtraEditors.CheckEdit()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.CboWGTime = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.tbxUPDATE_DATE_WG = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl34 = New DevExpress.XtraEditors.LabelControl()
        Me.tbxUSER_ID_WG = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl35 = New DevExpress.XtraEditors.LabelControl()
        Me.BtnUnlockWG = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnLockWG = New DevExpress.XtraEditors.SimpleButton()
        Me.sqlconn = New System.Data.SqlClient.SqlConnection()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
        CType(Me.chkSRI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl7.SuspendLayout()
        CType(Me.CboSRTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxUPDATE_DATE_SRI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxUSER_ID_SRI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.chkNN.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.CboNVTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxUPDATE_DATE_NN.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxUSER_ID_NN.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.chkWG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.CboWGTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxUPDATE_DATE_WG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxUSER_ID_WG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("EucrosiaUPC", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.Controls.Add(Me.GroupControl6)
        Me.GroupControl1.Controls.Add(Me.GroupControl2)
        Me.GroupControl1.Controls.Add(Me.GroupControl4)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(901, 256)
        Me.GroupControl1.TabIndex = 1
        Me.GroupControl1.Text = "[BCR03_EDIT]  EDIT ATTENDANCE"
        '
        'GroupControl6
        '
        Me.GroupControl6.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl6.AppearanceCaption.Options.UseFont = True
        Me.GroupControl6.Controls.Add(Me.chkSRI)
        Me.GroupControl6.Controls.Add(Me.GroupControl7)
        Me.GroupControl6.Controls.Add(Me.BtnUnlockSRI)
        Me.GroupControl6.Controls.Add(Me.BtnLockSRI)
        Me.GroupControl6.Location = New System.Drawing.Point(604, 43)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(295, 204)
        Me.GroupControl6.TabIndex = 54
        Me.GroupControl6.Text = "Sriracha"
        '
        'chkSRI
        '
        Me.chkSRI.Location = New System.Drawing.Point(114, 25)
        Me.chkSRI.Name = "chkSRI"
        Me.chkSRI.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSRI.Properties.Appearance.Options.UseFont = True
        Me.chkSRI.Properties.Caption = "LOCK"
        Me.chkSRI.Size = New System.Drawing.Size(75, 21)
        Me.chkSRI.TabIndex = 48
        '
        'GroupControl7
        '
        Me.GroupControl7.Controls.Add(Me.LabelControl9)
        Me.GroupControl7.Controls.Add(Me.LabelControl10)
        Me.GroupControl7.Controls.Add(Me.CboSRTime)
        Me.GroupControl7.Controls.Add(Me.tbxUPDATE_DATE_SRI)
        Me.GroupControl7.Controls.Add(Me.LabelControl3)
        Me.GroupControl7.Controls.Add(Me.tbxUSER_ID_SRI)
        Me.GroupControl7.Controls.Add(Me.LabelControl4)
        Me.GroupControl7.Location = New System.Drawing.Point(18, 48)
        Me.GroupControl7.Name = "GroupControl7"
        Me.GroupControl7.ShowCaption = False
        Me.GroupControl7.Size = New System.Drawing.Size(266, 98)
        Me.GroupControl7.TabIndex = 30
        Me.GroupControl7.Text = "GroupControl7"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Appearance.Options.UseTextOptions = True
        Me.LabelControl9.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl9.Location = New System.Drawing.Point(169, 70)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(29, 16)
        Me.LabelControl9.TabIndex = 35
        Me.LabelControl9.Text = "mins"
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Appearance.Options.UseTextOptions = True
        Me.LabelControl10.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl10.Location = New System.Drawing.Point(9, 70)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(89, 16)
        Me.LabelControl10.TabIndex = 34
        Me.LabelControl10.Text = "Auto Lock in :"
        '
        'CboSRTime
        '
        Me.CboSRTime.EditValue = "0"
        Me.CboSRTime.EnterMoveNextControl = True
        Me.CboSRTime.Location = New System.Drawing.Point(100, 67)
        Me.CboSRTime.Name = "CboSRTime"
        Me.CboSRTime.Properties.Appearance.BackColor = System.Drawing.Color.Azure
        Me.CboSRTime.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CboSRTime.Properties.Appearance.Options.UseBackColor = True
        Me.CboSRTime.Properties.Appearance.Options.UseFont = True
        Me.CboSRTime.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CboSRTime.Properties.Items.AddRange(New Object() {"5", "10", "15", "30", "45", "60", "120", "180", "240"})
        Me.CboSRTime.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CboSRTime.Size = New System.Drawing.Size(62, 22)
        Me.CboSRTime.TabIndex = 33
        '
        'tbxUPDATE_DATE_SRI
        '
        Me.tbxUPDATE_DATE_SRI.Enabled = False
        Me.tbxUPDATE_DATE_SRI.Location = New System.Drawing.Point(98, 37)
        Me.tbxUPDATE_DATE_SRI.Name = "tbxUPDATE_DATE_SRI"
        Me.tbxUPDATE_DATE_SRI.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxUPDATE_DATE_SRI.Properties.Appearance.Options.UseFont = True
        Me.tbxUPDATE_DATE_SRI.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.tbxUPDATE_DATE_SRI.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxUPDATE_DATE_SRI.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tbxUPDATE_DATE_SRI.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.tbxUPDATE_DATE_SRI.Properties.AppearanceDisabled.Options.UseFont = True
        Me.tbxUPDATE_DATE_SRI.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.tbxUPDATE_DATE_SRI.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.tbxUPDATE_DATE_SRI.Size = New System.Drawing.Size(107, 24)
        Me.tbxUPDATE_DATE_SRI.TabIndex = 16
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseTextOptions = True
        Me.LabelControl3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl3.Location = New System.Drawing.Point(11, 38)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(81, 16)
        Me.LabelControl3.TabIndex = 15
        Me.LabelControl3.Text = "Updated at :"
        '
        'tbxUSER_ID_SRI
        '
        Me.tbxUSER_ID_SRI.Enabled = False
        Me.tbxUSER_ID_SRI.Location = New System.Drawing.Point(98, 8)
        Me.tbxUSER_ID_SRI.Name = "tbxUSER_ID_SRI"
        Me.tbxUSER_ID_SRI.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxUSER_ID_SRI.Properties.Appearance.Options.UseFont = True
        Me.tbxUSER_ID_SRI.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.tbxUSER_ID_SRI.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxUSER_ID_SRI.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tbxUSER_ID_SRI.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.tbxUSER_ID_SRI.Properties.AppearanceDisabled.Options.UseFont = True
        Me.tbxUSER_ID_SRI.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.tbxUSER_ID_SRI.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.tbxUSER_ID_SRI.Size = New System.Drawing.Size(107, 24)
        Me.tbxUSER_ID_SRI.TabIndex = 14
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseTextOptions = True
        Me.LabelControl4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl4.Location = New System.Drawing.Point(36, 13)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(56, 16)
        Me.LabelControl4.TabIndex = 13
        Me.LabelControl4.Text = "User ID :"
        '
        'BtnUnlockSRI
        '
        Me.BtnUnlockSRI.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BtnUnlockSRI.Appearance.Options.UseFont = True
        Me.BtnUnlockSRI.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.BtnUnlockSRI.Location = New System.Drawing.Point(154, 152)
        Me.BtnUnlockSRI.Name = "BtnUnlockSRI"
        Me.BtnUnlockSRI.Size = New System.Drawing.Size(130, 42)
        Me.BtnUnlockSRI.TabIndex = 46
        Me.BtnUnlockSRI.Text = "Unlock"
        '
        'BtnLockSRI
        '
        Me.BtnLockSRI.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BtnLockSRI.Appearance.Options.UseFont = True
        Me.BtnLockSRI.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.BtnLockSRI.Location = New System.Drawing.Point(18, 152)
        Me.BtnLockSRI.Name = "BtnLockSRI"
        Me.BtnLockSRI.Size = New System.Drawing.Size(130, 42)
        Me.BtnLockSRI.TabIndex = 45
        Me.BtnLockSRI.Text = "Lock"
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.Controls.Add(Me.chkNN)
        Me.GroupControl2.Controls.Add(Me.GroupControl3)
        Me.GroupControl2.Controls.Add(Me.BtnUnlockNN)
        Me.GroupControl2.Controls.Add(Me.BtnLockNN)
        Me.GroupControl2.Location = New System.Drawing.Point(306, 43)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(295, 204)
        Me.GroupControl2.TabIndex = 53
        Me.GroupControl2.Text = "Navanakorn"
        '
        'chkNN
        '
        Me.chkNN.Location = New System.Drawing.Point(114, 25)
        Me.chkNN.Name = "chkNN"
        Me.chkNN.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkNN.Properties.Appearance.Options.UseFont = True
        Me.chkNN.Properties.Caption = "LOCK"
        Me.chkNN.Size = New System.Drawing.Size(75, 21)
        Me.chkNN.TabIndex = 48
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.LabelControl7)
        Me.GroupControl3.Controls.Add(Me.LabelControl8)
        Me.GroupControl3.Controls.Add(Me.CboNVTime)
        Me.GroupControl3.Controls.Add(Me.tbxUPDATE_DATE_NN)
        Me.GroupControl3.Controls.Add(Me.LabelControl1)
        Me.GroupControl3.Controls.Add(Me.tbxUSER_ID_NN)
        Me.GroupControl3.Controls.Add(Me.LabelControl2)
        Me.GroupControl3.Location = New System.Drawing.Point(18, 48)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.ShowCaption = False
        Me.GroupControl3.Size = New System.Drawing.Size(266, 98)
        Me.GroupControl3.TabIndex = 30
        Me.GroupControl3.Text = "GroupControl3"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Appearance.Options.UseTextOptions = True
        Me.LabelControl7.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl7.Location = New System.Drawing.Point(169, 70)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(29, 16)
        Me.LabelControl7.TabIndex = 35
        Me.LabelControl7.Text = "mins"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Appearance.Options.UseTextOptions = True
        Me.LabelControl8.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl8.Location = New System.Drawing.Point(9, 70)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(89, 16)
        Me.LabelControl8.TabIndex = 34
        Me.LabelControl8.Text = "Auto Lock in :"
        '
        'CboNVTime
        '
        Me.CboNVTime.EditValue = "0"
        Me.CboNVTime.EnterMoveNextControl = True
        Me.CboNVTime.Location = New System.Drawing.Point(100, 67)
        Me.CboNVTime.Name = "CboNVTime"
        Me.CboNVTime.Properties.Appearance.BackColor = System.Drawing.Color.Azure
        Me.CboNVTime.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CboNVTime.Properties.Appearance.Options.UseBackColor = True
        Me.CboNVTime.Properties.Appearance.Options.UseFont = True
        Me.CboNVTime.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CboNVTime.Properties.Items.AddRange(New Object() {"5", "10", "15", "30", "45", "60", "120", "180", "240"})
        Me.CboNVTime.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CboNVTime.Size = New System.Drawing.Size(62, 22)
        Me.CboNVTime.TabIndex = 33
        '
        'tbxUPDATE_DATE_NN
        '
        Me.tbxUPDATE_DATE_NN.Enabled = False
        Me.tbxUPDATE_DATE_NN.Location = New System.Drawing.Point(98, 37)
        Me.tbxUPDATE_DATE_NN.Name = "tbxUPDATE_DATE_NN"
        Me.tbxUPDATE_DATE_NN.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxUPDATE_DATE_NN.Properties.Appearance.Options.UseFont = True
        Me.tbxUPDATE_DATE_NN.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.tbxUPDATE_DATE_NN.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxUPDATE_DATE_NN.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tbxUPDATE_DATE_NN.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.tbxUPDATE_DATE_NN.Properties.AppearanceDisabled.Options.UseFont = True
        Me.tbxUPDATE_DATE_NN.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.tbxUPDATE_DATE_NN.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.tbxUPDATE_DATE_NN.Size = New System.Drawing.Size(107, 24)
        Me.tbxUPDATE_DATE_NN.TabIndex = 16
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseTextOptions = True
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl1.Location = New System.Drawing.Point(11, 38)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(81, 16)
        Me.LabelControl1.TabIndex = 15
        Me.LabelControl1.Text = "Updated at :"
        '
        'tbxUSER_ID_NN
        '
        Me.tbxUSER_ID_NN.Enabled = False
        Me.tbxUSER_ID_NN.Location = New System.Drawing.Point(98, 8)
        Me.tbxUSER_ID_NN.Name = "tbxUSER_ID_NN"
        Me.tbxUSER_ID_NN.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxUSER_ID_NN.Properties.Appearance.Options.UseFont = True
        Me.tbxUSER_ID_NN.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.tbxUSER_ID_NN.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxUSER_ID_NN.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tbxUSER_ID_NN.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.tbxUSER_ID_NN.Properties.AppearanceDisabled.Options.UseFont = True
        Me.tbxUSER_ID_NN.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.tbxUSER_ID_NN.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.tbxUSER_ID_NN.Size = New System.Drawing.Size(107, 24)
        Me.tbxUSER_ID_NN.TabIndex = 14
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseTextOptions = True
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl2.Location = New System.Drawing.Point(36, 13)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(56, 16)
        Me.LabelControl2.TabIndex = 13
        Me.LabelControl2.Text = "User ID :"
        '
        'BtnUnlockNN
        '
        Me.BtnUnlockNN.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BtnUnlockNN.Appearance.Options.UseFont = True
        Me.BtnUnlockNN.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.BtnUnlockNN.Location = New System.Drawing.Point(154, 152)
        Me.BtnUnlockNN.Name = "BtnUnlockNN"
        Me.BtnUnlockNN.Size = New System.Drawing.Size(130, 42)
        Me.BtnUnlockNN.TabIndex = 46
        Me.BtnUnlockNN.Text = "Unlock"
        '
        'BtnLockNN
        '
        Me.BtnLockNN.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BtnLockNN.Appearance.Options.UseFont = True
        Me.BtnLockNN.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.BtnLockNN.Location = New System.Drawing.Point(18, 152)
        Me.BtnLockNN.Name = "BtnLockNN"
        Me.BtnLockNN.Size = New System.Drawing.Size(130, 42)
        Me.BtnLockNN.TabIndex = 45
        Me.BtnLockNN.Text = "Lock"
        '
        'GroupControl4
        '
        Me.GroupControl4.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl4.AppearanceCaption.Options.UseFont = True
        Me.GroupControl4.Controls.Add(Me.chkWG)
        Me.GroupControl4.Controls.Add(Me.GroupControl5)
        Me.GroupControl4.Controls.Add(Me.BtnUnlockWG)
        Me.GroupControl4.Controls.Add(Me.BtnLockWG)
        Me.GroupControl4.Location = New System.Drawing.Point(5, 43)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(295, 204)
        Me.GroupControl4.TabIndex = 52
        Me.GroupControl4.Text = "Wellgrow"
        '
        'chkWG
        '
        Me.chkWG.Location = New System.Drawing.Point(114, 25)
        Me.chkWG.Name = "chkWG"
        Me.chkWG.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkWG.Properties.Appearance.Options.UseFont = True
        Me.chkWG.Properties.Caption = "LOCK"
        Me.chkWG.Size = New System.Drawing.Size(75, 21)
        Me.chkWG.TabIndex = 47
        '
        'GroupControl5
        '
        Me.GroupControl5.Controls.Add(Me.LabelControl6)
        Me.GroupControl5.Controls.Add(Me.LabelControl5)
        Me.GroupControl5.Controls.Add(Me.CboWGTime)
        Me.GroupControl5.Controls.Add(Me.tbxUPDATE_DATE_WG)
        Me.GroupControl5.Controls.Add(Me.LabelControl34)
        Me.GroupControl5.Controls.Add(Me.tbxUSER_ID_WG)
        Me.GroupControl5.Controls.Add(Me.LabelControl35)
        Me.GroupControl5.Location = New System.Drawing.Point(18, 48)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.ShowCaption = False
        Me.GroupControl5.Size = New System.Drawing.Size(266, 98)
        Me.GroupControl5.TabIndex = 30
        Me.GroupControl5.Text = "GroupControl5"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Appearance.Options.UseTextOptions = True
        Me.LabelControl6.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl6.Location = New System.Drawing.Point(167, 70)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(29, 16)
        Me.LabelControl6.TabIndex = 32
        Me.LabelControl6.Text = "mins"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Appearance.Options.UseTextOptions = True
        Me.LabelControl5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl5.Location = New System.Drawing.Point(7, 70)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(89, 16)
        Me.LabelControl5.TabIndex = 31
        Me.LabelControl5.Text = "Auto Lock in :"
        '
        'CboWGTime
        '
        Me.CboWGTime.EditValue = "0"
        Me.CboWGTime.EnterMoveNextControl = True
        Me.CboWGTime.Location = New System.Drawing.Point(98, 67)
        Me.CboWGTime.Name = "CboWGTime"
        Me.CboWGTime.Properties.Appearance.BackColor = System.Drawing.Color.Azure
        Me.CboWGTime.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CboWGTime.Properties.Appearance.Options.UseBackColor = True
        Me.CboWGTime.Properties.Appearance.Options.UseFont = True
        Me.CboWGTime.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CboWGTime.Properties.Items.AddRange(New Object() {"5", "10", "15", "30", "45", "60", "120", "180", "240"})
        Me.CboWGTime.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CboWGTime.Size = New System.Drawing.Size(62, 22)
        Me.CboWGTime.TabIndex = 30
        '
        'tbxUPDATE_DATE_WG
        '
        Me.tbxUPDATE_DATE_WG.Enabled = False
        Me.tbxUPDATE_DATE_WG.Location = New System.Drawing.Point(98, 37)
        Me.tbxUPDATE_DATE_WG.Name = "tbxUPDATE_DATE_WG"
        Me.tbxUPDATE_DATE_WG.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxUPDATE_DATE_WG.Properties.Appearance.Options.UseFont = True
        Me.tbxUPDATE_DATE_WG.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.tbxUPDATE_DATE_WG.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxUPDATE_DATE_WG.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tbxUPDATE_DATE_WG.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.tbxUPDATE_DATE_WG.Properties.AppearanceDisabled.Options.UseFont = True
        Me.tbxUPDATE_DATE_WG.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.tbxUPDATE_DATE_WG.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.tbxUPDATE_DATE_WG.Size = New System.Drawing.Size(107, 24)
        Me.tbxUPDATE_DATE_WG.TabIndex = 16
        '
        'LabelControl34
        '
        Me.LabelControl34.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl34.Appearance.Options.UseFont = True
        Me.LabelControl34.Appearance.Options.UseTextOptions = True
        Me.LabelControl34.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl34.Location = New System.Drawing.Point(11, 38)
        Me.LabelControl34.Name = "LabelControl34"
        Me.LabelControl34.Size = New System.Drawing.Size(81, 16)
        Me.LabelControl34.TabIndex = 15
        Me.LabelControl34.Text = "Updated at :"
        '
        'tbxUSER_ID_WG
        '
        Me.tbxUSER_ID_WG.Enabled = False
        Me.tbxUSER_ID_WG.Location = New System.Drawing.Point(98, 8)
        Me.tbxUSER_ID_WG.Name = "tbxUSER_ID_WG"
        Me.tbxUSER_ID_WG.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxUSER_ID_WG.Properties.Appearance.Options.UseFont = True
        Me.tbxUSER_ID_WG.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.tbxUSER_ID_WG.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxUSER_ID_WG.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tbxUSER_ID_WG.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.tbxUSER_ID_WG.Properties.AppearanceDisabled.Options.UseFont = True
        Me.tbxUSER_ID_WG.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.tbxUSER_ID_WG.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.tbxUSER_ID_WG.Size = New System.Drawing.Size(107, 24)
        Me.tbxUSER_ID_WG.TabIndex = 14
        '
        'LabelControl35
        '
        Me.LabelControl35.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl35.Appearance.Options.UseFont = True
        Me.LabelControl35.Appearance.Options.UseTextOptions = True
        Me.LabelControl35.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl35.Location = New System.Drawing.Point(36, 13)
        Me.LabelControl35.Name = "LabelControl35"
        Me.LabelControl35.Size = New System.Drawing.Size(56, 16)
        Me.LabelControl35.TabIndex = 13
        Me.LabelControl35.Text = "User ID :"
        '
        'BtnUnlockWG
        '
        Me.BtnUnlockWG.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BtnUnlockWG.Appearance.Options.UseFont = True
        Me.BtnUnlockWG.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.BtnUnlockWG.Location = New System.Drawing.Point(154, 152)
        Me.BtnUnlockWG.Name = "BtnUnlockWG"
        Me.BtnUnlockWG.Size = New System.Drawing.Size(130, 42)
        Me.BtnUnlockWG.TabIndex = 46
        Me.BtnUnlockWG.Text = "Unlock"
        '
        'BtnLockWG
        '
        Me.BtnLockWG.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BtnLockWG.Appearance.Options.UseFont = True
        Me.BtnLockWG.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.BtnLockWG.Location = New System.Drawing.Point(18, 152)
        Me.BtnLockWG.Name = "BtnLockWG"
        Me.BtnLockWG.Size = New System.Drawing.Size(130, 42)
        Me.BtnLockWG.TabIndex = 45
        Me.BtnLockWG.Text = "Lock"
        '
        'sqlconn
        '
        Me.sqlconn.FireInfoMessageEventOnUserErrors = False
        '
        'BCR03_LOCK
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(901, 256)
        Me.Controls.Add(Me.GroupControl1)
        Me.Name = "BCR03_LOCK"
        Me.Text = "BCR03_LOCK"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        CType(Me.chkSRI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl7.ResumeLayout(False)
        Me.GroupControl7.PerformLayout()
        CType(Me.CboSRTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxUPDATE_DATE_SRI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxUSER_ID_SRI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.chkNN.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl3.PerformLayout()
        CType(Me.CboNVTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxUPDATE_DATE_NN.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxUSER_ID_NN.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.chkWG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        Me.GroupControl5.PerformLayout()
        CType(Me.CboWGTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxUPDATE_DATE_WG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxUSER_ID_WG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents sqlconn As System.Data.SqlClient.SqlConnection
    Friend WithEvents GroupControl6 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl7 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents tbxUPDATE_DATE_SRI As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents tbxUSER_ID_SRI As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BtnUnlockSRI As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnLockSRI As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents tbxUPDATE_DATE_NN As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents tbxUSER_ID_NN As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BtnUnlockNN As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnLockNN As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents tbxUPDATE_DATE_WG As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl34 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents tbxUSER_ID_WG As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl35 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BtnUnlockWG As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnLockWG As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents chkSRI As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkNN As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkWG As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CboWGTime As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CboSRTime As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CboNVTime As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
End Class
