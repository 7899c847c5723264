''' <summary>
''' Gives a 360 by 215 client area and, on FormClosed, re-enables the MainMenu item NavPR_PED04.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class PED04
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ClientSize = New System.Drawing.Size(360, 215)
        Me.Name = "PED04"
        Me.Text = "[PED04] ข้อมูลการหยุดงานในรอบปี"
    End Sub

    Private Sub PED04_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        My.Forms.MainMenu.NavPR_PED04.Enabled = True
    End Sub
End Class
