<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PED23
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
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.BtnUPDATE = New DevExpress.XtraEditors.SimpleButton
        Me.sqlconn = New System.Data.SqlClient.SqlConnection
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("EucrosiaUPC", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.Controls.Add(Me.BtnUPDATE)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(360, 215)
        Me.GroupControl1.TabIndex = 2
        Me.GroupControl1.Text = "[PED23]  UPDATE EMPLOYEE"
        '
        'BtnUPDATE
        '
        Me.BtnUPDATE.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnUPDATE.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.BtnUPDATE.Appearance.Options.UseFont = True
        Me.BtnUPDATE.Appearance.Options.UseForeColor = True
        Me.BtnUPDATE.Location = New System.Drawing.Point(126, 87)
        Me.BtnUPDATE.Name = "BtnUPDATE"
        Me.BtnUPDATE.Size = New System.Drawing.Size(108, 41)
        Me.BtnUPDATE.TabIndex = 3
        Me.BtnUPDATE.Text = "UPDATE"
        '
        'sqlconn
        '
        Me.sqlconn.FireInfoMessageEventOnUserErrors = False
        '
        'PED23
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(360, 215)
        Me.Controls.Add(Me.GroupControl1)
        Me.Name = "PED23"
        Me.Text = "PED23"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents BtnUPDATE As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents sqlconn As System.Data.SqlClient.SqlConnection
End Class
