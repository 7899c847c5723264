''' <summary>
''' Gives a 360 by 215 client area and, on FormClosed, re-enables the MainMenu item NavPR_PED21.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class PED21
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ClientSize = New System.Drawing.Size(360, 215)
        Me.Name = "PED21"
        Me.Text = "[PED21] ข้อมูลคู่สมรส/บุตรพนักงาน"
    End Sub

    Private Sub PED21_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        My.Forms.MainMenu.NavPR_PED21.Enabled = True
    End Sub
End Class
