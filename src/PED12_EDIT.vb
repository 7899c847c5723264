''' <summary>
''' Gives a 360 by 215 client area and, on FormClosed, re-enables the MainMenu item NavPR_PED12_EDIT
''' again.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class PED12_EDIT
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ClientSize = New System.Drawing.Size(360, 215)
        Me.Name = "PED12_EDIT"
        Me.Text = "[PED12_EDIT] กรอกหยุดงานประจำวันมากกว่า 1 รายการ"
    End Sub

    Private Sub PED12_EDIT_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        My.Forms.MainMenu.NavPR_PED12_EDIT.Enabled = True
    End Sub
End Class
