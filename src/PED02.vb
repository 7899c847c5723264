''' <summary>
''' Gives a 360 by 215 client area and, on FormClosed, re-enables the MainMenu item NavPR_PED02.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class PED02
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ClientSize = New System.Drawing.Size(360, 215)
        Me.Name = "PED02"
        Me.Text = "[PED02] ข้อมูลรายละเอียดการหยุดงาน"
    End Sub

    Private Sub PED02_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        My.Forms.MainMenu.NavPR_PED02.Enabled = True
    End Sub
End Class
